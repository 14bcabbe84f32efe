<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Alugar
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
        Me.lblCodLivro = New System.Windows.Forms.Label()
        Me.lblLeitorAluga = New System.Windows.Forms.Label()
        Me.lblRGleitor = New System.Windows.Forms.Label()
        Me.lblLivro = New System.Windows.Forms.Label()
        Me.lblGenero = New System.Windows.Forms.Label()
        Me.lblExibirGenero = New System.Windows.Forms.Label()
        Me.txtCodLivro = New System.Windows.Forms.TextBox()
        Me.txtRGleitor = New System.Windows.Forms.TextBox()
        Me.lblAutor = New System.Windows.Forms.Label()
        Me.lblExibirAutor = New System.Windows.Forms.Label()
        Me.PanelAlugar = New System.Windows.Forms.Panel()
        Me.PanelExibirData = New System.Windows.Forms.Panel()
        Me.lblEmprestimo = New System.Windows.Forms.Label()
        Me.lblExibirDataEmprestimo = New System.Windows.Forms.Label()
        Me.lblDevolucao = New System.Windows.Forms.Label()
        Me.lblExibirDevolucao = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btAlugar = New System.Windows.Forms.Button()
        Me.btCancelar = New System.Windows.Forms.Button()
        Me.btLeitor = New System.Windows.Forms.Button()
        Me.btLivro = New System.Windows.Forms.Button()
        Me.lblNumeroEmprestimo = New System.Windows.Forms.Label()
        Me.lblExibirNumeroEmprestimo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblValor = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblAtraso = New System.Windows.Forms.Label()
        Me.lblMulta = New System.Windows.Forms.Label()
        Me.lblDatas = New System.Windows.Forms.Label()
        Me.btnBaixa = New System.Windows.Forms.Button()
        Me.txtCodEmprestimo = New System.Windows.Forms.TextBox()
        Me.PanelAlugar.SuspendLayout()
        Me.PanelExibirData.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCodLivro
        '
        Me.lblCodLivro.AutoSize = True
        Me.lblCodLivro.Location = New System.Drawing.Point(16, 71)
        Me.lblCodLivro.Name = "lblCodLivro"
        Me.lblCodLivro.Size = New System.Drawing.Size(66, 13)
        Me.lblCodLivro.TabIndex = 0
        Me.lblCodLivro.Text = "Codigo Livro"
        '
        'lblLeitorAluga
        '
        Me.lblLeitorAluga.AutoSize = True
        Me.lblLeitorAluga.Location = New System.Drawing.Point(106, 36)
        Me.lblLeitorAluga.Name = "lblLeitorAluga"
        Me.lblLeitorAluga.Size = New System.Drawing.Size(39, 13)
        Me.lblLeitorAluga.TabIndex = 1
        Me.lblLeitorAluga.Text = "Label2"
        '
        'lblRGleitor
        '
        Me.lblRGleitor.AutoSize = True
        Me.lblRGleitor.Location = New System.Drawing.Point(29, 12)
        Me.lblRGleitor.Name = "lblRGleitor"
        Me.lblRGleitor.Size = New System.Drawing.Size(52, 13)
        Me.lblRGleitor.TabIndex = 2
        Me.lblRGleitor.Text = "RG Leitor"
        '
        'lblLivro
        '
        Me.lblLivro.AutoSize = True
        Me.lblLivro.Location = New System.Drawing.Point(106, 91)
        Me.lblLivro.Name = "lblLivro"
        Me.lblLivro.Size = New System.Drawing.Size(39, 13)
        Me.lblLivro.TabIndex = 3
        Me.lblLivro.Text = "Label4"
        '
        'lblGenero
        '
        Me.lblGenero.AutoSize = True
        Me.lblGenero.Location = New System.Drawing.Point(40, 135)
        Me.lblGenero.Name = "lblGenero"
        Me.lblGenero.Size = New System.Drawing.Size(45, 13)
        Me.lblGenero.TabIndex = 4
        Me.lblGenero.Text = "Genero:"
        '
        'lblExibirGenero
        '
        Me.lblExibirGenero.AutoSize = True
        Me.lblExibirGenero.Location = New System.Drawing.Point(106, 135)
        Me.lblExibirGenero.Name = "lblExibirGenero"
        Me.lblExibirGenero.Size = New System.Drawing.Size(39, 13)
        Me.lblExibirGenero.TabIndex = 5
        Me.lblExibirGenero.Text = "Label6"
        '
        'txtCodLivro
        '
        Me.txtCodLivro.Location = New System.Drawing.Point(12, 87)
        Me.txtCodLivro.Name = "txtCodLivro"
        Me.txtCodLivro.Size = New System.Drawing.Size(77, 20)
        Me.txtCodLivro.TabIndex = 6
        '
        'txtRGleitor
        '
        Me.txtRGleitor.Location = New System.Drawing.Point(13, 31)
        Me.txtRGleitor.Name = "txtRGleitor"
        Me.txtRGleitor.Size = New System.Drawing.Size(77, 20)
        Me.txtRGleitor.TabIndex = 7
        '
        'lblAutor
        '
        Me.lblAutor.AutoSize = True
        Me.lblAutor.Location = New System.Drawing.Point(268, 135)
        Me.lblAutor.Name = "lblAutor"
        Me.lblAutor.Size = New System.Drawing.Size(35, 13)
        Me.lblAutor.TabIndex = 8
        Me.lblAutor.Text = "Autor:"
        '
        'lblExibirAutor
        '
        Me.lblExibirAutor.AutoSize = True
        Me.lblExibirAutor.Location = New System.Drawing.Point(311, 135)
        Me.lblExibirAutor.Name = "lblExibirAutor"
        Me.lblExibirAutor.Size = New System.Drawing.Size(39, 13)
        Me.lblExibirAutor.TabIndex = 9
        Me.lblExibirAutor.Text = "Label8"
        '
        'PanelAlugar
        '
        Me.PanelAlugar.Controls.Add(Me.lblExibirAutor)
        Me.PanelAlugar.Controls.Add(Me.lblAutor)
        Me.PanelAlugar.Controls.Add(Me.txtRGleitor)
        Me.PanelAlugar.Controls.Add(Me.txtCodLivro)
        Me.PanelAlugar.Controls.Add(Me.lblExibirGenero)
        Me.PanelAlugar.Controls.Add(Me.lblGenero)
        Me.PanelAlugar.Controls.Add(Me.lblLivro)
        Me.PanelAlugar.Controls.Add(Me.lblRGleitor)
        Me.PanelAlugar.Controls.Add(Me.lblLeitorAluga)
        Me.PanelAlugar.Controls.Add(Me.lblCodLivro)
        Me.PanelAlugar.Location = New System.Drawing.Point(63, 51)
        Me.PanelAlugar.Name = "PanelAlugar"
        Me.PanelAlugar.Size = New System.Drawing.Size(512, 170)
        Me.PanelAlugar.TabIndex = 10
        '
        'PanelExibirData
        '
        Me.PanelExibirData.Controls.Add(Me.lblEmprestimo)
        Me.PanelExibirData.Controls.Add(Me.lblExibirDataEmprestimo)
        Me.PanelExibirData.Controls.Add(Me.lblDevolucao)
        Me.PanelExibirData.Controls.Add(Me.lblExibirDevolucao)
        Me.PanelExibirData.Location = New System.Drawing.Point(63, 239)
        Me.PanelExibirData.Name = "PanelExibirData"
        Me.PanelExibirData.Size = New System.Drawing.Size(203, 77)
        Me.PanelExibirData.TabIndex = 11
        '
        'lblEmprestimo
        '
        Me.lblEmprestimo.AutoSize = True
        Me.lblEmprestimo.Location = New System.Drawing.Point(30, 6)
        Me.lblEmprestimo.Name = "lblEmprestimo"
        Me.lblEmprestimo.Size = New System.Drawing.Size(61, 13)
        Me.lblEmprestimo.TabIndex = 10
        Me.lblEmprestimo.Text = "Emprestimo"
        '
        'lblExibirDataEmprestimo
        '
        Me.lblExibirDataEmprestimo.AutoSize = True
        Me.lblExibirDataEmprestimo.Location = New System.Drawing.Point(38, 31)
        Me.lblExibirDataEmprestimo.Name = "lblExibirDataEmprestimo"
        Me.lblExibirDataEmprestimo.Size = New System.Drawing.Size(45, 13)
        Me.lblExibirDataEmprestimo.TabIndex = 11
        Me.lblExibirDataEmprestimo.Text = "Label11"
        '
        'lblDevolucao
        '
        Me.lblDevolucao.AutoSize = True
        Me.lblDevolucao.Location = New System.Drawing.Point(118, 6)
        Me.lblDevolucao.Name = "lblDevolucao"
        Me.lblDevolucao.Size = New System.Drawing.Size(59, 13)
        Me.lblDevolucao.TabIndex = 12
        Me.lblDevolucao.Text = "Devolução"
        '
        'lblExibirDevolucao
        '
        Me.lblExibirDevolucao.AutoSize = True
        Me.lblExibirDevolucao.Location = New System.Drawing.Point(124, 31)
        Me.lblExibirDevolucao.Name = "lblExibirDevolucao"
        Me.lblExibirDevolucao.Size = New System.Drawing.Size(45, 13)
        Me.lblExibirDevolucao.TabIndex = 13
        Me.lblExibirDevolucao.Text = "Label13"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(60, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Nome quadro"
        '
        'btAlugar
        '
        Me.btAlugar.Location = New System.Drawing.Point(63, 389)
        Me.btAlugar.Name = "btAlugar"
        Me.btAlugar.Size = New System.Drawing.Size(59, 23)
        Me.btAlugar.TabIndex = 12
        Me.btAlugar.Text = "Alugar"
        Me.btAlugar.UseVisualStyleBackColor = True
        '
        'btCancelar
        '
        Me.btCancelar.Location = New System.Drawing.Point(157, 389)
        Me.btCancelar.Name = "btCancelar"
        Me.btCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btCancelar.TabIndex = 13
        Me.btCancelar.Text = "Cancelar"
        Me.btCancelar.UseVisualStyleBackColor = True
        '
        'btLeitor
        '
        Me.btLeitor.Location = New System.Drawing.Point(29, 79)
        Me.btLeitor.Name = "btLeitor"
        Me.btLeitor.Size = New System.Drawing.Size(41, 24)
        Me.btLeitor.TabIndex = 10
        Me.btLeitor.Text = "Leitor"
        Me.btLeitor.UseVisualStyleBackColor = True
        '
        'btLivro
        '
        Me.btLivro.Location = New System.Drawing.Point(29, 138)
        Me.btLivro.Name = "btLivro"
        Me.btLivro.Size = New System.Drawing.Size(41, 21)
        Me.btLivro.TabIndex = 10
        Me.btLivro.Text = "Livro"
        Me.btLivro.UseVisualStyleBackColor = True
        '
        'lblNumeroEmprestimo
        '
        Me.lblNumeroEmprestimo.AutoSize = True
        Me.lblNumeroEmprestimo.Location = New System.Drawing.Point(376, 35)
        Me.lblNumeroEmprestimo.Name = "lblNumeroEmprestimo"
        Me.lblNumeroEmprestimo.Size = New System.Drawing.Size(76, 13)
        Me.lblNumeroEmprestimo.TabIndex = 14
        Me.lblNumeroEmprestimo.Text = "Nº Emprestimo"
        '
        'lblExibirNumeroEmprestimo
        '
        Me.lblExibirNumeroEmprestimo.AutoSize = True
        Me.lblExibirNumeroEmprestimo.Location = New System.Drawing.Point(457, 35)
        Me.lblExibirNumeroEmprestimo.Name = "lblExibirNumeroEmprestimo"
        Me.lblExibirNumeroEmprestimo.Size = New System.Drawing.Size(39, 13)
        Me.lblExibirNumeroEmprestimo.TabIndex = 15
        Me.lblExibirNumeroEmprestimo.Text = "Label2"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblValor)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblAtraso)
        Me.Panel1.Location = New System.Drawing.Point(375, 239)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 105)
        Me.Panel1.TabIndex = 20
        '
        'lblValor
        '
        Me.lblValor.AutoSize = True
        Me.lblValor.Location = New System.Drawing.Point(126, 19)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.Size = New System.Drawing.Size(31, 13)
        Me.lblValor.TabIndex = 23
        Me.lblValor.Text = "Valor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(126, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(36, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Label2"
        '
        'lblAtraso
        '
        Me.lblAtraso.AutoSize = True
        Me.lblAtraso.Location = New System.Drawing.Point(38, 19)
        Me.lblAtraso.Name = "lblAtraso"
        Me.lblAtraso.Size = New System.Drawing.Size(37, 13)
        Me.lblAtraso.TabIndex = 20
        Me.lblAtraso.Text = "Atraso"
        '
        'lblMulta
        '
        Me.lblMulta.AutoSize = True
        Me.lblMulta.Location = New System.Drawing.Point(376, 229)
        Me.lblMulta.Name = "lblMulta"
        Me.lblMulta.Size = New System.Drawing.Size(33, 13)
        Me.lblMulta.TabIndex = 21
        Me.lblMulta.Text = "Multa"
        '
        'lblDatas
        '
        Me.lblDatas.AutoSize = True
        Me.lblDatas.Location = New System.Drawing.Point(60, 229)
        Me.lblDatas.Name = "lblDatas"
        Me.lblDatas.Size = New System.Drawing.Size(35, 13)
        Me.lblDatas.TabIndex = 22
        Me.lblDatas.Text = "Datas"
        '
        'btnBaixa
        '
        Me.btnBaixa.Location = New System.Drawing.Point(270, 389)
        Me.btnBaixa.Name = "btnBaixa"
        Me.btnBaixa.Size = New System.Drawing.Size(52, 23)
        Me.btnBaixa.TabIndex = 23
        Me.btnBaixa.Text = "Baixa"
        Me.btnBaixa.UseVisualStyleBackColor = True
        '
        'txtCodEmprestimo
        '
        Me.txtCodEmprestimo.Location = New System.Drawing.Point(501, 29)
        Me.txtCodEmprestimo.Name = "txtCodEmprestimo"
        Me.txtCodEmprestimo.Size = New System.Drawing.Size(74, 20)
        Me.txtCodEmprestimo.TabIndex = 24
        '
        'Alugar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(634, 460)
        Me.Controls.Add(Me.txtCodEmprestimo)
        Me.Controls.Add(Me.btnBaixa)
        Me.Controls.Add(Me.lblDatas)
        Me.Controls.Add(Me.lblMulta)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblExibirNumeroEmprestimo)
        Me.Controls.Add(Me.lblNumeroEmprestimo)
        Me.Controls.Add(Me.btLivro)
        Me.Controls.Add(Me.btLeitor)
        Me.Controls.Add(Me.btCancelar)
        Me.Controls.Add(Me.btAlugar)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PanelExibirData)
        Me.Controls.Add(Me.PanelAlugar)
        Me.Name = "Alugar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alugar"
        Me.PanelAlugar.ResumeLayout(False)
        Me.PanelAlugar.PerformLayout()
        Me.PanelExibirData.ResumeLayout(False)
        Me.PanelExibirData.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCodLivro As System.Windows.Forms.Label
    Friend WithEvents lblLeitorAluga As System.Windows.Forms.Label
    Friend WithEvents lblRGleitor As System.Windows.Forms.Label
    Friend WithEvents lblLivro As System.Windows.Forms.Label
    Friend WithEvents lblGenero As System.Windows.Forms.Label
    Friend WithEvents lblExibirGenero As System.Windows.Forms.Label
    Friend WithEvents txtCodLivro As System.Windows.Forms.TextBox
    Friend WithEvents txtRGleitor As System.Windows.Forms.TextBox
    Friend WithEvents lblAutor As System.Windows.Forms.Label
    Friend WithEvents lblExibirAutor As System.Windows.Forms.Label
    Friend WithEvents PanelAlugar As System.Windows.Forms.Panel
    Friend WithEvents PanelExibirData As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblEmprestimo As System.Windows.Forms.Label
    Friend WithEvents lblExibirDataEmprestimo As System.Windows.Forms.Label
    Friend WithEvents lblDevolucao As System.Windows.Forms.Label
    Friend WithEvents lblExibirDevolucao As System.Windows.Forms.Label
    Friend WithEvents btAlugar As System.Windows.Forms.Button
    Friend WithEvents btCancelar As System.Windows.Forms.Button
    Friend WithEvents btLeitor As System.Windows.Forms.Button
    Friend WithEvents btLivro As System.Windows.Forms.Button
    Friend WithEvents lblNumeroEmprestimo As System.Windows.Forms.Label
    Friend WithEvents lblExibirNumeroEmprestimo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblValor As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblAtraso As System.Windows.Forms.Label
    Friend WithEvents lblMulta As System.Windows.Forms.Label
    Friend WithEvents lblDatas As System.Windows.Forms.Label
    Friend WithEvents btnBaixa As System.Windows.Forms.Button
    Friend WithEvents txtCodEmprestimo As System.Windows.Forms.TextBox
End Class
