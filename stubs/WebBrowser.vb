' Stand-in for the browser engine behind System.Windows.Forms.WebBrowser (Mono has none: Navigate does nothing and
' Document stays Nothing). Pages are loaded over HTTP and only their plain HTML forms are read (form, input);
' clicking a submit input posts its form's inputs and loads the answer as the new document.
Imports System.Net
Imports System.Text.RegularExpressions

Namespace Global.System.Windows.Forms

    Public Class WebBrowser
        Inherits Control

        Public Property ScriptErrorsSuppressed As Boolean
        Public Property Document As HtmlDocument
        Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler

        Public Sub Navigate(urlString As String)
            ' Navigate downloads the page before it returns, blocking the caller, and a failed
            ' download throws WebException, unlike the real control, which returns at once and
            ' loads the page in the background.
            Yukle(New Uri(urlString), Nothing)
        End Sub

        Friend Sub Yukle(adres As Uri, gonderilen As String)
            Using istemci As New WebClient With {.Encoding = Global.System.Text.Encoding.UTF8}
                If gonderilen Is Nothing Then
                    Document = New HtmlDocument(Me, adres, istemci.DownloadString(adres))
                Else
                    istemci.Headers(HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
                    Document = New HtmlDocument(Me, adres, istemci.UploadString(adres, gonderilen))
                End If
            End Using
            ' DocumentCompleted comes after Navigate has returned, from the message loop, as the real control raises it.
            Dim yuklenen = New WebBrowserDocumentCompletedEventArgs(Document.Url)
            BeginInvoke(New Action(Sub() RaiseEvent DocumentCompleted(Me, yuklenen)))
        End Sub
    End Class

    Public Class HtmlDocument
        Friend Tarayici As WebBrowser
        Public ReadOnly Property Url As Uri
        Public ReadOnly Property All As New HtmlElementCollection

        Friend Sub New(tarayici As WebBrowser, url As Uri, html As String)
            Me.Tarayici = tarayici : Me.Url = url
            Dim form As HtmlElement = Nothing
            For Each etiket As Match In Regex.Matches(html, "<(/?form|input)\b([^>]*)>", RegexOptions.IgnoreCase)
                If etiket.Groups(1).Value.ToLower() = "/form" Then form = Nothing : Continue For
                Dim eleman As New HtmlElement With {.Belge = Me, .Form = form}
                For Each ozellik As Match In Regex.Matches(etiket.Groups(2).Value, "([\w-]+)\s*=\s*""([^""]*)""")
                    eleman.SetAttribute(ozellik.Groups(1).Value, WebUtility.HtmlDecode(ozellik.Groups(2).Value))
                Next
                If etiket.Groups(1).Value.ToLower() = "form" Then form = eleman
                All.Add(eleman)
            Next
        End Sub

        Public Function GetElementById(id As String) As HtmlElement
            Return All.Find(Function(e) e.GetAttribute("id") = id)
        End Function
    End Class

    Public Class HtmlElementCollection
        Inherits List(Of HtmlElement)

        Default Public Overloads ReadOnly Property Item(elementId As String) As HtmlElement
            Get
                Return Find(Function(e) e.GetAttribute("id") = elementId OrElse e.GetAttribute("name") = elementId)
            End Get
        End Property
    End Class

    Public Class HtmlElement
        Friend Belge As HtmlDocument, Form As HtmlElement
        Private Ozellikler As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Function GetAttribute(attributeName As String) As String
            Return If(Ozellikler.ContainsKey(attributeName), Ozellikler(attributeName), "")
        End Function

        Public Sub SetAttribute(attributeName As String, value As String)
            Ozellikler(attributeName) = value
        End Sub

        ' "click" on a submit input posts its form: the named inputs other than the other submit buttons.
        Public Function InvokeMember(methodName As String) As Object
            ' Other member names, and a click on anything but a submit input inside a form, do
            ' nothing here and give Nothing, where the real control calls the element's DOM
            ' method.
            If methodName.ToLower() = "click" AndAlso Form IsNot Nothing AndAlso GetAttribute("type").ToLower() = "submit" Then
                Dim alanlar = Belge.All.Where(Function(e) e.Form Is Form AndAlso e.GetAttribute("name") <> "" AndAlso (e Is Me OrElse e.GetAttribute("type").ToLower() <> "submit"))
                Belge.Tarayici.Yukle(New Uri(Belge.Url, Form.GetAttribute("action")), String.Join("&", alanlar.Select(Function(e) Uri.EscapeDataString(e.GetAttribute("name")) & "=" & Uri.EscapeDataString(e.GetAttribute("value")))))
            End If
            Return Nothing
        End Function
    End Class

End Namespace
