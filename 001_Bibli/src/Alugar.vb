Imports System.Data.OleDb
Public Class Alugar

    Private Sub Alugar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btLeitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLeitor.Click
        Procurar_Leitor.Show()

    End Sub

    Private Sub btLivro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLivro.Click
        ProcurarLivro.Show()
    End Sub

    Private Sub btAlugar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAlugar.Click

        Dim cmdLeitor As OleDbCommand
        Dim cmdLivro As OleDbCommand
        'Variaveis de CODIGO LEITOR
        Dim sqlLeitor As String
        'Variaveis do CODIGO LIVRO
        Dim sqlLivro As String
        Dim codLivro As String


        Dim rgLeitor As String
        rgLeitor = txtRGleitor.Text
        sqlLeitor = "select * from cadastro_leitor where rgLeitor like ?"
        cmdLeitor = New OleDbCommand(sqlLeitor, dbcon)
        ' Without a wildcard, like matches the whole RG only; OleDb binds the "?" by position, not by
        ' this name.
        cmdLeitor.Parameters.AddWithValue("@rgLeitor", rgLeitor)
        dbcon.Open()
        Try


            'Verificamos se exixte algum registra,
            'caso verdadeiro foi encontrado
            'caso falso não foi encontrado
            dr = cmdLeitor.ExecuteReader
            If dr.HasRows Then


                While dr.Read


                    lblLeitorAluga.Text = dr("nomeLeitor")


                End While


            Else
                MessageBox.Show("Leitor não encontrado")
            End If
        Finally
            dbcon.Close()
        End Try


        codLivro = txtCodLivro.Text
        sqlLivro = "select * from cadastro_livro where codLivro like ?"
        cmdLivro = New OleDbCommand(sqlLivro, dbcon)
        ' Same whole-value rule as the reader lookup: code "12" does not match "120".
        cmdLivro.Parameters.AddWithValue("@codLivro", codLivro)
        dbcon.Open()
        Try


            'Verificamos se exixte algum registra,
            'caso verdadeiro foi encontrado
            'caso falso não foi encontrado
            dr = cmdLivro.ExecuteReader
            If dr.HasRows Then


                While dr.Read


                    lblLivro.Text = dr("tituloLivro")


                    lblExibirGenero.Text = dr("generoLivro")
                    lblExibirAutor.Text = dr("autorLivro")
                End While


            Else
                MessageBox.Show("Livro não encontrado")
            End If
        Finally
            dbcon.Close()
        End Try


        'Datas 

        lblExibirDataEmprestimo.Text = Now.Date

        Dim diasAlugar As Integer = 3

        ' Date only, time dropped: a loan on the 10th is due on the 13th.
        lblExibirDevolucao.Text = DateTime.Now.Date.AddDays(diasAlugar)

    End Sub

    ''' <summary>
    ''' Only the three text boxes are cleared; the found name, book details and dates stay on
    ''' screen.
    ''' </summary>
    Private Sub btCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCancelar.Click


        txtCodEmprestimo.Clear()
        txtCodLivro.Clear()

        txtRGleitor.Clear()
    End Sub

End Class
