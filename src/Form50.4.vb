' Refills the TaksitPlanlari table on a Label18 click through one of three table-adapter queries
' picked by radio button, then captions Label7, sorts the grid and calls TaksitTabloToplaBul.
Partial Public Class Form50
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker

    ''' <summary>
    ''' The checks are separate Ifs, so if several buttons were checked each query would run and the
    ''' last one's rows and caption would stay; with none checked, the earlier rows remain.
    ''' </summary>
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        If RadioButton1.Checked = True Then
            Me.TaksitPlanlariTableAdapter.Fill(Me.Database3DataSet.TaksitPlanlari)
            Label7.Text = "Odemesi Yapilmamis Butun Taksitlerin Dokumu (Vadesi Gelmeyenler de Dahil)"
        End If
        If RadioButton2.Checked = True Then
            Me.TaksitPlanlariTableAdapter.VadesiGecmisler(Me.Database3DataSet.TaksitPlanlari, CDate(Format(Today.Date, "Short date")))
            Label7.Text = Format(Today.Date, "Short date") & " Tarihi Itibariyle Vadesi Gecmis Taksitlerin Dokumu"
        End If
        If RadioButton3.Checked = True Then
            ' Both bounds pass through CDate on the pickers' text, so that text must parse as a
            ' date in the current culture.
            Me.TaksitPlanlariTableAdapter.IkiTarihArasi(Me.Database3DataSet.TaksitPlanlari, CDate(Format(DateTimePicker1.Text, "Short date")), CDate(Format(DateTimePicker2.Text, "Short date")))
            Label7.Text = Format(DateTimePicker1.Text, "Short date") & " - " & Format(DateTimePicker2.Text, "Short date") & " Tarihleri Arasi Taksitler Dokumu"
        End If
        ' Columns(3) is the fourth grid column.
        TaksitPlanlariDataGridView.Sort(TaksitPlanlariDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        TaksitTabloToplaBul()
    End Sub
End Class
