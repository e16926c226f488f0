''' <summary>
''' Drives the main window as the program does: the My.Forms default instance, shown, and its
''' buttons clicked. Each test starts from a new default instance.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The window under test, taken from the My.Forms default instance in the constructor and
    ''' closed again in Dispose.
    ''' </summary>
    Private ReadOnly Form As Global.mbis.Form1

    Public Sub New()
        ' Setting the default instance to Nothing discards any Form1 left over from an earlier
        ' test, so reading the property on the next line builds a fresh window with its start-up
        ' state.
        Global.mbis.My.MyProject.Forms.Form1 = Nothing
        Form = Global.mbis.My.MyProject.Forms.Form1
        ' The form must be shown, because WinForms reports a child control as not Visible while
        ' its parent form is hidden, and the visibility checks below would then pass or fail for
        ' the wrong reason.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
    End Sub

    <Fact>
    Public Sub StartsWithCommentHiddenAndResetLocked()
        Assert.False(Form.TextBox2.Visible)
        Assert.False(Form.Button40.Visible)
        Assert.False(Form.Button41.Enabled)
        Assert.False(Form.Button43.Enabled)
        Assert.True(Form.Button42.Enabled)
        Assert.False(Form.Button36.Enabled)
    End Sub

    <Fact>
    Public Sub NoteAndLengthFollowHandTypedText()
        Form.TextBox1.Text = "t120 "
        Form.Button1.PerformClick()
        Form.Button48.PerformClick()
        ' The buttons append after the typed "t120 " instead of replacing it: "t120 " becomes
        ' "t120 c" and then "t120 c4".
        Assert.Equal("t120 c4", Form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub SymbolsAppendInOrder()
        Form.Button14.PerformClick()
        Form.Button15.PerformClick()
        Form.Button28.PerformClick()
        Form.Button29.PerformClick()
        Assert.Equal("o>[]", Form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub CommentIsAppliedAfterASemicolon()
        Form.TextBox1.Text = "c"
        ' Button33 opens the comment editor (TextBox2 and Button40). Button40 writes a semicolon
        ' plus the comment and hides the editor again.
        Form.Button33.PerformClick()
        Assert.True(Form.TextBox2.Visible)
        Assert.True(Form.Button40.Visible)
        Form.TextBox2.Text = "intro"
        Form.Button40.PerformClick()
        Assert.Equal("c;intro", Form.TextBox1.Text)
        Assert.False(Form.TextBox2.Visible)
        Assert.False(Form.Button40.Visible)
        Form.TextBox2.Text = ""
        Form.Button33.PerformClick()
        ' An empty comment still adds a bare semicolon, so the result ends with ";".
        Form.Button40.PerformClick()
        Assert.Equal("c;intro;", Form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub TallerAndShorterWindow()
        ' Only one of Button35 and Button36 is enabled at a time, and each one switches the height
        ' between 570 and 460.
        Form.Button35.PerformClick()
        Assert.Equal(570, Form.Height)
        Assert.False(Form.Button35.Enabled)
        Assert.True(Form.Button36.Enabled)
        Form.Button36.PerformClick()
        Assert.Equal(460, Form.Height)
        Assert.True(Form.Button35.Enabled)
        Assert.False(Form.Button36.Enabled)
    End Sub

    <Fact>
    Public Sub ResetClearsOnlyWhenUnlocked()
        Form.TextBox1.Text = "c4"
        ' While locked, Button41 leaves the text alone. Button42 unlocks, and the next Button41
        ' clears the text and locks again.
        Form.Button41.PerformClick()
        Assert.Equal("c4", Form.TextBox1.Text)
        Form.Button42.PerformClick()
        Form.Button41.PerformClick()
        Assert.Equal("", Form.TextBox1.Text)
        Assert.False(Form.Button41.Enabled)
        Assert.True(Form.Button42.Enabled)
        Assert.False(Form.Button43.Enabled)
        Form.TextBox1.Text = "d"
        Form.Button42.PerformClick()
        ' Button43 locks again without clearing, so "d" survives.
        Form.Button43.PerformClick()
        Assert.Equal("d", Form.TextBox1.Text)
        Assert.False(Form.Button41.Enabled)
        Assert.True(Form.Button42.Enabled)
    End Sub

    <Fact>
    Public Sub SymbolButtonsCarryTheirHelp()
        For Each button In {Form.Button14, Form.Button22, Form.Button23, Form.Button24, Form.Button27, Form.Button28, Form.Button29}
            Assert.NotEmpty(Form.ToolTip1.GetToolTip(button))
        Next
    End Sub

    <Fact>
    Public Sub ManualIsLookedUpInTheWorkingDirectory()
        Dim before = Environment.CurrentDirectory
        ' A new random folder under the temp path holds no manual file for the lookup to find.
        Dim empty = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(empty)
        Try
            Environment.CurrentDirectory = empty
            Dim failure = Assert.Throws(Of ComponentModel.Win32Exception)(Sub() Form.Button37.PerformClick())
            ' Native error 2 is the Win32 file-not-found code.
            Assert.Equal(2, failure.NativeErrorCode)
        Finally
            ' Restore the working directory before deleting the folder, since Windows will not
            ' remove the current directory.
            Environment.CurrentDirectory = before
            IO.Directory.Delete(empty)
        End Try
    End Sub

    <Fact>
    Public Sub ConfirmationWindowShowsTheTextInOneWindow()
        Form.Button17.PerformClick()
        Form.Button14.PerformClick()
        Form.Button48.PerformClick()
        Form.Button1.PerformClick()
        Form.Button48.PerformClick()
        Form.Button38.PerformClick()
        Form.Button38.PerformClick()
        ' Two clicks still leave exactly one Form2 open, and its Load copied "to4c4" from Form1.
        Dim shown = Application.OpenForms.OfType(Of Global.mbis.Form2)().Single()
        Assert.Equal("to4c4", shown.TextBox1.Text)
        shown.Close()
        Form.Button2.PerformClick()
        Form.Button38.PerformClick()
        Dim again = Application.OpenForms.OfType(Of Global.mbis.Form2)().Single()
        ' Closing disposed the first window, so the next click makes a new one whose Load picks up
        ' the "d" added by Button2.
        Assert.NotSame(shown, again)
        Assert.Equal("to4c4d", again.TextBox1.Text)
        again.Close()
    End Sub
End Class
