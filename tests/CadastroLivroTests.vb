Public Class CadastroLivroTests

    <Fact>
    Public Sub LivroCadastradoApareceEmProcurarLivro()
        NaTela(Sub()
                   Dim tela = Abrir(Of Bibli.Cadastro_Livro)(Function(p) p.ToolStripButton3)
                   tela.txtTitulo.Text = "Iracema"
                   tela.txtAutor.Text = "Alencar"
                   tela.ComboBoxGenero.Text = "Romance"
                   tela.txtVolume.Text = "1"
                   tela.txtExemplar.Text = "2"
                   Assert.Equal({"Livro cadastrado"}, Clicar(tela.btCadastrar))
                   Assert.Equal("", tela.txtTitulo.Text & tela.txtAutor.Text & tela.txtVolume.Text & tela.txtExemplar.Text)
                   tela.btnLivros.PerformClick()
                   Assert.Equal({"1|Iracema|Romance|Alencar|2|1"}, Linhas(Forms.ProcurarLivro.DataGridViewLivro))
               End Sub)
    End Sub

End Class
