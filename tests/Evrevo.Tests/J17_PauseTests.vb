''' <summary>
''' Exercises the pause screens reached from Button4 through frm_quem_pausar, where Button1 leads to
''' products and Button2 to add-ons. In each screen, the selected row sets bt_acao's caption from
''' its current flag, and a click flips that one row. The pause screen's Button2 and Button1, each
''' after a Yes, set every row to 'S' and to 'N' respectively. A paused product is also checked in
''' the manager's product search.
''' </summary>
Public Class J17_PauseTests
    Public Sub Pausing_blocks_and_releases_one_product_and_all_of_them()
        Reset()
        Online("insert into produto (id_produto, id_restaurante, nome_produto, valor_produto, venda_pausada_produto) values ('000001', '000001', 'PIZZA', 30, 'N'), ('000002', '000001', 'SUCO', 8, 'N')")
        Dim main = StartMain()
        Click(main.Button4)
        Click(Evrevo.My.MyProject.Forms.frm_quem_pausar.Button1)
        Dim pausar = Evrevo.My.MyProject.Forms.pausar_produto
        Click(pausar.bt_pesquisar)
        Assert.Equal({"PIZZA", "SUCO"}, pausar.dbg_pesquisa.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(1).Value))

        ' Row 0 is PIZZA, still 'N', so the action offered is to block it.
        ClickCell(pausar.dbg_pesquisa, 0, 1)
        Assert.Equal("Bloquear", pausar.bt_acao.Text)
        Click(pausar.bt_acao)
        Assert.Equal("S", Online("select venda_pausada_produto from produto where id_produto = '000001'").Rows(0)(0))
        Dim pizza = pausar.dbg_pesquisa.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(1).Value = "PIZZA")
        ' The grid paints the blocked row red right after the click.
        Assert.Equal(Color.Red, pizza.DefaultCellStyle.ForeColor)

        Dim menu = OpenManager()
        menu.mnu_produtos.PerformClick()
        Click(Evrevo.My.MyProject.Forms.frm_cad_produto.bt_pesquisar)
        Dim pesquisa = Evrevo.My.MyProject.Forms.frm_pesq_prod_welriza
        Click(pesquisa.bt_pesquisar_produto)
        ' Column 4 of the manager's product search carries the same pause flag.
        Assert.Equal("S", pesquisa.dbg_pesq_produto.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(1).Value = "PIZZA").Cells(4).Value)

        Answer(DialogResult.Yes)
        Click(pausar.Button2)
        ' Counting rows that differ from 'S' proves every product was paused, whatever their
        ' number.
        Assert.Equal(0, Online("select 1 from produto where venda_pausada_produto <> 'S'").Rows.Count)
        Answer(DialogResult.Yes)
        Click(pausar.Button1)
        Assert.Equal(0, Online("select 1 from produto where venda_pausada_produto <> 'N'").Rows.Count)
    End Sub

    Public Sub Pausing_blocks_and_releases_one_add_on_and_all_of_them()
        Reset()
        Online("insert into produto_adicional (id_restaurante, id_adicional, id_categoria, descricao_adicional, valor_adicional, venda_pausada) values ('000001', '000001', '000001', 'BACON', 3, 'S'), ('000001', '000002', '000001', 'QUEIJO', 2, 'N')")
        Dim main = StartMain()
        Click(main.Button4)
        Click(Evrevo.My.MyProject.Forms.frm_quem_pausar.Button2)
        Dim pausar = Evrevo.My.MyProject.Forms.frm_pausar_adicionais
        Click(pausar.bt_pesquisar)
        ' Rows come back with QUEIJO first, so row 1 below is BACON, which was seeded as paused.
        Assert.Equal({"QUEIJO", "BACON"}, pausar.dbg_pesquisa.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(1).Value))

        ClickCell(pausar.dbg_pesquisa, 1, 1)
        ' An already paused row offers Liberar instead, and the click sets it back to 'N'.
        Assert.Equal("Liberar", pausar.bt_acao.Text)
        Click(pausar.bt_acao)
        Assert.Equal("N", Online("select venda_pausada from produto_adicional where id_adicional = '000001'").Rows(0)(0))

        Answer(DialogResult.Yes)
        Click(pausar.Button2)
        Assert.Equal(0, Online("select 1 from produto_adicional where venda_pausada <> 'S'").Rows.Count)
        Answer(DialogResult.Yes)
        Click(pausar.Button1)
        Assert.Equal(0, Online("select 1 from produto_adicional where venda_pausada <> 'N'").Rows.Count)
    End Sub
End Class
