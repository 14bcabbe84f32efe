''' <summary>
''' Tests for the loan screen, opened by Principal's fourth toolbar button after seeding readers
''' Maria (RG 777) and Joao (RG 888) and books Iracema and Dom Casmurro. Each test sets the RG and
''' book-code boxes and checks the labels and message boxes that btAlugar produces. Clicar collects
''' the text of every message box, so an empty list means the click raised no warning. Every test
''' runs through NaTela on a newly built database.
''' </summary>
Public Class AlugarTests

    Private Shared Function Abrir(ByVal rg As String, ByVal codigo As String) As Bibli.Alugar
        Leitor("Maria", 777)
        Leitor("Joao", 888)
        Livro("Iracema", "Alencar", "Romance", 1, 2)
        Livro("Dom Casmurro", "Machado", "Drama", 3, 4)
        Dim alugar = Tela.Abrir(Of Bibli.Alugar)(Function(p) p.ToolStripButton4)
        alugar.txtRGleitor.Text = rg
        alugar.txtCodLivro.Text = codigo
        Return alugar
    End Function

    <Fact>
    Public Sub AlugaMostrandoLeitorLivroEDatas()
        NaTela(Sub()
                   Dim tela = Abrir("888", "2")
                   tela.txtCodEmprestimo.Text = "5"
                   Assert.Empty(Clicar(tela.btAlugar))
                   ' RG 888 and code 2 select Joao and Dom Casmurro, and the return date shown is
                   ' exactly three days after today's loan date.
                   Assert.Equal({"Joao", "Dom Casmurro", "Drama", "Machado", CStr(Today), CStr(Today.AddDays(3))},
                                {tela.lblLeitorAluga.Text, tela.lblLivro.Text, tela.lblExibirGenero.Text, tela.lblExibirAutor.Text, tela.lblExibirDataEmprestimo.Text, tela.lblExibirDevolucao.Text})
                   tela.btCancelar.PerformClick()
                   ' Cancel empties all three input boxes, the loan code included.
                   Assert.Equal("", tela.txtRGleitor.Text & tela.txtCodLivro.Text & tela.txtCodEmprestimo.Text)
                   tela.btLeitor.PerformClick()
                   tela.btLivro.PerformClick()
                   ' The reader and book buttons open the two search screens beside the loan
                   ' screen.
                   Assert.True(Forms.Procurar_Leitor.Visible And Forms.ProcurarLivro.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub LeitorOuLivroDesconhecidoAvisa()
        NaTela(Sub()
                   Dim tela = Abrir("999", "2")
                   ' RG 999 matches no reader, and only the reader warning appears.
                   Assert.Equal({"Leitor não encontrado"}, Clicar(tela.btAlugar))
                   tela.txtRGleitor.Text = "777"
                   tela.txtCodLivro.Text = "9"
                   Assert.Equal({"Livro não encontrado"}, Clicar(tela.btAlugar))
                   ' The reader label already shows Maria although the book lookup failed, so the
                   ' reader is found and shown before the book is looked up.
                   Assert.Equal("Maria", tela.lblLeitorAluga.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RgOuCodigoIncompletoNaoAchaOutro()
        NaTela(Sub()
                   ' Ana's RG 7770 begins with 777, yet Maria is still the reader found, so the RG
                   ' must match exactly; an empty code matches neither book.
                   Dim tela = Abrir("777", "")
                   Leitor("Ana", 7770)
                   Assert.Equal({"Livro não encontrado"}, Clicar(tela.btAlugar))
                   Assert.Equal("Maria", tela.lblLeitorAluga.Text)
                   tela.txtRGleitor.Text = ""
                   tela.txtCodLivro.Text = "2"
                   ' An empty RG finds no reader, even though reader rows exist.
                   Assert.Equal({"Leitor não encontrado"}, Clicar(tela.btAlugar))
               End Sub)
    End Sub

    <Fact>
    Public Sub LeituraQueFalhaFechaAConexao()
        NaTela(Sub()
                   Dim tela = Abrir("5", "2")
                   ' This reader row holds only its RG, with every other column left null, so
                   ' reading it makes the click throw InvalidCastException.
                   Executar("insert into cadastro_leitor (rgLeitor) values (5)")
                   Assert.Throws(Of InvalidCastException)(Sub() tela.btAlugar.PerformClick())
                   tela.txtRGleitor.Text = "888"
                   ' A retry with RG 888 then works with no warning, which shows that the failure
                   ' did not leave the shared connection unusable.
                   Assert.Empty(Clicar(tela.btAlugar))
                   Assert.Equal("Joao", tela.lblLeitorAluga.Text)
               End Sub)
    End Sub

End Class
