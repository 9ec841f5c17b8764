' Runs a small desktop form where the four arithmetic buttons check that both input boxes are
' numeric through NumbersEntered, then put the Double result in txtAnswer. Other buttons append
' that answer to the rich text box, clear every input, show an about box, or swap the web browser
' with the month calendar. The form-level Double dblCalculator holds the most recent result.
Option Strict On
Option Explicit On

Public Class Form1
    Dim dblCalculator As Double
    Dim dtmSystemDate As Date
    Dim dtmSystemTime As Date
   
    ''' <summary>
    ''' Shared gate for every arithmetic handler: returns True only when both boxes pass IsNumeric,
    ''' otherwise shows one warning and returns False.
    ''' </summary>
    Private Function NumbersEntered() As Boolean
        If IsNumeric(txtNumber1.Text) AndAlso IsNumeric(txtNumber2.Text) Then Return True
        MessageBox.Show("Enter a number in each box.", "TDT v 1.0", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Return False
    End Function
   
    Private Sub btnPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlus.Click
        ' If either box is empty or not numeric, a message is shown and txtAnswer keeps its old text.
        If Not NumbersEntered() Then Return
        ' CDbl cannot fail here because NumbersEntered already accepted both strings.
        dblCalculator = CDbl(txtNumber1.Text) + CDbl(txtNumber2.Text)



        txtAnswer.Text = dblCalculator.ToString
    End Sub

    Private Sub btnMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinus.Click
        If Not NumbersEntered() Then Return
        dblCalculator = CDbl(txtNumber1.Text) - CDbl(txtNumber2.Text)
        txtAnswer.Text = dblCalculator.ToString

    End Sub

    Private Sub btnMultiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiply.Click
        If Not NumbersEntered() Then Return
        dblCalculator = CDbl(txtNumber1.Text) * CDbl(txtNumber2.Text)
        txtAnswer.Text = dblCalculator.ToString
    End Sub

    Private Sub btnDivide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDivide.Click
        If Not NumbersEntered() Then Return
        ' Double division does not throw on a zero divisor: 6 / 0 gives positive infinity and 0 /
        ' 0 gives NaN, and that value's text lands in txtAnswer.
        dblCalculator = CDbl(txtNumber1.Text) / CDbl(txtNumber2.Text)
        txtAnswer.Text = dblCalculator.ToString
    End Sub

    Private Sub btnCopyToInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToInput.Click
        ' Appends without a separator, so answers 5 then 2.5 become the text 52.5.
        richtxtInput.Text &= txtAnswer.Text

    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        txtAnswer.Text = ""
        txtNumber1.Text = ""
        txtNumber2.Text = ""
        richtxtInput.Text = ""
        ' Focus returns to the rich text box so typing can resume right after clearing.
        richtxtInput.Focus()
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        MessageBox.Show("The Desktop Tool v 1.0" & ControlChars.Lf _
& "by Quavivo Ralverio" & ControlChars.Lf _
& "2008 CalvaLin", "TDT v 1.0", MessageBoxButtons.OK, _
MessageBoxIcon.Information)
    End Sub

    Private Sub btnPandoraOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPandoraOFF.Click
        ' Each toggle flips the browser, the calendar and both buttons together, so only one of
        ' the two buttons is showing at a time.
        WebBrowser1.Visible = False

        btnPandoraON.Visible = True
        btnPandoraOFF.Visible = False
        MonthCalendar1.Visible = True
    End Sub

    Private Sub btnPandoraON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPandoraON.Click
        WebBrowser1.Visible = True
        btnPandoraOFF.Visible = True
        btnPandoraON.Visible = False
        MonthCalendar1.Visible = False

    End Sub
End Class
