Imports System.Data.OleDb
Public Class Procurar_Leitor
    ''' <summary>
    ''' Both counters are re-read from the grid on each navigation click, so they hold only the
    ''' values from the last click.
    ''' </summary>
    Dim totalLeitores, indiceAtual As Integer

    Private Sub Procurar_Leitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.txtProcurarLeitor.Focus()
        atualizarLeitor()
    End Sub

    Private Sub txtProcurarLeitor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProcurarLeitor.TextChanged
        Me.txtProcurarLeitor.Focus()
        Dim sql As String
        Dim procuraLeitor As String
        procuraLeitor = Me.txtProcurarLeitor.Text
        ' OleDb binds "?" placeholders by position, so the name given to AddWithValue is not used.
        sql = "select * from cadastro_leitor where nomeLeitor like ?"
        Dim selecionarLeitor As New OleDbCommand(sql, dbcon)
        ' The trailing % makes this a prefix search: typing "Ana" matches "Ana Paula" but not
        ' "Mariana".
        selecionarLeitor.Parameters.AddWithValue("?", procuraLeitor & "%")
        dbcon.Open()
        dr = selecionarLeitor.ExecuteReader()
        ' The grid is cleared only when rows are found, so after a failed search the previous
        ' results stay visible under the message.
        If (dr.HasRows) Then
            Me.DataGridViewLeitor.Rows.Clear()
            While dr.Read()
                ' Values are added by position, so this order must match the grid's column order.
                DataGridViewLeitor.Rows.Add(dr("rgLeitor"), dr("nomeLeitor"), dr("enderecoLeitor"), dr("telefoneLeitor"))
            End While

        Else
            MessageBox.Show("Leitor não encontrado")
        End If
        dbcon.Close()
    End Sub

    Private Sub btPrimeiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPrimeiro.Click
        Me.DataGridViewLeitor.CurrentRow.Selected = False
        Me.DataGridViewLeitor.CurrentCell = Me.DataGridViewLeitor.Rows(0).Cells(0)
    End Sub

    Private Sub btProximo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btProximo.Click
        Me.DataGridViewLeitor.CurrentRow.Selected = False
        totalLeitores = DataGridViewLeitor.RowCount
        indiceAtual = DataGridViewLeitor.CurrentRow.Index
        ' With 5 rows, index 4 gives 5 >= 5 and shows the message, while index 3 moves to row 4.
        If (indiceAtual + 1 >= totalLeitores) Then
            MessageBox.Show("Ultimo Leitor")
        Else
            Me.DataGridViewLeitor.CurrentCell = Me.DataGridViewLeitor.Rows(indiceAtual + 1).Cells(0)
        End If
    End Sub

    Private Sub btUltimo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUltimo.Click
        Me.DataGridViewLeitor.CurrentRow.Selected = False
        totalLeitores = DataGridViewLeitor.RowCount
        ' RowCount - 1 is the last row's index, so 5 rows select row 4.
        Me.DataGridViewLeitor.CurrentCell = Me.DataGridViewLeitor.Rows(totalLeitores - 1).Cells(0)
    End Sub


    Private Sub btAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAnterior.Click
        Me.DataGridViewLeitor.CurrentRow.Selected = False
        indiceAtual = DataGridViewLeitor.CurrentRow.Index
        ' On row 0 the selection stays put and only the message is shown.
        If (indiceAtual - 1 < 0) Then
            MessageBox.Show("primeiro Leitor")
        Else
            Me.DataGridViewLeitor.CurrentCell = Me.DataGridViewLeitor.Rows(indiceAtual - 1).Cells(0)
        End If
    End Sub


    Private Sub btApagar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btApagar.Click
        Try
            ' Deletion matches the whole search-box text against the name exactly, not the
            ' selected grid row, so every reader with that exact name is removed.
            selesaoLeitor = "delete from cadastro_Leitor where nomeLeitor=?"
            Dim comando As New OleDbCommand(selesaoLeitor, dbcon)
            comando.Parameters.AddWithValue("?", Me.txtProcurarLeitor.Text)
            dbcon.Open()
            comando.ExecuteNonQuery()
            dbcon.Close()
            MessageBox.Show("Exclusão ok")
            Me.DataGridViewLeitor.Rows.Clear()
            atualizarLeitor()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "erro na exclusão")
            ' Closing here lets the next Open succeed, because Open throws on a connection that is
            ' already open.
            dbcon.Close()
        End Try
        ' Clearing the box raises TextChanged, which searches with "%" and lists every reader
        ' whose name is not null.
        Me.txtProcurarLeitor.Clear()
        Me.txtProcurarLeitor.Focus()
    End Sub
End Class
