''' <summary>
''' Drives the slot machine form through its buttons and text boxes, then checks the balance,
''' points, reel symbols, dialog captions and console lines that result. Each test gets a new shown
''' form, with console output captured in a string writer so LastLine can read the last non-empty
''' logged line. A 200 ms timer closes every other open form and records its caption in dialogs,
''' which tests compare as a whole list. Helpers find controls by name and fill an input box before
''' clicking its button.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New slotsmachine.Form1()
    Private ReadOnly log As New IO.StringWriter()
    Private ReadOnly dialogs As New List(Of String)
    Private WithEvents closer As New Timer With {.Interval = 200}

    Public Sub New()
        ' Redirected before the form is shown so anything it prints from then on lands in log.
        Console.SetOut(log)
        form.Show()
        closer.Start()
    End Sub

    ' Closes whatever dialog the form opened and keeps its caption, so a modal box never hangs a run.
    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        ' The open forms are copied first because closing a form removes it from the collection
        ' being enumerated.
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If open IsNot form Then
                dialogs.Add(open.Text)
                open.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        form.Dispose()
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        ' Searches nested containers too; Single throws when a name matches no control or several,
        ' so the test fails rather than using the wrong control.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Private Function Text(name As String) As String
        Return Find(Of Control)(name).Text
    End Function

    Private Sub Click(name As String, Optional box As String = Nothing, Optional input As String = Nothing)
        If box IsNot Nothing Then Find(Of TextBox)(box).Text = input
        Find(Of Button)(name).PerformClick()
    End Sub

    Private Function LastLine() As String
        ' Empty entries are dropped so the newline WriteLine leaves at the end does not become the
        ' last line; nothing logged gives Nothing.
        Return log.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).LastOrDefault()
    End Function

    <Fact>
    Public Sub CreateAccountGivesABalanceAndEnablesPlay()
        Click("btnInit")
        Dim balance = CInt(Text("txtCurBal"))
        Assert.InRange(balance, 800, 1200)
        ' Together with the range check, the balance must be one of 800, 900, 1000, 1100 or 1200.
        Assert.Equal(0, balance Mod 100)
        Assert.Equal("0", Text("txtYourPoints"))
        Assert.True(Find(Of Button)("btnSpin").Enabled And Find(Of Button)("btnDeposit").Enabled And Find(Of Button)("btnWithdraw").Enabled)
        Assert.False(Find(Of Button)("btnInit").Visible)
    End Sub

    <Fact>
    Public Sub WithdrawMovesPointsFromBalance()
        Click("btnInit")
        Dim balance = CInt(Text("txtCurBal"))
        Click("btnWithdraw", "txtWithdraw", "300")
        ' With a starting balance of 1000, this expects "700".
        Assert.Equal(CStr(balance - 300), Text("txtCurBal"))
        Assert.Equal("300", Text("txtYourPoints"))
    End Sub

    <Fact>
    Public Sub DepositMovesPointsBackToBalance()
        Click("btnInit")
        Dim balance = CInt(Text("txtCurBal"))
        Click("btnWithdraw", "txtWithdraw", "300")
        Click("btnDeposit", "txtDeposit", "200")
        ' Balance 1000 goes to 700 and back to 900, while points go 300 to 100.
        Assert.Equal(CStr(balance - 100), Text("txtCurBal"))
        Assert.Equal("100", Text("txtYourPoints"))
    End Sub

    <Fact>
    Public Sub SpinCostsHundredAndPaysByTheTableOnTheForm()
        Click("btnInit")
        ' Exactly the spin cost, so afterwards the points equal the payout alone.
        Click("btnWithdraw", "txtWithdraw", "100")
        Click("btnSpin")
        Dim symbols = Text("txtSpin1") & Text("txtSpin2") & Text("txtSpin3")
        Assert.Matches("^[a-f]{3}$", symbols)
        ' Each label on the form is one column of the pay table: one, two or three of a symbol.
        Dim table = {"lblScoresX1", "lblScoresX2", "lblScoresX3"}.Select(Function(n) Text(n).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)).ToArray()
        ' For "aab", a occurs twice, so its row 0 comes from the X2 column, and b once, from row 1
        ' of X1; each row's last word, minus any "!", is added.
        Dim pay = symbols.Distinct().Sum(Function(s) CInt(table(symbols.Count(Function(c) c = s) - 1)(Asc(s) - Asc("a"c)).Split(" "c).Last().TrimEnd("!"c)))
        Assert.Equal(pay & "pts", Text("txtWinnings"))
        Assert.Equal(CStr(pay), Text("txtYourPoints"))
        Assert.Equal(symbols & " ---> " & pay & "pts", LastLine())
    End Sub

    <Fact>
    Public Sub SpinWithTooFewPointsIsRefused()
        Click("btnInit")
        Click("btnSpin")
        ' Exactly one dialog must have opened.
        Assert.Equal({"Points Error"}, dialogs)
        Assert.Equal("Spin ---> Spin Error, not enough points", LastLine())
        Assert.Equal("0", Text("txtYourPoints"))
        ' The reels stay empty, showing no spin took place.
        Assert.Equal("", Text("txtSpin1"))
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpDialog()
        Click("btnHelp")
        Assert.Equal({"Help"}, dialogs)
    End Sub

    <Theory>
    <InlineData("btnWithdraw", "txtWithdraw", "abc", "Points ---> Withdraw Error + Catch")>
    <InlineData("btnWithdraw", "txtWithdraw", "", "Points ---> Withdraw Error + Catch")>
    <InlineData("btnWithdraw", "txtWithdraw", "-5", "Points ---> Withdraw Error")>
    <InlineData("btnWithdraw", "txtWithdraw", "1.5", "Points ---> Withdraw Error")>
    <InlineData("btnWithdraw", "txtWithdraw", "100000", "Points ---> Withdraw Error")>
    <InlineData("btnDeposit", "txtDeposit", "abc", "Points ---> Deposit Error + Catch")>
    <InlineData("btnDeposit", "txtDeposit", "", "Points ---> Deposit Error + Catch")>
    <InlineData("btnDeposit", "txtDeposit", "-5", "Points ---> Deposit Error")>
    <InlineData("btnDeposit", "txtDeposit", "1.5", "Points ---> Deposit Error")>
    <InlineData("btnDeposit", "txtDeposit", "301", "Points ---> Deposit Error")>
    Public Sub BadAmountsLeaveBothTotalsAsTheyWere(button As String, box As String, input As String, line As String)
        Click("btnInit")
        Click("btnWithdraw", "txtWithdraw", "300")
        Dim balance = Text("txtCurBal")
        ' Non-numeric or empty text expects the "+ Catch" line; -5, 1.5, a withdrawal above the
        ' balance and a deposit above the 300 points held expect the plain error.
        Click(button, box, input)
        Assert.Equal(balance, Text("txtCurBal"))
        Assert.Equal("300", Text("txtYourPoints"))
        Assert.Equal(line, LastLine())
        Assert.Equal({If(button = "btnWithdraw", "Withdraw Error", "Deposit Error")}, dialogs)
    End Sub
End Class
