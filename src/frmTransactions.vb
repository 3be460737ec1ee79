''' <summary>
''' Records one expense or income amount against a budget category, then closes. Load fills the list
''' with three categories, and their positions 0, 1 and 2 pick which shared module balance changes.
''' Each button checks the amount with inputValidation, reads the shared blnValidation flag, then
''' clears it. An empty, non-numeric or negative amount, or no selection, shows an error and keeps
''' the form open.
''' </summary>
Public Class frmTransactions
    Private Sub frmTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'fill the listbox with categories
        lstCategory.Items.Add("Food")
        ' The order of these adds fixes the indexes the handlers test: Food is 0, Clothing 1 and
        ' Shelter 2.
        lstCategory.Items.Add("Clothing")
        lstCategory.Items.Add("Shelter")
    End Sub

    Private Sub btnRecordExpense_Click(sender As Object, e As EventArgs) Handles btnRecordExpense.Click
        'check if the category and amount fields are valid
        Dim blnClose As Boolean = False

        If lstCategory.SelectedIndex = 0 Then
            inputValidation(txtAmount.Text, "Amount")
            If blnValidation = True Then
                ' The text converts to Double here, so "12.5" takes a Food balance of 100 down to
                ' 87.5.
                dblMainFood -= txtAmount.Text
                blnClose = True
            End If
        ElseIf lstCategory.SelectedIndex = 1 Then
            inputValidation(txtAmount.Text, "Amount")
            If blnValidation = True Then
                dblMainClothing -= txtAmount.Text
                blnClose = True
            End If
        ElseIf lstCategory.SelectedIndex = 2 Then
            inputValidation(txtAmount.Text, "Amount")
            If blnValidation = True Then
                dblMainShelter -= txtAmount.Text
                blnClose = True
            End If
        Else
            ' With nothing selected, SelectedIndex is -1, so no amount is validated.
            DisplayError("Please select a category")
        End If

        ' inputValidation only ever sets the flag to True, so clearing it stops this success from
        ' approving an invalid amount on the next click.
        blnValidation = False

        If blnClose = True Then
            Me.Close()
        End If
    End Sub

    Private Sub btnEnterIncome_Click(sender As Object, e As EventArgs) Handles btnEnterIncome.Click
        'assign the amount entered to the appropriate category based on selection
        Dim blnClose As Boolean = False

        If lstCategory.SelectedIndex = 0 Then
            inputValidation(txtAmount.Text, "Amount")
            If blnValidation = True Then
                ' Income adds to the balance the same way, so "20" raises a Food balance of 80 to
                ' 100.
                dblMainFood += txtAmount.Text
                blnClose = True
            End If
        ElseIf lstCategory.SelectedIndex = 1 Then
            inputValidation(txtAmount.Text, "Amount")
            If blnValidation = True Then
                dblMainClothing += txtAmount.Text
                blnClose = True
            End If
        ElseIf lstCategory.SelectedIndex = 2 Then
            inputValidation(txtAmount.Text, "Amount")
            If blnValidation = True Then
                dblMainShelter += txtAmount.Text
                blnClose = True
            End If
        Else
            DisplayError("Please select a category")
        End If

        blnValidation = False

        If blnClose = True Then
            Me.Close()
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
