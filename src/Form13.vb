' Holds the form's component fields: one typed verilerDataSet, table adapters and BindingSources
' for the ders_programlari, ders_programlari_detay, ogretmenler, dyk_programlari,
' dyk_programlari_detay, acik_lise_programi, acik_lise_programi_detay and ek_ders_bilgileri
' tables, and the grids, date pickers, buttons, labels and panels of the window. The control and
' data fields have no initializers, so each stays Nothing until it is assigned, and the
' constructor's first step is the InitializeComponent call. Only cmb is created earlier, by its
' own New initializer. Three private strings keep selected program codes as form-level state.
' Dispose releases the components container first and then always hands off to the base Form, even
' if that release throws.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method of this class subscribe to the object's events with a Handles
    ''' clause. Assigning a different object to the field moves those handlers to the new object.
    ''' Friend makes the field reachable from any code in the same assembly, not only from this
    ''' form.
    ''' </summary>
    Friend WithEvents VerilerDataSet As Ekderspuantaj.verilerDataSet
    ''' <summary>
    ''' A BindingSource sits between a data table and the controls bound to it and keeps one current
    ''' position. Every control bound through the same source therefore follows the same current
    ''' row.
    ''' </summary>
    Friend WithEvents Ders_programlariBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A typed table adapter holds the database commands for one table. Its Fill call loads rows
    ''' into the matching table of VerilerDataSet, and its Update call writes that table's changed
    ''' rows back.
    ''' </summary>
    Friend WithEvents Ders_programlariTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.ders_programlariTableAdapter
    ''' <summary>
    ''' TableAdapterManager is the typed-dataset helper that saves changes for several adapters in
    ''' one call. It orders the inserts, updates and deletes so that related tables stay consistent
    ''' with each other.
    ''' </summary>
    Friend WithEvents TableAdapterManager As Ekderspuantaj.verilerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ders_programlariDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Column fields like this one are objects that a DataGridView keeps in its Columns collection.
    ''' A column object can belong to only one grid at a time, and adding it to a second grid throws
    ''' InvalidOperationException.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' DateTimePicker.Value is a DateTime that carries a time of day as well as the date. Comparing
    ''' it with stored dates therefore takes the time part into account unless only .Date is used.
    ''' </summary>
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Ders_programlari_detayTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.ders_programlari_detayTableAdapter
    Friend WithEvents Ders_programlari_detayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.ogretmenlerTableAdapter
    Friend WithEvents Ders_programlari_detayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rehberlik_gunu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' The dyk_programlari table repeats the ders_programlari pattern of an adapter, a binding
    ''' source and a grid, and so does its detay table below.
    ''' </summary>
    Friend WithEvents Dyk_programlariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dyk_programlariTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.dyk_programlariTableAdapter
    Friend WithEvents Dyk_programlariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dyk_programlari_detayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dyk_programlari_detayTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.dyk_programlari_detayTableAdapter
    Friend WithEvents Dyk_programlari_detayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button13 As System.Windows.Forms.Button
    ''' <summary>
    ''' The acik_lise_programi table and its detay table follow the same adapter, binding source and
    ''' grid pattern as the other program tables.
    ''' </summary>
    Friend WithEvents Acik_lise_programiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Acik_lise_programiTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.acik_lise_programiTableAdapter
    Friend WithEvents Acik_lise_programiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Acik_lise_programi_detayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Acik_lise_programi_detayTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.acik_lise_programi_detayTableAdapter
    Friend WithEvents Acik_lise_programi_detayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Ek_ders_bilgileri has an adapter and a binding source here, but no grid field named after it
    ''' is declared, unlike the program tables.
    ''' </summary>
    Friend WithEvents Ek_ders_bilgileriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ek_ders_bilgileriTableAdapter As Ekderspuantaj.verilerDataSetTableAdapters.ek_ders_bilgileriTableAdapter

    ''' <summary>
    ''' At class level, Dim declares a private instance field. This string starts as Nothing, so
    ''' calling a String method on it before any assignment throws NullReferenceException.
    ''' </summary>
    Dim Secilen_Ders_Programi_Kodu As String
    ''' <summary>
    ''' This field is the dyk counterpart of Secilen_Ders_Programi_Kodu and is kept separately, so a
    ''' selection in one program kind does not overwrite another. It also starts as Nothing.
    ''' </summary>
    Dim Secilen_DYK_Programi_Kodu As String
    ''' <summary>
    ''' This field is the acik lise counterpart of the two fields above. Like them, it is Nothing
    ''' until assigned.
    ''' </summary>
    Dim Secilen_Acik_Lise_Programi_Kodu As String

    ''' <summary>
    ''' cmb is Public and built by a field initializer, which runs before the rest of the
    ''' constructor body, so it exists as soon as the form object does, even before
    ''' InitializeComponent. Because there is one instance per form, cmb can sit in only one
    ''' DataGridView's Columns at a time. Adding it to a second grid throws until it has been
    ''' removed from the first.
    ''' </summary>
    Public cmb As New DataGridViewComboBoxColumn

    ''' <summary>
    ''' Field initializers such as cmb's run first and InitializeComponent runs next. Any setup that
    ''' touches the control or data fields must come after this call, because those fields are
    ''' Nothing before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure MyBase.Dispose runs even if disposing the container throws. The
        ' base form's handle and controls are released either way.
        Try
            ' disposing is False when the call comes from the finalizer, and then managed objects
            ' are left alone. AndAlso short-circuits, so a Nothing container is never
            ' dereferenced.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container also disposes each component that was added to it.
                components.Dispose()
            End If
        Finally
            ' Base Form.Dispose releases the form's window handle and child controls. It runs for
            ' both values of disposing.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
