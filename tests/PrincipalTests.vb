Imports System.Text.RegularExpressions

Public Class PrincipalTests

    <Fact>
    Public Sub RelogioAndaEBotoesAbremAsTelas()
        NaTela(Sub()
                   Dim tela = Forms.Principal
                   tela.Show()
                   ' Waits up to two seconds for Timer1's first tick to replace the label's
                   ' starting text, Relogio.
                   Dim fim = Now.AddSeconds(2)
                   While tela.lblRelogio.Text = "Relogio" And Now < fim
                       Application.DoEvents()
                   End While
                   ' Hour, minute and second are unpadded, one or two digits each, separated by '
                   ' : '.
                   Assert.Matches("^\d{1,2} : \d{1,2} : \d{1,2}$", tela.lblRelogio.Text)
                   Assert.Equal(CStr(TimeOfDay.Hour), tela.lblRelogio.Text.Split(" "c)(0))
                   ' Each of the six toolbar buttons opens one screen.
                   For Each botao In {tela.ToolStripButton1, tela.ToolStripButton2, tela.ToolStripButton3, tela.ToolStripButton4, tela.ToolStripButton5, tela.ToolStripButton6}
                       botao.PerformClick()
                   Next
                   ' Ordinal order puts ProcurarLivro before Procurar_Leitor because 'L' sorts
                   ' before '_'; Procurar_Usuarios is not among the six.
                   Assert.Equal({"Alugar", "Cadastro_Leitor", "Cadastro_Livro", "Cadastro_Usuario", "Principal", "ProcurarLivro", "Procurar_Leitor"},
                                Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).Select(Function(f) f.GetType().Name).OrderBy(Function(n) n, StringComparer.Ordinal))
               End Sub)
    End Sub

End Class
