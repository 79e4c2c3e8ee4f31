' Declares a Windows Forms window's controls together with public fields that other code can read
' and write: two string arrays of equal bounds with a separate Integer Mesaj_Adeti, four String
' fields, the Integer SecilenMiktar and the Boolean IslemYap. The constructor builds the controls
' first. Dispose releases the component container and then the base form.
Imports System.Drawing.Drawing2D
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form25
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers to these controls, and assigning a new
    ''' control to one of these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents VeliCepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OgrenciCepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaksitPlanlariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SilinenOgrencilerDataGridView As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Dim at class level makes these fields private to Form25. NewPoint starts at (0, 0) and X and
    ''' Y start at 0.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' These public fields default to 0 and False until other code assigns them.
    ''' </summary>
    Public SecilenMiktar As Integer
    Public IslemYap As Boolean

    ''' <summary>
    ''' FromArgb with three arguments gives each colour an alpha of 255, so both are fully opaque.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)

    ''' <summary>
    ''' Bounds 0 To 9999 give each array 10000 slots, all Nothing until assigned. Any index outside
    ''' that range throws IndexOutOfRangeException.
    ''' </summary>
    Public Numaralar(0 To 9999) As String
    Public Mesajlar(0 To 9999) As String
    ''' <summary>
    ''' Mesaj_Adeti starts at 0, and nothing here links it to how many array slots hold values.
    ''' </summary>
    Public Mesaj_Adeti As Integer

    ''' <summary>
    ''' These strings default to Nothing, not to an empty string, so callers must set them before
    ''' using them.
    ''' </summary>
    Public Kullanici_Adi As String
    Public Sifresi As String
    Public Gonderen_Adi As String
    Public Mesaj_ID As String

    ''' <summary>
    ''' InitializeComponent runs first so that the control fields are created before anything uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True) and only
            ' when it was actually created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
