' Holds Form6's layout state, two fixed colours and six Label arrays, plus its constructor and
' disposal, which releases designer components before the base form.
Imports System.Data.SqlServerCe
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim NewPoint As New System.Drawing.Point
    Dim SecAnaRenk As System.Drawing.Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As System.Drawing.Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' Bounds are inclusive, so (19) gives 20 slots and (6) gives 7, and each slot stays Nothing
    ''' until a Label is assigned.
    ''' </summary>
    Dim HficiLabel(19) As Label
    Dim HfsonuLabel(19) As Label
    Dim Gunlabel(6) As Label
    Dim HficiLabelOgr(19) As Label
    Dim HfsonuLabelOgr(19) As Label
    Dim GunlabelOgr(6) As Label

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
            ' Runs in Finally so the base form still disposes even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
