' Windows Forms screen for registering products in MySQL, scoped by the company code VCod_Empresa.
' Loading a product by code fills the form, and checking chk_possui_adicionais loads the option
' categories with the product's free-item quantities. Saving validates the fields, creates a
' six-digit code when none is set, inserts or updates the produto row, rewrites the category links
' and uploads the photo by FTP. The methods share the connection WConexao, the query text sql and
' the command WComando, and each one reopens and closes WConexao itself. Promotion requests go
' through a separate ADODB connection, ConexaoK.
Imports MySql.Data.MySqlClient

Public Class frm_cad_produto

    ''' <summary>
    ''' A new connection is built from caminho before anything else, because the family loading that
    ''' follows opens WConexao. Clearing runs first so the form starts from its default values.
    ''' </summary>
    Private Sub frm_cad_produto_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        WConexao = New MySqlConnection(caminho)

        Limpar_Formulario_Produto()
        Carregar_Familia_Produto()
        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub

    ''' <summary>
    ''' Only the form's direct children are walked, so panels nested inside other containers keep
    ''' square corners. Each top-level panel gets a radius of 15, passed to mod_arredonda_canto.
    ''' </summary>
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        Dim raio As Integer = 15
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Panel Then
                mod_arredonda_canto.DefinirCantosArredondados(CType(ctrl, Panel), raio)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills dbg_categorias in two passes over one open connection. The first pass adds every
    ''' category of the company, and the second fills the free quantity of each category linked to
    ''' the current product code.
    ''' </summary>
    Private Sub Carregar_Categorias()
        Dim Categoria As String
        Dim Desc_categoria As String

        WConexao.Open()

        sql = "Select categoria_opcao.id_categoria, categoria_opcao.descricao_categoria from categoria_opcao where categoria_opcao.id_restaurante = @id_restaurante order by id_categoria"
        Dim cmd As MySqlCommand
        cmd = New MySqlCommand(sql, WConexao)
        cmd.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
        Dim reader As MySqlDataReader
        reader = cmd.ExecuteReader

        While reader.Read

            Categoria = reader.GetString(0)
            Desc_categoria = reader.GetString(1)

            Dim Row As String() = New String() {Categoria, Desc_categoria}
            ' Code and description here; the third column, the quantity, is the product's link below.
            dbg_categorias.Rows.Add(Row)
        End While
        ' The reader must be closed before the per-row queries below, because a MySqlConnection
        ' allows only one open reader at a time.
        reader.Close()

        ' A category linked to the product (categoria_opcao_produto) shows its quantity; blank means not linked.
        For Each linha As DataGridViewRow In dbg_categorias.Rows
            ' The new-row placeholder has no category code, so it is skipped.
            If Not linha.IsNewRow Then
                cmd = New MySqlCommand("select gratuitos from categoria_opcao_produto where id_restaurante = @id_restaurante and id_produto = @id_produto and id_categoria = @id_categoria", WConexao)
                cmd.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
                ' Uses the padded code in txt_id_codigo. For a product not yet saved no link row
                ' matches, so every quantity stays blank.
                cmd.Parameters.AddWithValue("@id_produto", txt_id_codigo.Text)
                cmd.Parameters.AddWithValue("@id_categoria", linha.Cells(0).Value)
                ' ExecuteScalar returns Nothing when no link row exists, so the cell stays blank.
                ' A stored gratuitos of 2 shows as "2".
                linha.Cells(2).Value = CStr(cmd.ExecuteScalar())
            End If
        Next

        WConexao.Close()
    End Sub

    '
    Private Sub Limpar_Formulario_Produto()
        txt_id_codigo.Text = ""
        txt_descricao.Text = ""
        txt_descricao_completa.Text = ""
        txt_valor_produto_welriza.Text = "0,00"
        txt_valor_produto_link.Text = "0,00"
        txt_valor_produto_de_promocao.Text = "0,00"
        txt_caminho_imagem.Text = ""
        cmb_venda_pausada_welriza.Text = "S"
        txt_id_familia.Text = ""
        cmb_maior_preco.Text = "Nao"
        cmb_flacionar_produto.Text = "Nao"
        cmb_produto_com_adicional.Text = "Nao"
        txt_quantidade_opcionais_gratis.Text = "0"
        chk_tp_adic_gua.Checked = False
        chk_tp_adic_adi.Checked = False
        chk_tp_adic_pon.Checked = False
        chk_tp_adic_out.Checked = False
        chk_tp_adic_opc.Checked = False
        chk_tp_adic_mis.Checked = False
        cmb_familia.Text = ""
        dbg_categorias.Rows.Clear()
        ' If the box was checked, this change fires its CheckedChanged handler, which clears the
        ' grid again.
        chk_possui_adicionais.Checked = False
        ' Pointing the preview at the just-emptied path leaves it blank.
        pct_imagem.ImageLocation = txt_caminho_imagem.Text
    End Sub
    '
    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub
    '
    Private Sub Carregar_Familia_Produto()

        WConexao.Open()

        ' Families are filtered by company and sorted by description, so the combo lists them
        ' alphabetically.
        sql = "select * from familia where id_restaurante = @id_restaurante order by descricao_familia"

        Dim DataAdapter = New MySqlDataAdapter(sql, WConexao)
        DataAdapter.SelectCommand.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
        Dim ds = New DataSet

        DataAdapter.Fill(ds, "familia")

        With cmb_familia
            .DataSource = ds.Tables(0)
            ' Both members are the description, so the combo carries no family ID.
            ' cmb_familia_LostFocus resolves the ID from the text.
            .ValueMember = "descricao_familia"
            .DisplayMember = "descricao_familia"
        End With

        WConexao.Close()
    End Sub
    '
    Private Sub cmb_familia_LostFocus(sender As Object, e As EventArgs) Handles cmb_familia.LostFocus
        Dim dt As DataTable
        ' Empty text does nothing and leaves txt_id_familia as it was.
        If cmb_familia.Text = "" Then
        Else
            On Error Resume Next
            ' Clearing the ID first is what makes a missing family detectable. When no row
            ' matches, dt.Rows(0) raises, Resume Next skips the assignment, the box stays "" and
            ' the not-found branch below runs.
            txt_id_familia.Text = ""
            sql = "Select * from familia where id_restaurante = @id_restaurante and descricao_familia = @descricao_familia"
            ' The adapter opens and closes WConexao by itself when the connection is closed.
            Dim da = New MySqlDataAdapter(sql, WConexao)
            da.SelectCommand.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
            da.SelectCommand.Parameters.AddWithValue("@descricao_familia", cmb_familia.Text)
            dt = New DataTable
            da.Fill(dt)
            txt_id_familia.Text = dt.Rows(0).Item("id_familia").ToString

            If txt_id_familia.Text = "" Then
                MsgBox("Registro de familia não encontrado.", vbInformation, "Informação.")
                txt_id_familia.Text = ""
                cmb_familia.Text = ""
                Exit Sub
            End If
        End If
    End Sub
    '
    Private Sub txt_id_codigo_LostFocus(sender As Object, e As EventArgs) Handles txt_id_codigo.LostFocus
        ' Unchecking first makes the Checked = True at the end of Pesquisar_Produto a real change,
        ' so CheckedChanged fires and reloads categories for the new code. If no product is found,
        ' the box stays unchecked and the grid stays empty.
        chk_possui_adicionais.Checked = False
        dbg_categorias.Rows.Clear()
        Pesquisar_Produto()
    End Sub
    '
    Public Sub Pesquisar_Produto()
        Dim dt As DataTable

        If txt_id_codigo.Text = "" Then
            Exit Sub
        End If

        ' Pads to the six-digit form that the save generates: "42" becomes "000042". Codes of six
        ' or more characters are unchanged.
        txt_id_codigo.Text = txt_id_codigo.Text.PadLeft(6, "0")
        sql = "Select * from produto where id_produto = @id_produto and id_restaurante = @id_restaurante"
        Dim da = New MySqlDataAdapter(sql, WConexao)
        da.SelectCommand.Parameters.AddWithValue("@id_produto", txt_id_codigo.Text)
        da.SelectCommand.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
        dt = New DataTable
        da.Fill(dt)
        If dt.Rows.Count > 0 Then
            txt_id_codigo.Text = dt.Rows(0).Item("id_produto").ToString
            txt_descricao.Text = dt.Rows(0).Item("nome_produto").ToString
            txt_descricao_completa.Text = dt.Rows(0).Item("descricao_produto").ToString
            txt_valor_produto_welriza.Text = dt.Rows(0).Item("valor_produto").ToString
            txt_valor_produto_link.Text = dt.Rows(0).Item("valor_produto_link").ToString
            txt_valor_produto_de_promocao.Text = dt.Rows(0).Item("valor_promocao").ToString
            ' foto_produto holds only the file name. The folder is prefixed back here, mirroring
            ' the save, which strips the first 23 characters of the path.
            txt_caminho_imagem.Text = "c:\Evrevo\fotos_evrevo\" & dt.Rows(0).Item("foto_produto").ToString
            cmb_venda_pausada_welriza.Text = dt.Rows(0).Item("venda_pausada_produto").ToString
            txt_id_familia.Text = dt.Rows(0).Item("id_familia").ToString
            ' The stored family ID is turned back into its description for the combo. If the
            ' family no longer exists, the combo keeps its previous text.
            sql = "Select * from familia where id_restaurante = @id_restaurante and id_familia = @id_familia"
            Dim da_familia = New MySqlDataAdapter(sql, WConexao)
            da_familia.SelectCommand.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
            da_familia.SelectCommand.Parameters.AddWithValue("@id_familia", txt_id_familia.Text)
            Dim dt_familia As New DataTable
            da_familia.Fill(dt_familia)
            If dt_familia.Rows.Count > 0 Then
                cmb_familia.Text = dt_familia.Rows(0).Item("descricao_familia").ToString
            End If

            cmb_maior_preco.Text = dt.Rows(0).Item("maior_preco").ToString
            cmb_flacionar_produto.Text = dt.Rows(0).Item("fracionar_produto").ToString

            cmb_produto_com_adicional.Text = dt.Rows(0).Item("produto_com_adicional").ToString
            txt_quantidade_opcionais_gratis.Text = dt.Rows(0).Item("quantidade_opcionais_gratis").ToString

            ' Type flags are stored as "Sim" or "Nao". Any value other than "Sim" unchecks the
            ' box.
            If dt.Rows(0).Item("tp_adic_mis").ToString = "Sim" Then
                chk_tp_adic_mis.Checked = True
            Else
                chk_tp_adic_mis.Checked = False
            End If

            If dt.Rows(0).Item("tp_adic_gua").ToString = "Sim" Then
                chk_tp_adic_gua.Checked = True
            Else
                chk_tp_adic_gua.Checked = False
            End If

            If dt.Rows(0).Item("tp_adic_adi").ToString = "Sim" Then
                chk_tp_adic_adi.Checked = True
            Else
                chk_tp_adic_adi.Checked = False
            End If

            If dt.Rows(0).Item("tp_adic_pon").ToString = "Sim" Then
                chk_tp_adic_pon.Checked = True
            Else
                chk_tp_adic_pon.Checked = False
            End If

            If dt.Rows(0).Item("tp_adic_out").ToString = "Sim" Then
                chk_tp_adic_out.Checked = True
            Else
                chk_tp_adic_out.Checked = False
            End If

            If dt.Rows(0).Item("tp_adic_opc").ToString = "Sim" Then
                chk_tp_adic_opc.Checked = True
            Else
                chk_tp_adic_opc.Checked = False
            End If

            ' Set last, after txt_id_codigo holds the padded code. The CheckedChanged handler this
            ' triggers calls Carregar_Categorias, which reads that code to show the product's
            ' linked quantities.
            chk_possui_adicionais.Checked = True
        End If
    End Sub
    '
    Private Sub Atualizar_Adicionais()
        ' Rebuilds dbg_adicionais as a grouped list. Each category linked to the product becomes a
        ' header row tagged "FC" in its third cell, followed by that category's options tagged
        ' "AC".
        Dim Codigo As String
        Dim Descricao As String
        Dim Categoria As String
        Dim Titulo As String
        Dim TipoLinha As String

        dbg_adicionais.Rows.Clear()

        Dim cmd As New MySqlCommand("Select id_categoria from categoria_opcao_produto where id_restaurante = @id_restaurante and id_produto = @id_produto", WConexao)
        cmd.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
        cmd.Parameters.AddWithValue("@id_produto", txt_id_codigo.Text)
        Dim reader As MySqlDataReader
        reader = cmd.ExecuteReader

        While reader.Read
            Categoria = reader.GetString(0)
            TipoLinha = "AC"
            Dim cmd_1 As New MySqlCommand("Select descricao_categoria where id_categoria = @id_categoria and id_restaurante = @id_restaurante", WConexao)
            cmd_1.Parameters.AddWithValue("@id_categoria", Categoria)
            cmd_1.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
            Dim reader_1 As MySqlDataReader
            reader_1 = cmd_1.ExecuteReader

            While reader_1.Read

                Descricao = reader_1.GetString(1)
                Titulo = "FC"
            End While

            Dim Row As String() = New String() {Categoria, Descricao, Titulo}
            dbg_adicionais.Rows.Add(Row)

            'carregar adicionais
            Dim cmd_2 As New MySqlCommand("Select id_adicional, descricao_adicional where id_categoria = @id_categoria and id_restaurante = @id_restaurante", WConexao)
            cmd_2.Parameters.AddWithValue("@id_categoria", Categoria)
            cmd_2.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
            Dim reader_2 As MySqlDataReader
            reader_2 = cmd_2.ExecuteReader

            While reader_2.Read

                Codigo = reader_2.GetString(0)
                Descricao = reader_2.GetString(1)
                Dim Row_1 As String() = New String() {Codigo, Descricao, TipoLinha}
                dbg_adicionais.Rows.Add(Row_1)

            End While

        End While
        WConexao.Close()
        On Error Resume Next
        ' The tag in column 2 drives the colours. "FC" header rows get white text on purple, and
        ' option rows keep the default style.
        For AtualizarCor As Integer = 0 To dbg_adicionais.RowCount - 1
            If dbg_adicionais.Rows(AtualizarCor).Cells(2).Value = "FC" Then
                dbg_adicionais.Rows(AtualizarCor).DefaultCellStyle.ForeColor = Color.White
                dbg_adicionais.Rows(AtualizarCor).DefaultCellStyle.BackColor = Color.Purple
            End If
        Next

    End Sub
    '
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' The dialog opens in the photo folder and allows any file type. The save rejects files
        ' outside that folder, so the file must be picked there.
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.InitialDirectory = "c:\Evrevo\fotos_evrevo\"
        Me.OpenFileDialog1.Filter = "Arquivos imagem (*.*)|*.*"
        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txt_caminho_imagem.Text = OpenFileDialog1.FileName
            pct_imagem.ImageLocation = txt_caminho_imagem.Text
        End If
    End Sub
    '
    Private Sub Rotina_Excluir_Produto()
        ' A code is required. Answering No clears the form without deleting anything.
        If txt_id_codigo.Text = "" Then
            Exit Sub
        End If
        vPergunta = MsgBox("Deseja realmente excluir este registro?", vbQuestion + vbYesNo, "Exclusão")
        If vPergunta = vbNo Then
            Limpar_Formulario_Produto()
            Exit Sub
        End If

        WConexao.Open()
        ' Finally closes the connection even if the delete raises, and the exception then still
        ' reaches the caller.
        Try
            WComando = New MySqlCommand("delete from produto where id_produto = @id_produto and id_restaurante = @id_restaurante", WConexao)
            WComando.Parameters.AddWithValue("@id_produto", txt_id_codigo.Text)
            WComando.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
            WComando.ExecuteNonQuery()
        Finally
            WConexao.Close()
        End Try

        Limpar_Formulario_Produto()
    End Sub


    Private Sub bt_salvar_Click(sender As Object, e As EventArgs) Handles bt_salvar.Click

        Rotina_Salvar()

    End Sub

    ''' <summary>
    ''' Runs its steps in order: quantity check, required fields, photo folder, flags, code
    ''' generation, insert or update, category links, upload, clear. Any step that fails stops the
    ''' rest.
    ''' </summary>
    Private Sub Rotina_Salvar()

        ' Before anything is written, each non-blank quantity must be numeric. Under Resume Next,
        ' a cell whose comparison raises is passed over instead of stopping the save.
        For ValidaValores As Integer = 0 To dbg_categorias.RowCount - 1
            On Error Resume Next
            If Not dbg_categorias.Rows(ValidaValores).Cells(2).Value = "" Then
                If Not IsNumeric(dbg_categorias.Rows(ValidaValores).Cells(2).Value) Then
                    MsgBox("Algum valor de quantidade de adicionais esta incorreto. Pode conter campos em branco.", vbCritical, "Alerta")
                    Exit Sub
                End If
            End If
        Next
        ' From here a failed step stops the save, keeps the form as typed and says so (Falha_Gravacao).
        On Error GoTo Falha_Gravacao

        ' Required fields are checked in order. The first missing one gets the focus and the save
        ' ends with nothing written.
        If txt_descricao.Text = "" Then
            MsgBox("Informe a descrição do produto.", vbInformation, "Aviso.")
            txt_descricao.Focus()
            Exit Sub
        End If

        If txt_caminho_imagem.Text = "" Then
            MsgBox("Informe o caminho da imagem.", vbInformation, "Aviso.")
            txt_caminho_imagem.Focus()
            Exit Sub
        End If

        If cmb_venda_pausada_welriza.Text = "" Then
            MsgBox("Informe se a venda esta pausada ou não.", vbInformation, "Aviso.")
            cmb_venda_pausada_welriza.Focus()
            Exit Sub
        End If

        ' The family is checked by ID, not by combo text, so text that cmb_familia_LostFocus could
        ' not resolve fails here.
        If txt_id_familia.Text = "" Then
            MsgBox("Informe a família do produto.", vbInformation, "Aviso.")
            cmb_familia.Focus()
            Exit Sub
        End If

        Dim Pasta As String
        ' The first 23 characters must equal the photo folder exactly, with only the drive
        ' letter's case allowed to differ. A path whose folder names are cased differently is
        ' rejected.
        Pasta = Mid(txt_caminho_imagem.Text, 1, 23)
        If Not (Pasta = "c:\Evrevo\fotos_evrevo\" Or Pasta = "C:\Evrevo\fotos_evrevo\") Then

            MsgBox("Arquivo da foto não se encontra na pasta correta.", vbCritical, "Erro")
            Exit Sub
        End If

        Dim Nome_Arquivo As String
        Dim Imagem_gua As String
        Dim Imagem_adi As String
        Dim Imagem_pon As String
        Dim Imagem_out As String
        Dim Imagem_opc As String
        Dim Imagem_mis As String


        Nome_Arquivo = ""
        Imagem_gua = ""
        Imagem_adi = ""
        Imagem_pon = ""
        Imagem_out = ""
        Imagem_opc = ""
        Imagem_mis = ""


        ' Each box becomes "Sim" or "Nao", the values Pesquisar_Produto reads back.
        If chk_tp_adic_gua.Checked = True Then
            Imagem_gua = "Sim"
        Else
            Imagem_gua = "Nao"
        End If

        If chk_tp_adic_adi.Checked = True Then
            Imagem_adi = "Sim"
        Else
            Imagem_adi = "Nao"
        End If

        If chk_tp_adic_pon.Checked = True Then
            Imagem_pon = "Sim"
        Else
            Imagem_pon = "Nao"
        End If

        If chk_tp_adic_out.Checked = True Then
            Imagem_out = "Sim"
        Else
            Imagem_out = "Nao"
        End If

        If chk_tp_adic_opc.Checked = True Then
            Imagem_opc = "Sim"
        Else
            Imagem_opc = "Nao"
        End If

        If chk_tp_adic_mis.Checked = True Then
            Imagem_mis = "Sim"
        Else
            Imagem_mis = "Nao"
        End If


        ' Characters from position 24 onward, up to 100, form the name relative to the folder:
        ' "…\pizza.jpg" gives "pizza.jpg". A file in a subfolder keeps its subfolder part.
        Nome_Arquivo = Mid(txt_caminho_imagem.Text, 24, 100)


        ' A code is generated only when the box is empty. A typed code is used as it stands.
        If txt_id_codigo.Text = "" Then

            WConexao.Open()

            ' Codes are zero-padded text of equal length, so descending text order matches numeric
            ' order and the first row is the highest code.
            sql = "select id_produto from produto where id_restaurante = @id_restaurante order by id_produto desc limit 1"

            WComando = New MySqlCommand(sql, WConexao)
            WComando.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
            Dim Contador = WComando.ExecuteScalar()
            txt_id_codigo.Text = Contador
            ' With no products yet, ExecuteScalar returns Nothing and the box becomes "", giving
            ' "000001". Otherwise a last code of "000041" gives CInt 41 + 1 = 42, padded to
            ' "000042".
            If txt_id_codigo.Text = "" Then
                txt_id_codigo.Text = "000001"
            Else

                txt_id_codigo.Text = CInt(txt_id_codigo.Text) + 1
                txt_id_codigo.Text = txt_id_codigo.Text.PadLeft(6, "0")
            End If

            WComando.ExecuteNonQuery()
            WConexao.Close()

        End If

        Dim dt As DataTable

        ' Whether the row exists decides insert or update, so a typed code that does not exist yet
        ' is inserted under that code.
        Dim da = New MySqlDataAdapter("Select * from produto where id_produto = @id_produto and id_restaurante = @id_restaurante", WConexao)
        da.SelectCommand.Parameters.AddWithValue("@id_produto", txt_id_codigo.Text)
        da.SelectCommand.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
        dt = New DataTable
        da.Fill(dt)
        If dt.Rows.Count = 0 Then

            ' produto_adicional is always 'Nao' and tipo_adicional is always empty, both here and
            ' in the update.
            sql = "insert into produto(id_produto,nome_produto,descricao_produto,valor_produto,valor_promocao,foto_produto,venda_pausada_produto, id_restaurante,id_familia,maior_preco,fracionar_produto,produto_adicional,produto_com_adicional,quantidade_opcionais_gratis, tipo_adicional, tp_adic_gua,tp_adic_adi,tp_adic_pon,tp_adic_out,tp_adic_opc,tp_adic_mis,valor_produto_link) values (@id_produto, @nome_produto, @descricao_produto, @valor_produto, @valor_promocao, @foto_produto, @venda_pausada_produto, @id_restaurante, @id_familia, @maior_preco, @fracionar_produto, 'Nao', @produto_com_adicional, @quantidade_opcionais_gratis, '', @tp_adic_gua, @tp_adic_adi, @tp_adic_pon, @tp_adic_out, @tp_adic_opc, @tp_adic_mis, @valor_produto_link)"

            WConexao.Open()

            WComando = New MySqlCommand(sql, WConexao)
            WComando.Parameters.AddWithValue("@id_produto", txt_id_codigo.Text)
            WComando.Parameters.AddWithValue("@nome_produto", txt_descricao.Text)
            WComando.Parameters.AddWithValue("@descricao_produto", txt_descricao_completa.Text)
            ' Prices go from the form's comma decimal to MySQL's dot: "12,50" becomes "12.50".
            WComando.Parameters.AddWithValue("@valor_produto", Replace(txt_valor_produto_welriza.Text, ",", "."))
            WComando.Parameters.AddWithValue("@valor_promocao", Replace(txt_valor_produto_de_promocao.Text, ",", "."))
            WComando.Parameters.AddWithValue("@foto_produto", Nome_Arquivo)
            WComando.Parameters.AddWithValue("@venda_pausada_produto", cmb_venda_pausada_welriza.Text)
            WComando.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
            WComando.Parameters.AddWithValue("@id_familia", txt_id_familia.Text)
            WComando.Parameters.AddWithValue("@maior_preco", cmb_maior_preco.Text)
            WComando.Parameters.AddWithValue("@fracionar_produto", cmb_flacionar_produto.Text)
            WComando.Parameters.AddWithValue("@produto_com_adicional", cmb_produto_com_adicional.Text)
            ' CInt normalizes the quantity, so "05" is stored as "5". Empty or non-numeric text
            ' raises and jumps to Falha_Gravacao. The update below passes the text as typed.
            WComando.Parameters.AddWithValue("@quantidade_opcionais_gratis", CStr(CInt(txt_quantidade_opcionais_gratis.Text)))
            WComando.Parameters.AddWithValue("@tp_adic_gua", Imagem_gua)
            WComando.Parameters.AddWithValue("@tp_adic_adi", Imagem_adi)
            WComando.Parameters.AddWithValue("@tp_adic_pon", Imagem_pon)
            WComando.Parameters.AddWithValue("@tp_adic_out", Imagem_out)
            WComando.Parameters.AddWithValue("@tp_adic_opc", Imagem_opc)
            WComando.Parameters.AddWithValue("@tp_adic_mis", Imagem_mis)
            WComando.Parameters.AddWithValue("@valor_produto_link", Replace(txt_valor_produto_link.Text, ",", "."))
            WComando.ExecuteNonQuery()
            WConexao.Close()

        Else

            sql = "update produto set nome_produto = @nome_produto, descricao_produto = @descricao_produto, valor_produto = @valor_produto, valor_produto_link = @valor_produto_link, valor_promocao = @valor_promocao, foto_produto = @foto_produto, venda_pausada_produto = @venda_pausada_produto, id_familia = @id_familia, maior_preco = @maior_preco, fracionar_produto = @fracionar_produto, produto_adicional = 'Nao', produto_com_adicional = @produto_com_adicional, quantidade_opcionais_gratis = @quantidade_opcionais_gratis, tipo_adicional = '', tp_adic_gua = @tp_adic_gua, tp_adic_adi = @tp_adic_adi, tp_adic_pon = @tp_adic_pon, tp_adic_out = @tp_adic_out, tp_adic_opc = @tp_adic_opc, tp_adic_mis = @tp_adic_mis where id_produto = @id_produto and id_restaurante = @id_restaurante"

            WConexao.Open()

            WComando = New MySqlCommand(sql, WConexao)
            WComando.Parameters.AddWithValue("@nome_produto", txt_descricao.Text)
            WComando.Parameters.AddWithValue("@descricao_produto", txt_descricao_completa.Text)
            WComando.Parameters.AddWithValue("@valor_produto", Replace(Me.txt_valor_produto_welriza.Text, ",", "."))
            WComando.Parameters.AddWithValue("@valor_produto_link", Replace(Me.txt_valor_produto_link.Text, ",", "."))
            WComando.Parameters.AddWithValue("@valor_promocao", Replace(Me.txt_valor_produto_de_promocao.Text, ",", "."))
            WComando.Parameters.AddWithValue("@foto_produto", Nome_Arquivo)
            WComando.Parameters.AddWithValue("@venda_pausada_produto", cmb_venda_pausada_welriza.Text)
            WComando.Parameters.AddWithValue("@id_familia", txt_id_familia.Text)
            WComando.Parameters.AddWithValue("@maior_preco", cmb_maior_preco.Text)
            WComando.Parameters.AddWithValue("@fracionar_produto", cmb_flacionar_produto.Text)
            WComando.Parameters.AddWithValue("@produto_com_adicional", cmb_produto_com_adicional.Text)
            WComando.Parameters.AddWithValue("@quantidade_opcionais_gratis", txt_quantidade_opcionais_gratis.Text)
            WComando.Parameters.AddWithValue("@tp_adic_gua", Imagem_gua)
            WComando.Parameters.AddWithValue("@tp_adic_adi", Imagem_adi)
            WComando.Parameters.AddWithValue("@tp_adic_pon", Imagem_pon)
            WComando.Parameters.AddWithValue("@tp_adic_out", Imagem_out)
            WComando.Parameters.AddWithValue("@tp_adic_opc", Imagem_opc)
            WComando.Parameters.AddWithValue("@tp_adic_mis", Imagem_mis)
            WComando.Parameters.AddWithValue("@id_produto", txt_id_codigo.Text)
            WComando.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
            WComando.ExecuteNonQuery()
            WConexao.Close()

        End If

        ' Links are rewritten only while the box is checked: all of the product's link rows are
        ' deleted, then one is inserted per non-blank quantity. When the box is unchecked, stored
        ' links are left as they are.
        If chk_possui_adicionais.Checked = True Then
            WConexao.Open()

            sql = "delete from categoria_opcao_produto where id_restaurante = @id_restaurante and id_produto = @id_produto"
            WComando = New MySqlCommand(sql, WConexao)
            WComando.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
            WComando.Parameters.AddWithValue("@id_produto", txt_id_codigo.Text)
            WComando.ExecuteNonQuery()


            For i_adic As Integer = 0 To dbg_categorias.RowCount - 1
                If Not dbg_categorias.Rows(i_adic).Cells(2).Value = "" Then
                    sql = "insert into categoria_opcao_produto(id_restaurante,id_categoria,id_produto,gratuitos) values (@id_restaurante, @id_categoria, @id_produto, @gratuitos)"
                    WComando = New MySqlCommand(sql, WConexao)
                    WComando.Parameters.AddWithValue("@id_restaurante", VCod_Empresa)
                    WComando.Parameters.AddWithValue("@id_categoria", CStr(dbg_categorias.Rows(i_adic).Cells(0).Value))
                    WComando.Parameters.AddWithValue("@id_produto", txt_id_codigo.Text)
                    ' The cell text passed the numeric check above. CInt makes it a whole number,
                    ' so "3" is stored as "3".
                    WComando.Parameters.AddWithValue("@gratuitos", CStr(CInt(dbg_categorias.Rows(i_adic).Cells(2).Value)))
                    WComando.ExecuteNonQuery()
                End If
            Next

            WConexao.Close()
        End If

        If txt_caminho_imagem.Text = "" Then
        Else

            ' Sends the local file to a per-company remote folder under the same relative name
            ' stored in foto_produto. The True argument shows the progress dialog, and 500 is the
            ' connection timeout in milliseconds.
            My.Computer.Network.UploadFile(txt_caminho_imagem.Text,
                                       "ftp://ftp.evrevo.example/produtos/" & VCod_Empresa & "/" & Mid(txt_caminho_imagem.Text, 24, 100), "FTP_USUARIO", "FTP_SENHA", True, 500)
        End If


        ' A successful save clears the form. Exit Sub keeps the flow from running into the error
        ' label.
        Limpar_Formulario_Produto()
        Exit Sub

' Errors raised after On Error GoTo land here. Closing an already closed connection does nothing,
' the form keeps its entries, and statements that already ran before the failure stay applied.
Falha_Gravacao:
        WConexao.Close()
        MsgBox("Houve um erro ao salvar o produto. Tente novamente em instantes.", vbCritical, "Erro")
    End Sub
    '
    Private Sub bt_pesquisar_Click(sender As Object, e As EventArgs) Handles bt_pesquisar.Click

        ' The shared flag vProdAdicional is set to "Nao" before the product search opens as an MDI
        ' child of frm_menu. F4 does the same.
        vProdAdicional = "Nao"
        frm_pesq_prod_welriza.MdiParent = frm_menu
        frm_pesq_prod_welriza.Show()
    End Sub
    '
    Private Sub txt_valor_produto_welriza_LostFocus(sender As Object, e As EventArgs) Handles txt_valor_produto_welriza.LostFocus
        ' An empty box becomes "0,00", so the save always has a price to convert.
        If txt_valor_produto_welriza.Text = "" Then
            txt_valor_produto_welriza.Text = "0,00"
            Exit Sub
        End If

        ' CDbl and the "#0.00" format follow the current culture. With comma decimals, "7" becomes
        ' "7,00" and "7,5" becomes "7,50".
        Dim num As Double = CDbl(txt_valor_produto_welriza.Text)
        txt_valor_produto_welriza.Text = num.ToString("#0.00")

    End Sub
    '
    Private Sub txt_valor_produto_de_promocao_LostFocus(sender As Object, e As EventArgs) Handles txt_valor_produto_de_promocao.LostFocus
        ' Same rule as the main price: empty means "0,00", and anything else is reformatted to two
        ' decimals.
        If txt_valor_produto_de_promocao.Text = "" Then
            txt_valor_produto_de_promocao.Text = "0,00"
            Exit Sub
        End If

        Dim num As Double = CDbl(txt_valor_produto_de_promocao.Text)
        txt_valor_produto_de_promocao.Text = num.ToString("#0.00")

    End Sub
    '
    Private Sub txt_valor_produto_de_promocao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_valor_produto_de_promocao.KeyPress
        Dim keyChar As Int16 = Asc(e.KeyChar)
        ' The key is passed to SoNumeros as a character code. A result of 0 marks the key handled,
        ' so it never reaches the text box.
        keyChar = SoNumeros(keyChar)
        If keyChar = 0 Then e.Handled = True
    End Sub
    '
    Private Sub txt_valor_produto_welriza_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_valor_produto_welriza.KeyPress
        Dim keyChar As Int16 = Asc(e.KeyChar)
        keyChar = SoNumeros(keyChar)
        If keyChar = 0 Then e.Handled = True
    End Sub
    '
    Private Sub bt_limpar_Click(sender As Object, e As EventArgs) Handles bt_limpar.Click
        Limpar_Formulario_Produto()
    End Sub
    '
    Private Sub txt_descricao_LostFocus(sender As Object, e As EventArgs) Handles txt_descricao.LostFocus
        ' Short descriptions are kept in upper case before they are saved.
        txt_descricao.Text = txt_descricao.Text.ToUpper
    End Sub
    '
    Private Sub bt_excluir_Click(sender As Object, e As EventArgs) Handles bt_excluir.Click
        Rotina_Excluir_Produto()
    End Sub
    '
    Private Sub chk_possui_adicionais_CheckedChanged(sender As Object, e As EventArgs) Handles chk_possui_adicionais.CheckedChanged
        ' Checking loads the categories with this product's quantities. Unchecking only clears the
        ' grid, and saving while unchecked leaves stored links untouched.
        If chk_possui_adicionais.Checked = True Then
            Carregar_Categorias()
        Else
            dbg_categorias.Rows.Clear()
        End If
    End Sub

    Private Sub bt_solicitar_Click(sender As Object, e As EventArgs) Handles bt_solicitar.Click
        If txt_id_codigo.Text = "" Then
        Else
            ' Sends a request only for a product with a code and a promotion price above zero.
            ' "0,00" converts to 0, so nothing is sent.
            If CDbl(txt_valor_produto_de_promocao.Text) > 0 Then
                ' Uses ADODB with positional "?" placeholders over ConexaoK. status and aprovado
                ' always start as '0'.
                sql = "insert into promocao (id_restaurante,nome_restaurante,id_produto,nome_produto,data_solicitacao,data_validade, status,aprovado,valor_original,valor_promocao,cidade) values (?,?,?,?,?,?, '0','0',?,?,?)"
                Dim cmdPromocao As New ADODB.Command
                cmdPromocao.ActiveConnection = ConexaoK
                cmdPromocao.CommandText = sql
                ' The array order must match the placeholders: company, company name, product
                ' code, name, today, validity date, original price, promotion price, city. Dates
                ' are formatted yyyy/MM/dd and prices use a dot decimal.
                For Each valor As String In New String() {VCod_Empresa, frm_abertura.lbl_nome_empresa.Text, txt_id_codigo.Text, txt_descricao.Text, Format(Now, "yyyy/MM/dd"), Format(dt_data_validade.Value, "yyyy/MM/dd"), Replace(txt_valor_produto_welriza.Text, ",", "."), Replace(txt_valor_produto_de_promocao.Text, ",", "."), vCIDADE_RESTAURANTE}
                    ' Each value is sent as an input varchar sized to its own length. Math.Max
                    ' keeps an empty value at size 1.
                    cmdPromocao.Parameters.Append(cmdPromocao.CreateParameter("", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(valor)), valor))
                Next
                cmdPromocao.Execute()
                ' The confirmation form is shown as an MDI child before its label text is set.
                frm_mensagem.MdiParent = frm_menu
                frm_mensagem.Show()
                frm_mensagem.lbl_mensagem.Text = "Obrigado por gerar uma promoção. Ela esta sendo enviada para análise. Estando tudo certo, será divulgada. Não nos responsabilizados por valor informado incorretamente."

            End If

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Opens the list of promotions already requested. F7 does the same.
        frm_pesq_minhas_promocoes.MdiParent = frm_menu
        frm_pesq_minhas_promocoes.Show()
    End Sub

    Private Sub txt_valor_produto_link_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_valor_produto_link.KeyPress
        Dim keyChar As Int16 = Asc(e.KeyChar)
        keyChar = SoNumeros(keyChar)
        If keyChar = 0 Then e.Handled = True
    End Sub

    Private Sub txt_valor_produto_link_LostFocus(sender As Object, e As EventArgs) Handles txt_valor_produto_link.LostFocus
        ' Same rule as the other prices: empty means "0,00", and anything else is reformatted to
        ' two decimals.
        If txt_valor_produto_link.Text = "" Then
            txt_valor_produto_link.Text = "0,00"
            Exit Sub
        End If

        Dim num As Double = CDbl(txt_valor_produto_link.Text)
        txt_valor_produto_link.Text = num.ToString("#0.00")
    End Sub
    '
    Private Sub frm_cad_produto_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Keyboard shortcuts mirror the buttons: F2 save, F3 delete, F4 search, F5 clear, F7
        ' promotions and Esc close.
        If e.KeyCode = Keys.F2 Then
            Rotina_Salvar()
        ElseIf e.KeyCode = Keys.F3 Then
            Rotina_Excluir_Produto()
        ElseIf e.KeyCode = Keys.F4 Then
            vProdAdicional = "Nao"
            frm_pesq_prod_welriza.MdiParent = frm_menu
            frm_pesq_prod_welriza.Show()
        ElseIf e.KeyCode = Keys.F5 Then
            Limpar_Formulario_Produto()
        ElseIf e.KeyCode = Keys.F7 Then

            frm_pesq_minhas_promocoes.MdiParent = frm_menu
            frm_pesq_minhas_promocoes.Show()

        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    '
    Private Sub frm_cad_produto_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Each time the form becomes active it returns to the normal window state, undoing any
        ' minimize or maximize.
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
