Partial Class Form102
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.DataGridViewTextBoxColumn373.DataPropertyName = "n84n"
        Me.DataGridViewTextBoxColumn373.HeaderText = "n84n"
        Me.DataGridViewTextBoxColumn373.Name = "DataGridViewTextBoxColumn373"
        '
        'DataGridViewTextBoxColumn374
        '
        Me.DataGridViewTextBoxColumn374.DataPropertyName = "n85n"
        Me.DataGridViewTextBoxColumn374.HeaderText = "n85n"
        Me.DataGridViewTextBoxColumn374.Name = "DataGridViewTextBoxColumn374"
        '
        'DataGridViewTextBoxColumn375
        '
        Me.DataGridViewTextBoxColumn375.DataPropertyName = "n86n"
        Me.DataGridViewTextBoxColumn375.HeaderText = "n86n"
        Me.DataGridViewTextBoxColumn375.Name = "DataGridViewTextBoxColumn375"
        '
        'DataGridViewTextBoxColumn376
        '
        Me.DataGridViewTextBoxColumn376.DataPropertyName = "n87n"
        Me.DataGridViewTextBoxColumn376.HeaderText = "n87n"
        Me.DataGridViewTextBoxColumn376.Name = "DataGridViewTextBoxColumn376"
        '
        'DataGridViewTextBoxColumn377
        '
        Me.DataGridViewTextBoxColumn377.DataPropertyName = "n88n"
        Me.DataGridViewTextBoxColumn377.HeaderText = "n88n"
        Me.DataGridViewTextBoxColumn377.Name = "DataGridViewTextBoxColumn377"
        '
        'DataGridViewTextBoxColumn378
        '
        Me.DataGridViewTextBoxColumn378.DataPropertyName = "n89n"
        Me.DataGridViewTextBoxColumn378.HeaderText = "n89n"
        Me.DataGridViewTextBoxColumn378.Name = "DataGridViewTextBoxColumn378"
        '
        'DataGridViewTextBoxColumn379
        '
        Me.DataGridViewTextBoxColumn379.DataPropertyName = "n90n"
        Me.DataGridViewTextBoxColumn379.HeaderText = "n90n"
        Me.DataGridViewTextBoxColumn379.Name = "DataGridViewTextBoxColumn379"
        '
        'DataGridViewTextBoxColumn380
        '
        Me.DataGridViewTextBoxColumn380.DataPropertyName = "n91n"
        Me.DataGridViewTextBoxColumn380.HeaderText = "n91n"
        Me.DataGridViewTextBoxColumn380.Name = "DataGridViewTextBoxColumn380"
        '
        'DataGridViewTextBoxColumn381
        '
        Me.DataGridViewTextBoxColumn381.DataPropertyName = "n92n"
        Me.DataGridViewTextBoxColumn381.HeaderText = "n92n"
        Me.DataGridViewTextBoxColumn381.Name = "DataGridViewTextBoxColumn381"
        '
        'DataGridViewTextBoxColumn382
        '
        Me.DataGridViewTextBoxColumn382.DataPropertyName = "n93n"
        Me.DataGridViewTextBoxColumn382.HeaderText = "n93n"
        Me.DataGridViewTextBoxColumn382.Name = "DataGridViewTextBoxColumn382"
        '
        'DataGridViewTextBoxColumn383
        '
        Me.DataGridViewTextBoxColumn383.DataPropertyName = "n94n"
        Me.DataGridViewTextBoxColumn383.HeaderText = "n94n"
        Me.DataGridViewTextBoxColumn383.Name = "DataGridViewTextBoxColumn383"
        '
        'DataGridViewTextBoxColumn384
        '
        Me.DataGridViewTextBoxColumn384.DataPropertyName = "n95n"
        Me.DataGridViewTextBoxColumn384.HeaderText = "n95n"
        Me.DataGridViewTextBoxColumn384.Name = "DataGridViewTextBoxColumn384"
        '
        'DataGridViewTextBoxColumn385
        '
        Me.DataGridViewTextBoxColumn385.DataPropertyName = "n96n"
        Me.DataGridViewTextBoxColumn385.HeaderText = "n96n"
        Me.DataGridViewTextBoxColumn385.Name = "DataGridViewTextBoxColumn385"
        '
        'DataGridViewTextBoxColumn386
        '
        Me.DataGridViewTextBoxColumn386.DataPropertyName = "n97n"
        Me.DataGridViewTextBoxColumn386.HeaderText = "n97n"
        Me.DataGridViewTextBoxColumn386.Name = "DataGridViewTextBoxColumn386"
        '
        'DataGridViewTextBoxColumn387
        '
        Me.DataGridViewTextBoxColumn387.DataPropertyName = "n98n"
        Me.DataGridViewTextBoxColumn387.HeaderText = "n98n"
        Me.DataGridViewTextBoxColumn387.Name = "DataGridViewTextBoxColumn387"
        '
        'DataGridViewTextBoxColumn388
        '
        Me.DataGridViewTextBoxColumn388.DataPropertyName = "n99n"
        Me.DataGridViewTextBoxColumn388.HeaderText = "n99n"
        Me.DataGridViewTextBoxColumn388.Name = "DataGridViewTextBoxColumn388"
        '
        'DataGridViewTextBoxColumn389
        '
        Me.DataGridViewTextBoxColumn389.DataPropertyName = "n100n"
        Me.DataGridViewTextBoxColumn389.HeaderText = "n100n"
        Me.DataGridViewTextBoxColumn389.Name = "DataGridViewTextBoxColumn389"
        '
        'DataGridViewTextBoxColumn390
        '
        Me.DataGridViewTextBoxColumn390.DataPropertyName = "n101n"
        Me.DataGridViewTextBoxColumn390.HeaderText = "n101n"
        Me.DataGridViewTextBoxColumn390.Name = "DataGridViewTextBoxColumn390"
        '
        'DataGridViewTextBoxColumn391
        '
        Me.DataGridViewTextBoxColumn391.DataPropertyName = "n102n"
        Me.DataGridViewTextBoxColumn391.HeaderText = "n102n"
        Me.DataGridViewTextBoxColumn391.Name = "DataGridViewTextBoxColumn391"
        '
        'DataGridViewTextBoxColumn392
        '
        Me.DataGridViewTextBoxColumn392.DataPropertyName = "n103n"
        Me.DataGridViewTextBoxColumn392.HeaderText = "n103n"
        Me.DataGridViewTextBoxColumn392.Name = "DataGridViewTextBoxColumn392"
        '
        'DataGridViewTextBoxColumn393
        '
        Me.DataGridViewTextBoxColumn393.DataPropertyName = "n104n"
        Me.DataGridViewTextBoxColumn393.HeaderText = "n104n"
        Me.DataGridViewTextBoxColumn393.Name = "DataGridViewTextBoxColumn393"
        '
        'DataGridViewTextBoxColumn394
        '
        Me.DataGridViewTextBoxColumn394.DataPropertyName = "n105n"
        Me.DataGridViewTextBoxColumn394.HeaderText = "n105n"
        Me.DataGridViewTextBoxColumn394.Name = "DataGridViewTextBoxColumn394"
        '
        'DataGridViewTextBoxColumn395
        '
        Me.DataGridViewTextBoxColumn395.DataPropertyName = "n106n"
        Me.DataGridViewTextBoxColumn395.HeaderText = "n106n"
        Me.DataGridViewTextBoxColumn395.Name = "DataGridViewTextBoxColumn395"
        '
        'DataGridViewTextBoxColumn396
        '
        Me.DataGridViewTextBoxColumn396.DataPropertyName = "n107n"
        Me.DataGridViewTextBoxColumn396.HeaderText = "n107n"
        Me.DataGridViewTextBoxColumn396.Name = "DataGridViewTextBoxColumn396"
        '
        'DataGridViewTextBoxColumn397
        '
        Me.DataGridViewTextBoxColumn397.DataPropertyName = "n108n"
        Me.DataGridViewTextBoxColumn397.HeaderText = "n108n"
        Me.DataGridViewTextBoxColumn397.Name = "DataGridViewTextBoxColumn397"
        '
        'DataGridViewTextBoxColumn398
        '
        Me.DataGridViewTextBoxColumn398.DataPropertyName = "n109n"
        Me.DataGridViewTextBoxColumn398.HeaderText = "n109n"
        Me.DataGridViewTextBoxColumn398.Name = "DataGridViewTextBoxColumn398"
        '
        'DataGridViewTextBoxColumn399
        '
        Me.DataGridViewTextBoxColumn399.DataPropertyName = "n110n"
        Me.DataGridViewTextBoxColumn399.HeaderText = "n110n"
        Me.DataGridViewTextBoxColumn399.Name = "DataGridViewTextBoxColumn399"
        '
        'DataGridViewTextBoxColumn400
        '
        Me.DataGridViewTextBoxColumn400.DataPropertyName = "n111n"
        Me.DataGridViewTextBoxColumn400.HeaderText = "n111n"
        Me.DataGridViewTextBoxColumn400.Name = "DataGridViewTextBoxColumn400"
        '
        'DataGridViewTextBoxColumn401
        '
        Me.DataGridViewTextBoxColumn401.DataPropertyName = "n112n"
        Me.DataGridViewTextBoxColumn401.HeaderText = "n112n"
        Me.DataGridViewTextBoxColumn401.Name = "DataGridViewTextBoxColumn401"
        '
        'DataGridViewTextBoxColumn402
        '
        Me.DataGridViewTextBoxColumn402.DataPropertyName = "n113n"
        Me.DataGridViewTextBoxColumn402.HeaderText = "n113n"
        Me.DataGridViewTextBoxColumn402.Name = "DataGridViewTextBoxColumn402"
        '
        'DataGridViewTextBoxColumn403
        '
        Me.DataGridViewTextBoxColumn403.DataPropertyName = "n114n"
        Me.DataGridViewTextBoxColumn403.HeaderText = "n114n"
        Me.DataGridViewTextBoxColumn403.Name = "DataGridViewTextBoxColumn403"
        '
        'DataGridViewTextBoxColumn404
        '
        Me.DataGridViewTextBoxColumn404.DataPropertyName = "n115n"
        Me.DataGridViewTextBoxColumn404.HeaderText = "n115n"
        Me.DataGridViewTextBoxColumn404.Name = "DataGridViewTextBoxColumn404"
        '
        'DataGridViewTextBoxColumn405
        '
        Me.DataGridViewTextBoxColumn405.DataPropertyName = "n116n"
        Me.DataGridViewTextBoxColumn405.HeaderText = "n116n"
        Me.DataGridViewTextBoxColumn405.Name = "DataGridViewTextBoxColumn405"
        '
        'DataGridViewTextBoxColumn406
        '
        Me.DataGridViewTextBoxColumn406.DataPropertyName = "n117n"
        Me.DataGridViewTextBoxColumn406.HeaderText = "n117n"
        Me.DataGridViewTextBoxColumn406.Name = "DataGridViewTextBoxColumn406"
        '
        'DataGridViewTextBoxColumn407
        '
        Me.DataGridViewTextBoxColumn407.DataPropertyName = "n118n"
        Me.DataGridViewTextBoxColumn407.HeaderText = "n118n"
        Me.DataGridViewTextBoxColumn407.Name = "DataGridViewTextBoxColumn407"
        '
        'DataGridViewTextBoxColumn408
        '
        Me.DataGridViewTextBoxColumn408.DataPropertyName = "n119n"
        Me.DataGridViewTextBoxColumn408.HeaderText = "n119n"
        Me.DataGridViewTextBoxColumn408.Name = "DataGridViewTextBoxColumn408"
        '
        'DataGridViewTextBoxColumn409
        '
        Me.DataGridViewTextBoxColumn409.DataPropertyName = "n120n"
        Me.DataGridViewTextBoxColumn409.HeaderText = "n120n"
        Me.DataGridViewTextBoxColumn409.Name = "DataGridViewTextBoxColumn409"
        '
        'DataGridViewTextBoxColumn410
        '
        Me.DataGridViewTextBoxColumn410.DataPropertyName = "n121n"
        Me.DataGridViewTextBoxColumn410.HeaderText = "n121n"
        Me.DataGridViewTextBoxColumn410.Name = "DataGridViewTextBoxColumn410"
        '
        'DataGridViewTextBoxColumn411
        '
        Me.DataGridViewTextBoxColumn411.DataPropertyName = "n122n"
        Me.DataGridViewTextBoxColumn411.HeaderText = "n122n"
        Me.DataGridViewTextBoxColumn411.Name = "DataGridViewTextBoxColumn411"
        '
        'DataGridViewTextBoxColumn412
        '
        Me.DataGridViewTextBoxColumn412.DataPropertyName = "n123n"
        Me.DataGridViewTextBoxColumn412.HeaderText = "n123n"
        Me.DataGridViewTextBoxColumn412.Name = "DataGridViewTextBoxColumn412"
        '
        'DataGridViewTextBoxColumn413
        '
        Me.DataGridViewTextBoxColumn413.DataPropertyName = "n124n"
        Me.DataGridViewTextBoxColumn413.HeaderText = "n124n"
        Me.DataGridViewTextBoxColumn413.Name = "DataGridViewTextBoxColumn413"
        '
        'DataGridViewTextBoxColumn414
        '
        Me.DataGridViewTextBoxColumn414.DataPropertyName = "n125n"
        Me.DataGridViewTextBoxColumn414.HeaderText = "n125n"
        Me.DataGridViewTextBoxColumn414.Name = "DataGridViewTextBoxColumn414"
        '
        'DataGridViewTextBoxColumn415
        '
        Me.DataGridViewTextBoxColumn415.DataPropertyName = "n126n"
        Me.DataGridViewTextBoxColumn415.HeaderText = "n126n"
        Me.DataGridViewTextBoxColumn415.Name = "DataGridViewTextBoxColumn415"
        '
        'DataGridViewTextBoxColumn416
        '
        Me.DataGridViewTextBoxColumn416.DataPropertyName = "n127n"
        Me.DataGridViewTextBoxColumn416.HeaderText = "n127n"
        Me.DataGridViewTextBoxColumn416.Name = "DataGridViewTextBoxColumn416"
        '
        'DataGridViewTextBoxColumn417
        '
        Me.DataGridViewTextBoxColumn417.DataPropertyName = "n128n"
        Me.DataGridViewTextBoxColumn417.HeaderText = "n128n"
        Me.DataGridViewTextBoxColumn417.Name = "DataGridViewTextBoxColumn417"
        '
        'DataGridViewTextBoxColumn418
        '
        Me.DataGridViewTextBoxColumn418.DataPropertyName = "n129n"
        Me.DataGridViewTextBoxColumn418.HeaderText = "n129n"
        Me.DataGridViewTextBoxColumn418.Name = "DataGridViewTextBoxColumn418"
        '
        'DataGridViewTextBoxColumn419
        '
        Me.DataGridViewTextBoxColumn419.DataPropertyName = "n130n"
        Me.DataGridViewTextBoxColumn419.HeaderText = "n130n"
        Me.DataGridViewTextBoxColumn419.Name = "DataGridViewTextBoxColumn419"
        '
        'DataGridViewTextBoxColumn420
        '
        Me.DataGridViewTextBoxColumn420.DataPropertyName = "n131n"
        Me.DataGridViewTextBoxColumn420.HeaderText = "n131n"
        Me.DataGridViewTextBoxColumn420.Name = "DataGridViewTextBoxColumn420"
        '
        'DataGridViewTextBoxColumn421
        '
        Me.DataGridViewTextBoxColumn421.DataPropertyName = "n132n"
        Me.DataGridViewTextBoxColumn421.HeaderText = "n132n"
        Me.DataGridViewTextBoxColumn421.Name = "DataGridViewTextBoxColumn421"
        '
        'DataGridViewTextBoxColumn422
        '
        Me.DataGridViewTextBoxColumn422.DataPropertyName = "n133n"
        Me.DataGridViewTextBoxColumn422.HeaderText = "n133n"
        Me.DataGridViewTextBoxColumn422.Name = "DataGridViewTextBoxColumn422"
        '
        'DataGridViewTextBoxColumn423
        '
        Me.DataGridViewTextBoxColumn423.DataPropertyName = "n134n"
        Me.DataGridViewTextBoxColumn423.HeaderText = "n134n"
        Me.DataGridViewTextBoxColumn423.Name = "DataGridViewTextBoxColumn423"
        '
        'DataGridViewTextBoxColumn424
        '
        Me.DataGridViewTextBoxColumn424.DataPropertyName = "n135n"
        Me.DataGridViewTextBoxColumn424.HeaderText = "n135n"
        Me.DataGridViewTextBoxColumn424.Name = "DataGridViewTextBoxColumn424"
        '
        'DataGridViewTextBoxColumn425
        '
        Me.DataGridViewTextBoxColumn425.DataPropertyName = "n136n"
        Me.DataGridViewTextBoxColumn425.HeaderText = "n136n"
        Me.DataGridViewTextBoxColumn425.Name = "DataGridViewTextBoxColumn425"
        '
        'DataGridViewTextBoxColumn426
        '
        Me.DataGridViewTextBoxColumn426.DataPropertyName = "n137n"
        Me.DataGridViewTextBoxColumn426.HeaderText = "n137n"
        Me.DataGridViewTextBoxColumn426.Name = "DataGridViewTextBoxColumn426"
        '
        'DataGridViewTextBoxColumn427
        '
        Me.DataGridViewTextBoxColumn427.DataPropertyName = "n138n"
        Me.DataGridViewTextBoxColumn427.HeaderText = "n138n"
        Me.DataGridViewTextBoxColumn427.Name = "DataGridViewTextBoxColumn427"
        '
        'DataGridViewTextBoxColumn428
        '
        Me.DataGridViewTextBoxColumn428.DataPropertyName = "n139n"
        Me.DataGridViewTextBoxColumn428.HeaderText = "n139n"
        Me.DataGridViewTextBoxColumn428.Name = "DataGridViewTextBoxColumn428"
        '
        'DataGridViewTextBoxColumn429
        '
        Me.DataGridViewTextBoxColumn429.DataPropertyName = "n140n"
        Me.DataGridViewTextBoxColumn429.HeaderText = "n140n"
        Me.DataGridViewTextBoxColumn429.Name = "DataGridViewTextBoxColumn429"
        '
        'Form102
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1252, 728)
        Me.Controls.Add(Me.DersKapatmaOgrDataGridView)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.YanBranslarDataGridView)
        Me.Controls.Add(Me.UcretHatirlaGrupOgretmenDataGridView)
        Me.Controls.Add(Me.UcretHatirlaGrupDataGridView)
        Me.Controls.Add(Me.KonularDataGridView)
        Me.Controls.Add(Me.GrupDersOgrenciDataGridView)
        Me.Controls.Add(Me.MuhOgretmenUcretleriDataGridView)
        Me.Controls.Add(Me.MuhDersOgretmenDataGridView)
        Me.Controls.Add(Me.MuhDersOgrenciDataGridView)
        Me.Controls.Add(Me.Dgv)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DersKapatmaDataGridView)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.Controls.Add(Me.SaatlerDataGridView)
        Me.Controls.Add(Me.Label218)
        Me.Controls.Add(Me.DerslerDataGridView)
        Me.Controls.Add(Me.GrupAtamaDataGridView)
        Me.Controls.Add(Me.GrupDersDataGridView)
        Me.Controls.Add(Me.GrupDersOgretmenDataGridView)
        Me.Controls.Add(Me.OgrencilerDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form102"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grup Ders Duzenleme"
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupAtamaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupAtamaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GruplarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GruplarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgretmenUcretleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgretmenUcretleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KonularBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KonularDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgrenciYeniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgretmenYeniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcretHatirlaGrupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcretHatirlaGrupDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcretHatirlaGrupOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcretHatirlaGrupOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YanBranslarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YanBranslarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.BeklePanel.ResumeLayout(False)
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaOgrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaOgrDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
