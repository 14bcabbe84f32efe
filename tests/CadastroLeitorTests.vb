''' <summary>
''' Tests for the reader registration screen, opened by Principal's second toolbar button after
''' seeding reader Joao (RG 1), so the new row gets codLeitor 2. Preencher fills every field and
''' takes the house number as text, the one field the tests vary to make the insert fail.
''' </summary>
Public Class CadastroLeitorTests

    Private Shared Function Preencher(ByVal numero As String) As Bibli.Cadastro_Leitor
        Leitor("Joao", 1)
        Dim tela = Abrir(Of Bibli.Cadastro_Leitor)(Function(p) p.ToolStripButton2)
        tela.txtNome.Text = "Maria"
        tela.txtEnd.Text = "Rua A"
        tela.txtNumero.Text = numero
        tela.txtBairro.Text = "Centro"
        tela.txtCEP.Text = "50000"
        tela.txtCidade.Text = "Recife"
        tela.ComboEstado.Text = "PE"
        tela.txtRG.Text = "777"
        tela.txtTelefone.Text = "5555"
        tela.RichTextBoxObservasao.Text = "Nada"
        Return tela
    End Function

    ''' <summary>
    ''' Joins the text boxes only; ComboEstado is left out, which is why PE is missing from the
    ''' string of kept fields below.
    ''' </summary>
    Private Shared Function Campos(ByVal tela As Bibli.Cadastro_Leitor) As String
        Return tela.txtNome.Text & tela.txtEnd.Text & tela.txtNumero.Text & tela.txtBairro.Text & tela.txtCEP.Text & tela.txtCidade.Text & tela.txtRG.Text & tela.txtTelefone.Text & tela.RichTextBoxObservasao.Text
    End Function

    <Fact>
    Public Sub CadastraCadaValorEmSuaColunaEAtualizaOsLeitores()
        NaTela(Sub()
                   Dim tela = Preencher("10")
                   Assert.Equal({"Cadastrado com sucesso"}, Clicar(tela.btCadastrar))
                   ' The row is read back as one '|'-joined string, which shows that each box went
                   ' to its own column, the state included.
                   Assert.Equal({"Maria|Rua A|10|Centro|50000|Recife|PE|777|5555|Nada"},
                                Executar("select nomeLeitor || '|' || enderecoLeitor || '|' || numeroLeitor || '|' || BairroLeitor || '|' || cepLeitor || '|' || cidadeLeitor || '|' || estadoLeitor || '|' || rgLeitor || '|' || telefoneLeitor || '|' || obsLeitor from cadastro_leitor where codLeitor = 2"))
                   ' The register click itself refills the reader search grid in
                   ' rg|name|address|phone order; Joao's address and phone 2 come from the seeding
                   ' helper.
                   Assert.Equal({"1|Joao|Rua Joao|2", "777|Maria|Rua A|5555"}, Linhas(Forms.Procurar_Leitor.DataGridViewLeitor))
                   Assert.Equal("", Campos(tela))
                   tela.btLeitores.PerformClick()
                   ' Opening the list reloads it from the start, so it still holds two rows, not
                   ' four.
                   Assert.Equal(2, Forms.Procurar_Leitor.DataGridViewLeitor.RowCount)
               End Sub)
    End Sub

    <Fact>
    Public Sub NumeroComLetrasNaoCadastraEMantemOsCampos()
        NaTela(Sub()
                   Dim tela = Preencher("dez")
                   ' A house number written in letters makes the insert fail, and the message
                   ' carries the error text after the fixed prefix.
                   Assert.StartsWith("Não foi possivel cadastra - lo: ", Clicar(tela.btCadastrar).Single())
                   ' Nothing is cleared on failure.
                   Assert.Equal("MariaRua AdezCentro50000Recife7775555Nada", Campos(tela))
                   Assert.Equal({"Joao"}, Executar("select nomeLeitor from cadastro_leitor"))
               End Sub)
    End Sub

End Class
