''' <summary>
''' Seeds seven rated orders and asks for the last three days. The finished orders in that range are
''' counted per star and in total.
''' </summary>
Public Class J26_RatingsTests
    Public Sub Ratings_report_counts_the_period_finished_orders_by_stars()
        Reset()
        Online("insert into delivery_a (chave_unica, id_restaurante, data_emissao, status_pedido, nota, avaliacao) values " &
               "('A1', '000001', curdate(), '5', '5', 'Ótimo')," &
               "('A2', '000001', curdate(), '5', '5', 'Muito bom')," &
               "('A3', '000001', curdate() - interval 2 day, '5', '4', 'Bom')," &
               "('A4', '000001', curdate(), '5', '1', 'Frio')," &
               "('A5', '000001', curdate(), '5', '0', '')," &
               "('A6', '000001', curdate(), '4', '3', 'Em rota')," &
               "('A7', '000001', curdate() - interval 9 day, '5', '2', 'Antigo')")
        StartMain()
        Dim menu = Evrevo.My.MyProject.Forms.frm_menu
        menu.Show()
        menu.mnu_avaliacoes.PerformClick()
        Pump()
        Dim report = Evrevo.My.MyProject.Forms.frm_pesq_avaliacao
        report.dt_data_inicial.Value = Today.AddDays(-3)
        report.dt_data_final.Value = Today
        Click(report.bt_pesquisar)
        ' Counted are A4 (1 star), A3 (4 stars), and A1 and A2 (5 stars), for a total of 4. A5
        ' with nota 0, A6 still at status 4, and A7 nine days old are left out.
        Assert.Equal({"1", "0", "0", "1", "2", "4"}, {report.lbl_uma.Text, report.lbl_duas.Text, report.lbl_tres.Text, report.lbl_quatro.Text, report.lbl_cinco.Text, report.lbl_total.Text})
        ' The grid shows exactly the four counted orders.
        Assert.Equal(4, report.dbg_pesquisa.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
    End Sub
End Class
