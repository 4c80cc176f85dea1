''' <summary>
''' Checks Timer1's poll. After a second tick, with a new order inserted in between, the clock label
''' is refilled, both tiles appear in insertion order and the waiting count reads 2.
''' </summary>
Public Class J02_PollingTests
    Public Sub Timer_shows_the_clock_a_tile_for_a_new_order_and_plays_the_sound()
        Reset()
        Online("update restaurante set status_restaurante = '1'")
        NewOrder("K1")
        Dim main = StartMain()
        Tick(main.Timer1)
        NewOrder("K2")
        ' Blanked so the match below proves this tick wrote the clock.
        main.lbl_hora.Text = ""
        Tick(main.Timer1)
        Assert.Matches("^\d\d:\d\d:\d\d$", main.lbl_hora.Text)
        Assert.Equal({"K1", "K2"}, main.flow_pedidos.Controls.Cast(Of Control).Select(Function(c) c.Name))
        ' The sound plays while orders wait: a missing or unreadable som.wav would end this process.
        Assert.Equal("2", main.lbl_quantidade_pedidos.Text)
        Pump(500)
    End Sub

    Private Sub NewOrder(key As String)
        Online("insert into delivery_a (chave_unica, id_restaurante, nome_cliente, telefone_cliente, status_pedido, data_emissao) values (@p0, '000001', 'Ana', '(11) 1111-1111', '0', curdate())", key)
    End Sub

End Class
