' Spreads one record's weekly day values across a multi-week grid and adds up what was placed. For
' each seven-day window it queries the record's detail rows and reads seven day values. It writes
' the first five values into one row of DataGridView5 and the last two into another row. Cells
' coloured Renk_Sabit keep their contents, and days marked B, S or A in DataGridView1 are skipped.
' The two totals are then passed to Toplam_Duzelt.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Public Function DYK_Dagit(ByVal Baslangic As Integer)

        Dim Tarih1, Tarih2 As Date
        Dim Toplam_Sabahci, Toplam_Ogleci As Integer
        ' Holds one week's seven day values at indices 0 to 6, in the same order as that week's
        ' columns.
        Dim Deger_Bosalt(0 To 7) As Integer
        Dim Icerik As String

        Dim Satir As Integer
        Dim Sutun As Integer
        Dim i As Integer

        Dim DSatir As Integer

        Toplam_Sabahci = 0
        Toplam_Ogleci = 0

        'DataGridView iş listesine demet günleri dağıtılıyor ********************************
        Tarih1 = DateTimePicker1.Text
        ' The window starts CikarilanGunSayisi days before the picked date and runs six days
        ' later, so it covers seven days including both ends.
        Tarih1 = Tarih1.AddDays(CikarilanGunSayisi * (-1))
        Tarih2 = Tarih1.AddDays(6)

        Icerik = Trim(DataGridView6.Rows(Baslangic).Cells(0).Value)
        ' Each pass covers one week in columns i to i+6. For example, with Gun_Sayisi = 38, i
        ' takes the values 3, 10, 17, 24 and 31, so the last week ends at column 37.
        For i = 3 To Gun_Sayisi - 4 Step 7

            ' Lets the form repaint between the repeated database queries.
            Application.DoEvents()

            Me.Dyk_programlari_detayTableAdapter.Tarihlerarasi_Ogretmen_Programi(Me.VerilerDataSet.dyk_programlari_detay, Tarih1, Tarih2, Icerik)

            'DataGridView1 de görülen günlere ait demetler alınır *************************
            If Dyk_programlari_detayDataGridView.Rows.Count > 0 Then
                ' Only the first row returned is used, and its cells 2 to 8 hold the seven day
                ' values.
                Deger_Bosalt(0) = Dyk_programlari_detayDataGridView.Rows(0).Cells(2).Value
                Deger_Bosalt(1) = Dyk_programlari_detayDataGridView.Rows(0).Cells(3).Value
                Deger_Bosalt(2) = Dyk_programlari_detayDataGridView.Rows(0).Cells(4).Value
                Deger_Bosalt(3) = Dyk_programlari_detayDataGridView.Rows(0).Cells(5).Value
                Deger_Bosalt(4) = Dyk_programlari_detayDataGridView.Rows(0).Cells(6).Value
                Deger_Bosalt(5) = Dyk_programlari_detayDataGridView.Rows(0).Cells(7).Value
                Deger_Bosalt(6) = Dyk_programlari_detayDataGridView.Rows(0).Cells(8).Value
            Else
                ' When there is no record for this week, the zeros make every editable day blank.
                Deger_Bosalt(0) = 0
                Deger_Bosalt(1) = 0
                Deger_Bosalt(2) = 0
                Deger_Bosalt(3) = 0
                Deger_Bosalt(4) = 0
                Deger_Bosalt(5) = 0
                Deger_Bosalt(6) = 0

            End If
            'DataGridView1 de görülen günlere ait demetler alınır *************************

            If IsNumeric(DataGridView6.Rows(Baslangic).Cells(11).Value) = True Then
                ' Cell 11 of the record holds the DataGridView5 row that receives the first five
                ' days.
                Satir = DataGridView6.Rows(Baslangic).Cells(11).Value
                DSatir = 0

                For Sutun = i To i + 4
                    ' A cell coloured Renk_Sabit is never overwritten, but its numeric value still
                    ' counts toward the total.
                    If DataGridView5.Rows(Satir).Cells(Sutun).Style.BackColor <> Renk_Sabit Then
                        ' This checks row Baslangic of DataGridView5, not row Satir. A non-numeric
                        ' cell there blanks the target cell.
                        If IsNumeric(DataGridView5.Rows(Baslangic).Cells(Sutun).Value) = True Then

                            'Seçilen demet sayısı kadar dağıtımdan çıkartılır
                            If (DataGridView1.Rows(1).Cells(Sutun - 3).Value <> "B" And DataGridView1.Rows(1).Cells(Sutun - 3).Value <> "S" And DataGridView1.Rows(1).Cells(Sutun - 3).Value <> "A") Then

                                ' This is reached only for days not marked B, S or A. Marked days
                                ' keep their cell unchanged and add nothing. A zero value leaves
                                ' the cell blank instead of showing 0.
                                If Deger_Bosalt(DSatir) = 0 Then
                                    DataGridView5.Rows(Satir).Cells(Sutun).Value = ""
                                Else
                                    DataGridView5.Rows(Satir).Cells(Sutun).Value = Deger_Bosalt(DSatir)
                                    Toplam_Sabahci += Deger_Bosalt(DSatir)
                                End If


                            End If
                        Else
                            DataGridView5.Rows(Satir).Cells(Sutun).Value = ""
                        End If

                    Else
                        If IsNumeric(DataGridView5.Rows(Satir).Cells(Sutun).Value) = True Then Toplam_Sabahci += DataGridView5.Rows(Satir).Cells(Sutun).Value
                    End If
                    ' DSatir advances on every branch, so it stays aligned with Sutun - i.
                    DSatir += 1
                Next

                ' The last two days do not belong in this row, so they are cleared unless they are
                ' fixed.
                For Sutun = i + 5 To i + 6
                    If DataGridView5.Rows(Satir).Cells(Sutun).Style.BackColor <> Renk_Sabit Then
                        DataGridView5.Rows(Satir).Cells(Sutun).Value = ""
                    End If
                Next


            End If

            If IsNumeric(DataGridView6.Rows(Baslangic).Cells(12).Value) = True Then
                Satir = DataGridView6.Rows(Baslangic).Cells(12).Value
                ' Starting at 5 picks the array's last two values for columns i+5 and i+6.
                DSatir = 5

                For Sutun = i + 5 To i + 6
                    If DataGridView5.Rows(Satir).Cells(Sutun).Style.BackColor <> Renk_Sabit Then
                        If IsNumeric(DataGridView5.Rows(Baslangic).Cells(Sutun).Value) = True Then

                            'Seçilen demet sayısı kadar dağıtımdan çıkartılır
                            If (DataGridView1.Rows(1).Cells(Sutun - 3).Value <> "B" And DataGridView1.Rows(1).Cells(Sutun - 3).Value <> "S" And DataGridView1.Rows(1).Cells(Sutun - 3).Value <> "A") Then

                                If Deger_Bosalt(DSatir) = 0 Then
                                    DataGridView5.Rows(Satir).Cells(Sutun).Value = ""
                                Else
                                    DataGridView5.Rows(Satir).Cells(Sutun).Value = Deger_Bosalt(DSatir)
                                    Toplam_Ogleci += Deger_Bosalt(DSatir)
                                End If

                            End If
                        Else
                            DataGridView5.Rows(Satir).Cells(Sutun).Value = ""
                        End If

                    Else
                        If IsNumeric(DataGridView5.Rows(Satir).Cells(Sutun).Value) = True Then Toplam_Ogleci += DataGridView5.Rows(Satir).Cells(Sutun).Value

                    End If
                    DSatir += 1
                Next

                ' Clears this row's first five days, leaving fixed cells unchanged.
                For Sutun = i To i + 4
                    If DataGridView5.Rows(Satir).Cells(Sutun).Style.BackColor <> Renk_Sabit Then
                        DataGridView5.Rows(Satir).Cells(Sutun).Value = ""
                    End If
                Next

            End If
            ' Both dates move by a week so the next query matches the next block of columns.
            Tarih1 = Tarih1.AddDays(7)
            Tarih2 = Tarih2.AddDays(7)
        Next

        'Toplamlar düzeltiliyor
        If IsNumeric(DataGridView6.Rows(Baslangic).Cells(11).Value) = True Then Toplam_Duzelt(DataGridView6.Rows(Baslangic).Cells(11).Value, Toplam_Sabahci)
        ' Each total is corrected only for a row that was actually filled, using the same numeric
        ' check as the loop.
        If IsNumeric(DataGridView6.Rows(Baslangic).Cells(12).Value) = True Then Toplam_Duzelt(DataGridView6.Rows(Baslangic).Cells(12).Value, Toplam_Ogleci)

        ' The function has no return type and always returns the constant 1.
        Return 1
    End Function

#Region "Designer"
#End Region
End Class
