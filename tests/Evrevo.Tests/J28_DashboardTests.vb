''' <summary>
''' Seeds products and sale lines for two restaurants, opens the dashboard from the menu, and checks
''' the counts, sales, best sellers and daily chart for restaurant 000001.
''' </summary>
Public Class J28_DashboardTests
    Public Sub Dashboard_shows_products_paused_30_day_sales_top_products_and_15_day_chart()
        Reset()
        ' Restaurant 000001 has three products, one of them paused (Suco), while Outro belongs to
        ' 000002.
        Online("insert into produto (id_restaurante, id_produto, nome_produto, venda_pausada_produto) values " &
               "('000001', '0000001', 'Pizza', 'N'), ('000001', '0000002', 'Suco', 'S'), ('000001', '0000003', 'Bolo', 'N'), ('000002', '0000001', 'Outro', 'S')")
        Online("insert into delivery_b (chave_unica, id_restaurante, nome_produto, quantidade, valor_total, data_emissao) values " &
               "('P1', '000001', 'Pizza', 2, 80.00, curdate())," &
               "('P1', '000001', 'Suco', 3, 15.00, curdate())," &
               "('P2', '000001', 'Pizza', 1, 40.50, curdate() - interval 2 day)," &
               "('P3', '000001', 'Bolo', 1, 12.00, curdate() - interval 20 day)," &
               "('P4', '000001', 'Suco', 5, 25.00, curdate() - interval 60 day)," &
               "('P5', '000002', 'Outro', 1, 99.00, curdate())")
        StartMain()
        Dim menu = Evrevo.My.MyProject.Forms.frm_menu
        menu.Show()
        menu.mnu_dashboard.PerformClick()
        Pump()
        Dim board = Evrevo.My.MyProject.Forms.frm_pesq_dashboard
        Assert.Equal("3", board.lbl_produtos_cadastrados.Text)
        Assert.Equal("1", board.lbl_produtos_pausados.Text)
        Assert.Equal("4", board.lbl_quantidade_vendas.Text)
        ' 80 + 15 + 40.50 + 12 from the rows within 30 days; the 60-day row is left out.
        Assert.Equal("R$ 147,50", board.lbl_valor_vendas.Text)
        ' Suco's 3 + 5 = 8 includes the 60-day row, and the expected order is highest quantity
        ' first.
        Assert.Equal({"Suco 8", "Pizza 3", "Bolo 1"}, board.dbg_produtos_mais_vendidos.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value))
        Dim points = board.Chart1.Series("Valor Total").Points
        ' One point per day: two days ago gives 40.50 and today gives 80 + 15 = 95; the 20-day row
        ' is not charted.
        Assert.Equal({Today.AddDays(-2).ToString("dd/MM/yyyy") & " 40,5", Today.ToString("dd/MM/yyyy") & " 95"}, points.Select(Function(p) p.AxisLabel & " " & p.YValues(0)))
    End Sub
End Class
