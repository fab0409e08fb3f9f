' Partial form whose constructor builds its controls and whose disposal frees its component
' container, holding two fixed colors.
Partial Public Class Form16
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' RGB 239, 82, 82 gives an opaque reddish color.
    ''' </summary>
    Private Renk_HS As Color = Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(82, Byte), Integer))
    ''' <summary>
    ''' Equal channels of 224 give a light gray.
    ''' </summary>
    Private Renk_Gri As Color = Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
