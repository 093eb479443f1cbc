''' <summary>
''' Implements a two-operand calculator form: digit, point and backspace buttons edit the entry box
''' tbHasil, while tbHasil2 shows the first operand or the last result. An operator button parses
''' the entry into firstNumber, stores its symbol in opern and clears the entry for the second
''' operand. Equals parses the entry as secondNumber, combines the two according to opern and writes
''' the result to both boxes. Each box's TextChanged handler wipes text that IsNumeric rejects, so
''' every edit passes that check.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Left operand, set only by operator buttons, so pressing equals again reuses it.
    ''' </summary>
    Dim firstNumber As Double
    Dim secondNumber As Double
    ''' <summary>
    ''' Pending operator symbol; until an operator is pressed it is Nothing, and no Case in
    ''' btnEquals_Click matches.
    ''' </summary>
    Dim opern As String

    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        ' Each digit button appends its own caption, and tbHasil_TextChanged then validates the
        ' longer text.
        tbHasil.Text += btn1.Text
    End Sub
    Private Sub btn2_Click(sender As Object, e As EventArgs) Handles btn2.Click
        tbHasil.Text += btn2.Text
    End Sub
    Private Sub btn3_Click(sender As Object, e As EventArgs) Handles btn3.Click
        tbHasil.Text += btn3.Text
    End Sub
    Private Sub btn4_Click(sender As Object, e As EventArgs) Handles btn4.Click
        tbHasil.Text += btn4.Text
    End Sub
    Private Sub btn5_Click(sender As Object, e As EventArgs) Handles btn5.Click
        tbHasil.Text += btn5.Text
    End Sub
    Private Sub btn6_Click(sender As Object, e As EventArgs) Handles btn6.Click
        tbHasil.Text += btn6.Text
    End Sub
    Private Sub btn7_Click(sender As Object, e As EventArgs) Handles btn7.Click
        tbHasil.Text += btn7.Text
    End Sub
    Private Sub btn8_Click(sender As Object, e As EventArgs) Handles btn8.Click
        tbHasil.Text += btn8.Text
    End Sub
    Private Sub btn9_Click(sender As Object, e As EventArgs) Handles btn9.Click
        tbHasil.Text += btn9.Text
    End Sub
    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click
        tbHasil.Text += btn0.Text
    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Clearing leaves firstNumber and opern unchanged, so pressing equals next applies the old
        ' operator to 0.
        tbHasil.Text = ""
        tbHasil2.Text = ""
    End Sub
    Private Sub btnMod_Click(sender As Object, e As EventArgs) Handles btnMod.Click
        ' The previous entry is shown as the left operand before the entry is cleared; the other
        ' operator handlers repeat these steps with their own symbol.
        tbHasil2.Text = tbHasil.Text
        ' An empty box counts as 0.
        firstNumber = If(tbHasil.Text = "", 0, CDbl(tbHasil.Text))
        opern = "%"
        tbHasil.Text = ""
    End Sub
    Private Sub btnPlus_Click(sender As Object, e As EventArgs) Handles btnPlus.Click
        tbHasil2.Text = tbHasil.Text
        firstNumber = If(tbHasil.Text = "", 0, CDbl(tbHasil.Text))
        opern = "+"
        tbHasil.Text = ""
    End Sub
    Private Sub btnMinus_Click(sender As Object, e As EventArgs) Handles btnMinus.Click
        tbHasil2.Text = tbHasil.Text
        firstNumber = If(tbHasil.Text = "", 0, CDbl(tbHasil.Text))
        opern = "-"
        tbHasil.Text = ""
    End Sub
    Private Sub btnCross_Click(sender As Object, e As EventArgs) Handles btnCross.Click
        tbHasil2.Text = tbHasil.Text
        firstNumber = If(tbHasil.Text = "", 0, CDbl(tbHasil.Text))
        opern = "*"
        tbHasil.Text = ""
    End Sub
    Private Sub btnPoint_Click(sender As Object, e As EventArgs) Handles btnPoint.Click
        ' The comma stays only if the new text still passes IsNumeric in tbHasil_TextChanged.
        tbHasil.Text += ","
    End Sub
    Private Sub btnDivision_Click(sender As Object, e As EventArgs) Handles btnDivision.Click
        tbHasil2.Text = tbHasil.Text
        firstNumber = If(tbHasil.Text = "", 0, CDbl(tbHasil.Text))
        opern = "/"
        tbHasil.Text = ""
    End Sub
    Private Sub btnBackspace_Click(sender As Object, e As EventArgs) Handles btnBackspace.Click
        ' SendKeys delivers Backspace to the focused control, so focus and an end caret make it
        ' delete the last character.
        tbHasil.Focus()
        tbHasil.SelectionStart = Len(tbHasil.Text)
        SendKeys.Send("{BACKSPACE}")
    End Sub


    Private Sub tbHasil_TextChanged(sender As Object, e As EventArgs) Handles tbHasil.TextChanged
        If Not IsNumeric(tbHasil.Text) Then
            tbHasil.Text = ""
        End If
    End Sub

    Private Sub tbHasil2_TextChanged(sender As Object, e As EventArgs) Handles tbHasil2.TextChanged
        If Not IsNumeric(tbHasil2.Text) Then
            tbHasil2.Text = ""
        End If
    End Sub

    Private Sub btnEquals_Click(sender As Object, e As EventArgs) Handles btnEquals.Click
        ' For example, 12, +, 3, = gives 15; pressing = again takes 15 as secondNumber and shows
        ' 27.
        secondNumber = If(tbHasil.Text = "", 0, CDbl(tbHasil.Text))
        Select Case opern
            Case "+"
                tbHasil.Text = firstNumber + secondNumber
            Case "-"
                tbHasil.Text = firstNumber - secondNumber
            Case "/"
                tbHasil.Text = firstNumber / secondNumber
            Case "*"
                tbHasil.Text = firstNumber * secondNumber
            Case "%"
                tbHasil.Text = firstNumber Mod secondNumber
        End Select
        ' The result also stays in tbHasil, so the next operator press takes it as firstNumber.
        tbHasil2.Text = tbHasil.Text
    End Sub
End Class
