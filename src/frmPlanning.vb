''' <summary>
''' Lets the user split an income into food, clothing and shelter amounts, and allows saving only
''' when the plan leaves no money unallocated. Updating checks each box in turn, stores it in the
''' shared plan variables, and turns saving on only when unplanned funds round to zero. Saving adds
''' the plan amounts onto the shared main totals. Exiting without saving zeroes the plan variables
''' instead.
''' </summary>
Public Class frmPlanning
    Private Sub frmPlanning_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        btnSaveAndExit.Enabled = False

    End Sub

    Private Sub btnExitNoSave_Click(sender As Object, e As EventArgs) Handles btnExitNoSave.Click

        ' sets all planning variables to zero 

        dblPlanFood = 0
        dblPlanClothing = 0
        dblPlanShelter = 0
        dblPlanIncome = 0
        dblPlanUnplannedFunds = 0

        Me.Close()

    End Sub

    Private Sub btnUpdateAmounts_Click(sender As Object, e As EventArgs) Handles btnUpdateAmounts.Click
        Dim dblSum As Double

        ' An update that stops at a bad value leaves saving off.
        btnSaveAndExit.Enabled = False

        ' The result comes back through the shared blnValidation flag, which is reset after each
        ' accepted value so a stale True cannot pass the next field.
        inputValidation(txtIncome.Text, "income")

        If blnValidation = False Then

            Exit Sub

        ElseIf blnValidation = True Then

            dblPlanIncome = txtIncome.Text
            blnValidation = False

        End If

        inputValidation(txtFood.Text, "food")

        If blnValidation = False Then

            Exit Sub

        ElseIf blnValidation = True Then

            dblPlanFood = txtFood.Text
            blnValidation = False

        End If

        inputValidation(txtClothing.Text, "clothing")

        If blnValidation = False Then

            Exit Sub

        ElseIf blnValidation = True Then

            dblPlanClothing = txtClothing.Text
            blnValidation = False

        End If

        inputValidation(txtShelter.Text, "shelter")

        If blnValidation = False Then

            Exit Sub

        ElseIf blnValidation = True Then

            dblPlanShelter = txtShelter.Text
            blnValidation = False

        End If

        dblSum = dblPlanFood + dblPlanClothing + dblPlanShelter
        ' Rounding to cents stops floating-point leftovers from blocking a save; for example, 1000
        ' minus 333.33, 333.33 and 333.34 rounds to exactly 0.
        dblPlanUnplannedFunds = Math.Round(dblPlanIncome - dblSum, 2)

        ' displays the total value of unplanned funds 

        lblUnplannedFundsOutput.Text = dblPlanUnplannedFunds.ToString("C")

        If dblPlanUnplannedFunds <> 0 Then

            DisplayError("Please make unplanned funds equal to zero.")

        ElseIf dblPlanUnplannedFunds = 0 Then

            btnSaveAndExit.Enabled = True

        End If

    End Sub

    Private Sub btnSaveAndExit_Click(sender As Object, e As EventArgs) Handles btnSaveAndExit.Click
        ' Plan amounts are added to the main totals rather than replacing them, so each save
        ' accumulates, and income is not carried over.
        dblMainFood = dblMainFood + dblPlanFood
        dblMainClothing = dblMainClothing + dblPlanClothing
        dblMainShelter = dblMainShelter + dblPlanShelter

        Me.Close()

    End Sub

End Class
