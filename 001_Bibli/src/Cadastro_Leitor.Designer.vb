<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cadastro_Leitor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cadastro_Leitor))
        Me.txtNome = New System.Windows.Forms.TextBox
        Me.lblNome = New System.Windows.Forms.Label
        Me.lblEnd = New System.Windows.Forms.Label
        Me.txtEnd = New System.Windows.Forms.TextBox
        Me.lblNumero = New System.Windows.Forms.Label
        Me.txtNumero = New System.Windows.Forms.TextBox
        Me.txtRG = New System.Windows.Forms.TextBox
        Me.lblRG = New System.Windows.Forms.Label
        Me.lblCEP = New System.Windows.Forms.Label
        Me.txtCEP = New System.Windows.Forms.TextBox
        Me.lblBairro = New System.Windows.Forms.Label
        Me.txtBairro = New System.Windows.Forms.TextBox
        Me.lblCidade = New System.Windows.Forms.Label
        Me.txtCidade = New System.Windows.Forms.TextBox
        Me.lblUF = New System.Windows.Forms.Label
        Me.ComboEstado = New System.Windows.Forms.ComboBox
        Me.lblTelefone = New System.Windows.Forms.Label
        Me.txtTelefone = New System.Windows.Forms.TextBox
        Me.lblObs = New System.Windows.Forms.Label
        Me.RichTextBoxObservasao = New System.Windows.Forms.RichTextBox
        Me.btCadastrar = New System.Windows.Forms.Button
        Me.btLeitores = New System.Windows.Forms.Button
        Me.btAlterar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtNome
        '
        Me.txtNome.Location = New System.Drawing.Point(94, 132)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(364, 20)
        Me.txtNome.TabIndex = 1
        '
        'lblNome
        '
        Me.lblNome.AutoSize = True
        Me.lblNome.Location = New System.Drawing.Point(50, 139)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(38, 13)
        Me.lblNome.TabIndex = 3
        Me.lblNome.Text = "Nome:"
        '
        'lblEnd
        '
        Me.lblEnd.AutoSize = True
        Me.lblEnd.Location = New System.Drawing.Point(59, 184)
        Me.lblEnd.Name = "lblEnd"
        Me.lblEnd.Size = New System.Drawing.Size(29, 13)
        Me.lblEnd.TabIndex = 4
        Me.lblEnd.Text = "End:"
        '
        'txtEnd
        '
        Me.txtEnd.Location = New System.Drawing.Point(94, 177)
        Me.txtEnd.Name = "txtEnd"
        Me.txtEnd.Size = New System.Drawing.Size(304, 20)
        Me.txtEnd.TabIndex = 5
        '
        'lblNumero
        '
        Me.lblNumero.AutoSize = True
        Me.lblNumero.Location = New System.Drawing.Point(404, 184)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Size = New System.Drawing.Size(19, 13)
        Me.lblNumero.TabIndex = 6
        Me.lblNumero.Text = "Nº"
        '
        'txtNumero
        '
        Me.txtNumero.Location = New System.Drawing.Point(429, 179)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(29, 20)
        Me.txtNumero.TabIndex = 7
        '
        'txtRG
        '
        Me.txtRG.Location = New System.Drawing.Point(93, 96)
        Me.txtRG.Name = "txtRG"
        Me.txtRG.Size = New System.Drawing.Size(152, 20)
        Me.txtRG.TabIndex = 8
        '
        'lblRG
        '
        Me.lblRG.AutoSize = True
        Me.lblRG.Location = New System.Drawing.Point(58, 103)
        Me.lblRG.Name = "lblRG"
        Me.lblRG.Size = New System.Drawing.Size(26, 13)
        Me.lblRG.TabIndex = 9
        Me.lblRG.Text = "RG:"
        '
        'lblCEP
        '
        Me.lblCEP.AutoSize = True
        Me.lblCEP.Location = New System.Drawing.Point(56, 219)
        Me.lblCEP.Name = "lblCEP"
        Me.lblCEP.Size = New System.Drawing.Size(31, 13)
        Me.lblCEP.TabIndex = 10
        Me.lblCEP.Text = "CEP:"
        '
        'txtCEP
        '
        Me.txtCEP.Location = New System.Drawing.Point(93, 212)
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.Size = New System.Drawing.Size(152, 20)
        Me.txtCEP.TabIndex = 11
        '
        'lblBairro
        '
        Me.lblBairro.AutoSize = True
        Me.lblBairro.Location = New System.Drawing.Point(50, 258)
        Me.lblBairro.Name = "lblBairro"
        Me.lblBairro.Size = New System.Drawing.Size(37, 13)
        Me.lblBairro.TabIndex = 12
        Me.lblBairro.Text = "Bairro:"
        '
        'txtBairro
        '
        Me.txtBairro.Location = New System.Drawing.Point(93, 251)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Size = New System.Drawing.Size(285, 20)
        Me.txtBairro.TabIndex = 13
        '
        'lblCidade
        '
        Me.lblCidade.AutoSize = True
        Me.lblCidade.Location = New System.Drawing.Point(46, 305)
        Me.lblCidade.Name = "lblCidade"
        Me.lblCidade.Size = New System.Drawing.Size(43, 13)
        Me.lblCidade.TabIndex = 14
        Me.lblCidade.Text = "Cidade:"
        '
        'txtCidade
        '
        Me.txtCidade.Location = New System.Drawing.Point(95, 298)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Size = New System.Drawing.Size(283, 20)
        Me.txtCidade.TabIndex = 15
        '
        'lblUF
        '
        Me.lblUF.AutoSize = True
        Me.lblUF.Location = New System.Drawing.Point(384, 305)
        Me.lblUF.Name = "lblUF"
        Me.lblUF.Size = New System.Drawing.Size(24, 13)
        Me.lblUF.TabIndex = 16
        Me.lblUF.Text = "UF:"
        '
        'ComboEstado
        '
        Me.ComboEstado.FormattingEnabled = True
        Me.ComboEstado.Location = New System.Drawing.Point(414, 297)
        Me.ComboEstado.Name = "ComboEstado"
        Me.ComboEstado.Size = New System.Drawing.Size(44, 21)
        Me.ComboEstado.TabIndex = 17
        '
        'lblTelefone
        '
        Me.lblTelefone.AutoSize = True
        Me.lblTelefone.Location = New System.Drawing.Point(40, 354)
        Me.lblTelefone.Name = "lblTelefone"
        Me.lblTelefone.Size = New System.Drawing.Size(55, 13)
        Me.lblTelefone.TabIndex = 18
        Me.lblTelefone.Text = "Telefone: "
        '
        'txtTelefone
        '
        Me.txtTelefone.Location = New System.Drawing.Point(93, 347)
        Me.txtTelefone.Name = "txtTelefone"
        Me.txtTelefone.Size = New System.Drawing.Size(130, 20)
        Me.txtTelefone.TabIndex = 19
        '
        'lblObs
        '
        Me.lblObs.AutoSize = True
        Me.lblObs.Location = New System.Drawing.Point(59, 405)
        Me.lblObs.Name = "lblObs"
        Me.lblObs.Size = New System.Drawing.Size(29, 13)
        Me.lblObs.TabIndex = 20
        Me.lblObs.Text = "Obs:"
        '
        'RichTextBoxObservasao
        '
        Me.RichTextBoxObservasao.Location = New System.Drawing.Point(90, 402)
        Me.RichTextBoxObservasao.Name = "RichTextBoxObservasao"
        Me.RichTextBoxObservasao.Size = New System.Drawing.Size(283, 96)
        Me.RichTextBoxObservasao.TabIndex = 21
        Me.RichTextBoxObservasao.Text = ""
        '
        'btCadastrar
        '
        Me.btCadastrar.Location = New System.Drawing.Point(43, 30)
        Me.btCadastrar.Name = "btCadastrar"
        Me.btCadastrar.Size = New System.Drawing.Size(75, 23)
        Me.btCadastrar.TabIndex = 22
        Me.btCadastrar.Text = "Cadastrar"
        Me.btCadastrar.UseVisualStyleBackColor = True
        '
        'btLeitores
        '
        Me.btLeitores.Location = New System.Drawing.Point(464, 20)
        Me.btLeitores.Name = "btLeitores"
        Me.btLeitores.Size = New System.Drawing.Size(75, 42)
        Me.btLeitores.TabIndex = 24
        Me.btLeitores.Text = "Leitores"
        Me.btLeitores.UseVisualStyleBackColor = True
        '
        'btAlterar
        '
        Me.btAlterar.Location = New System.Drawing.Point(136, 30)
        Me.btAlterar.Name = "btAlterar"
        Me.btAlterar.Size = New System.Drawing.Size(52, 23)
        Me.btAlterar.TabIndex = 25
        Me.btAlterar.Text = "Alterar"
        Me.btAlterar.UseVisualStyleBackColor = True
        '
        'Cadastro_Leitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ClientSize = New System.Drawing.Size(551, 546)
        Me.Controls.Add(Me.btAlterar)
        Me.Controls.Add(Me.btLeitores)
        Me.Controls.Add(Me.btCadastrar)
        Me.Controls.Add(Me.RichTextBoxObservasao)
        Me.Controls.Add(Me.lblObs)
        Me.Controls.Add(Me.txtTelefone)
        Me.Controls.Add(Me.lblTelefone)
        Me.Controls.Add(Me.ComboEstado)
        Me.Controls.Add(Me.lblUF)
        Me.Controls.Add(Me.txtCidade)
        Me.Controls.Add(Me.lblCidade)
        Me.Controls.Add(Me.txtBairro)
        Me.Controls.Add(Me.lblBairro)
        Me.Controls.Add(Me.txtCEP)
        Me.Controls.Add(Me.lblCEP)
        Me.Controls.Add(Me.lblRG)
        Me.Controls.Add(Me.txtRG)
        Me.Controls.Add(Me.txtNumero)
        Me.Controls.Add(Me.lblNumero)
        Me.Controls.Add(Me.txtEnd)
        Me.Controls.Add(Me.lblEnd)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.txtNome)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Cadastro_Leitor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro_Leitor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents lblEnd As System.Windows.Forms.Label
    Friend WithEvents txtEnd As System.Windows.Forms.TextBox
    Friend WithEvents lblNumero As System.Windows.Forms.Label
    Friend WithEvents txtNumero As System.Windows.Forms.TextBox
    Friend WithEvents txtRG As System.Windows.Forms.TextBox
    Friend WithEvents lblRG As System.Windows.Forms.Label
    Friend WithEvents lblCEP As System.Windows.Forms.Label
    Friend WithEvents txtCEP As System.Windows.Forms.TextBox
    Friend WithEvents lblBairro As System.Windows.Forms.Label
    Friend WithEvents txtBairro As System.Windows.Forms.TextBox
    Friend WithEvents lblCidade As System.Windows.Forms.Label
    Friend WithEvents txtCidade As System.Windows.Forms.TextBox
    Friend WithEvents lblUF As System.Windows.Forms.Label
    Friend WithEvents ComboEstado As System.Windows.Forms.ComboBox
    Friend WithEvents lblTelefone As System.Windows.Forms.Label
    Friend WithEvents txtTelefone As System.Windows.Forms.TextBox
    Friend WithEvents lblObs As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxObservasao As System.Windows.Forms.RichTextBox
    Friend WithEvents btCadastrar As System.Windows.Forms.Button
    Friend WithEvents btLeitores As System.Windows.Forms.Button
    Friend WithEvents btAlterar As System.Windows.Forms.Button
End Class
