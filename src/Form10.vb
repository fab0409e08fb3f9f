''' <summary>
''' Turns a workbook produced elsewhere into a new per-day import workbook, driven by Excel through
''' late-bound COM. The user first picks a source file and a target folder, and the conversion then
''' runs only if a licence flag on Form1 and both paths are set. The sheet "Bilgi" gives the
''' day-column range and the row blocks to read. Rows of the active sheet are collected into
''' DataGridView1, with the grids planlama and rehberlikvekulup acting as per-block buffers. The
''' grid is then written to a new workbook saved under the first free KBS name.
''' </summary>
Public Class Form10
    ''' <summary>
    ''' Hides the wait label and empties both buffer grids so a run starts with no carried-over
    ''' values.
    ''' </summary>
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        planlama.Rows.Clear()
        rehberlikvekulup.Rows.Clear()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OpenFD2.InitialDirectory = "16"
        OpenFD2.Title = "Excel Dosyanizi Seciniz"
        OpenFD2.Filter = "Dosya Formati (*.xlsx;*.xls;*.xlsm)|*.xlsx;*.xls;*.xlsm"
        Dim sonuc As DialogResult
        sonuc = OpenFD2.ShowDialog() 'Formu açalım. '
        If sonuc = DialogResult.OK Then
            ' Eðer kullanýcý Open'e týkladýysa ' 
            If OpenFD2.CheckFileExists And OpenFD2.CheckPathExists Then
                TextBox1.Text = OpenFD2.FileName
            End If
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox2.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The conversion proceeds only when the flag equals "E", then only if both paths are
        ' non-empty.
        If Form1.KBS_Durumu <> "E" Then
            MsgBox("          Puantaj Tablosunu KBS ye Otomatik Aktaracak Dosya Olusturma Islemi Sadece Lisansli Kullanicilarimiza Aciktir. Lisans Islemleri ve KBS ye Aktarim Icin Lutfen 0 850 000 00 00 Numarali Musteri Hizmetlerimizi Arayiniz.", 0, "Lisans Gerekli")
        ElseIf Len(TextBox1.Text) = 0 Then
            MsgBox("          Program Ile Olusturmus Oldugunuz (Ucret Tahakkuk Cetveli) Excel Dosyanizin Bilgisayarinizda Kayitli Oldugu Adresi Secmemissiniz. Lutfen Once Yukaridaki (Gozat) Butonuna Basarak Excel Dosyanizi Bulun.", 0, "Dosya Secilmemis")
        ElseIf Len(TextBox2.Text) = 0 Then
            MsgBox("          Olusturulacak Olan KBS Aktarim Excel Dosyanizin Kaydedilecegi Hedef Dosyayi Secmemissiniz. Lutfen Once Yukaridaki 'Hedef Belirle' Butonuna Basarak KBS Excel Dosyanizin Kaydedilecegi Dosyayi Belirleyiniz.", 0, "Hedef Secilmemis")
        Else
            Dim i, j, k, x, sayi As Integer

            Dim ogretmenismi, ders As String
            Dim lastrow, lastcolimn, siram, gun, gunsay, ilksayi, donem As Integer
            Dim deger As String
            DataGridView1.Rows.Clear()
            DataGridView1.Columns.Clear()
            Dim _newFileName As String
            ExcelBekle.Text = "Tablonuz Okunuyor." + Chr(13) + "Lutfen Bekleyiniz..."
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            ' Unqualified Usta.Cells reads later resolve against the active sheet, so every label
            ' and day value comes from the sheet activated below, while Table reads only from
            ' "Bilgi".
            Dim Usta = CreateObject(("Excel.Application"))
            Usta.Visible = False
            Dim sabit, Table, Usta3 As Object
            sabit = Usta.Workbooks.Open(Trim(TextBox1.Text))
            Table = sabit.Worksheets("Bilgi")
            Usta.Worksheets("AÇILIŞ").Activate()
            ilksayi = Table.Cells(1, 3).Value
            lastrow = Table.Cells(1, 4).Value
            ' Two leading columns (identifier, code) plus one per day, e.g. ilksayi=5 and
            ' lastrow=35 give 33 columns.
            DataGridView1.ColumnCount = lastrow - ilksayi + 3
            ' Labels sit in the column just before the first day column, e.g. column 4 when days
            ' start at 5.
            siram = Table.Cells(1, 3).Value - 1
            k = 0
            deger = ""
            Dim bulonay As Boolean = False
            ' Row 1 column 5 of "Bilgi" gives the number of blocks, and for block n, row n columns
            ' 1 and 2 hold its first and last sheet rows.
            donem = Table.Cells(1, 5).Value
            For sayi = 1 To donem
                ' Buffers are reset per block, so "Planlama." and "Rehberlik ve Kulüp." values
                ' only reach a "110" row of the same block.
                planlama.Rows.Clear()
                rehberlikvekulup.Rows.Clear()
                For i = Table.Cells(sayi, 1).Value To Table.Cells(sayi, 2).Value
                    ' Labels are classified by their first three characters; shorter or blank
                    ' labels are taken as they are.
                    ders = Usta.Cells(i, siram).Value
                    ogretmenismi = Strings.Left(ders, 3)
                    ' The column-2 value becomes cell 0 of every numeric row until the next such
                    ' row, and a blank one sets bulonay, which switches the final message.
                    If ogretmenismi = "Maa" Then
                        deger = Usta.Cells(i, 2).Value
                        If Len(deger) = 0 Then
                            bulonay = True
                        End If
                        'Gün Baþý
                    ElseIf IsNumeric(ogretmenismi) Then
                        ' k counts added rows, so it is the index of the row just added.
                        DataGridView1.Rows.Add()
                        DataGridView1.Rows(k).Cells(0).Value = deger
                        DataGridView1.Rows(k).Cells(1).Value = ogretmenismi
                        ' x keeps the latest "101" row and is the target of the additions below;
                        ' before any such row it is 0.
                        If ogretmenismi = "101" Then
                            x = k
                        End If
                        j = 2
                        'sütun baþla
                        For gun = ilksayi To lastrow
                            DataGridView1.Rows(k).Cells(j).Value = Usta.Cells(i, gun).Value
                            j = j + 1
                        Next
                        ' Adds buffer row n to day cell n+2, so the buffered rows must appear
                        ' earlier in the block than this row.
                        If ogretmenismi = "110" Then
                            If planlama.Rows.Count > 0 Then
                                For gun = 0 To planlama.Rows.Count - 1
                                    DataGridView1.Rows(k).Cells(gun + 2).Value += planlama.Rows(gun).Cells(0).Value
                                Next
                            End If
                            If rehberlikvekulup.Rows.Count > 0 Then
                                For gun = 0 To rehberlikvekulup.Rows.Count - 1
                                    DataGridView1.Rows(k).Cells(gun + 2).Value += rehberlikvekulup.Rows(gun).Cells(0).Value
                                Next
                            End If
                        End If
                        k = k + 1

                        'gün Bitiþ

                    Else
                        j = 2
                        ' Adds this row's day values to the remembered row x, counting non-numeric
                        ' cells as 0, e.g. " 2 " adds 2 and "x" adds 0.
                        If ders = "Planlama" Or ders = "Rehberlik ve Kulüp" Then
                            For gun = ilksayi To lastrow
                                'Gün Baþý
                                If IsNumeric(Trim(Usta.Cells(i, gun).Value)) Then
                                    gunsay = Trim(Usta.Cells(i, gun).Value)
                                Else
                                    gunsay = 0
                                End If
                                DataGridView1.Rows(x).Cells(j).Value += gunsay
                                j = j + 1
                                'gün Bitiþ
                            Next
                        End If
                        ' The trailing period separates this buffered label from the one added
                        ' directly above; one buffer row is stored per day, in day order.
                        If ders = "Planlama." Then
                            For gun = ilksayi To lastrow
                                planlama.Rows.Add(Usta.Cells(i, gun).Value)
                            Next
                        End If
                        If ders = "Rehberlik ve Kulüp." Then
                            For gun = ilksayi To lastrow
                                rehberlikvekulup.Rows.Add(Usta.Cells(i, gun).Value)
                            Next
                        End If
                    End If
                Next
            Next
            Usta.Workbooks.Close
            Usta.Quit
            ExcelBekle.Text = "KBS Dosyaniz Olusturuluyor." + Chr(13) + "Lutfen Bekleyiniz..."
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()

            ' Column count falls below 3 only if lastrow < ilksayi, e.g. ilksayi=10 and lastrow=9
            ' give 2.
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("Excel Dosyaniz Hatali veya Hicbir Ek Ders Bilgisi Bulunamadi.", 0, "HATA")
            ElseIf DataGridView1.Columns.Count < 3 Then
                MsgBox("Excel Dosyaniz Hatali veya Hicbir Ek Ders/Gun Bilgisi Bulunamadi.", 0, "HATA")
            Else
                Dim Usta2 = CreateObject("Excel.Application")
                Dim ddd = Usta2.Workbooks.Add
                Usta3 = ddd.Worksheets(1)
                Usta2.Columns("A").columnwidth = 12
                Usta2.Columns("B").columnwidth = 8
                Usta2.Cells(1, 1).Value = "TCKN"
                Usta2.Cells(1, 2).Value = "Veri Tip"
                ' Headers run "Gun1", "Gun2", … because grid column 3 maps to day 1.
                For i = 3 To DataGridView1.Columns.Count
                    Usta2.Cells(1, i).Value = "Gun" & i - 2
                Next

                Dim vertime As String
                For i = 0 To DataGridView1.Rows.Count - 1
                    For j = 0 To DataGridView1.Columns.Count - 1
                        vertime = DataGridView1.Rows(i).Cells(j).Value
                        ' Zero values are written as empty cells, and data starts on sheet row 2
                        ' under the header.
                        If vertime = "0" Then
                            vertime = ""
                        End If
                        Usta2.Cells(i + 2, j + 1).Value = vertime
                    Next

                Next

                k = 0
                ' The name carries a leading backslash so it can be appended to the folder path.
                ' If KBS.xls and KBS1.xls exist, the loop stops at KBS2.xls.
                _newFileName = "\KBS.xls"
                While (My.Computer.FileSystem.FileExists(TextBox2.Text + _newFileName))
                    k = k + 1
                    _newFileName = "\" & "KBS" & k & ".xls"

                End While
                ' Saves with file-format code 56 and then quits this second Excel instance.
                Usta2.ActiveWorkbook.SaveAs(TextBox2.Text + _newFileName, 56)
                Usta2.Quit
                ExcelBekle.Visible = False
                If bulonay Then
                    MsgBox("          KBS Aktarim Excel Dosyaniz Belirlediginiz Hedefe '" + _newFileName + "' Adiyla Basarili Bir Sekilde Aktarildi. Ancak T.C. Kimlik Numarasi Programa Girilmemis Ogretmenleriniz Var. T.C. Kimlik Numarasi Olmayan Bu Ogretmenlerinizi, Olusturdugunuz KBS Excel Dosyanizda Gorebilirsiniz. T.C. Kimlik Numarasi Olmayan Bu Ogretmenlerinizin Bilgileri KBS ye Aktarilirken Sorun Yasanabilir. Lutfen Bu Eksik Bilgileri Tamamlayiniz.", 0, "Islem Basarili Ancak Eksiklik Var")
                Else
                    MsgBox("          KBS Aktarim Excel Dosyaniz Belirlediginiz Hedefe '" + _newFileName + "' Adiyla Basarili Bir Sekilde Aktarildi.", 0, "Islem Basarili")
                End If
                ' Requests a garbage collection once the COM objects are no longer used.
                GC.Collect()
            End If
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim url As String = "http://www.videohelp.example/wp-content/uploads/2018/puantaj/10_kbs_aktarim.mp4"
        ' Opens the URL through the shell, and any failure is ignored without a message.
        Try
            Process.Start(url)
        Catch ex As Exception

        End Try
    End Sub
End Class
