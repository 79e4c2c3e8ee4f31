' Partial Windows Forms class holding the form's shared state (colors, grids of text and counts,
' and label arrays), set up by the constructor and released by Dispose.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Color
Imports System.Data.SqlServerCe
Imports System.Security.Cryptography

Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Dim NewPoint As Point

    Dim Renk1 As Color = FromArgb(73, 112, 163)
    Dim RenkDgv As Color = Color.FromArgb(255, 72, 132)
    Dim RenkDgv1 As Color = Color.FromArgb(36, 255, 36)
    Dim RenkNot As Color = Color.FromArgb(255, 127, 39)

    ''' <summary>
    ''' VB array bounds are inclusive, so each grid is 21 by 8 cells, indexed 0 to 20 and 0 to 7.
    ''' </summary>
    Dim KonuTut(20, 7) As String
    Dim KisiSayisiTut(20, 7) As Integer

    Dim GrupDersKodOgretmen(20, 7), GrupDerskodOgrenci(20, 7), GrupDersGrupAdiOgretmen(20, 7) As String


    ''' <summary>
    ''' These arrays hold 20 and 7 slots, and each element stays Nothing until a Label is assigned
    ''' to it.
    ''' </summary>
    Dim HiciLabel(19), HsonuLabel(19) As Label
    Dim TarihLabel(6), GunLabel(6) As Label
    Dim HficiLabelOgr(19), HfsonuLabelOgr(19), TarihLabelOgr(6), GunLabelOgr(6) As Label

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs in Finally so the base form is still disposed even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
