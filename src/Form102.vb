' Holds the form's field state (label arrays, fixed RGB colors and a string grid) and releases its
' component container on disposal.
Imports Microsoft.VisualBasic
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports System.Drawing
Partial Public Class Form102
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' VB array bounds are upper indices, so each array holds 7 labels, 0 to 6.
    ''' </summary>
    Dim GunLabelOgr(6), TarihLabelOgr(6) As Label
    ''' <summary>
    ''' Each holds 20 labels, indices 0 to 19.
    ''' </summary>
    Dim HfsonuLabelOgr(19), HficiLabelOgr(19) As Label
    Dim RenkNot As Color = Color.FromArgb(255, 127, 39)
    Dim Renk1 As Color = Color.FromArgb(73, 112, 163)
    Dim Kirmizi As Color = Color.FromArgb(255, 128, 128)
    Dim Sari As Color = Color.FromArgb(255, 244, 30)
    Dim Turkuaz As Color = Color.FromArgb(0, 199, 183)
    Dim RenkDgv1 As Color = Color.FromArgb(36, 255, 36)



    ''' <summary>
    ''' 21 by 8 cells, all Nothing until assigned.
    ''' </summary>
    Dim GrupDersKod(20, 7) As String
    Dim NewPoint As New Point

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
            ' Running in Finally, base disposal happens even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
