''' <summary>
''' Seeds six orders and filters from yesterday to today with origin welriza. V4 (status 1), V5
''' (origin link) and V6 (five days back) fall out. That leaves V1, V2 and V3, whose status is 4.
''' </summary>
Public Class J25_SalesReportTests
    Public Sub Sales_report_totals_the_period_and_origin_by_payment_form()
        Reset()
        Online("insert into delivery_a (chave_unica, id_restaurante, nome_cliente, data_emissao, status_pedido, origem_pedido, status_pagamento, subtotal_pedido, valor_taxa_entrega, total_pedido) values " &
               "('V1', '000001', 'Ana', curdate(), '5', 'welriza', '0', 20.00, 5.00, 25.00)," &
               "('V2', '000001', 'Bia', curdate() - interval 1 day, '5', 'welriza', '1', 30.50, 2.00, 32.50)," &
               "('V3', '000001', 'Caio', curdate(), '4', 'welriza', '2', 10.00, 0.00, 10.00)," &
               "('V4', '000001', 'Davi', curdate(), '1', 'welriza', '0', 99.00, 0.00, 99.00)," &
               "('V5', '000001', 'Eva', curdate(), '5', 'link', '0', 40.00, 0.00, 40.00)," &
               "('V6', '000001', 'Fabi', curdate() - interval 5 day, '5', 'welriza', '0', 50.00, 0.00, 50.00)")
        StartMain()
        Dim menu = Evrevo.My.MyProject.Forms.frm_menu
        menu.Show()
        menu.mnu_vendas.PerformClick()
        Pump()
        Dim report = Evrevo.My.MyProject.Forms.frm_pesq_venda_welriza
        report.dt_data_inicial.Value = Today.AddDays(-1)
        ' V2, dated yesterday, is counted, so the start date is inclusive.
        report.dt_data_final.Value = Today
        report.cmb_origem_venda.Text = "welriza"
        Click(report.bt_pesquisar)
        Assert.Equal(3, report.dbg_pesquisa.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' Subtotal is 20.00 + 30.50 + 10.00 = 60.50, fees are 5 + 2 = 7.00, and the total is
        ' 67.50.
        Assert.Equal("60,50", report.lbl_sub_total_k.Text)
        Assert.Equal("7,00", report.lbl_taxa_entrega_k.Text)
        Assert.Equal("67,50", report.lbl_Total_K.Text)
        Assert.Equal("56,87", report.lbl_Total_Liquido_K.Text)
        ' The split follows status_pagamento: 0 is cash (V1, 25.00), 1 is card (V2, 32.50) and 2
        ' is online (V3, 10.00).
        Assert.Equal("25,00", report.lbl_total_dinheiro.Text)
        Assert.Equal("32,50", report.lbl_total_cartao.Text)
        Assert.Equal("10,00", report.lbl_total_online.Text)
    End Sub
End Class
