<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cad_adicional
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_valor_produto_de_promocao = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.cmb_flacionar_produto = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cmb_maior_preco = New System.Windows.Forms.ComboBox()
        Me.txt_descricao_completa = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmb_venda_pausada_welriza = New System.Windows.Forms.ComboBox()
        Me.txt_caminho_imagem = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txt_valor_produto_welriza = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.cmb_tipo_adicional = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.chk_tp_adic_pon = New System.Windows.Forms.CheckBox()
        Me.chk_tp_adic_out = New System.Windows.Forms.CheckBox()
        Me.chk_tp_adic_opc = New System.Windows.Forms.CheckBox()
        Me.chk_tp_adic_adi = New System.Windows.Forms.CheckBox()
        Me.chk_tp_adic_gua = New System.Windows.Forms.CheckBox()
        Me.chk_tp_adic_mis = New System.Windows.Forms.CheckBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txt_quantidade_opcionais_gratis = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.cmb_produto_com_adicional = New System.Windows.Forms.ComboBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_id_codigo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_descricao = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_id_familia = New System.Windows.Forms.TextBox()
        Me.cmb_familia = New System.Windows.Forms.ComboBox()
        Me.bt_salvar = New System.Windows.Forms.Button()
        Me.bt_excluir = New System.Windows.Forms.Button()
        Me.bt_pesquisar = New System.Windows.Forms.Button()
        Me.bt_sair = New System.Windows.Forms.Button()
        Me.bt_limpar = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.cmb_produto_adicional = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dbg_categorias = New System.Windows.Forms.DataGridView()
        Me.Codigo_opcional = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descricao_Categoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantidade_Gratuita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pct_imagem = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.dbg_categorias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_imagem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(386, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 14)
        Me.Label4.TabIndex = 120
        Me.Label4.Text = "S = Sim / N = Não"
        '
        'txt_valor_produto_de_promocao
        '
        Me.txt_valor_produto_de_promocao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_produto_de_promocao.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_produto_de_promocao.Location = New System.Drawing.Point(1155, 1082)
        Me.txt_valor_produto_de_promocao.MaxLength = 10
        Me.txt_valor_produto_de_promocao.Name = "txt_valor_produto_de_promocao"
        Me.txt_valor_produto_de_promocao.Size = New System.Drawing.Size(104, 23)
        Me.txt_valor_produto_de_promocao.TabIndex = 118
        Me.txt_valor_produto_de_promocao.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label3.Location = New System.Drawing.Point(1019, 1086)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 15)
        Me.Label3.TabIndex = 119
        Me.Label3.Text = "Valor de Promoção"
        Me.Label3.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.cmb_flacionar_produto)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.cmb_maior_preco)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(1286, 1082)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(721, 50)
        Me.GroupBox1.TabIndex = 117
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Em caso de pizza"
        Me.GroupBox1.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label50.Location = New System.Drawing.Point(345, 21)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(286, 15)
        Me.Label50.TabIndex = 91
        Me.Label50.Text = "Considerar maior preço no fracionamento?"
        '
        'cmb_flacionar_produto
        '
        Me.cmb_flacionar_produto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_flacionar_produto.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_flacionar_produto.FormattingEnabled = True
        Me.cmb_flacionar_produto.Items.AddRange(New Object() {"Nao", "Sim"})
        Me.cmb_flacionar_produto.Location = New System.Drawing.Point(257, 17)
        Me.cmb_flacionar_produto.Name = "cmb_flacionar_produto"
        Me.cmb_flacionar_produto.Size = New System.Drawing.Size(74, 23)
        Me.cmb_flacionar_produto.TabIndex = 74
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label32.Location = New System.Drawing.Point(15, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(239, 15)
        Me.Label32.TabIndex = 79
        Me.Label32.Text = "Este produto aceita fracionamento?"
        '
        'cmb_maior_preco
        '
        Me.cmb_maior_preco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_maior_preco.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_maior_preco.FormattingEnabled = True
        Me.cmb_maior_preco.Items.AddRange(New Object() {"Nao", "Sim"})
        Me.cmb_maior_preco.Location = New System.Drawing.Point(634, 17)
        Me.cmb_maior_preco.Name = "cmb_maior_preco"
        Me.cmb_maior_preco.Size = New System.Drawing.Size(74, 23)
        Me.cmb_maior_preco.TabIndex = 75
        '
        'txt_descricao_completa
        '
        Me.txt_descricao_completa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_descricao_completa.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_descricao_completa.Location = New System.Drawing.Point(558, 1072)
        Me.txt_descricao_completa.MaxLength = 200
        Me.txt_descricao_completa.Multiline = True
        Me.txt_descricao_completa.Name = "txt_descricao_completa"
        Me.txt_descricao_completa.Size = New System.Drawing.Size(437, 49)
        Me.txt_descricao_completa.TabIndex = 108
        Me.txt_descricao_completa.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Green
        Me.Label51.Location = New System.Drawing.Point(535, 968)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(390, 15)
        Me.Label51.TabIndex = 115
        Me.Label51.Text = "As imagens tem que estar na pasta c:\welriza\fotos_welriza"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label24.Location = New System.Drawing.Point(482, 1075)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(74, 30)
        Me.Label24.TabIndex = 105
        Me.Label24.Text = "Descrição" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Completa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label24.Visible = False
        '
        'cmb_venda_pausada_welriza
        '
        Me.cmb_venda_pausada_welriza.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_venda_pausada_welriza.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_venda_pausada_welriza.FormattingEnabled = True
        Me.cmb_venda_pausada_welriza.Items.AddRange(New Object() {"S", "N"})
        Me.cmb_venda_pausada_welriza.Location = New System.Drawing.Point(291, 9)
        Me.cmb_venda_pausada_welriza.Name = "cmb_venda_pausada_welriza"
        Me.cmb_venda_pausada_welriza.Size = New System.Drawing.Size(88, 22)
        Me.cmb_venda_pausada_welriza.TabIndex = 1
        '
        'txt_caminho_imagem
        '
        Me.txt_caminho_imagem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_caminho_imagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_caminho_imagem.Location = New System.Drawing.Point(604, 991)
        Me.txt_caminho_imagem.Name = "txt_caminho_imagem"
        Me.txt_caminho_imagem.Size = New System.Drawing.Size(531, 21)
        Me.txt_caminho_imagem.TabIndex = 109
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label46.Location = New System.Drawing.Point(537, 994)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(59, 15)
        Me.Label46.TabIndex = 112
        Me.Label46.Text = "Imagem"
        '
        'txt_valor_produto_welriza
        '
        Me.txt_valor_produto_welriza.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_produto_welriza.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_produto_welriza.Location = New System.Drawing.Point(1146, 748)
        Me.txt_valor_produto_welriza.MaxLength = 10
        Me.txt_valor_produto_welriza.Name = "txt_valor_produto_welriza"
        Me.txt_valor_produto_welriza.Size = New System.Drawing.Size(104, 23)
        Me.txt_valor_produto_welriza.TabIndex = 4
        Me.txt_valor_produto_welriza.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label48.Location = New System.Drawing.Point(1057, 752)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(86, 15)
        Me.Label48.TabIndex = 113
        Me.Label48.Text = "Valor Venda"
        Me.Label48.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(184, 13)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(105, 14)
        Me.Label49.TabIndex = 114
        Me.Label49.Text = "Venda Pausada?"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel7.Controls.Add(Me.cmb_tipo_adicional)
        Me.Panel7.Controls.Add(Me.Label55)
        Me.Panel7.Controls.Add(Me.Label56)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_pon)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_out)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_opc)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_adi)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_gua)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_mis)
        Me.Panel7.Location = New System.Drawing.Point(1064, 808)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(437, 210)
        Me.Panel7.TabIndex = 5
        Me.Panel7.Visible = False
        '
        'cmb_tipo_adicional
        '
        Me.cmb_tipo_adicional.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_tipo_adicional.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_tipo_adicional.FormattingEnabled = True
        Me.cmb_tipo_adicional.Items.AddRange(New Object() {"mistura", "guarnicao", "adicionais", "opcoes", "ponto", "outros"})
        Me.cmb_tipo_adicional.Location = New System.Drawing.Point(192, 25)
        Me.cmb_tipo_adicional.Name = "cmb_tipo_adicional"
        Me.cmb_tipo_adicional.Size = New System.Drawing.Size(155, 23)
        Me.cmb_tipo_adicional.TabIndex = 6
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(89, 29)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(102, 15)
        Me.Label55.TabIndex = 68
        Me.Label55.Text = "Que tipo ele é?"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(89, 67)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(87, 15)
        Me.Label56.TabIndex = 64
        Me.Label56.Text = "Adicional de"
        '
        'chk_tp_adic_pon
        '
        Me.chk_tp_adic_pon.AutoSize = True
        Me.chk_tp_adic_pon.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_pon.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_pon.Location = New System.Drawing.Point(192, 179)
        Me.chk_tp_adic_pon.Name = "chk_tp_adic_pon"
        Me.chk_tp_adic_pon.Size = New System.Drawing.Size(64, 19)
        Me.chk_tp_adic_pon.TabIndex = 12
        Me.chk_tp_adic_pon.Text = "Ponto"
        Me.chk_tp_adic_pon.UseVisualStyleBackColor = True
        '
        'chk_tp_adic_out
        '
        Me.chk_tp_adic_out.AutoSize = True
        Me.chk_tp_adic_out.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_out.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_out.Location = New System.Drawing.Point(192, 157)
        Me.chk_tp_adic_out.Name = "chk_tp_adic_out"
        Me.chk_tp_adic_out.Size = New System.Drawing.Size(70, 19)
        Me.chk_tp_adic_out.TabIndex = 11
        Me.chk_tp_adic_out.Text = "Outros"
        Me.chk_tp_adic_out.UseVisualStyleBackColor = True
        '
        'chk_tp_adic_opc
        '
        Me.chk_tp_adic_opc.AutoSize = True
        Me.chk_tp_adic_opc.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_opc.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_opc.Location = New System.Drawing.Point(192, 132)
        Me.chk_tp_adic_opc.Name = "chk_tp_adic_opc"
        Me.chk_tp_adic_opc.Size = New System.Drawing.Size(75, 19)
        Me.chk_tp_adic_opc.TabIndex = 10
        Me.chk_tp_adic_opc.Text = "Opções"
        Me.chk_tp_adic_opc.UseVisualStyleBackColor = True
        '
        'chk_tp_adic_adi
        '
        Me.chk_tp_adic_adi.AutoSize = True
        Me.chk_tp_adic_adi.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_adi.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_adi.Location = New System.Drawing.Point(192, 109)
        Me.chk_tp_adic_adi.Name = "chk_tp_adic_adi"
        Me.chk_tp_adic_adi.Size = New System.Drawing.Size(94, 19)
        Me.chk_tp_adic_adi.TabIndex = 9
        Me.chk_tp_adic_adi.Text = "Adicionais"
        Me.chk_tp_adic_adi.UseVisualStyleBackColor = True
        '
        'chk_tp_adic_gua
        '
        Me.chk_tp_adic_gua.AutoSize = True
        Me.chk_tp_adic_gua.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_gua.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_gua.Location = New System.Drawing.Point(192, 87)
        Me.chk_tp_adic_gua.Name = "chk_tp_adic_gua"
        Me.chk_tp_adic_gua.Size = New System.Drawing.Size(94, 19)
        Me.chk_tp_adic_gua.TabIndex = 8
        Me.chk_tp_adic_gua.Text = "Guarnição"
        Me.chk_tp_adic_gua.UseVisualStyleBackColor = True
        '
        'chk_tp_adic_mis
        '
        Me.chk_tp_adic_mis.AutoSize = True
        Me.chk_tp_adic_mis.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_mis.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_mis.Location = New System.Drawing.Point(192, 66)
        Me.chk_tp_adic_mis.Name = "chk_tp_adic_mis"
        Me.chk_tp_adic_mis.Size = New System.Drawing.Size(75, 19)
        Me.chk_tp_adic_mis.TabIndex = 7
        Me.chk_tp_adic_mis.Text = "Mistura"
        Me.chk_tp_adic_mis.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(1203, 1027)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(156, 15)
        Me.Label54.TabIndex = 54
        Me.Label54.Text = "Quantos são gratuitos?"
        Me.Label54.Visible = False
        '
        'txt_quantidade_opcionais_gratis
        '
        Me.txt_quantidade_opcionais_gratis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_quantidade_opcionais_gratis.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_quantidade_opcionais_gratis.Location = New System.Drawing.Point(1118, 511)
        Me.txt_quantidade_opcionais_gratis.MaxLength = 15
        Me.txt_quantidade_opcionais_gratis.Name = "txt_quantidade_opcionais_gratis"
        Me.txt_quantidade_opcionais_gratis.Size = New System.Drawing.Size(75, 23)
        Me.txt_quantidade_opcionais_gratis.TabIndex = 11
        Me.txt_quantidade_opcionais_gratis.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(1022, 1042)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(337, 15)
        Me.Label53.TabIndex = 53
        Me.Label53.Text = "Este produto possui adicionais ou outras escolhas?"
        Me.Label53.Visible = False
        '
        'cmb_produto_com_adicional
        '
        Me.cmb_produto_com_adicional.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_produto_com_adicional.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_produto_com_adicional.FormattingEnabled = True
        Me.cmb_produto_com_adicional.Items.AddRange(New Object() {"Nao", "Sim"})
        Me.cmb_produto_com_adicional.Location = New System.Drawing.Point(1118, 480)
        Me.cmb_produto_com_adicional.Name = "cmb_produto_com_adicional"
        Me.cmb_produto_com_adicional.Size = New System.Drawing.Size(75, 23)
        Me.cmb_produto_com_adicional.TabIndex = 10
        Me.cmb_produto_com_adicional.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(1141, 990)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(31, 23)
        Me.Button7.TabIndex = 110
        Me.Button7.Text = "..."
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(17, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 14)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Código"
        '
        'txt_id_codigo
        '
        Me.txt_id_codigo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_id_codigo.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_id_codigo.Location = New System.Drawing.Point(66, 10)
        Me.txt_id_codigo.MaxLength = 6
        Me.txt_id_codigo.Name = "txt_id_codigo"
        Me.txt_id_codigo.Size = New System.Drawing.Size(100, 21)
        Me.txt_id_codigo.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 14)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Descrição"
        '
        'txt_descricao
        '
        Me.txt_descricao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_descricao.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_descricao.Location = New System.Drawing.Point(66, 39)
        Me.txt_descricao.MaxLength = 150
        Me.txt_descricao.Name = "txt_descricao"
        Me.txt_descricao.Size = New System.Drawing.Size(433, 21)
        Me.txt_descricao.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label7.Location = New System.Drawing.Point(1088, 721)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 15)
        Me.Label7.TabIndex = 104
        Me.Label7.Text = "Família"
        Me.Label7.Visible = False
        '
        'txt_id_familia
        '
        Me.txt_id_familia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_id_familia.Enabled = False
        Me.txt_id_familia.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_id_familia.Location = New System.Drawing.Point(1146, 717)
        Me.txt_id_familia.Name = "txt_id_familia"
        Me.txt_id_familia.Size = New System.Drawing.Size(73, 23)
        Me.txt_id_familia.TabIndex = 102
        Me.txt_id_familia.Visible = False
        '
        'cmb_familia
        '
        Me.cmb_familia.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_familia.FormattingEnabled = True
        Me.cmb_familia.Location = New System.Drawing.Point(1223, 717)
        Me.cmb_familia.Name = "cmb_familia"
        Me.cmb_familia.Size = New System.Drawing.Size(360, 23)
        Me.cmb_familia.TabIndex = 3
        Me.cmb_familia.Visible = False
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
        Me.bt_salvar.TabIndex = 13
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
        Me.bt_excluir.Location = New System.Drawing.Point(143, 12)
        Me.bt_excluir.Name = "bt_excluir"
        Me.bt_excluir.Size = New System.Drawing.Size(125, 45)
        Me.bt_excluir.TabIndex = 14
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
        Me.bt_pesquisar.Location = New System.Drawing.Point(274, 12)
        Me.bt_pesquisar.Name = "bt_pesquisar"
        Me.bt_pesquisar.Size = New System.Drawing.Size(125, 45)
        Me.bt_pesquisar.TabIndex = 15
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
        Me.bt_sair.Location = New System.Drawing.Point(400, 414)
        Me.bt_sair.Name = "bt_sair"
        Me.bt_sair.Size = New System.Drawing.Size(125, 45)
        Me.bt_sair.TabIndex = 17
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
        Me.bt_limpar.Location = New System.Drawing.Point(405, 12)
        Me.bt_limpar.Name = "bt_limpar"
        Me.bt_limpar.Size = New System.Drawing.Size(120, 45)
        Me.bt_limpar.TabIndex = 16
        Me.bt_limpar.Text = "Limpar [F5]"
        Me.bt_limpar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_limpar.UseVisualStyleBackColor = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label52.Location = New System.Drawing.Point(740, 1064)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(319, 15)
        Me.Label52.TabIndex = 67
        Me.Label52.Text = "Este produto é um ADICIONAL de outro produto?"
        Me.Label52.Visible = False
        '
        'cmb_produto_adicional
        '
        Me.cmb_produto_adicional.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_produto_adicional.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_produto_adicional.FormattingEnabled = True
        Me.cmb_produto_adicional.Items.AddRange(New Object() {"Nao", "Sim"})
        Me.cmb_produto_adicional.Location = New System.Drawing.Point(1060, 1060)
        Me.cmb_produto_adicional.Name = "cmb_produto_adicional"
        Me.cmb_produto_adicional.Size = New System.Drawing.Size(75, 23)
        Me.cmb_produto_adicional.TabIndex = 65
        Me.cmb_produto_adicional.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Purple
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(65, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(434, 25)
        Me.Label5.TabIndex = 122
        Me.Label5.Text = "Categorias a que pertence"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dbg_categorias
        '
        Me.dbg_categorias.BackgroundColor = System.Drawing.Color.White
        Me.dbg_categorias.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbg_categorias.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codigo_opcional, Me.Descricao_Categoria, Me.Quantidade_Gratuita})
        Me.dbg_categorias.Location = New System.Drawing.Point(66, 93)
        Me.dbg_categorias.Name = "dbg_categorias"
        Me.dbg_categorias.RowHeadersVisible = False
        Me.dbg_categorias.Size = New System.Drawing.Size(433, 242)
        Me.dbg_categorias.TabIndex = 121
        '
        'Codigo_opcional
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_opcional.DefaultCellStyle = DataGridViewCellStyle5
        Me.Codigo_opcional.HeaderText = "Código"
        Me.Codigo_opcional.Name = "Codigo_opcional"
        Me.Codigo_opcional.ReadOnly = True
        Me.Codigo_opcional.Width = 65
        '
        'Descricao_Categoria
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descricao_Categoria.DefaultCellStyle = DataGridViewCellStyle6
        Me.Descricao_Categoria.HeaderText = "Descrição"
        Me.Descricao_Categoria.Name = "Descricao_Categoria"
        Me.Descricao_Categoria.ReadOnly = True
        Me.Descricao_Categoria.Width = 260
        '
        'Quantidade_Gratuita
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantidade_Gratuita.DefaultCellStyle = DataGridViewCellStyle7
        Me.Quantidade_Gratuita.HeaderText = "Valor"
        Me.Quantidade_Gratuita.Name = "Quantidade_Gratuita"
        '
        'pct_imagem
        '
        Me.pct_imagem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pct_imagem.Location = New System.Drawing.Point(822, 817)
        Me.pct_imagem.Name = "pct_imagem"
        Me.pct_imagem.Size = New System.Drawing.Size(278, 208)
        Me.pct_imagem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_imagem.TabIndex = 111
        Me.pct_imagem.TabStop = False
        Me.pct_imagem.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.dbg_categorias)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.cmb_venda_pausada_welriza)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txt_id_codigo)
        Me.Panel2.Controls.Add(Me.txt_descricao)
        Me.Panel2.Location = New System.Drawing.Point(12, 63)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(511, 345)
        Me.Panel2.TabIndex = 123
        '
        'frm_cad_adicional
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(533, 468)
        Me.Controls.Add(Me.bt_limpar)
        Me.Controls.Add(Me.bt_pesquisar)
        Me.Controls.Add(Me.bt_excluir)
        Me.Controls.Add(Me.bt_salvar)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.txt_valor_produto_de_promocao)
        Me.Controls.Add(Me.bt_sair)
        Me.Controls.Add(Me.cmb_produto_adicional)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pct_imagem)
        Me.Controls.Add(Me.txt_descricao_completa)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txt_quantidade_opcionais_gratis)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.cmb_produto_com_adicional)
        Me.Controls.Add(Me.txt_caminho_imagem)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.txt_valor_produto_welriza)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_id_familia)
        Me.Controls.Add(Me.cmb_familia)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frm_cad_adicional"
        Me.Text = "Cadastro e manutenção dos adicionais"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.dbg_categorias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_imagem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_valor_produto_de_promocao As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents cmb_flacionar_produto As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cmb_maior_preco As System.Windows.Forms.ComboBox
    Friend WithEvents pct_imagem As System.Windows.Forms.PictureBox
    Friend WithEvents txt_descricao_completa As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cmb_venda_pausada_welriza As System.Windows.Forms.ComboBox
    Friend WithEvents txt_caminho_imagem As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txt_valor_produto_welriza As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents chk_tp_adic_pon As System.Windows.Forms.CheckBox
    Friend WithEvents chk_tp_adic_out As System.Windows.Forms.CheckBox
    Friend WithEvents chk_tp_adic_opc As System.Windows.Forms.CheckBox
    Friend WithEvents chk_tp_adic_adi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_tp_adic_gua As System.Windows.Forms.CheckBox
    Friend WithEvents chk_tp_adic_mis As System.Windows.Forms.CheckBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txt_quantidade_opcionais_gratis As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents cmb_produto_com_adicional As System.Windows.Forms.ComboBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_id_codigo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_descricao As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_id_familia As System.Windows.Forms.TextBox
    Friend WithEvents cmb_familia As System.Windows.Forms.ComboBox
    Friend WithEvents bt_salvar As System.Windows.Forms.Button
    Friend WithEvents bt_excluir As System.Windows.Forms.Button
    Friend WithEvents bt_pesquisar As System.Windows.Forms.Button
    Friend WithEvents bt_sair As System.Windows.Forms.Button
    Friend WithEvents bt_limpar As System.Windows.Forms.Button
    Friend WithEvents cmb_tipo_adicional As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents cmb_produto_adicional As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dbg_categorias As System.Windows.Forms.DataGridView
    Friend WithEvents Codigo_opcional As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descricao_Categoria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantidade_Gratuita As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
