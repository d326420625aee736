Public Class frmDisclaimer

    Private Sub frmDisclaimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The file ships beside the program, whatever the working directory.
        RichTextBox1.LoadFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mortality.rtf"))
        RichTextBox1.BackColor = Color.White
    End Sub

    Private Sub RichTextBox1_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        ' Hands the link to the shell, which opens its default handler.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub
End Class
