Public Class Form37

    ''' <summary>
    ''' Each link's Tag holds the address of its document, the help video the form it names opens.
    ''' If no handler opens the link, the error is swallowed.
    ''' </summary>
    Private Sub LinkLabel_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked, LinkLabel3.LinkClicked, LinkLabel4.LinkClicked, LinkLabel5.LinkClicked, LinkLabel6.LinkClicked, LinkLabel7.LinkClicked, LinkLabel8.LinkClicked, LinkLabel9.LinkClicked, LinkLabel10.LinkClicked
        Try
            Process.Start(CType(sender, LinkLabel).Tag.ToString())
        Catch ex As Exception

        End Try
    End Sub
End Class
