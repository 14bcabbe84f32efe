Imports System.Data.OleDb
Module Conexao

    Public dbcon As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Bibli.mdb")
    Public dr As OleDbDataReader
    Public selesaoLeitor, selesaoLivro, selesaoUsuario As String

    Public Sub Main()
        Application.Run(Principal)
    End Sub

    'Limpa o grid de cada tela de procura e o preenche com todos os registros da tabela
    Public Sub atualizarLeitor()
        preencher(Procurar_Leitor.DataGridViewLeitor, "cadastro_leitor", "rgLeitor", "nomeLeitor", "enderecoLeitor", "telefoneLeitor")
    End Sub

    Public Sub atualizarLivro()
        preencher(ProcurarLivro.DataGridViewLivro, "cadastro_livro", "codLivro", "tituloLivro", "generoLivro", "autorLivro", "exemplarLivro", "volumeLivro")
    End Sub

    Public Sub atualizarUsuario()
        preencher(Procurar_Usuarios.DataGridViewUsuarios, "cadastro_usuario", "nomeUsuario", "rgUsuario", "funcaoUsuario")
    End Sub

    'Cada coluna do grid recebe o campo de mesma posicao em colunas
    Private Sub preencher(ByVal grid As DataGridView, ByVal tabela As String, ByVal ParamArray colunas As String())
        grid.Rows.Clear()
        dbcon.Open()
        dr = New OleDbCommand("select * from " & tabela, dbcon).ExecuteReader()
        While dr.Read()
            Dim valores(colunas.Length - 1) As Object
            For i As Integer = 0 To colunas.Length - 1
                valores(i) = dr(colunas(i))
            Next
            grid.Rows.Add(valores)
        End While
        dbcon.Close()
    End Sub

End Module
