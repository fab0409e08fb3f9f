Public Class Form23
    ''' <summary>
    ''' Set by Form4 before ShowDialog: the "Ders Programi" cell of DataGridView5 being edited, the
    ''' row's label colour, the cell's own colour and its value.
    ''' </summary>
    Public satir, sutun As Integer
    Public Gelen_Satir_Rengi, Gelen_Hucre_Rengi As Color
    Public Gelen_Deger As Object

    Dim Renk_HS As Color = Color.FromArgb(239, 82, 82)
    Dim Renk_Devamsiz_Ozursuz As Color = Color.FromArgb(237, 28, 36)
    Dim Renk_Devamsiz_Yillik As Color = Color.FromArgb(0, 162, 232)
    Dim Renk_Devamsiz_Mazeret As Color = Color.FromArgb(181, 230, 29)
    Dim Renk_Devamsiz_Saglik As Color = Color.FromArgb(163, 73, 164)
    Dim Renk_Devamsiz_Ayliksiz As Color = Color.FromArgb(185, 122, 87)

    ''' <summary>
    ''' In the order of ComboBox1's items 1 to 5, as Form4 marks absences (Ders_Programi_Doldur).
    ''' </summary>
    Dim Izin_Renkleri As Color() = {Renk_Devamsiz_Ayliksiz, Renk_Devamsiz_Saglik, Renk_Devamsiz_Mazeret, Renk_Devamsiz_Yillik, Renk_Devamsiz_Ozursuz}
    Dim Izin_Harfleri As String() = {"A", "S", "M", "Y", "X"}

    Private Sub Form23_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A cell in a leave colour opens with that leave selected, any other with "IZIN YOK".
        ComboBox1.SelectedIndex = Array.IndexOf(Izin_Renkleri, Gelen_Hucre_Rengi) + 1
        If IsNumeric(Gelen_Deger) Then TextBox1.Text = Gelen_Deger Else TextBox1.Text = ""
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Digits and backspace only, as in the grid's own editor.
        e.Handled = Not (IsNumeric(e.KeyChar.ToString) Or e.KeyChar = ControlChars.Back)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closed before it is disposed: under Mono a modal form only disposed leaves Form4 disabled.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Hucre As DataGridViewCell = Form4.DataGridView5.Rows(satir).Cells(sutun)
        Dim Deger As String = Trim(TextBox1.Text)
        If ComboBox1.SelectedIndex > 0 Then
            ' A leave day keeps the hours taught that day (Form34 notes them); with none it shows
            ' the leave letter, as Form4 writes absences.
            Hucre.Style.BackColor = Izin_Renkleri(ComboBox1.SelectedIndex - 1)
            Hucre.ToolTipText = ComboBox1.Text
            If Val(Deger) = 0 Then Deger = Izin_Harfleri(ComboBox1.SelectedIndex - 1)
        Else
            ' Without leave a weekend day (red in the header) turns red again, any other day takes
            ' the row's colour back.
            If Form4.DataGridView4.Rows(0).Cells(sutun).Style.BackColor = Renk_HS Then
                Hucre.Style.BackColor = Renk_HS
            Else
                Hucre.Style.BackColor = Gelen_Satir_Rengi
            End If
            Hucre.ToolTipText = ""
            If Deger = "" Then Deger = "0"
        End If
        ' The value is written last: Form4's CellValueChanged then recalculates the teacher.
        Hucre.Value = Deger
        Me.Close()
        Me.Dispose()
    End Sub
End Class
