''' <summary>
''' Drives Form1 only through its controls: each test builds its own shown form, sets the text
''' boxes, clicks buttons with PerformClick and checks the resulting text or visibility, disposing
''' the form through Using. ShownForm supplies the form. ClickAndReadMessage handles buttons that
''' open a modal message box, which would otherwise block PerformClick, by closing that box from a
''' timer and returning what it showed.
''' </summary>
Public Class JobTests
    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>Clicks the button and closes the message box it opens; returns its caption and text.</summary>
    Private Shared Function ClickAndReadMessage(form As Form1, button As Button) As String()
        Dim caption As String = Nothing, text As String = Nothing
        ' PerformClick does not return while the message box is open, so this timer closes it; it
        ' ticks on the UI thread inside the box's message loop, which is why it is started before
        ' the click.
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        ' Any open form other than the test's own is taken to be the message box;
                        ' only the first one found is read and closed.
                        If open IsNot form Then
                            caption = open.Text
                            ' Mono's message box keeps its message in this field.
                            text = CStr(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open))
                            open.Close()
                            ' Stopping here keeps the handler from running again once the box is
                            ' gone.
                            closer.Stop()
                            Exit For
                        End If
                    Next
                End Sub
            closer.Start()
            button.PerformClick()
        End Using
        ' Index 0 is the caption and 1 the text; both stay Nothing when the click opens no other
        ' form.
        Return {caption, text}
    End Function

    <Fact>
    Public Sub CalculatorAppliesEachOperatorAndItsRules()
        Using form = ShownForm()
            form.txtNumber1.Text = "5"
            form.txtNumber2.Text = "2"
            form.btnPlus.PerformClick()
            Assert.Equal("7", form.txtAnswer.Text)
            form.btnMinus.PerformClick()
            Assert.Equal("3", form.txtAnswer.Text)
            form.btnMultiply.PerformClick()
            Assert.Equal("10", form.txtAnswer.Text)
            form.btnDivide.PerformClick()
            ' 5 / 2 giving 2.5 shows the division is not integer division.
            Assert.Equal("2.5", form.txtAnswer.Text)

            form.txtNumber1.Text = "1"
            form.txtNumber2.Text = "0"
            form.btnDivide.PerformClick()
            ' Dividing by zero raises no error: 1 / 0 shows Infinity and 0 / 0 shows NaN.
            Assert.Equal("Infinity", form.txtAnswer.Text)
            form.txtNumber1.Text = "0"
            form.btnDivide.PerformClick()
            Assert.Equal("NaN", form.txtAnswer.Text)

            form.txtNumber1.Text = ""
            ' A blank box makes the click show a message instead of an answer.
            Assert.Equal({"TDT v 1.0", "Enter a number in each box."}, ClickAndReadMessage(form, form.btnPlus))
            form.txtNumber1.Text = "5"
            form.txtNumber2.Text = "abc"
            Assert.Equal("Enter a number in each box.", ClickAndReadMessage(form, form.btnMultiply)(1))
            ' The rejected input leaves the answer box untouched, so it still holds the NaN from
            ' the 0 / 0 step.
            Assert.Equal("NaN", form.txtAnswer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyToInputAppendsTheAnswerToTheNotes()
        Using form = ShownForm()
            form.richtxtInput.Text = "total "
            form.txtAnswer.Text = "5"
            form.btnCopyToInput.PerformClick()
            form.txtAnswer.Text = "2"
            form.btnCopyToInput.PerformClick()
            ' Each copy appends rather than replaces: "total " then "5" then "2" gives "total 52".
            Assert.Equal("total 52", form.richtxtInput.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NewEmptiesTheNumbersTheAnswerAndTheNotes()
        Using form = ShownForm()
            form.txtNumber1.Text = "5"
            form.txtNumber2.Text = "2"
            form.txtAnswer.Text = "7"
            form.richtxtInput.Text = "notes"
            form.btnNew.PerformClick()
            ' Joining all four texts gives an empty string only if every one was cleared.
            Assert.Equal("", form.txtNumber1.Text & form.txtNumber2.Text & form.txtAnswer.Text & form.richtxtInput.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheToolAndItsAuthor()
        Using form = ShownForm()
            Dim shown = ClickAndReadMessage(form, form.btnAbout)
            Assert.Equal("TDT v 1.0", shown(0))
            Assert.Contains("The Desktop Tool v 1.0", shown(1))
            Assert.Contains("by Quavivo Ralverio", shown(1))
        End Using
    End Sub

    <Fact>
    Public Sub RadioButtonsSwapTheBrowserAndTheCalendar()
        Using form = ShownForm()
            form.btnPandoraOFF.PerformClick()
            ' Both arrays list the browser, the calendar, the ON button and the OFF button in that
            ' order; each click flips all four.
            Assert.Equal({False, True, True, False}, {form.WebBrowser1.Visible, form.MonthCalendar1.Visible, form.btnPandoraON.Visible, form.btnPandoraOFF.Visible})
            form.btnPandoraON.PerformClick()
            Assert.Equal({True, False, False, True}, {form.WebBrowser1.Visible, form.MonthCalendar1.Visible, form.btnPandoraON.Visible, form.btnPandoraOFF.Visible})
        End Using
    End Sub
End Class
