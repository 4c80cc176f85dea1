''' <summary>
''' A card type is saved, listed by its description alone, reloaded with a double click that also
''' hides the search, and deleted.
''' </summary>
Public Class J23_CardTypeTests
    Public Sub A_card_type_is_saved_found_and_deleted()
        Reset()
        Dim menu = OpenManager()
        menu.mnu_tipos_cartao.PerformClick()
        Dim cadastro = Evrevo.My.MyProject.Forms.frm_cad_tipo_cartao
        cadastro.txt_descricao.Text = "VISA"
        Click(cadastro.bt_salvar)
        ' A successful save clears the description field.
        Assert.Equal("", cadastro.txt_descricao.Text)

        Click(cadastro.bt_pesquisar)
        Dim pesquisa = Evrevo.My.MyProject.Forms.frm_pesq_tp_cartao
        Assert.Equal({"VISA"}, pesquisa.dbg_pesquisa_tp_cartao.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value))
        ClickCell(pesquisa.dbg_pesquisa_tp_cartao, 0, 0, twice:=True)
        Assert.False(pesquisa.Visible)
        Assert.Equal("VISA", cadastro.txt_descricao.Text)

        Answer(DialogResult.Yes)
        Click(cadastro.bt_excluir)
        ' The delete empties tp_cartao, since VISA was its only row.
        Assert.Equal(0, Online("select 1 from tp_cartao").Rows.Count)
    End Sub
End Class
