' Sets up the form's construction and disposal, and holds form-wide fields: fixed RGB colors, an
' eight-entry day-abbreviation array, two memory streams and a right-clicked row number that
' starts at 0.
Imports System.IO

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim Renk_HS As Color = Color.FromArgb(239, 82, 82)
    Dim Renk_Gri As Color = Color.FromArgb(224, 224, 224)
    Dim Renk_Sabit As Color = Color.FromArgb(255, 201, 14)
    Dim Renk_Buton_Pasif As Color = Color.FromArgb(200, 191, 231)
    Dim Renk_Buton_Aktif As Color = Color.FromArgb(149, 132, 208)

    Dim Renk_Devamsiz_Ozursuz As Color = Color.FromArgb(237, 28, 36)
    Dim Renk_Devamsiz_Yillik As Color = Color.FromArgb(0, 162, 232)
    Dim Renk_Devamsiz_Mazeret As Color = Color.FromArgb(181, 230, 29)
    Dim Renk_Devamsiz_Saglik As Color = Color.FromArgb(163, 73, 164)
    Dim Renk_Devamsiz_Ayliksiz As Color = Color.FromArgb(185, 122, 87)

    ''' <summary>
    ''' Index 0 is a placeholder dash, so the seven abbreviations sit at indexes 1 through 7.
    ''' </summary>
    Dim Gun_Adlari = {"-", "Pz", "Pt", "Sl", "Cr", "Pr", "Cu", "Ct"}
    Dim Btn_Beyaz As New MemoryStream, Grnmz As New MemoryStream
    Dim SagTiklananSatirno As Integer = 0

    ''' <summary>
    ''' InitializeComponent has to run first so the designer-built controls exist before the form is
    ''' used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are released only when disposing is True, so a finalizer-path call with
            ' False leaves them alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
