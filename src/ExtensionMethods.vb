Imports System.Reflection
Imports System.Runtime.CompilerServices

Module ExtensionMethods

    ''' <summary>
    ''' Sets the grid's protected DoubleBuffered property, so the large timesheet grid
    ''' (Form4.DataGridView5) does not flicker while it scrolls and repaints.
    ''' </summary>
    <Extension()>
    Public Sub DoubleBuffered(ByVal Tablo As DataGridView, ByVal Ayar As Boolean)
        Dim Ozellik As PropertyInfo = GetType(DataGridView).GetProperty("DoubleBuffered", BindingFlags.Instance Or BindingFlags.NonPublic)
        Ozellik.SetValue(Tablo, Ayar, Nothing)
    End Sub

End Module
