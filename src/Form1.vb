''' <summary>
''' Serves as the program's main menu, where each label click opens another form as a modal dialog,
''' and three of them (Label3, Label11, Label12) first pass an online license check. At load the
''' form stores the value from Form22.HDNBUL and the check page address from settings. LisansKontrol
''' loads that page in WebBrowser1, fills its fields, clicks its check button and polls the page for
''' the reply. BEKLE and the DocumentCompleted handler share WebBrowser1.Tag as a loading flag, so
''' every Navigate must be followed by BEKLE before the document is read. A failed check ends the
''' whole process rather than returning "H" to the caller.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Set once in Form1_Load; it is sent to the page as "kodu" and shown in each failure message.
    ''' </summary>
    Public HardDiskNo As String
    Public Sayfa_Adresi As String
    ''' <summary>
    ''' Sent to the page as "H" and then overwritten with the page's reply.
    ''' </summary>
    Public KBS_Durumu As String
    Public Program_Adi As String = "Ek Ders Puantaj"

    ''' <summary>
    ''' Returns "E" only when the page reports no error, aktifmi is not "H" and kalan_gun is above
    ''' zero. Each failing branch shows a message and runs End, so the Return after End is never
    ''' reached.
    ''' </summary>
    Function LisansKontrol()
        Dim AktifMi As String : Dim KalanGun As Integer
        Dim LisansKontrolEdildi As Char = "H" : Dim Hata As String
        ExcelBekle.Visible = True

        'ONCE INTERNET BAGLANTISI VAR MI DIYE BAKALIM.
        If My.Computer.Network.IsAvailable = False Then
            ExcelBekle.Visible = False
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Lisans Kontrolunuz Icin Bilgisayarinizda Internet Baglantisi Bulunmalidir. Lutfen Internet Baglantinizi Saglayip Programi Tekrar Calistiriniz.", , "Internet Baglantisi Yok")
            End
            Return LisansKontrolEdildi
        End If

        ' Navigate returns before the page has loaded, so BEKLE pumps messages until
        ' DocumentCompleted fires; without it the element lookups below would run on no document.
        WebBrowser1.Navigate(Sayfa_Adresi)
        BEKLE()

        WebBrowser1.Document.GetElementById("kodu").SetAttribute("value", HardDiskNo)
        WebBrowser1.Document.GetElementById("program").SetAttribute("value", Program_Adi)
        WebBrowser1.Document.GetElementById("kbs_durumu").SetAttribute("value", "H")

        WebBrowser1.Document.All("tikla_kontrol_ekrani").InvokeMember("click")

        'Cevabin gelmesini bekliyoruz
        Do
            AktifMi = WebBrowser1.Document.GetElementById("aktifmi").GetAttribute("value")
            Application.DoEvents()
        Loop Until Len(AktifMi) > 0

        Hata = WebBrowser1.Document.GetElementById("hata").GetAttribute("value")
        ' The attribute text is converted implicitly to Integer, so a reply of "0" or "-3" takes
        ' the expired branch below.
        KalanGun = WebBrowser1.Document.GetElementById("kalan_gun").GetAttribute("value")
        KBS_Durumu = WebBrowser1.Document.GetElementById("kbs_durumu").GetAttribute("value")

        ' An error text wins over the status and day checks, which are only reached when hata is
        ' empty.
        If Len(Hata) > 0 Then
            ExcelBekle.Visible = False
            MsgBox("          BAGLANTI KURULMAYA CALISILIRKEN HATA OLUSTU. HATA DETAYLARI:" + Chr(13) + Chr(13) + Hata + Chr(13) + Chr(13) + "BİLGİSAYAR KODUNUZ : " + HardDiskNo, , "Hata Olustu")
            End
            Return LisansKontrolEdildi
        End If

        If AktifMi = "H" Then
            ExcelBekle.Visible = False
            MsgBox("-- HESABINIZ GECICI OLARAK DURDURULMUSTUR --" + Chr(13) + "0 850 000 00 00" + Chr(13) + "Numarali Musteri Hizmetlerimizi Arayiniz." + Chr(13) + Chr(13) + "BİLGİSAYAR KODUNUZ : " + HardDiskNo, , "UYARI")
            End
            Return LisansKontrolEdildi
        End If

        'EGER LISANS UZAT SAYFASINDA VERİLEN KULLANİM MUDETİ DOLMUŞ İSE PROGRAMI ÇALIŞTIRMA KESİNLİKLE
        If KalanGun <= 0 Then
            ExcelBekle.Visible = False
            MsgBox("-- LISANS SURENIZ DOLMUSTUR --" + Chr(13) + "0 850 000 00 00" + Chr(13) + "Numarali Musteri Hizmetlerimizi Arayarak Lisans Satin Alabilirsiniz." + Chr(13) + Chr(13) + "BİLGİSAYAR KODUNUZ : " + HardDiskNo, , "UYARI")
            End
            Return LisansKontrolEdildi
        End If

        ExcelBekle.Visible = False
        LisansKontrolEdildi = "E"
        Return LisansKontrolEdildi

    End Function

    ''' <summary>
    ''' Sets Tag to "Loading" and spins until the handler sets "Loaded". Is compares references,
    ''' which matches because both sides use the same interned string literal. The Tag is then
    ''' cleared for the next call.
    ''' </summary>
    Function BEKLE()
        WebBrowser1.Tag = "Loading"
        Do

            Application.DoEvents()

        Loop Until WebBrowser1.Tag Is "Loaded"

        WebBrowser1.Tag = ""
        Return 1
    End Function

    Private Sub WebBrowser1_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Releases the wait loop in BEKLE.
        WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Stays hidden until LisansKontrol shows it for the duration of a check.
        ExcelBekle.Visible = False
        HardDiskNo = Form22.HDNBUL()
        Sayfa_Adresi = My.Settings.Sayfa_Adresi

    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click
        'ÖĞRETMEN BİLGİLERİ
        Form2.ShowDialog()
    End Sub

    Private Sub Label9_Click(sender As System.Object, e As System.EventArgs) Handles Label9.Click
        'REHBERLİK KULÜP
        Form24.ShowDialog()
    End Sub

    Private Sub Label10_Click(sender As System.Object, e As System.EventArgs) Handles Label10.Click
        'DEVAMSIZLIK İŞLEMLERİ
        Form28.ShowDialog()
    End Sub

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        'TATİL TABLOSU
        Form32.ShowDialog()
    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click
        'KADRO İLAVE EK DERS
        Form20.Kadromu_Ucretmi = "K"
        If LisansKontrol() = "E" Then Form20.ShowDialog()
    End Sub

    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click
        'EKDERS PROGRAMI HAZIRLA, YAZDIR
        If LisansKontrol() = "E" Then Form10.ShowDialog()

    End Sub

    Private Sub Label12_Click(sender As System.Object, e As System.EventArgs) Handles Label12.Click
        'ÜCRETSİZ VEKİL RAPOR
        Form20.Kadromu_Ucretmi = "U"
        If LisansKontrol() = "E" Then Form20.ShowDialog()

    End Sub



    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        ' Kullanım videosu
        Dim siteLink As String
        siteLink = "http://www.evrivex.example/wp-content/uploads/2018/puantaj/01_ana_menu.mp4"
        ' A failure to open the link is silently ignored.
        Try
            Process.Start(siteLink)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' End stops the process at once, without raising the form closing events.
    ''' </summary>
    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        'PROGRAMI KAPATIR.
        End
    End Sub

    Private Sub Label13_Click(sender As System.Object, e As System.EventArgs) Handles Label13.Click
        'E-OKUL PUANTAJI KODLAMA.
        Form21.ShowDialog()

    End Sub

    Private Sub Label14_Click(sender As System.Object, e As System.EventArgs) Handles Label14.Click
        'E-OKUL ZAMANLAMA
        Form22.ShowDialog()
    End Sub

    Private Sub Label15_Click(sender As System.Object, e As System.EventArgs) Handles Label15.Click
        'DEVAMSIZLIK ISLEMLERI
        Form18.ShowDialog()

    End Sub

    Private Sub Label24_Click(sender As System.Object, e As System.EventArgs) Handles Label24.Click
        'KULLANMA KILAVUZU DOKUMANLAR
        Form37.ShowDialog()
    End Sub

    Private Sub Label16_Click(sender As System.Object, e As System.EventArgs) Handles Label16.Click
        'ÜRÜN WEB SİTESİ. 
        Dim siteLink As String
        siteLink = "https://www.evrivex.example/"

        Try
            Process.Start(siteLink)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Label25_Click(sender As System.Object, e As System.EventArgs) Handles Label25.Click
        Form38.ShowDialog()
    End Sub
End Class
