Public Class Form38

    Private Sub Form38_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The licence messages end with the computer code; it is shown with the program's name and
        ' the version the main menu shows.
        Label2.Text = Form1.Program_Adi
        Label3.Text = Form1.Label7.Text
        TextBox1.Text = Form1.HardDiskNo
    End Sub
End Class
