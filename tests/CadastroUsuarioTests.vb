''' <summary>
''' Tests for the user registration screen, opened by Principal's first toolbar button after seeding
''' user Bia (RG 3), so the new user is codUsuario 2; the RG box is the field varied to make the
''' insert fail.
''' </summary>
Public Class CadastroUsuarioTests

    Private Shared Function Preencher(ByVal rg As String) As Bibli.Cadastro_Usuario
        Usuario("Bia", 3)
        Dim tela = Abrir(Of Bibli.Cadastro_Usuario)(Function(p) p.ToolStripButton1)
        tela.txtNome.Text = "Ana"
        tela.ComboBoxFuncao.Text = "Gerente"
        tela.txtLogin.Text = "ana"
        tela.txtSenha.Text = "segredo"
        tela.txtRG.Text = rg
        Return tela
    End Function

    Private Shared Function Campos(ByVal tela As Bibli.Cadastro_Usuario) As String
        Return tela.txtNome.Text & tela.ComboBoxFuncao.Text & tela.txtLogin.Text & tela.txtSenha.Text & tela.txtRG.Text
    End Function

    <Fact>
    Public Sub CadastraUsuarioQueApareceEmUsuarios()
        NaTela(Sub()
                   Dim tela = Preencher("123")
                   Assert.Equal({"Usuario cadastrado com sucesso"}, Clicar(tela.btCadastrar))
                   Assert.Equal("", Campos(tela))
                   ' Name, function, login and RG each land in their own column.
                   Assert.Equal({"Ana|Gerente|ana|123"},
                                Executar("select nomeUsuario || '|' || funcaoUsuario || '|' || loginUsuario || '|' || rgUsuario from cadastro_usuario where codUsuario = 2"))
                   ' Only the salt and the PBKDF2 hash of the password are stored.
                   Dim senha = CStr(Executar("select senhaUsuario from cadastro_usuario where codUsuario = 2").Single()).Split(":"c)
                   ' The stored value is a base64 salt and a base64 hash joined by ':'; hashing
                   ' segredo with that salt, 100000 PBKDF2 iterations and SHA-256 down to 32 bytes
                   ' must reproduce the stored hash.
                   Using pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes("segredo", Convert.FromBase64String(senha(0)), 100000, Security.Cryptography.HashAlgorithmName.SHA256)
                       Assert.Equal(senha(1), Convert.ToBase64String(pbkdf2.GetBytes(32)))
                   End Using
                   tela.btnUsuarios.PerformClick()
                   ' The users grid shows name|RG|function, with Bia first because hers is the
                   ' earlier row.
                   Assert.Equal({"Bia|3|Balconista", "Ana|123|Gerente"}, Linhas(Forms.Procurar_Usuarios.DataGridViewUsuarios))
               End Sub)
    End Sub

    <Fact>
    Public Sub RgComLetrasNaoCadastraEMantemOsCampos()
        NaTela(Sub()
                   Dim tela = Preencher("abc")
                   ' An RG written in letters makes the insert fail, keeps every field, the
                   ' password included, and adds no row.
                   Assert.StartsWith("Erro ao cadastrar usuario: ", Clicar(tela.btCadastrar).Single())
                   Assert.Equal("AnaGerenteanasegredoabc", Campos(tela))
                   Assert.Equal({"Bia"}, Executar("select nomeUsuario from cadastro_usuario"))
               End Sub)
    End Sub

End Class
