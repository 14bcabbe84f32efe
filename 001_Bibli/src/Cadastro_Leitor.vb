' Saves a new reader record from this form's fields into the cadastro_Leitor table, using the
' shared connection dbcon and the SQL variable selesaoLeitor held outside this class. After a
' successful insert it clears the grid on the Procurar_Leitor form, calls atualizarLeitor and
' empties the inputs. The Leitores button opens that same search form.
Imports System.Data.OleDb
Public Class Cadastro_Leitor

    Private Sub btCadastrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCadastrar.Click

        selesaoLeitor = "insert into cadastro_Leitor (nomeLeitor, " & _
                               "enderecoLeitor, numeroLeitor, BairroLeitor, cepLeitor, cidadeLeitor, " & _
                               "estadoLeitor, rgLeitor, " & _
                               "telefoneLeitor, obsLeitor) " & _
                               "values (@nomeLeitor, @enderecoLeitor, @numeroLeitor, " & _
                                       "@BairroLeitor, @cepLeitor, @cidadeLeitor, @estadoLeitor, " & _
                                       "@rgLeitor, @telefoneLeitor, @obsLeitor)"


        Dim insertCom As OleDbCommand = New OleDbCommand(selesaoLeitor, dbcon)

        ' OleDb binds parameters by position, not by name, so these calls must stay in the same
        ' order as the placeholders in the values list.
        insertCom.Parameters.AddWithValue("@nomeLeitor", txtNome.Text)
        insertCom.Parameters.AddWithValue("@enderecoLeitor", txtEnd.Text)
        insertCom.Parameters.AddWithValue("@numeroLeitor", txtNumero.Text)
        insertCom.Parameters.AddWithValue("@BairroLeitor", txtBairro.Text)
        insertCom.Parameters.AddWithValue("@cepLeitor", txtCEP.Text)
        insertCom.Parameters.AddWithValue("@cidadeLeitor", txtCidade.Text)
        insertCom.Parameters.AddWithValue("@estadoLeitor", ComboEstado.Text)
        insertCom.Parameters.AddWithValue("@rgLeitor", txtRG.Text)
        insertCom.Parameters.AddWithValue("@telefoneLeitor", txtTelefone.Text)
        insertCom.Parameters.AddWithValue("@obsLeitor", RichTextBoxObservasao.Text)

        Try
            ' The connection is opened only for this one insert and closed right after, before the
            ' success message.
            dbcon.Open()
            insertCom.ExecuteNonQuery()
            dbcon.Close()
            MessageBox.Show("Cadastrado com sucesso")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Não foi possivel cadastra - lo")
            ' Closing here lets a later click open the connection again, since Open on an already
            ' open connection throws. The fields keep what was typed, to be corrected.
            dbcon.Close()
            Exit Sub
        End Try

        ' Reached only after a successful insert, because the Catch leaves the Sub.
        Procurar_Leitor.DataGridViewLeitor.Rows.Clear() 'limpar grid
        atualizarLeitor()

        ' ComboEstado is not cleared, so the chosen state carries over to the next entry.
        txtNome.Clear()
        txtEnd.Clear()
        txtNumero.Clear()
        txtBairro.Clear()
        txtCEP.Clear()
        txtCidade.Clear()
        txtRG.Clear()
        txtTelefone.Clear()
        RichTextBoxObservasao.Clear()
    End Sub

    Private Sub Cadastro_Leitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btLeitores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btLeitores.Click
        ' Uses the form's default instance, the same one whose grid was cleared after saving.
        Procurar_Leitor.Show()
    End Sub

    Private Sub btExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
