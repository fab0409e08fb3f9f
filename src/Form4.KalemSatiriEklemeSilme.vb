' Deletes and inserts item rows in a per-teacher listing while keeping every stored row position
' consistent. DataGridView5 (labels) and DataGridView6 (data) are kept aligned row for row, and
' DataGridView7 holds each teacher's first and last row index. Each teacher's header row in
' DataGridView6, along with aksamdgv and egzersizdgv, stores row numbers for particular item
' codes. Both operations first find the teacher range that contains SagTiklananSatirno, shift
' every stored position by one, and only then remove or insert the row in both grids. The menu
' handlers pass an item code and label to Satir_Ekle, and ExcelBekle is shown while the work runs.
Imports System.Data.OleDb
Imports System.Data.SqlClient


Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the right-clicked row. Positions are adjusted before the row is removed, so while
    ''' the loops run, indices still refer to the old layout. Example: with teacher ranges [0..4]
    ''' and [5..9], deleting row 3 makes them [0..3] and [4..8]. Pointers held by the first teacher
    ''' are decremented only when they lie above row 3. Every pointer held by the second teacher
    ''' drops by one.
    ''' </summary>
    Private Sub SATIRISILToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SATIRISILToolStripMenuItem.Click

        Dim i As Integer
        Dim baslama_satiri As Integer = 0
        Dim bitis_satiri As Integer = 0
        Dim Kacinci_Ogretmen As Integer
        Dim Adi As String, kalemkodu As String
        Dim Ogretmen_adi As String = ""
        Dim kalemkodu1 As Integer = 0
        Dim ogretmenin_adi As String
        Dim alakadavarmi As String = ""
        Dim Nobet_Yazisi As Boolean = False
        Dim Baslayacak_Satir As Integer



        Dim satirsayisi As Integer

        Dim ara As String
        Dim ara2 As String


        ara = ""

        ' The grid's placeholder new row has no data and no range entry, so nothing is shifted.
        ' The wait panel is simply hidden.
        If DataGridView5.Rows(SagTiklananSatirno).IsNewRow = True Then
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' The first three characters of the label are the item code (for example "119-Nobet
        ' Gorevi" gives "119"). The label must therefore be at least three characters long.
        ara2 = CStr(DataGridView5.Rows(SagTiklananSatirno).Cells(2).Value)
        ogretmenin_adi = ara2.Substring(0, 3)

        ' These fixed base rows of a teacher are refused before any position is touched, so no
        ' grid changes and the wait panel was never shown.
        If ara2 = "Ders Programi" Or ara2 = "Maas Karsiligi" Or ara2 = "101-Gündüz" Or ara2 = "Planlama" Or ara2 = "Rehberlik ve Kulüp" Then
            Dim sakagicerigi As String = "          " & "Ogretmenin (" & ara2 & ") Satiri Silinemez."
            MsgBox(sakagicerigi, , "UYARI")
            Exit Sub
        End If


        ' Refresh repaints the panel immediately, because the loops below run on the UI thread
        ' without yielding.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Finds the DataGridView7 range (start in cell 0, end in cell 1, inclusive) that contains
        ' the clicked row. If several ranges match, the last one wins. If none match, the start
        ' stays 0 and Kacinci_Ogretmen keeps its default of 0.
        For i = 0 To DataGridView7.Rows.Count - 1
            If DataGridView7.Rows(i).Cells(0).Value <= SagTiklananSatirno And DataGridView7.Rows(i).Cells(1).Value >= SagTiklananSatirno Then
                baslama_satiri = DataGridView7.Rows(i).Cells(0).Value
                bitis_satiri = DataGridView7.Rows(i).Cells(1).Value
                Kacinci_Ogretmen = i
            End If
        Next i



        ' Row baslama_satiri of DataGridView6 is the teacher's header. Rows after it whose cell 0
        ' is neither "E" nor "H" are the headers of other teachers, and their positions are
        ' shifted.
        For i = 0 To DataGridView6.Rows.Count - 1
            If i = baslama_satiri Then
                Ogretmen_adi = DataGridView6.Rows(i).Cells(0).Value ' Ogretmenin NUMARASI STRING OLARAK BULUNUYOR

                ' When the header's column 6 is "E", a 110 row is refused. The refusal comes after
                ' the wait panel was shown, so the panel is hidden here first.
                If ogretmenin_adi = "110" And DataGridView6.Rows(i).Cells(6).Value = "E" Then
                    ExcelBekle.Visible = False
                    Dim sakagicerigi As String = "          Yuksek Lisans Ogretmenlerinin 110 Kalemleri Silinemez."
                    MsgBox(sakagicerigi, , "UYARI")

                    Exit Sub
                End If

                ' Cell 9 of the header changes together with the range end in DataGridView7. For
                ' the owning teacher it drops by one, while cell 8 stays unchanged.
                kalemkodu1 = DataGridView6.Rows(i).Cells(9).Value

                kalemkodu1 = kalemkodu1 - 1
                DataGridView6.Rows(i).Cells(9).Value = kalemkodu1

                ' Cells 10, 11, 12 and 13 hold the row of this teacher's 119, 116, 117 and 110
                ' item respectively, or a non-numeric marker. Deleting that item resets its cell
                ' to the marker, so the IsNumeric test below skips it. The remaining pointers move
                ' up only when they lie below the deleted row.
                If ogretmenin_adi = "119" Then
                    DataGridView6.Rows(i).Cells(10).Value = "H"
                End If

                If IsNumeric(DataGridView6.Rows(i).Cells(10).Value) = True Then
                    If SagTiklananSatirno < DataGridView6.Rows(i).Cells(10).Value Then
                        kalemkodu1 = DataGridView6.Rows(i).Cells(10).Value
                        kalemkodu1 = kalemkodu1 - 1
                        DataGridView6.Rows(i).Cells(10).Value = kalemkodu1
                    End If

                End If

                If ogretmenin_adi = "116" Then
                    DataGridView6.Rows(i).Cells(11).Value = "H"
                End If


                If IsNumeric(DataGridView6.Rows(i).Cells(11).Value) = True Then
                    If SagTiklananSatirno < DataGridView6.Rows(i).Cells(11).Value Then

                        kalemkodu1 = DataGridView6.Rows(i).Cells(11).Value
                        kalemkodu1 = kalemkodu1 - 1
                        DataGridView6.Rows(i).Cells(11).Value = kalemkodu1
                    End If
                End If

                If ogretmenin_adi = "117" Then
                    DataGridView6.Rows(i).Cells(12).Value = "H"
                End If


                If IsNumeric(DataGridView6.Rows(i).Cells(12).Value) = True Then
                    If SagTiklananSatirno < DataGridView6.Rows(i).Cells(12).Value Then

                        kalemkodu1 = DataGridView6.Rows(i).Cells(12).Value
                        kalemkodu1 = kalemkodu1 - 1
                        DataGridView6.Rows(i).Cells(12).Value = kalemkodu1
                    End If
                End If


                ' For 110 the marker is an empty string rather than "H". Either way IsNumeric is
                ' false afterwards.
                If ogretmenin_adi = "110" Then
                    DataGridView6.Rows(i).Cells(13).Value = ""
                End If


                If IsNumeric(DataGridView6.Rows(i).Cells(13).Value) = True Then
                    If SagTiklananSatirno < DataGridView6.Rows(i).Cells(13).Value Then

                        kalemkodu1 = DataGridView6.Rows(i).Cells(13).Value
                        kalemkodu1 = kalemkodu1 - 1
                        DataGridView6.Rows(i).Cells(13).Value = kalemkodu1
                    End If
                End If


                ' aksamdgv rows are (teacher number, row). Deleting a 102 row drops this teacher's
                ' entries. The loop walks backwards so that RemoveAt does not shift rows that have
                ' not been checked yet.
                If ogretmenin_adi = "102" Then
                    If aksamdgv.Rows.Count > 0 Then
                        For Kacinci = aksamdgv.Rows.Count - 1 To 0 Step -1
                            If Ogretmen_adi = aksamdgv.Rows(Kacinci).Cells(0).Value Then
                                aksamdgv.Rows.RemoveAt(Kacinci)
                            End If
                        Next
                    End If
                End If

                ' After any removal, this teacher's remaining aksamdgv entries that point below
                ' the deleted row move up by one. Entries above it keep their row.
                If aksamdgv.Rows.Count > 0 Then
                    For Kacinci = 0 To aksamdgv.Rows.Count - 1
                        If aksamdgv.Rows(Kacinci).Cells(0).Value = Ogretmen_adi Then
                            kalemkodu1 = aksamdgv.Rows(Kacinci).Cells(1).Value
                            If SagTiklananSatirno < kalemkodu1 Then
                                kalemkodu1 = kalemkodu1 - 1
                                aksamdgv.Rows(Kacinci).Cells(1).Value = kalemkodu1
                            End If
                        End If
                    Next
                End If

                ' egzersizdgv is handled exactly like aksamdgv, but for item code 108.
                If ogretmenin_adi = "108" Then
                    If egzersizdgv.Rows.Count > 0 Then
                        For Kacinci = egzersizdgv.Rows.Count - 1 To 0 Step -1
                            If Ogretmen_adi = egzersizdgv.Rows(Kacinci).Cells(0).Value Then
                                egzersizdgv.Rows.RemoveAt(Kacinci)
                            End If
                        Next
                    End If
                End If

                If egzersizdgv.Rows.Count > 0 Then
                    For Kacinci = 0 To egzersizdgv.Rows.Count - 1
                        If egzersizdgv.Rows(Kacinci).Cells(0).Value = Ogretmen_adi Then
                            kalemkodu1 = egzersizdgv.Rows(Kacinci).Cells(1).Value
                            If SagTiklananSatirno < kalemkodu1 Then
                                kalemkodu1 = kalemkodu1 - 1
                                egzersizdgv.Rows(Kacinci).Cells(1).Value = kalemkodu1
                            End If
                        End If
                    Next
                End If
            End If


            ' Each later teacher header shifts all its stored positions by one. Item rows carry
            ' "E" or "H" in cell 0 (see Satir_Ekle), which is how they are told apart from
            ' headers.
            If i > baslama_satiri And DataGridView6.Rows(i).Cells(0).Value <> "E" And DataGridView6.Rows(i).Cells(0).Value <> "H" Then

                alakadavarmi = DataGridView6.Rows(i).Cells(0).Value

                ' Cells 8 and 9 are both shifted for later teachers, mirroring the start and end
                ' change applied in DataGridView7 below.
                kalemkodu1 = DataGridView6.Rows(i).Cells(8).Value
                kalemkodu1 = kalemkodu1 - 1
                DataGridView6.Rows(i).Cells(8).Value = kalemkodu1


                kalemkodu1 = DataGridView6.Rows(i).Cells(9).Value
                kalemkodu1 = kalemkodu1 - 1
                DataGridView6.Rows(i).Cells(9).Value = kalemkodu1


                If IsNumeric(DataGridView6.Rows(i).Cells(10).Value) = True Then
                    kalemkodu1 = DataGridView6.Rows(i).Cells(10).Value
                    kalemkodu1 = kalemkodu1 - 1
                    DataGridView6.Rows(i).Cells(10).Value = kalemkodu1
                End If

                If IsNumeric(DataGridView6.Rows(i).Cells(11).Value) = True Then
                    kalemkodu1 = DataGridView6.Rows(i).Cells(11).Value
                    kalemkodu1 = kalemkodu1 - 1
                    DataGridView6.Rows(i).Cells(11).Value = kalemkodu1
                End If

                If IsNumeric(DataGridView6.Rows(i).Cells(12).Value) = True Then
                    kalemkodu1 = DataGridView6.Rows(i).Cells(12).Value
                    kalemkodu1 = kalemkodu1 - 1
                    DataGridView6.Rows(i).Cells(12).Value = kalemkodu1
                End If

                If IsNumeric(DataGridView6.Rows(i).Cells(13).Value) = True Then
                    kalemkodu1 = DataGridView6.Rows(i).Cells(13).Value
                    kalemkodu1 = kalemkodu1 - 1
                    DataGridView6.Rows(i).Cells(13).Value = kalemkodu1
                End If

                ' aksamdgv and egzersizdgv entries are matched by the later teacher's number in
                ' header cell 0. Every matching entry moves up one, with no position test, because
                ' the whole teacher lies below the deleted row.
                If aksamdgv.Rows.Count > 0 Then
                    For ii = 0 To aksamdgv.Rows.Count - 1
                        If alakadavarmi = aksamdgv.Rows(ii).Cells(0).Value Then
                            kalemkodu1 = aksamdgv.Rows(ii).Cells(1).Value
                            kalemkodu1 = kalemkodu1 - 1
                            aksamdgv.Rows(ii).Cells(1).Value = kalemkodu1
                        End If
                    Next
                End If

                If egzersizdgv.Rows.Count > 0 Then
                    For ii = 0 To egzersizdgv.Rows.Count - 1
                        If alakadavarmi = egzersizdgv.Rows(ii).Cells(0).Value Then
                            kalemkodu1 = egzersizdgv.Rows(ii).Cells(1).Value
                            kalemkodu1 = kalemkodu1 - 1
                            egzersizdgv.Rows(ii).Cells(1).Value = kalemkodu1
                        End If
                    Next
                End If
            End If

        Next i


        ' The owning teacher loses one row at its end. Every later teacher's start and end both
        ' move up by one.
        For i = 0 To DataGridView7.Rows.Count - 1
            If i = Kacinci_Ogretmen Then
                kalemkodu1 = DataGridView7.Rows(i).Cells(1).Value
                kalemkodu1 = kalemkodu1 - 1
                DataGridView7.Rows(i).Cells(1).Value = kalemkodu1
            End If

            If i > Kacinci_Ogretmen Then
                kalemkodu1 = DataGridView7.Rows(i).Cells(0).Value
                kalemkodu1 = kalemkodu1 - 1
                DataGridView7.Rows(i).Cells(0).Value = kalemkodu1
                kalemkodu1 = DataGridView7.Rows(i).Cells(1).Value
                kalemkodu1 = kalemkodu1 - 1
                DataGridView7.Rows(i).Cells(1).Value = kalemkodu1
            End If
        Next i


        ' Both grids lose the same index, which keeps them aligned. This happens last, because the
        ' loops above index DataGridView6 in the pre-delete layout.
        DataGridView5.Rows.RemoveAt(SagTiklananSatirno)

        DataGridView6.Rows.RemoveAt(SagTiklananSatirno)

        ExcelBekle.Visible = False

    End Sub


    ''' <summary>
    ''' Appends an item row with the given code and label directly after the clicked teacher's last
    ''' row, at index bitis_satiri + 1. Because the new row follows all of the teacher's own rows,
    ''' none of that teacher's existing pointers move. Only the range end and positions of later
    ''' teachers grow by one. Both the duplicate path and the success path return 1.
    ''' </summary>
    Function Satir_Ekle(ByVal Kalem_Kodu As String, ByVal Kalemin_Adi As String)

        Dim i As Integer
        Dim baslama_satiri As Integer
        Dim bitis_satiri As Integer
        Dim Kacinci_Ogretmen As Integer
        Dim Adi As String, kalemkodu As String
        Dim Ogretmen_adi As String
        Dim kalemkodu1 As Integer
        Dim ogretmenin_adi As String
        Dim alakadavarmi As String

        Dim satirsayisi As Integer

        Dim Ara_Dizi As Object()


        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Uses the same range lookup as the delete handler. If no range contains the clicked row,
        ' the start and end default to 0.
        For i = 0 To DataGridView7.Rows.Count - 1
            If DataGridView7.Rows(i).Cells(0).Value <= SagTiklananSatirno And DataGridView7.Rows(i).Cells(1).Value >= SagTiklananSatirno Then
                baslama_satiri = DataGridView7.Rows(i).Cells(0).Value
                bitis_satiri = DataGridView7.Rows(i).Cells(1).Value
                Kacinci_Ogretmen = i
            End If
        Next i

        ' A teacher may hold each item code once. Any row in the range whose label starts with the
        ' same three characters cancels the insert before anything is changed.
        For i = baslama_satiri To bitis_satiri
            If DataGridView5.Rows(i).Cells(2).Value.Substring(0, 3) = Kalem_Kodu Then
                ExcelBekle.Visible = False
                Dim sakagicerigi As String = "          " & "(" & Kalem_Kodu & ") Kodlu Kalem Satiri, Ogretmeninizde Zaten Bulunmaktadir."
                MsgBox(sakagicerigi, , "UYARI")
                Return 1
            End If
        Next i


        ' Shifts positions upward, mirroring the delete handler. The owning header gets a new end
        ' in cell 9, and later headers shift cells 8 through 13.
        For i = 0 To DataGridView6.Rows.Count - 1
            If i = baslama_satiri Then
                Ogretmen_adi = DataGridView6.Rows(i).Cells(0).Value ' Ogretmenin NUMARASI STRING OLARAK BULUNUYOR

                kalemkodu1 = DataGridView6.Rows(i).Cells(9).Value
                kalemkodu1 = kalemkodu1 + 1
                DataGridView6.Rows(i).Cells(9).Value = kalemkodu1

                ' For codes that have a pointer column (119 in cell 10, 116 in 11, 117 in 12, 110
                ' in 13), the column receives the new row's index. Example: with range [0..4], the
                ' new 119 row lands at 5, so cell 10 becomes 5.
                If Kalem_Kodu = "119" Then
                    kalemkodu1 = bitis_satiri + 1
                    DataGridView6.Rows(i).Cells(10).Value = kalemkodu1
                End If

                If Kalem_Kodu = "116" Then
                    kalemkodu1 = bitis_satiri + 1
                    DataGridView6.Rows(i).Cells(11).Value = kalemkodu1
                End If

                If Kalem_Kodu = "117" Then
                    kalemkodu1 = bitis_satiri + 1
                    DataGridView6.Rows(i).Cells(12).Value = kalemkodu1
                End If

                If Kalem_Kodu = "110" Then
                    kalemkodu1 = bitis_satiri + 1
                    DataGridView6.Rows(i).Cells(13).Value = kalemkodu1
                End If

                ' Codes 102 and 108 are tracked in separate tables. A (teacher number, new row)
                ' entry is added there, which is what the delete handler later removes.
                If Kalem_Kodu = "102" Then
                    kalemkodu1 = bitis_satiri + 1
                    aksamdgv.Rows.Add(Ogretmen_adi, kalemkodu1)
                End If


                'egzersizdgv den ekleme kodu
                If Kalem_Kodu = "108" Then
                    kalemkodu1 = bitis_satiri + 1
                    egzersizdgv.Rows.Add(Ogretmen_adi, kalemkodu1)
                End If

            End If

            ' Later teachers receive every +1 shift: header cells 8 and 9, numeric pointers 10–13,
            ' and their aksamdgv and egzersizdgv entries.
            If i > baslama_satiri And DataGridView6.Rows(i).Cells(0).Value <> "E" And DataGridView6.Rows(i).Cells(0).Value <> "H" Then

                alakadavarmi = DataGridView6.Rows(i).Cells(0).Value

                kalemkodu1 = DataGridView6.Rows(i).Cells(8).Value
                kalemkodu1 = kalemkodu1 + 1
                DataGridView6.Rows(i).Cells(8).Value = kalemkodu1


                kalemkodu1 = DataGridView6.Rows(i).Cells(9).Value
                kalemkodu1 = kalemkodu1 + 1
                DataGridView6.Rows(i).Cells(9).Value = kalemkodu1

                If IsNumeric(DataGridView6.Rows(i).Cells(10).Value) = True Then
                    kalemkodu1 = DataGridView6.Rows(i).Cells(10).Value
                    kalemkodu1 = kalemkodu1 + 1
                    DataGridView6.Rows(i).Cells(10).Value = kalemkodu1
                End If

                If IsNumeric(DataGridView6.Rows(i).Cells(11).Value) = True Then
                    kalemkodu1 = DataGridView6.Rows(i).Cells(11).Value
                    kalemkodu1 = kalemkodu1 + 1
                    DataGridView6.Rows(i).Cells(11).Value = kalemkodu1
                End If

                If IsNumeric(DataGridView6.Rows(i).Cells(12).Value) = True Then
                    kalemkodu1 = DataGridView6.Rows(i).Cells(12).Value
                    kalemkodu1 = kalemkodu1 + 1
                    DataGridView6.Rows(i).Cells(12).Value = kalemkodu1
                End If

                If IsNumeric(DataGridView6.Rows(i).Cells(13).Value) = True Then
                    kalemkodu1 = DataGridView6.Rows(i).Cells(13).Value
                    kalemkodu1 = kalemkodu1 + 1
                    DataGridView6.Rows(i).Cells(13).Value = kalemkodu1
                End If

                If aksamdgv.Rows.Count > 0 Then
                    For ii = 0 To aksamdgv.Rows.Count - 1
                        If alakadavarmi = aksamdgv.Rows(ii).Cells(0).Value Then
                            kalemkodu1 = aksamdgv.Rows(ii).Cells(1).Value
                            kalemkodu1 = kalemkodu1 + 1
                            aksamdgv.Rows(ii).Cells(1).Value = kalemkodu1
                        End If
                    Next
                End If

                If egzersizdgv.Rows.Count > 0 Then
                    For ii = 0 To egzersizdgv.Rows.Count - 1
                        If alakadavarmi = egzersizdgv.Rows(ii).Cells(0).Value Then
                            kalemkodu1 = egzersizdgv.Rows(ii).Cells(1).Value
                            kalemkodu1 = kalemkodu1 + 1
                            egzersizdgv.Rows(ii).Cells(1).Value = kalemkodu1
                        End If
                    Next
                End If
            End If
        Next i


        ' The owning teacher's end grows by one, and every later range moves down by one. Example:
        ' [0..4] and [5..9] become [0..5] and [6..10].
        For i = 0 To DataGridView7.Rows.Count - 1
            If i = Kacinci_Ogretmen Then
                kalemkodu1 = DataGridView7.Rows(i).Cells(1).Value
                kalemkodu1 = kalemkodu1 + 1
                DataGridView7.Rows(i).Cells(1).Value = kalemkodu1
            End If

            If i > Kacinci_Ogretmen Then
                kalemkodu1 = DataGridView7.Rows(i).Cells(0).Value
                kalemkodu1 = kalemkodu1 + 1
                DataGridView7.Rows(i).Cells(0).Value = kalemkodu1
                kalemkodu1 = DataGridView7.Rows(i).Cells(1).Value
                kalemkodu1 = kalemkodu1 + 1
                DataGridView7.Rows(i).Cells(1).Value = kalemkodu1
            End If
        Next i

        ' Otomatik_Hesaplama is held False while the two rows are inserted and is set True again
        ' once both grids hold the new row.
        Otomatik_Hesaplama = False
        kalemkodu1 = bitis_satiri + 1

        ' The label goes into column 2, where the duplicate check and the delete handler read the
        ' item code.
        DataGridView5.Rows.Insert(kalemkodu1, "", "", Kalemin_Adi)
        ' The new row takes the colouring of the row above it, which is the teacher's previous
        ' last row, at both the row and the cell level.
        DataGridView5.Rows(kalemkodu1).DefaultCellStyle.BackColor = DataGridView5.Rows(kalemkodu1 - 1).DefaultCellStyle.BackColor

        For i = 0 To DataGridView5.Columns.Count - 1
            DataGridView5.Rows(kalemkodu1).Cells(i).Style.BackColor = DataGridView5.Rows(kalemkodu1 - 1).Cells(i).Style.BackColor
        Next i

        ' The last column of the new row is given the value of Gorunmez.
        DataGridView5.Rows(kalemkodu1).Cells(DataGridView5.Columns.Count - 1).Value = Gorunmez

        ' The DataGridView6 row gets "E" or "H" in cell 0, depending on whether the table adapter
        ' reports any entries for this code. That same marker is what the shift loops use to skip
        ' item rows.
        If Planlama_KalemleriTableAdapter.Bu_Kalemden_Kac_Var(Kalem_Kodu) > 0 Then
            DataGridView6.Rows.Insert(kalemkodu1, "E")
        Else
            DataGridView6.Rows.Insert(kalemkodu1, "H")
        End If

        Otomatik_Hesaplama = True
        ExcelBekle.Visible = False
        Return 1
    End Function

    ''' <summary>
    ''' Each menu handler passes the code together with a label starting with that code and a
    ''' hyphen, so the three-character checks in Satir_Ekle and the delete handler see the same
    ''' code. The return value is ignored.
    ''' </summary>
    Private Sub GeceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeceToolStripMenuItem.Click
        Satir_Ekle("102", "102-Gece")
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Satir_Ekle("103", "103-%25 Fazla Gunduz")
    End Sub

    Private Sub FazlaGeceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FazlaGeceToolStripMenuItem.Click
        Satir_Ekle("104", "104-%25 Fazla Gece")
    End Sub
    Private Sub BelletmenlikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BelletmenlikToolStripMenuItem.Click
        Satir_Ekle("106", "106-Belletmenlik")
    End Sub


    Private Sub SinavGoreviToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SinavGoreviToolStripMenuItem.Click
        Satir_Ekle("107", "107-Sinav Gorevi")
    End Sub


    Private Sub EgzersizToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EgzersizToolStripMenuItem.Click
        Satir_Ekle("108", "108-Egzersiz")
    End Sub

    Private Sub HizmetciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HizmetciToolStripMenuItem.Click
        Satir_Ekle("109", "109-Hizmet Ici")
    End Sub

    Private Sub EkDersYerGecenGorevGunduzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EkDersYerGecenGorevGunduzToolStripMenuItem.Click
        Satir_Ekle("110", "110-Ekders Yer. Gec. Gorev - Gunduz")
    End Sub


    Private Sub EkDersYerGecenGorevGeceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EkDersYerGecenGorevGeceToolStripMenuItem.Click
        Satir_Ekle("111", "111-Ekders Yer. Gec. Gorev - Gece")
    End Sub

    Private Sub EkDersYerGecenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EkDersYerGecenToolStripMenuItem.Click
        Satir_Ekle("112", "112-Ekders Yer. Gec. Gorev - %25 Gunduz")
    End Sub

    Private Sub EkDersYerGecenGorev25GeceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EkDersYerGecenGorev25GeceToolStripMenuItem.Click
        Satir_Ekle("113", "113-Ekders Yer. Gec. Gorev - %25 Gece")
    End Sub

    Private Sub AtisEgitimiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtisEgitimiToolStripMenuItem.Click
        Satir_Ekle("114", "114-Atis Egitimi")
    End Sub

    Private Sub CezaevleriToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CezaevleriToolStripMenuItem.Click
        Satir_Ekle("115", "115-Cezaevleri Egitim Merkezi - 160 Saat")
    End Sub


    Private Sub TakviyeKursuGunduzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TakviyeKursuGunduzToolStripMenuItem.Click
        Satir_Ekle("116", "116-Takviye Kursu - Gunduz")
    End Sub

    Private Sub TakviyeKursuHaftasonuGeceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TakviyeKursuHaftasonuGeceToolStripMenuItem.Click
        Satir_Ekle("117", "117-Takviye Kursu - Haftasonu/Gece")
    End Sub


    Private Sub Belleticilik25FazlaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Belleticilik25FazlaToolStripMenuItem.Click
        Satir_Ekle("118", "118-Belleticilik - %25 Fazla")
    End Sub

    Private Sub NobetGoreviToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NobetGoreviToolStripMenuItem.Click
        Satir_Ekle("119", "119-Nobet Gorevi")
    End Sub
End Class
