''' <summary>
''' Covers leaving the main window. bt_sair asks first, and only a Yes closes the window, marks the
''' restaurant closed and writes a log_comercio line for today. bt_limpar empties the loaded order,
''' and Button1 closes the window.
''' </summary>
Public Class J16_ExitTests
    Public Sub Sair_asks_then_logs_marks_the_restaurant_closed_and_closes()
        Reset()
        Online("update restaurante set status_restaurante = '1'")
        Dim main = StartMain()
        ' This is answered No, so the window must still be visible afterwards. question() gives
        ' the text that was asked.
        Dim question = Answer(DialogResult.No)
        Click(main.bt_sair)
        Assert.Equal("Deseja realmente fechar o gestor de pedido?", question())
        Assert.True(main.Visible)

        Answer(DialogResult.Yes)
        Click(main.bt_sair)
        Assert.True(main.IsDisposed)
        Assert.Equal("0", Online("select status_restaurante from restaurante").Rows(0)(0))
        ' The entry records the open status the restaurant had when the manager was closed, even
        ' though status_restaurante is now '0'.
        Assert.StartsWith("Gestor FECHADO pelo estabelecimento com status RESTAURANTE ABERTO às ", Online("select historico from log_comercio where id_restaurante = '000001' and data = curdate()").Rows(0)(0))
    End Sub

    Public Sub Limpar_clears_the_order_and_Sair_closes()
        Reset()
        Online("update restaurante set status_restaurante = '1'")
        Online("insert into delivery_a (chave_unica, id_restaurante, nome_cliente, telefone_cliente, status_pedido, data_emissao, horario_pedido) values ('K1', '000001', 'Ana', '(11) 1111-1111', '0', curdate(), '19:00:00')")
        Online("insert into delivery_b (chave_unica, id_restaurante, posicao, nome_produto) values ('K1', '000001', '1', 'Pizza')")
        Dim main = StartMain()
        Click(main.flow_pedidos.Controls("K1"))
        Click(main.bt_limpar)
        Assert.Equal({"", "", ""}, {main.lbl_pedido.Text, main.lbl_cliente.Text, main.lbl_telefone.Text})
        Assert.Empty(main.dbg_produto.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow))
        Click(main.Button1)
        Assert.True(main.IsDisposed)
    End Sub
End Class
