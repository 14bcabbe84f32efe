''' <summary>
''' Tests for the book search screen, opened by Principal's fifth toolbar button over Iracema and
''' Dom Casmurro, codes 1 and 2. The tests cover filtering by title prefix, the navigation buttons
''' and deletion of the selected book.
''' </summary>
Public Class ProcurarLivroTests

    Private Shared Function Abrir() As Bibli.ProcurarLivro
        Livro("Iracema", "Alencar", "Romance", 1, 2)
        Livro("Dom Casmurro", "Machado", "Drama", 3, 4)
        Return Tela.Abrir(Of Bibli.ProcurarLivro)(Function(p) p.ToolStripButton5)
    End Function

    <Fact>
    Public Sub ListaTodosEFiltraPeloInicioDoTitulo()
        NaTela(Sub()
                   Dim tela = Abrir()
                   ' Rows read code|title|genre|author|exemplar|volume, so Iracema shows exemplar
                   ' 2 before volume 1.
                   Assert.Equal({"1|Iracema|Romance|Alencar|2|1", "2|Dom Casmurro|Drama|Machado|4|3"}, Linhas(tela.DataGridViewLivro))
                   Assert.Empty(Digitar(tela.txtProcurarLivro, "Dom"))
                   Assert.Equal({"2|Dom Casmurro|Drama|Machado|4|3"}, Linhas(tela.DataGridViewLivro))
               End Sub)
    End Sub

    <Fact>
    Public Sub SemResultadoAvisaEMantemAsLinhas()
        NaTela(Sub()
                   Dim tela = Abrir()
                   ' A title with no match gives the same reader warning text as the reader screen
                   ' and leaves both rows.
                   Assert.Equal({"Leitor não encontrado"}, Digitar(tela.txtProcurarLivro, "Z"))
                   Assert.Equal(2, tela.DataGridViewLivro.RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub BotoesParamNasPontas()
        NaTela(Sub()
                   Dim tela = Abrir()
                   Assert.Empty(Clicar(tela.btnUltimo))
                   Assert.Equal(1, tela.DataGridViewLivro.CurrentRow.Index)
                   ' At the last row Proximo gives a warning, and at the first row Anterior gives
                   ' its own warning text.
                   Assert.Equal({"Ultimo Registro"}, Clicar(tela.btnProximo))
                   Assert.Empty(Clicar(tela.btnPrimeiro))
                   Assert.Equal({"Primeiro Leivro"}, Clicar(tela.btnAnterior))
                   Assert.Empty(Clicar(tela.btnProximo))
                   Assert.Equal(1, tela.DataGridViewLivro.CurrentRow.Index)
                   ' Moving back from row 1 to row 0 gives no warning; only a move past an end
                   ' does.
                   Assert.Empty(Clicar(tela.btnAnterior))
                   Assert.Equal(0, tela.DataGridViewLivro.CurrentRow.Index)
               End Sub)
    End Sub

    <Fact>
    Public Sub ApagarRemoveOLivroSelecionado()
        NaTela(Sub()
                   Dim tela = Abrir()
                   Digitar(tela.txtProcurarLivro, "Dom")
                   ' Filtering to Dom leaves it as the selected row, so delete removes that book
                   ' and the reload shows Iracema alone.
                   Assert.Equal({"Exclusão ok"}, Clicar(tela.btnDelete))
                   Assert.Equal({"1|Iracema|Romance|Alencar|2|1"}, Linhas(tela.DataGridViewLivro))
                   Assert.Equal({"Iracema"}, Executar("select tituloLivro from cadastro_livro"))
               End Sub)
    End Sub

End Class
