' Designer-side part of a form that declares its controls and data components as WithEvents
' fields, so handler methods elsewhere in the class can bind to them with Handles clauses. Its
' grid, binding sources and table adapters come from two generated typed-dataset namespaces,
' Database3 for Ogrenciler and Database2 for Sozlesmeler. The constructor builds the controls, and
' Dispose releases the component container before handing off to the base form.
Imports System.Data.SqlServerCe
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form55
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new object to one moves its Handles-bound
    ''' handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This adapter comes from the Database3 dataset namespace, while the Sozlesmeler adapter and
    ''' TableAdapterManager1 below come from Database2, so the two tables are filled through
    ''' separate typed datasets.
    ''' </summary>
    Friend WithEvents OgrencilerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    Friend WithEvents OgrencilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KayitTarihiDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents SozlesmelerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SozlesmelerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.SozlesmelerTableAdapter
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents VeliTCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YakinlikTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VeliAdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SozlesmelerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents IcerikTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' In this declaration only X and Y are Integer; NewPoint is a Point that starts at (0, 0), and
    ''' X and Y start at 0.
    ''' </summary>
    Private NewPoint As New Point, X, Y As Integer
    ''' <summary>
    ''' As a Public field, other code can set this before the form is shown; until then it is
    ''' Nothing.
    ''' </summary>
    Public OGRNO As String

    ''' <summary>
    ''' The WithEvents fields stay Nothing until InitializeComponent assigns them, so nothing may
    ''' touch them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base Dispose even if releasing the components throws.
        Try
            ' When disposing is False, no managed components are touched, and components can be
            ' Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
