' Opens a tutorial video address with the system's default handler when the form's button is
' clicked.
Imports System.Data.OleDb

Partial Public Class Form18
    Inherits System.Windows.Forms.Form


    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim lnk As String = "http://www.tutorials.example/puantaj/12_veri_aktarma.mp4"
        Try
            ' Any launch failure is caught and ignored, so nothing is shown to the user.
            System.Diagnostics.Process.Start(lnk)
        Catch ex As Exception
        End Try
    End Sub


End Class
