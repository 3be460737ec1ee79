Module Module1
    'declaration of variables
    Public dblMainFood As Double = 0.0
    Public dblMainClothing As Double = 0.0
    Public dblMainShelter As Double = 0.0
    Public dblMainTotalFunds As Double = 0.0
    Public dblPlanIncome As Double = 0.0
    Public dblPlanFood As Double = 0.0
    Public dblPlanClothing As Double = 0.0
    Public dblPlanShelter As Double = 0.0
    Public dblPlanUnplannedFunds As Double = 0.0
    Public dblTransactionsExpense As Double = 0.0
    Public dblTransactionsIncome As Double = 0.0
    Public strTransactionsCategory As String = ""
    ''' <summary>
    ''' Set True only by inputValidation and never reset there; callers must clear it after reading.
    ''' </summary>
    Public blnValidation As Boolean = False

    'validation logic
    Public Sub inputValidation(strAmount As String, strInput As String)
        ' Checks run in this order so CDbl only sees text IsNumeric accepted. E.g. "abc" stops at
        ' the second check, "-5" at the third, and "0" passes.
        If strAmount = "" Then            'check if empty
            DisplayError("Please input a value for the " & strInput & "!")
        ElseIf Not IsNumeric(strAmount) Then            'check if numeric
                DisplayError("Please input a numerical value for the " & strInput & "!")
        ElseIf CDbl(strAmount) < 0 Then            'check if negative
            DisplayError("Please input a non-negative value for the " & strInput & "!")
        Else            'if all tests pass set blnValidation to True
            blnValidation = True
        End If
    End Sub


    'accepts an error and displays a message based on it. (not neccesary but framework to add more specific errors if needed)
    Public Sub DisplayError(ByVal strError As String)
        MessageBox.Show(strError, "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Module
