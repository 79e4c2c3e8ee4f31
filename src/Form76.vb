' Holds the fields and lifetime code for a Windows Forms window: the constructor calls
' InitializeComponent, which in a designer-generated partial class builds the controls that the
' WithEvents fields refer to, and Dispose tears down the component container. Besides the
' controls, the class exposes public state that other code in the program can read or write: a
' selected amount, a Boolean flag, two fixed-size string arrays with a count, and four strings.
' Two private colors and a point with two coordinates are also kept as form-level state.
Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form76
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control fields are Nothing until InitializeComponent assigns them, so any code added
    ''' here that touches a control must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs if disposing the container
        ' throws, so the form's own resources are released either way.
        Try
            ' Child components are disposed only on an explicit Dispose (disposing True), not on
            ' the finalizer path. The Nothing check covers a container that was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This call goes last, after the components are gone, so the base Form finishes its
            ' cleanup once everything it hosted has been released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers be bound to these controls with Handles clauses. Friend makes
    ''' each control reachable from any code in the same assembly, not only from this form.
    ''' </summary>
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents VeriSayisi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents GrupDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OgrenciAdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DerslerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgretmenTelDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OgrtKod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrtmnAdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents Tarih As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Brans As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TelnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' NewPoint starts as a default Point with X and Y both 0.
    ''' </summary>
    Dim NewPoint As New Point
    ''' <summary>
    ''' In a single Dim with one As clause, both X and Y are Integer, and each starts at 0.
    ''' </summary>
    Dim X, Y As Integer
    ''' <summary>
    ''' The value is public, so any code holding the form can set it. It is 0 until something
    ''' assigns it.
    ''' </summary>
    Public SecilenMiktar As Integer           'Listeden Seçilen Miktar 

    ''' <summary>
    ''' The flag defaults to False and is public, so code outside the form can read or change it.
    ''' </summary>
    Public IslemYap As Boolean
    ''' <summary>
    ''' Both colors are opaque, because FromArgb with three arguments sets alpha to 255. This one is
    ''' the darker of the pair, and the other is a lighter tint of a similar blue.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)  'Resim Renkleri
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236) 'Resim Renkleri

    ''' <summary>
    ''' A VB array bound of 9999 gives 10000 elements, indexed 0 through 9999, and each element is
    ''' Nothing until set. An index of 10000 or above throws IndexOutOfRangeException. Mesajlar has
    ''' the same bound, so any index that is valid in one array is valid in the other.
    ''' </summary>
    Public Numaralar(9999) As String
    Public Mesajlar(9999) As String
    ''' <summary>
    ''' The value starts at 0. Nothing declared here ties it to the array length, so any code that
    ''' uses it as an index must keep it within 0 to 9999 itself.
    ''' </summary>
    Public Mesaj_Adeti As Integer
    ''' <summary>
    ''' Because the statement has one As clause, all four names are String, and each stays Nothing
    ''' until assigned.
    ''' </summary>
    Public Kullanici_Adi, Sifresi, Gonderen_Adi, Mesaj_ID As String
End Class
