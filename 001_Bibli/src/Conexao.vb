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
        Procurar_Leitor.DataGridViewLeitor.Rows.Clear()
        dbcon.Open()
        dr = New OleDbCommand("select * from cadastro_leitor", dbcon).ExecuteReader()
        While dr.Read()
            Procurar_Leitor.DataGridViewLeitor.Rows.Add(dr("rgLeitor"), dr("nomeLeitor"), dr("enderecoLeitor"), dr("telefoneLeitor"))
        End While
        dbcon.Close()
    End Sub

    Public Sub atualizarLivro()
        ProcurarLivro.DataGridViewLivro.Rows.Clear()
        dbcon.Open()
        dr = New OleDbCommand("select * from cadastro_livro", dbcon).ExecuteReader()
        While dr.Read()
            ProcurarLivro.DataGridViewLivro.Rows.Add(dr("codLivro"), dr("tituloLivro"), dr("generoLivro"), dr("autorLivro"), dr("exemplarLivro"), dr("volumeLivro"))
        End While
        dbcon.Close()
    End Sub

    Public Sub atualizarUsuario()
        Procurar_Usuarios.DataGridViewUsuarios.Rows.Clear()
        dbcon.Open()
        dr = New OleDbCommand("select * from cadastro_usuario", dbcon).ExecuteReader()
        While dr.Read()
            Procurar_Usuarios.DataGridViewUsuarios.Rows.Add(dr("nomeUsuario"), dr("rgUsuario"), dr("funcaoUsuario"))
        End While
        dbcon.Close()
    End Sub

End Module
