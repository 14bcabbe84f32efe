<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cadastro_Livro
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'ANOTAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cadastro_Livro))
        Me.lblCodLivro = New System.Windows.Forms.Label()
        Me.lblExibirCodLivro = New System.Windows.Forms.Label()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.lblAutor = New System.Windows.Forms.Label()
        Me.lblGenero = New System.Windows.Forms.Label()
        Me.lblExemplar = New System.Windows.Forms.Label()
        Me.lblVolume = New System.Windows.Forms.Label()
        Me.txtTitulo = New System.Windows.Forms.TextBox()
        Me.txtAutor = New System.Windows.Forms.TextBox()
        Me.ComboBoxGenero = New System.Windows.Forms.ComboBox()
        Me.txtExemplar = New System.Windows.Forms.TextBox()
        Me.txtVolume = New System.Windows.Forms.TextBox()
        Me.btCadastrar = New System.Windows.Forms.Button()
        Me.btAlterar = New System.Windows.Forms.Button()
        Me.btnLivros = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblCodLivro
        '
        Me.lblCodLivro.AutoSize = True
        Me.lblCodLivro.Location = New System.Drawing.Point(39, 114)
        Me.lblCodLivro.Name = "lblCodLivro"
        Me.lblCodLivro.Size = New System.Drawing.Size(46, 13)
        Me.lblCodLivro.TabIndex = 0
        Me.lblCodLivro.Text = "Codigo: "
        '
        'lblExibirCodLivro
        '
        Me.lblExibirCodLivro.AutoSize = True
        Me.lblExibirCodLivro.Location = New System.Drawing.Point(84, 114)
        Me.lblExibirCodLivro.Name = "lblExibirCodLivro"
        Me.lblExibirCodLivro.Size = New System.Drawing.Size(39, 13)
        Me.lblExibirCodLivro.TabIndex = 1
        Me.lblExibirCodLivro.Text = "Label2"
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.Location = New System.Drawing.Point(39, 157)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(36, 13)
        Me.lblTitulo.TabIndex = 2
        Me.lblTitulo.Text = "Titulo:"
        '
        'lblAutor
        '
        Me.lblAutor.AutoSize = True
        Me.lblAutor.Location = New System.Drawing.Point(33, 202)
        Me.lblAutor.Name = "lblAutor"
        Me.lblAutor.Size = New System.Drawing.Size(35, 13)
        Me.lblAutor.TabIndex = 3
        Me.lblAutor.Text = "Autor:"
        '
        'lblGenero
        '
        Me.lblGenero.AutoSize = True
        Me.lblGenero.Location = New System.Drawing.Point(29, 253)
        Me.lblGenero.Name = "lblGenero"
        Me.lblGenero.Size = New System.Drawing.Size(45, 13)
        Me.lblGenero.TabIndex = 4
        Me.lblGenero.Text = "Genero:"
        '
        'lblExemplar
        '
        Me.lblExemplar.AutoSize = True
        Me.lblExemplar.Location = New System.Drawing.Point(232, 253)
        Me.lblExemplar.Name = "lblExemplar"
        Me.lblExemplar.Size = New System.Drawing.Size(53, 13)
        Me.lblExemplar.TabIndex = 5
        Me.lblExemplar.Text = "Exemplar:"
        '
        'lblVolume
        '
        Me.lblVolume.AutoSize = True
        Me.lblVolume.Location = New System.Drawing.Point(29, 300)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(45, 13)
        Me.lblVolume.TabIndex = 6
        Me.lblVolume.Text = "Volume:"
        '
        'txtTitulo
        '
        Me.txtTitulo.Location = New System.Drawing.Point(81, 150)
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New System.Drawing.Size(338, 20)
        Me.txtTitulo.TabIndex = 7
        '
        'txtAutor
        '
        Me.txtAutor.Location = New System.Drawing.Point(81, 199)
        Me.txtAutor.Name = "txtAutor"
        Me.txtAutor.Size = New System.Drawing.Size(268, 20)
        Me.txtAutor.TabIndex = 8
        '
        'ComboBoxGenero
        '
        Me.ComboBoxGenero.FormattingEnabled = True
        Me.ComboBoxGenero.Location = New System.Drawing.Point(80, 245)
        Me.ComboBoxGenero.Name = "ComboBoxGenero"
        Me.ComboBoxGenero.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxGenero.TabIndex = 9
        '
        'txtExemplar
        '
        Me.txtExemplar.Location = New System.Drawing.Point(288, 250)
        Me.txtExemplar.Name = "txtExemplar"
        Me.txtExemplar.Size = New System.Drawing.Size(47, 20)
        Me.txtExemplar.TabIndex = 10
        '
        'txtVolume
        '
        Me.txtVolume.Location = New System.Drawing.Point(81, 294)
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(42, 20)
        Me.txtVolume.TabIndex = 11
        '
        'btCadastrar
        '
        Me.btCadastrar.Location = New System.Drawing.Point(32, 30)
        Me.btCadastrar.Name = "btCadastrar"
        Me.btCadastrar.Size = New System.Drawing.Size(75, 23)
        Me.btCadastrar.TabIndex = 12
        Me.btCadastrar.Text = "Cadastrar"
        Me.btCadastrar.UseVisualStyleBackColor = True
        '
        'btAlterar
        '
        Me.btAlterar.Location = New System.Drawing.Point(126, 30)
        Me.btAlterar.Name = "btAlterar"
        Me.btAlterar.Size = New System.Drawing.Size(75, 23)
        Me.btAlterar.TabIndex = 13
        Me.btAlterar.Text = "Alterar"
        Me.btAlterar.UseVisualStyleBackColor = True
        '
        'btnLivros
        '
        Me.btnLivros.Location = New System.Drawing.Point(396, 15)
        Me.btnLivros.Name = "btnLivros"
        Me.btnLivros.Size = New System.Drawing.Size(75, 53)
        Me.btnLivros.TabIndex = 16
        Me.btnLivros.Text = "Livros"
        Me.btnLivros.UseVisualStyleBackColor = True
        '
        'Cadastro_Livro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ClientSize = New System.Drawing.Size(483, 393)
        Me.Controls.Add(Me.btnLivros)
        Me.Controls.Add(Me.btAlterar)
        Me.Controls.Add(Me.btCadastrar)
        Me.Controls.Add(Me.txtVolume)
        Me.Controls.Add(Me.txtExemplar)
        Me.Controls.Add(Me.ComboBoxGenero)
        Me.Controls.Add(Me.txtAutor)
        Me.Controls.Add(Me.txtTitulo)
        Me.Controls.Add(Me.lblVolume)
        Me.Controls.Add(Me.lblExemplar)
        Me.Controls.Add(Me.lblGenero)
        Me.Controls.Add(Me.lblAutor)
        Me.Controls.Add(Me.lblTitulo)
        Me.Controls.Add(Me.lblExibirCodLivro)
        Me.Controls.Add(Me.lblCodLivro)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Cadastro_Livro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro_Livro"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCodLivro As System.Windows.Forms.Label
    Friend WithEvents lblExibirCodLivro As System.Windows.Forms.Label
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents lblAutor As System.Windows.Forms.Label
    Friend WithEvents lblGenero As System.Windows.Forms.Label
    Friend WithEvents lblExemplar As System.Windows.Forms.Label
    Friend WithEvents lblVolume As System.Windows.Forms.Label
    Friend WithEvents txtTitulo As System.Windows.Forms.TextBox
    Friend WithEvents txtAutor As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxGenero As System.Windows.Forms.ComboBox
    Friend WithEvents txtExemplar As System.Windows.Forms.TextBox
    Friend WithEvents txtVolume As System.Windows.Forms.TextBox
    Friend WithEvents btCadastrar As System.Windows.Forms.Button
    Friend WithEvents btAlterar As System.Windows.Forms.Button
    Friend WithEvents btnLivros As System.Windows.Forms.Button
End Class
