Partial Public Class Form40
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim NewPoint As New Point

    Dim Kirmizi As Color = Color.FromArgb(236, 78, 55)
    Dim Yesil As Color = Color.FromArgb(145, 247, 83)
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped when called from a finalizer or when no components were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally ensures the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
