<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_menu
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnu_produtos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_adicionais = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_familias = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_categorias_opcao = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_tipos_cartao = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_divulgacao = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_vendas = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_avaliacoes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_meus_clientes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_dashboard = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_sobre = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_sair = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.SteelBlue
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_produtos, Me.mnu_adicionais, Me.mnu_familias, Me.mnu_categorias_opcao, Me.mnu_tipos_cartao, Me.mnu_divulgacao, Me.mnu_vendas, Me.mnu_avaliacoes, Me.mnu_meus_clientes, Me.mnu_dashboard, Me.mnu_sobre, Me.mnu_sair})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnu_produtos
        '
        Me.mnu_produtos.ForeColor = System.Drawing.Color.White
        Me.mnu_produtos.Name = "mnu_produtos"
        Me.mnu_produtos.Text = "Produtos"
        '
        'mnu_adicionais
        '
        Me.mnu_adicionais.ForeColor = System.Drawing.Color.White
        Me.mnu_adicionais.Name = "mnu_adicionais"
        Me.mnu_adicionais.Text = "Adicionais"
        '
        'mnu_familias
        '
        Me.mnu_familias.ForeColor = System.Drawing.Color.White
        Me.mnu_familias.Name = "mnu_familias"
        Me.mnu_familias.Text = "Famílias"
        '
        'mnu_categorias_opcao
        '
        Me.mnu_categorias_opcao.ForeColor = System.Drawing.Color.White
        Me.mnu_categorias_opcao.Name = "mnu_categorias_opcao"
        Me.mnu_categorias_opcao.Text = "Categorias de opção"
        '
        'mnu_tipos_cartao
        '
        Me.mnu_tipos_cartao.ForeColor = System.Drawing.Color.White
        Me.mnu_tipos_cartao.Name = "mnu_tipos_cartao"
        Me.mnu_tipos_cartao.Text = "Tipos de cartão"
        '
        'mnu_divulgacao
        '
        Me.mnu_divulgacao.ForeColor = System.Drawing.Color.White
        Me.mnu_divulgacao.Name = "mnu_divulgacao"
        Me.mnu_divulgacao.Text = "Divulgação"
        '
        'mnu_vendas
        '
        Me.mnu_vendas.ForeColor = System.Drawing.Color.White
        Me.mnu_vendas.Name = "mnu_vendas"
        Me.mnu_vendas.Text = "Vendas"
        '
        'mnu_avaliacoes
        '
        Me.mnu_avaliacoes.ForeColor = System.Drawing.Color.White
        Me.mnu_avaliacoes.Name = "mnu_avaliacoes"
        Me.mnu_avaliacoes.Text = "Avaliações"
        '
        'mnu_meus_clientes
        '
        Me.mnu_meus_clientes.ForeColor = System.Drawing.Color.White
        Me.mnu_meus_clientes.Name = "mnu_meus_clientes"
        Me.mnu_meus_clientes.Text = "Meus clientes"
        '
        'mnu_dashboard
        '
        Me.mnu_dashboard.ForeColor = System.Drawing.Color.White
        Me.mnu_dashboard.Name = "mnu_dashboard"
        Me.mnu_dashboard.Text = "Dashboard"
        '
        'mnu_sobre
        '
        Me.mnu_sobre.ForeColor = System.Drawing.Color.White
        Me.mnu_sobre.Name = "mnu_sobre"
        Me.mnu_sobre.Text = "Sobre"
        '
        'mnu_sair
        '
        Me.mnu_sair.ForeColor = System.Drawing.Color.White
        Me.mnu_sair.Name = "mnu_sair"
        Me.mnu_sair.Text = "Sair"
        '
        'frm_menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 600)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frm_menu"
        Me.Text = "Menu"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents mnu_produtos As ToolStripMenuItem
    Friend WithEvents mnu_adicionais As ToolStripMenuItem
    Friend WithEvents mnu_familias As ToolStripMenuItem
    Friend WithEvents mnu_categorias_opcao As ToolStripMenuItem
    Friend WithEvents mnu_tipos_cartao As ToolStripMenuItem
    Friend WithEvents mnu_divulgacao As ToolStripMenuItem
    Friend WithEvents mnu_vendas As ToolStripMenuItem
    Friend WithEvents mnu_avaliacoes As ToolStripMenuItem
    Friend WithEvents mnu_meus_clientes As ToolStripMenuItem
    Friend WithEvents mnu_dashboard As ToolStripMenuItem
    Friend WithEvents mnu_sobre As ToolStripMenuItem
    Friend WithEvents mnu_sair As ToolStripMenuItem
End Class
