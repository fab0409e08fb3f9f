''' <summary>
''' Searches the teacher list in Form4's DataGridView5 for the first row whose first-column text
''' contains the typed name, then scrolls to it, selects it and closes; if nothing matches, a
''' message appears and the dialog stays open for another try.
''' </summary>
Public Class Form26
    Private Sub Form26_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus the text box on show so the user can start typing at once.
        TextBox1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With an empty grid there is nothing to search, so the dialog closes instead of waiting
        ' for input.
        If Form4.DataGridView5.Rows.Count = 0 Then
            MsgBox("          Henuz Puantaj Listenizde Hicbir Ogretmen Yok.", , "Ogretmen Yok")
            Me.Close()
            Me.Dispose()
            Exit Sub
        End If

        ' Input that is blank or only spaces keeps the dialog open after the prompt.
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Bulmak Istediginiz Ogretmene Ait Ad veya Soyad Bilgisini Lutfen Kutucuga Yazdiktan Sonra (BUL) Butonuna Basiniz.", , "Aranacak Bilgi Yazilmamis")
            Exit Sub
        End If

        Dim arananmetin As String
        Dim kayitbulundu As Boolean = False

        ' Proper-casing turns "ali veli" into "Ali Veli"; Contains is case-sensitive, so only
        ' names stored in that casing match.
        TextBox1.Text = StrConv(Trim(TextBox1.Text), VbStrConv.ProperCase)
        Dim ss As Integer = 0
        For s = ss To Form4.DataGridView5.Rows.Count - 1
            arananmetin = Trim(Form4.DataGridView5.Rows(s).Cells(0).Value)
            If arananmetin.Contains(TextBox1.Text) Then
                ' Scroll the match to the top, then make it the current cell so the caret moves
                ' there too.
                Form4.DataGridView5.FirstDisplayedScrollingRowIndex = s
                Form4.DataGridView5.Rows(s).Cells(0).Selected = True
                Form4.DataGridView5.CurrentCell = Form4.DataGridView5.Rows(s).Cells(0)
                kayitbulundu = True
                ' Stop at the first match from the top; later rows are never checked.
                Exit For
            End If
        Next
        If kayitbulundu Then
            Me.Close()
            Me.Dispose()
        Else
            ' The message shows the normalized search text, and the dialog stays open.
            MsgBox("          Yazdiginiz " & Trim(TextBox1.Text) & " Adi veya Soyadi Ogretmenler Arasinda Bulunamadi. (Ogretmeninizin Adinda/Soyadinda Turkce Karakterler Varsa Bunlara Dikkat Edip Tekrar Arayin. Orn: Çelik yerine Celik gibi)", , "Kayit Bulunamadi")
        End If

    End Sub
End Class
