Partial Public Class Form104
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim NewPoint As New Drawing.Point
    Dim BireBirVar As Color = Color.FromArgb(255, 128, 128)
    
    Dim GrupDolu As Color = Color.FromArgb(255, 127, 39)
    Dim GrupVar As Color = Color.FromArgb(73, 112, 163)

    ''' <summary>
    ''' The colour and point fields are initialised before this body runs, so InitializeComponent
    ''' can already use them.
    ''' </summary>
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
            ' In Finally so the base form is still disposed even when disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
