' Stand-in for GetDiskSerial.dll (a native Windows DLL, not to be had): the disk serial numbers of this machine,
' read from /sys/block (serial or device/serial of each disk); when none is readable, /etc/machine-id.
Public Module GetDiskSerial

    Public Sub SetLicenseKey(ByRef RegCode As String)
    End Sub

    Public Function GetSerialNumber(ByVal DriveIndex As Byte) As String
        Dim seriler = Disk_Serileri()
        Return If(DriveIndex < seriler.Count, seriler(DriveIndex), "")
    End Function

    Friend Function Disk_Serileri() As List(Of String)
        Dim seriler As New List(Of String)
        If IO.Directory.Exists("/sys/block") Then
            For Each disk In IO.Directory.GetDirectories("/sys/block").OrderBy(Function(d) d, StringComparer.Ordinal)
                For Each dosya In {disk & "/serial", disk & "/device/serial"}
                    If IO.File.Exists(dosya) AndAlso IO.File.ReadAllText(dosya).Trim() <> "" Then seriler.Add(IO.File.ReadAllText(dosya).Trim()) : Exit For
                Next
            Next
        End If
        If seriler.Count = 0 Then seriler.Add(IO.File.ReadAllText("/etc/machine-id").Trim())
        Return seriler
    End Function

End Module
