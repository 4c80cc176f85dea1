''' <summary>
''' Checks option-category codes. A new category is numbered after the highest stored code, and a
''' loaded one can be deleted. A code typed by hand is kept, padded to six digits.
''' </summary>
Public Class J22_OptionCategoryTests
    Public Sub A_new_option_category_is_saved_listed_loaded_by_a_click_and_deleted()
        Reset()
        ' With 000041 stored, CARNES must become 000042, the highest code plus one, and not 000002
        ' as a row count would give.
        Online("insert into categoria_opcao (id_restaurante, id_categoria, descricao_categoria) values ('000001', '000041', 'MOLHOS')")
        Dim menu = OpenManager()
        menu.mnu_categorias_opcao.PerformClick()
        Dim cadastro = Evrevo.My.MyProject.Forms.frm_cad_categoria_opcao
        cadastro.txt_descricao.Text = "CARNES"
        Click(cadastro.bt_salvar)
        Assert.Equal("", cadastro.txt_descricao.Text)

        Click(cadastro.bt_pesquisar)
        Dim pesquisa = Evrevo.My.MyProject.Forms.frm_pesq_categoria_opcao
        Dim rows = pesquisa.dbg_pesquisa_categoria.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
        ' The codes are sorted here so the check does not depend on the grid's row order.
        Assert.Equal({"000041|MOLHOS", "000042|CARNES"}, rows.Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value).OrderBy(Function(s) s))
        ClickCell(pesquisa.dbg_pesquisa_categoria, rows.Single(Function(r) r.Cells(1).Value = "CARNES").Index, 1)
        cadastro.txt_descricao.Focus()
        Pump()
        Assert.Equal("000042", cadastro.txt_id_categoria.Text)
        Assert.Equal("CARNES", cadastro.txt_descricao.Text)

        Answer(DialogResult.Yes)
        Click(cadastro.bt_excluir)
        ' Only CARNES is deleted, and MOLHOS stays.
        Assert.Equal({"000041"}, Online("select id_categoria from categoria_opcao").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        ' A code typed by hand that is not stored yet is saved under that code.
        cadastro.txt_id_categoria.Focus()
        ' A 7 typed here ends up stored as 000007, which sorts ahead of 000041.
        cadastro.txt_id_categoria.Text = "7"
        cadastro.txt_descricao.Focus()
        cadastro.txt_descricao.Text = "BORDAS"
        Pump()
        Click(cadastro.bt_salvar)
        Assert.Equal({"000007|BORDAS", "000041|MOLHOS"}, Online("select concat(id_categoria, '|', descricao_categoria) from categoria_opcao order by id_categoria").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub
End Class
