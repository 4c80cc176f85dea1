<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_pesq_venda_welriza
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cmb_origem_venda = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_seis_porcento = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbl_total_online = New System.Windows.Forms.Label()
        Me.lbl_total_cartao = New System.Windows.Forms.Label()
        Me.lbl_total_dinheiro = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_Total_Liquido_K = New System.Windows.Forms.Label()
        Me.lbl_Total_K = New System.Windows.Forms.Label()
        Me.lbl_taxa_entrega_k = New System.Windows.Forms.Label()
        Me.lbl_sub_total_k = New System.Windows.Forms.Label()
        Me.dbg_pesquisa = New System.Windows.Forms.DataGridView()
        Me.Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cliente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxaEntrega = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VlrLiquido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Credito = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bt_sair = New System.Windows.Forms.Button()
        Me.bt_pesquisar = New System.Windows.Forms.Button()
        Me.bt_limpar = New System.Windows.Forms.Button()
        Me.dt_data_final = New System.Windows.Forms.DateTimePicker()
        Me.dt_data_inicial = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_credito_usado = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2.SuspendLayout()
        CType(Me.dbg_pesquisa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmb_origem_venda
        '
        Me.cmb_origem_venda.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_origem_venda.FormattingEnabled = True
        Me.cmb_origem_venda.Items.AddRange(New Object() {"welriza", "link"})
        Me.cmb_origem_venda.Location = New System.Drawing.Point(573, 13)
        Me.cmb_origem_venda.Name = "cmb_origem_venda"
        Me.cmb_origem_venda.Size = New System.Drawing.Size(121, 23)
        Me.cmb_origem_venda.TabIndex = 80
        Me.cmb_origem_venda.Text = "evrevo"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(454, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 15)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "Origem da venda"
        '
        'lbl_seis_porcento
        '
        Me.lbl_seis_porcento.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_seis_porcento.ForeColor = System.Drawing.Color.Black
        Me.lbl_seis_porcento.Location = New System.Drawing.Point(887, 395)
        Me.lbl_seis_porcento.Name = "lbl_seis_porcento"
        Me.lbl_seis_porcento.Size = New System.Drawing.Size(72, 23)
        Me.lbl_seis_porcento.TabIndex = 77
        Me.lbl_seis_porcento.Text = "0,00"
        Me.lbl_seis_porcento.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(855, 399)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 15)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "6%"
        Me.Label8.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.lbl_total_online)
        Me.Panel2.Controls.Add(Me.lbl_total_cartao)
        Me.Panel2.Controls.Add(Me.lbl_total_dinheiro)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(10, 426)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1033, 35)
        Me.Panel2.TabIndex = 78
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label5.Location = New System.Drawing.Point(789, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(156, 15)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "Soma da coluna TOTAL"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label10.Location = New System.Drawing.Point(580, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 15)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "On Line"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label9.Location = New System.Drawing.Point(392, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 15)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Cartão"
        '
        'lbl_total_online
        '
        Me.lbl_total_online.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_total_online.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lbl_total_online.Location = New System.Drawing.Point(641, 4)
        Me.lbl_total_online.Name = "lbl_total_online"
        Me.lbl_total_online.Size = New System.Drawing.Size(100, 23)
        Me.lbl_total_online.TabIndex = 59
        Me.lbl_total_online.Text = "0,00"
        Me.lbl_total_online.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_total_cartao
        '
        Me.lbl_total_cartao.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_total_cartao.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lbl_total_cartao.Location = New System.Drawing.Point(458, 4)
        Me.lbl_total_cartao.Name = "lbl_total_cartao"
        Me.lbl_total_cartao.Size = New System.Drawing.Size(100, 23)
        Me.lbl_total_cartao.TabIndex = 58
        Me.lbl_total_cartao.Text = "0,00"
        Me.lbl_total_cartao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_total_dinheiro
        '
        Me.lbl_total_dinheiro.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_total_dinheiro.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lbl_total_dinheiro.Location = New System.Drawing.Point(275, 4)
        Me.lbl_total_dinheiro.Name = "lbl_total_dinheiro"
        Me.lbl_total_dinheiro.Size = New System.Drawing.Size(100, 23)
        Me.lbl_total_dinheiro.TabIndex = 57
        Me.lbl_total_dinheiro.Text = "0,00"
        Me.lbl_total_dinheiro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(211, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 15)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "Dinheiro"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(21, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(151, 15)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Formas de pagamento"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 399)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 15)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "Total"
        '
        'lbl_Total_Liquido_K
        '
        Me.lbl_Total_Liquido_K.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Total_Liquido_K.Location = New System.Drawing.Point(635, 396)
        Me.lbl_Total_Liquido_K.Name = "lbl_Total_Liquido_K"
        Me.lbl_Total_Liquido_K.Size = New System.Drawing.Size(79, 23)
        Me.lbl_Total_Liquido_K.TabIndex = 74
        Me.lbl_Total_Liquido_K.Text = "0,00"
        Me.lbl_Total_Liquido_K.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Total_K
        '
        Me.lbl_Total_K.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Total_K.Location = New System.Drawing.Point(558, 396)
        Me.lbl_Total_K.Name = "lbl_Total_K"
        Me.lbl_Total_K.Size = New System.Drawing.Size(75, 23)
        Me.lbl_Total_K.TabIndex = 73
        Me.lbl_Total_K.Text = "0,00"
        Me.lbl_Total_K.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_taxa_entrega_k
        '
        Me.lbl_taxa_entrega_k.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_taxa_entrega_k.Location = New System.Drawing.Point(478, 396)
        Me.lbl_taxa_entrega_k.Name = "lbl_taxa_entrega_k"
        Me.lbl_taxa_entrega_k.Size = New System.Drawing.Size(73, 23)
        Me.lbl_taxa_entrega_k.TabIndex = 72
        Me.lbl_taxa_entrega_k.Text = "0,00"
        Me.lbl_taxa_entrega_k.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_sub_total_k
        '
        Me.lbl_sub_total_k.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sub_total_k.Location = New System.Drawing.Point(372, 396)
        Me.lbl_sub_total_k.Name = "lbl_sub_total_k"
        Me.lbl_sub_total_k.Size = New System.Drawing.Size(100, 23)
        Me.lbl_sub_total_k.TabIndex = 71
        Me.lbl_sub_total_k.Text = "0,00"
        Me.lbl_sub_total_k.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dbg_pesquisa
        '
        Me.dbg_pesquisa.BackgroundColor = System.Drawing.Color.White
        Me.dbg_pesquisa.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbg_pesquisa.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Data, Me.Cliente, Me.SubTotal, Me.TaxaEntrega, Me.Total, Me.VlrLiquido, Me.FP, Me.codigo, Me.Credito})
        Me.dbg_pesquisa.Location = New System.Drawing.Point(10, 42)
        Me.dbg_pesquisa.Name = "dbg_pesquisa"
        Me.dbg_pesquisa.RowHeadersVisible = False
        Me.dbg_pesquisa.Size = New System.Drawing.Size(1031, 347)
        Me.dbg_pesquisa.TabIndex = 70
        '
        'Data
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Gray
        Me.Data.DefaultCellStyle = DataGridViewCellStyle1
        Me.Data.HeaderText = "Data"
        Me.Data.Name = "Data"
        Me.Data.Width = 80
        '
        'Cliente
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Gray
        Me.Cliente.DefaultCellStyle = DataGridViewCellStyle2
        Me.Cliente.HeaderText = "Cliente"
        Me.Cliente.Name = "Cliente"
        Me.Cliente.Width = 313
        '
        'SubTotal
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Gray
        Me.SubTotal.DefaultCellStyle = DataGridViewCellStyle3
        Me.SubTotal.HeaderText = "SubTotal"
        Me.SubTotal.Name = "SubTotal"
        Me.SubTotal.Width = 80
        '
        'TaxaEntrega
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Gray
        Me.TaxaEntrega.DefaultCellStyle = DataGridViewCellStyle4
        Me.TaxaEntrega.HeaderText = "Taxa Ent."
        Me.TaxaEntrega.Name = "TaxaEntrega"
        Me.TaxaEntrega.Width = 80
        '
        'Total
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Gray
        Me.Total.DefaultCellStyle = DataGridViewCellStyle5
        Me.Total.HeaderText = "Total"
        Me.Total.Name = "Total"
        Me.Total.Width = 80
        '
        'VlrLiquido
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Gray
        Me.VlrLiquido.DefaultCellStyle = DataGridViewCellStyle6
        Me.VlrLiquido.HeaderText = "Vlr.Liquido"
        Me.VlrLiquido.Name = "VlrLiquido"
        Me.VlrLiquido.Width = 80
        '
        'FP
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Gray
        Me.FP.DefaultCellStyle = DataGridViewCellStyle7
        Me.FP.HeaderText = "FP"
        Me.FP.Name = "FP"
        Me.FP.Width = 30
        '
        'codigo
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Gray
        Me.codigo.DefaultCellStyle = DataGridViewCellStyle8
        Me.codigo.HeaderText = "Código"
        Me.codigo.Name = "codigo"
        Me.codigo.Width = 200
        '
        'Credito
        '
        Me.Credito.HeaderText = "Crédito"
        Me.Credito.Name = "Credito"
        Me.Credito.Width = 80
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
        Me.bt_sair.Location = New System.Drawing.Point(941, 540)
        Me.bt_sair.Name = "bt_sair"
        Me.bt_sair.Size = New System.Drawing.Size(125, 45)
        Me.bt_sair.TabIndex = 43
        Me.bt_sair.Text = "Sair [Esc]"
        Me.bt_sair.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_sair.UseVisualStyleBackColor = False
        '
        'bt_pesquisar
        '
        Me.bt_pesquisar.BackColor = System.Drawing.Color.Gray
        Me.bt_pesquisar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_pesquisar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_pesquisar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_pesquisar.ForeColor = System.Drawing.Color.White
        Me.bt_pesquisar.Image = My.Resources.Resources.novo_botao_pesquisar
        Me.bt_pesquisar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_pesquisar.Location = New System.Drawing.Point(12, 10)
        Me.bt_pesquisar.Name = "bt_pesquisar"
        Me.bt_pesquisar.Size = New System.Drawing.Size(125, 45)
        Me.bt_pesquisar.TabIndex = 41
        Me.bt_pesquisar.Text = "Pesquisar [F4]"
        Me.bt_pesquisar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_pesquisar.UseVisualStyleBackColor = False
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
        Me.bt_limpar.Location = New System.Drawing.Point(143, 10)
        Me.bt_limpar.Name = "bt_limpar"
        Me.bt_limpar.Size = New System.Drawing.Size(125, 45)
        Me.bt_limpar.TabIndex = 42
        Me.bt_limpar.Text = "Limpar [F5]"
        Me.bt_limpar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_limpar.UseVisualStyleBackColor = False
        '
        'dt_data_final
        '
        Me.dt_data_final.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt_data_final.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt_data_final.Location = New System.Drawing.Point(297, 12)
        Me.dt_data_final.Name = "dt_data_final"
        Me.dt_data_final.Size = New System.Drawing.Size(123, 23)
        Me.dt_data_final.TabIndex = 68
        '
        'dt_data_inicial
        '
        Me.dt_data_inicial.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt_data_inicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt_data_inicial.Location = New System.Drawing.Point(89, 12)
        Me.dt_data_inicial.Name = "dt_data_inicial"
        Me.dt_data_inicial.Size = New System.Drawing.Size(123, 23)
        Me.dt_data_inicial.TabIndex = 67
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(222, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 15)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Data Final"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 15)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Data Inicial"
        '
        'lbl_credito_usado
        '
        Me.lbl_credito_usado.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_credito_usado.ForeColor = System.Drawing.Color.Black
        Me.lbl_credito_usado.Location = New System.Drawing.Point(943, 395)
        Me.lbl_credito_usado.Name = "lbl_credito_usado"
        Me.lbl_credito_usado.Size = New System.Drawing.Size(100, 23)
        Me.lbl_credito_usado.TabIndex = 81
        Me.lbl_credito_usado.Text = "0,00"
        Me.lbl_credito_usado.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.lbl_credito_usado)
        Me.Panel1.Controls.Add(Me.lbl_taxa_entrega_k)
        Me.Panel1.Controls.Add(Me.cmb_origem_venda)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.lbl_seis_porcento)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lbl_Total_Liquido_K)
        Me.Panel1.Controls.Add(Me.lbl_Total_K)
        Me.Panel1.Controls.Add(Me.lbl_sub_total_k)
        Me.Panel1.Controls.Add(Me.dbg_pesquisa)
        Me.Panel1.Controls.Add(Me.dt_data_final)
        Me.Panel1.Controls.Add(Me.dt_data_inicial)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(12, 61)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1054, 473)
        Me.Panel1.TabIndex = 82
        '
        'frm_pesq_venda_welriza
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(1072, 593)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.bt_sair)
        Me.Controls.Add(Me.bt_pesquisar)
        Me.Controls.Add(Me.bt_limpar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frm_pesq_venda_welriza"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pesquisas Vendas no Evrevo"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dbg_pesquisa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cmb_origem_venda As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents lbl_seis_porcento As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents lbl_total_online As Label
    Friend WithEvents lbl_total_cartao As Label
    Friend WithEvents lbl_total_dinheiro As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lbl_Total_Liquido_K As Label
    Friend WithEvents lbl_Total_K As Label
    Friend WithEvents lbl_taxa_entrega_k As Label
    Friend WithEvents lbl_sub_total_k As Label
    Friend WithEvents dbg_pesquisa As DataGridView
    Friend WithEvents bt_sair As Button
    Friend WithEvents bt_pesquisar As Button
    Friend WithEvents bt_limpar As Button
    Friend WithEvents dt_data_final As DateTimePicker
    Friend WithEvents dt_data_inicial As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lbl_credito_usado As Label
    Friend WithEvents Data As DataGridViewTextBoxColumn
    Friend WithEvents Cliente As DataGridViewTextBoxColumn
    Friend WithEvents SubTotal As DataGridViewTextBoxColumn
    Friend WithEvents TaxaEntrega As DataGridViewTextBoxColumn
    Friend WithEvents Total As DataGridViewTextBoxColumn
    Friend WithEvents VlrLiquido As DataGridViewTextBoxColumn
    Friend WithEvents FP As DataGridViewTextBoxColumn
    Friend WithEvents codigo As DataGridViewTextBoxColumn
    Friend WithEvents Credito As DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As Panel
End Class
