Imports System.Data.OleDb


Public Class Procurar_Usuarios


    Private Sub DataGridViewUsuarios_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewUsuarios.CellContentClick

    End Sub

    Private Sub Procurar_Usuarios_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        atualizarUsuario()



    End Sub

    Private Sub btnApagarUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApagarUsuario.Click


        Try

            ' Deletes every row whose nomeUsuario equals the search box text exactly, so all users
            ' sharing that name are removed; a name with no match deletes nothing but still shows
            ' the success message.
            selesaoUsuario = "delete from cadastro_usuario where nomeUsuario=?"
            Dim cmdSelesao As OleDbCommand = New OleDbCommand(selesaoUsuario, dbcon)
            cmdSelesao.Parameters.AddWithValue("?", txtProcurarUsuario.Text)
            dbcon.Open()
            cmdSelesao.ExecuteNonQuery()
            dbcon.Close()

            MessageBox.Show("Exclusão ok")
            ' The grid is emptied before atualizarUsuario runs again after the delete.
            DataGridViewUsuarios.Rows.Clear()
            atualizarUsuario()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "erro na exclusão")

            ' Closing here too keeps a failed delete from leaving the shared connection open,
            ' since the next Open on an open connection would throw.
            dbcon.Close()
        End Try
        ' Clearing the box raises TextChanged, whose search then uses the pattern "%" and lists
        ' every user.
        txtProcurarUsuario.Clear()
        txtProcurarUsuario.Focus()
    End Sub

    Private Sub txtProcurarUsuario_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProcurarUsuario.TextChanged

        Dim cmdSelesao As OleDbCommand
        Dim selesaoUsuario As String
        Dim Nome As String = txtProcurarUsuario.Text

        selesaoUsuario = "select * from cadastro_usuario where nomeUsuario like ?"
        cmdSelesao = New OleDbCommand(selesaoUsuario, dbcon)
        ' The typed text becomes a prefix pattern: "Ana" matches "Ana" and "Anabela" but not
        ' "Mariana".
        cmdSelesao.Parameters.AddWithValue("?", Nome & "%")
        dbcon.Open()
        dr = cmdSelesao.ExecuteReader()

        ' When nothing matches, the grid keeps its previous rows and the message appears on that
        ' keystroke.
        If dr.HasRows = True Then

            DataGridViewUsuarios.Rows.Clear()


            Do While dr.Read


                DataGridViewUsuarios.Rows.Add(dr.Item("nomeUsuario"), _
                                              dr.Item("rgUsuario"), _
                                              dr.Item("funcaoUsuario"))


            Loop


        Else

            MessageBox.Show("Leitor não encontrado")

        End If
        dbcon.Close()

        txtProcurarUsuario.Focus()


    End Sub

    Private Sub btnProcurarUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
