<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cad_produto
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.bt_salvar = New System.Windows.Forms.Button()
        Me.bt_excluir = New System.Windows.Forms.Button()
        Me.bt_pesquisar = New System.Windows.Forms.Button()
        Me.bt_sair = New System.Windows.Forms.Button()
        Me.bt_limpar = New System.Windows.Forms.Button()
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
        Me.Label50 = New System.Windows.Forms.Label()
        Me.cmb_maior_preco = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cmb_flacionar_produto = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_id_codigo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_descricao = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_id_familia = New System.Windows.Forms.TextBox()
        Me.cmb_familia = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_valor_produto_de_promocao = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.dbg_categorias = New System.Windows.Forms.DataGridView()
        Me.Codigo_opcional = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descricao_Categoria = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Quantidade_Gratuita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chk_possui_adicionais = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_valor_produto_link = New System.Windows.Forms.TextBox()
        Me.bt_solicitar = New System.Windows.Forms.Button()
        Me.dt_data_validade = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pct_imagem = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.dbg_adicionais = New System.Windows.Forms.DataGridView()
        Me.Codigo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descricao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nivel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dbg_categorias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.pct_imagem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.dbg_adicionais, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = My.Resources.Resources.nbtreceber
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(536, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 45)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "Minhas " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Promoções [F7]"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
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
        Me.bt_salvar.TabIndex = 21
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
        Me.bt_excluir.TabIndex = 22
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
        Me.bt_pesquisar.TabIndex = 23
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
        Me.bt_sair.Location = New System.Drawing.Point(668, 618)
        Me.bt_sair.Name = "bt_sair"
        Me.bt_sair.Size = New System.Drawing.Size(125, 45)
        Me.bt_sair.TabIndex = 25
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
        Me.bt_limpar.Size = New System.Drawing.Size(125, 45)
        Me.bt_limpar.TabIndex = 24
        Me.bt_limpar.Text = "Limpar [f5]"
        Me.bt_limpar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bt_limpar.UseVisualStyleBackColor = False
        '
        'txt_descricao_completa
        '
        Me.txt_descricao_completa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_descricao_completa.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_descricao_completa.Location = New System.Drawing.Point(95, 92)
        Me.txt_descricao_completa.MaxLength = 1500
        Me.txt_descricao_completa.Multiline = True
        Me.txt_descricao_completa.Name = "txt_descricao_completa"
        Me.txt_descricao_completa.Size = New System.Drawing.Size(642, 49)
        Me.txt_descricao_completa.TabIndex = 5
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Green
        Me.Label51.Location = New System.Drawing.Point(167, 454)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(343, 14)
        Me.Label51.TabIndex = 90
        Me.Label51.Text = "As imagens tem que estar na pasta c:\Evrevo\fotos_evrevo"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(26, 95)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 28)
        Me.Label24.TabIndex = 77
        Me.Label24.Text = "Descrição" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Completa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'cmb_venda_pausada_welriza
        '
        Me.cmb_venda_pausada_welriza.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_venda_pausada_welriza.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_venda_pausada_welriza.FormattingEnabled = True
        Me.cmb_venda_pausada_welriza.Items.AddRange(New Object() {"S", "N"})
        Me.cmb_venda_pausada_welriza.Location = New System.Drawing.Point(321, 4)
        Me.cmb_venda_pausada_welriza.Name = "cmb_venda_pausada_welriza"
        Me.cmb_venda_pausada_welriza.Size = New System.Drawing.Size(88, 22)
        Me.cmb_venda_pausada_welriza.TabIndex = 1
        '
        'txt_caminho_imagem
        '
        Me.txt_caminho_imagem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_caminho_imagem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_caminho_imagem.Location = New System.Drawing.Point(164, 470)
        Me.txt_caminho_imagem.Name = "txt_caminho_imagem"
        Me.txt_caminho_imagem.Size = New System.Drawing.Size(537, 21)
        Me.txt_caminho_imagem.TabIndex = 20
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(103, 473)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(55, 14)
        Me.Label46.TabIndex = 87
        Me.Label46.Text = "Imagem"
        '
        'txt_valor_produto_welriza
        '
        Me.txt_valor_produto_welriza.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_produto_welriza.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_produto_welriza.Location = New System.Drawing.Point(634, 148)
        Me.txt_valor_produto_welriza.MaxLength = 10
        Me.txt_valor_produto_welriza.Name = "txt_valor_produto_welriza"
        Me.txt_valor_produto_welriza.Size = New System.Drawing.Size(104, 21)
        Me.txt_valor_produto_welriza.TabIndex = 6
        Me.txt_valor_produto_welriza.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(549, 152)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(82, 14)
        Me.Label48.TabIndex = 88
        Me.Label48.Text = "Valor no APP"
        Me.Label48.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(207, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(105, 14)
        Me.Label49.TabIndex = 89
        Me.Label49.Text = "Venda Pausada?"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel7.Controls.Add(Me.Label56)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_pon)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_out)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_opc)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_adi)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_gua)
        Me.Panel7.Controls.Add(Me.chk_tp_adic_mis)
        Me.Panel7.Controls.Add(Me.Label54)
        Me.Panel7.Controls.Add(Me.txt_quantidade_opcionais_gratis)
        Me.Panel7.Controls.Add(Me.Label53)
        Me.Panel7.Controls.Add(Me.cmb_produto_com_adicional)
        Me.Panel7.Location = New System.Drawing.Point(800, 800)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(438, 210)
        Me.Panel7.TabIndex = 11
        Me.Panel7.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(9, 68)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(194, 15)
        Me.Label56.TabIndex = 64
        Me.Label56.Text = "Que tipo de adicional aceita?"
        '
        'chk_tp_adic_pon
        '
        Me.chk_tp_adic_pon.AutoSize = True
        Me.chk_tp_adic_pon.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_pon.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_pon.Location = New System.Drawing.Point(209, 179)
        Me.chk_tp_adic_pon.Name = "chk_tp_adic_pon"
        Me.chk_tp_adic_pon.Size = New System.Drawing.Size(64, 19)
        Me.chk_tp_adic_pon.TabIndex = 19
        Me.chk_tp_adic_pon.Text = "Ponto"
        Me.chk_tp_adic_pon.UseVisualStyleBackColor = True
        '
        'chk_tp_adic_out
        '
        Me.chk_tp_adic_out.AutoSize = True
        Me.chk_tp_adic_out.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_out.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_out.Location = New System.Drawing.Point(209, 157)
        Me.chk_tp_adic_out.Name = "chk_tp_adic_out"
        Me.chk_tp_adic_out.Size = New System.Drawing.Size(70, 19)
        Me.chk_tp_adic_out.TabIndex = 18
        Me.chk_tp_adic_out.Text = "Outros"
        Me.chk_tp_adic_out.UseVisualStyleBackColor = True
        '
        'chk_tp_adic_opc
        '
        Me.chk_tp_adic_opc.AutoSize = True
        Me.chk_tp_adic_opc.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_opc.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_opc.Location = New System.Drawing.Point(209, 132)
        Me.chk_tp_adic_opc.Name = "chk_tp_adic_opc"
        Me.chk_tp_adic_opc.Size = New System.Drawing.Size(75, 19)
        Me.chk_tp_adic_opc.TabIndex = 17
        Me.chk_tp_adic_opc.Text = "Opções"
        Me.chk_tp_adic_opc.UseVisualStyleBackColor = True
        '
        'chk_tp_adic_adi
        '
        Me.chk_tp_adic_adi.AutoSize = True
        Me.chk_tp_adic_adi.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_adi.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_adi.Location = New System.Drawing.Point(209, 109)
        Me.chk_tp_adic_adi.Name = "chk_tp_adic_adi"
        Me.chk_tp_adic_adi.Size = New System.Drawing.Size(94, 19)
        Me.chk_tp_adic_adi.TabIndex = 16
        Me.chk_tp_adic_adi.Text = "Adicionais"
        Me.chk_tp_adic_adi.UseVisualStyleBackColor = True
        '
        'chk_tp_adic_gua
        '
        Me.chk_tp_adic_gua.AutoSize = True
        Me.chk_tp_adic_gua.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_gua.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_gua.Location = New System.Drawing.Point(209, 87)
        Me.chk_tp_adic_gua.Name = "chk_tp_adic_gua"
        Me.chk_tp_adic_gua.Size = New System.Drawing.Size(94, 19)
        Me.chk_tp_adic_gua.TabIndex = 15
        Me.chk_tp_adic_gua.Text = "Guarnição"
        Me.chk_tp_adic_gua.UseVisualStyleBackColor = True
        '
        'chk_tp_adic_mis
        '
        Me.chk_tp_adic_mis.AutoSize = True
        Me.chk_tp_adic_mis.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_tp_adic_mis.ForeColor = System.Drawing.Color.White
        Me.chk_tp_adic_mis.Location = New System.Drawing.Point(209, 66)
        Me.chk_tp_adic_mis.Name = "chk_tp_adic_mis"
        Me.chk_tp_adic_mis.Size = New System.Drawing.Size(75, 19)
        Me.chk_tp_adic_mis.TabIndex = 14
        Me.chk_tp_adic_mis.Text = "Mistura"
        Me.chk_tp_adic_mis.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(192, 35)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(156, 15)
        Me.Label54.TabIndex = 54
        Me.Label54.Text = "Quantos são gratuitos?"
        '
        'txt_quantidade_opcionais_gratis
        '
        Me.txt_quantidade_opcionais_gratis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_quantidade_opcionais_gratis.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_quantidade_opcionais_gratis.Location = New System.Drawing.Point(351, 35)
        Me.txt_quantidade_opcionais_gratis.MaxLength = 15
        Me.txt_quantidade_opcionais_gratis.Name = "txt_quantidade_opcionais_gratis"
        Me.txt_quantidade_opcionais_gratis.Size = New System.Drawing.Size(75, 23)
        Me.txt_quantidade_opcionais_gratis.TabIndex = 13
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(8, 6)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(337, 15)
        Me.Label53.TabIndex = 53
        Me.Label53.Text = "Este produto possui adicionais ou outras escolhas?"
        '
        'cmb_produto_com_adicional
        '
        Me.cmb_produto_com_adicional.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_produto_com_adicional.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_produto_com_adicional.FormattingEnabled = True
        Me.cmb_produto_com_adicional.Items.AddRange(New Object() {"Nao", "Sim"})
        Me.cmb_produto_com_adicional.Location = New System.Drawing.Point(351, 4)
        Me.cmb_produto_com_adicional.Name = "cmb_produto_com_adicional"
        Me.cmb_produto_com_adicional.Size = New System.Drawing.Size(75, 23)
        Me.cmb_produto_com_adicional.TabIndex = 12
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(707, 469)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(31, 23)
        Me.Button7.TabIndex = 83
        Me.Button7.Text = "..."
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(338, 21)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(255, 14)
        Me.Label50.TabIndex = 91
        Me.Label50.Text = "Considerar maior preço no fracionamento?"
        '
        'cmb_maior_preco
        '
        Me.cmb_maior_preco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_maior_preco.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_maior_preco.FormattingEnabled = True
        Me.cmb_maior_preco.Items.AddRange(New Object() {"Nao", "Sim"})
        Me.cmb_maior_preco.Location = New System.Drawing.Point(596, 17)
        Me.cmb_maior_preco.Name = "cmb_maior_preco"
        Me.cmb_maior_preco.Size = New System.Drawing.Size(74, 22)
        Me.cmb_maior_preco.TabIndex = 10
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(15, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(213, 14)
        Me.Label32.TabIndex = 79
        Me.Label32.Text = "Este produto aceita fracionamento?"
        '
        'cmb_flacionar_produto
        '
        Me.cmb_flacionar_produto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_flacionar_produto.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_flacionar_produto.FormattingEnabled = True
        Me.cmb_flacionar_produto.Items.AddRange(New Object() {"Nao", "Sim"})
        Me.cmb_flacionar_produto.Location = New System.Drawing.Point(234, 17)
        Me.cmb_flacionar_produto.Name = "cmb_flacionar_produto"
        Me.cmb_flacionar_produto.Size = New System.Drawing.Size(74, 22)
        Me.cmb_flacionar_produto.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(47, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 14)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Código"
        '
        'txt_id_codigo
        '
        Me.txt_id_codigo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_id_codigo.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_id_codigo.Location = New System.Drawing.Point(96, 5)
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
        Me.Label2.Location = New System.Drawing.Point(27, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 14)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Descrição"
        '
        'txt_descricao
        '
        Me.txt_descricao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_descricao.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_descricao.Location = New System.Drawing.Point(96, 34)
        Me.txt_descricao.MaxLength = 50
        Me.txt_descricao.Name = "txt_descricao"
        Me.txt_descricao.Size = New System.Drawing.Size(641, 21)
        Me.txt_descricao.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(44, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 14)
        Me.Label7.TabIndex = 76
        Me.Label7.Text = "Família"
        '
        'txt_id_familia
        '
        Me.txt_id_familia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_id_familia.Enabled = False
        Me.txt_id_familia.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_id_familia.Location = New System.Drawing.Point(95, 63)
        Me.txt_id_familia.Name = "txt_id_familia"
        Me.txt_id_familia.Size = New System.Drawing.Size(73, 21)
        Me.txt_id_familia.TabIndex = 3
        '
        'cmb_familia
        '
        Me.cmb_familia.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_familia.FormattingEnabled = True
        Me.cmb_familia.Location = New System.Drawing.Point(172, 63)
        Me.cmb_familia.Name = "cmb_familia"
        Me.cmb_familia.Size = New System.Drawing.Size(360, 22)
        Me.cmb_familia.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.cmb_flacionar_produto)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.cmb_maior_preco)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Purple
        Me.GroupBox1.Location = New System.Drawing.Point(16, 203)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(721, 50)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Em caso de pizza"
        '
        'txt_valor_produto_de_promocao
        '
        Me.txt_valor_produto_de_promocao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_produto_de_promocao.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_produto_de_promocao.ForeColor = System.Drawing.Color.Green
        Me.txt_valor_produto_de_promocao.Location = New System.Drawing.Point(95, 178)
        Me.txt_valor_produto_de_promocao.MaxLength = 10
        Me.txt_valor_produto_de_promocao.Name = "txt_valor_produto_de_promocao"
        Me.txt_valor_produto_de_promocao.Size = New System.Drawing.Size(104, 21)
        Me.txt_valor_produto_de_promocao.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(8, 181)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 14)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Na Promoção"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(416, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 14)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "S = Sim / N = Não"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'dbg_categorias
        '
        Me.dbg_categorias.BackgroundColor = System.Drawing.Color.White
        Me.dbg_categorias.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbg_categorias.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codigo_opcional, Me.Descricao_Categoria, Me.Quantidade_Gratuita})
        Me.dbg_categorias.Location = New System.Drawing.Point(17, 286)
        Me.dbg_categorias.Name = "dbg_categorias"
        Me.dbg_categorias.RowHeadersVisible = False
        Me.dbg_categorias.Size = New System.Drawing.Size(433, 161)
        Me.dbg_categorias.TabIndex = 97
        '
        'Codigo_opcional
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_opcional.DefaultCellStyle = DataGridViewCellStyle1
        Me.Codigo_opcional.HeaderText = "Código"
        Me.Codigo_opcional.Name = "Codigo_opcional"
        Me.Codigo_opcional.ReadOnly = True
        Me.Codigo_opcional.Width = 65
        '
        'Descricao_Categoria
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descricao_Categoria.DefaultCellStyle = DataGridViewCellStyle2
        Me.Descricao_Categoria.HeaderText = "Descrição"
        Me.Descricao_Categoria.Name = "Descricao_Categoria"
        Me.Descricao_Categoria.ReadOnly = True
        Me.Descricao_Categoria.Width = 260
        '
        'Quantidade_Gratuita
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quantidade_Gratuita.DefaultCellStyle = DataGridViewCellStyle3
        Me.Quantidade_Gratuita.HeaderText = "Quantos Adicionais"
        Me.Quantidade_Gratuita.Name = "Quantidade_Gratuita"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Purple
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(18, 261)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(432, 25)
        Me.Label5.TabIndex = 98
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chk_possui_adicionais
        '
        Me.chk_possui_adicionais.AutoSize = True
        Me.chk_possui_adicionais.BackColor = System.Drawing.Color.Purple
        Me.chk_possui_adicionais.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_possui_adicionais.ForeColor = System.Drawing.Color.White
        Me.chk_possui_adicionais.Location = New System.Drawing.Point(108, 266)
        Me.chk_possui_adicionais.Name = "chk_possui_adicionais"
        Me.chk_possui_adicionais.Size = New System.Drawing.Size(229, 18)
        Me.chk_possui_adicionais.TabIndex = 99
        Me.chk_possui_adicionais.Text = "Possui adicionais por CATEGORIA"
        Me.chk_possui_adicionais.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(758, 535)
        Me.TabControl1.TabIndex = 100
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.txt_valor_produto_link)
        Me.TabPage1.Controls.Add(Me.bt_solicitar)
        Me.TabPage1.Controls.Add(Me.dt_data_validade)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.chk_possui_adicionais)
        Me.TabPage1.Controls.Add(Me.cmb_familia)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txt_id_familia)
        Me.TabPage1.Controls.Add(Me.dbg_categorias)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txt_descricao)
        Me.TabPage1.Controls.Add(Me.txt_valor_produto_de_promocao)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txt_id_codigo)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.pct_imagem)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.txt_descricao_completa)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.Label51)
        Me.TabPage1.Controls.Add(Me.txt_valor_produto_welriza)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.cmb_venda_pausada_welriza)
        Me.TabPage1.Controls.Add(Me.txt_caminho_imagem)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(750, 509)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dados"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 14)
        Me.Label9.TabIndex = 104
        Me.Label9.Text = "Valor de venda"
        '
        'txt_valor_produto_link
        '
        Me.txt_valor_produto_link.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_valor_produto_link.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_valor_produto_link.Location = New System.Drawing.Point(95, 149)
        Me.txt_valor_produto_link.MaxLength = 10
        Me.txt_valor_produto_link.Name = "txt_valor_produto_link"
        Me.txt_valor_produto_link.Size = New System.Drawing.Size(104, 21)
        Me.txt_valor_produto_link.TabIndex = 103
        '
        'bt_solicitar
        '
        Me.bt_solicitar.BackColor = System.Drawing.Color.DodgerBlue
        Me.bt_solicitar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bt_solicitar.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_solicitar.ForeColor = System.Drawing.Color.White
        Me.bt_solicitar.Location = New System.Drawing.Point(403, 179)
        Me.bt_solicitar.Name = "bt_solicitar"
        Me.bt_solicitar.Size = New System.Drawing.Size(152, 23)
        Me.bt_solicitar.TabIndex = 102
        Me.bt_solicitar.Text = "Solicitar PROMOÇÃO"
        Me.bt_solicitar.UseVisualStyleBackColor = False
        '
        'dt_data_validade
        '
        Me.dt_data_validade.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt_data_validade.Location = New System.Drawing.Point(295, 180)
        Me.dt_data_validade.Name = "dt_data_validade"
        Me.dt_data_validade.Size = New System.Drawing.Size(103, 20)
        Me.dt_data_validade.TabIndex = 101
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(227, 182)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 14)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "Válido em"
        '
        'pct_imagem
        '
        Me.pct_imagem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pct_imagem.Location = New System.Drawing.Point(456, 261)
        Me.pct_imagem.Name = "pct_imagem"
        Me.pct_imagem.Size = New System.Drawing.Size(281, 186)
        Me.pct_imagem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pct_imagem.TabIndex = 86
        Me.pct_imagem.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.dbg_adicionais)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(750, 509)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Adicionais"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'dbg_adicionais
        '
        Me.dbg_adicionais.BackgroundColor = System.Drawing.Color.White
        Me.dbg_adicionais.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dbg_adicionais.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dbg_adicionais.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dbg_adicionais.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Codigo, Me.Descricao, Me.Nivel})
        Me.dbg_adicionais.Location = New System.Drawing.Point(6, 6)
        Me.dbg_adicionais.Name = "dbg_adicionais"
        Me.dbg_adicionais.RowHeadersVisible = False
        Me.dbg_adicionais.Size = New System.Drawing.Size(738, 466)
        Me.dbg_adicionais.TabIndex = 0
        '
        'Codigo
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Gray
        Me.Codigo.DefaultCellStyle = DataGridViewCellStyle5
        Me.Codigo.HeaderText = "Codigo"
        Me.Codigo.Name = "Codigo"
        '
        'Descricao
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Gray
        Me.Descricao.DefaultCellStyle = DataGridViewCellStyle6
        Me.Descricao.HeaderText = "Descrição"
        Me.Descricao.Name = "Descricao"
        Me.Descricao.Width = 625
        '
        'Nivel
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Gray
        Me.Nivel.DefaultCellStyle = DataGridViewCellStyle7
        Me.Nivel.HeaderText = "Nivel"
        Me.Nivel.Name = "Nivel"
        Me.Nivel.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Location = New System.Drawing.Point(12, 64)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(781, 548)
        Me.Panel2.TabIndex = 101
        '
        'frm_cad_produto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(806, 671)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.bt_sair)
        Me.Controls.Add(Me.bt_pesquisar)
        Me.Controls.Add(Me.bt_limpar)
        Me.Controls.Add(Me.bt_excluir)
        Me.Controls.Add(Me.bt_salvar)
        Me.Controls.Add(Me.Panel7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frm_cad_produto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cadastro de produto"
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dbg_categorias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.pct_imagem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.dbg_adicionais, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bt_salvar As System.Windows.Forms.Button
    Friend WithEvents bt_excluir As System.Windows.Forms.Button
    Friend WithEvents bt_pesquisar As System.Windows.Forms.Button
    Friend WithEvents bt_sair As System.Windows.Forms.Button
    Friend WithEvents bt_limpar As System.Windows.Forms.Button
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
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents cmb_maior_preco As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cmb_flacionar_produto As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_id_codigo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_descricao As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_id_familia As System.Windows.Forms.TextBox
    Friend WithEvents cmb_familia As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_valor_produto_de_promocao As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dbg_categorias As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chk_possui_adicionais As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents dbg_adicionais As System.Windows.Forms.DataGridView
    Friend WithEvents Codigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descricao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nivel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents bt_solicitar As System.Windows.Forms.Button
    Friend WithEvents dt_data_validade As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Codigo_opcional As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descricao_Categoria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Quantidade_Gratuita As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_valor_produto_link As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
