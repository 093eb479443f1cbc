' Drives the real Form1 through its own keys, as a user of the program does; the program's users
' have the id-ID culture (decimal comma), so each test runs with it.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test drives a fresh form, which Dispose
    ''' closes afterwards.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' Set before Show so each display formats with a decimal comma: 7 divided by 2 shows
        ' "3,5", not "3.5".
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("id-ID")
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Clicks the named keys in order and returns both displays, the upper one (tbHasil2) first.
    Private Function Press(ParamArray keys As String()) As String
        For Each key In keys
            ' The string indexer finds only controls placed directly on the form, so each key name
            ' must be a top-level button.
            DirectCast(form.Controls(key), Button).PerformClick()
        Next
        ' With no keys given, this only reads the displays, which later tests use to see what the
        ' form's own handlers wrote.
        Return form.Controls("tbHasil2").Text & "|" & form.Controls("tbHasil").Text
    End Function

    <Fact>
    Public Sub StartOpensKalkulatorWithItsIcon()
        Dim started As Form = Nothing
        Dim closeStarted As EventHandler = Sub()
                                               ' Idle fires once the started program's message loop
                                               ' runs; its newest open form is closed so the entry
                                               ' point returns.
                                               started = Application.OpenForms(Application.OpenForms.Count - 1)
                                               started.Close()
                                           End Sub
        AddHandler Application.Idle, closeStarted
        Try
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            ' Removed in Finally so later DoEvents calls cannot close other tests' forms.
            RemoveHandler Application.Idle, closeStarted
        End Try
        Assert.NotSame(form, started)
        Assert.Equal("Kalkulator", started.Text)
        Assert.NotSame(New Form().Icon, started.Icon)
    End Sub

    <Fact>
    Public Sub DigitsAndDecimalKeyEnterANumber()
        Assert.Equal("|1,5", Press("btn1", "btnPoint", "btn5"))
    End Sub

    <Theory>
    <InlineData("btnPlus", "9")>
    <InlineData("btnMinus", "5")>
    <InlineData("btnCross", "14")>
    <InlineData("btnDivision", "3,5")>
    <InlineData("btnMod", "1")>
    Public Sub OperatorThenEqualsShowsResultInBothDisplays(operatorKey As String, result As String)
        Assert.Equal(result & "|" & result, Press("btn7", operatorKey, "btn2", "btnEquals"))
        ' After Clear, an operator key with an empty display leaves the upper display empty.
        Assert.Equal("|2", Press("btnClear", operatorKey, "btn2"))
    End Sub

    <Fact>
    Public Sub ClearEmptiesBothDisplays()
        Assert.Equal("7|2", Press("btn7", "btnPlus", "btn2"))
        Assert.Equal("|", Press("btnClear"))
    End Sub

    <Fact>
    Public Sub BackspaceRemovesTheLastCharacter()
        Press("btn1", "btn2")
        form.Activate()
        Application.DoEvents()
        Press("btnBackspace")
        ' Pumps messages for about one second (20 × 50 ms) so whatever Backspace left to the
        ' message loop has run before reading.
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        Assert.Equal("|1", Press())
    End Sub

    <Fact>
    Public Sub TextThatIsNotANumberEmptiesTheDisplay()
        form.Controls("tbHasil").Text = "12a"
        form.Controls("tbHasil2").Text = "x"
        Assert.Equal("|", Press())
    End Sub

    <Fact>
    Public Sub EqualsAgainReusesFirstNumberAndOperator_AndWithoutOperatorLeavesTheText()
        Assert.Equal("4|4", Press("btn4", "btnEquals"))
        Assert.Equal("8|8", Press("btnClear", "btn5", "btnPlus", "btn3", "btnEquals"))
        ' Reuses the first number 5 and Plus: 8 + 5 = 13.
        Assert.Equal("13|13", Press("btnEquals"))
        Assert.Equal("13|13", Press("btnPlus", "btnEquals"))
    End Sub

    <Fact>
    Public Sub ModKeepsTheDividendsSign_AndDivisionByZeroDoesNotThrow()
        form.Controls("tbHasil").Text = "-7"
        ' Worked case: -7 Mod 3 = -1, keeping the dividend's sign.
        Assert.Equal("-1|-1", Press("btnMod", "btn3", "btnEquals"))
        ' Record.Exception returns Nothing when the action throws nothing.
        Assert.Null(Record.Exception(Sub() Press("btnClear", "btn1", "btnDivision", "btn0", "btnEquals")))
    End Sub
End Class
