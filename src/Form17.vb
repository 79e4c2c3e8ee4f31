' Partial half of a form class that holds its public and private fields, its constructor, its
' Dispose override and its WithEvents control fields. Other code can set or read SecilenMiktar,
' IslemYap and GelenOgrtNo, since nothing in this class assigns them. The constructor calls
' InitializeComponent, and Dispose releases the components container before handing off to the
' base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields start as 0 and False, and keep those values until some code assigns them.
    ''' </summary>
    Public SecilenMiktar As Integer
    Public IslemYap As Boolean

    ''' <summary>
    ''' FromArgb with three arguments gives a fully opaque color (alpha 255), so both colors are
    ''' fixed when the form is constructed.
    ''' </summary>
    Private SecAnaRenk As System.Drawing.Color = System.Drawing.Color.FromArgb(28, 113, 170)
    Private SecAltRenk As System.Drawing.Color = System.Drawing.Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' This one declaration creates three fields: NewPoint starts at (0, 0), and X and Y start at
    ''' 0.
    ''' </summary>
    Private NewPoint As New System.Drawing.Point, X As Integer, Y As Integer
    ''' <summary>
    ''' This field is Nothing until it is assigned, so any code that reads it must handle that case.
    ''' </summary>
    Public GelenOgrtNo As String

    ''' <summary>
    ''' Code added after the InitializeComponent call can use what that call sets up. Code placed
    ''' before it runs while the control fields are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs if components.Dispose throws.
        ' When disposing is False, the container is skipped.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses attach to these controls, and assigning a new
    ''' control to one of these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents VeriSayisi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Secim As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BransiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoyadiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgretmenKoduDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
