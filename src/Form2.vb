Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form1 is the default instance, which is the running main window.
        TextBox1.Text = Form1.TextBox1.Text
    End Sub
End Class
