''' <summary>
''' Checks the courier call from two sides. With order K1 loaded, Button5 opens the call form. A
''' handler registered beforehand through WhenShown reads that form's labels and confirms, and the
''' chamar_motoboy row is then read back. After bt_limpar empties the screen, the same Button5 opens
''' the calls list instead, which the second handler reads.
''' </summary>
Public Class J13_CourierTests
    Public Sub Calling_a_courier_for_an_order_shows_85_percent_of_the_fee_and_the_calls_list_shows_the_call()
        Reset()
        Online("update restaurante set status_restaurante = '1'")
        Online("insert into delivery_a (chave_unica, id_restaurante, nome_cliente, telefone_cliente, endereco_cliente, numero_cliente, bairro_cliente, valor_taxa_entrega, status_pedido, data_emissao, horario_pedido) values ('K1', '000001', 'Ana', '(11) 1111-1111', 'Rua A', '10', 'Centro', 10, '0', curdate(), '19:00:00')")
        Dim main = StartMain()
        Click(main.flow_pedidos.Controls("K1"))
        Dim shown = ""
        WhenShown(Of frm_cad_chamar_motoboy)(Sub(f)
                                                 shown = f.lbl_pedido.Text & " " & f.lbl_Valor_Taxa_Motoboy.Text
                                                 Click(f.bt_confirmar)
                                             End Sub)
        Click(main.Button5)
        ' The fee of 10 × 0.85 gives 8.50. The form shows it with a comma, and the table stores it
        ' as 8.50 beside the gross 10.00. The address is stored joined as street, number/district.
        Assert.Equal("K1 8,50", shown)
        Assert.Equal("K1 Rua A, 10/Centro 10.00 8.50", Online("select concat_ws(' ', chave_unica, endereco, valor_taxa_bruta, valor_taxa_motoboy) from chamar_motoboy where id_restaurante = '000001' and data = curdate()").Rows(0)(0))

        Click(main.bt_limpar)
        Dim listed As String() = Nothing
        WhenShown(Of frm_pesq_ferramentas_motoboy)(Sub(f)
                                                       listed = f.dbg_pesquisa.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value & " " & r.Cells(2).Value & " " & r.Cells(3).Value)).ToArray()
                                                       Click(f.bt_sair)
                                                   End Sub)
        Click(main.Button5)
        Assert.Equal({"K1 10,00 8,50"}, listed)
    End Sub
End Class
