' Stand-in for WMI (System.Management; under Mono it throws NotImplementedException): a query for
' Win32_PhysicalMedia answers with one object per disk of this machine, whose "SerialNumber" is the disk's serial.
Namespace Global.System.Management

    Public Class ManagementObjectSearcher
        Public Sub New(queryString As String)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim sonuc As New ManagementObjectCollection
            sonuc.AddRange(Global.Ekderspuantaj.GetDiskSerial.Disk_Serileri().Select(Function(s) New ManagementObject With {.Seri = s}))
            Return sonuc
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Friend Seri As String

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return If(propertyName = "SerialNumber", Seri, Nothing)
            End Get
        End Property
    End Class

End Namespace
