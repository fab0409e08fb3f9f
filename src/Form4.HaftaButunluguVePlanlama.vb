' Widens the Bas_Tar–Bit_Tar range to whole Monday-to-Sunday weeks and records the shifts in
' CikarilanGunSayisi and EklenenGunSayisi. Gecerli_Tarih_Gorseli reads those shifts to place
' Label11 at 22 pixels per day from x=337, so it must run after Hafta_Butunlugu. Planlama_Bul maps
' a total to a level from 0 to 3.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Public Function Gecerli_Tarih_Gorseli()

        Label11.Visible = True
        ' Skips the days added before the start, e.g. a Wednesday start gives shift 2, so Left =
        ' 337 + 44 = 381.
        Label11.Left = 337 + (CikarilanGunSayisi * 22)
        Label11.Width = (Gun_Sayisi - CikarilanGunSayisi - EklenenGunSayisi) * 22

        Return 1
    End Function

    Public Function Hafta_Butunlugu()
        CikarilanGunSayisi = 0
        ' A Sunday start goes back six days; a Monday start matches no test and keeps shift 0.
        If Bas_Tar.DayOfWeek = DayOfWeek.Sunday Then Bas_Tar = Bas_Tar.AddDays(-6) : CikarilanGunSayisi = 6
        If Bas_Tar.DayOfWeek = DayOfWeek.Tuesday Then Bas_Tar = Bas_Tar.AddDays(-1) : CikarilanGunSayisi = 1
        If Bas_Tar.DayOfWeek = DayOfWeek.Wednesday Then Bas_Tar = Bas_Tar.AddDays(-2) : CikarilanGunSayisi = 2
        If Bas_Tar.DayOfWeek = DayOfWeek.Thursday Then Bas_Tar = Bas_Tar.AddDays(-3) : CikarilanGunSayisi = 3
        If Bas_Tar.DayOfWeek = DayOfWeek.Friday Then Bas_Tar = Bas_Tar.AddDays(-4) : CikarilanGunSayisi = 4
        If Bas_Tar.DayOfWeek = DayOfWeek.Saturday Then Bas_Tar = Bas_Tar.AddDays(-5) : CikarilanGunSayisi = 5
        EklenenGunSayisi = 0
        ' A Sunday end matches no test, so nothing is added.
        If Bit_Tar.DayOfWeek = DayOfWeek.Monday Then Bit_Tar = Bit_Tar.AddDays(6) : EklenenGunSayisi = 6
        If Bit_Tar.DayOfWeek = DayOfWeek.Tuesday Then Bit_Tar = Bit_Tar.AddDays(5) : EklenenGunSayisi = 5
        If Bit_Tar.DayOfWeek = DayOfWeek.Wednesday Then Bit_Tar = Bit_Tar.AddDays(4) : EklenenGunSayisi = 4
        If Bit_Tar.DayOfWeek = DayOfWeek.Thursday Then Bit_Tar = Bit_Tar.AddDays(3) : EklenenGunSayisi = 3
        If Bit_Tar.DayOfWeek = DayOfWeek.Friday Then Bit_Tar = Bit_Tar.AddDays(2) : EklenenGunSayisi = 2
        If Bit_Tar.DayOfWeek = DayOfWeek.Saturday Then Bit_Tar = Bit_Tar.AddDays(1) : EklenenGunSayisi = 1
        Return 1
    End Function

    Public Function Planlama_Bul(ByVal Toplam As Integer)
        'Planlama Duzeyi
        Dim Planlama_Duzeyi As Integer = 0
        ' Totals below 10, negatives included, stay at level 0; 25 gives 2.
        If Toplam >= 10 And Toplam <= 19 Then Planlama_Duzeyi = 1
        If Toplam >= 20 And Toplam <= 29 Then Planlama_Duzeyi = 2
        If Toplam >= 30 Then Planlama_Duzeyi = 3
        Return Planlama_Duzeyi
    End Function

End Class
