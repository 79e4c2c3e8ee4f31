' Holds the designer-managed half of a Windows Forms form: its grid columns, picture boxes, labels
' and panels, disposal of its component container, public fields that other code can read or set,
' and a Win32 SendMessage import with scroll-message constants. The constructor calls
' InitializeComponent as its only step.
Imports System.Runtime.InteropServices
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form43
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any code that touches the control fields should run after this constructor has returned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Form's disposal run even if disposing the component container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing is True), not
            ' on the finalizer path, and is skipped when it is Nothing.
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
    ''' WithEvents lets Handles clauses in other parts of this partial class bind event handlers to
    ''' these controls.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YedekSutun As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel

    ''' <summary>
    ''' These public fields have no validation or change notification, so any code holding the form
    ''' can read or overwrite them at any time.
    ''' </summary>
    Public SiraTut As Integer
    Public SayfaNo As Integer
    Public TumsayfaNo As Integer
    Public BilgiSiraNo As Integer
    Public KurumumuzdaToplam As String
    Public OgrenciSayimiz As Integer
    Public BuyukDongu As Integer
    Public DersAlmayanVarmi As Boolean

    ''' <summary>
    ''' Standard Win32 message identifiers: WM_MOUSEWHEEL is 0x20A and WM_VSCROLL is 0x115.
    ''' </summary>
    Const WM_MOUSEWHEEL As Integer = &H20A
    Const WM_VSCROLL As Integer = &H115
    ''' <summary>
    ''' Scroll request codes sent as the wParam of WM_VSCROLL, for example SB_PAGEDOWN (3) moves
    ''' down one page and SB_ENDSCROLL (8) ends a scroll operation.
    ''' </summary>
    Const SB_LINEUP As Integer = 0
    Const SB_LINEDOWN As Integer = 1
    Const SB_PAGEUP As Integer = 2
    Const SB_PAGEDOWN As Integer = 3
    Const SB_ENDSCROLL As Integer = 8

    ''' <summary>
    ''' SendMessage is synchronous and returns only after the target window has handled the message.
    ''' IntPtr parameters follow the pointer width of the process, CharSet.Auto chooses the Unicode
    ''' entry point on current Windows, and SetLastError allows Marshal.GetLastWin32Error after a
    ''' failure.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto, SetLastError:=True)>
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

End Class
