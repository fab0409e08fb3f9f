Option Strict Off
Option Explicit On

Namespace verilerDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class yedek_bilgiTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            MyBase.New("yedek_bilgi", My.Settings.verilerConnectionString, "yedek_no")
        End Sub
        
        Public Overridable Function Ture_Gore_Bul(ByVal dataTable As verilerDataSet.yedek_bilgiDataTable, ByVal yedek_turu As String) As Integer
            Return Me.Doldur(dataTable, "SELECT * FROM yedek_bilgi WHERE yedek_turu = ?", yedek_turu)
        End Function
        
        Public Overridable Function Sil(ByVal yedek_no As String) As Integer
            Return Me.Calistir("DELETE FROM yedek_bilgi WHERE yedek_no = ?", yedek_no)
        End Function
        
        Public Overridable Function Insert( _
                    ByVal yedek_no As String,  _
                    ByVal yedek_adi As String,  _
                    ByVal baslangic_tarihi As Date,  _
                    ByVal bitis_tarihi As Date,  _
                    ByVal gun_sayisi As Integer,  _
                    ByVal gun_adi01 As String,  _
                    ByVal gun_adi02 As String,  _
                    ByVal gun_adi03 As String,  _
                    ByVal gun_adi04 As String,  _
                    ByVal gun_adi05 As String,  _
                    ByVal gun_adi06 As String,  _
                    ByVal gun_adi07 As String,  _
                    ByVal gun_adi08 As String,  _
                    ByVal gun_adi09 As String,  _
                    ByVal gun_adi10 As String,  _
                    ByVal gun_adi11 As String,  _
                    ByVal gun_adi12 As String,  _
                    ByVal gun_adi13 As String,  _
                    ByVal gun_adi14 As String,  _
                    ByVal gun_adi15 As String,  _
                    ByVal gun_adi16 As String,  _
                    ByVal gun_adi17 As String,  _
                    ByVal gun_adi18 As String,  _
                    ByVal gun_adi19 As String,  _
                    ByVal gun_adi20 As String,  _
                    ByVal gun_adi21 As String,  _
                    ByVal gun_adi22 As String,  _
                    ByVal gun_adi23 As String,  _
                    ByVal gun_adi24 As String,  _
                    ByVal gun_adi25 As String,  _
                    ByVal gun_adi26 As String,  _
                    ByVal gun_adi27 As String,  _
                    ByVal gun_adi28 As String,  _
                    ByVal gun_adi29 As String,  _
                    ByVal gun_adi30 As String,  _
                    ByVal gun_adi31 As String,  _
                    ByVal gun_adi32 As String,  _
                    ByVal gun_adi33 As String,  _
                    ByVal gun_adi34 As String,  _
                    ByVal gunler01 As String,  _
                    ByVal gunler02 As String,  _
                    ByVal gunler03 As String,  _
                    ByVal gunler04 As String,  _
                    ByVal gunler05 As String,  _
                    ByVal gunler06 As String,  _
                    ByVal gunler07 As String,  _
                    ByVal gunler08 As String,  _
                    ByVal gunler09 As String,  _
                    ByVal gunler10 As String,  _
                    ByVal gunler11 As String,  _
                    ByVal gunler12 As String,  _
                    ByVal gunler13 As String,  _
                    ByVal gunler14 As String,  _
                    ByVal gunler15 As String,  _
                    ByVal gunler16 As String,  _
                    ByVal gunler17 As String,  _
                    ByVal gunler18 As String,  _
                    ByVal gunler19 As String,  _
                    ByVal gunler20 As String,  _
                    ByVal gunler21 As String,  _
                    ByVal gunler22 As String,  _
                    ByVal gunler23 As String,  _
                    ByVal gunler24 As String,  _
                    ByVal gunler25 As String,  _
                    ByVal gunler26 As String,  _
                    ByVal gunler27 As String,  _
                    ByVal gunler28 As String,  _
                    ByVal gunler29 As String,  _
                    ByVal gunler30 As String,  _
                    ByVal gunler31 As String,  _
                    ByVal gunler32 As String,  _
                    ByVal gunler33 As String,  _
                    ByVal gunler34 As String,  _
                    ByVal tatil01 As String,  _
                    ByVal tatil02 As String,  _
                    ByVal tatil03 As String,  _
                    ByVal tatil04 As String,  _
                    ByVal tatil05 As String,  _
                    ByVal tatil06 As String,  _
                    ByVal tatil07 As String,  _
                    ByVal tatil08 As String,  _
                    ByVal tatil09 As String,  _
                    ByVal tatil10 As String,  _
                    ByVal tatil11 As String,  _
                    ByVal tatil12 As String,  _
                    ByVal tatil13 As String,  _
                    ByVal tatil14 As String,  _
                    ByVal tatil15 As String,  _
                    ByVal tatil16 As String,  _
                    ByVal tatil17 As String,  _
                    ByVal tatil18 As String,  _
                    ByVal tatil19 As String,  _
                    ByVal tatil20 As String,  _
                    ByVal tatil21 As String,  _
                    ByVal tatil22 As String,  _
                    ByVal tatil23 As String,  _
                    ByVal tatil24 As String,  _
                    ByVal tatil25 As String,  _
                    ByVal tatil26 As String,  _
                    ByVal tatil27 As String,  _
                    ByVal tatil28 As String,  _
                    ByVal tatil29 As String,  _
                    ByVal tatil30 As String,  _
                    ByVal tatil31 As String,  _
                    ByVal tatil32 As String,  _
                    ByVal tatil33 As String,  _
                    ByVal tatil34 As String,  _
                    ByVal alt_bilgi As String,  _
                    ByVal yedek_turu As String) As Integer
            Return Me.Calistir("INSERT INTO yedek_bilgi (yedek_no, yedek_adi, baslangic_tarihi, bitis_tarihi, gun_sayisi, gun_adi01, gun_adi02, gun_adi03, gun_adi04, gun_adi05, gun_adi06, gun_adi07, gun_adi08, gun_adi09, gun_adi10, gun_adi11, gun_adi12, gun_adi13, gun_adi14, gun_adi15, gun_adi16, gun_adi17, gun_adi18, gun_adi19, gun_adi20, gun_adi21, gun_adi22, gun_adi23, gun_adi24, gun_adi25, gun_adi26, gun_adi27, gun_adi28, gun_adi29, gun_adi30, gun_adi31, gun_adi32, gun_adi33, gun_adi34, gunler01, gunler02, gunler03, gunler04, gunler05, gunler06, gunler07, gunler08, gunler09, gunler10, gunler11, gunler12, gunler13, gunler14, gunler15, gunler16, gunler17, gunler18, gunler19, gunler20, gunler21, gunler22, gunler23, gunler24, gunler25, gunler26, gunler27, gunler28, gunler29, gunler30, gunler31, gunler32, gunler33, gunler34, tatil01, tatil02, tatil03, tatil04, tatil05, tatil06, tatil07, tatil08, tatil09, tatil10, tatil11, tatil12, tatil13, tatil14, tatil15, tatil16, tatil17, tatil18, tatil19, tatil20, tatil21, tatil22, tatil23, tatil24, tatil25, tatil26, tatil27, tatil28, tatil29, tatil30, tatil31, tatil32, tatil33, tatil34, alt_bilgi, yedek_turu) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", yedek_no, yedek_adi, baslangic_tarihi, bitis_tarihi, gun_sayisi, gun_adi01, gun_adi02, gun_adi03, gun_adi04, gun_adi05, gun_adi06, gun_adi07, gun_adi08, gun_adi09, gun_adi10, gun_adi11, gun_adi12, gun_adi13, gun_adi14, gun_adi15, gun_adi16, gun_adi17, gun_adi18, gun_adi19, gun_adi20, gun_adi21, gun_adi22, gun_adi23, gun_adi24, gun_adi25, gun_adi26, gun_adi27, gun_adi28, gun_adi29, gun_adi30, gun_adi31, gun_adi32, gun_adi33, gun_adi34, gunler01, gunler02, gunler03, gunler04, gunler05, gunler06, gunler07, gunler08, gunler09, gunler10, gunler11, gunler12, gunler13, gunler14, gunler15, gunler16, gunler17, gunler18, gunler19, gunler20, gunler21, gunler22, gunler23, gunler24, gunler25, gunler26, gunler27, gunler28, gunler29, gunler30, gunler31, gunler32, gunler33, gunler34, tatil01, tatil02, tatil03, tatil04, tatil05, tatil06, tatil07, tatil08, tatil09, tatil10, tatil11, tatil12, tatil13, tatil14, tatil15, tatil16, tatil17, tatil18, tatil19, tatil20, tatil21, tatil22, tatil23, tatil24, tatil25, tatil26, tatil27, tatil28, tatil29, tatil30, tatil31, tatil32, tatil33, tatil34, alt_bilgi, yedek_turu)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class yedek_dagilimTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            MyBase.New("yedek_dagilim", My.Settings.verilerConnectionString)
        End Sub
        
        Public Overridable Function Yedek_Bul(ByVal dataTable As verilerDataSet.yedek_dagilimDataTable, ByVal yedek_no As String) As Integer
            Return Me.Doldur(dataTable, "SELECT * FROM yedek_dagilim WHERE yedek_no = ?", yedek_no)
        End Function
        
        Public Overridable Function Sil(ByVal yedek_no As String) As Integer
            Return Me.Calistir("DELETE FROM yedek_dagilim WHERE yedek_no = ?", yedek_no)
        End Function
        
        Public Overridable Function Insert( _
                    ByVal s_no As Integer,  _
                    ByVal yedek_no As String,  _
                    ByVal ogretmen_kod As String,  _
                    ByVal unvan_kod As String,  _
                    ByVal unvan_adi As String,  _
                    ByVal TC As String,  _
                    ByVal saymanlik As String,  _
                    ByVal adi As String,  _
                    ByVal bransi As String,  _
                    ByVal pts As String,  _
                    ByVal sl As String,  _
                    ByVal crs As String,  _
                    ByVal prs As String,  _
                    ByVal cm As String,  _
                    ByVal cts As String,  _
                    ByVal pzr As String,  _
                    ByVal maas_kars As String,  _
                    ByVal maas_ek As String,  _
                    ByVal gun01 As String,  _
                    ByVal gun02 As String,  _
                    ByVal gun03 As String,  _
                    ByVal gun04 As String,  _
                    ByVal gun05 As String,  _
                    ByVal gun06 As String,  _
                    ByVal gun07 As String,  _
                    ByVal gun08 As String,  _
                    ByVal gun09 As String,  _
                    ByVal gun10 As String,  _
                    ByVal gun11 As String,  _
                    ByVal gun12 As String,  _
                    ByVal gun13 As String,  _
                    ByVal gun14 As String,  _
                    ByVal gun15 As String,  _
                    ByVal gun16 As String,  _
                    ByVal gun17 As String,  _
                    ByVal gun18 As String,  _
                    ByVal gun19 As String,  _
                    ByVal gun20 As String,  _
                    ByVal gun21 As String,  _
                    ByVal gun22 As String,  _
                    ByVal gun23 As String,  _
                    ByVal gun24 As String,  _
                    ByVal gun25 As String,  _
                    ByVal gun26 As String,  _
                    ByVal gun27 As String,  _
                    ByVal gun28 As String,  _
                    ByVal gun29 As String,  _
                    ByVal gun30 As String,  _
                    ByVal gun31 As String,  _
                    ByVal gun32 As String,  _
                    ByVal gun33 As String,  _
                    ByVal gun34 As String,  _
                    ByVal toplam As String,  _
                    ByVal nobet As String,  _
                    ByVal kulup As String,  _
                    ByVal yl As String) As Integer
            Return Me.Calistir("INSERT INTO yedek_dagilim (s_no, yedek_no, ogretmen_kod, unvan_kod, unvan_adi, TC, saymanlik, adi, bransi, pts, sl, crs, prs, cm, cts, pzr, maas_kars, maas_ek, gun01, gun02, gun03, gun04, gun05, gun06, gun07, gun08, gun09, gun10, gun11, gun12, gun13, gun14, gun15, gun16, gun17, gun18, gun19, gun20, gun21, gun22, gun23, gun24, gun25, gun26, gun27, gun28, gun29, gun30, gun31, gun32, gun33, gun34, toplam, nobet, kulup, yl) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", s_no, yedek_no, ogretmen_kod, unvan_kod, unvan_adi, TC, saymanlik, adi, bransi, pts, sl, crs, prs, cm, cts, pzr, maas_kars, maas_ek, gun01, gun02, gun03, gun04, gun05, gun06, gun07, gun08, gun09, gun10, gun11, gun12, gun13, gun14, gun15, gun16, gun17, gun18, gun19, gun20, gun21, gun22, gun23, gun24, gun25, gun26, gun27, gun28, gun29, gun30, gun31, gun32, gun33, gun34, toplam, nobet, kulup, yl)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class yedek_rehberlik_kulupTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            MyBase.New("yedek_rehberlik_kulup", My.Settings.verilerConnectionString)
        End Sub
        
        Public Overridable Function Ture_Gore_Bul(ByVal dataTable As verilerDataSet.yedek_rehberlik_kulupDataTable, ByVal yedek_no As String) As Integer
            Return Me.Doldur(dataTable, "SELECT * FROM yedek_rehberlik_kulup WHERE yedek_no = ?", yedek_no)
        End Function
        
        Public Overridable Function Sil(ByVal yedek_no As String) As Integer
            Return Me.Calistir("DELETE FROM yedek_rehberlik_kulup WHERE yedek_no = ?", yedek_no)
        End Function
        
        Public Overridable Function Insert(ByVal yedek_no As String, ByVal satir_no As Integer, ByVal sutun_no As Integer, ByVal turu As String) As Integer
            Return Me.Calistir("INSERT INTO yedek_rehberlik_kulup (yedek_no, satir_no, sutun_no, turu) VALUES (?, ?, ?, ?)", yedek_no, satir_no, sutun_no, turu)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class Yedek_Sabit_HucrelerTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            MyBase.New("Yedek_Sabit_Hucreler", My.Settings.verilerConnectionString)
        End Sub
        
        Public Overridable Function Yedege_Gore_Bul(ByVal dataTable As verilerDataSet.Yedek_Sabit_HucrelerDataTable, ByVal Yedek_no As String) As Integer
            Return Me.Doldur(dataTable, "SELECT * FROM Yedek_Sabit_Hucreler WHERE Yedek_no = ?", Yedek_no)
        End Function
        
        Public Overridable Function Yedege_Gore_Sil(ByVal Yedek_no As String) As Integer
            Return Me.Calistir("DELETE FROM Yedek_Sabit_Hucreler WHERE Yedek_no = ?", Yedek_no)
        End Function
        
        Public Overridable Function Insert(ByVal Yedek_no As String, ByVal Satir_No As Integer, ByVal Sutun_No As Integer, ByVal Cinsi As Integer) As Integer
            Return Me.Calistir("INSERT INTO Yedek_Sabit_Hucreler (Yedek_no, Satir_No, Sutun_No, Cinsi) VALUES (?, ?, ?, ?)", Yedek_no, Satir_No, Sutun_No, Cinsi)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class yedek2_bilgiTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            MyBase.New("yedek2_bilgi", My.Settings.verilerConnectionString, "yedek_no")
        End Sub
        
        Public Overridable Function Yedek_Adi_Varmi(ByVal yedek_adi As String) As Global.System.Nullable(Of Integer)
            Return CType(Me.Deger("SELECT COUNT(*) FROM yedek2_bilgi WHERE yedek_adi = ?", yedek_adi),Integer)
        End Function
        
        Public Overridable Function Otomatik_Bul(ByVal dataTable As verilerDataSet.yedek2_bilgiDataTable, ByVal yedek_no As String) As Integer
            Return Me.Doldur(dataTable, "SELECT * FROM yedek2_bilgi WHERE yedek_no = ?", yedek_no)
        End Function
        
        Public Overridable Function Sartli_Doldur(ByVal dataTable As verilerDataSet.yedek2_bilgiDataTable, ByVal yedek_no As String) As Integer
            Return Me.Doldur(dataTable, "SELECT * FROM yedek2_bilgi WHERE yedek_no <> ?", yedek_no)
        End Function
        
        Public Overridable Function Sil(ByVal yedek_no As String) As Integer
            Return Me.Calistir("DELETE FROM yedek2_bilgi WHERE yedek_no = ?", yedek_no)
        End Function
        
        Public Overridable Function Tumunu_Sil() As Integer
            Return Me.Calistir("DELETE FROM yedek2_bilgi")
        End Function
        
        Public Overridable Function Insert(ByVal yedek_no As String, ByVal yedek_adi As String, ByVal picker_baslangic As Date, ByVal picker_bitis As Date, ByVal ogretmen_sayisi As Integer, ByVal ogretmenin_turu As String) As Integer
            Return Me.Calistir("INSERT INTO yedek2_bilgi (yedek_no, yedek_adi, picker_baslangic, picker_bitis, ogretmen_sayisi, ogretmenin_turu) VALUES (?, ?, ?, ?, ?, ?)", yedek_no, yedek_adi, picker_baslangic, picker_bitis, ogretmen_sayisi, ogretmenin_turu)
        End Function
    End Class
    
    '''<summary>
    '''What the backup adapters of Form4's grid share: the rows of one backup by yedek_no.
    '''</summary>
    Public Class YedekTableAdapter
        Inherits OrtakTableAdapter
        
        Protected tablo As String
        
        Public Sub New(ByVal tablo As String)
            MyBase.New(tablo, My.Settings.verilerConnectionString)
            Me.tablo = tablo
        End Sub
        
        Public Overridable Function Yedek_Bul(ByVal dataTable As Global.System.Data.DataTable, ByVal yedek_no As String) As Integer
            Return Me.Doldur(dataTable, "SELECT * FROM "& Me.tablo &" WHERE yedek_no = ?", yedek_no)
        End Function
        
        Public Overridable Function Sil(ByVal yedek_no As String) As Integer
            Return Me.Calistir("DELETE FROM "& Me.tablo &" WHERE yedek_no = ?", yedek_no)
        End Function
        
        Public Overridable Function Tumunu_Sil() As Integer
            Return Me.Calistir("DELETE FROM "& Me.tablo)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class yedek2_ana_tabloTableAdapter
        Inherits YedekTableAdapter
        
        Public Sub New()
            MyBase.New("yedek2_ana_tablo")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class yedek2_dgv6TableAdapter
        Inherits YedekTableAdapter
        
        Public Sub New()
            MyBase.New("yedek2_dgv6")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class yedek2_dgv7TableAdapter
        Inherits YedekTableAdapter
        
        Public Sub New()
            MyBase.New("yedek2_dgv7")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class yedek2_tatilTableAdapter
        Inherits YedekTableAdapter
        
        Public Sub New()
            MyBase.New("yedek2_tatil")
        End Sub
        
        Public Overridable Function Insert( _
                    ByVal yedek_no As String,  _
                    ByVal sut01 As String,  _
                    ByVal sut02 As String,  _
                    ByVal sut03 As String,  _
                    ByVal sut04 As String,  _
                    ByVal sut05 As String,  _
                    ByVal sut06 As String,  _
                    ByVal sut07 As String,  _
                    ByVal sut08 As String,  _
                    ByVal sut09 As String,  _
                    ByVal sut10 As String,  _
                    ByVal sut11 As String,  _
                    ByVal sut12 As String,  _
                    ByVal sut13 As String,  _
                    ByVal sut14 As String,  _
                    ByVal sut15 As String,  _
                    ByVal sut16 As String,  _
                    ByVal sut17 As String,  _
                    ByVal sut18 As String,  _
                    ByVal sut19 As String,  _
                    ByVal sut20 As String,  _
                    ByVal sut21 As String,  _
                    ByVal sut22 As String,  _
                    ByVal sut23 As String,  _
                    ByVal sut24 As String,  _
                    ByVal sut25 As String,  _
                    ByVal sut26 As String,  _
                    ByVal sut27 As String,  _
                    ByVal sut28 As String,  _
                    ByVal sut29 As String,  _
                    ByVal sut30 As String,  _
                    ByVal sut31 As String,  _
                    ByVal sut32 As String,  _
                    ByVal sut33 As String,  _
                    ByVal sut34 As String,  _
                    ByVal sut35 As String,  _
                    ByVal sut36 As String,  _
                    ByVal sut37 As String,  _
                    ByVal sut38 As String,  _
                    ByVal sut39 As String,  _
                    ByVal sut40 As String,  _
                    ByVal sut41 As String,  _
                    ByVal sut42 As String,  _
                    ByVal sut43 As String,  _
                    ByVal sut44 As String,  _
                    ByVal sut45 As String) As Integer
            Return Me.Calistir("INSERT INTO yedek2_tatil (yedek_no, sut01, sut02, sut03, sut04, sut05, sut06, sut07, sut08, sut09, sut10, sut11, sut12, sut13, sut14, sut15, sut16, sut17, sut18, sut19, sut20, sut21, sut22, sut23, sut24, sut25, sut26, sut27, sut28, sut29, sut30, sut31, sut32, sut33, sut34, sut35, sut36, sut37, sut38, sut39, sut40, sut41, sut42, sut43, sut44, sut45) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", yedek_no, sut01, sut02, sut03, sut04, sut05, sut06, sut07, sut08, sut09, sut10, sut11, sut12, sut13, sut14, sut15, sut16, sut17, sut18, sut19, sut20, sut21, sut22, sut23, sut24, sut25, sut26, sut27, sut28, sut29, sut30, sut31, sut32, sut33, sut34, sut35, sut36, sut37, sut38, sut39, sut40, sut41, sut42, sut43, sut44, sut45)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class yedek2_isleme_kapali_satirlarTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            MyBase.New("yedek2_isleme_kapali_satirlar", My.Settings.verilerConnectionString)
        End Sub
        
        Public Overridable Function Bul(ByVal dataTable As verilerDataSet.yedek2_isleme_kapali_satirlarDataTable, ByVal yedek_no As String) As Integer
            Return Me.Doldur(dataTable, "SELECT * FROM yedek2_isleme_kapali_satirlar WHERE yedek_no = ?", yedek_no)
        End Function
        
        Public Overridable Function Sil(ByVal yedek_no As String) As Integer
            Return Me.Calistir("DELETE FROM yedek2_isleme_kapali_satirlar WHERE yedek_no = ?", yedek_no)
        End Function
        
        Public Overridable Function Tumunu_Sil() As Integer
            Return Me.Calistir("DELETE FROM yedek2_isleme_kapali_satirlar")
        End Function
        
        Public Overridable Function Insert(ByVal yedek_no As String, ByVal satir_no As Integer) As Integer
            Return Me.Calistir("INSERT INTO yedek2_isleme_kapali_satirlar (yedek_no, satir_no) VALUES (?, ?)", yedek_no, satir_no)
        End Function
    End Class
End Namespace
