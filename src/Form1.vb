''' <summary>
''' Builds up a string in TextBox1, one click at a time, where each character button adds its own
''' fixed character to the end of the current text. A second input box, TextBox2, and its confirm
''' button Button40 start hidden. Button33 reveals them, and Button40 appends a ";" followed by
''' TextBox2's text, then hides the pair again. Buttons 41 to 43 form a small enable/disable cycle
''' in which only Button41 clears the text. Other buttons switch the form between two heights, start
''' Process1 or show Form2.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The new text is built by concatenating onto the whole existing string, so the character
        ' always lands at the end, whatever the caret position or selection in the box. Every
        ' character handler below works the same way, so clicking this button and then Button6 on
        ' an empty box gives "ca".
        TextBox1.Text = TextBox1.Text + "c"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = TextBox1.Text + "d"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox1.Text = TextBox1.Text + "e"
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox1.Text = TextBox1.Text + "f"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBox1.Text = TextBox1.Text + "g"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TextBox1.Text = TextBox1.Text + "a"
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TextBox1.Text = TextBox1.Text + "b"
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Each height button disables itself and enables the other. After either click only the
        ' opposite one can be pressed, so the form alternates between 570 and 460 pixels tall.
        Me.Height = 570
        Button36.Enabled = True
        Button35.Enabled = False
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Me.Height = 460
        Button36.Enabled = False
        Button35.Enabled = True
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' Start uses whatever settings Process1.StartInfo already holds, and any launch failure
        ' surfaces as an exception from this click handler.
        Process1.Start()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' Form2 is the default instance. Calling Show while it is already open brings up no second
        ' window, and after it is closed the next access creates a fresh one.
        Form2.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' No symbol button checks or evaluates the result, so the text is only a sequence of
        ' characters. For example, clicking "^" twice gives "^^".
        TextBox1.Text = TextBox1.Text + "^"
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox1.Text = TextBox1.Text + "+"
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' The letter buttons are not in alphabetical order by number. Each handler maps one button
        ' to one character, so check the handler, not the button number, to see what a button
        ' inserts.
        TextBox1.Text = TextBox1.Text + "r"
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        TextBox1.Text = TextBox1.Text + "."
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        TextBox1.Text = TextBox1.Text + "-"
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        TextBox1.Text = TextBox1.Text + "&"
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        TextBox1.Text = TextBox1.Text + "o"
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        TextBox1.Text = TextBox1.Text + ">"
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        TextBox1.Text = TextBox1.Text + "<"
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        TextBox1.Text = TextBox1.Text + "t"
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        TextBox1.Text = TextBox1.Text + "w"
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        TextBox1.Text = TextBox1.Text + "v"
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        TextBox1.Text = TextBox1.Text + "y"
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        TextBox1.Text = TextBox1.Text + "l"
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        TextBox1.Text = TextBox1.Text + "#"

    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        TextBox1.Text = TextBox1.Text + "@"
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        TextBox1.Text = TextBox1.Text + "q"
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        TextBox1.Text = TextBox1.Text + "?"
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        TextBox1.Text = TextBox1.Text + "/"
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        TextBox1.Text = TextBox1.Text + "$"
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        TextBox1.Text = TextBox1.Text + "["
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        TextBox1.Text = TextBox1.Text + "]"
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        TextBox1.Text = TextBox1.Text + "{"
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        TextBox1.Text = TextBox1.Text + "}"
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        TextBox1.Text = TextBox1.Text + "!"
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        TextBox2.Show()
        ' Button40 hides TextBox2 without clearing it, so any text left there from an earlier use
        ' is still present and will be appended again unless it is edited.
        Button40.Show()
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        TextBox1.Text = TextBox1.Text + "p"
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        TextBox1.Text = TextBox1.Text + "*"
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ' For example, if TextBox1 holds "ab" and TextBox2 holds "12", the result is "ab;12". If
        ' TextBox2 is empty, a lone ";" is still appended.
        TextBox1.Text = TextBox1.Text + ";" + TextBox2.Text
        ' Hiding the pair again means Button33 must be clicked before another value can be entered
        ' and appended.
        TextBox2.Hide()
        Button40.Hide()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The pair is hidden at load so it only appears after Button33 is clicked.
        TextBox2.Hide()
        Button40.Hide()
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ' Only this button of the three changes the text. Clearing sets TextBox1 to an empty
        ' string, and character buttons keep working afterwards because their handlers do not
        ' check these enable states.
        TextBox1.Text = ""
        Button41.Enabled = False
        Button42.Enabled = True
        Button43.Enabled = False
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ' After this click Button41 and Button43 are enabled and Button42 is not. Either of the
        ' other two buttons returns the group to the opposite state.
        Button41.Enabled = True
        Button42.Enabled = False
        Button43.Enabled = True
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' This leaves the same enable state as Button41 (42 on, 41 and 43 off) but keeps the
        ' current text. Pressing 43 means "close the choice without clearing", while pressing 41
        ' clears as well.
        Button43.Enabled = False
        Button41.Enabled = False
        Button42.Enabled = True
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ' The digit buttons 44 through 53 append "0" through "9" in order. For example, clicking
        ' Button45 and then Button44 gives "10".
        TextBox1.Text = TextBox1.Text + "0"
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        TextBox1.Text = TextBox1.Text + "1"
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        TextBox1.Text = TextBox1.Text + "2"
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        TextBox1.Text = TextBox1.Text + "3"
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        TextBox1.Text = TextBox1.Text + "4"
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        TextBox1.Text = TextBox1.Text + "5"
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        TextBox1.Text = TextBox1.Text + "6"
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        TextBox1.Text = TextBox1.Text + "7"
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        TextBox1.Text = TextBox1.Text + "8"
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ' As with every other append here, the digit is added as text, not as a number. Clicking
        ' it twice gives "99", not 18.
        TextBox1.Text = TextBox1.Text + "9"
    End Sub
End Class
