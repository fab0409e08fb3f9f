' Zips veriler.MDB from the working directory into blttampon, posts the zip's bytes to the address
' in My.Settings.Hedef_Yolu, deletes the zip and reports the reply, where only the reply text
' "BASARILI" counts as success.
Imports System.IO.Compression
Public Class Form21
    Dim Surum As String = "53" ' PROGRAMIN SÜRÜMÜ BURAYA GELECEK (Form22 ile ayni)
    Dim Kaynak_Yolu As String = My.Computer.FileSystem.CurrentDirectory & "\"

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Buluta Yedekleme Islemini Gerceklestiremezsiniz.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ' Lets the wait label paint before the zipping and upload block the UI thread.
        Application.DoEvents()
        'YEDEGIN ADINI Form22 GERI COZER: Ä -> "/", ž -> "  |  ", ° -> ":", Š SONRASI SURUM
        Dim Yedek_Adi As String = Format(Now, "yyyyÄMMÄddžHH°mm°ssž") & Surum & "Š" & Surum & ".zip"
        Dim Yedek_Yolu As String = Kaynak_Yolu & "blttampon\" & Yedek_Adi
        Dim Sonuc As String
        Try
            Using arsiv = ZipFile.Open(Yedek_Yolu, ZipArchiveMode.Create)
                arsiv.CreateEntryFromFile(Kaynak_Yolu & "veriler.MDB", "veriler.MDB")
            End Using
            ' Both query values are escaped so that the spaces and special characters in Yedek_Adi
            ' survive in the address and reach the server unchanged.
            Dim Adres As String = My.Settings.Hedef_Yolu & "?hdno=" & Uri.EscapeDataString(Form22.HDNBUL()) & "&dosya=" & Uri.EscapeDataString(Yedek_Adi)
            Sonuc = System.Text.Encoding.UTF8.GetString(New System.Net.WebClient().UploadData(Adres, My.Computer.FileSystem.ReadAllBytes(Yedek_Yolu)))
            ' This line is reached only after UploadData has returned. An exception in zipping,
            ' reading or uploading therefore leaves the zip in blttampon, and its message becomes
            ' Sonuc.
            My.Computer.FileSystem.DeleteFile(Yedek_Yolu)
        Catch ex As Exception
            Sonuc = ex.Message
        End Try
        ExcelBekle.Visible = False
        If Sonuc = "BASARILI" Then
            MsgBox("          Veritabaninizin Yedegi Buluta Basariyla Yuklendi.", MsgBoxStyle.OkOnly, Title:="ISLEM BASARILI")
        Else
            MsgBox("          Yedeginiz Buluta Yuklenirken Bir Hata Olustu : " & Sonuc, MsgBoxStyle.OkOnly, "HATA OLUSTU")
        End If
    End Sub
End Class
