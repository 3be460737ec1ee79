''' <summary>
''' Main window that shows food, clothing and shelter amounts kept in shared variables. It opens the
''' planning and transactions forms as modal dialogs and refreshes its labels once each one closes.
''' After each dialog the total is recomputed from the three amounts. The reset menu zeroes the
''' shared main, planning and transactions values before showing zeros.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Sum of the three category amounts, rebuilt after each dialog; for example 100 + 50 + 200
    ''' gives 350, displayed as currency.
    ''' </summary>
    Dim dblTotalFunds As Double = 0

    Private Sub mnuFunctionsPlanning_Click(sender As Object, e As EventArgs) Handles mnuFunctionsPlanning.Click
        Dim planningForm As New frmPlanning
        ' ShowDialog blocks until the planning form closes, so the labels below show whatever
        ' values it left in the shared variables.
        planningForm.ShowDialog()

        'Displays values in form
        lblFood.Text = dblMainFood.ToString("C")
        lblClothing.Text = dblMainClothing.ToString("C")
        lblShelter.Text = dblMainShelter.ToString("C")

        'Adds values to fill Total Funds
        dblTotalFunds = dblMainFood + dblMainClothing + dblMainShelter

        lblTotalFunds.Text = dblTotalFunds.ToString("C")
    End Sub

    Private Sub mnuFunctionsTransactions_Click(sender As Object, e As EventArgs) Handles mnuFunctionsTransactions.Click
        Dim transactionsForm = New frmTransactions
        ' The refresh below likewise waits for the transactions dialog to close before reading the
        ' shared amounts.
        transactionsForm.ShowDialog()

        'Displays values in form
        lblFood.Text = dblMainFood.ToString("C")
        lblClothing.Text = dblMainClothing.ToString("C")
        lblShelter.Text = dblMainShelter.ToString("C")

        'Adds values to fill Total Funds
        dblTotalFunds = dblMainFood + dblMainClothing + dblMainShelter

        lblTotalFunds.Text = dblTotalFunds.ToString("C")
    End Sub

    Private Sub mnuFunctionsResetAll_Click(sender As Object, e As EventArgs) Handles mnuFunctionsResetAll.Click
        'Resets Main Form
        dblMainFood = 0
        dblMainClothing = 0
        dblMainShelter = 0
        dblMainTotalFunds = 0

        'Resets Planning Form
        dblPlanIncome = 0
        dblPlanFood = 0
        dblPlanClothing = 0
        dblPlanShelter = 0
        dblPlanUnplannedFunds = 0

        'Resets Transactions Form
        dblTransactionsExpense = 0
        dblTransactionsIncome = 0

        'Sets displayed values to 0
        lblFood.Text = dblMainFood.ToString("C")
        lblClothing.Text = dblMainClothing.ToString("C")
        lblShelter.Text = dblMainShelter.ToString("C")
        ' Displays the just-zeroed shared total rather than recomputing the sum.
        lblTotalFunds.Text = dblMainTotalFunds.ToString("C")
    End Sub

    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub
End Class
