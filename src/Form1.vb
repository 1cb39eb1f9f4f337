Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnP1Increase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP1Increase.Click
        'this button increases P1 LP by amount entered

        Dim lpCurrentTotal As Integer
        Dim increase As Integer

        ' An empty or non-numeric amount, which the implicit conversion cannot read, changes no
        ' total. A negative amount lowers the total.
        If Not IsNumeric(txtLPIncrease.Text) Then Exit Sub
        lpCurrentTotal = txtP1TotalLP.Text  'getting current LP
        increase = txtLPIncrease.Text   'getting amount to increase player LP

        lpCurrentTotal = lpCurrentTotal + increase  'calculating new LP total

        txtP1TotalLP.Text = lpCurrentTotal 'displaying new total

    End Sub

    Private Sub btnP2Increase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP2Increase.Click
        'this button increases P2 LP by amount entered

        Dim lpCurrentTotal As Integer
        Dim increase As Integer

        If Not IsNumeric(txtLPIncrease.Text) Then Exit Sub
        lpCurrentTotal = txtP2TotalLP.Text  'getting current LP
        increase = txtLPIncrease.Text   'getting amount to increase player LP

        lpCurrentTotal = lpCurrentTotal + increase  'calculating new LP total

        txtP2TotalLP.Text = lpCurrentTotal 'displaying new total

    End Sub

    Private Sub btnP1Decrease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP1Decrease.Click
        'this button decreases P1 LP by amount entered

        Dim lpCurrentTotal As Integer
        Dim decrease As Integer

        If Not IsNumeric(txtLPDecrease.Text) Then Exit Sub
        lpCurrentTotal = txtP1TotalLP.Text  'getting current LP
        decrease = txtLPDecrease.Text   'getting amount to decrease player LP

        lpCurrentTotal = lpCurrentTotal - decrease  'calculating new LP total

        txtP1TotalLP.Text = lpCurrentTotal 'displaying new total

    End Sub

    Private Sub btnP2Decrease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP2Decrease.Click
        'this button decreases P2 LP by amount entered

        Dim lpCurrentTotal As Integer
        Dim decrease As Integer

        If Not IsNumeric(txtLPDecrease.Text) Then Exit Sub
        lpCurrentTotal = txtP2TotalLP.Text  'getting current LP
        decrease = txtLPDecrease.Text   'getting amount to decrease player LP

        lpCurrentTotal = lpCurrentTotal - decrease  'calculating new LP total

        txtP2TotalLP.Text = lpCurrentTotal 'displaying new total

    End Sub

    ''' <summary>
    ''' Pressing Enter also runs this handler, because the form's AcceptButton is btnCalculate.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'this button defines the duel and lets the player work out which monster has won based on their attack points. It then decreases the loser's life points accordingly

        Dim lpCurrentTotal As Integer
        Dim lpCurrentTotal2 As Integer

        Dim monsOne As Integer
        Dim monsTwo As Integer

        If Not IsNumeric(txtMonOne.Text) OrElse Not IsNumeric(txtMonTwo.Text) Then Exit Sub
        lpCurrentTotal = txtP1TotalLP.Text
        lpCurrentTotal2 = txtP2TotalLP.Text
        monsOne = txtMonOne.Text
        monsTwo = txtMonTwo.Text

        'assumes P2 victor unless monsOne greater.

        If monsOne > monsTwo Then
            ' The loser pays the difference, e.g. 2500 against 1800 costs P2 700. Totals are not
            ' stopped at zero and can go negative.
            lpCurrentTotal2 = lpCurrentTotal2 - (monsOne - monsTwo)
            txtP2TotalLP.Text = lpCurrentTotal2
            ' Only the loser's box is cleared, so the winner's attack stays in place for the next
            ' duel.
            txtMonTwo.ResetText()
        Else
            lpCurrentTotal = lpCurrentTotal - (monsTwo - monsOne)
            txtP1TotalLP.Text = lpCurrentTotal
            txtMonOne.ResetText()

        End If

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        'this button resets the game

        txtP1TotalLP.Text = 8000
        txtP2TotalLP.Text = 8000
        txtMonOne.ResetText()
        txtMonTwo.ResetText()
        txtLPIncrease.ResetText()
        txtLPDecrease.ResetText()

    End Sub

    Private Sub btnDouble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDouble.Click
        'this button doubles the attack points for the winning player

        Dim lpCurrentTotal As Integer
        Dim lpCurrentTotal2 As Integer

        Dim monsOne As Integer
        Dim monsTwo As Integer

        If Not IsNumeric(txtMonOne.Text) OrElse Not IsNumeric(txtMonTwo.Text) Then Exit Sub
        lpCurrentTotal = txtP1TotalLP.Text
        lpCurrentTotal2 = txtP2TotalLP.Text
        monsOne = txtMonOne.Text
        monsTwo = txtMonTwo.Text

        If monsOne > monsTwo Then
            ' This follows the DUEL! rule with the difference doubled, so 2500 against 1800 costs
            ' 1400.
            lpCurrentTotal2 = lpCurrentTotal2 - ((monsOne - monsTwo) * 2)
            txtP2TotalLP.Text = lpCurrentTotal2
            txtMonTwo.ResetText()
        Else
            lpCurrentTotal = lpCurrentTotal - ((monsTwo - monsOne) * 2)
            txtP1TotalLP.Text = lpCurrentTotal
            txtMonOne.ResetText()

        End If

    End Sub

    Private Sub btnHalve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHalve.Click
        'this button halves the attack points for the losing player

        Dim lpCurrentTotal As Double
        Dim lpCurrentTotal2 As Double

        Dim monsOne As Double
        Dim monsTwo As Double

        ' CInt would throw on empty or non-numeric text, as in the loser's box that an earlier duel
        ' cleared, so then nothing changes.
        If Not IsNumeric(txtMonOne.Text) OrElse Not IsNumeric(txtMonTwo.Text) Then Exit Sub
        lpCurrentTotal = CInt(txtP1TotalLP.Text)
        lpCurrentTotal2 = CInt(txtP2TotalLP.Text)
        monsOne = CInt(txtMonOne.Text)
        monsTwo = CInt(txtMonTwo.Text)

        If monsOne > monsTwo Then
            ' The \ operator drops the fraction of an odd difference: 1501 against 1000 takes 250, so
            ' 8000 becomes 7750.
            lpCurrentTotal2 = lpCurrentTotal2 - ((monsOne - monsTwo) \ 2)
            txtP2TotalLP.Text = lpCurrentTotal2
            txtMonTwo.ResetText()
        Else
            lpCurrentTotal = lpCurrentTotal - ((monsTwo - monsOne) \ 2)
            txtP1TotalLP.Text = lpCurrentTotal
            txtMonOne.ResetText()

        End If

    End Sub

    Private Sub btnP1Halve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP1Halve.Click
        'This button remains in game, and will halve the current P1 LP

        Dim lpCurrentTotal1 As Integer

        lpCurrentTotal1 = txtP1TotalLP.Text

        ' The \ operator divides whole numbers, so an odd total such as 7999 shows as 3999.
        txtP1TotalLP.Text = lpCurrentTotal1 \ 2
    End Sub

    Private Sub btnP2Halve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP2Halve.Click
        'this button remains in game, and will halve the current P2 LP

        Dim lpCurrentTotal2 As Integer

        lpCurrentTotal2 = txtP2TotalLP.Text

        txtP2TotalLP.Text = lpCurrentTotal2 \ 2
    End Sub

End Class
