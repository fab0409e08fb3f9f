Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Yerelleştirilmiş dizeleri aramak için kullanılan, tür belirleyen sınıf vb.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Bu sınıf tarafından kullanılan, önbelleğe alınmış ResourceManager örneğini döndürür.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Ekderspuantaj.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Tüm Kaynak Arama Başvurularını geçersiz kılan, geçerli iş parçacığının CurrentUICulture
        '''  özelliğini, tür belirleyen bu sınıfı kullanarak bir kaynağa arar.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property aciklise() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aciklise", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property aktar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aktar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property arabul() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arabul", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property arabul_k() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("arabul_k", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property asagi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("asagi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property asagi1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("asagi1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property bilgi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bilgi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property cizelge_olustur() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cizelge_olustur", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property devamsizlik() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("devamsizlik", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property dosya2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dosya2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property download() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("download", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property egzersiz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("egzersiz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property ek_ders_ana_fon2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ek_ders_ana_fon2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property ek_ders_ara_fon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ek_ders_ara_fon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property ekle_kucuk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ekle_kucuk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property Excel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Excel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property folder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property fon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property geri_yukle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("geri_yukle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gerigetir() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gerigetir", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property getdata() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("getdata", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gorunmez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gorunmez", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property gozat2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gozat2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property ikn_kullanici_ekle32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ikn_kullanici_ekle32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property kasif_lg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kasif_lg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property kaydet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kaydet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property kbslogo2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kbslogo2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property kodlama_bilgi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("kodlama_bilgi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property lisans() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lisans", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property logo_aş_ENSON_copy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_aş_ENSON_copy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property logo_kirmizi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_kirmizi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property ogretmen_getir() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ogretmen_getir", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property ogretmen2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ogretmen2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property oksag() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oksag", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property prg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property program() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("program", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property puantaj() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("puantaj", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property puantajlogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("puantajlogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property sabit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sabit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property sag_ok_kucuk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sag_ok_kucuk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property sil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property sil_kucuk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sil_kucuk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property temizle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("temizle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property uyari() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uyari", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property uyari1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uyari1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property verilericekpng() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verilericekpng", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property video() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("video", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property video32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("video32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property yedekal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yedekal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property yedekle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yedekle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property yedekle1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yedekle1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property yeni_kodlar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yeni_kodlar", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property yenile() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yenile", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  (Bitmap) türünde yerelleştirilmiş bir kaynak arar.
        '''</summary>
        Friend ReadOnly Property yenile69() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yenile69", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
