''' <summary>
''' Saves one add-on priced for two option categories. It then finds it in frm_pesq_prod_adicional,
''' opened as a child of the manager, loads it back with a single click and deletes it. Finally it
''' checks that the add-on seeded beforehand survives.
''' </summary>
Public Class J20_AddOnTests
    Public Sub An_add_on_saved_for_two_categories_is_found_loaded_back_and_deleted()
        Reset()
        Online("insert into categoria_opcao (id_restaurante, id_categoria, descricao_categoria) values ('000001', '000001', 'MOLHOS'), ('000001', '000002', 'CARNES'), ('000001', '000003', 'BEBIDAS')")
        Online("insert into produto_adicional (id_restaurante, id_adicional, id_categoria, descricao_adicional, valor_adicional) values ('000001', '000001', '000003', 'GELO', 1)")
        Dim menu = OpenManager()
        menu.mnu_adicionais.PerformClick()
        Dim cadastro = Evrevo.My.MyProject.Forms.frm_cad_adicional
        cadastro.txt_descricao.Text = "BACON"
        ' Row 2 (BEBIDAS) gets no price, so the add-on is tied to MOLHOS and CARNES only.
        cadastro.dbg_categorias.Rows(0).Cells(2).Value = "2,50"
        cadastro.dbg_categorias.Rows(1).Cells(2).Value = "4"
        Click(cadastro.bt_salvar)
        Assert.Equal("", cadastro.txt_descricao.Text)

        Click(cadastro.bt_pesquisar)
        Dim pesquisa = Evrevo.My.MyProject.Forms.frm_pesq_prod_adicional
        Assert.Same(menu, pesquisa.MdiParent)
        Dim row = pesquisa.dbg_pesquisa_adicional.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(1).Value = "BACON")
        ' GELO already holds 000001, so BACON receives the next code, 000002.
        Assert.Equal("000002", row.Cells(0).Value)
        ClickCell(pesquisa.dbg_pesquisa_adicional, row.Index, 1)
        Assert.Equal("000002", cadastro.txt_id_codigo.Text)
        Assert.Equal("BACON", cadastro.txt_descricao.Text)
        ' Once reloaded, the grid lists just the two priced categories, with 4 shown as 4,00.
        Assert.Equal({"000001|2,50", "000002|4,00"}, cadastro.dbg_categorias.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(2).Value))

        Answer(DialogResult.Yes)
        Click(cadastro.bt_excluir)
        Assert.Equal(0, Online("select 1 from produto_adicional where id_adicional = '000002'").Rows.Count)
        ' Both BACON rows, one per category, are gone and GELO remains.
        Assert.Equal(1, Online("select 1 from produto_adicional").Rows.Count)
    End Sub
End Class
