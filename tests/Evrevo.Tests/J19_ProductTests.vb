''' <summary>
''' Drives the product register inside the manager through save, search, reload, update and delete.
''' It also covers bulk price edits in the search grid, a failed save followed by a good one, and a
''' promotion request with its listing. Products and Links read stored rows back as pipe-joined
''' strings, so whole records compare at once. Several steps move focus off a field and pump
''' messages before acting, because the form picks up typed codes and names at that point.
''' </summary>
Public Class J19_ProductTests
    ''' <summary>
    ''' The photo is copied here from logo.jpg before each upload test, so its bytes can be compared
    ''' with the uploaded copy.
    ''' </summary>
    Private Const Foto As String = "c:\Evrevo\fotos_evrevo\pizza.jpg"

    Public Sub A_product_saved_with_family_categories_and_photo_path_is_found_loaded_updated_and_deleted()
        Reset()
        Online("insert into familia (id_restaurante, id_familia, descricao_familia) values ('000001', '000001', 'LANCHES'), ('000001', '000002', 'PIZZAS')")
        Online("insert into categoria_opcao (id_restaurante, id_categoria, descricao_categoria) values ('000001', '000001', 'MOLHOS'), ('000001', '000002', 'BORDAS')")
        File.Copy("c:\evrevo\logo.jpg", Foto, True)
        ' This is where the uploaded photo lands, under the restaurant's code 000001. Deleting it
        ' first makes the byte comparison prove that this save wrote it.
        Dim uploaded = Path.Combine(Run, "ftp", "produtos", "000001", "pizza.jpg")
        File.Delete(uploaded)

        Dim menu = OpenManager()
        menu.mnu_produtos.PerformClick()
        Dim cadastro = Evrevo.My.MyProject.Forms.frm_cad_produto
        cadastro.txt_descricao.Text = "PIZZA"
        cadastro.txt_valor_produto_welriza.Text = "30,00"
        cadastro.txt_valor_produto_link.Text = "32,50"
        cadastro.txt_caminho_imagem.Text = Foto
        ' Focus goes in, the text is set, then focus goes out and messages are pumped. The family
        ' chosen by name is resolved to its code 000002 when the combo is left.
        cadastro.cmb_familia.Focus()
        cadastro.cmb_familia.Text = "PIZZAS"
        cadastro.txt_descricao.Focus()
        Pump()
        Click(cadastro.chk_possui_adicionais)
        ' Only row 1 (BORDAS, 000002) gets a free-items count, and only that row is stored as a
        ' link, giving 000002|2.
        cadastro.dbg_categorias.Rows(1).Cells(2).Value = "2"
        Click(cadastro.bt_salvar)
        ' The comma prices are stored as 30.00 and 32.50, and only the file name of the photo path
        ' is kept.
        Assert.Equal({"000001|PIZZA|30.00|32.50|pizza.jpg|000002"}, Products())
        Assert.Equal({"000002|2"}, Links())
        Assert.Equal(File.ReadAllBytes(Foto), File.ReadAllBytes(uploaded))

        Click(cadastro.bt_pesquisar)
        Dim pesquisa = Evrevo.My.MyProject.Forms.frm_pesq_prod_welriza
        Click(pesquisa.bt_pesquisar_produto)
        Assert.Equal("PIZZA", pesquisa.dbg_pesq_produto.Rows(0).Cells(1).Value)
        ' A double click on the row loads the product into the register and hides the search.
        ClickCell(pesquisa.dbg_pesq_produto, 0, 1, twice:=True)
        Assert.False(pesquisa.Visible)
        Assert.Equal("000001", cadastro.txt_id_codigo.Text)
        Assert.Equal("PIZZAS", cadastro.cmb_familia.Text)
        Assert.Equal("30,00", cadastro.txt_valor_produto_welriza.Text)
        Assert.Equal("32,50", cadastro.txt_valor_produto_link.Text)
        ' Once reloaded, the grid lists both categories, with the count only on the linked one.
        Assert.Equal({"000001|", "000002|2"}, cadastro.dbg_categorias.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(2).Value))

        cadastro.txt_valor_produto_welriza.Text = "35,00"
        Click(cadastro.bt_salvar)
        Assert.Equal({"000001|PIZZA|35.00|32.50|pizza.jpg|000002"}, Products())
        ' Saving a loaded product updates its row, so there is still one product and one link, not
        ' a second copy.
        Assert.Equal({"000002|2"}, Links())

        cadastro.txt_id_codigo.Focus()
        ' A bare 1 typed in the code field stands for 000001, and leaving the field loads that
        ' product for the delete.
        cadastro.txt_id_codigo.Text = "1"
        cadastro.txt_descricao.Focus()
        Pump()
        Answer(DialogResult.Yes)
        Click(cadastro.bt_excluir)
        Assert.Empty(Products())
        Assert.Equal("", cadastro.txt_descricao.Text)
    End Sub

    Public Sub Bulk_price_save_writes_the_grid_prices()
        Reset()
        Online("insert into produto (id_produto, id_restaurante, nome_produto, valor_produto, valor_produto_link) values ('000001', '000001', 'PIZZA', 12.50, 14), ('000002', '000001', 'SUCO', 8, 9)")
        Dim menu = OpenManager()
        menu.mnu_produtos.PerformClick()
        Click(Evrevo.My.MyProject.Forms.frm_cad_produto.bt_pesquisar)
        Dim pesquisa = Evrevo.My.MyProject.Forms.frm_pesq_prod_welriza
        Click(pesquisa.bt_pesquisar_produto)
        ' Row 1 is SUCO, and only its first price column is edited. So 8,75 becomes 8.75, while
        ' 9.00 and the PIZZA prices stay as they were.
        pesquisa.dbg_pesq_produto.Rows(1).Cells(2).Value = "8,75"
        Dim saved = Answer(DialogResult.OK)
        Click(pesquisa.bt_salvar)
        Assert.Equal("Gravação efetuada com sucesso.", saved())
        Assert.Equal({"12.50|14.00", "8.75|9.00"}, Online("select concat(valor_produto, '|', valor_produto_link) from produto order by id_produto").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        ' A price that is no number is not reported as saved.
        pesquisa.dbg_pesq_produto.Rows(1).Cells(2).Value = "oito"
        saved = Answer(DialogResult.OK)
        Click(pesquisa.bt_salvar)
        Assert.Equal("Houve um erro ao gravar os preços. Tente novamente em instantes.", saved())
        ' After the failed save the shared connection is left closed, so later commands can open
        ' it again.
        Assert.Equal(ConnectionState.Closed, WConexao.State)
    End Sub

    Public Sub A_save_that_fails_keeps_the_form_says_so_and_the_next_save_works()
        Reset()
        Online("insert into familia (id_restaurante, id_familia, descricao_familia) values ('000001', '000001', 'PIZZAS')")
        File.Copy("c:\evrevo\logo.jpg", Foto, True)
        Dim menu = OpenManager()
        menu.mnu_produtos.PerformClick()
        Dim cadastro = Evrevo.My.MyProject.Forms.frm_cad_produto
        cadastro.txt_descricao.Text = "PIZZA"
        cadastro.txt_caminho_imagem.Text = Foto
        cadastro.cmb_familia.Focus()
        cadastro.cmb_familia.Text = "PIZZAS"
        cadastro.txt_descricao.Focus()
        Pump()
        cadastro.txt_quantidade_opcionais_gratis.Text = "dois"
        Dim box = Answer(DialogResult.OK)
        Click(cadastro.bt_salvar)
        Assert.Equal("Houve um erro ao salvar o produto. Tente novamente em instantes.", box())
        ' Nothing is written and the typed values stay, so the user can correct them and save
        ' again.
        Assert.Empty(Products())
        Assert.Equal("PIZZA", cadastro.txt_descricao.Text)

        cadastro.txt_quantidade_opcionais_gratis.Text = "2"
        Click(cadastro.bt_salvar)
        ' The price fields were left empty and are stored as 0.00, and the form is cleared after
        ' this success.
        Assert.Equal({"000001|PIZZA|0.00|0.00|pizza.jpg|000001"}, Products())
        Assert.Equal("", cadastro.txt_descricao.Text)
    End Sub

    Public Sub A_promotion_request_shows_the_message_and_is_listed()
        Reset()
        Online("insert into produto (id_produto, id_restaurante, nome_produto, valor_produto, valor_promocao, id_familia) values ('000001', '000001', 'PIZZA', 30, 0, '000001')")
        Dim menu = OpenManager()
        menu.mnu_produtos.PerformClick()
        Dim cadastro = Evrevo.My.MyProject.Forms.frm_cad_produto
        cadastro.txt_id_codigo.Focus()
        ' Typing 1 and leaving the field loads product 000001 before the promotion is requested.
        cadastro.txt_id_codigo.Text = "1"
        cadastro.txt_descricao.Focus()
        Pump()
        cadastro.txt_valor_produto_de_promocao.Text = "25,00"
        Click(cadastro.bt_solicitar)
        Assert.StartsWith("Obrigado por gerar uma promoção.", Evrevo.My.MyProject.Forms.frm_mensagem.lbl_mensagem.Text)
        ' The original price 30.00 comes from the stored product, and the city comes from seeded
        ' data rather than from the form.
        Assert.Equal({"000001|PIZZA|30.00|25.00|Cidade Exemplo"}, Online("select concat(id_produto, '|', nome_produto, '|', valor_original, '|', valor_promocao, '|', cidade) from promocao").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        Click(cadastro.Button1)
        Dim promocoes = Evrevo.My.MyProject.Forms.frm_pesq_minhas_promocoes
        ' Cells 1, 2, 4 and 7 hold the code, the name, the promotion price formatted as currency,
        ' and a 0 flag on the new request.
        Assert.Equal({"000001|PIZZA|R$ 25,00|0"}, promocoes.dbg_pesquisa.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(1).Value & "|" & r.Cells(2).Value & "|" & r.Cells(4).Value & "|" & r.Cells(7).Value))

        ' A request without a validity date can't be listed, and leaves the connection free.
        Online("update promocao set data_validade = null")
        promocoes.Close()
        Click(cadastro.Button1)
        Assert.Equal(ConnectionState.Closed, WConexao.State)
    End Sub

    ''' <summary>
    ''' Each product is read as code|name|price|link price|photo|family, and ToList reads the rows
    ''' at once. MySQL concat returns NULL if any part is NULL.
    ''' </summary>
    Private Function Products() As IEnumerable(Of Object)
        Return Online("select concat(id_produto, '|', nome_produto, '|', valor_produto, '|', valor_produto_link, '|', foto_produto, '|', id_familia) from produto").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToList()
    End Function

    Private Function Links() As IEnumerable(Of Object)
        Return Online("select concat(id_categoria, '|', gratuitos) from categoria_opcao_produto where id_produto = '000001'").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToList()
    End Function
End Class
