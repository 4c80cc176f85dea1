''' <summary>
''' Checks the advertising form with each message costing 0.25. It counts three audiences and prices
''' each one. It then saves a request, lists it, and shows the help message from bt_excluir. It also
''' checks that the form copes with a stored request that has no scheduled date.
''' </summary>
Public Class J24_AdvertisingTests
    Public Sub Advertising_shows_audiences_and_costs_saves_the_request_lists_it_and_informs()
        Reset()
        Online("update empresa set valor_mensagem = 0.25")
        ' Restaurant 000001 has three customers (Davi belongs to 000002), so the own-customer
        ' audience costs 3 × 0.25 = 0,75.
        Online("insert into meus_pedidos (id_restaurante, telefone_cliente, nome_cliente) values ('000001', '1', 'Ana'), ('000001', '2', 'Bia'), ('000001', '3', 'Caio'), ('000002', '4', 'Davi')")
        ' Two tokens are non-empty, giving 2 × 0.25 = 0,5 for push. Client 4 differs in both city
        ' and restaurant, so these rows don't show which rule leaves it out.
        Online("insert into cliente (id_cliente, cidade_cliente, token_push) values ('1', 'Cidade Exemplo', 'tk1'), ('2', 'Cidade Exemplo', 'tk2'), ('3', 'Cidade Exemplo', ''), ('4', 'Outra', 'tk4')")
        StartMain()
        Dim menu = Evrevo.My.MyProject.Forms.frm_menu
        menu.Show()
        menu.mnu_divulgacao.PerformClick()
        Pump()
        Dim ad = Evrevo.My.MyProject.Forms.frm_cad_divulgacao
        Assert.Equal({"3", "0,75", "2", "0,5", "3", "0,75"}, {ad.lbl_n_meus_clientes.Text, ad.lbl_valor_meus_clientes.Text, ad.lbl_n_push.Text, ad.lbl_valor_push.Text, ad.lbl_n_geral.Text, ad.lbl_valor_geral.Text})

        ad.opt_meus_clientes.Checked = True
        ad.txt_mensagem.Text = "Rodízio de pizza sexta"
        ad.dt_data_agendada.Value = Today.AddDays(2)
        Dim box = Answer(DialogResult.OK)
        Click(ad.bt_salvar)
        Assert.Equal("Sua divulgação foi enviada para aprovação.", box())
        Dim saved = Online("select id_restaurante, nome_restaurante, cast(data_solicitacao as char), cast(data_agendada as char), mensagem, tipo, valor, status, aprovado from divulgacao")
        ' The own-customer option is stored as tipo 1 at its price of 0.75, with both status flags
        ' at 0.
        Assert.Equal({"000001", "Restaurante Exemplo", Today.ToString("yyyy-MM-dd"), Today.AddDays(2).ToString("yyyy-MM-dd"), "Rodízio de pizza sexta", "1", 0.75D, "0", "0"}, saved.Rows.Cast(Of DataRow).Single().ItemArray)

        Click(ad.bt_pesquisar)
        Dim list = Evrevo.My.MyProject.Forms.frm_pesq_divulgacao
        Dim row = list.dbg_pesquisa.Rows(0)
        Assert.Equal({"Rodízio de pizza sexta", "1", "0,75"}, {row.Cells(1).Value, row.Cells(2).Value, row.Cells(3).Value})

        Click(ad.bt_excluir)
        Dim info = Evrevo.My.MyProject.Forms.frm_mensagem
        Assert.True(info.Visible)
        Assert.StartsWith("Escolha quem recebe", info.lbl_mensagem.Text)

        ' A request without a scheduled date can't be listed, and the next save still works.
        Online("insert into divulgacao (id_restaurante, data_solicitacao, mensagem) values ('000001', curdate(), 'Sem data')")
        list.Close()
        Click(ad.bt_pesquisar)

        ad.txt_mensagem.Text = "Pizza em dobro"
        Answer(DialogResult.OK)
        Click(ad.bt_salvar)
        ' The second save runs without an audience being chosen again and is stored as tipo 0 at
        ' 0.50, the push figure.
        Assert.Equal("0.50", Online("select cast(valor as char) from divulgacao where mensagem = 'Pizza em dobro' and tipo = '0'").Rows(0)(0))
    End Sub
End Class
