Imports System.Data.OleDb
Public Class Cadastro_Usuario

    ''' <summary>
    ''' Inserts one user from the form fields, storing only the derived password hash, then resets
    ''' the form.
    ''' </summary>
    Private Sub btCadastrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCadastrar.Click
        selesaoUsuario = "insert into cadastro_usuario (nomeUsuario, funcaoUsuario, loginUsuario, senhaUsuario, rgUsuario) values(@nomeUsuario, @funcaoUsuario, @loginUsuario, @senhaUsuario, @rgUsuario)"
        Dim cadastroUsuario As New OleDbCommand(selesaoUsuario, dbcon)
        With cadastroUsuario
            ' OleDb binds parameters by position, not name, so these calls must keep the
            ' placeholders' order.
            .Parameters.AddWithValue("@nomeUsuario", txtNome.Text)
            .Parameters.AddWithValue("@funcaoUsuario", ComboBoxFuncao.Text)
            .Parameters.AddWithValue("@loginUsuario", txtLogin.Text)
            .Parameters.AddWithValue("@senhaUsuario", hashSenha(txtSenha.Text))
            .Parameters.AddWithValue("@rgUsuario", txtRG.Text)

            Try
                dbcon.Open()
                .ExecuteNonQuery()
                dbcon.Close()
                MessageBox.Show("Usuario cadastrado com sucesso")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Erro ao cadastrar usuario")
                dbcon.Close()
                ' Leaving early on failure keeps the typed values so they can be corrected and
                ' resubmitted.
                Exit Sub
            End Try

        End With
        dbcon.Close()
        ' After an insert, the user list shown in Procurar_Usuarios is emptied.
        Procurar_Usuarios.DataGridViewUsuarios.Rows.Clear()
        txtNome.Text = ""
        ComboBoxFuncao.Text = ""
        txtLogin.Text = ""
        txtSenha.Text = ""
        txtRG.Text = ""

    End Sub

    'A senha nao vai em texto: vai o sal e o hash PBKDF2 (SHA-256, 100000 voltas), em Base64, "sal:hash"
    Private Function hashSenha(ByVal senha As String) As String
        ' A salt size of 16 makes a fresh random salt per call, so equal passwords store different
        ' strings.
        Using pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes(senha, 16, 100000, Security.Cryptography.HashAlgorithmName.SHA256)
            ' Base64 turns the 16-byte salt into 24 characters and the 32-byte hash into 44,
            ' giving 69 characters with the colon.
            Return Convert.ToBase64String(pbkdf2.Salt) & ":" & Convert.ToBase64String(pbkdf2.GetBytes(32))
        End Using
    End Function

    Private Sub Cadastro_Usuario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

    Private Sub btnUsuarios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsuarios.Click
        Procurar_Usuarios.Show()
    End Sub
End Class
