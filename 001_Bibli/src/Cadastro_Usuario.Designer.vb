<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cadastro_Usuario
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cadastro_Usuario))
        Me.lblCodigo = New System.Windows.Forms.Label
        Me.lblExibirCodigo = New System.Windows.Forms.Label
        Me.lblNome = New System.Windows.Forms.Label
        Me.lblRG = New System.Windows.Forms.Label
        Me.lblFuncao = New System.Windows.Forms.Label
        Me.lblLogin = New System.Windows.Forms.Label
        Me.lblSenha = New System.Windows.Forms.Label
        Me.txtNome = New System.Windows.Forms.TextBox
        Me.txtRG = New System.Windows.Forms.TextBox
        Me.ComboBoxFuncao = New System.Windows.Forms.ComboBox
        Me.txtLogin = New System.Windows.Forms.TextBox
        Me.txtSenha = New System.Windows.Forms.TextBox
        Me.btCadastrar = New System.Windows.Forms.Button
        Me.btnAlterar = New System.Windows.Forms.Button
        Me.btnUsuarios = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblCodigo
        '
        Me.lblCodigo.AutoSize = True
        Me.lblCodigo.Location = New System.Drawing.Point(88, 120)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(40, 13)
        Me.lblCodigo.TabIndex = 0
        Me.lblCodigo.Text = "Codigo"
        '
        'lblExibirCodigo
        '
        Me.lblExibirCodigo.AutoSize = True
        Me.lblExibirCodigo.Location = New System.Drawing.Point(133, 120)
        Me.lblExibirCodigo.Name = "lblExibirCodigo"
        Me.lblExibirCodigo.Size = New System.Drawing.Size(39, 13)
        Me.lblExibirCodigo.TabIndex = 1
        Me.lblExibirCodigo.Text = "Label2"
        '
        'lblNome
        '
        Me.lblNome.AutoSize = True
        Me.lblNome.Location = New System.Drawing.Point(88, 159)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(38, 13)
        Me.lblNome.TabIndex = 2
        Me.lblNome.Text = "Nome:"
        '
        'lblRG
        '
        Me.lblRG.AutoSize = True
        Me.lblRG.Location = New System.Drawing.Point(104, 205)
        Me.lblRG.Name = "lblRG"
        Me.lblRG.Size = New System.Drawing.Size(29, 13)
        Me.lblRG.TabIndex = 3
        Me.lblRG.Text = "RG: "
        '
        'lblFuncao
        '
        Me.lblFuncao.AutoSize = True
        Me.lblFuncao.Location = New System.Drawing.Point(266, 209)
        Me.lblFuncao.Name = "lblFuncao"
        Me.lblFuncao.Size = New System.Drawing.Size(49, 13)
        Me.lblFuncao.TabIndex = 4
        Me.lblFuncao.Text = "Função: "
        '
        'lblLogin
        '
        Me.lblLogin.AutoSize = True
        Me.lblLogin.Location = New System.Drawing.Point(171, 293)
        Me.lblLogin.Name = "lblLogin"
        Me.lblLogin.Size = New System.Drawing.Size(36, 13)
        Me.lblLogin.TabIndex = 5
        Me.lblLogin.Text = "Login:"
        '
        'lblSenha
        '
        Me.lblSenha.AutoSize = True
        Me.lblSenha.Location = New System.Drawing.Point(168, 342)
        Me.lblSenha.Name = "lblSenha"
        Me.lblSenha.Size = New System.Drawing.Size(41, 13)
        Me.lblSenha.TabIndex = 6
        Me.lblSenha.Text = "Senha:"
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(132, 156)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(316, 20)
        Me.txtNome.TabIndex = 7
        '
        'txtRG
        '
        Me.txtRG.Location = New System.Drawing.Point(132, 202)
        Me.txtRG.Name = "txtRG"
        Me.txtRG.Size = New System.Drawing.Size(116, 20)
        Me.txtRG.TabIndex = 8
        '
        'ComboBoxFuncao
        '
        Me.ComboBoxFuncao.FormattingEnabled = True
        Me.ComboBoxFuncao.Location = New System.Drawing.Point(321, 202)
        Me.ComboBoxFuncao.Name = "ComboBoxFuncao"
        Me.ComboBoxFuncao.Size = New System.Drawing.Size(127, 21)
        Me.ComboBoxFuncao.TabIndex = 9
        '
        'txtLogin
        '
        Me.txtLogin.Location = New System.Drawing.Point(213, 286)
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Size = New System.Drawing.Size(116, 20)
        Me.txtLogin.TabIndex = 10
        '
        'txtSenha
        '
        Me.txtSenha.Location = New System.Drawing.Point(213, 339)
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.Size = New System.Drawing.Size(116, 20)
        Me.txtSenha.TabIndex = 11
        '
        'btCadastrar
        '
        Me.btCadastrar.Location = New System.Drawing.Point(91, 47)
        Me.btCadastrar.Name = "btCadastrar"
        Me.btCadastrar.Size = New System.Drawing.Size(75, 23)
        Me.btCadastrar.TabIndex = 12
        Me.btCadastrar.Text = "Cadastrar"
        Me.btCadastrar.UseVisualStyleBackColor = True
        '
        'btnAlterar
        '
        Me.btnAlterar.Location = New System.Drawing.Point(186, 47)
        Me.btnAlterar.Name = "btnAlterar"
        Me.btnAlterar.Size = New System.Drawing.Size(75, 23)
        Me.btnAlterar.TabIndex = 14
        Me.btnAlterar.Text = "Alterar"
        Me.btnAlterar.UseVisualStyleBackColor = True
        '
        'btnUsuarios
        '
        Me.btnUsuarios.Location = New System.Drawing.Point(472, 12)
        Me.btnUsuarios.Name = "btnUsuarios"
        Me.btnUsuarios.Size = New System.Drawing.Size(75, 44)
        Me.btnUsuarios.TabIndex = 15
        Me.btnUsuarios.Text = "Usuarios"
        Me.btnUsuarios.UseVisualStyleBackColor = True
        '
        'Cadastro_Usuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ClientSize = New System.Drawing.Size(559, 428)
        Me.Controls.Add(Me.btnUsuarios)
        Me.Controls.Add(Me.btnAlterar)
        Me.Controls.Add(Me.btCadastrar)
        Me.Controls.Add(Me.txtSenha)
        Me.Controls.Add(Me.txtLogin)
        Me.Controls.Add(Me.ComboBoxFuncao)
        Me.Controls.Add(Me.txtRG)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.lblSenha)
        Me.Controls.Add(Me.lblLogin)
        Me.Controls.Add(Me.lblFuncao)
        Me.Controls.Add(Me.lblRG)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.lblExibirCodigo)
        Me.Controls.Add(Me.lblCodigo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Cadastro_Usuario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro_Usuario"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCodigo As System.Windows.Forms.Label
    Friend WithEvents lblExibirCodigo As System.Windows.Forms.Label
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents lblRG As System.Windows.Forms.Label
    Friend WithEvents lblFuncao As System.Windows.Forms.Label
    Friend WithEvents lblLogin As System.Windows.Forms.Label
    Friend WithEvents lblSenha As System.Windows.Forms.Label
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents txtRG As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxFuncao As System.Windows.Forms.ComboBox
    Friend WithEvents txtLogin As System.Windows.Forms.TextBox
    Friend WithEvents txtSenha As System.Windows.Forms.TextBox
    Friend WithEvents btCadastrar As System.Windows.Forms.Button
    Friend WithEvents btnAlterar As System.Windows.Forms.Button
    Friend WithEvents btnUsuarios As System.Windows.Forms.Button
End Class
