' Stand-in for Microsoft Excel's automation object (CreateObject("Excel.Application")), driven
' late-bound by Form5, Form10, Form12, Form17 and Form34. Only the members those forms call are
' here; the workbooks are read and written by NPOI (.xls, .xlsx, .xlsm).
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.Formula
Imports NPOI.SS.Formula.PTG
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util
Imports NPOI.XSSF.UserModel

''' <summary>
''' Imitates late-bound Excel automation over NPOI workbooks held in memory. ExcelUygulama tracks
''' the open workbooks, the active one, the selected range and the copied range. ExcelKitap wraps
''' one workbook and writes it to disk. ExcelSayfa addresses a sheet by its zero-based index.
''' ExcelAralik is a rectangle of zero-based bounds that every value, format and edit call works
''' through, and writing to or styling a range creates the cells it touches.
''' </summary>
<ProgId("Excel.Application")>
Public Class ExcelUygulama
    Friend Kitaplar As New List(Of ExcelKitap)
    Friend Etkin As ExcelKitap
    Friend Secim, Pano As ExcelAralik
    Private gorunur As Boolean

    ' Showing Excel hands the workbooks to the user: each one opened from a file is written back
    ' to it, so the result can be opened.
    Public Property Visible As Boolean
        Get
            Return gorunur
        End Get
        Set(deger As Boolean)
            gorunur = deger
            If deger Then
                For Each k In Kitaplar
                    If k.Yol <> "" Then k.Yaz(k.Yol)
                Next
            End If
        End Set
    End Property

    Public ReadOnly Property Workbooks As ExcelKitaplar
        Get
            Return New ExcelKitaplar(Me)
        End Get
    End Property

    Public ReadOnly Property ActiveWorkbook As ExcelKitap
        Get
            Return Etkin
        End Get
    End Property

    Public ReadOnly Property ActiveSheet As ExcelSayfa
        Get
            Return Etkin.ActiveSheet
        End Get
    End Property

    Public ReadOnly Property Selection As ExcelAralik
        Get
            Return Secim
        End Get
    End Property

    Public Function Worksheets(Index As Object) As ExcelSayfa
        Return Etkin.Worksheets(Index)
    End Function

    Public Function Sheets(Index As Object) As ExcelSayfa
        Return Etkin.Worksheets(Index)
    End Function

    Public Function Cells(Row As Integer, Column As Integer) As ExcelAralik
        Return ActiveSheet.Cells(Row, Column)
    End Function

    Public Function Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As ExcelAralik
        Return ActiveSheet.Range(Cell1, Cell2)
    End Function

    Public Function Columns(Index As Object) As ExcelAralik
        Return ActiveSheet.Columns(Index)
    End Function

    ' Changes not yet written are dropped.
    Public Sub Quit()
        Workbooks.Close()
    End Sub
End Class

Public Class ExcelKitaplar
    Private ReadOnly Uygulama As ExcelUygulama

    Friend Sub New(u As ExcelUygulama)
        Uygulama = u
    End Sub

    Public Function Open(Filename As String) As ExcelKitap
        Using akis = File.OpenRead(Filename)
            Return Ekle(WorkbookFactory.Create(akis), Filename)
        End Using
    End Function

    ' A new workbook has one sheet and is an .xls workbook (SaveAs with format 56).
    Public Function Add() As ExcelKitap
        Dim wb As New HSSFWorkbook()
        wb.CreateSheet("Sayfa1")
        Return Ekle(wb, "")
    End Function

    Public Sub Close()
        Uygulama.Kitaplar.Clear()
        Uygulama.Etkin = Nothing
    End Sub

    Private Function Ekle(wb As IWorkbook, yol As String) As ExcelKitap
        Uygulama.Etkin = New ExcelKitap With {.Uygulama = Uygulama, .Kitap = wb, .Yol = yol}
        Uygulama.Kitaplar.Add(Uygulama.Etkin)
        Return Uygulama.Etkin
    End Function
End Class

Public Class ExcelKitap
    Friend Uygulama As ExcelUygulama
    Friend Kitap As IWorkbook
    Friend Yol As String
    Friend Bicimler As New Dictionary(Of String, ICellStyle)

    Public Function Worksheets(Index As Object) As ExcelSayfa
        ' A sheet name that is not in the workbook gives index -1 and fails only when the sheet is
        ' used, while Excel raises an error at this call.
        Dim i As Integer = If(TypeOf Index Is String, Kitap.GetSheetIndex(CStr(Index)), CInt(Index) - 1)
        Return New ExcelSayfa With {.Kitap = Me, .Sira = i}
    End Function

    Public Function Sheets(Index As Object) As ExcelSayfa
        Return Worksheets(Index)
    End Function

    Public ReadOnly Property ActiveSheet As ExcelSayfa
        Get
            Return Worksheets(Kitap.ActiveSheetIndex + 1)
        End Get
    End Property

    ' The file is written in the workbook's own format: Workbooks.Add gives .xls (format 56).
    Public Sub SaveAs(Filename As String, Optional FileFormat As Object = Nothing)
        Yol = Filename
        Yaz(Filename)
    End Sub

    ''' <summary>
    ''' SaveChanges is ignored and nothing is written, while Excel saves the workbook when it is
    ''' True.
    ''' </summary>
    Public Sub Close(Optional SaveChanges As Object = Nothing)
        Uygulama.Kitaplar.Remove(Me)
        If Uygulama.Etkin Is Me Then Uygulama.Etkin = Uygulama.Kitaplar.LastOrDefault()
    End Sub

    ' Formula results are stored with the file for readers that do not recalculate; a formula
    ' that cannot be evaluated (the template's ParaCevir macro) keeps its text only. The workbook
    ' is read back from what was written, as NPOI garbles column widths changed after a write.
    Friend Sub Yaz(yol As String)
        Dim hesap = Kitap.GetCreationHelper().CreateFormulaEvaluator()
        For i = 0 To Kitap.NumberOfSheets - 1
            Kitap.GetSheetAt(i).ForceFormulaRecalculation = True
            For Each satir As IRow In Kitap.GetSheetAt(i)
                For Each h In satir.Cells
                    Try
                        If h.CellType = CellType.Formula Then hesap.EvaluateFormulaCell(h)
                    Catch
                    End Try
                Next
            Next
        Next
        Dim akis As New MemoryStream()
        Kitap.Write(akis, False)
        File.WriteAllBytes(yol, akis.ToArray())
        Kitap = WorkbookFactory.Create(New MemoryStream(akis.ToArray()))
        Bicimler.Clear()
    End Sub
End Class

Public Class ExcelSayfa
    Friend Kitap As ExcelKitap
    Friend Sira As Integer

    Friend ReadOnly Property Sayfa As ISheet
        Get
            Return Kitap.Kitap.GetSheetAt(Sira)
        End Get
    End Property

    Public Function Cells(Row As Integer, Column As Integer) As ExcelAralik
        Return New ExcelAralik With {.Sayfa = Me, .R1 = Row - 1, .C1 = Column - 1, .R2 = Row - 1, .C2 = Column - 1}
    End Function

    Public Function Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As ExcelAralik
        ' With a text first argument the second is ignored, while Excel spans both, as in
        ' Range("A1", "C3").
        If TypeOf Cell1 Is String Then
            Dim a = CellRangeAddress.ValueOf(Cell1)
            Return New ExcelAralik With {.Sayfa = Me, .R1 = a.FirstRow, .C1 = a.FirstColumn, .R2 = a.LastRow, .C2 = a.LastColumn}
        End If
        Dim b1 As ExcelAralik = Cell1, b2 As ExcelAralik = If(Cell2, Cell1)
        Return New ExcelAralik With {.Sayfa = Me, .R1 = Math.Min(b1.R1, b2.R1), .C1 = Math.Min(b1.C1, b2.C1), .R2 = Math.Max(b1.R2, b2.R2), .C2 = Math.Max(b1.C2, b2.C2)}
    End Function

    Public Function Columns(Index As Object) As ExcelAralik
        Dim c As Integer = If(TypeOf Index Is String, CellReference.ConvertColStringToIndex(Index), CInt(Index) - 1)
        Return New ExcelAralik With {.Sayfa = Me, .TumSutun = True, .R1 = 0, .C1 = c, .R2 = Math.Max(Sayfa.LastRowNum, 0), .C2 = c}
    End Function

    Public Sub Activate()
        Kitap.Kitap.SetActiveSheet(Sira)
        Kitap.Kitap.SetSelectedTab(Sira)
        Kitap.Uygulama.Etkin = Kitap
    End Sub

    ' Pastes the copied range onto the selection: values, styles, merged cells, and formulas
    ' with their relative references moved as far as the range moves.
    Public Sub Paste()
        Dim k = Kitap.Uygulama.Pano, h = Kitap.Uygulama.Secim
        Dim dr = h.R1 - k.R1, dc = h.C1 - k.C1
        Dim hedef As New CellRangeAddress(h.R1, k.R2 + dr, h.C1, k.C2 + dc)
        For r = k.R1 To k.R2
            For c = k.C1 To k.C2
                Tasi(k.Sayfa.Sayfa.GetRow(r)?.GetCell(c), r + dr, c + dc, dr, dc)
            Next
        Next
        For i = Sayfa.NumMergedRegions - 1 To 0 Step -1
            If Sayfa.GetMergedRegion(i).Intersects(hedef) Then Sayfa.RemoveMergedRegion(i)
        Next
        For Each m In k.Sayfa.Sayfa.MergedRegions
            If m.FirstRow >= k.R1 And m.LastRow <= k.R2 And m.FirstColumn >= k.C1 And m.LastColumn <= k.C2 Then
                Sayfa.AddMergedRegionUnsafe(New CellRangeAddress(m.FirstRow + dr, m.LastRow + dr, m.FirstColumn + dc, m.LastColumn + dc))
            End If
        Next
    End Sub

    Friend Function Hucre(r As Integer, c As Integer) As ICell
        Dim satir = If(Sayfa.GetRow(r), Sayfa.CreateRow(r))
        Return If(satir.GetCell(c), satir.CreateCell(c))
    End Function

    ' Puts a copy of cell k (Nothing: an empty cell) at row r, column c.
    Friend Sub Tasi(k As ICell, r As Integer, c As Integer, dr As Integer, dc As Integer)
        If k Is Nothing Then
            Dim x = Sayfa.GetRow(r)?.GetCell(c)
            If x IsNot Nothing Then x.Row.RemoveCell(x)
            Return
        End If
        Dim h = Hucre(r, c)
        h.SetBlank()
        h.CellStyle = k.CellStyle
        Select Case k.CellType
            Case CellType.Formula
                h.SetCellFormula(If(dr = 0 And dc = 0, k.CellFormula, Kaydir(k.CellFormula, dr, dc)))
            Case CellType.Numeric
                h.SetCellValue(k.NumericCellValue)
            Case CellType.String
                h.SetCellValue(k.StringCellValue)
            Case CellType.Boolean
                h.SetCellValue(k.BooleanCellValue)
        End Select
    End Sub

    ' The formula with its relative references moved dr rows and dc columns (copying), or moved
    ' by kaydirici (shifting cells).
    Friend Function Kaydir(formul As String, dr As Integer, dc As Integer, Optional kaydirici As FormulaShifter = Nothing) As String
        Dim ek As IFormulaParsingWorkbook = If(TypeOf Kitap.Kitap Is HSSFWorkbook, HSSFEvaluationWorkbook.Create(Kitap.Kitap), CType(XSSFEvaluationWorkbook.Create(Kitap.Kitap), IFormulaParsingWorkbook))
        Dim ptglar = FormulaParser.Parse(formul, ek, FormulaType.Cell, Sira, -1)
        kaydirici?.AdjustFormula(ptglar, Sira)
        For Each p In ptglar
            Dim r = TryCast(p, RefPtgBase), a = TryCast(p, AreaPtgBase)
            If r IsNot Nothing Then
                If r.IsRowRelative Then r.Row += dr
                If r.IsColRelative Then r.Column += dc
            ElseIf a IsNot Nothing Then
                If a.IsFirstRowRelative Then a.FirstRow += dr
                If a.IsLastRowRelative Then a.LastRow += dr
                If a.IsFirstColRelative Then a.FirstColumn += dc
                If a.IsLastColRelative Then a.LastColumn += dc
            End If
        Next
        Return FormulaRenderer.ToFormulaString(ek, ptglar)
    End Function
End Class

Public Class ExcelAralik
    Friend Sayfa As ExcelSayfa
    Friend R1, C1, R2, C2 As Integer
    Friend TumSutun As Boolean

    ' Text that reads as a number is stored as a number, as Excel does with typed-in values.
    Public Property Value As Object
        Get
            Dim h = Sayfa.Sayfa.GetRow(R1)?.GetCell(C1)
            If h Is Nothing Then Return Nothing
            Select Case h.CellType
                ' Dates come back as serial numbers, while Excel gives a Date for a date-formatted
                ' cell. A formula error gives Nothing here instead of Excel's error value.
                Case CellType.Numeric
                    Return h.NumericCellValue
                Case CellType.String
                    Return h.StringCellValue
                Case CellType.Boolean
                    Return h.BooleanCellValue
                Case CellType.Formula
                    Try
                        Dim d = Sayfa.Kitap.Kitap.GetCreationHelper().CreateFormulaEvaluator().Evaluate(h)
                        Select Case d.CellType
                            Case CellType.Numeric
                                Return d.NumberValue
                            Case CellType.String
                                Return d.StringValue
                            Case CellType.Boolean
                                Return d.BooleanValue
                        End Select
                    Catch
                    End Try
            End Select
            Return Nothing
        End Get
        Set(deger As Object)
            Dim sayi As Double
            If TypeOf deger Is String AndAlso Double.TryParse(deger, NumberStyles.Float, CultureInfo.CurrentCulture, sayi) AndAlso Not Double.IsNaN(sayi) AndAlso Not Double.IsInfinity(sayi) Then deger = sayi
            For Each h In Hucreler()
                h.SetBlank()
                If TypeOf deger Is Boolean Then
                    h.SetCellValue(CBool(deger))
                ElseIf TypeOf deger Is String Then
                    If deger <> "" Then h.SetCellValue(CStr(deger))
                ElseIf IsNumeric(deger) Then
                    h.SetCellValue(CDbl(deger))
                ElseIf deger IsNot Nothing AndAlso Not IsDBNull(deger) Then
                    h.SetCellValue(CStr(deger))
                End If
            Next
        End Set
    End Property

    ' Brackets left open are closed, as Excel completes "=SUM(H9:AK9". A formula naming an
    ' unknown function keeps its text; its value reads as empty.
    Public WriteOnly Property Formula As Object
        Set(deger As Object)
            Dim f As String = deger
            If Not f.StartsWith("=") Then Value = deger : Return
            f = f.Substring(1).Trim()
            f &= New String(")"c, Math.Max(0, f.Count(Function(k) k = "("c) - f.Count(Function(k) k = ")"c)))
            ' Only the top-left cell gets the formula, while Excel fills every cell of the range
            ' and moves the relative references.
            Dim h = Sayfa.Hucre(R1, C1)
            h.SetBlank()
            h.SetCellFormula(f)
        End Set
    End Property

    Public Sub [Select]()
        Sayfa.Kitap.Uygulama.Secim = Me
    End Sub

    Public Sub Copy()
        Sayfa.Kitap.Uygulama.Pano = Me
    End Sub

    ' Excel merges keep the first value (rows top to bottom, columns left to right) in the top left
    ' cell, in that cell's style, and drop the others; one cell needs no merging.
    Public Sub Merge()
        If R1 = R2 And C1 = C2 Then Return
        Dim ust = Sayfa.Hucre(R1, C1), bicim = ust.CellStyle
        Dim ilk = Hucreler().FirstOrDefault(Function(h) h.CellType <> CellType.Blank)
        If ilk IsNot Nothing AndAlso ilk IsNot ust Then Sayfa.Tasi(ilk, R1, C1, 0, 0) : ust.CellStyle = bicim
        For Each h In Hucreler().Skip(1)
            h.SetBlank()
        Next
        Dim yeni As New CellRangeAddress(R1, R2, C1, C2)
        For i = Sayfa.Sayfa.NumMergedRegions - 1 To 0 Step -1
            If Sayfa.Sayfa.GetMergedRegion(i).Intersects(yeni) Then Sayfa.Sayfa.RemoveMergedRegion(i)
        Next
        Sayfa.Sayfa.AddMergedRegion(yeni)
    End Sub

    ' Columns shift the cells after them left, with formulas, merged cells and widths following.
    ' A range shifts up (xlShiftUp -4162) or left (xlShiftToLeft -4159); without Shift its shape
    ' decides: a range at least as wide as tall shifts up.
    Public Sub Delete(Optional Shift As Object = Nothing)
        Dim s = Sayfa.Sayfa
        Dim silinen As New CellRangeAddress(R1, R2, C1, C2)
        If Not TumSutun Then
            For i = s.NumMergedRegions - 1 To 0 Step -1
                If s.GetMergedRegion(i).Intersects(silinen) Then s.RemoveMergedRegion(i)
            Next
        End If
        ' Outside whole columns, cells are moved with their values and styles only. Formulas that
        ' refer to them and merged areas that are not removed stay where they are, unlike Excel.
        If TumSutun OrElse If(Shift Is Nothing, R2 - R1 > C2 - C1, CInt(Shift) = -4159) Then
            Dim n = C2 - C1 + 1, son = 0
            For r = R1 To R2
                son = Math.Max(son, If(s.GetRow(r)?.LastCellNum, 0))
                For c = C1 To If(s.GetRow(r)?.LastCellNum, 0) - 1
                    Sayfa.Tasi(s.GetRow(r).GetCell(c + n), r, c, 0, 0)
                Next
            Next
            If TumSutun Then SutunlariKaydir(n, son)
        Else
            Dim n = R2 - R1 + 1
            For r = R1 To s.LastRowNum
                For c = C1 To C2
                    Sayfa.Tasi(s.GetRow(r + n)?.GetCell(c), r, c, 0, 0)
                Next
            Next
        End If
    End Sub

    Private Sub SutunlariKaydir(n As Integer, son As Integer)
        Dim s = Sayfa.Sayfa, v = Sayfa.Kitap.Kitap.SpreadsheetVersion
        Dim kaydirici = FormulaShifter.CreateForColumnShift(Sayfa.Sira, s.SheetName, C2 + 1, v.LastColumnIndex, -n, v)
        For Each satir As IRow In s
            For Each h In satir.Cells
                If h.CellType = CellType.Formula Then h.SetCellFormula(Sayfa.Kaydir(h.CellFormula, 0, 0, kaydirici))
            Next
        Next
        For i = s.NumMergedRegions - 1 To 0 Step -1
            Dim m = s.GetMergedRegion(i)
            If m.LastColumn >= C1 Then
                s.RemoveMergedRegion(i)
                Dim ilk = If(m.FirstColumn > C2, m.FirstColumn - n, Math.Min(m.FirstColumn, C1))
                Dim sonuncu = If(m.LastColumn > C2, m.LastColumn - n, C1 - 1)
                If sonuncu > ilk Or (sonuncu = ilk And m.LastRow > m.FirstRow) Then s.AddMergedRegionUnsafe(New CellRangeAddress(m.FirstRow, m.LastRow, ilk, sonuncu))
            End If
        Next
        For c = C1 To son
            s.SetColumnWidth(c, s.GetColumnWidth(c + n))
            s.SetColumnHidden(c, s.IsColumnHidden(c + n))
        Next
    End Sub

    ' A width of 0 hides the columns.
    Public Property ColumnWidth As Double
        Get
            Return Sayfa.Sayfa.GetColumnWidth(C1) / 256
        End Get
        Set(deger As Double)
            For c = C1 To C2
                ' Setting a nonzero width does not unhide a column hidden here, while Excel shows
                ' it again.
                If deger = 0 Then Sayfa.Sayfa.SetColumnHidden(c, True) Else Sayfa.Sayfa.SetColumnWidth(c, deger * 256)
            Next
        End Set
    End Property

    Public WriteOnly Property WrapText As Boolean
        Set(deger As Boolean)
            Bicimle("w" & deger, Sub(s) s.WrapText = deger)
        End Set
    End Property

    Public WriteOnly Property Orientation As Integer
        Set(deger As Integer)
            ' The value is set as degrees, and Excel's named constants such as xlUpward (-4171)
            ' are not translated.
            Bicimle("o" & deger, Sub(s) s.Rotation = deger)
        End Set
    End Property

    ' Alignments in Excel's numbering: 1 general, 2 left, 3 centre, 4 right; 1 top, 2 centre,
    ' 3 bottom.
    Public WriteOnly Property HorizontalAlignment As Integer
        Set(deger As Integer)
            ' Excel's own constants (xlLeft -4131, xlCenter -4108, xlRight -4152) are not
            ' translated; the value less one is taken as NPOI's alignment number.
            Bicimle("h" & deger, Sub(s) s.Alignment = deger - 1)
        End Set
    End Property

    Public WriteOnly Property VerticalAlignment As Integer
        Set(deger As Integer)
            Bicimle("v" & deger, Sub(s) s.VerticalAlignment = deger - 1)
        End Set
    End Property

    Public ReadOnly Property Font As ExcelBicim
        Get
            Return New ExcelBicim With {.Aralik = Me, .Tur = "Font"}
        End Get
    End Property

    Public ReadOnly Property Interior As ExcelBicim
        Get
            Return New ExcelBicim With {.Aralik = Me, .Tur = "Interior"}
        End Get
    End Property

    Public ReadOnly Property Borders As ExcelBicim
        Get
            Return New ExcelBicim With {.Aralik = Me, .Tur = "Borders"}
        End Get
    End Property

    Private Iterator Function Hucreler() As IEnumerable(Of ICell)
        For r = R1 To R2
            For c = C1 To C2
                Yield Sayfa.Hucre(r, c)
            Next
        Next
    End Function

    ' Gives each cell a style changed by degis, made once per original style and change.
    Friend Sub Bicimle(anahtar As String, degis As Action(Of ICellStyle))
        Dim b = Sayfa.Kitap.Bicimler
        For Each h In Hucreler()
            Dim s As ICellStyle = Nothing
            If Not b.TryGetValue(h.CellStyle.Index & anahtar, s) Then
                s = Sayfa.Kitap.Kitap.CreateCellStyle()
                s.CloneStyleFrom(h.CellStyle)
                degis(s)
                b(h.CellStyle.Index & anahtar) = s
            End If
            h.CellStyle = s
        Next
    End Sub

    Friend Sub Yazitipi(anahtar As String, degis As Action(Of IFont))
        Dim wb = Sayfa.Kitap.Kitap
        Bicimle(anahtar, Sub(s)
                             ' The new font keeps only the name, height and boldness, so italics,
                             ' underline and font colour are lost, while Excel changes just the
                             ' one attribute.
                             Dim eski = s.GetFont(wb), f = wb.CreateFont()
                             f.FontName = eski.FontName
                             f.FontHeight = eski.FontHeight
                             f.IsBold = eski.IsBold
                             degis(f)
                             s.SetFont(f)
                         End Sub)
    End Sub
End Class

' Font, Interior and Borders of a range. Fill colours are applied to .xlsx/.xlsm workbooks only;
' borders are drawn thin in the default colour.
Public Class ExcelBicim
    Friend Aralik As ExcelAralik
    Friend Tur As String

    Public WriteOnly Property Size As Double
        Set(deger As Double)
            Aralik.Yazitipi("s" & deger, Sub(f) f.FontHeightInPoints = deger)
        End Set
    End Property

    Public WriteOnly Property Bold As Boolean
        Set(deger As Boolean)
            Aralik.Yazitipi("b" & deger, Sub(f) f.IsBold = deger)
        End Set
    End Property

    ' A Color, or a number as Excel gives colours (red + 256 * green + 65536 * blue).
    Public WriteOnly Property Color As Object
        Set(deger As Object)
            Dim r As System.Drawing.Color = If(TypeOf deger Is System.Drawing.Color, deger, ColorTranslator.FromOle(CInt(deger)))
            ' A Font colour changes nothing, while Excel sets the text colour.
            If Tur = "Borders" Then
                Aralik.Bicimle("k", Sub(s)
                                        s.BorderTop = BorderStyle.Thin
                                        s.BorderBottom = BorderStyle.Thin
                                        s.BorderLeft = BorderStyle.Thin
                                        s.BorderRight = BorderStyle.Thin
                                    End Sub)
            ElseIf Tur = "Interior" AndAlso TypeOf Aralik.Sayfa.Kitap.Kitap Is XSSFWorkbook Then
                Aralik.Bicimle("i" & r.ToArgb(), Sub(s)
                                                     s.FillPattern = FillPattern.SolidForeground
                                                     CType(s, XSSFCellStyle).SetFillForegroundColor(New XSSFColor(New Byte() {r.R, r.G, r.B}))
                                                 End Sub)
            End If
        End Set
    End Property
End Class
