Imports System.Data.OleDb
Public Class ProcurarLivro
    ''' <summary>
    ''' Scratch values for the navigation handlers; each handler reloads them from the grid before
    ''' use, so nothing carries between clicks.
    ''' </summary>
    Dim count As Integer
    Dim i As Integer
   

    Private Sub DataGridViewLivro_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewLivro.CellContentClick


    End Sub

    Private Sub btnPrimeiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimeiro.Click
        'Método que desloca o cursor para a primeira linha

        DataGridViewLivro.CurrentRow.Selected = False
        ' Clears the old row's highlight, then moves to row 0; this assumes the grid has at least
        ' one row.
        DataGridViewLivro.CurrentCell = DataGridViewLivro.Rows(0).Cells(0)
    End Sub

    Private Sub btnUltimo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltimo.Click

        'Método que desloca o cursor para a última linha
        DataGridViewLivro.CurrentRow.Selected = False
        count = DataGridViewLivro.RowCount
        ' Row indexes start at zero, so a RowCount of 5 puts the last row at Rows(4).
        DataGridViewLivro.CurrentCell = DataGridViewLivro.Rows(count - 1).Cells(0)
    End Sub

    Private Sub btnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior.Click
        DataGridViewLivro.CurrentRow.Selected = False
        i = DataGridViewLivro.CurrentRow.Index
        ' On the first row i is 0, so i - 1 is -1 and the message shows instead of a move.
        If (i - 1) < 0 Then
            MessageBox.Show("Primeiro Leivro")
        Else
            DataGridViewLivro.CurrentCell = DataGridViewLivro.Rows(i - 1).Cells(0)

        End If

    End Sub

    Private Sub btnProximo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProximo.Click

        DataGridViewLivro.CurrentRow.Selected = False
        count = DataGridViewLivro.RowCount
        i = DataGridViewLivro.CurrentRow.Index
        ' With 5 rows and the cursor on index 4, i + 1 is 5, which is not below the count, so the
        ' message shows.
        If (i + 1) >= count Then
            MessageBox.Show("Ultimo Registro")
        Else
            DataGridViewLivro.CurrentCell = DataGridViewLivro.Rows(i + 1).Cells(0)
        End If


    End Sub

    Private Sub btnProcurar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ProcurarLivro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtProcurarLivro.Focus()
        atualizarLivro()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        'Botão apagar no formulario Procurar Livro

        Try
            selesaoLivro = "delete from cadastro_Livro where codLivro=?"
            Dim comando As New OleDbCommand(selesaoLivro, dbcon)
            ' Deletes the book of the selected row, whose first cell holds its code; the box holds a
            ' title. OLE DB binds parameters by the position of each ?, not by this name.
            comando.Parameters.AddWithValue("codLivro", DataGridViewLivro.CurrentRow.Cells(0).Value)
            dbcon.Open()

            comando.ExecuteNonQuery()
            ' Closing here lets later handlers call Open again, since an open OLE DB connection
            ' refuses a second Open.
            dbcon.Close()
            MessageBox.Show("Exclusão ok")
            DataGridViewLivro.Rows.Clear()
            atualizarLivro()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "erro na exclusão")

            ' Also closed on failure, so the shared connection is not left open for the next
            ' query.
            dbcon.Close()

        End Try
        ' Clearing the box raises TextChanged, which reruns the search with an empty pattern.
        txtProcurarLivro.Clear()
        txtProcurarLivro.Focus()


    End Sub

    Private Sub txtProcurarLivro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProcurarLivro.TextChanged
        'Caixa de texto para procurar livro no banco de dados a medida que eu digito.


        txtProcurarLivro.Focus()

        Dim cmd As OleDbCommand
        Dim procuraLivro As String = txtProcurarLivro.Text
        Dim busca As String = "select * from cadastro_livro where tituloLivro like ?"
        cmd = New OleDbCommand(busca, dbcon)
        ' The trailing % makes a prefix match: "Dom" finds titles starting with "Dom", and an
        ' empty box gives "%", matching every title.
        cmd.Parameters.AddWithValue("tituloLivro", procuraLivro & "%")
        dbcon.Open()
        dr = cmd.ExecuteReader()


        ' The grid is emptied only when something matched, so a search with no hits leaves the
        ' previous rows showing.
        If dr.HasRows Then
            DataGridViewLivro.Rows.Clear()
            While dr.Read()


                ' Values go in the grid's column order with the code first, which the delete
                ' handler reads from cell 0.
                DataGridViewLivro.Rows.Add(dr("codLivro"), dr("tituloLivro"), dr("generoLivro"), dr("autorLivro"), dr("exemplarLivro"), dr("volumeLivro"))


            End While
        Else
            MessageBox.Show("Leitor não encontrado")


        End If

        dbcon.Close()


    End Sub
End Class
