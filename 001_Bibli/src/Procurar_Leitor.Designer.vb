<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Procurar_Leitor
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
        Me.DataGridViewLeitor = New System.Windows.Forms.DataGridView()
        Me.colRGLeitor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colLeitor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEndereco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTelefone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtProcurarLeitor = New System.Windows.Forms.TextBox()
        Me.btPrimeiro = New System.Windows.Forms.Button()
        Me.btAnterior = New System.Windows.Forms.Button()
        Me.btProximo = New System.Windows.Forms.Button()
        Me.btUltimo = New System.Windows.Forms.Button()
        Me.btApagar = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.DataGridViewLeitor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewLeitor
        '
        Me.DataGridViewLeitor.AllowUserToAddRows = False
        Me.DataGridViewLeitor.AllowUserToDeleteRows = False
        Me.DataGridViewLeitor.BackgroundColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGridViewLeitor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridViewLeitor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewLeitor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colRGLeitor, Me.colLeitor, Me.colEndereco, Me.colTelefone})
        Me.DataGridViewLeitor.GridColor = System.Drawing.SystemColors.InactiveBorder
        Me.DataGridViewLeitor.Location = New System.Drawing.Point(47, 79)
        Me.DataGridViewLeitor.Name = "DataGridViewLeitor"
        Me.DataGridViewLeitor.ReadOnly = True
        Me.DataGridViewLeitor.Size = New System.Drawing.Size(533, 150)
        Me.DataGridViewLeitor.TabIndex = 0
        '
        'colRGLeitor
        '
        Me.colRGLeitor.HeaderText = "RG"
        Me.colRGLeitor.Name = "colRGLeitor"
        Me.colRGLeitor.ReadOnly = True
        '
        'colLeitor
        '
        Me.colLeitor.HeaderText = "Leitor"
        Me.colLeitor.Name = "colLeitor"
        Me.colLeitor.ReadOnly = True
        '
        'colEndereco
        '
        Me.colEndereco.HeaderText = "Endereço"
        Me.colEndereco.Name = "colEndereco"
        Me.colEndereco.ReadOnly = True
        '
        'colTelefone
        '
        Me.colTelefone.HeaderText = "Telefone"
        Me.colTelefone.Name = "colTelefone"
        Me.colTelefone.ReadOnly = True
        '
        'txtProcurarLeitor
        '
        Me.txtProcurarLeitor.Location = New System.Drawing.Point(157, 41)
        Me.txtProcurarLeitor.Name = "txtProcurarLeitor"
        Me.txtProcurarLeitor.Size = New System.Drawing.Size(320, 20)
        Me.txtProcurarLeitor.TabIndex = 2
        '
        'btPrimeiro
        '
        Me.btPrimeiro.Location = New System.Drawing.Point(87, 265)
        Me.btPrimeiro.Name = "btPrimeiro"
        Me.btPrimeiro.Size = New System.Drawing.Size(75, 23)
        Me.btPrimeiro.TabIndex = 3
        Me.btPrimeiro.Text = "Primeiro"
        Me.btPrimeiro.UseVisualStyleBackColor = True
        '
        'btAnterior
        '
        Me.btAnterior.Location = New System.Drawing.Point(402, 265)
        Me.btAnterior.Name = "btAnterior"
        Me.btAnterior.Size = New System.Drawing.Size(75, 23)
        Me.btAnterior.TabIndex = 4
        Me.btAnterior.Text = "Anterior"
        Me.btAnterior.UseVisualStyleBackColor = True
        '
        'btProximo
        '
        Me.btProximo.Location = New System.Drawing.Point(185, 265)
        Me.btProximo.Name = "btProximo"
        Me.btProximo.Size = New System.Drawing.Size(75, 23)
        Me.btProximo.TabIndex = 5
        Me.btProximo.Text = "Próximo"
        Me.btProximo.UseVisualStyleBackColor = True
        '
        'btUltimo
        '
        Me.btUltimo.Location = New System.Drawing.Point(295, 265)
        Me.btUltimo.Name = "btUltimo"
        Me.btUltimo.Size = New System.Drawing.Size(75, 23)
        Me.btUltimo.TabIndex = 6
        Me.btUltimo.Text = "Ultimo"
        Me.btUltimo.UseVisualStyleBackColor = True
        '
        'btApagar
        '
        Me.btApagar.Location = New System.Drawing.Point(588, 79)
        Me.btApagar.Name = "btApagar"
        Me.btApagar.Size = New System.Drawing.Size(75, 23)
        Me.btApagar.TabIndex = 16
        Me.btApagar.Text = "Deletar"
        Me.btApagar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(157, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Entre com o nome do Leitor"
        '
        'Procurar_Leitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ClientSize = New System.Drawing.Size(675, 348)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btApagar)
        Me.Controls.Add(Me.btUltimo)
        Me.Controls.Add(Me.btProximo)
        Me.Controls.Add(Me.btAnterior)
        Me.Controls.Add(Me.btPrimeiro)
        Me.Controls.Add(Me.txtProcurarLeitor)
        Me.Controls.Add(Me.DataGridViewLeitor)
        Me.Name = "Procurar_Leitor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Procurar_Leitor"
        CType(Me.DataGridViewLeitor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewLeitor As System.Windows.Forms.DataGridView
    Friend WithEvents colRGLeitor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colLeitor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEndereco As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTelefone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtProcurarLeitor As System.Windows.Forms.TextBox
    Friend WithEvents btPrimeiro As System.Windows.Forms.Button
    Friend WithEvents btAnterior As System.Windows.Forms.Button
    Friend WithEvents btProximo As System.Windows.Forms.Button
    Friend WithEvents btUltimo As System.Windows.Forms.Button
    Friend WithEvents btApagar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
