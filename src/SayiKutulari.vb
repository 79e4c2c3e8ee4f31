Module SayiKutulari
    ''' <summary>
    ''' Takes the number typed into each box in as its Value, kept within its Minimum and Maximum, as
    ''' reading Value does on Windows. Under Mono a box can leave a typed number out of Value, and the
    ''' Labels that serve as buttons take no focus from it.
    ''' </summary>
    Sub YazilanSayiyiAl(ByVal ParamArray Kutular() As NumericUpDown)
        For Each Kutu As NumericUpDown In Kutular
            If IsNumeric(Kutu.Text) Then Kutu.Value = Math.Max(Kutu.Minimum, Math.Min(Kutu.Maximum, CDec(Kutu.Text)))
        Next
    End Sub
End Module
