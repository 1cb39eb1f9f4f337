Imports System.Windows.Forms
Imports Xunit

' Drives the real Form1 through its own controls, as a player would.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        ' The form is shown so its controls are created and visible; PerformClick raises Click
        ' only on a button that is visible and enabled.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit makes a new instance of this class for each test and disposes it afterwards, so
        ' every test starts from a fresh form at 8000 and 8000.
        form.Dispose()
    End Sub

    Private Sub Enter(name As String, text As String)
        ' The Controls string indexer searches only the form's direct children. It returns Nothing
        ' for a name it can't find, which makes this line throw.
        form.Controls(name).Text = text
    End Sub

    Private Function Shown(name As String) As String
        Return form.Controls(name).Text
    End Function

    Private Sub Press(name As String)
        ' Throws if the named control is not a Button.
        CType(form.Controls(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsBothTotalsAt8000()
        Assert.Equal("8000", Shown("txtP1TotalLP"))
        Assert.Equal("8000", Shown("txtP2TotalLP"))
    End Sub

    <Fact>
    Public Sub LpIncreaseAddsTheAmountToTheChosenPlayer()
        Enter("txtLPIncrease", "500")
        Press("btnP1Increase")
        Enter("txtLPIncrease", "-300")
        ' A negative increase lowers the total: 8000 + (-300) = 7700.
        Press("btnP2Increase")
        Enter("txtLPIncrease", "") ' an empty amount changes nothing
        Press("btnP1Increase")
        Assert.Equal("8500", Shown("txtP1TotalLP"))
        Assert.Equal("7700", Shown("txtP2TotalLP"))
    End Sub

    <Fact>
    Public Sub LpDecreaseTakesTheAmountFromTheChosenPlayer()
        Enter("txtLPDecrease", "1000")
        ' 8000 - 1000 = 7000 for P1, then 8000 - 250 = 7750 for P2.
        Press("btnP1Decrease")
        Enter("txtLPDecrease", "250")
        Press("btnP2Decrease")
        Assert.Equal("7000", Shown("txtP1TotalLP"))
        Assert.Equal("7750", Shown("txtP2TotalLP"))
    End Sub

    <Fact>
    Public Sub DuelMakesTheLoserPayTheDifferenceAndClearsOnlyTheLosersBox()
        Enter("txtMonOne", "2500")
        Enter("txtMonTwo", "1800")
        ' With 2500 against 1800 the lower attack loses. P2 pays 700 (8000 - 700 = 7300), and only
        ' the loser's box is emptied.
        form.AcceptButton.PerformClick() ' Enter
        Assert.Equal("7300", Shown("txtP2TotalLP"))
        Assert.Equal("2500", Shown("txtMonOne"))
        Assert.Equal("", Shown("txtMonTwo"))
        form.AcceptButton.PerformClick() ' Enter again with the loser's box empty changes nothing
        Assert.Equal("8000", Shown("txtP1TotalLP"))
        Assert.Equal("7300", Shown("txtP2TotalLP"))

        ' txtMonOne still holds 2500 from the first duel. On a tie the difference is 0, yet P1's
        ' box is still cleared.
        Enter("txtMonTwo", "2500") ' an equal attack: P1 pays
        Press("btnCalculate")
        Assert.Equal("8000", Shown("txtP1TotalLP"))
        Assert.Equal("", Shown("txtMonOne"))
        Assert.Equal("2500", Shown("txtMonTwo"))

        Enter("txtMonOne", "1000")
        Press("btnCalculate")
        ' 2500 - 1000 = 1500, taken from P1: 8000 - 1500 = 6500.
        Assert.Equal("6500", Shown("txtP1TotalLP"))
        Assert.Equal("7300", Shown("txtP2TotalLP"))
    End Sub

    <Fact>
    Public Sub DoubleMakesTheLoserPayTwiceTheDifference()
        Enter("txtMonOne", "2500")
        Enter("txtMonTwo", "1800")
        Press("btnDouble")
        ' The difference of 700 is doubled to 1400: 8000 - 1400 = 6600.
        Assert.Equal("6600", Shown("txtP2TotalLP"))
        Assert.Equal("", Shown("txtMonTwo"))

        Enter("txtMonTwo", "3000")
        Press("btnDouble")
        ' txtMonOne kept 2500, so 3000 - 2500 = 500, doubled to 1000, is taken from P1.
        Assert.Equal("7000", Shown("txtP1TotalLP"))
        Assert.Equal("", Shown("txtMonOne"))
    End Sub

    <Fact>
    Public Sub HalveMakesTheLoserPayHalfTheDifference()
        Enter("txtMonOne", "1501")
        Enter("txtMonTwo", "1000")
        Press("btnHalve")
        ' Half of the odd difference 501 is 250.5. The fraction is dropped, leaving 250 and a
        ' total of 7750.
        Assert.Equal("7750", Shown("txtP2TotalLP"))
        Assert.Equal("", Shown("txtMonTwo"))

        Enter("txtMonTwo", "2501")
        Press("btnHalve")
        ' 2501 - 1501 = 1000, halved to 500: P1 goes to 7500.
        Assert.Equal("7500", Shown("txtP1TotalLP"))
        Assert.Equal("", Shown("txtMonOne"))
    End Sub

    <Fact>
    Public Sub HalveUnderATotalHalvesThatPlayersTotal()
        Enter("txtLPDecrease", "1")
        Press("btnP1Decrease")
        Press("btnP1Halve")
        Press("btnP2Halve")
        ' P1 is at 7999 before halving. The result 3999.5 is shown as 3999, while P2's 8000 halves
        ' evenly to 4000.
        Assert.Equal("3999", Shown("txtP1TotalLP"))
        Assert.Equal("4000", Shown("txtP2TotalLP"))
    End Sub

    <Fact>
    Public Sub NewGameResetsTotalsAndClearsTheBoxes()
        Enter("txtMonOne", "2500")
        Enter("txtMonTwo", "1800")
        Press("btnCalculate")
        Enter("txtLPIncrease", "100")
        Enter("txtLPDecrease", "200")
        Press("btnReset")
        Assert.Equal("8000", Shown("txtP1TotalLP"))
        Assert.Equal("8000", Shown("txtP2TotalLP"))
        For Each box In {"txtMonOne", "txtMonTwo", "txtLPIncrease", "txtLPDecrease"}
            Assert.Equal("", Shown(box))
        Next
    End Sub

    <Fact>
    Public Sub AnEmptyOrNonNumericBoxChangesNoTotal()
        ' A non-numeric amount leaves both totals unchanged, and so does Double or Halve while
        ' txtMonTwo is empty.
        Enter("txtLPDecrease", "abc")
        Press("btnP1Decrease")
        Press("btnP2Decrease")
        Enter("txtMonOne", "2500")
        For Each button In {"btnDouble", "btnHalve"}
            Press(button)
        Next
        Assert.Equal("8000", Shown("txtP1TotalLP"))
        Assert.Equal("8000", Shown("txtP2TotalLP"))
    End Sub

End Class
