''' <summary>
''' Runs a family through the register. The first save on an empty table gets code 000001, and the
''' search grid lists it. A click there loads it back, a second save updates the same row, and a
''' delete removes it.
''' </summary>
Public Class J21_FamilyTests
    Public Sub A_new_family_gets_code_000001_is_listed_loaded_by_a_click_updated_and_deleted()
        Reset()
        Dim menu = OpenManager()
        menu.mnu_familias.PerformClick()
        Dim cadastro = Evrevo.My.MyProject.Forms.frm_cad_familia
        cadastro.cmb_aparecer_APP.Text = "Sim"
        cadastro.txt_descricao.Text = "LANCHES"
        Click(cadastro.bt_salvar)
        Assert.Equal("", cadastro.txt_descricao.Text)

        Click(cadastro.bt_pesquisar)
        Dim pesquisa = Evrevo.My.MyProject.Forms.frm_pesq_familia
        Assert.Equal({"000001|LANCHES"}, pesquisa.dbg_pesquisa_familia.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value))
        ClickCell(pesquisa.dbg_pesquisa_familia, 0, 1)
        ' Fields are checked only after focus moves and messages are pumped, which is when the
        ' clicked family shows up in the form.
        cadastro.txt_descricao.Focus()
        Pump()
        Assert.Equal("000001", cadastro.txt_id_familia.Text)
        Assert.Equal("LANCHES", cadastro.txt_descricao.Text)
        Assert.Equal("Sim", cadastro.cmb_aparecer_APP.Text)

        cadastro.txt_descricao.Text = "PIZZAS"
        cadastro.cmb_aparecer_APP.Text = "Nao"
        Click(cadastro.bt_salvar)
        Assert.Equal({"000001|PIZZAS|Nao"}, Online("select concat(id_familia, '|', descricao_familia, '|', aparecer_app) from familia").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        ' Typing 1 and leaving the field reloads 000001 by its bare number.
        cadastro.txt_id_familia.Text = "1"
        cadastro.txt_descricao.Focus()
        Pump()
        Assert.Equal("PIZZAS", cadastro.txt_descricao.Text)
        Answer(DialogResult.Yes)
        Click(cadastro.bt_excluir)
        Assert.Equal(0, Online("select 1 from familia").Rows.Count)
    End Sub
End Class
