' Declares a Windows Forms window whose controls (picture boxes, labels and panels) are held as
' WithEvents fields, with a point and two integer coordinates kept as form state. Building the
' form runs InitializeComponent, and disposing it releases the components container before the
' base form's own cleanup.
Imports System.Data.DataSet
Imports System.Data.DataTable
Imports System.Data.SqlServerCe
Imports System.Threading.Thread
Imports System.Data.OleDb
Imports System.Drawing.SystemIcons
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that any handler in this class with a Handles clause on one of these
    ''' controls is attached when the field is assigned a control, and detached when it is
    ''' reassigned.
    ''' </summary>
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Every new form starts this at (0,0), and X and Y start at zero too, because Point is a
    ''' structure and Integer fields default to zero.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer

    ''' <summary>
    ''' InitializeComponent is the only work done here, so any other setup the form needs when it is
    ''' created must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if releasing the
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose call; when disposing is False,
            ' managed objects are left alone, and a Nothing container is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
