'Each job of the program, driven through its own forms. The tests share Module1's values, and one class runs them one at a time.
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own main window and error
    ''' list, and Dispose runs after it.
    ''' </summary>
    Private ReadOnly main As New frmMain
    ''' <summary>
    ''' Filled only by CloseError with "title: text" entries; tests expect it empty or equal to the
    ''' exact messages shown.
    ''' </summary>
    Private ReadOnly errors As New List(Of String)

    Public Sub New()
        ' Module1's values outlive each test instance, so they are zeroed here before the main
        ' window is shown; otherwise one test's totals would leak into the next.
        dblMainFood = 0 : dblMainClothing = 0 : dblMainShelter = 0 : dblMainTotalFunds = 0
        dblPlanIncome = 0 : dblPlanFood = 0 : dblPlanClothing = 0 : dblPlanShelter = 0 : dblPlanUnplannedFunds = 0
        dblTransactionsExpense = 0 : dblTransactionsIncome = 0
        ' Shown before any Answer call, so main is already in that call's snapshot of open forms
        ' and is never handed a step.
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
    End Sub

    ''' <summary>
    ''' ShowDialog and MessageBox.Show block this thread, so a timer hands each step to the next form
    ''' that comes to the top while the click runs; a form left open fails the test. The step runs
    ''' through BeginInvoke, as Mono fires no timer again while its Tick is running.
    ''' </summary>
    Private Sub Answer(click As Action, ParamArray steps As Action(Of Form)())
        ' Only forms opened after this snapshot, that is by the click, can receive steps.
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        ' busy holds forms whose step is queued or still running, last is the form given the
        ' latest step, done counts steps handed out, and failure keeps the first exception or the
        ' timeout.
        Dim busy As New List(Of Form), last As Form = Nothing, done = 0, failure As Exception = Nothing
        Dim started = DateTime.Now
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim opened = Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                    If opened.Count = 0 Then Return
                    ' OpenForms lists forms in the order they opened, so the last new one is the
                    ' form on top.
                    Dim top = opened.Last()
                    If failure Is Nothing AndAlso DateTime.Now - started > TimeSpan.FromSeconds(10) Then failure = New TimeoutException(top.Text & " stayed open")
                    ' After a failure, each tick closes the top new form, so every blocking dialog
                    ' returns and click can finish.
                    If failure IsNot Nothing Then
                        top.Close()
                    ElseIf top IsNot last AndAlso Not busy.Contains(top) AndAlso done < steps.Length Then
                        last = top : busy.Add(top) : done += 1
                        Dim [step] = steps(done - 1)
                        ' The step is queued on the form's own thread, so it runs inside the
                        ' message loop of whichever modal dialog is blocking.
                        top.BeginInvoke(Sub()
                                            Try
                                                [step](top)
                                            Catch ex As Exception
                                                ' Caught rather than thrown, because an exception
                                                ' here would not reach the test; it is rethrown
                                                ' after click returns.
                                                failure = ex
                                            End Try
                                            ' Runs on success or failure, so the form can take a
                                            ' later step.
                                            busy.Remove(top)
                                        End Sub)
                    End If
                End Sub
            timer.Start()
            ' Blocks until every modal form opened by the click has closed, while the timer keeps
            ' ticking inside their loops.
            click()
        End Using
        If failure IsNot Nothing Then Throw New Exception("A step failed", failure)
        ' Fails if a step was never reached, for example when an expected error box did not
        ' appear.
        Assert.Equal(steps.Length, done)
    End Sub

    'Closes the error box, noting its title and text (Mono's message box keeps the text in msgbox_text)
    Private Sub CloseError(box As Form)
        ' Produces "Input Error: ..." for the error boxes these tests expect.
        errors.Add(box.Text & ": " & box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box).ToString())
        box.Close()
    End Sub

    ''' <summary>
    ''' If the update click shows an error box, this call blocks until a later step closes it.
    ''' </summary>
    Private Sub Plan(planning As frmPlanning, income As String, food As String, clothing As String, shelter As String)
        planning.txtIncome.Text = income
        planning.txtFood.Text = food
        planning.txtClothing.Text = clothing
        planning.txtShelter.Text = shelter
        planning.btnUpdateAmounts.PerformClick()
    End Sub

    'A step that enters an amount against a category in Transactions and clicks one of its buttons
    Private Function Transaction(category As String, amount As String, button As Func(Of frmTransactions, Button)) As Action(Of Form)
        ' A Nothing category sets no selection, which the bad-entry theory relies on.
        Return Sub(f)
                   Dim transactions = DirectCast(f, frmTransactions)
                   transactions.lstCategory.SelectedItem = category
                   transactions.txtAmount.Text = amount
                   button(transactions).PerformClick()
               End Sub
    End Function

    Private Sub AssertShown(food As Double, clothing As Double, shelter As Double)
        ' Labels are compared as currency in the current culture, and the total is the sum; for
        ' 50, 20 and 30 it is 100.
        Assert.Equal({food.ToString("C"), clothing.ToString("C"), shelter.ToString("C"), (food + clothing + shelter).ToString("C")},
                     {main.lblFood.Text, main.lblClothing.Text, main.lblShelter.Text, main.lblTotalFunds.Text})
        ' Checks the shared values as well as the labels, so both must agree.
        Assert.Equal({food, clothing, shelter}, {dblMainFood, dblMainClothing, dblMainShelter})
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsMenus()
        ' Closed so that the only main window left open is the one the entry point creates.
        main.Close()
        Dim started As Form = Nothing, menus As String() = Nothing
        ' Runs the program's entry point with no arguments; the step closes the window it opens,
        ' so this call can return.
        Answer(Sub() GetType(frmMain).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}),
               Sub(f)
                   started = f
                   ' Flattens each top-level menu's text followed by the texts of its drop-down
                   ' items.
                   menus = DirectCast(f, frmMain).MenuStrip1.Items.Cast(Of ToolStripMenuItem)().
                       SelectMany(Function(m) {m.Text}.Concat(m.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text))).ToArray()
                   f.Close()
               End Sub)
        Assert.Equal("Carter - Test 3", Assert.IsType(Of frmMain)(started).Text)
        Assert.Equal({"&Functions", "&Planning", "&Transactions", "&Reset All", "E&xit"}, menus)
    End Sub

    <Fact>
    Public Sub BalancedPlanIsSavedAndAddsToTheTotals()
        Dim unplanned = "", canSave = False
        Answer(AddressOf main.mnuFunctionsPlanning.PerformClick,
               Sub(f)
                   Dim planning = DirectCast(f, frmPlanning)
                   ' 100 income less 50, 20 and 30 leaves 0 unplanned, so saving is allowed.
                   Plan(planning, "100", "50", "20", "30")
                   unplanned = planning.lblUnplannedFundsOutput.Text
                   canSave = planning.btnSaveAndExit.Enabled
                   planning.btnSaveAndExit.PerformClick()
               End Sub)
        Assert.Equal(0.0.ToString("C"), unplanned)
        Assert.True(canSave)
        AssertShown(50, 20, 30)

        Answer(AddressOf main.mnuFunctionsPlanning.PerformClick,
               Sub(f)
                   ' 0.5 + 4 + 6 = 10.5 balances, and saving adds to the totals: 50.5, 24 and 36.
                   Plan(DirectCast(f, frmPlanning), "10.5", "0.5", "4", "6")
                   DirectCast(f, frmPlanning).btnSaveAndExit.PerformClick()
               End Sub)
        AssertShown(50.5, 24, 36)
        Assert.Empty(errors)
    End Sub

    <Fact>
    Public Sub UnbalancedPlanCannotBeSavedAndEscClearsIt()
        Dim unplanned = "", canSave = True
        Answer(AddressOf main.mnuFunctionsPlanning.PerformClick,
               Sub(f) Plan(DirectCast(f, frmPlanning), "100", "50", "20", "20"),
               AddressOf CloseError,
               Sub(f)
                   Dim planning = DirectCast(f, frmPlanning)
                   unplanned = planning.lblUnplannedFundsOutput.Text
                   canSave = planning.btnSaveAndExit.Enabled
                   ' The button is disabled, so PerformClick raises no Click and nothing may be
                   ' saved.
                   planning.btnSaveAndExit.PerformClick()
                   ' The form's cancel button, the one Esc triggers, must close the form and zero
                   ' the plan values checked below.
                   planning.CancelButton.PerformClick()
               End Sub)
        Assert.Equal({"Input Error: Please make unplanned funds equal to zero."}, errors)
        Assert.Equal(10.0.ToString("C"), unplanned)
        Assert.False(canSave)
        Assert.Equal({0.0, 0, 0, 0, 0}, {dblPlanIncome, dblPlanFood, dblPlanClothing, dblPlanShelter, dblPlanUnplannedFunds})
        AssertShown(0, 0, 0)
    End Sub

    <Fact>
    Public Sub TransactionsRecordIncomeAndExpenseAgainstTheCategoryPicked()
        Answer(AddressOf main.mnuFunctionsTransactions.PerformClick,
               Transaction("Clothing", "40", Function(t) t.btnEnterIncome))
        AssertShown(0, 40, 0)

        Answer(AddressOf main.mnuFunctionsTransactions.PerformClick,
               Transaction("Shelter", "15", Function(t) t.btnRecordExpense))
        AssertShown(0, 40, -15)

        Answer(AddressOf main.mnuFunctionsTransactions.PerformClick,
               Transaction("Food", "99", Function(t) t.btnClose))
        AssertShown(0, 40, -15)
        Assert.Empty(errors)
    End Sub

    <Fact>
    Public Sub ResetAllZeroesEveryValue()
        ' Distinct nonzero values, so any value the reset misses shows up.
        dblMainFood = 1 : dblMainClothing = 2 : dblMainShelter = 3 : dblMainTotalFunds = 6
        dblPlanIncome = 4 : dblPlanFood = 5 : dblPlanClothing = 6 : dblPlanShelter = 7 : dblPlanUnplannedFunds = 8
        dblTransactionsExpense = 9 : dblTransactionsIncome = 10
        main.mnuFunctionsResetAll.PerformClick()
        AssertShown(0, 0, 0)
        Assert.Equal({0.0, 0, 0, 0, 0, 0, 0, 0}, {dblMainTotalFunds, dblPlanIncome, dblPlanFood, dblPlanClothing, dblPlanShelter,
                                                  dblPlanUnplannedFunds, dblTransactionsExpense, dblTransactionsIncome})
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        main.mnuExit.PerformClick()
        ' Exit must dispose the window, not just hide it.
        Assert.True(main.IsDisposed)
    End Sub

    'After a balanced update, food changes and the last field is bad: the flag that the first three set must have been cleared, and saving stops
    <Theory>
    <InlineData("", "Please input a value for the shelter!")>
    <InlineData("abc", "Please input a numerical value for the shelter!")>
    <InlineData("-5", "Please input a non-negative value for the shelter!")>
    Public Sub PlanningStopsAtABadValue(shelter As String, message As String)
        Dim canSave = True
        Answer(AddressOf main.mnuFunctionsPlanning.PerformClick,
               Sub(f)
                   ' This first balanced update stores 30 for shelter and enables saving.
                   Plan(DirectCast(f, frmPlanning), "100", "50", "20", "30")
                   ' With food at 60 the plan no longer balances, and the bad shelter value raises
                   ' an error box while this call is blocked.
                   Plan(DirectCast(f, frmPlanning), "100", "60", "20", shelter)
               End Sub,
               AddressOf CloseError,
               Sub(f)
                   canSave = DirectCast(f, frmPlanning).btnSaveAndExit.Enabled
                   DirectCast(f, frmPlanning).btnSaveAndExit.PerformClick()
                   ' Closed without saving; the main totals must stay at zero.
                   f.Close()
               End Sub)
        Assert.Equal({"Input Error: " & message}, errors)
        Assert.False(canSave)
        ' The rejected shelter value leaves the one stored by the first update.
        Assert.Equal(30.0, dblPlanShelter)
        AssertShown(0, 0, 0)
    End Sub

    <Fact>
    Public Sub PlanningTakesZero()
        Dim canSave = False
        Answer(AddressOf main.mnuFunctionsPlanning.PerformClick,
               Sub(f)
                   ' All zeros balance (0 − 0 − 0 − 0 = 0), so saving is enabled and no error
                   ' appears.
                   Plan(DirectCast(f, frmPlanning), "0", "0", "0", "0")
                   canSave = DirectCast(f, frmPlanning).btnSaveAndExit.Enabled
                   f.Close()
               End Sub)
        Assert.Empty(errors)
        Assert.True(canSave)
    End Sub

    'Zero passes; then a bad amount, or no category, stops both buttons with an error and the dialog stays open
    <Theory>
    <InlineData("", "Food", "Please input a value for the Amount!")>
    <InlineData("abc", "Food", "Please input a numerical value for the Amount!")>
    <InlineData("-5", "Food", "Please input a non-negative value for the Amount!")>
    <InlineData("5", Nothing, "Please select a category")>
    Public Sub TransactionsStopAtABadEntry(amount As String, category As String, message As String)
        Answer(AddressOf main.mnuFunctionsTransactions.PerformClick,
               Transaction("Food", "0", Function(t) t.btnRecordExpense))
        Assert.Empty(errors)
        ' Each button shows the same error, once for the expense step and once for the income
        ' step, and each box is closed in between.
        Answer(AddressOf main.mnuFunctionsTransactions.PerformClick,
               Transaction(category, amount, Function(t) t.btnRecordExpense),
               AddressOf CloseError,
               Sub(f) DirectCast(f, frmTransactions).btnEnterIncome.PerformClick(),
               AddressOf CloseError,
               Sub(f) f.Close())
        Assert.Equal({"Input Error: " & message, "Input Error: " & message}, errors)
        AssertShown(0, 0, 0)
    End Sub
End Class
