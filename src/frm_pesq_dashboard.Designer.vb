<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_pesq_dashboard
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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.bt_sair = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_produtos_cadastrados = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_produtos_pausados = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_valor_vendas = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_quantidade_vendas = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dbg_produtos_mais_vendidos = New System.Windows.Forms.DataGridView()
        Me.Nome_Do_Produto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantidade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.PnlInformacao = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dbg_produtos_mais_vendidos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlInformacao.SuspendLayout()
        Me.SuspendLayout()
        '
        'bt_sair
        '
        Me.bt_sair.BackColor = System.Drawing.Color.White
        Me.bt_sair.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_sair.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_sair.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt_sair.Image = My.Resources.Resources.novo_botao_sair
        Me.bt_sair.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_sair.Location = New System.Drawing.Point(1104, 554)
        Me.bt_sair.Name = "bt_sair"
        Me.bt_sair.Size = New System.Drawing.Size(99, 45)
        Me.bt_sair.TabIndex = 26
        Me.bt_sair.Text = "Fechar"
        Me.bt_sair.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_sair.UseVisualStyleBackColor = False
        Me.bt_sair.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(11, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 16)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Produtos cadastrados"
        '
        'lbl_produtos_cadastrados
        '
        Me.lbl_produtos_cadastrados.AutoSize = True
        Me.lbl_produtos_cadastrados.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_produtos_cadastrados.ForeColor = System.Drawing.Color.Green
        Me.lbl_produtos_cadastrados.Location = New System.Drawing.Point(189, 11)
        Me.lbl_produtos_cadastrados.Name = "lbl_produtos_cadastrados"
        Me.lbl_produtos_cadastrados.Size = New System.Drawing.Size(16, 16)
        Me.lbl_produtos_cadastrados.TabIndex = 28
        Me.lbl_produtos_cadastrados.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(27, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 16)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Produtos pausados"
        '
        'lbl_produtos_pausados
        '
        Me.lbl_produtos_pausados.AutoSize = True
        Me.lbl_produtos_pausados.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_produtos_pausados.ForeColor = System.Drawing.Color.Green
        Me.lbl_produtos_pausados.Location = New System.Drawing.Point(189, 50)
        Me.lbl_produtos_pausados.Name = "lbl_produtos_pausados"
        Me.lbl_produtos_pausados.Size = New System.Drawing.Size(16, 16)
        Me.lbl_produtos_pausados.TabIndex = 30
        Me.lbl_produtos_pausados.Text = "0"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lbl_produtos_pausados)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lbl_produtos_cadastrados)
        Me.Panel1.Location = New System.Drawing.Point(11, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(356, 83)
        Me.Panel1.TabIndex = 31
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(46, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 16)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Vlr. Vendas -30d"
        '
        'lbl_valor_vendas
        '
        Me.lbl_valor_vendas.AutoSize = True
        Me.lbl_valor_vendas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_valor_vendas.ForeColor = System.Drawing.Color.Green
        Me.lbl_valor_vendas.Location = New System.Drawing.Point(186, 53)
        Me.lbl_valor_vendas.Name = "lbl_valor_vendas"
        Me.lbl_valor_vendas.Size = New System.Drawing.Size(16, 16)
        Me.lbl_valor_vendas.TabIndex = 35
        Me.lbl_valor_vendas.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(30, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 16)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Qtde. Vendas -30d."
        '
        'lbl_quantidade_vendas
        '
        Me.lbl_quantidade_vendas.AutoSize = True
        Me.lbl_quantidade_vendas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_quantidade_vendas.ForeColor = System.Drawing.Color.Green
        Me.lbl_quantidade_vendas.Location = New System.Drawing.Point(186, 14)
        Me.lbl_quantidade_vendas.Name = "lbl_quantidade_vendas"
        Me.lbl_quantidade_vendas.Size = New System.Drawing.Size(16, 16)
        Me.lbl_quantidade_vendas.TabIndex = 33
        Me.lbl_quantidade_vendas.Text = "0"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.lbl_quantidade_vendas)
        Me.Panel2.Controls.Add(Me.lbl_valor_vendas)
        Me.Panel2.Location = New System.Drawing.Point(11, 115)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(356, 83)
        Me.Panel2.TabIndex = 36
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.dbg_produtos_mais_vendidos)
        Me.Panel3.Location = New System.Drawing.Point(13, 220)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(353, 306)
        Me.Panel3.TabIndex = 37
        '
        'dbg_produtos_mais_vendidos
        '
        Me.dbg_produtos_mais_vendidos.BackgroundColor = System.Drawing.Color.White
        Me.dbg_produtos_mais_vendidos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbg_produtos_mais_vendidos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Nome_Do_Produto, Me.Quantidade})
        Me.dbg_produtos_mais_vendidos.Location = New System.Drawing.Point(14, 15)
        Me.dbg_produtos_mais_vendidos.Name = "dbg_produtos_mais_vendidos"
        Me.dbg_produtos_mais_vendidos.RowHeadersVisible = False
        Me.dbg_produtos_mais_vendidos.Size = New System.Drawing.Size(323, 273)
        Me.dbg_produtos_mais_vendidos.TabIndex = 0
        '
        'Nome_Do_Produto
        '
        Me.Nome_Do_Produto.HeaderText = "Nome do Produto"
        Me.Nome_Do_Produto.Name = "Nome_Do_Produto"
        Me.Nome_Do_Produto.ReadOnly = True
        Me.Nome_Do_Produto.Width = 265
        '
        'Quantidade
        '
        Me.Quantidade.HeaderText = "Qtde."
        Me.Quantidade.Name = "Quantidade"
        Me.Quantidade.ReadOnly = True
        Me.Quantidade.Width = 50
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Chart1)
        Me.Panel4.Location = New System.Drawing.Point(389, 13)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(792, 513)
        Me.Panel4.TabIndex = 38
        '
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(18, 21)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(759, 474)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "Chart1"
        '
        'PnlInformacao
        '
        Me.PnlInformacao.BackColor = System.Drawing.Color.White
        Me.PnlInformacao.Controls.Add(Me.Label4)
        Me.PnlInformacao.Controls.Add(Me.Panel4)
        Me.PnlInformacao.Controls.Add(Me.Panel3)
        Me.PnlInformacao.Controls.Add(Me.Panel2)
        Me.PnlInformacao.Controls.Add(Me.Panel1)
        Me.PnlInformacao.Location = New System.Drawing.Point(11, 10)
        Me.PnlInformacao.Name = "PnlInformacao"
        Me.PnlInformacao.Size = New System.Drawing.Size(1192, 560)
        Me.PnlInformacao.TabIndex = 39
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 535)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(177, 13)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Pressione ESC para fechar esta tela"
        '
        'frm_pesq_dashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1215, 589)
        Me.Controls.Add(Me.PnlInformacao)
        Me.Controls.Add(Me.bt_sair)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frm_pesq_dashboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.dbg_produtos_mais_vendidos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlInformacao.ResumeLayout(False)
        Me.PnlInformacao.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents bt_sair As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents lbl_produtos_cadastrados As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lbl_produtos_pausados As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents lbl_valor_vendas As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents lbl_quantidade_vendas As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents dbg_produtos_mais_vendidos As DataGridView
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents Nome_Do_Produto As DataGridViewTextBoxColumn
    Friend WithEvents Quantidade As DataGridViewTextBoxColumn
    Friend WithEvents PnlInformacao As Panel
    Friend WithEvents Label4 As Label
End Class
