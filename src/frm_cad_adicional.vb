' Maintains the additional items in the produto_adicional table, where one additional is stored as
' one row per category, keyed by restaurant, additional id and category. On load the form clears
' its fields, fills the family combo and lists every category in dbg_categorias with an empty
' price cell in column 2. Saving walks that grid and inserts or updates a row for each category
' whose price cell is filled, creating a six-digit id when the additional does not exist yet.
' Pesquisar_Adicional reloads a record chosen through frm_pesq_prod_adicional via the shared
' vPesquisa value. All methods share WConexao and the module-level sql and WComando, and each
' block opens the connection and closes it again before returning.
Imports ADODB
Imports MySql.Data.MySqlClient

Public Class frm_cad_adicional
    Private Sub frm_cad_adicional_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Limpar_Formulario_Adicional already calls Carregar_Categorias, so the grid is loaded
        ' twice at startup; each load clears the rows first, so no duplicates appear.
        Call Limpar_Formulario_Adicional()
        Call Carregar_Familia_Produto()
        Call Carregar_Categorias()

        ' Runs after the controls exist so that every panel already has its size when its corners
        ' are rounded.
        Call DefinirCantosArredondadosEmTodosOsPanels()

    End Sub
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        ' Defina o raio desejado para os cantos arredondados
        Dim raio As Integer = 15

        ' Only walks the form's direct children, so a panel nested inside another container is not
        ' rounded.
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Panel Then
                DefinirCantosArredondados(DirectCast(ctrl, Panel), raio)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Each grid row is built as category id, description and an empty third cell; that third cell
    ''' is the price the user types, and Salvar_Adicional saves only the rows where it is filled.
    ''' </summary>
    Private Sub Carregar_Categorias()

        dbg_categorias.Rows.Clear()

        Call WConexao.Open()
        sql = "Select id_categoria, descricao_categoria from categoria_opcao where id_restaurante = @id_restaurante order by id_categoria"
        Dim WComando = New MySqlCommand(sql, WConexao)
        ' The restaurant code here comes from the label on frm_abertura, while the other queries
        ' in this form use vCod_Empresa.
        WComando.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
        Dim WDaReader As MySqlDataReader = WComando.ExecuteReader

        While WDaReader.Read()
            Dim vIdCategoria As String = WDaReader.GetString(0)
            Dim vDescricao As String = WDaReader.GetString(1)
            Dim vArray As String() = {vIdCategoria, vDescricao, ""}
            dbg_categorias.Rows.Add(vArray)
        End While

        WDaReader.Close()
        Call WConexao.Close()

    End Sub
    ''' <summary>
    ''' Resets every field to its default for a new additional; the prices use "0,00", the same
    ''' comma format the price LostFocus handlers produce.
    ''' </summary>
    Private Sub Limpar_Formulario_Adicional()

        txt_id_codigo.Text = "" : txt_descricao.Text = ""
        txt_descricao_completa.Text = "" : txt_valor_produto_welriza.Text = "0,00"
        txt_valor_produto_de_promocao.Text = "0,00" : txt_caminho_imagem.Text = ""
        cmb_venda_pausada_welriza.Text = "S" : txt_id_familia.Text = ""
        cmb_maior_preco.Text = "Nao" : cmb_flacionar_produto.Text = "Nao"
        cmb_produto_com_adicional.Text = "Nao"
        txt_quantidade_opcionais_gratis.Text = "0"
        chk_tp_adic_gua.Checked = False : chk_tp_adic_adi.Checked = False
        chk_tp_adic_pon.Checked = False : chk_tp_adic_out.Checked = False
        chk_tp_adic_opc.Checked = False : chk_tp_adic_mis.Checked = False
        cmb_produto_adicional.Text = "Sim"
        cmb_tipo_adicional.Text = "" : cmb_familia.Text = ""

        ' Reloading the categories replaces whatever Pesquisar_Adicional put in the grid, so the
        ' full category list with empty prices is shown again.
        Call Carregar_Categorias()

        ' With the path just emptied, this clears the picture box.
        pct_imagem.ImageLocation = txt_caminho_imagem.Text

    End Sub
    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click

        Me.Close()

    End Sub
    ''' <summary>
    ''' Fills cmb_familia with the families of the current restaurant, ordered by description.
    ''' </summary>
    Private Sub Carregar_Familia_Produto()
        Try
            Call WConexao.Open()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Erro ao ligar à base de dados! Erro:" & ex.ErrorCode, MsgBoxStyle.Critical)
        End Try

        Dim da As New MySqlDataAdapter("select * from familia where id_restaurante = @id_restaurante order by descricao_familia", WConexao)
        da.SelectCommand.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
        Dim ds As New DataSet
        ' The table is named "descricao_familia" in the DataSet, but it is bound through
        ' Tables(0), the only table filled.
        da.Fill(ds, "descricao_familia")
        With cmb_familia
            .DataSource = ds.Tables(0)
            ' Value and display are both the description, so the family id is not held by the
            ' combo; cmb_familia_LostFocus looks it up by name.
            .ValueMember = "descricao_familia"
            .DisplayMember = "descricao_familia"
        End With
        Call WConexao.Close()

    End Sub
    ''' <summary>
    ''' Resolves the typed or chosen family name to its id; with no match the previous
    ''' txt_id_familia value stays. Fill opens and closes the closed connection on its own.
    ''' </summary>
    Private Sub cmb_familia_LostFocus(sender As Object, e As EventArgs) Handles cmb_familia.LostFocus

        Dim da As New MySqlDataAdapter("Select * from familia where id_restaurante = @id_restaurante and descricao_familia = @descricao_familia", WConexao)
        da.SelectCommand.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
        da.SelectCommand.Parameters.AddWithValue("@descricao_familia", cmb_familia.Text)
        Dim dt1 As New DataTable
        da.Fill(dt1)
        If dt1.Rows.Count > 0 Then
            txt_id_familia.Text = dt1.Rows(0).Item("id_familia").ToString
        End If

    End Sub
    Private Sub txt_id_codigo_LostFocus(sender As Object, e As EventArgs) Handles txt_id_codigo.LostFocus

    End Sub
    ''' <summary>
    ''' Loads the additional whose id is in vPesquisa, which must be set before this is called. The
    ''' first query fills the id and description from the first matching row.
    ''' </summary>
    Public Sub Pesquisar_Adicional()

        Dim da As New MySqlDataAdapter("Select * from produto_adicional where id_adicional = @id_adicional and id_restaurante = @id_restaurante", WConexao)
        da.SelectCommand.Parameters.AddWithValue("@id_adicional", vPesquisa)
        da.SelectCommand.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
        Dim dt1 As New DataTable
        da.Fill(dt1)
        If dt1.Rows.Count > 0 Then
            txt_id_codigo.Text = dt1.Rows(0).Item("id_adicional").ToString
            txt_descricao.Text = (dt1.Rows(0).Item("descricao_adicional").ToString)
        End If

        ' The grid is rebuilt with only the categories that already have a row for this
        ' additional, each with its stored value, so categories without a price are not listed
        ' until the form is cleared.
        Call dbg_categorias.Rows.Clear()

        Call WConexao.Open()

        sql = "Select produto_adicional.id_categoria, produto_adicional.descricao_adicional, produto_adicional.valor_adicional from produto_adicional where produto_adicional.id_adicional = @id_adicional and id_restaurante = @id_restaurante"

        Dim WComando = New MySqlCommand(sql, WConexao)
        WComando.Parameters.AddWithValue("@id_adicional", vPesquisa)
        WComando.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)

        Dim WDaReader As MySqlDataReader = WComando.ExecuteReader

        While WDaReader.Read()
            Dim vIdCategoria As String = WDaReader.GetString(0)
            Dim vDescricao As String = WDaReader.GetString(1)
            ' The stored value becomes a Decimal and is turned back into a string for the grid
            ' cell, so it is shown in the current culture's number format.
            Dim vValor As Decimal = WDaReader.GetString(2)
            Dim vArray As String() = {vIdCategoria, vDescricao, vValor}
            Call dbg_categorias.Rows.Add(vArray)
        End While

        Call WDaReader.Close()
        Call WConexao.Close()

    End Sub
    Private Sub Atualizar_Form_Produto()

    End Sub
    ''' <summary>
    ''' Deletes the additional after confirmation; one statement removes its rows for every
    ''' category, since the category is not in the condition.
    ''' </summary>
    Private Sub Rotina_Excluir_Adicional()

        If txt_id_codigo.Text <> "" Then

            vPergunta = MsgBox("Deseja realmente excluir este registro?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Exclusão")

            If vPergunta = vbYes Then

                Call WConexao.Open()
                Try
                    WComando = New MySqlCommand("delete from produto_adicional where id_adicional = @id_adicional and id_restaurante = @id_restaurante", WConexao)
                    WComando.Parameters.AddWithValue("@id_adicional", txt_id_codigo.Text)
                    WComando.Parameters.AddWithValue("@id_restaurante", vCodigoEmpresa)
                    Call WComando.ExecuteNonQuery()
                Finally
                    Call WConexao.Close()
                End Try
                ' Clearing the form afterwards empties the id, so a following save creates a new
                ' additional instead of reusing the deleted id.
                Call Limpar_Formulario_Adicional()

            End If

        Else

            MsgBox("Informe qual produto adicional será excluído.", MsgBoxStyle.Information, "Informação.")

        End If

    End Sub
    Private Sub bt_salvar_Click(sender As Object, e As EventArgs) Handles bt_salvar.Click

        Call Salvar_Adicional()

    End Sub
    ''' <summary>
    ''' Saves the additional only when a description and the paused-sale flag are filled; otherwise
    ''' a message is shown and focus moves to the missing field.
    ''' </summary>
    Private Sub Salvar_Adicional()

        If txt_descricao.Text <> "" Then

            If cmb_venda_pausada_welriza.Text <> "" Then

                Call WConexao.Open()
                Try
                    'Endereço da imagem
                    Dim vCaminho_Imagem As String = Mid(txt_caminho_imagem.Text, 24, 100)

                    TB = New Recordset

                    ' A client-side cursor is needed so that RecordCount returns the real row
                    ' count used in the test below.
                    TB.CursorLocation = CursorLocationEnum.adUseClient

                    ' Checks through the ADODB connection ConexaoK whether the id in txt_id_codigo
                    ' already exists; an empty id matches nothing and leads to the new-record
                    ' branch.
                    Call TB.Open("Select * from produto_adicional where id_restaurante = " & "'" & vCod_Empresa & "'" & " and id_adicional = " & "'" & MySqlHelper.EscapeString(txt_id_codigo.Text) & "'", ConexaoK, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)

                    If TB.RecordCount = 0 Then
                        '###############################################################################################3
                        'é um novo registro

                        TBPesq = New Recordset

                        TBPesq.CursorLocation = CursorLocationEnum.adUseClient

                        ' Reads every row of the restaurant ordered by id, so the last row carries
                        ' the highest id.
                        Call TBPesq.Open("Select * from produto_adicional where id_restaurante = " & "'" & vCod_Empresa & "'" & " order by id_adicional", ConexaoK, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)

                        If TBPesq.RecordCount > 0 Then
                            Call TBPesq.MoveLast()
                            ' New id is the last id plus one, padded with zeros: a last id of
                            ' "000041" gives 41 + 1 = 42, shown as "000042". The padding keeps the
                            ' text order equal to the numeric order used by the "order by" above.
                            txt_id_codigo.Text = TBPesq.Fields("id_adicional").Value + 1
                            txt_id_codigo.Text = txt_id_codigo.Text.PadLeft(6, "0")
                        Else
                            ' First additional of this restaurant.
                            txt_id_codigo.Text = "000001"
                        End If

                        ' Rows with an empty price cell are skipped, so a stored row for such a
                        ' category is neither updated nor removed.
                        For i = 0 To dbg_categorias.RowCount - 1

                            If dbg_categorias.Rows.Item(i).Cells(2).Value <> "" Then

                                sql = "Select * from produto_adicional where id_restaurante = @id_restaurante and id_adicional = @id_adicional and id_categoria = @id_categoria"

                                Dim da As New MySqlDataAdapter(sql, WConexao)
                                da.SelectCommand.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
                                da.SelectCommand.Parameters.AddWithValue("@id_adicional", txt_id_codigo.Text)
                                da.SelectCommand.Parameters.AddWithValue("@id_categoria", dbg_categorias.Rows.Item(i).Cells(0).Value)
                                Dim dt1 As New DataTable
                                da.Fill(dt1)

                                ' Each category decides on its own between insert and update, by
                                ' looking for the row with this restaurant, id and category.
                                If dt1.Rows.Count = 0 Then

                                    sql = "insert into produto_adicional(id_restaurante, id_categoria,id_produto,id_adicional,descricao_adicional,valor_adicional,venda_pausada,adicional_habilitado) values (@id_restaurante, @id_categoria, @id_produto, @id_adicional, @descricao_adicional, @valor_adicional, @venda_pausada, @adicional_habilitado)"

                                    WComando = New MySqlCommand(sql, WConexao)
                                    WComando.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
                                    WComando.Parameters.AddWithValue("@id_categoria", dbg_categorias.Rows.Item(i).Cells(0).Value)
                                    ' id_produto is stored empty and adicional_habilitado as "1"
                                    ' for every new row.
                                    WComando.Parameters.AddWithValue("@id_produto", "")
                                    WComando.Parameters.AddWithValue("@id_adicional", txt_id_codigo.Text)
                                    WComando.Parameters.AddWithValue("@descricao_adicional", txt_descricao.Text)
                                    ' The comma typed as the decimal sign is turned into a dot for
                                    ' the database: "2,50" is sent as "2.50".
                                    WComando.Parameters.AddWithValue("@valor_adicional", Replace(dbg_categorias.Rows.Item(i).Cells(2).Value, ",", "."))
                                    WComando.Parameters.AddWithValue("@venda_pausada", cmb_venda_pausada_welriza.Text)
                                    WComando.Parameters.AddWithValue("@adicional_habilitado", "1")
                                    Call WComando.ExecuteNonQuery()

                                Else

                                    ' An update changes only description and value; venda_pausada
                                    ' keeps the value it had when the row was inserted.
                                    sql = "update produto_adicional set descricao_adicional = @descricao_adicional, valor_adicional = @valor_adicional where  id_restaurante = @id_restaurante and id_adicional = @id_adicional and id_categoria = @id_categoria"

                                    WComando = New MySqlCommand(sql, WConexao)
                                    WComando.Parameters.AddWithValue("@descricao_adicional", txt_descricao.Text)
                                    WComando.Parameters.AddWithValue("@valor_adicional", Replace(dbg_categorias.Rows.Item(i).Cells(2).Value, ",", "."))
                                    WComando.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
                                    WComando.Parameters.AddWithValue("@id_adicional", txt_id_codigo.Text)
                                    WComando.Parameters.AddWithValue("@id_categoria", dbg_categorias.Rows.Item(i).Cells(0).Value)
                                    Call WComando.ExecuteNonQuery()

                                End If

                            End If

                        Next
                        '###################################################################################################################################################################

                    Else
                        '###################################################################################################################################################################

                        For i = 0 To dbg_categorias.RowCount - 1

                            ' Existing additional: same per-category insert-or-update as above,
                            ' using the id already in txt_id_codigo, so new categories get a row
                            ' and priced ones are refreshed.
                            If dbg_categorias.Rows.Item(i).Cells(2).Value <> "" Then

                                Dim da As New MySqlDataAdapter("Select * from produto_adicional where id_restaurante = @id_restaurante and id_adicional = @id_adicional and id_categoria = @id_categoria", WConexao)
                                da.SelectCommand.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
                                da.SelectCommand.Parameters.AddWithValue("@id_adicional", txt_id_codigo.Text)
                                da.SelectCommand.Parameters.AddWithValue("@id_categoria", dbg_categorias.Rows.Item(i).Cells(0).Value)
                                Dim dt1 As New DataTable
                                da.Fill(dt1)

                                If dt1.Rows.Count = 0 Then

                                    sql = "insert into produto_adicional(id_restaurante, id_categoria,id_produto,id_adicional,descricao_adicional,valor_adicional,venda_pausada,adicional_habilitado) values (@id_restaurante, @id_categoria, @id_produto, @id_adicional, @descricao_adicional, @valor_adicional, @venda_pausada, @adicional_habilitado)"

                                    WComando = New MySqlCommand(sql, WConexao)
                                    WComando.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
                                    WComando.Parameters.AddWithValue("@id_categoria", dbg_categorias.Rows.Item(i).Cells(0).Value)
                                    WComando.Parameters.AddWithValue("@id_produto", "")
                                    WComando.Parameters.AddWithValue("@id_adicional", txt_id_codigo.Text)
                                    WComando.Parameters.AddWithValue("@descricao_adicional", txt_descricao.Text)
                                    WComando.Parameters.AddWithValue("@valor_adicional", Replace(dbg_categorias.Rows.Item(i).Cells(2).Value, ",", "."))
                                    WComando.Parameters.AddWithValue("@venda_pausada", cmb_venda_pausada_welriza.Text)
                                    WComando.Parameters.AddWithValue("@adicional_habilitado", "1")
                                    Call WComando.ExecuteNonQuery()

                                Else

                                    sql = "update produto_adicional set descricao_adicional = @descricao_adicional, valor_adicional = @valor_adicional where  id_restaurante = @id_restaurante and id_adicional = @id_adicional and id_categoria = @id_categoria"

                                    WComando = New MySqlCommand(sql, WConexao)
                                    WComando.Parameters.AddWithValue("@descricao_adicional", txt_descricao.Text)
                                    WComando.Parameters.AddWithValue("@valor_adicional", Replace(dbg_categorias.Rows.Item(i).Cells(2).Value, ",", "."))
                                    WComando.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
                                    WComando.Parameters.AddWithValue("@id_adicional", txt_id_codigo.Text)
                                    WComando.Parameters.AddWithValue("@id_categoria", dbg_categorias.Rows.Item(i).Cells(0).Value)
                                    Call WComando.ExecuteNonQuery()

                                End If

                            End If
                        Next

                    End If
                    '######################################################################################################################################################################
                Finally
                    ' Closes WConexao even when a statement fails, so the next operation can open
                    ' it.
                    Call WConexao.Close()
                End Try

                ' Clearing also resets the id, so the next save with an empty id creates another
                ' additional.
                Call Limpar_Formulario_Adicional()

            Else

                MsgBox("Informe se a venda esta pausada ou não.", MsgBoxStyle.Information, "Aviso.")
                cmb_venda_pausada_welriza.Focus()

            End If
        Else

            MsgBox("Informe a descrição do produto.", MsgBoxStyle.Information, "Aviso.")
            txt_descricao.Focus()

        End If

    End Sub
    Private Sub bt_pesquisar_Click(sender As Object, e As EventArgs) Handles bt_pesquisar.Click

        ' The search form opens as a child of the main MDI window frm_menu.
        frm_pesq_prod_adicional.MdiParent = frm_menu
        frm_pesq_prod_adicional.Show()

    End Sub
    Private Sub txt_valor_produto_welriza_TextChanged(sender As Object, e As EventArgs) Handles txt_valor_produto_welriza.TextChanged

    End Sub
    ''' <summary>
    ''' Normalises the price to two decimals: with a comma culture "3,5" becomes 3.5 and is shown as
    ''' "3,50"; an empty box becomes "0,00". CDbl follows the current culture.
    ''' </summary>
    Private Sub txt_valor_produto_welriza_LostFocus(sender As Object, e As EventArgs) Handles txt_valor_produto_welriza.LostFocus
        Dim wValor_Welriza As Double
        If txt_valor_produto_welriza.Text <> "" Then

            wValor_Welriza = CDbl(txt_valor_produto_welriza.Text)
            txt_valor_produto_welriza.Text = wValor_Welriza.ToString("#0.00")
        Else
            txt_valor_produto_welriza.Text = "0,00"
        End If

    End Sub
    ''' <summary>
    ''' Same two-decimal formatting for the promotional price.
    ''' </summary>
    Private Sub txt_valor_produto_de_promocao_LostFocus(sender As Object, e As EventArgs) Handles txt_valor_produto_de_promocao.LostFocus
        Dim wValor_De_Promocao As Double
        If txt_valor_produto_de_promocao.Text <> "" Then

            wValor_De_Promocao = CDbl(txt_valor_produto_de_promocao.Text)
            txt_valor_produto_de_promocao.Text = wValor_De_Promocao.ToString("#0.00")
        Else
            txt_valor_produto_de_promocao.Text = "0,00"
        End If

    End Sub

    ''' <summary>
    ''' Filters keystrokes through SoNumeros; when it returns 0, the key is marked handled and never
    ''' reaches the text box.
    ''' </summary>
    Private Sub txt_valor_produto_de_promocao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_valor_produto_de_promocao.KeyPress

        Dim wValidarTecla As Short
        wValidarTecla = Asc(e.KeyChar)
        wValidarTecla = SoNumeros(wValidarTecla)
        If wValidarTecla = 0 Then
            e.Handled = True
            Exit Sub
        End If

    End Sub

    Private Sub txt_valor_produto_welriza_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_valor_produto_welriza.KeyPress
        Dim wValidarTecla As Short
        wValidarTecla = Asc(e.KeyChar)
        wValidarTecla = SoNumeros(wValidarTecla)
        If wValidarTecla = 0 Then
            e.Handled = True
            Exit Sub
        End If

    End Sub
    Private Sub bt_limpar_Click(sender As Object, e As EventArgs) Handles bt_limpar.Click

        Call Limpar_Formulario_Adicional()

    End Sub

    ''' <summary>
    ''' The description is kept in upper case before it is saved.
    ''' </summary>
    Private Sub txt_descricao_LostFocus(sender As Object, e As EventArgs) Handles txt_descricao.LostFocus

        txt_descricao.Text = txt_descricao.Text.ToUpper

    End Sub

    Private Sub bt_excluir_Click(sender As Object, e As EventArgs) Handles bt_excluir.Click

        Call Rotina_Excluir_Adicional()

    End Sub

    ''' <summary>
    ''' Keyboard shortcuts that repeat the buttons: F2 saves, F3 deletes, F4 opens the search, F5
    ''' clears and Esc closes the form.
    ''' </summary>
    Private Sub frm_cad_adicional_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = System.Windows.Forms.Keys.F2 Then
            'Botão Salvar
            Call Salvar_Adicional()
        ElseIf e.KeyCode = System.Windows.Forms.Keys.F3 Then
            'Botão Excluir
            Call Rotina_Excluir_Adicional()
        ElseIf e.KeyCode = System.Windows.Forms.Keys.F4 Then
            'Botão Pesquisar 
            frm_pesq_prod_adicional.MdiParent = frm_menu
            frm_pesq_prod_adicional.Show()
        ElseIf e.KeyCode = System.Windows.Forms.Keys.F5 Then
            'Botão Limpar
            Call Limpar_Formulario_Adicional()
        ElseIf e.KeyCode = System.Windows.Forms.Keys.Escape Then

            Me.Close()

        End If
    End Sub

    Private Sub frm_cad_adicional_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Brings the form back to normal size whenever it becomes active, including after it was
        ' minimised.
        Me.WindowState = FormWindowState.Normal

    End Sub

End Class
