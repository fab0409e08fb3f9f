' Test surecinin kendisi: lisans kontrolu programi End ile bitirdigi icin ayri bir surecte calisir.
Public Module Program
    Public Sub Main(args As String())
        If args.Length > 0 AndAlso args(0) = "lisans" Then
            Ortam.YeniKlasor()
            Ortam.Yazdir = True
            Dim f = Ekderspuantaj.My.MyProject.Forms.Form1
            f.Show()
            Ortam.Tikla(f.Label3)
            Console.WriteLine("ACILDI")
        End If
    End Sub
End Module
