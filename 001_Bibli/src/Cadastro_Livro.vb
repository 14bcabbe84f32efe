' Inserts one book, taken from the form's text boxes and genre combo box, into the cadastro_livro
' table through the shared OleDb connection dbcon. The connection is opened just for the insert
' and closed on both success and failure, and a failed insert leaves the fields untouched for
' correction.
Imports System.Data.OleDb

Public Class Cadastro_Livro
    Dim codigo As Integer

    Private Sub Cadastro_Livro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Saves one book from the fields. The grid reset and field clearing below run only when the
    ''' insert succeeded.
    ''' </summary>
    Private Sub btCadastrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCadastrar.Click

        Dim comandoLivro As OleDbCommand

        ' OleDb binds parameters by position, not by name, so the AddWithValue calls below must
        ' stay in the same order as this column list.
        selesaoLivro = "insert into cadastro_livro (tituloLivro, autorLivro, generoLivro, volumeLivro, exemplarLivro) values(@tituloLivro, @autorLivro, @generoLivro, @volumeLivro, @exemplarLivro)"

        comandoLivro = New OleDbCommand(selesaoLivro, dbcon)

        comandoLivro.Parameters.AddWithValue("@tituloLivro", txtTitulo.Text)
        comandoLivro.Parameters.AddWithValue("@autorLivro", txtAutor.Text)
        comandoLivro.Parameters.AddWithValue("@generoLivro", ComboBoxGenero.Text)
        ' Volume and copy number go in as text, so converting them to the column types is left to
        ' the provider.
        comandoLivro.Parameters.AddWithValue("@volumeLivro", txtVolume.Text)
        comandoLivro.Parameters.AddWithValue("@exemplarLivro", txtExemplar.Text)

        Try
            dbcon.Open()
            comandoLivro.ExecuteNonQuery()
            dbcon.Close()
            MessageBox.Show("Livro cadastrado")

        Catch erro As Exception
            MessageBox.Show(erro.Message, "Livro não cadastrado")
            ' Closing here as well keeps the next click's Open from failing on a connection left
            ' open.
            dbcon.Close()
            Exit Sub
        End Try
        'Limpando datarid de quando clicar em Livros apareca somente atualizado
        ProcurarLivro.DataGridViewLivro.Rows.Clear()
        'limpando os campos
        txtTitulo.Clear()
        ' The genre combo box is not cleared, so the last chosen genre stays selected for the next
        ' book.
        txtAutor.Clear()
        txtExemplar.Clear()
        txtVolume.Clear()
        txtTitulo.Focus()
    End Sub

    Private Sub btnLivros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLivros.Click
        ' This shows the default instance of ProcurarLivro, the same one whose grid is cleared
        ' after a successful insert.
        ProcurarLivro.Show()
    End Sub

    Private Sub btAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAlterar.Click

    End Sub

    Private Sub btApagar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
