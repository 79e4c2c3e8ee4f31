<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form106
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label219.Location = New System.Drawing.Point(62, 37)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(153, 22)
        Me.Label219.TabIndex = 167
        Me.Label219.Text = "Yeni Grubun Adi"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox26.ForeColor = System.Drawing.Color.Black
        Me.TextBox26.Location = New System.Drawing.Point(62, 62)
        Me.TextBox26.MaxLength = 30
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(153, 22)
        Me.TextBox26.TabIndex = 166
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(49, 2)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(103, 16)
        Me.Basligimiz.TabIndex = 236
        Me.Basligimiz.Text = "Veri Giris Ekrani"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(52, 2)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 235
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(141, 2)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 233
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(12, 2)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 232
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(0, 276)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 237
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(-3, 274)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 238
        Me.Alt_Sol.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox8.Location = New System.Drawing.Point(80, 234)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox8.TabIndex = 243
        Me.PictureBox8.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox16.Location = New System.Drawing.Point(80, 58)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(7, 176)
        Me.PictureBox16.TabIndex = 242
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox17.Location = New System.Drawing.Point(355, 234)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox17.TabIndex = 241
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox18.Location = New System.Drawing.Point(90, 234)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(265, 10)
        Me.PictureBox18.TabIndex = 240
        Me.PictureBox18.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.TextBox26)
        Me.Panel2.Controls.Add(Me.Label219)
        Me.Panel2.Location = New System.Drawing.Point(87, 51)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(278, 186)
        Me.Panel2.TabIndex = 239
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label13.Location = New System.Drawing.Point(221, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 16)
        Me.Label13.TabIndex = 241
        Me.Label13.Text = "<"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Visible = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label14.Location = New System.Drawing.Point(40, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 16)
        Me.Label14.TabIndex = 242
        Me.Label14.Text = ">"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Image = My.Resources.Resources.ikn_iptal24
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(141, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 28)
        Me.Label1.TabIndex = 240
        Me.Label1.Text = "        IPTAL"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Image = My.Resources.Resources.ikn_kaydet24
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(22, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 28)
        Me.Label5.TabIndex = 239
        Me.Label5.Text = "        KAYDET"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form106
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(444, 295)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form106"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Veri Giris Ekrani"
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
