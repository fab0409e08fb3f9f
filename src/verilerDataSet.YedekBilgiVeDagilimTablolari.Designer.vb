Option Strict Off
Option Explicit On

Partial Public Class verilerDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class yedek_bilgiDataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek_bilgiRow)
        
        Private columnyedek_no As Global.System.Data.DataColumn
        
        Private columnyedek_adi As Global.System.Data.DataColumn
        
        Private columnbaslangic_tarihi As Global.System.Data.DataColumn
        
        Private columnbitis_tarihi As Global.System.Data.DataColumn
        
        Private columngun_sayisi As Global.System.Data.DataColumn
        
        Private columngun_adi01 As Global.System.Data.DataColumn
        
        Private columngun_adi02 As Global.System.Data.DataColumn
        
        Private columngun_adi03 As Global.System.Data.DataColumn
        
        Private columngun_adi04 As Global.System.Data.DataColumn
        
        Private columngun_adi05 As Global.System.Data.DataColumn
        
        Private columngun_adi06 As Global.System.Data.DataColumn
        
        Private columngun_adi07 As Global.System.Data.DataColumn
        
        Private columngun_adi08 As Global.System.Data.DataColumn
        
        Private columngun_adi09 As Global.System.Data.DataColumn
        
        Private columngun_adi10 As Global.System.Data.DataColumn
        
        Private columngun_adi11 As Global.System.Data.DataColumn
        
        Private columngun_adi12 As Global.System.Data.DataColumn
        
        Private columngun_adi13 As Global.System.Data.DataColumn
        
        Private columngun_adi14 As Global.System.Data.DataColumn
        
        Private columngun_adi15 As Global.System.Data.DataColumn
        
        Private columngun_adi16 As Global.System.Data.DataColumn
        
        Private columngun_adi17 As Global.System.Data.DataColumn
        
        Private columngun_adi18 As Global.System.Data.DataColumn
        
        Private columngun_adi19 As Global.System.Data.DataColumn
        
        Private columngun_adi20 As Global.System.Data.DataColumn
        
        Private columngun_adi21 As Global.System.Data.DataColumn
        
        Private columngun_adi22 As Global.System.Data.DataColumn
        
        Private columngun_adi23 As Global.System.Data.DataColumn
        
        Private columngun_adi24 As Global.System.Data.DataColumn
        
        Private columngun_adi25 As Global.System.Data.DataColumn
        
        Private columngun_adi26 As Global.System.Data.DataColumn
        
        Private columngun_adi27 As Global.System.Data.DataColumn
        
        Private columngun_adi28 As Global.System.Data.DataColumn
        
        Private columngun_adi29 As Global.System.Data.DataColumn
        
        Private columngun_adi30 As Global.System.Data.DataColumn
        
        Private columngun_adi31 As Global.System.Data.DataColumn
        
        Private columngun_adi32 As Global.System.Data.DataColumn
        
        Private columngun_adi33 As Global.System.Data.DataColumn
        
        Private columngun_adi34 As Global.System.Data.DataColumn
        
        Private columngunler01 As Global.System.Data.DataColumn
        
        Private columngunler02 As Global.System.Data.DataColumn
        
        Private columngunler03 As Global.System.Data.DataColumn
        
        Private columngunler04 As Global.System.Data.DataColumn
        
        Private columngunler05 As Global.System.Data.DataColumn
        
        Private columngunler06 As Global.System.Data.DataColumn
        
        Private columngunler07 As Global.System.Data.DataColumn
        
        Private columngunler08 As Global.System.Data.DataColumn
        
        Private columngunler09 As Global.System.Data.DataColumn
        
        Private columngunler10 As Global.System.Data.DataColumn
        
        Private columngunler11 As Global.System.Data.DataColumn
        
        Private columngunler12 As Global.System.Data.DataColumn
        
        Private columngunler13 As Global.System.Data.DataColumn
        
        Private columngunler14 As Global.System.Data.DataColumn
        
        Private columngunler15 As Global.System.Data.DataColumn
        
        Private columngunler16 As Global.System.Data.DataColumn
        
        Private columngunler17 As Global.System.Data.DataColumn
        
        Private columngunler18 As Global.System.Data.DataColumn
        
        Private columngunler19 As Global.System.Data.DataColumn
        
        Private columngunler20 As Global.System.Data.DataColumn
        
        Private columngunler21 As Global.System.Data.DataColumn
        
        Private columngunler22 As Global.System.Data.DataColumn
        
        Private columngunler23 As Global.System.Data.DataColumn
        
        Private columngunler24 As Global.System.Data.DataColumn
        
        Private columngunler25 As Global.System.Data.DataColumn
        
        Private columngunler26 As Global.System.Data.DataColumn
        
        Private columngunler27 As Global.System.Data.DataColumn
        
        Private columngunler28 As Global.System.Data.DataColumn
        
        Private columngunler29 As Global.System.Data.DataColumn
        
        Private columngunler30 As Global.System.Data.DataColumn
        
        Private columngunler31 As Global.System.Data.DataColumn
        
        Private columngunler32 As Global.System.Data.DataColumn
        
        Private columngunler33 As Global.System.Data.DataColumn
        
        Private columngunler34 As Global.System.Data.DataColumn
        
        Private columntatil01 As Global.System.Data.DataColumn
        
        Private columntatil02 As Global.System.Data.DataColumn
        
        Private columntatil03 As Global.System.Data.DataColumn
        
        Private columntatil04 As Global.System.Data.DataColumn
        
        Private columntatil05 As Global.System.Data.DataColumn
        
        Private columntatil06 As Global.System.Data.DataColumn
        
        Private columntatil07 As Global.System.Data.DataColumn
        
        Private columntatil08 As Global.System.Data.DataColumn
        
        Private columntatil09 As Global.System.Data.DataColumn
        
        Private columntatil10 As Global.System.Data.DataColumn
        
        Private columntatil11 As Global.System.Data.DataColumn
        
        Private columntatil12 As Global.System.Data.DataColumn
        
        Private columntatil13 As Global.System.Data.DataColumn
        
        Private columntatil14 As Global.System.Data.DataColumn
        
        Private columntatil15 As Global.System.Data.DataColumn
        
        Private columntatil16 As Global.System.Data.DataColumn
        
        Private columntatil17 As Global.System.Data.DataColumn
        
        Private columntatil18 As Global.System.Data.DataColumn
        
        Private columntatil19 As Global.System.Data.DataColumn
        
        Private columntatil20 As Global.System.Data.DataColumn
        
        Private columntatil21 As Global.System.Data.DataColumn
        
        Private columntatil22 As Global.System.Data.DataColumn
        
        Private columntatil23 As Global.System.Data.DataColumn
        
        Private columntatil24 As Global.System.Data.DataColumn
        
        Private columntatil25 As Global.System.Data.DataColumn
        
        Private columntatil26 As Global.System.Data.DataColumn
        
        Private columntatil27 As Global.System.Data.DataColumn
        
        Private columntatil28 As Global.System.Data.DataColumn
        
        Private columntatil29 As Global.System.Data.DataColumn
        
        Private columntatil30 As Global.System.Data.DataColumn
        
        Private columntatil31 As Global.System.Data.DataColumn
        
        Private columntatil32 As Global.System.Data.DataColumn
        
        Private columntatil33 As Global.System.Data.DataColumn
        
        Private columntatil34 As Global.System.Data.DataColumn
        
        Private columnalt_bilgi As Global.System.Data.DataColumn
        
        Private columnyedek_turu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "yedek_bilgi"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yedek_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyedek_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yedek_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyedek_adi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property baslangic_tarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbaslangic_tarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bitis_tarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbitis_tarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_sayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_sayisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun_adi34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun_adi34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gunler34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngunler34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tatil34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntatil34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alt_bilgiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalt_bilgi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yedek_turuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyedek_turu
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_bilgiRowChanging As yedek_bilgiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_bilgiRowChanged As yedek_bilgiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_bilgiRowDeleting As yedek_bilgiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_bilgiRowDeleted As yedek_bilgiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnyedek_no = MyBase.Columns("yedek_no")
            Me.columnyedek_adi = MyBase.Columns("yedek_adi")
            Me.columnbaslangic_tarihi = MyBase.Columns("baslangic_tarihi")
            Me.columnbitis_tarihi = MyBase.Columns("bitis_tarihi")
            Me.columngun_sayisi = MyBase.Columns("gun_sayisi")
            Me.columngun_adi01 = MyBase.Columns("gun_adi01")
            Me.columngun_adi02 = MyBase.Columns("gun_adi02")
            Me.columngun_adi03 = MyBase.Columns("gun_adi03")
            Me.columngun_adi04 = MyBase.Columns("gun_adi04")
            Me.columngun_adi05 = MyBase.Columns("gun_adi05")
            Me.columngun_adi06 = MyBase.Columns("gun_adi06")
            Me.columngun_adi07 = MyBase.Columns("gun_adi07")
            Me.columngun_adi08 = MyBase.Columns("gun_adi08")
            Me.columngun_adi09 = MyBase.Columns("gun_adi09")
            Me.columngun_adi10 = MyBase.Columns("gun_adi10")
            Me.columngun_adi11 = MyBase.Columns("gun_adi11")
            Me.columngun_adi12 = MyBase.Columns("gun_adi12")
            Me.columngun_adi13 = MyBase.Columns("gun_adi13")
            Me.columngun_adi14 = MyBase.Columns("gun_adi14")
            Me.columngun_adi15 = MyBase.Columns("gun_adi15")
            Me.columngun_adi16 = MyBase.Columns("gun_adi16")
            Me.columngun_adi17 = MyBase.Columns("gun_adi17")
            Me.columngun_adi18 = MyBase.Columns("gun_adi18")
            Me.columngun_adi19 = MyBase.Columns("gun_adi19")
            Me.columngun_adi20 = MyBase.Columns("gun_adi20")
            Me.columngun_adi21 = MyBase.Columns("gun_adi21")
            Me.columngun_adi22 = MyBase.Columns("gun_adi22")
            Me.columngun_adi23 = MyBase.Columns("gun_adi23")
            Me.columngun_adi24 = MyBase.Columns("gun_adi24")
            Me.columngun_adi25 = MyBase.Columns("gun_adi25")
            Me.columngun_adi26 = MyBase.Columns("gun_adi26")
            Me.columngun_adi27 = MyBase.Columns("gun_adi27")
            Me.columngun_adi28 = MyBase.Columns("gun_adi28")
            Me.columngun_adi29 = MyBase.Columns("gun_adi29")
            Me.columngun_adi30 = MyBase.Columns("gun_adi30")
            Me.columngun_adi31 = MyBase.Columns("gun_adi31")
            Me.columngun_adi32 = MyBase.Columns("gun_adi32")
            Me.columngun_adi33 = MyBase.Columns("gun_adi33")
            Me.columngun_adi34 = MyBase.Columns("gun_adi34")
            Me.columngunler01 = MyBase.Columns("gunler01")
            Me.columngunler02 = MyBase.Columns("gunler02")
            Me.columngunler03 = MyBase.Columns("gunler03")
            Me.columngunler04 = MyBase.Columns("gunler04")
            Me.columngunler05 = MyBase.Columns("gunler05")
            Me.columngunler06 = MyBase.Columns("gunler06")
            Me.columngunler07 = MyBase.Columns("gunler07")
            Me.columngunler08 = MyBase.Columns("gunler08")
            Me.columngunler09 = MyBase.Columns("gunler09")
            Me.columngunler10 = MyBase.Columns("gunler10")
            Me.columngunler11 = MyBase.Columns("gunler11")
            Me.columngunler12 = MyBase.Columns("gunler12")
            Me.columngunler13 = MyBase.Columns("gunler13")
            Me.columngunler14 = MyBase.Columns("gunler14")
            Me.columngunler15 = MyBase.Columns("gunler15")
            Me.columngunler16 = MyBase.Columns("gunler16")
            Me.columngunler17 = MyBase.Columns("gunler17")
            Me.columngunler18 = MyBase.Columns("gunler18")
            Me.columngunler19 = MyBase.Columns("gunler19")
            Me.columngunler20 = MyBase.Columns("gunler20")
            Me.columngunler21 = MyBase.Columns("gunler21")
            Me.columngunler22 = MyBase.Columns("gunler22")
            Me.columngunler23 = MyBase.Columns("gunler23")
            Me.columngunler24 = MyBase.Columns("gunler24")
            Me.columngunler25 = MyBase.Columns("gunler25")
            Me.columngunler26 = MyBase.Columns("gunler26")
            Me.columngunler27 = MyBase.Columns("gunler27")
            Me.columngunler28 = MyBase.Columns("gunler28")
            Me.columngunler29 = MyBase.Columns("gunler29")
            Me.columngunler30 = MyBase.Columns("gunler30")
            Me.columngunler31 = MyBase.Columns("gunler31")
            Me.columngunler32 = MyBase.Columns("gunler32")
            Me.columngunler33 = MyBase.Columns("gunler33")
            Me.columngunler34 = MyBase.Columns("gunler34")
            Me.columntatil01 = MyBase.Columns("tatil01")
            Me.columntatil02 = MyBase.Columns("tatil02")
            Me.columntatil03 = MyBase.Columns("tatil03")
            Me.columntatil04 = MyBase.Columns("tatil04")
            Me.columntatil05 = MyBase.Columns("tatil05")
            Me.columntatil06 = MyBase.Columns("tatil06")
            Me.columntatil07 = MyBase.Columns("tatil07")
            Me.columntatil08 = MyBase.Columns("tatil08")
            Me.columntatil09 = MyBase.Columns("tatil09")
            Me.columntatil10 = MyBase.Columns("tatil10")
            Me.columntatil11 = MyBase.Columns("tatil11")
            Me.columntatil12 = MyBase.Columns("tatil12")
            Me.columntatil13 = MyBase.Columns("tatil13")
            Me.columntatil14 = MyBase.Columns("tatil14")
            Me.columntatil15 = MyBase.Columns("tatil15")
            Me.columntatil16 = MyBase.Columns("tatil16")
            Me.columntatil17 = MyBase.Columns("tatil17")
            Me.columntatil18 = MyBase.Columns("tatil18")
            Me.columntatil19 = MyBase.Columns("tatil19")
            Me.columntatil20 = MyBase.Columns("tatil20")
            Me.columntatil21 = MyBase.Columns("tatil21")
            Me.columntatil22 = MyBase.Columns("tatil22")
            Me.columntatil23 = MyBase.Columns("tatil23")
            Me.columntatil24 = MyBase.Columns("tatil24")
            Me.columntatil25 = MyBase.Columns("tatil25")
            Me.columntatil26 = MyBase.Columns("tatil26")
            Me.columntatil27 = MyBase.Columns("tatil27")
            Me.columntatil28 = MyBase.Columns("tatil28")
            Me.columntatil29 = MyBase.Columns("tatil29")
            Me.columntatil30 = MyBase.Columns("tatil30")
            Me.columntatil31 = MyBase.Columns("tatil31")
            Me.columntatil32 = MyBase.Columns("tatil32")
            Me.columntatil33 = MyBase.Columns("tatil33")
            Me.columntatil34 = MyBase.Columns("tatil34")
            Me.columnalt_bilgi = MyBase.Columns("alt_bilgi")
            Me.columnyedek_turu = MyBase.Columns("yedek_turu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnyedek_no = New Global.System.Data.DataColumn("yedek_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_no)
            Me.columnyedek_adi = New Global.System.Data.DataColumn("yedek_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_adi)
            Me.columnbaslangic_tarihi = New Global.System.Data.DataColumn("baslangic_tarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbaslangic_tarihi)
            Me.columnbitis_tarihi = New Global.System.Data.DataColumn("bitis_tarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbitis_tarihi)
            Me.columngun_sayisi = New Global.System.Data.DataColumn("gun_sayisi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_sayisi)
            Me.columngun_adi01 = New Global.System.Data.DataColumn("gun_adi01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi01)
            Me.columngun_adi02 = New Global.System.Data.DataColumn("gun_adi02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi02)
            Me.columngun_adi03 = New Global.System.Data.DataColumn("gun_adi03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi03)
            Me.columngun_adi04 = New Global.System.Data.DataColumn("gun_adi04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi04)
            Me.columngun_adi05 = New Global.System.Data.DataColumn("gun_adi05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi05)
            Me.columngun_adi06 = New Global.System.Data.DataColumn("gun_adi06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi06)
            Me.columngun_adi07 = New Global.System.Data.DataColumn("gun_adi07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi07)
            Me.columngun_adi08 = New Global.System.Data.DataColumn("gun_adi08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi08)
            Me.columngun_adi09 = New Global.System.Data.DataColumn("gun_adi09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi09)
            Me.columngun_adi10 = New Global.System.Data.DataColumn("gun_adi10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi10)
            Me.columngun_adi11 = New Global.System.Data.DataColumn("gun_adi11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi11)
            Me.columngun_adi12 = New Global.System.Data.DataColumn("gun_adi12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi12)
            Me.columngun_adi13 = New Global.System.Data.DataColumn("gun_adi13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi13)
            Me.columngun_adi14 = New Global.System.Data.DataColumn("gun_adi14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi14)
            Me.columngun_adi15 = New Global.System.Data.DataColumn("gun_adi15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi15)
            Me.columngun_adi16 = New Global.System.Data.DataColumn("gun_adi16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi16)
            Me.columngun_adi17 = New Global.System.Data.DataColumn("gun_adi17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi17)
            Me.columngun_adi18 = New Global.System.Data.DataColumn("gun_adi18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi18)
            Me.columngun_adi19 = New Global.System.Data.DataColumn("gun_adi19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi19)
            Me.columngun_adi20 = New Global.System.Data.DataColumn("gun_adi20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi20)
            Me.columngun_adi21 = New Global.System.Data.DataColumn("gun_adi21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi21)
            Me.columngun_adi22 = New Global.System.Data.DataColumn("gun_adi22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi22)
            Me.columngun_adi23 = New Global.System.Data.DataColumn("gun_adi23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi23)
            Me.columngun_adi24 = New Global.System.Data.DataColumn("gun_adi24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi24)
            Me.columngun_adi25 = New Global.System.Data.DataColumn("gun_adi25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi25)
            Me.columngun_adi26 = New Global.System.Data.DataColumn("gun_adi26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi26)
            Me.columngun_adi27 = New Global.System.Data.DataColumn("gun_adi27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi27)
            Me.columngun_adi28 = New Global.System.Data.DataColumn("gun_adi28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi28)
            Me.columngun_adi29 = New Global.System.Data.DataColumn("gun_adi29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi29)
            Me.columngun_adi30 = New Global.System.Data.DataColumn("gun_adi30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi30)
            Me.columngun_adi31 = New Global.System.Data.DataColumn("gun_adi31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi31)
            Me.columngun_adi32 = New Global.System.Data.DataColumn("gun_adi32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi32)
            Me.columngun_adi33 = New Global.System.Data.DataColumn("gun_adi33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi33)
            Me.columngun_adi34 = New Global.System.Data.DataColumn("gun_adi34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun_adi34)
            Me.columngunler01 = New Global.System.Data.DataColumn("gunler01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler01)
            Me.columngunler02 = New Global.System.Data.DataColumn("gunler02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler02)
            Me.columngunler03 = New Global.System.Data.DataColumn("gunler03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler03)
            Me.columngunler04 = New Global.System.Data.DataColumn("gunler04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler04)
            Me.columngunler05 = New Global.System.Data.DataColumn("gunler05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler05)
            Me.columngunler06 = New Global.System.Data.DataColumn("gunler06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler06)
            Me.columngunler07 = New Global.System.Data.DataColumn("gunler07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler07)
            Me.columngunler08 = New Global.System.Data.DataColumn("gunler08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler08)
            Me.columngunler09 = New Global.System.Data.DataColumn("gunler09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler09)
            Me.columngunler10 = New Global.System.Data.DataColumn("gunler10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler10)
            Me.columngunler11 = New Global.System.Data.DataColumn("gunler11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler11)
            Me.columngunler12 = New Global.System.Data.DataColumn("gunler12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler12)
            Me.columngunler13 = New Global.System.Data.DataColumn("gunler13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler13)
            Me.columngunler14 = New Global.System.Data.DataColumn("gunler14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler14)
            Me.columngunler15 = New Global.System.Data.DataColumn("gunler15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler15)
            Me.columngunler16 = New Global.System.Data.DataColumn("gunler16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler16)
            Me.columngunler17 = New Global.System.Data.DataColumn("gunler17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler17)
            Me.columngunler18 = New Global.System.Data.DataColumn("gunler18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler18)
            Me.columngunler19 = New Global.System.Data.DataColumn("gunler19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler19)
            Me.columngunler20 = New Global.System.Data.DataColumn("gunler20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler20)
            Me.columngunler21 = New Global.System.Data.DataColumn("gunler21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler21)
            Me.columngunler22 = New Global.System.Data.DataColumn("gunler22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler22)
            Me.columngunler23 = New Global.System.Data.DataColumn("gunler23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler23)
            Me.columngunler24 = New Global.System.Data.DataColumn("gunler24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler24)
            Me.columngunler25 = New Global.System.Data.DataColumn("gunler25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler25)
            Me.columngunler26 = New Global.System.Data.DataColumn("gunler26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler26)
            Me.columngunler27 = New Global.System.Data.DataColumn("gunler27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler27)
            Me.columngunler28 = New Global.System.Data.DataColumn("gunler28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler28)
            Me.columngunler29 = New Global.System.Data.DataColumn("gunler29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler29)
            Me.columngunler30 = New Global.System.Data.DataColumn("gunler30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler30)
            Me.columngunler31 = New Global.System.Data.DataColumn("gunler31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler31)
            Me.columngunler32 = New Global.System.Data.DataColumn("gunler32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler32)
            Me.columngunler33 = New Global.System.Data.DataColumn("gunler33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler33)
            Me.columngunler34 = New Global.System.Data.DataColumn("gunler34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngunler34)
            Me.columntatil01 = New Global.System.Data.DataColumn("tatil01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil01)
            Me.columntatil02 = New Global.System.Data.DataColumn("tatil02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil02)
            Me.columntatil03 = New Global.System.Data.DataColumn("tatil03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil03)
            Me.columntatil04 = New Global.System.Data.DataColumn("tatil04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil04)
            Me.columntatil05 = New Global.System.Data.DataColumn("tatil05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil05)
            Me.columntatil06 = New Global.System.Data.DataColumn("tatil06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil06)
            Me.columntatil07 = New Global.System.Data.DataColumn("tatil07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil07)
            Me.columntatil08 = New Global.System.Data.DataColumn("tatil08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil08)
            Me.columntatil09 = New Global.System.Data.DataColumn("tatil09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil09)
            Me.columntatil10 = New Global.System.Data.DataColumn("tatil10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil10)
            Me.columntatil11 = New Global.System.Data.DataColumn("tatil11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil11)
            Me.columntatil12 = New Global.System.Data.DataColumn("tatil12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil12)
            Me.columntatil13 = New Global.System.Data.DataColumn("tatil13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil13)
            Me.columntatil14 = New Global.System.Data.DataColumn("tatil14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil14)
            Me.columntatil15 = New Global.System.Data.DataColumn("tatil15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil15)
            Me.columntatil16 = New Global.System.Data.DataColumn("tatil16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil16)
            Me.columntatil17 = New Global.System.Data.DataColumn("tatil17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil17)
            Me.columntatil18 = New Global.System.Data.DataColumn("tatil18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil18)
            Me.columntatil19 = New Global.System.Data.DataColumn("tatil19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil19)
            Me.columntatil20 = New Global.System.Data.DataColumn("tatil20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil20)
            Me.columntatil21 = New Global.System.Data.DataColumn("tatil21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil21)
            Me.columntatil22 = New Global.System.Data.DataColumn("tatil22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil22)
            Me.columntatil23 = New Global.System.Data.DataColumn("tatil23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil23)
            Me.columntatil24 = New Global.System.Data.DataColumn("tatil24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil24)
            Me.columntatil25 = New Global.System.Data.DataColumn("tatil25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil25)
            Me.columntatil26 = New Global.System.Data.DataColumn("tatil26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil26)
            Me.columntatil27 = New Global.System.Data.DataColumn("tatil27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil27)
            Me.columntatil28 = New Global.System.Data.DataColumn("tatil28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil28)
            Me.columntatil29 = New Global.System.Data.DataColumn("tatil29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil29)
            Me.columntatil30 = New Global.System.Data.DataColumn("tatil30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil30)
            Me.columntatil31 = New Global.System.Data.DataColumn("tatil31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil31)
            Me.columntatil32 = New Global.System.Data.DataColumn("tatil32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil32)
            Me.columntatil33 = New Global.System.Data.DataColumn("tatil33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil33)
            Me.columntatil34 = New Global.System.Data.DataColumn("tatil34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatil34)
            Me.columnalt_bilgi = New Global.System.Data.DataColumn("alt_bilgi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalt_bilgi)
            Me.columnyedek_turu = New Global.System.Data.DataColumn("yedek_turu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_turu)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New yedek_bilgiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(yedek_bilgiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent yedek_bilgiRowChanged(Me, New yedek_bilgiRowChangeEvent(CType(e.Row,yedek_bilgiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent yedek_bilgiRowChanging(Me, New yedek_bilgiRowChangeEvent(CType(e.Row,yedek_bilgiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent yedek_bilgiRowDeleted(Me, New yedek_bilgiRowChangeEvent(CType(e.Row,yedek_bilgiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent yedek_bilgiRowDeleting(Me, New yedek_bilgiRowChangeEvent(CType(e.Row,yedek_bilgiRow), e.Action))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class yedek_dagilimDataTable
        Inherits Global.System.Data.TypedTableBase(Of yedek_dagilimRow)
        
        Private columns_no As Global.System.Data.DataColumn
        
        Private columnyedek_no As Global.System.Data.DataColumn
        
        Private columnogretmen_kod As Global.System.Data.DataColumn
        
        Private columnunvan_kod As Global.System.Data.DataColumn
        
        Private columnunvan_adi As Global.System.Data.DataColumn
        
        Private columnTC As Global.System.Data.DataColumn
        
        Private columnsaymanlik As Global.System.Data.DataColumn
        
        Private columnadi As Global.System.Data.DataColumn
        
        Private columnbransi As Global.System.Data.DataColumn
        
        Private columnpts As Global.System.Data.DataColumn
        
        Private columnsl As Global.System.Data.DataColumn
        
        Private columncrs As Global.System.Data.DataColumn
        
        Private columnprs As Global.System.Data.DataColumn
        
        Private columncm As Global.System.Data.DataColumn
        
        Private columncts As Global.System.Data.DataColumn
        
        Private columnpzr As Global.System.Data.DataColumn
        
        Private columnmaas_kars As Global.System.Data.DataColumn
        
        Private columnmaas_ek As Global.System.Data.DataColumn
        
        Private columngun01 As Global.System.Data.DataColumn
        
        Private columngun02 As Global.System.Data.DataColumn
        
        Private columngun03 As Global.System.Data.DataColumn
        
        Private columngun04 As Global.System.Data.DataColumn
        
        Private columngun05 As Global.System.Data.DataColumn
        
        Private columngun06 As Global.System.Data.DataColumn
        
        Private columngun07 As Global.System.Data.DataColumn
        
        Private columngun08 As Global.System.Data.DataColumn
        
        Private columngun09 As Global.System.Data.DataColumn
        
        Private columngun10 As Global.System.Data.DataColumn
        
        Private columngun11 As Global.System.Data.DataColumn
        
        Private columngun12 As Global.System.Data.DataColumn
        
        Private columngun13 As Global.System.Data.DataColumn
        
        Private columngun14 As Global.System.Data.DataColumn
        
        Private columngun15 As Global.System.Data.DataColumn
        
        Private columngun16 As Global.System.Data.DataColumn
        
        Private columngun17 As Global.System.Data.DataColumn
        
        Private columngun18 As Global.System.Data.DataColumn
        
        Private columngun19 As Global.System.Data.DataColumn
        
        Private columngun20 As Global.System.Data.DataColumn
        
        Private columngun21 As Global.System.Data.DataColumn
        
        Private columngun22 As Global.System.Data.DataColumn
        
        Private columngun23 As Global.System.Data.DataColumn
        
        Private columngun24 As Global.System.Data.DataColumn
        
        Private columngun25 As Global.System.Data.DataColumn
        
        Private columngun26 As Global.System.Data.DataColumn
        
        Private columngun27 As Global.System.Data.DataColumn
        
        Private columngun28 As Global.System.Data.DataColumn
        
        Private columngun29 As Global.System.Data.DataColumn
        
        Private columngun30 As Global.System.Data.DataColumn
        
        Private columngun31 As Global.System.Data.DataColumn
        
        Private columngun32 As Global.System.Data.DataColumn
        
        Private columngun33 As Global.System.Data.DataColumn
        
        Private columngun34 As Global.System.Data.DataColumn
        
        Private columntoplam As Global.System.Data.DataColumn
        
        Private columnnobet As Global.System.Data.DataColumn
        
        Private columnkulup As Global.System.Data.DataColumn
        
        Private columnyl As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "yedek_dagilim"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property yedek_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyedek_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ogretmen_kodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnogretmen_kod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property unvan_kodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunvan_kod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property unvan_adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunvan_adi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property saymanlikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaymanlik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bransiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbransi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ptsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property slColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property prsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ctsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pzrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpzr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maas_karsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaas_kars
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property maas_ekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmaas_ek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property gun34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngun34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property toplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntoplam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nobetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnobet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kulupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkulup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ylColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnyl
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_dagilimRowChanging As yedek_dagilimRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_dagilimRowChanged As yedek_dagilimRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_dagilimRowDeleting As yedek_dagilimRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event yedek_dagilimRowDeleted As yedek_dagilimRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columns_no = MyBase.Columns("s_no")
            Me.columnyedek_no = MyBase.Columns("yedek_no")
            Me.columnogretmen_kod = MyBase.Columns("ogretmen_kod")
            Me.columnunvan_kod = MyBase.Columns("unvan_kod")
            Me.columnunvan_adi = MyBase.Columns("unvan_adi")
            Me.columnTC = MyBase.Columns("TC")
            Me.columnsaymanlik = MyBase.Columns("saymanlik")
            Me.columnadi = MyBase.Columns("adi")
            Me.columnbransi = MyBase.Columns("bransi")
            Me.columnpts = MyBase.Columns("pts")
            Me.columnsl = MyBase.Columns("sl")
            Me.columncrs = MyBase.Columns("crs")
            Me.columnprs = MyBase.Columns("prs")
            Me.columncm = MyBase.Columns("cm")
            Me.columncts = MyBase.Columns("cts")
            Me.columnpzr = MyBase.Columns("pzr")
            Me.columnmaas_kars = MyBase.Columns("maas_kars")
            Me.columnmaas_ek = MyBase.Columns("maas_ek")
            Me.columngun01 = MyBase.Columns("gun01")
            Me.columngun02 = MyBase.Columns("gun02")
            Me.columngun03 = MyBase.Columns("gun03")
            Me.columngun04 = MyBase.Columns("gun04")
            Me.columngun05 = MyBase.Columns("gun05")
            Me.columngun06 = MyBase.Columns("gun06")
            Me.columngun07 = MyBase.Columns("gun07")
            Me.columngun08 = MyBase.Columns("gun08")
            Me.columngun09 = MyBase.Columns("gun09")
            Me.columngun10 = MyBase.Columns("gun10")
            Me.columngun11 = MyBase.Columns("gun11")
            Me.columngun12 = MyBase.Columns("gun12")
            Me.columngun13 = MyBase.Columns("gun13")
            Me.columngun14 = MyBase.Columns("gun14")
            Me.columngun15 = MyBase.Columns("gun15")
            Me.columngun16 = MyBase.Columns("gun16")
            Me.columngun17 = MyBase.Columns("gun17")
            Me.columngun18 = MyBase.Columns("gun18")
            Me.columngun19 = MyBase.Columns("gun19")
            Me.columngun20 = MyBase.Columns("gun20")
            Me.columngun21 = MyBase.Columns("gun21")
            Me.columngun22 = MyBase.Columns("gun22")
            Me.columngun23 = MyBase.Columns("gun23")
            Me.columngun24 = MyBase.Columns("gun24")
            Me.columngun25 = MyBase.Columns("gun25")
            Me.columngun26 = MyBase.Columns("gun26")
            Me.columngun27 = MyBase.Columns("gun27")
            Me.columngun28 = MyBase.Columns("gun28")
            Me.columngun29 = MyBase.Columns("gun29")
            Me.columngun30 = MyBase.Columns("gun30")
            Me.columngun31 = MyBase.Columns("gun31")
            Me.columngun32 = MyBase.Columns("gun32")
            Me.columngun33 = MyBase.Columns("gun33")
            Me.columngun34 = MyBase.Columns("gun34")
            Me.columntoplam = MyBase.Columns("toplam")
            Me.columnnobet = MyBase.Columns("nobet")
            Me.columnkulup = MyBase.Columns("kulup")
            Me.columnyl = MyBase.Columns("yl")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columns_no = New Global.System.Data.DataColumn("s_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_no)
            Me.columnyedek_no = New Global.System.Data.DataColumn("yedek_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyedek_no)
            Me.columnogretmen_kod = New Global.System.Data.DataColumn("ogretmen_kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogretmen_kod)
            Me.columnunvan_kod = New Global.System.Data.DataColumn("unvan_kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunvan_kod)
            Me.columnunvan_adi = New Global.System.Data.DataColumn("unvan_adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunvan_adi)
            Me.columnTC = New Global.System.Data.DataColumn("TC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTC)
            Me.columnsaymanlik = New Global.System.Data.DataColumn("saymanlik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaymanlik)
            Me.columnadi = New Global.System.Data.DataColumn("adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadi)
            Me.columnbransi = New Global.System.Data.DataColumn("bransi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbransi)
            Me.columnpts = New Global.System.Data.DataColumn("pts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpts)
            Me.columnsl = New Global.System.Data.DataColumn("sl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsl)
            Me.columncrs = New Global.System.Data.DataColumn("crs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrs)
            Me.columnprs = New Global.System.Data.DataColumn("prs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprs)
            Me.columncm = New Global.System.Data.DataColumn("cm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncm)
            Me.columncts = New Global.System.Data.DataColumn("cts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncts)
            Me.columnpzr = New Global.System.Data.DataColumn("pzr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpzr)
            Me.columnmaas_kars = New Global.System.Data.DataColumn("maas_kars", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaas_kars)
            Me.columnmaas_ek = New Global.System.Data.DataColumn("maas_ek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmaas_ek)
            Me.columngun01 = New Global.System.Data.DataColumn("gun01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun01)
            Me.columngun02 = New Global.System.Data.DataColumn("gun02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun02)
            Me.columngun03 = New Global.System.Data.DataColumn("gun03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun03)
            Me.columngun04 = New Global.System.Data.DataColumn("gun04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun04)
            Me.columngun05 = New Global.System.Data.DataColumn("gun05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun05)
            Me.columngun06 = New Global.System.Data.DataColumn("gun06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun06)
            Me.columngun07 = New Global.System.Data.DataColumn("gun07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun07)
            Me.columngun08 = New Global.System.Data.DataColumn("gun08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun08)
            Me.columngun09 = New Global.System.Data.DataColumn("gun09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun09)
            Me.columngun10 = New Global.System.Data.DataColumn("gun10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun10)
            Me.columngun11 = New Global.System.Data.DataColumn("gun11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun11)
            Me.columngun12 = New Global.System.Data.DataColumn("gun12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun12)
            Me.columngun13 = New Global.System.Data.DataColumn("gun13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun13)
            Me.columngun14 = New Global.System.Data.DataColumn("gun14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun14)
            Me.columngun15 = New Global.System.Data.DataColumn("gun15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun15)
            Me.columngun16 = New Global.System.Data.DataColumn("gun16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun16)
            Me.columngun17 = New Global.System.Data.DataColumn("gun17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun17)
            Me.columngun18 = New Global.System.Data.DataColumn("gun18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun18)
            Me.columngun19 = New Global.System.Data.DataColumn("gun19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun19)
            Me.columngun20 = New Global.System.Data.DataColumn("gun20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun20)
            Me.columngun21 = New Global.System.Data.DataColumn("gun21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun21)
            Me.columngun22 = New Global.System.Data.DataColumn("gun22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun22)
            Me.columngun23 = New Global.System.Data.DataColumn("gun23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun23)
            Me.columngun24 = New Global.System.Data.DataColumn("gun24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun24)
            Me.columngun25 = New Global.System.Data.DataColumn("gun25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun25)
            Me.columngun26 = New Global.System.Data.DataColumn("gun26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun26)
            Me.columngun27 = New Global.System.Data.DataColumn("gun27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun27)
            Me.columngun28 = New Global.System.Data.DataColumn("gun28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun28)
            Me.columngun29 = New Global.System.Data.DataColumn("gun29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun29)
            Me.columngun30 = New Global.System.Data.DataColumn("gun30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun30)
            Me.columngun31 = New Global.System.Data.DataColumn("gun31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun31)
            Me.columngun32 = New Global.System.Data.DataColumn("gun32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun32)
            Me.columngun33 = New Global.System.Data.DataColumn("gun33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun33)
            Me.columngun34 = New Global.System.Data.DataColumn("gun34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngun34)
            Me.columntoplam = New Global.System.Data.DataColumn("toplam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoplam)
            Me.columnnobet = New Global.System.Data.DataColumn("nobet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnobet)
            Me.columnkulup = New Global.System.Data.DataColumn("kulup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkulup)
            Me.columnyl = New Global.System.Data.DataColumn("yl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyl)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New yedek_dagilimRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(yedek_dagilimRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent yedek_dagilimRowChanged(Me, New yedek_dagilimRowChangeEvent(CType(e.Row,yedek_dagilimRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent yedek_dagilimRowChanging(Me, New yedek_dagilimRowChangeEvent(CType(e.Row,yedek_dagilimRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent yedek_dagilimRowDeleted(Me, New yedek_dagilimRowChangeEvent(CType(e.Row,yedek_dagilimRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent yedek_dagilimRowDeleting(Me, New yedek_dagilimRowChangeEvent(CType(e.Row,yedek_dagilimRow), e.Action))
        End Sub
    End Class
    
End Class
