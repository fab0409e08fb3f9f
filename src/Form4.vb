' Partial declarations for a Windows Forms window: the grids, labels, panels, date pickers,
' context menu and buttons it shows; the typed datasets, binding sources and table adapters behind
' them; and public fields for counts, dates, calculation settings and per-weekday hour figures.
' The controls and data components are declared WithEvents, so any handler attached with a Handles
' clause stays wired to whatever object the field holds. The public fields carry no validation and
' start at their type defaults until some code assigns them. Two byte-array fields at the end are
' private to the class.
Imports System.Drawing
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Two date pickers sit beside the public Bas_Tar and Bit_Tar dates further down, but nothing
    ''' here ties the pickers to those fields; they only agree if code copies one into the other.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The data components come in a fixed chain: a typed dataset, a BindingSource over one of its
    ''' tables, a TableAdapter for that table, and a grid bound through the binding source. Keep all
    ''' four in step when renaming or removing one.
    ''' </summary>
    Friend WithEvents VerilerDataSet As Ekderspuantaj.verilerDataSet
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.ogretmenlerTableAdapter
    ''' <summary>
    ''' This manager is typed to the verilerDataSet adapter namespace. The one two lines below is
    ''' typed to peryodDataSet, so the two cannot be swapped.
    ''' </summary>
    Friend WithEvents TableAdapterManager As Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' This is a second, separate typed dataset. Its weekly-programme table and adapter live only
    ''' in it, not in verilerDataSet.
    ''' </summary>
    Friend WithEvents PeryodDataSet As Ekderspuantaj.peryodDataSet
    Friend WithEvents OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter As Ekderspuantaj.peryodDataSetTableAdapters.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
    ''' <summary>
    ''' Paired with PeryodDataSet. Its adapter type comes from the peryodDataSet namespace, unlike
    ''' TableAdapterManager, which belongs to verilerDataSet.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As Ekderspuantaj.peryodDataSetTableAdapters.TableAdapterManager
    Friend WithEvents OGRETMEN_HAFTALIK_DERS_PROGRAMIDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These numbered columns get their names, headers and bindings from the designer, so the
    ''' number in each name says nothing about its position in any grid.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A plain label, not a progress control. Whatever it shows only changes when code sets its
    ''' properties.
    ''' </summary>
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The ders_programlari and ders_programlari_detay pairs each have their own binding source,
    ''' adapter and grid, all drawn from verilerDataSet.
    ''' </summary>
    Friend WithEvents Ders_programlariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ders_programlariTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.ders_programlariTableAdapter
    Friend WithEvents Ders_programlariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ders_programlari_detayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ders_programlari_detayTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.ders_programlari_detayTableAdapter
    Friend WithEvents Ders_programlari_detayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A named column in the detail grid's column group. Code that looks up a column by this field
    ''' keeps compiling if the column is renamed in the designer; lookups by header text or index
    ''' would not.
    ''' </summary>
    Friend WithEvents rehberlik_gunu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' The ek_ders_bilgileri, Planlama_Kalemleri and dyk_programlari chains all use the same
    ''' verilerDataSet instance, so changes made through one binding source are visible to the
    ''' others in memory.
    ''' </summary>
    Friend WithEvents Ek_ders_bilgileriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ek_ders_bilgileriTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.ek_ders_bilgileriTableAdapter
    Friend WithEvents Ek_ders_bilgileriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Planlama_KalemleriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Planlama_KalemleriTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.Planlama_KalemleriTableAdapter
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dyk_programlariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dyk_programlariTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.dyk_programlariTableAdapter
    Friend WithEvents Dyk_programlariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dyk_programlari_detayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dyk_programlari_detayTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.dyk_programlari_detayTableAdapter
    Friend WithEvents Dyk_programlari_detayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Each Yedek-prefixed binding source has its own matching table adapter from verilerDataSet.
    ''' None of them has a grid field here.
    ''' </summary>
    Friend WithEvents Yedek2_dgv6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_dgv6TableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv6TableAdapter
    Friend WithEvents Yedek2_dgv7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_dgv7TableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_dgv7TableAdapter
    Friend WithEvents Yedek2_isleme_kapali_satirlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_isleme_kapali_satirlarTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_isleme_kapali_satirlarTableAdapter
    Friend WithEvents Yedek2_tatilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek2_tatilTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek2_tatilTableAdapter
    Friend WithEvents Yedek_Sabit_HucrelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek_Sabit_HucrelerTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.Yedek_Sabit_HucrelerTableAdapter
    Friend WithEvents Yedek_rehberlik_kulupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Yedek_rehberlik_kulupTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.yedek_rehberlik_kulupTableAdapter
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' The context menu's items are separate WithEvents fields, so each item can have its own Click
    ''' handler. Adding or removing an item means changing both this list and the menu's item
    ''' collection.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SATIREKLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FazlaGeceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BelletmenlikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SinavGoreviToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EgzersizToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HizmetciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SATIRISILToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EkDersYerGecenGorevGunduzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EkDersYerGecenGorevGeceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EkDersYerGecenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EkDersYerGecenGorev25GeceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtisEgitimiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CezaevleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TakviyeKursuGunduzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TakviyeKursuHaftasonuGeceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Belleticilik25FazlaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NobetGoreviToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These columns, together with the named ones that follow, form one set. Which grid they
    ''' belong to is decided where the grids get their Columns collections, not here.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents planlama As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rehberlik As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents kulup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents yuksek_lisans As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rehberlik_kulup_isle As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' A Public Boolean defaults to False. Any code holding a reference to the form can turn these
    ''' flags on or off, with nothing to check the change.
    ''' </summary>
    Public Hesapla As Boolean
    Public Otomatik_Hesaplama As Boolean
    ''' <summary>
    ''' These Integer counts start at 0. Code that divides by them or uses them as loop bounds must
    ''' run only after they have been assigned.
    ''' </summary>
    Public Ogretmen_Sayisi As Integer
    Public Gun_Sayisi As Integer
    ''' <summary>
    ''' Both day-adjustment counters are plain Integers with no range check. Nothing here stops them
    ''' going negative or getting out of step with Gun_Sayisi.
    ''' </summary>
    Public EklenenGunSayisi As Integer 'Bu değişken devamsızlığın( + ) artmış günleri tutacaktır
    Public CikarilanGunSayisi As Integer 'Bu değişken devamsızlığın( - ) artmış günleri tutacaktır
    ''' <summary>
    ''' Strings default to Nothing, not to an empty string. Comparing them or calling methods on
    ''' them before assignment has to allow for that.
    ''' </summary>
    Public Ogretmenin_Turu As String
    Public Hesaplama_Yontemi As String
    ''' <summary>
    ''' Date fields start at the Date type's minimum value, so an unassigned start or end date is
    ''' still a valid date. Code cannot tell that it was never set unless it checks for that value.
    ''' </summary>
    Public Bas_Tar As Date
    Public Bit_Tar As Date
    'Ders saatleri pazartesi salı çarşamba perşembe cuma
    Public MD_pt As Integer
    Public MD_sl As Integer
    Public MD_cr As Integer
    Public MD_pr As Integer
    Public MD_cm As Integer

    ''' <summary>
    ''' A second five-day group with the same suffix order. Mixing suffixes between groups would
    ''' pair the wrong days.
    ''' </summary>
    Public YR_pt As Integer
    Public YR_sl As Integer
    Public YR_cr As Integer
    Public YR_pr As Integer
    Public YR_cm As Integer

    ''' <summary>
    ''' A third five-day group, in the same order and also starting at 0.
    ''' </summary>
    Public MB_pt As Integer
    Public MB_sl As Integer
    Public MB_cr As Integer
    Public MB_pr As Integer
    Public MB_cm As Integer

    ''' <summary>
    ''' A fourth five-day group. Its suffixes line up day by day with the other groups.
    ''' </summary>
    Public RH_pt As Integer
    Public RH_sl As Integer
    Public RH_cr As Integer
    Public RH_pr As Integer
    Public RH_cm As Integer

    ''' <summary>
    ''' The fifth five-day group. A sixth category would need another full set of five fields, since
    ''' no array or collection holds them.
    ''' </summary>
    Public PM_pt As Integer
    Public PM_sl As Integer
    Public PM_cr As Integer
    Public PM_pr As Integer
    Public PM_cm As Integer

#Region "Buton Beyaz Gri"

    ''' <summary>
    ''' These fields are declared with Dim at class level, so they are private to the form. They
    ''' stay Nothing until assigned, so anything that turns them into images or streams must run
    ''' after they have been filled.
    ''' </summary>
    Dim Buton_Beyaz As Byte()
    Dim Gorunmez As Byte()
#End Region

End Class
