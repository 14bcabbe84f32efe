''' <summary>
''' Works as a launcher: each toolbar button calls Show on a separate form, and each timer tick
''' rewrites a clock label with the current time of day. The handlers share no state and need no
''' call order between them.
''' </summary>
Public Class Principal

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Cadastro_Usuario.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Cadastro_Leitor.Show()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Cadastro_Livro.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The hour, minute and second values are integers that are converted to String on
        ' assignment, so no zero padding is added.
        Dim _horas, _minutos, _segundos As String

        _horas = TimeOfDay.Hour
        _minutos = TimeOfDay.Minute
        _segundos = TimeOfDay.Second

        ' At 9:05:03 the label reads "9 : 5 : 3". The label changes only when the timer fires.
        lblRelogio.Text = _horas & " : " & _minutos & " : " & _segundos

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Alugar.Show()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ProcurarLivro.Show()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Procurar_Leitor.Show()
    End Sub
End Class
