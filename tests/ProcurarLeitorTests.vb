''' <summary>
''' Tests for the reader search screen, opened by Principal's sixth toolbar button over readers Ana,
''' Anabela and Bia (RG 1, 2 and 3). Their addresses and phones come from the Leitor helper. The
''' tests cover filtering by name prefix, the navigation buttons and deletion by name.
''' </summary>
Public Class ProcurarLeitorTests

    Private Shared Function Abrir() As Bibli.Procurar_Leitor
        Leitor("Ana", 1)
        Leitor("Anabela", 2)
        Leitor("Bia", 3)
        Return Tela.Abrir(Of Bibli.Procurar_Leitor)(Function(p) p.ToolStripButton6)
    End Function

    <Fact>
    Public Sub ListaTodosEFiltraPeloInicioDoNome()
        NaTela(Sub()
                   Dim tela = Abrir()
                   Assert.Equal({"1|Ana|Rua Ana|2", "2|Anabela|Rua Anabela|3", "3|Bia|Rua Bia|4"}, Linhas(tela.DataGridViewLeitor))
                   ' Typing filters by name prefix without a message: Ana keeps Ana and Anabela.
                   Assert.Empty(Digitar(tela.txtProcurarLeitor, "Ana"))
                   Assert.Equal({"1|Ana|Rua Ana|2", "2|Anabela|Rua Anabela|3"}, Linhas(tela.DataGridViewLeitor))
                   ' A prefix with no match gives a warning and leaves the last filtered rows in
                   ' place.
                   Assert.Equal({"Leitor não encontrado"}, Digitar(tela.txtProcurarLeitor, "Z"))
                   Assert.Equal(2, tela.DataGridViewLeitor.RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub BotoesParamNasPontas()
        NaTela(Sub()
                   Dim tela = Abrir()
                   ' Ultimo selects row 2, and Proximo there gives a warning without moving.
                   Assert.Empty(Clicar(tela.btUltimo))
                   Assert.Equal(2, tela.DataGridViewLeitor.CurrentRow.Index)
                   Assert.Equal({"Ultimo Leitor"}, Clicar(tela.btProximo))
                   Assert.Empty(Clicar(tela.btAnterior))
                   Assert.Equal(1, tela.DataGridViewLeitor.CurrentRow.Index)
                   Assert.Empty(Clicar(tela.btPrimeiro))
                   ' Primeiro goes to row 0, where Anterior gives a warning; Proximo then reaches
                   ' row 1.
                   Assert.Equal({"primeiro Leitor"}, Clicar(tela.btAnterior))
                   Assert.Empty(Clicar(tela.btProximo))
                   Assert.Equal(1, tela.DataGridViewLeitor.CurrentRow.Index)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletarRemoveSoONomeExato()
        NaTela(Sub()
                   Dim tela = Abrir()
                   Digitar(tela.txtProcurarLeitor, "Ana")
                   ' With Ana typed, delete removes only the exact name Ana, not Anabela, and the
                   ' grid is reloaded with every remaining reader rather than the filtered list.
                   Assert.Equal({"Exclusão ok"}, Clicar(tela.btApagar))
                   Assert.Equal({"2|Anabela|Rua Anabela|3", "3|Bia|Rua Bia|4"}, Linhas(tela.DataGridViewLeitor))
                   Assert.Equal({"Anabela", "Bia"}, Executar("select nomeLeitor from cadastro_leitor"))
               End Sub)
    End Sub

End Class
