Public Class J11_FilterTests
    Public Sub Todos_lists_todays_orders_and_the_other_choice_the_pending_ones()
        Reset()
        Online("update restaurante set status_restaurante = '1'")
        Online("insert into delivery_a (chave_unica, id_restaurante, status_pedido, data_emissao) values ('K1', '000001', '0', curdate()), ('K2', '000001', '5', curdate()), ('K3', '000001', '2', curdate() - interval 1 day), ('K4', '000001', '1', curdate())")
        Dim main = StartMain()
        Filter(main, "Todos")
        Assert.Equal({"K1", "K2", "K4"}, Tiles(main))
        Filter(main, "Em aberto")
        Assert.Equal({"K1", "K3"}, Tiles(main))
    End Sub

    ''' <summary>A filter chosen must not keep a new order's tile from the next poll.</summary>
    Public Sub A_new_order_after_filtering_gets_its_tile()
        Reset()
        Online("update restaurante set status_restaurante = '1'")
        Online("insert into delivery_a (chave_unica, id_restaurante, status_pedido, data_emissao) values ('K1', '000001', '0', curdate())")
        Dim main = StartMain()
        ' This first tick comes before filtering, so the later tick shows whether polling still
        ' adds tiles afterwards.
        Tick(main.Timer1)
        Filter(main, "Todos")
        Filter(main, "Em aberto")
        Online("insert into delivery_a (chave_unica, id_restaurante, status_pedido, data_emissao) values ('K2', '000001', '0', curdate())")
        Tick(main.Timer1)
        Assert.Equal({"K1", "K2"}, Tiles(main))
    End Sub

    ''' <summary>Picks the choice in the list and leaves the box, as a user does.</summary>
    Private Sub Filter(main As frm_abertura, choice As String)
        main.CmbFiltrar.SelectedItem = choice
        ' OnLostFocus is protected, so reflection raises it as leaving the box would; the filter
        ' is expected to apply on losing focus.
        GetType(Control).GetMethod("OnLostFocus", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.CmbFiltrar, {EventArgs.Empty})
        Pump()
    End Sub


    Private Function Tiles(main As frm_abertura) As IEnumerable(Of String)
        Return main.flow_pedidos.Controls.Cast(Of Control).Select(Function(c) c.Name)
    End Function
End Class
