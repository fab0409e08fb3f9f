' Recalculates dependent values when a cell in DataGridView5 changes, clearing Otomatik_Hesaplama
' for the duration so that cell changes made meanwhile are ignored. Rows labelled "Ders Programi"
' are redirected through DataGridView6 to a recalculation chosen by the target row's code, while
' any other row has its day cells totalled and handed to Toplam_Duzelt.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView5_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView5.CellValueChanged
        If Otomatik_Hesaplama = True Then
            Otomatik_Hesaplama = False
            Dim satir As Integer
            Dim hedefSatir As Integer
            Dim hedefDeger As Integer
            Dim toplam As Integer
            Dim gun As Integer
            satir = DataGridView5.CurrentRow.Index
            If DataGridView5.Rows(satir).Cells(2).Value = "Ders Programi" Then
                ' The DataGridView6 row at the same index supplies the target row (column 8) and
                ' value (column 9), so both grids must keep matching row order.
                hedefSatir = DataGridView6.Rows(satir).Cells(8).Value
                hedefDeger = DataGridView6.Rows(satir).Cells(9).Value
                If DataGridView6.Rows(hedefSatir).Cells(1).Value = "MD" Then
                    Yeniden_Hesapla_Yonetici(hedefSatir, hedefDeger, "M"c)
                ElseIf DataGridView6.Rows(hedefSatir).Cells(1).Value = "YR" Then
                    Yeniden_Hesapla_Yonetici(hedefSatir, hedefDeger, "Y"c)

                ElseIf DataGridView6.Rows(hedefSatir).Cells(1).Value = "MB" Then
                    Yeniden_Hesapla_Yonetici(hedefSatir, hedefDeger, "B"c)

                ElseIf DataGridView6.Rows(hedefSatir).Cells(1).Value = "RH" Then

                    Yeniden_Hesapla_Yonetici(hedefSatir, hedefDeger, "R"c)

                ElseIf DataGridView6.Rows(hedefSatir).Cells(1).Value = "PM" Then
                    Yeniden_Hesapla_Yonetici(hedefSatir, hedefDeger, "P"c)
                Else
                    ' Any code besides MD, YR, MB, RH and PM falls here, passing the row's column
                    ' 0 value.
                    Yeniden_Hesapla(hedefSatir, hedefDeger, "H"c, DataGridView6.Rows(hedefSatir).Cells(0).Value)
                End If

            Else
                toplam = 0
                ' Day columns start at index 3, so with Gun_Sayisi = 30, columns 3 through 32 are
                ' summed; blank or text cells are skipped.
                For gun = 3 To Gun_Sayisi + 2
                    If IsNumeric(DataGridView5.Rows(satir).Cells(gun).Value) Then
                        toplam = toplam + DataGridView5.Rows(satir).Cells(gun).Value
                    End If
                Next
                Toplam_Duzelt(satir, toplam)
            End If
            Otomatik_Hesaplama = True
        End If
    End Sub


End Class
