''' <summary>
''' Tests for the book registration screen, opened by Principal's third toolbar button on an empty
''' book table; the exemplar box is the field varied to make the insert fail.
''' </summary>
Public Class CadastroLivroTests

    Private Shared Function Preencher(ByVal exemplar As String) As Bibli.Cadastro_Livro
        Dim tela = Abrir(Of Bibli.Cadastro_Livro)(Function(p) p.ToolStripButton3)
        tela.txtTitulo.Text = "Iracema"
        tela.txtAutor.Text = "Alencar"
        tela.ComboBoxGenero.Text = "Romance"
        tela.txtVolume.Text = "1"
        tela.txtExemplar.Text = exemplar
        Return tela
    End Function

    <Fact>
    Public Sub LivroCadastradoApareceEmProcurarLivro()
        NaTela(Sub()
                   Dim tela = Preencher("2")
                   Assert.Equal({"Livro cadastrado"}, Clicar(tela.btCadastrar))
                   Assert.Equal("", tela.txtTitulo.Text & tela.txtAutor.Text & tela.txtVolume.Text & tela.txtExemplar.Text)
                   tela.btnLivros.PerformClick()
                   ' The grid shows code|title|genre|author|exemplar|volume, so exemplar 2 comes
                   ' before volume 1; code 1 is the first key of the empty table.
                   Assert.Equal({"1|Iracema|Romance|Alencar|2|1"}, Linhas(Forms.ProcurarLivro.DataGridViewLivro))
               End Sub)
    End Sub

    <Fact>
    Public Sub ExemplarComLetrasNaoCadastraEMantemOsCampos()
        NaTela(Sub()
                   Dim tela = Preencher("dois")
                   ' Letters in the exemplar box make the insert fail; the fields stay filled and
                   ' the table stays empty.
                   Assert.StartsWith("Livro não cadastrado: ", Clicar(tela.btCadastrar).Single())
                   Assert.Equal("IracemaAlencar1dois", tela.txtTitulo.Text & tela.txtAutor.Text & tela.txtVolume.Text & tela.txtExemplar.Text)
                   Assert.Empty(Executar("select tituloLivro from cadastro_livro"))
               End Sub)
    End Sub

End Class
