<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cad_categoria_opcao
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
        Me.bt_salvar = New System.Windows.Forms.Button()
        Me.bt_excluir = New System.Windows.Forms.Button()
        Me.bt_pesquisar = New System.Windows.Forms.Button()
        Me.bt_sair = New System.Windows.Forms.Button()
        Me.bt_limpar = New System.Windows.Forms.Button()
        Me.cmb_porta = New System.Windows.Forms.ComboBox()
        Me.txt_descricao = New System.Windows.Forms.TextBox()
        Me.txt_id_categoria = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'bt_salvar
        '
        Me.bt_salvar.BackColor = System.Drawing.Color.Gray
        Me.bt_salvar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_salvar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_salvar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_salvar.ForeColor = System.Drawing.Color.White
        Me.bt_salvar.Image = My.Resources.Resources.novo_botao_salvar
        Me.bt_salvar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_salvar.Location = New System.Drawing.Point(12, 12)
        Me.bt_salvar.Name = "bt_salvar"
        Me.bt_salvar.Size = New System.Drawing.Size(125, 45)
        Me.bt_salvar.TabIndex = 4
        Me.bt_salvar.Text = "Salvar [F2]"
        Me.bt_salvar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_salvar.UseVisualStyleBackColor = False
        '
        'bt_excluir
        '
        Me.bt_excluir.BackColor = System.Drawing.Color.Gray
        Me.bt_excluir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_excluir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_excluir.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_excluir.ForeColor = System.Drawing.Color.White
        Me.bt_excluir.Image = My.Resources.Resources.novo_botao_excluir
        Me.bt_excluir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_excluir.Location = New System.Drawing.Point(140, 12)
        Me.bt_excluir.Name = "bt_excluir"
        Me.bt_excluir.Size = New System.Drawing.Size(125, 45)
        Me.bt_excluir.TabIndex = 5
        Me.bt_excluir.Text = "Excluir [F3]"
        Me.bt_excluir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_excluir.UseVisualStyleBackColor = False
        '
        'bt_pesquisar
        '
        Me.bt_pesquisar.AutoEllipsis = True
        Me.bt_pesquisar.BackColor = System.Drawing.Color.Gray
        Me.bt_pesquisar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_pesquisar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_pesquisar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_pesquisar.ForeColor = System.Drawing.Color.White
        Me.bt_pesquisar.Image = My.Resources.Resources.novo_botao_pesquisar
        Me.bt_pesquisar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_pesquisar.Location = New System.Drawing.Point(268, 12)
        Me.bt_pesquisar.Name = "bt_pesquisar"
        Me.bt_pesquisar.Size = New System.Drawing.Size(125, 45)
        Me.bt_pesquisar.TabIndex = 6
        Me.bt_pesquisar.Text = "Pesquisar [F4]"
        Me.bt_pesquisar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_pesquisar.UseVisualStyleBackColor = False
        '
        'bt_sair
        '
        Me.bt_sair.BackColor = System.Drawing.Color.Gray
        Me.bt_sair.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_sair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_sair.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_sair.ForeColor = System.Drawing.Color.White
        Me.bt_sair.Image = My.Resources.Resources.novo_botao_sair
        Me.bt_sair.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_sair.Location = New System.Drawing.Point(591, 185)
        Me.bt_sair.Name = "bt_sair"
        Me.bt_sair.Size = New System.Drawing.Size(125, 45)
        Me.bt_sair.TabIndex = 8
        Me.bt_sair.Text = "Sair [Esc]"
        Me.bt_sair.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_sair.UseVisualStyleBackColor = False
        '
        'bt_limpar
        '
        Me.bt_limpar.BackColor = System.Drawing.Color.Gray
        Me.bt_limpar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_limpar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_limpar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_limpar.ForeColor = System.Drawing.Color.White
        Me.bt_limpar.Image = My.Resources.Resources.novo_botao_voltar
        Me.bt_limpar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_limpar.Location = New System.Drawing.Point(397, 12)
        Me.bt_limpar.Name = "bt_limpar"
        Me.bt_limpar.Size = New System.Drawing.Size(125, 45)
        Me.bt_limpar.TabIndex = 7
        Me.bt_limpar.Text = "Limpar [F5]"
        Me.bt_limpar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_limpar.UseVisualStyleBackColor = False
        '
        'cmb_porta
        '
        Me.cmb_porta.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_porta.FormattingEnabled = True
        Me.cmb_porta.Items.AddRange(New Object() {"LPT1", "LPT2", "LPT3", "LPT4", "SER1", "SER2", "SER3"})
        Me.cmb_porta.Location = New System.Drawing.Point(534, 160)
        Me.cmb_porta.Name = "cmb_porta"
        Me.cmb_porta.Size = New System.Drawing.Size(100, 23)
        Me.cmb_porta.TabIndex = 63
        Me.cmb_porta.Visible = False
        '
        'txt_descricao
        '
        Me.txt_descricao.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txt_descricao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_descricao.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_descricao.Location = New System.Drawing.Point(90, 53)
        Me.txt_descricao.MaxLength = 30
        Me.txt_descricao.Name = "txt_descricao"
        Me.txt_descricao.Size = New System.Drawing.Size(594, 21)
        Me.txt_descricao.TabIndex = 60
        '
        'txt_id_categoria
        '
        Me.txt_id_categoria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_id_categoria.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_id_categoria.Location = New System.Drawing.Point(90, 26)
        Me.txt_id_categoria.MaxLength = 6
        Me.txt_id_categoria.Name = "txt_id_categoria"
        Me.txt_id_categoria.Size = New System.Drawing.Size(100, 21)
        Me.txt_id_categoria.TabIndex = 58
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(384, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 15)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "Porta de saída"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 14)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Descrição"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(35, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 14)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "Código"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.txt_descricao)
        Me.Panel2.Controls.Add(Me.txt_id_categoria)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(12, 66)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(704, 110)
        Me.Panel2.TabIndex = 65
        '
        'frm_cad_categoria_opcao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(728, 245)
        Me.Controls.Add(Me.bt_sair)
        Me.Controls.Add(Me.bt_pesquisar)
        Me.Controls.Add(Me.bt_limpar)
        Me.Controls.Add(Me.bt_excluir)
        Me.Controls.Add(Me.bt_salvar)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cmb_porta)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frm_cad_categoria_opcao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Categorias  de opções e adicionais"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents bt_salvar As Button
    Friend WithEvents bt_excluir As Button
    Friend WithEvents bt_pesquisar As Button
    Friend WithEvents bt_sair As Button
    Friend WithEvents bt_limpar As Button
    Friend WithEvents cmb_porta As ComboBox
    Friend WithEvents txt_descricao As TextBox
    Friend WithEvents txt_id_categoria As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel2 As Panel
End Class
