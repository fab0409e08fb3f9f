' Declares a Windows Forms form that keeps fixed colors and two memory streams with byte arrays as
' fields, builds its controls in the constructor, and frees its component container on disposal.
Imports System.IO

Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each color field is a fully opaque RGB value, created once per form instance.
    ''' </summary>
    Dim Renk_Sabit As Color = Color.FromArgb(255, 201, 14)
    Dim Renk_Devamsiz_Ozursuz As Color = Color.FromArgb(237, 28, 36)
    Dim Renk_Devamsiz_Yillik As Color = Color.FromArgb(0, 162, 232)
    Dim Renk_Devamsiz_Mazeret As Color = Color.FromArgb(181, 230, 29)
    Dim Renk_Devamsiz_Saglik As Color = Color.FromArgb(163, 73, 164)
    Dim Renk_Devamsiz_Ayliksiz As Color = Color.FromArgb(185, 122, 87)


    Dim Renk_HS As Color = Color.FromArgb(239, 82, 82)
    Dim Renk_Gri As Color = Color.FromArgb(224, 224, 224)

    Dim Btn_Beyaz As New MemoryStream
    Dim Grnmz As New MemoryStream

    Dim Buton_Beyaz As Byte()
    Dim Gorunmez As Byte()

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The Finally block still disposes the base form if disposing the container throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub


End Class
