Partial Class frm_abertura
    Inherits System.Windows.Forms.Form

    'O Windows Form Designer precisa da InitializeComponent
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cmb_key = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_pedido = New System.Windows.Forms.Label()
        Me.lbl_data = New System.Windows.Forms.Label()
        Me.lbl_hora = New System.Windows.Forms.Label()
        Me.lbl_nome_empresa = New System.Windows.Forms.Label()
        Me.lbl_cod_empresa = New System.Windows.Forms.Label()
        Me.lbl_quantidade_pedidos = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_status_pedido = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmb_servidor = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.bt_status_restaurante = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.lbl_origem_pedido = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lbl_casback_utilizado = New System.Windows.Forms.Label()
        Me.pct_coracao = New System.Windows.Forms.PictureBox()
        Me.aviso = New System.Windows.Forms.PictureBox()
        Me.lbl_observacao = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbl_total = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl_taxa_entrega = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbl_subtotal = New System.Windows.Forms.Label()
        Me.flow_pedidos = New System.Windows.Forms.FlowLayoutPanel()
        Me.dbg_produto = New System.Windows.Forms.DataGridView()
        Me.Qtde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Produto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Valor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ObservacaoProduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Posicao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_cliente = New System.Windows.Forms.Label()
        Me.lbl_endereco = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_bairro = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_cidade = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_data_aceite = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl_hora_aceite = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_forma_pagamento = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lbl_mensagem = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.bt_limpar = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.bt_gerenciador = New System.Windows.Forms.Button()
        Me.bt_finalizar = New System.Windows.Forms.Button()
        Me.bt_entregar = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.bt_recusar = New System.Windows.Forms.Button()
        Me.bt_sair = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.lbl_id_cliente = New System.Windows.Forms.Label()
        Me.lbl_telefone = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbl_emitir_cupom = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbl_cpf = New System.Windows.Forms.Label()
        Me.lbl_cliente_retira = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl_troco_para = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.lbl_complemento = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lbl_descricao_tp_cartao = New System.Windows.Forms.Label()
        Me.dt_abre_1 = New System.Windows.Forms.Label()
        Me.dt_fecha_1 = New System.Windows.Forms.Label()
        Me.dt_abre_2 = New System.Windows.Forms.Label()
        Me.dt_fecha_2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_turnos = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lbl_horario_retira = New System.Windows.Forms.Label()
        Me.lbl_as = New System.Windows.Forms.Label()
        Me.pct_whatsapp = New System.Windows.Forms.PictureBox()
        Me.lbl_pedidos_deste_cliente = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txt_id_ncomanda = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pct_imagem = New System.Windows.Forms.PictureBox()
        Me.bt_aceitar = New System.Windows.Forms.Button()
        Me.LblFiltrar = New System.Windows.Forms.Label()
        Me.CmbFiltrar = New System.Windows.Forms.ComboBox()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.pct_coracao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.aviso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dbg_produto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.pct_whatsapp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_imagem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmb_key
        '
        Me.cmb_key.Enabled = False
        Me.cmb_key.FormattingEnabled = True
        Me.cmb_key.Location = New System.Drawing.Point(8, 455)
        Me.cmb_key.Name = "cmb_key"
        Me.cmb_key.Size = New System.Drawing.Size(121, 21)
        Me.cmb_key.TabIndex = 7
        Me.cmb_key.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(12, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "PEDIDO"
        '
        'lbl_pedido
        '
        Me.lbl_pedido.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_pedido.ForeColor = System.Drawing.Color.Navy
        Me.lbl_pedido.Location = New System.Drawing.Point(101, 11)
        Me.lbl_pedido.Name = "lbl_pedido"
        Me.lbl_pedido.Size = New System.Drawing.Size(420, 23)
        Me.lbl_pedido.TabIndex = 10
        Me.lbl_pedido.Text = "Label4"
        '
        'lbl_data
        '
        Me.lbl_data.AutoSize = True
        Me.lbl_data.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_data.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_data.ForeColor = System.Drawing.Color.Purple
        Me.lbl_data.Location = New System.Drawing.Point(683, 773)
        Me.lbl_data.Name = "lbl_data"
        Me.lbl_data.Size = New System.Drawing.Size(79, 15)
        Me.lbl_data.TabIndex = 8
        Me.lbl_data.Text = "25/05/2020"
        '
        'lbl_hora
        '
        Me.lbl_hora.AutoSize = True
        Me.lbl_hora.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_hora.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_hora.ForeColor = System.Drawing.Color.Purple
        Me.lbl_hora.Location = New System.Drawing.Point(769, 773)
        Me.lbl_hora.Name = "lbl_hora"
        Me.lbl_hora.Size = New System.Drawing.Size(63, 15)
        Me.lbl_hora.TabIndex = 7
        Me.lbl_hora.Text = "00:00:00"
        '
        'lbl_nome_empresa
        '
        Me.lbl_nome_empresa.BackColor = System.Drawing.Color.White
        Me.lbl_nome_empresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome_empresa.Location = New System.Drawing.Point(76, 6)
        Me.lbl_nome_empresa.Name = "lbl_nome_empresa"
        Me.lbl_nome_empresa.Size = New System.Drawing.Size(368, 46)
        Me.lbl_nome_empresa.TabIndex = 2
        Me.lbl_nome_empresa.Text = "Label1"
        Me.lbl_nome_empresa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_cod_empresa
        '
        Me.lbl_cod_empresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cod_empresa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_cod_empresa.Location = New System.Drawing.Point(9, 583)
        Me.lbl_cod_empresa.Name = "lbl_cod_empresa"
        Me.lbl_cod_empresa.Size = New System.Drawing.Size(120, 20)
        Me.lbl_cod_empresa.TabIndex = 1
        Me.lbl_cod_empresa.Text = "000000000"
        Me.lbl_cod_empresa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_cod_empresa.Visible = False
        '
        'lbl_quantidade_pedidos
        '
        Me.lbl_quantidade_pedidos.AutoSize = True
        Me.lbl_quantidade_pedidos.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_quantidade_pedidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_quantidade_pedidos.ForeColor = System.Drawing.Color.Purple
        Me.lbl_quantidade_pedidos.Location = New System.Drawing.Point(587, 773)
        Me.lbl_quantidade_pedidos.Name = "lbl_quantidade_pedidos"
        Me.lbl_quantidade_pedidos.Size = New System.Drawing.Size(15, 15)
        Me.lbl_quantidade_pedidos.TabIndex = 4
        Me.lbl_quantidade_pedidos.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Purple
        Me.Label18.Location = New System.Drawing.Point(466, 773)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(119, 15)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "PEDIDOS NOVOS"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_status_pedido
        '
        Me.lbl_status_pedido.AutoSize = True
        Me.lbl_status_pedido.ForeColor = System.Drawing.Color.White
        Me.lbl_status_pedido.Location = New System.Drawing.Point(1078, 535)
        Me.lbl_status_pedido.Name = "lbl_status_pedido"
        Me.lbl_status_pedido.Size = New System.Drawing.Size(13, 13)
        Me.lbl_status_pedido.TabIndex = 3
        Me.lbl_status_pedido.Text = "0"
        Me.lbl_status_pedido.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(893, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Sair"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmb_servidor
        '
        Me.cmb_servidor.FormattingEnabled = True
        Me.cmb_servidor.Location = New System.Drawing.Point(893, 70)
        Me.cmb_servidor.Name = "cmb_servidor"
        Me.cmb_servidor.Size = New System.Drawing.Size(121, 21)
        Me.cmb_servidor.TabIndex = 2
        Me.cmb_servidor.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.cmb_key)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.lbl_cod_empresa)
        Me.Panel3.Location = New System.Drawing.Point(1000, 1000)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(140, 471)
        Me.Panel3.TabIndex = 4
        Me.Panel3.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(9, 530)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 40)
        Me.Label28.TabIndex = 46
        Me.Label28.Text = "PEDIDOS DO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CLIENTE"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label28.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(127, 591)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(8, 33)
        Me.Panel4.TabIndex = 45
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(99, 493)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'bt_status_restaurante
        '
        Me.bt_status_restaurante.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.bt_status_restaurante.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_status_restaurante.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_status_restaurante.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_status_restaurante.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.bt_status_restaurante.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bt_status_restaurante.Location = New System.Drawing.Point(8, 678)
        Me.bt_status_restaurante.Name = "bt_status_restaurante"
        Me.bt_status_restaurante.Size = New System.Drawing.Size(130, 92)
        Me.bt_status_restaurante.TabIndex = 11
        Me.bt_status_restaurante.Text = "RESTAURANTE ABERTO"
        Me.bt_status_restaurante.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Purple
        Me.Label25.Location = New System.Drawing.Point(150, 773)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(118, 15)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "ORIGEM PEDIDO"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(1122, 349)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 46
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'lbl_origem_pedido
        '
        Me.lbl_origem_pedido.AutoSize = True
        Me.lbl_origem_pedido.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_origem_pedido.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_origem_pedido.ForeColor = System.Drawing.Color.Purple
        Me.lbl_origem_pedido.Location = New System.Drawing.Point(268, 773)
        Me.lbl_origem_pedido.Name = "lbl_origem_pedido"
        Me.lbl_origem_pedido.Size = New System.Drawing.Size(62, 15)
        Me.lbl_origem_pedido.TabIndex = 15
        Me.lbl_origem_pedido.Text = "ORIGEM"
        Me.lbl_origem_pedido.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(1069, 379)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(128, 50)
        Me.Button5.TabIndex = 18
        Me.Button5.Text = "CHAMAR MOTOBOY"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(1069, 444)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(128, 50)
        Me.Button6.TabIndex = 44
        Me.Button6.Text = "WELRIZA LOG"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(145, 660)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(312, 26)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = " E - Esperando |  P - Preparando | T - Transportando" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(1090, 576)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 32)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "Versão " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "06.2023"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 7000
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.lbl_casback_utilizado)
        Me.Panel2.Controls.Add(Me.pct_coracao)
        Me.Panel2.Controls.Add(Me.aviso)
        Me.Panel2.Controls.Add(Me.lbl_observacao)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.lbl_total)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.lbl_taxa_entrega)
        Me.Panel2.Location = New System.Drawing.Point(145, 678)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(745, 92)
        Me.Panel2.TabIndex = 7
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(505, 9)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(152, 15)
        Me.Label27.TabIndex = 38
        Me.Label27.Text = "CASHBACK UTILIZADO"
        '
        'lbl_casback_utilizado
        '
        Me.lbl_casback_utilizado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_casback_utilizado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_casback_utilizado.Location = New System.Drawing.Point(621, 5)
        Me.lbl_casback_utilizado.Name = "lbl_casback_utilizado"
        Me.lbl_casback_utilizado.Size = New System.Drawing.Size(121, 23)
        Me.lbl_casback_utilizado.TabIndex = 37
        Me.lbl_casback_utilizado.Text = "0,00"
        Me.lbl_casback_utilizado.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pct_coracao
        '
        Me.pct_coracao.Image = My.Resources.Resources.coracao
        Me.pct_coracao.Location = New System.Drawing.Point(384, 20)
        Me.pct_coracao.Name = "pct_coracao"
        Me.pct_coracao.Size = New System.Drawing.Size(60, 60)
        Me.pct_coracao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_coracao.TabIndex = 30
        Me.pct_coracao.TabStop = False
        Me.pct_coracao.Visible = False
        '
        'aviso
        '
        Me.aviso.Image = My.Resources.Resources.cuidado
        Me.aviso.Location = New System.Drawing.Point(318, 21)
        Me.aviso.Name = "aviso"
        Me.aviso.Size = New System.Drawing.Size(60, 60)
        Me.aviso.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.aviso.TabIndex = 29
        Me.aviso.TabStop = False
        Me.aviso.Visible = False
        '
        'lbl_observacao
        '
        Me.lbl_observacao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_observacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_observacao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_observacao.Location = New System.Drawing.Point(4, 21)
        Me.lbl_observacao.Name = "lbl_observacao"
        Me.lbl_observacao.Size = New System.Drawing.Size(308, 60)
        Me.lbl_observacao.TabIndex = 28
        Me.lbl_observacao.Text = "lbl_observacao"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(5, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(97, 15)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "OBSERVAÇÃO"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(442, 63)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(215, 15)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "TOTAL À RECEBER DO CLIENTE"
        '
        'lbl_total
        '
        Me.lbl_total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_total.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_total.Location = New System.Drawing.Point(622, 57)
        Me.lbl_total.Name = "lbl_total"
        Me.lbl_total.Size = New System.Drawing.Size(121, 23)
        Me.lbl_total.TabIndex = 25
        Me.lbl_total.Text = "lbl_cidade"
        Me.lbl_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(526, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(131, 15)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "TAXA DE ENTREGA"
        '
        'lbl_taxa_entrega
        '
        Me.lbl_taxa_entrega.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_taxa_entrega.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_taxa_entrega.Location = New System.Drawing.Point(621, 32)
        Me.lbl_taxa_entrega.Name = "lbl_taxa_entrega"
        Me.lbl_taxa_entrega.Size = New System.Drawing.Size(121, 23)
        Me.lbl_taxa_entrega.TabIndex = 23
        Me.lbl_taxa_entrega.Text = "lbl_cidade"
        Me.lbl_taxa_entrega.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(725, 658)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 15)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "SUBTOTAL"
        '
        'lbl_subtotal
        '
        Me.lbl_subtotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_subtotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_subtotal.Location = New System.Drawing.Point(766, 654)
        Me.lbl_subtotal.Name = "lbl_subtotal"
        Me.lbl_subtotal.Size = New System.Drawing.Size(121, 23)
        Me.lbl_subtotal.TabIndex = 21
        Me.lbl_subtotal.Text = "lbl_cidade"
        Me.lbl_subtotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'flow_pedidos
        '
        Me.flow_pedidos.AutoScroll = True
        Me.flow_pedidos.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.flow_pedidos.Location = New System.Drawing.Point(8, 59)
        Me.flow_pedidos.Name = "flow_pedidos"
        Me.flow_pedidos.Size = New System.Drawing.Size(442, 566)
        Me.flow_pedidos.TabIndex = 0
        '
        'dbg_produto
        '
        Me.dbg_produto.BackgroundColor = System.Drawing.Color.White
        Me.dbg_produto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dbg_produto.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbg_produto.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Qtde, Me.Produto, Me.Valor, Me.Codigo, Me.ObservacaoProduto, Me.Posicao})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dbg_produto.DefaultCellStyle = DataGridViewCellStyle6
        Me.dbg_produto.GridColor = System.Drawing.Color.White
        Me.dbg_produto.Location = New System.Drawing.Point(457, 301)
        Me.dbg_produto.Name = "dbg_produto"
        Me.dbg_produto.RowHeadersVisible = False
        Me.dbg_produto.Size = New System.Drawing.Size(432, 285)
        Me.dbg_produto.TabIndex = 8
        '
        'Qtde
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Qtde.DefaultCellStyle = DataGridViewCellStyle7
        Me.Qtde.HeaderText = "Qtde"
        Me.Qtde.Name = "Qtde"
        Me.Qtde.Width = 50
        '
        'Produto
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Produto.DefaultCellStyle = DataGridViewCellStyle8
        Me.Produto.HeaderText = "Produto"
        Me.Produto.Name = "Produto"
        Me.Produto.Width = 278
        '
        'Valor
        '
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Valor.DefaultCellStyle = DataGridViewCellStyle9
        Me.Valor.HeaderText = "Valor"
        Me.Valor.Name = "Valor"
        '
        'Codigo
        '
        Me.Codigo.HeaderText = "Codigo"
        Me.Codigo.Name = "Codigo"
        Me.Codigo.Visible = False
        '
        'ObservacaoProduto
        '
        Me.ObservacaoProduto.HeaderText = "Observação"
        Me.ObservacaoProduto.Name = "ObservacaoProduto"
        '
        'Posicao
        '
        Me.Posicao.HeaderText = "Posicao"
        Me.Posicao.Name = "Posicao"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "CLIENTE"
        '
        'lbl_cliente
        '
        Me.lbl_cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cliente.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_cliente.Location = New System.Drawing.Point(101, 34)
        Me.lbl_cliente.Name = "lbl_cliente"
        Me.lbl_cliente.Size = New System.Drawing.Size(337, 23)
        Me.lbl_cliente.TabIndex = 12
        Me.lbl_cliente.Text = "Label4"
        '
        'lbl_endereco
        '
        Me.lbl_endereco.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_endereco.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_endereco.Location = New System.Drawing.Point(101, 59)
        Me.lbl_endereco.Name = "lbl_endereco"
        Me.lbl_endereco.Size = New System.Drawing.Size(337, 23)
        Me.lbl_endereco.TabIndex = 14
        Me.lbl_endereco.Text = "Label4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(14, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 15)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "ENDEREÇO"
        '
        'lbl_bairro
        '
        Me.lbl_bairro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_bairro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_bairro.Location = New System.Drawing.Point(101, 104)
        Me.lbl_bairro.Name = "lbl_bairro"
        Me.lbl_bairro.Size = New System.Drawing.Size(337, 23)
        Me.lbl_bairro.TabIndex = 16
        Me.lbl_bairro.Text = "lbl_bairro"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(14, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 15)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "BAIRRO"
        '
        'lbl_cidade
        '
        Me.lbl_cidade.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cidade.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_cidade.Location = New System.Drawing.Point(101, 127)
        Me.lbl_cidade.Name = "lbl_cidade"
        Me.lbl_cidade.Size = New System.Drawing.Size(337, 23)
        Me.lbl_cidade.TabIndex = 18
        Me.lbl_cidade.Text = "lbl_cidade"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(14, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 15)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "CIDADE"
        '
        'lbl_data_aceite
        '
        Me.lbl_data_aceite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_data_aceite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_data_aceite.Location = New System.Drawing.Point(102, 173)
        Me.lbl_data_aceite.Name = "lbl_data_aceite"
        Me.lbl_data_aceite.Size = New System.Drawing.Size(121, 23)
        Me.lbl_data_aceite.TabIndex = 20
        Me.lbl_data_aceite.Text = "lbl_cidade"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(258, 173)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 15)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "HORA"
        '
        'lbl_hora_aceite
        '
        Me.lbl_hora_aceite.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_hora_aceite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_hora_aceite.Location = New System.Drawing.Point(309, 172)
        Me.lbl_hora_aceite.Name = "lbl_hora_aceite"
        Me.lbl_hora_aceite.Size = New System.Drawing.Size(121, 23)
        Me.lbl_hora_aceite.TabIndex = 22
        Me.lbl_hora_aceite.Text = "lbl_cidade"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(14, 173)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 15)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "DATA"
        '
        'lbl_forma_pagamento
        '
        Me.lbl_forma_pagamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_forma_pagamento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_forma_pagamento.Location = New System.Drawing.Point(102, 196)
        Me.lbl_forma_pagamento.Name = "lbl_forma_pagamento"
        Me.lbl_forma_pagamento.Size = New System.Drawing.Size(121, 23)
        Me.lbl_forma_pagamento.TabIndex = 22
        Me.lbl_forma_pagamento.Text = "lbl_cidade"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(14, 196)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 15)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "PAGTO."
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.Controls.Add(Me.lbl_mensagem)
        Me.Panel5.Controls.Add(Me.Button7)
        Me.Panel5.Controls.Add(Me.bt_limpar)
        Me.Panel5.Controls.Add(Me.Button3)
        Me.Panel5.Controls.Add(Me.bt_gerenciador)
        Me.Panel5.Controls.Add(Me.bt_finalizar)
        Me.Panel5.Controls.Add(Me.bt_entregar)
        Me.Panel5.Controls.Add(Me.Button2)
        Me.Panel5.Controls.Add(Me.bt_recusar)
        Me.Panel5.Controls.Add(Me.bt_sair)
        Me.Panel5.Controls.Add(Me.Button4)
        Me.Panel5.Location = New System.Drawing.Point(895, -1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(106, 812)
        Me.Panel5.TabIndex = 23
        '
        'lbl_mensagem
        '
        Me.lbl_mensagem.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_mensagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_mensagem.ForeColor = System.Drawing.Color.White
        Me.lbl_mensagem.Location = New System.Drawing.Point(-15, 802)
        Me.lbl_mensagem.Name = "lbl_mensagem"
        Me.lbl_mensagem.Size = New System.Drawing.Size(711, 126)
        Me.lbl_mensagem.TabIndex = 49
        Me.lbl_mensagem.Text = "Mensagem"
        Me.lbl_mensagem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(10, 771)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(83, 38)
        Me.Button7.TabIndex = 45
        Me.Button7.Text = "Minimizar"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'bt_limpar
        '
        Me.bt_limpar.BackColor = System.Drawing.Color.White
        Me.bt_limpar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_limpar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_limpar.Image = My.Resources.Resources.nbtlimpar
        Me.bt_limpar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_limpar.Location = New System.Drawing.Point(10, 345)
        Me.bt_limpar.Name = "bt_limpar"
        Me.bt_limpar.Size = New System.Drawing.Size(86, 80)
        Me.bt_limpar.TabIndex = 10
        Me.bt_limpar.Text = "LIMPAR"
        Me.bt_limpar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bt_limpar.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Image = My.Resources.Resources.img_imprimir
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(10, 176)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(86, 80)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "IMPRIMIR"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'bt_gerenciador
        '
        Me.bt_gerenciador.BackColor = System.Drawing.Color.White
        Me.bt_gerenciador.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_gerenciador.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_gerenciador.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_gerenciador.ForeColor = System.Drawing.Color.Black
        Me.bt_gerenciador.Image = My.Resources.Resources.novo_botao_acessar
        Me.bt_gerenciador.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_gerenciador.Location = New System.Drawing.Point(10, 600)
        Me.bt_gerenciador.Name = "bt_gerenciador"
        Me.bt_gerenciador.Size = New System.Drawing.Size(86, 80)
        Me.bt_gerenciador.TabIndex = 14
        Me.bt_gerenciador.Text = "GESTOR"
        Me.bt_gerenciador.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bt_gerenciador.UseVisualStyleBackColor = False
        '
        'bt_finalizar
        '
        Me.bt_finalizar.BackColor = System.Drawing.Color.White
        Me.bt_finalizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_finalizar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_finalizar.Image = My.Resources.Resources.img_finalizar
        Me.bt_finalizar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_finalizar.Location = New System.Drawing.Point(10, 260)
        Me.bt_finalizar.Name = "bt_finalizar"
        Me.bt_finalizar.Size = New System.Drawing.Size(86, 80)
        Me.bt_finalizar.TabIndex = 3
        Me.bt_finalizar.Text = "FINALIZAR"
        Me.bt_finalizar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bt_finalizar.UseVisualStyleBackColor = False
        '
        'bt_entregar
        '
        Me.bt_entregar.BackColor = System.Drawing.Color.White
        Me.bt_entregar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_entregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_entregar.Image = My.Resources.Resources.img_entregar
        Me.bt_entregar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_entregar.Location = New System.Drawing.Point(10, 91)
        Me.bt_entregar.Name = "bt_entregar"
        Me.bt_entregar.Size = New System.Drawing.Size(86, 80)
        Me.bt_entregar.TabIndex = 2
        Me.bt_entregar.Text = "ENTREGAR"
        Me.bt_entregar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bt_entregar.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = My.Resources.Resources.novo_botao_cad_cliente
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(10, 514)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(86, 80)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "OBS  CLIENTE"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'bt_recusar
        '
        Me.bt_recusar.BackColor = System.Drawing.Color.White
        Me.bt_recusar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_recusar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_recusar.Image = My.Resources.Resources.img_recusar
        Me.bt_recusar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_recusar.Location = New System.Drawing.Point(10, 7)
        Me.bt_recusar.Name = "bt_recusar"
        Me.bt_recusar.Size = New System.Drawing.Size(86, 80)
        Me.bt_recusar.TabIndex = 1
        Me.bt_recusar.Text = "RECUSAR"
        Me.bt_recusar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bt_recusar.UseVisualStyleBackColor = False
        '
        'bt_sair
        '
        Me.bt_sair.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bt_sair.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bt_sair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_sair.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_sair.ForeColor = System.Drawing.Color.White
        Me.bt_sair.Image = My.Resources.Resources.nbtsair
        Me.bt_sair.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bt_sair.Location = New System.Drawing.Point(10, 685)
        Me.bt_sair.Name = "bt_sair"
        Me.bt_sair.Size = New System.Drawing.Size(86, 80)
        Me.bt_sair.TabIndex = 9
        Me.bt_sair.Text = "SAIR"
        Me.bt_sair.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bt_sair.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.bt_sair.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = My.Resources.Resources.novo_botao_pausar_png
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(10, 429)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 80)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "PAUSAR PRODUTO"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'lbl_id_cliente
        '
        Me.lbl_id_cliente.AutoSize = True
        Me.lbl_id_cliente.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_id_cliente.ForeColor = System.Drawing.Color.White
        Me.lbl_id_cliente.Location = New System.Drawing.Point(1101, 515)
        Me.lbl_id_cliente.Name = "lbl_id_cliente"
        Me.lbl_id_cliente.Size = New System.Drawing.Size(68, 12)
        Me.lbl_id_cliente.TabIndex = 5
        Me.lbl_id_cliente.Text = "000000000"
        Me.lbl_id_cliente.Visible = False
        '
        'lbl_telefone
        '
        Me.lbl_telefone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_telefone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_telefone.Location = New System.Drawing.Point(101, 150)
        Me.lbl_telefone.Name = "lbl_telefone"
        Me.lbl_telefone.Size = New System.Drawing.Size(337, 23)
        Me.lbl_telefone.TabIndex = 25
        Me.lbl_telefone.Text = "lbl_telefone"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(13, 150)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 15)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "FONE/"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(14, 219)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(158, 15)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "EMITIR CUPOM FISCAL"
        '
        'lbl_emitir_cupom
        '
        Me.lbl_emitir_cupom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_emitir_cupom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_emitir_cupom.Location = New System.Drawing.Point(178, 219)
        Me.lbl_emitir_cupom.Name = "lbl_emitir_cupom"
        Me.lbl_emitir_cupom.Size = New System.Drawing.Size(45, 23)
        Me.lbl_emitir_cupom.TabIndex = 28
        Me.lbl_emitir_cupom.Text = "lbl_emitir_cupom"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(225, 220)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 15)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "CPF"
        '
        'lbl_cpf
        '
        Me.lbl_cpf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cpf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_cpf.Location = New System.Drawing.Point(264, 220)
        Me.lbl_cpf.Name = "lbl_cpf"
        Me.lbl_cpf.Size = New System.Drawing.Size(166, 23)
        Me.lbl_cpf.TabIndex = 30
        Me.lbl_cpf.Text = "lbl_cpf"
        '
        'lbl_cliente_retira
        '
        Me.lbl_cliente_retira.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cliente_retira.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_cliente_retira.Location = New System.Drawing.Point(137, 241)
        Me.lbl_cliente_retira.Name = "lbl_cliente_retira"
        Me.lbl_cliente_retira.Size = New System.Drawing.Size(45, 23)
        Me.lbl_cliente_retira.TabIndex = 32
        Me.lbl_cliente_retira.Text = "lbl_cliente_retira"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(13, 241)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(117, 15)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "CLIENTE RETIRA"
        '
        'lbl_troco_para
        '
        Me.lbl_troco_para.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_troco_para.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_troco_para.Location = New System.Drawing.Point(139, 262)
        Me.lbl_troco_para.Name = "lbl_troco_para"
        Me.lbl_troco_para.Size = New System.Drawing.Size(45, 20)
        Me.lbl_troco_para.TabIndex = 34
        Me.lbl_troco_para.Text = "Label21"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(13, 262)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(93, 15)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "TROCO PARA"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 10000
        '
        'lbl_complemento
        '
        Me.lbl_complemento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_complemento.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_complemento.Location = New System.Drawing.Point(101, 81)
        Me.lbl_complemento.Name = "lbl_complemento"
        Me.lbl_complemento.Size = New System.Drawing.Size(337, 23)
        Me.lbl_complemento.TabIndex = 38
        Me.lbl_complemento.Text = "Label4"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(14, 81)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(59, 15)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "COMPL."
        '
        'lbl_descricao_tp_cartao
        '
        Me.lbl_descricao_tp_cartao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_descricao_tp_cartao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_descricao_tp_cartao.Location = New System.Drawing.Point(263, 197)
        Me.lbl_descricao_tp_cartao.Name = "lbl_descricao_tp_cartao"
        Me.lbl_descricao_tp_cartao.Size = New System.Drawing.Size(121, 23)
        Me.lbl_descricao_tp_cartao.TabIndex = 39
        Me.lbl_descricao_tp_cartao.Text = "lbl_cidade"
        '
        'dt_abre_1
        '
        Me.dt_abre_1.AutoSize = True
        Me.dt_abre_1.Location = New System.Drawing.Point(1012, 71)
        Me.dt_abre_1.Name = "dt_abre_1"
        Me.dt_abre_1.Size = New System.Drawing.Size(45, 13)
        Me.dt_abre_1.TabIndex = 40
        Me.dt_abre_1.Text = "Label27"
        Me.dt_abre_1.Visible = False
        '
        'dt_fecha_1
        '
        Me.dt_fecha_1.AutoSize = True
        Me.dt_fecha_1.Location = New System.Drawing.Point(1012, 103)
        Me.dt_fecha_1.Name = "dt_fecha_1"
        Me.dt_fecha_1.Size = New System.Drawing.Size(45, 13)
        Me.dt_fecha_1.TabIndex = 41
        Me.dt_fecha_1.Text = "Label28"
        Me.dt_fecha_1.Visible = False
        '
        'dt_abre_2
        '
        Me.dt_abre_2.AutoSize = True
        Me.dt_abre_2.Location = New System.Drawing.Point(1012, 132)
        Me.dt_abre_2.Name = "dt_abre_2"
        Me.dt_abre_2.Size = New System.Drawing.Size(45, 13)
        Me.dt_abre_2.TabIndex = 42
        Me.dt_abre_2.Text = "Label29"
        Me.dt_abre_2.Visible = False
        '
        'dt_fecha_2
        '
        Me.dt_fecha_2.AutoSize = True
        Me.dt_fecha_2.Location = New System.Drawing.Point(1013, 162)
        Me.dt_fecha_2.Name = "dt_fecha_2"
        Me.dt_fecha_2.Size = New System.Drawing.Size(45, 13)
        Me.dt_fecha_2.TabIndex = 43
        Me.dt_fecha_2.Text = "Label30"
        Me.dt_fecha_2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(150, 791)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(308, 15)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "HORÁRIO PROGRAMADO PRA O DIA DE HOJE:"
        '
        'lbl_turnos
        '
        Me.lbl_turnos.AutoSize = True
        Me.lbl_turnos.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl_turnos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_turnos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_turnos.Location = New System.Drawing.Point(464, 791)
        Me.lbl_turnos.Name = "lbl_turnos"
        Me.lbl_turnos.Size = New System.Drawing.Size(371, 15)
        Me.lbl_turnos.TabIndex = 45
        Me.lbl_turnos.Text = "1º TURNO 00:00 ÀS 00:00   |   2º TURNO 00:00 ÀS 00:00 "
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.lbl_horario_retira)
        Me.Panel6.Controls.Add(Me.lbl_as)
        Me.Panel6.Controls.Add(Me.pct_whatsapp)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.lbl_pedido)
        Me.Panel6.Controls.Add(Me.lbl_descricao_tp_cartao)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.lbl_cliente_retira)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.lbl_cpf)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.lbl_emitir_cupom)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Controls.Add(Me.lbl_forma_pagamento)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.lbl_hora_aceite)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.lbl_data_aceite)
        Me.Panel6.Controls.Add(Me.Label10)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.lbl_cliente)
        Me.Panel6.Controls.Add(Me.lbl_endereco)
        Me.Panel6.Controls.Add(Me.lbl_complemento)
        Me.Panel6.Controls.Add(Me.lbl_bairro)
        Me.Panel6.Controls.Add(Me.lbl_troco_para)
        Me.Panel6.Controls.Add(Me.lbl_cidade)
        Me.Panel6.Controls.Add(Me.lbl_telefone)
        Me.Panel6.Location = New System.Drawing.Point(457, 6)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(430, 289)
        Me.Panel6.TabIndex = 48
        '
        'lbl_horario_retira
        '
        Me.lbl_horario_retira.AutoSize = True
        Me.lbl_horario_retira.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_horario_retira.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_horario_retira.Location = New System.Drawing.Point(205, 241)
        Me.lbl_horario_retira.Name = "lbl_horario_retira"
        Me.lbl_horario_retira.Size = New System.Drawing.Size(59, 15)
        Me.lbl_horario_retira.TabIndex = 49
        Me.lbl_horario_retira.Text = "Label29"
        '
        'lbl_as
        '
        Me.lbl_as.AutoSize = True
        Me.lbl_as.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_as.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_as.Location = New System.Drawing.Point(179, 241)
        Me.lbl_as.Name = "lbl_as"
        Me.lbl_as.Size = New System.Drawing.Size(22, 15)
        Me.lbl_as.TabIndex = 48
        Me.lbl_as.Text = "as"
        '
        'pct_whatsapp
        '
        Me.pct_whatsapp.Image = My.Resources.Resources.whatsapp_icone_2
        Me.pct_whatsapp.Location = New System.Drawing.Point(75, 147)
        Me.pct_whatsapp.Name = "pct_whatsapp"
        Me.pct_whatsapp.Size = New System.Drawing.Size(20, 20)
        Me.pct_whatsapp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_whatsapp.TabIndex = 47
        Me.pct_whatsapp.TabStop = False
        '
        'lbl_pedidos_deste_cliente
        '
        Me.lbl_pedidos_deste_cliente.AutoSize = True
        Me.lbl_pedidos_deste_cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_pedidos_deste_cliente.ForeColor = System.Drawing.Color.Green
        Me.lbl_pedidos_deste_cliente.Location = New System.Drawing.Point(693, 3)
        Me.lbl_pedidos_deste_cliente.Name = "lbl_pedidos_deste_cliente"
        Me.lbl_pedidos_deste_cliente.Size = New System.Drawing.Size(19, 20)
        Me.lbl_pedidos_deste_cliente.TabIndex = 36
        Me.lbl_pedidos_deste_cliente.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Green
        Me.Label23.Location = New System.Drawing.Point(1011, 304)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(232, 20)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "PEDIDOS DESTE CLIENTE"
        '
        'txt_id_ncomanda
        '
        Me.txt_id_ncomanda.AutoSize = True
        Me.txt_id_ncomanda.Location = New System.Drawing.Point(816, 11)
        Me.txt_id_ncomanda.Name = "txt_id_ncomanda"
        Me.txt_id_ncomanda.Size = New System.Drawing.Size(61, 13)
        Me.txt_id_ncomanda.TabIndex = 6
        Me.txt_id_ncomanda.Text = "000000000"
        Me.txt_id_ncomanda.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(378, 38)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Label24"
        Me.Label24.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.txt_id_ncomanda)
        Me.Panel1.Controls.Add(Me.lbl_pedidos_deste_cliente)
        Me.Panel1.Location = New System.Drawing.Point(1069, 631)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(564, 83)
        Me.Panel1.TabIndex = 0
        Me.Panel1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Logo_Evrevo
        Me.PictureBox1.Location = New System.Drawing.Point(8, 773)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(130, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'pct_imagem
        '
        Me.pct_imagem.Location = New System.Drawing.Point(8, 4)
        Me.pct_imagem.Name = "pct_imagem"
        Me.pct_imagem.Size = New System.Drawing.Size(62, 48)
        Me.pct_imagem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_imagem.TabIndex = 0
        Me.pct_imagem.TabStop = False
        '
        'bt_aceitar
        '
        Me.bt_aceitar.BackColor = System.Drawing.Color.Green
        Me.bt_aceitar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_aceitar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_aceitar.ForeColor = System.Drawing.Color.White
        Me.bt_aceitar.Image = My.Resources.Resources.novo_botao_checked_png
        Me.bt_aceitar.Location = New System.Drawing.Point(457, 592)
        Me.bt_aceitar.Name = "bt_aceitar"
        Me.bt_aceitar.Size = New System.Drawing.Size(432, 61)
        Me.bt_aceitar.TabIndex = 0
        Me.bt_aceitar.Text = "ACEITAR"
        Me.bt_aceitar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_aceitar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.bt_aceitar.UseVisualStyleBackColor = False
        '
        'LblFiltrar
        '
        Me.LblFiltrar.AutoSize = True
        Me.LblFiltrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFiltrar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LblFiltrar.Location = New System.Drawing.Point(4, 657)
        Me.LblFiltrar.Name = "LblFiltrar"
        Me.LblFiltrar.Size = New System.Drawing.Size(45, 15)
        Me.LblFiltrar.TabIndex = 49
        Me.LblFiltrar.Text = "Filtrar"
        '
        'CmbFiltrar
        '
        Me.CmbFiltrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbFiltrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbFiltrar.FormattingEnabled = True
        Me.CmbFiltrar.Items.AddRange(New Object() {"Em aberto", "Todos"})
        Me.CmbFiltrar.Location = New System.Drawing.Point(49, 655)
        Me.CmbFiltrar.Name = "CmbFiltrar"
        Me.CmbFiltrar.Size = New System.Drawing.Size(90, 21)
        Me.CmbFiltrar.TabIndex = 50
        Me.CmbFiltrar.Text = "Em aberto"
        '
        'frm_abertura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1007, 812)
        Me.Controls.Add(Me.CmbFiltrar)
        Me.Controls.Add(Me.LblFiltrar)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pct_imagem)
        Me.Controls.Add(Me.bt_status_restaurante)
        Me.Controls.Add(Me.lbl_data)
        Me.Controls.Add(Me.lbl_hora)
        Me.Controls.Add(Me.lbl_quantidade_pedidos)
        Me.Controls.Add(Me.bt_aceitar)
        Me.Controls.Add(Me.lbl_turnos)
        Me.Controls.Add(Me.lbl_origem_pedido)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lbl_id_cliente)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lbl_status_pedido)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.lbl_nome_empresa)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.dt_fecha_2)
        Me.Controls.Add(Me.dt_abre_2)
        Me.Controls.Add(Me.dt_fecha_1)
        Me.Controls.Add(Me.dt_abre_1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.lbl_subtotal)
        Me.Controls.Add(Me.dbg_produto)
        Me.Controls.Add(Me.flow_pedidos)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.cmb_servidor)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_abertura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welriza"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.pct_coracao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.aviso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dbg_produto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.pct_whatsapp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_imagem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
