''' <summary>
''' Tests for the user search screen, which no toolbar button opens. Abrir reaches it through
''' btnUsuarios on the user registration screen and returns the default instance. Three users, each
''' a Balconista, are seeded first.
''' </summary>
Public Class ProcurarUsuariosTests

    Private Shared Function Abrir() As Bibli.Procurar_Usuarios
        Usuario("Ana", 1)
        Usuario("Anabela", 2)
        Usuario("Bia", 3)
        Tela.Abrir(Of Bibli.Cadastro_Usuario)(Function(p) p.ToolStripButton1).btnUsuarios.PerformClick()
        Return Forms.Procurar_Usuarios
    End Function

    <Fact>
    Public Sub ListaTodosEFiltraPeloInicioDoNome()
        NaTela(Sub()
                   Dim tela = Abrir()
                   Assert.True(tela.Visible)
                   ' Rows read name|RG|function.
                   Assert.Equal({"Ana|1|Balconista", "Anabela|2|Balconista", "Bia|3|Balconista"}, Linhas(tela.DataGridViewUsuarios))
                   Assert.Empty(Digitar(tela.txtProcurarUsuario, "Ana"))
                   Assert.Equal({"Ana|1|Balconista", "Anabela|2|Balconista"}, Linhas(tela.DataGridViewUsuarios))
                   ' Anz matches no name, gives the reader warning text and keeps the two Ana
                   ' rows.
                   Assert.Equal({"Leitor não encontrado"}, Digitar(tela.txtProcurarUsuario, "Anz"))
                   Assert.Equal(2, tela.DataGridViewUsuarios.RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub ApagarRemoveSoONomeExato()
        NaTela(Sub()
                   Dim tela = Abrir()
                   Digitar(tela.txtProcurarUsuario, "Ana")
                   ' Deleting with Ana typed removes only that exact name.
                   Assert.Equal({"Exclusão ok"}, Clicar(tela.btnApagarUsuario))
                   Assert.Equal({"Anabela|2|Balconista", "Bia|3|Balconista"}, Linhas(tela.DataGridViewUsuarios))
                   Assert.Equal({"Anabela", "Bia"}, Executar("select nomeUsuario from cadastro_usuario"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ApagarSemNomeMantemAListaDeUsuarios()
        NaTela(Sub()
                   Dim tela = Abrir()
                   ' With the search box empty, delete still reports success and all three rows
                   ' remain.
                   Assert.Equal({"Exclusão ok"}, Clicar(tela.btnApagarUsuario))
                   Assert.Equal(3, tela.DataGridViewUsuarios.RowCount)
               End Sub)
    End Sub

End Class
