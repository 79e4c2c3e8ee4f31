' Partial form that builds its controls in the constructor, holds two public 10,000-slot string
' arrays and two fixed colors, and frees its component container on dispose.
Imports System.Windows.Forms
Imports System.Drawing
Partial Public Class Form75
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim NewPoint As New Point()
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' The VB bound 9999 gives indexes 0 to 9999, and every slot starts as Nothing.
    ''' </summary>
    Public Numaralar As String() = New String(9999) {}
    Public Mesajlar As String() = New String(9999) {}

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form still disposes if freeing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
