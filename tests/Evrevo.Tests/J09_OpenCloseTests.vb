''' <summary>
''' Drives the status button through a refused opening, an opening and a closing. It checks the
''' caption, the colour, the filter box's visibility, the online status and the two log_comercio
''' rows. The frm_mensagem handler is registered before the first click because that click shows the
''' message.
''' </summary>
Public Class J09_OpenCloseTests
    Public Sub Opening_needs_a_product_then_opens_and_closes_online_with_log_caption_and_filter()
        Reset()
        Dim main = StartMain()
        Dim message = ""
        WhenShown(Of frm_mensagem)(Sub(f)
                                       message = f.lbl_mensagem.Text
                                       f.Close()
                                   End Sub)
        Click(main.bt_status_restaurante)
        Assert.Equal("Não existem produtos cadastrados para a abertura do restaurante.", message)
        Assert.Equal("RESTAURANTE FECHADO", main.bt_status_restaurante.Text)
        Assert.Equal("0", Online("select status_restaurante from restaurante").Rows(0)(0))

        ' With one product in place, the same button now opens the restaurant.
        Online("insert into produto (id_produto, id_restaurante, nome_produto) values ('0000001', '000001', 'Pizza')")
        Click(main.bt_status_restaurante)
        Assert.Equal("1", Online("select status_restaurante from restaurante").Rows(0)(0))
        Assert.Equal({"RESTAURANTE ABERTO", "Green", "True"}, {main.bt_status_restaurante.Text, main.bt_status_restaurante.BackColor.Name, main.CmbFiltrar.Visible.ToString})

        Click(main.bt_status_restaurante)
        Assert.Equal("0", Online("select status_restaurante from restaurante").Rows(0)(0))
        Assert.Equal({"RESTAURANTE FECHADO", "Red", "False"}, {main.bt_status_restaurante.Text, main.bt_status_restaurante.BackColor.Name, main.CmbFiltrar.Visible.ToString})
        ' substring_index keeps the text before " às ", which drops the time of day so the rows
        ' compare exactly.
        Assert.Equal({"Restaurante ABERTO pelo estabelecimento", "Restaurante FECHADO pelo estabelecimento"},
                     Online("select substring_index(historico, ' às ', 1) from log_comercio where id_restaurante = '000001' and data = curdate() and nome_restaurante = 'Restaurante Exemplo'").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub
End Class
