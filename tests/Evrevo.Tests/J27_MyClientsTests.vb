''' <summary>
''' Seeds order summaries, opens the clients report from the menu, filters it to the last seven days
''' and names A to C, and checks the listed names and their total.
''' </summary>
Public Class J27_MyClientsTests
    Public Sub My_clients_lists_the_period_and_name_range_with_their_total()
        Reset()
        ' Only Ana and Bruno pass every filter: Zeca falls after C, Carla is 40 days old, and Beto
        ' is inside both ranges but belongs to restaurant 000002.
        Online("insert into meus_pedidos (id_restaurante, telefone_cliente, nome_cliente, data_ultimo_pedido, valor_ultimo_pedido, valor_total_pedido, qtde_pedidos) values " &
               "('000001', '(11) 1111-1111', 'Ana', curdate(), 25.50, 120.25, 4)," &
               "('000001', '(11) 2222-2222', 'Bruno', curdate() - interval 3 day, 30.00, 1030.00, 12)," &
               "('000001', '(11) 3333-3333', 'Zeca', curdate(), 10.00, 10.00, 1)," &
               "('000001', '(11) 4444-4444', 'Carla', curdate() - interval 40 day, 15.00, 15.00, 1)," &
               "('000002', '(11) 5555-5555', 'Beto', curdate(), 99.00, 99.00, 1)")
        StartMain()
        Dim menu = Evrevo.My.MyProject.Forms.frm_menu
        menu.Show()
        menu.mnu_meus_clientes.PerformClick()
        Pump()
        Dim report = Evrevo.My.MyProject.Forms.frm_pesq_meus_clientes
        report.dt_data_inicial.Value = Today.AddDays(-7)
        report.dt_data_final.Value = Today
        report.txt_nome_inicial.Text = "A"
        report.txt_nome_final.Text = "C"
        Click(report.bt_salvar)
        ' Names are sorted before comparing, so grid order does not matter.
        Assert.Equal({"Ana", "Bruno"}, report.dbg_pesquisa.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)).OrderBy(Function(n) n))
        ' 120.25 + 1030.00 for the two kept rows, written with a comma decimal.
        Assert.Equal("1150,25", report.lbl_total.Text)
    End Sub
End Class
