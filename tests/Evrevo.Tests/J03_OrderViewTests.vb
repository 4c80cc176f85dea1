''' <summary>
''' Clicks order tiles and reads back the order panel. K1 has every field, two items inserted out of
''' position order, an observation and a favourite. K2 has none of these, so the same labels must
''' clear. K3, inserted with few columns, must show the database message and leave the panel blank.
''' Ana's count of 2 comes from K0 and K1 sharing client id C1, while Bia's K2 alone gives 1.
''' </summary>
Public Class J03_OrderViewTests
    Public Sub Click_on_a_tile_shows_the_order_its_items_icons_and_the_clients_order_count()
        Reset()
        Online("update restaurante set status_restaurante = '1'")
        Online("insert into delivery_a (chave_unica, id_restaurante, id_cliente, nome_cliente, telefone_cliente, endereco_cliente, numero_cliente, bairro_cliente, cidade_cliente, data_emissao, horario_pedido, horario_retira, status_pagamento, descricao_tp_cartao, subtotal_pedido, valor_taxa_entrega, total_pedido, troco_para, credito_usado, status_pedido) values ('K1', '000001', 'C1', 'Ana', '(11) 1111-1111', 'Rua A', '10', 'Centro', 'Cidade', curdate(), '19:05:00', '19:40', '1', 'Visa', 30, 10, 40, 50, 2.5, '0')")
        Online("insert into delivery_a (chave_unica, id_restaurante, id_cliente, nome_cliente, telefone_cliente, data_emissao, horario_pedido, status_pedido) values ('K0', '000001', 'C1', 'Ana', '(11) 1111-1111', curdate(), '12:00:00', '5'), ('K2', '000001', 'C2', 'Bia', '(22) 2222-2222', curdate(), '19:10:00', '2')")
        ' Suco has position 2 and is inserted first, yet the expected grid lists Pizza first, so
        ' rows follow posicao rather than insertion.
        Online("insert into delivery_b (chave_unica, id_restaurante, posicao, id_produto, nome_produto, quantidade, valor_total) values ('K1', '000001', '2', '0000002', 'Suco', 1, 6), ('K1', '000001', '1', '0000001', 'Pizza', 2, 24)")
        ' Only K1's client gets an observation and a favourite, and aviso and pct_coracao are
        ' expected visible for K1 and hidden for K2.
        Online("insert into obs_cliente (telefone_cliente, nome_cliente, observacao) values ('(11) 1111-1111', 'Ana', 'Sem cebola')")
        Online("insert into favorito (id_cliente, id_restaurante) values ('C1', '000001')")
        Dim main = StartMain()

        Click(main.flow_pedidos.Controls("K1"))
        ' Street and number are joined as "Rua A, 10", and the accepted time keeps only the hours
        ' and minutes of 19:05:00.
        Assert.Equal({"K1", "Ana", "Rua A, 10", "Centro", "Cidade", "(11) 1111-1111", Format(Now, "dd/MM/yyyy"), "19:05"},
                     {main.lbl_pedido.Text, main.lbl_cliente.Text, main.lbl_endereco.Text, main.lbl_bairro.Text, main.lbl_cidade.Text, main.lbl_telefone.Text, main.lbl_data_aceite.Text, main.lbl_hora_aceite.Text})
        Assert.Equal({"2 Pizza R$ 24,00", "1 Suco R$ 6,00"}, main.dbg_produto.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value & " " & r.Cells(2).Value))
        ' status_pagamento '1' reads as Cartão, credito_usado 2.5 shows as 2,50 with a comma
        ' decimal, and a set horario_retira shows Sim.
        Assert.Equal({"30,00", "10,00", "40,00", "Cartão", "Visa", "50,00", "2,50", "Sim", "19:40"},
                     {main.lbl_subtotal.Text, main.lbl_taxa_entrega.Text, main.lbl_total.Text, main.lbl_forma_pagamento.Text, main.lbl_descricao_tp_cartao.Text, main.lbl_troco_para.Text, main.lbl_casback_utilizado.Text, main.lbl_cliente_retira.Text, main.lbl_horario_retira.Text})
        Assert.True(main.aviso.Visible)
        Assert.True(main.pct_coracao.Visible)
        Assert.Equal("2", main.lbl_pedidos_deste_cliente.Text)
        ' A new order can only be accepted or refused.
        Assert.Equal({True, True, False, False, False}, {main.bt_aceitar.Enabled, main.bt_recusar.Enabled, main.bt_entregar.Enabled, main.Button3.Enabled, main.bt_finalizar.Enabled})

        Click(main.flow_pedidos.Controls("K2"))
        Assert.Equal("Bia", main.lbl_cliente.Text)
        Assert.Empty(main.dbg_produto.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow))
        Assert.False(main.aviso.Visible)
        Assert.False(main.pct_coracao.Visible)
        Assert.Equal("1", main.lbl_pedidos_deste_cliente.Text)

        ' An order that can't be read leaves nothing of the order before it on screen.
        Online("insert into delivery_a (chave_unica, id_restaurante, id_cliente, nome_cliente, telefone_cliente, data_emissao, status_pedido) values ('K3', '000001', 'C3', 'Caio', '(33) 3333-3333', curdate(), '0')")
        ' The tick loads K3's tile, which the click below needs.
        Tick(main.Timer1)
        Click(main.flow_pedidos.Controls("K1"))
        ' K1 is shown first so the panel holds data that the failing load must wipe. The answer is
        ' registered before the click that raises the box.
        Dim box = Answer(DialogResult.OK)
        Click(main.flow_pedidos.Controls("K3"))
        Assert.Equal("Sem conexão com base de dados. Tente novamente.", box())
        ' The total falls back to 0,00 rather than to an empty text.
        Assert.Equal({"", "", "0,00"}, {main.lbl_pedido.Text, main.lbl_telefone.Text, main.lbl_total.Text})
        Assert.Empty(main.dbg_produto.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow))
    End Sub
End Class
