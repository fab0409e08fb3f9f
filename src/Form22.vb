' Lists, restores and deletes database backups kept on a remote server by driving a web page in
' the embedded WebBrowser1 instead of calling the server directly. On load the form computes a
' disk identifier with HDNBUL. Once the form is shown, yedekleri_getir puts that identifier in the
' page's hdno field, clicks a button, polls a result field and parses the returned pipe-separated
' name lists into DataGridView1. Button3 downloads the selected backup as a zip through the
' blttampon folders, copies its file over veriler.MDB and adds a column if the restored database
' lacks it. Button4 asks the same page, still loaded by yedekleri_getir, to delete one backup.
Imports System.Management
Imports System.Security.Cryptography
Public Class Form22
    Dim Surum, HardDiskNo As String
    ''' <summary>
    ''' Ends in a backslash so folder and file names such as blttampon or veriler.MDB can be
    ''' appended directly.
    ''' </summary>
    Dim Kaynak_Yolu As String = My.Computer.FileSystem.CurrentDirectory & "\"
    Dim Hedef_Yolu As String = My.Settings.Hedef_Yolu
    Dim Eski_Yedek_Bul_Adres As String = My.Settings.Eski_Yedek_Bul_Adres
    Dim Yedekler_Adres As String = My.Settings.Yedekler_Adres

