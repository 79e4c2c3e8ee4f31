' A Windows Forms window whose constructor builds its controls, and whose Dispose override
' releases the designer's component container before the base form cleans up; it also carries a
' public flag and point and coordinate fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form70
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first so the control fields are set before any other code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The component container is disposed only on an explicit Dispose call, not during
            ' finalization, and only if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running in Finally means the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form Dizayner'i gereklidir
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because these fields are WithEvents, handlers declared with Handles stay attached when a
    ''' field is assigned a new control.
    ''' </summary>
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents y1 As System.Windows.Forms.Label
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Starts as False until code outside this class sets it.
    ''' </summary>
    Public GeciciMi As Boolean
    ''' <summary>
    ''' New Point starts at coordinates 0, 0.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
End Class