#Region "KODLAMA ALANLARI"

    ''' <summary>
    ''' Picks the disk identifier sent to the server in three stages. First it looks for a WMI
    ''' physical-media serial that, with underscores and dots removed, contains the value from
    ''' GetSerialNumber(0). Failing that, it takes the first serial longer than that value. Failing
    ''' both, it uses the value itself, and the result is trimmed.
    ''' </summary>
    Public Shared Function HDNBUL()
        Dim DRIVE(50) As String
        Dim I, J As Integer
        Dim RegCode As String
        Dim bulut_hd_no, HDNO As String
        Dim kontrol As Boolean
        Dim temp As String
        Dim mos As New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")
        bulut_hd_no = "YOK"
        RegCode = "YOUR-GETDISKSERIAL-LICENSE-KEY"
        SetLicenseKey(RegCode)
        HDNO = GetSerialNumber(0)
        I = 0
        For Each mo As ManagementObject In mos.Get
            I = I + 1
            temp = mo("SerialNumber")
            ' Media without a serial still get an empty slot, so positions keep following the
            ' enumeration order.
            If Len(temp) > 0 Then
                DRIVE(I) = mo("SerialNumber")
            Else
                DRIVE(I) = ""
            End If
        Next
        kontrol = False
        For J = 1 To I
            Dim hdno_kontrol As String
            ' Example: a serial "AB_C.D" becomes "ABCD", which matches when HDNO is "BC". An empty
            ' HDNO matches the first entry, since IndexOf of an empty string returns 0.
            hdno_kontrol = DRIVE(J).Replace("_", "")
            hdno_kontrol = hdno_kontrol.Replace(".", "")
            If hdno_kontrol.IndexOf(HDNO) > -1 Then
                kontrol = True
                'SERI NO BULUNDU
                bulut_hd_no = DRIVE(J)
                Exit For
            End If
        Next
        If kontrol = False Then
            For J = 1 To I
                ' Only strictly longer serials qualify, and Len here counts the raw serial with
                ' its underscores and dots.
                If Len(DRIVE(J)) > Len(HDNO) Then
                    kontrol = True
                    bulut_hd_no = DRIVE(J)
                    Exit For
                Else
                    'KÜÇÜK, KULLANMA
                End If
            Next
            ' Also reached when no media were enumerated (I = 0), because both loops then run zero
            ' times.
            If kontrol = False Then
                'HEÇ BİR SERİ BULUNAMADI // 2. AŞAMA KULLANILACAK
                bulut_hd_no = HDNO
            End If
        End If
        Return (Trim(bulut_hd_no))
    End Function
    ''' <summary>
    ''' Blocks until the current navigation finishes. It marks the browser Tag as "Loading" and
    ''' pumps messages so DocumentCompleted can switch the Tag to "Loaded", then resets it. It must
    ''' be called right after Navigate, and its return value carries no information.
    ''' </summary>
    Public Function BEKLE()
        WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.Tag Is "Loaded"
        WebBrowser1.Tag = ""
        Return (1)
    End Function
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Changes the marker only while BEKLE is waiting, so completions arriving outside a wait
        ' leave the Tag unchanged.
        If WebBrowser1.Tag Is "Loading" Then WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Empties both buffer folders. GetFiles throws if either folder is missing, so both must exist
    ''' beforehand.
    ''' </summary>
    Public Function Tamponlari_Temizle()
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(Kaynak_Yolu & "blttampon")
            My.Computer.FileSystem.DeleteFile(foundFile)
        Next
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(Kaynak_Yolu & "blttampon2")
            My.Computer.FileSystem.DeleteFile(foundFile)
        Next
        Return (1)
    End Function
#End Region

    Private Sub Form22_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Computed once per form, so every server request from this form uses the same identifier.
        HardDiskNo = HDNBUL()
        ExcelBekle.Visible = True
        ' Button3 compares this with the version stored beside each backup, and only an exact
        ' string match may be restored.
        Surum = "53" ' PROGRAMIN SÜRÜMÜ BURAYA GELECEK
    End Sub

    Private Sub Form22_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        yedekleri_getir()
    End Sub
    Public Function yedekleri_getir()
        ' End terminates the whole application, not just this form.
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Buluta Yedekleme/Geri Yukleme Islemlerini Gerceklestiremezsiniz.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            End
        End If
        ' Column 1 holds the full server name and column 2 the version. Both stay hidden and are
        ' read back by the button handlers.
        DataGridView1.Columns.Item(1).Visible = False
        DataGridView1.Columns.Item(2).Visible = False
        DataGridView1.Rows.Clear()
        Dim Sonuc As String = ""
        Dim bulut_dosya_adlari As String = ""
        Dim tarih_bilgi() As String
        Dim bulut_dosya_adlari_full As String = ""
        Dim bulut_dosya_adlari_full_bol() As String
        WebBrowser1.Navigate(Eski_Yedek_Bul_Adres)
        BEKLE()
        WebBrowser1.Document.GetElementById("hdno").SetAttribute("value", HardDiskNo)
        ' Read before the click so an answer already present skips the wait. The loop below polls
        ' until the field holds more than one character.
        Sonuc = WebBrowser1.Document.GetElementById("sonuc").GetAttribute("value")
        WebBrowser1.Document.All.Item("liste_getir_buton").InvokeMember("click")
        Do Until Len(Sonuc) > 1
            Sonuc = WebBrowser1.Document.GetElementById("sonuc").GetAttribute("value")
            Application.DoEvents()
        Loop
        ' Any other result fails all three checks and leaves the grid empty.
        If Sonuc = "HATA" Then
            ExcelBekle.Visible = False
            MsgBox("          Daha Once Alinmis Bulut Yedekleriniz Incelenirken Bir Hata Olustu. Bulut Sunucusundan Kaynakli Gecici Bir Sorun Olabilir. Lutfen Daha Sonra Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, Title:="HATA OLUSTU")
            Me.Close()
            Me.Dispose()
        End If
        If Sonuc = "DOSYAYOK" Then
            ExcelBekle.Visible = False
            Label2.Visible = True
        End If
        If Sonuc = "BASARILI" Then
            Dim I As Integer
            Dim quick_dosya As String
            Dim quick_dosyalarr() As String
            Dim tarih_saat_temp() As String
            Dim tarih_saat As String = ""
            bulut_dosya_adlari = WebBrowser1.Document.GetElementById("dosyalar").GetAttribute("value")
            bulut_dosya_adlari_full = WebBrowser1.Document.GetElementById("dosyalar_full").GetAttribute("value")
            If bulut_dosya_adlari.Length > 0 Then
                tarih_bilgi = bulut_dosya_adlari.Split("|")
                bulut_dosya_adlari_full_bol = bulut_dosya_adlari_full.Split("|")
                For I = 0 To tarih_bilgi.Length - 1
                    If tarih_bilgi(I).Length > 0 Then
                        ' Only the text before the first dot is shown, for example "name.zip"
                        ' yields "name".
                        quick_dosyalarr = Split(tarih_bilgi(I), ".")
                        quick_dosya = quick_dosyalarr(0)
                        ' Names with the Ä marker encode date and time: each Ä becomes "/", each ž
                        ' the "  |  " separator and each ° a colon, so "xÄyžz°w" displays as "x/y
                        ' |  z:w". Other names get an empty date-time placeholder in front.
                        If quick_dosya.Contains("Ä") Then
                            quick_dosya = Replace(quick_dosya, "Ä", "/")
                            quick_dosya = Replace(quick_dosya, "ž", "  |  ")
                            quick_dosya = Replace(quick_dosya, "°", ":")
                        Else
                            quick_dosya = "____/__/__  |  __:__:__  |  " & quick_dosya
                        End If
                        tarih_saat = ""
                        ' Text after the Š marker is the version kept in hidden column 2. Names
                        ' without the marker get an empty version and so fail the version check in
                        ' Button3.
                        If quick_dosya.Contains("Š") Then
                            tarih_saat_temp = Split(quick_dosya, "Š")
                            quick_dosya = tarih_saat_temp(0)
                            tarih_saat = tarih_saat_temp(1)
                        End If
                        DataGridView1.Rows.Add(quick_dosya, bulut_dosya_adlari_full_bol(I), tarih_saat)
                    End If
                Next
                Label2.Visible = False
            Else
                ExcelBekle.Visible = False
                Label2.Visible = True
            End If
        End If
        ExcelBekle.Visible = False
        Return (1)
    End Function
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Daha Onceden Alinmis Hicbir Yedeginiz Yoktur.", MsgBoxStyle.OkOnly, Title:="Yedek Yok")
            Exit Sub
        End If
        Dim surum_gonder As String = DataGridView1.CurrentRow.Cells(2).Value
        Dim secilen_yedek As String = DataGridView1.CurrentRow.Cells(1).Value
        Dim secilen_yedek_adi As String = DataGridView1.CurrentRow.Cells(0).Value
        If surum_gonder <> Surum Then
            MsgBox("          Yuklemek Istediginiz Yedek, Programin Eski Bir Surumu Tarafindan Alinmistir ( Surum." & surum_gonder & ") ve Programinizin Yeni Surumu Ile Uyumsuzdur. Lutfen Ana Sayfadaki, Eski Versiyondan Veri Cekme Islemini Deneyiniz.", MsgBoxStyle.OkOnly, Title:="UYARI")
            Exit Sub
        End If
        Dim ONAY As Integer = MsgBox("          Su Anki Veritabaninizdaki Bilgilerin Yerine " & secilen_yedek_adi & " Adli Yedeginizdeki Bilgiler Yuklenecektir. Su Anki Veritabaninizda Bulunan Bilgilere Ihtiyac Duymaniz Halinde Ulasabilmeniz Icin Yedegini Almaniz Onerilir." & Chr(13) & Chr(13) & "          Devam Edip " & secilen_yedek_adi & " Adli Yedegi Buluttan Yuklemek Istediginize Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma")
        If ONAY = vbNo Then
            Exit Sub
        End If
        Dim indirilen As String
        ' Clearing first matters because ExtractToDirectory throws when a file it would write
        ' already exists in blttampon2.
        Tamponlari_Temizle()
        ' Arguments: no credentials, no progress dialog, a 1000 ms connection timeout, and
        ' overwrite of any existing dvc.zip.
        My.Computer.Network.DownloadFile(Yedekler_Adres & secilen_yedek, (Kaynak_Yolu & "blttampon\dvc.zip"), "", "", False, 1000, True)
        System.IO.Compression.ZipFile.ExtractToDirectory(Kaynak_Yolu & "blttampon\dvc.zip", Kaynak_Yolu & "blttampon2")
        ' If the archive holds several files, the last one listed is the one that becomes the
        ' database.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(Kaynak_Yolu & "blttampon2")
            indirilen = foundFile
        Next
        ' Overwrites the live database in the working folder; the restore consists of this one
        ' file copy.
        My.Computer.FileSystem.CopyFile(indirilen, Kaynak_Yolu & "veriler.MDB", True)
        Tamponlari_Temizle()
        ' A restored database without the rehberlik_kulup_isle column gets it added through DAO as
        ' a TEXT(2) column.
        If checkField("ogretmenler", "rehberlik_kulup_isle") = False Then
            Dim dbeGuid As New Guid("{00000100-0000-0010-8000-00AA006D2EA4}")
            Dim dbeType As Type = Type.GetTypeFromCLSID(dbeGuid)
            Dim daoEngine As DAO.DBEngine = New DAO.DBEngine()
            Dim myDatabase As DAO.Database = daoEngine.OpenDatabase(My.Computer.FileSystem.CurrentDirectory & "\veriler.MDB", False, False, "MS Access")
            myDatabase.Execute("ALTER TABLE ogretmenler ADD COLUMN rehberlik_kulup_isle " & "TEXT(2);")
            myDatabase.Close()
            Me.OgretmenlerTableAdapter.rk_isle("E") 'Bütün öğretmenlerin rehberlik kulübü işleyebilmesine şimdilik ayar
        End If
        MsgBox("          " & secilen_yedek_adi & " Adli Yedeginiz Buluttan Basariyla Yuklendi.!")
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Reports whether a column exists by asking the Jet OLE DB provider for column schema rows
    ''' restricted to the given table and column. The restriction order is catalog, schema, table,
    ''' column, so the two Nothing entries leave catalog and schema open. Any returned row means
    ''' true.
    ''' </summary>
    Private Function checkField(ByVal sTblName As String, _
                 ByVal sFldName As String) As Boolean

        Dim bFldExist As Boolean = False
        Dim myConnect As System.Data.OleDb.OleDbConnection
        myConnect = New System.Data.OleDb.OleDbConnection _
           ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
            & "|DataDirectory|\veriler.MDB")
        myConnect.Open()

        Dim schemaColumns As Object()
        schemaColumns = New Object() {Nothing, Nothing, sTblName, sFldName}
        Dim DTschemaColumns As DataTable = _
            myConnect.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Columns, schemaColumns)
        DTschemaColumns.Columns.Add("OGRETMEN_ID_10", GetType(Integer))
        If DTschemaColumns.Rows.Count = 0 Then
            bFldExist = False
        Else
            bFldExist = True
        End If


        myConnect.Close()
        Return bFldExist
    End Function
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Daha Onceden Alinmis Hicbir Yedeginiz Yoktur.", MsgBoxStyle.OkOnly, Title:="Yedek Yok")
            Exit Sub
        End If
        Dim secilen_yedek As String = DataGridView1.CurrentRow.Cells(1).Value
        Dim secilen_yedek_adi As String = DataGridView1.CurrentRow.Cells(0).Value
        Dim ONAY As Integer = MsgBox(secilen_yedek_adi & " Adli Yedeginiz Buluttan KALICI OLARAK Silinecektir." & Chr(13) & Chr(13) & "          Devam Edip " & secilen_yedek_adi & " Adli Yedegi Buluttan Silmek Istediginize Emin Misiniz?", MsgBoxStyle.YesNo, "Onay Alma")
        If ONAY = vbNo Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ' Relies on the page loaded by yedekleri_getir still being present. silinecek_yol receives
        ' the full server name from hidden column 1.
        WebBrowser1.Document.GetElementById("silinecek_yol").SetAttribute("value", secilen_yedek)
        ' Clearing the result first keeps the poll below from reading the answer of an earlier
        ' deletion.
        WebBrowser1.Document.GetElementById("sonuc_silme").SetAttribute("value", "")
        Dim sonuc As String = ""
        WebBrowser1.Document.All.Item("sil_buton").InvokeMember("click")
        Do Until Len(sonuc) > 1
            sonuc = WebBrowser1.Document.GetElementById("sonuc_silme").GetAttribute("value")
            Application.DoEvents()
        Loop
        If sonuc = "BASARILI" Then
            ' Reloading navigates the page again and rebuilds the grid rows, so the deleted backup
            ' disappears from the list.
            yedekleri_getir()
            ExcelBekle.Visible = False
            MsgBox("          Yedeginiz Basariyla Silinmistir.", MsgBoxStyle.OkOnly, Title:="ISLEM BASARILI")
        Else
            ExcelBekle.Visible = False
            MsgBox("          Yedeginiz Silinirken Bir Hata Olustu : " & sonuc, MsgBoxStyle.OkOnly, "HATA OLUSTU")
        End If
    End Sub

    Private Sub OgretmenlerBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validate commits the focused control's pending edit and EndEdit pushes it into the
        ' binding source; only then does UpdateAll write the dataset's changes to the database.
        Me.Validate()
        Me.OgretmenlerBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.VerilerDataSet)

    End Sub
End Class
