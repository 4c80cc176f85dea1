''' <summary>
''' Drives the customer-note flow from start to finish. An order row is seeded and the main window
''' loads it with a click. The note form opened from that order writes to obs_cliente and deletes
''' from it. The main window's aviso is checked only after the order is clicked again, because that
''' click is what brings it up to date.
''' </summary>
Public Class J12_ClientNoteTests
    Public Sub A_saved_note_shows_the_warning_on_the_clients_orders_and_deleting_it_takes_it_away()
        Reset()
        Online("update restaurante set status_restaurante = '1'")
        Online("insert into delivery_a (chave_unica, id_restaurante, nome_cliente, telefone_cliente, status_pedido, data_emissao, horario_pedido) values ('K1', '000001', 'Ana', '(11) 1111-1111', '0', curdate(), '19:00:00')")
        Dim main = StartMain()
        Click(main.flow_pedidos.Controls("K1"))
        Assert.False(main.aviso.Visible)

        Click(main.Button2)
        Dim note = Evrevo.My.MyProject.Forms.cad_observacao_clientes
        Assert.Equal({"(11) 1111-1111", "Ana", ""}, {note.lbl_telefone_cliente.Text, note.lbl_nome_cliente.Text, note.txt_observacao.Text})
        note.txt_observacao.Text = "Sem cebola"
        Click(note.bt_salvar)
        Click(note.bt_sair)
        Click(main.flow_pedidos.Controls("K1"))
        Assert.True(main.aviso.Visible)

        Click(main.Button2)
        note = Evrevo.My.MyProject.Forms.cad_observacao_clientes
        Assert.Equal("Sem cebola", note.txt_observacao.Text)
        ' The Yes is queued before bt_excluir, whose confirmation it answers.
        Answer(DialogResult.Yes)
        Click(note.bt_excluir)
        Click(note.bt_sair)
        Click(main.flow_pedidos.Controls("K1"))
        Assert.False(main.aviso.Visible)
        Assert.Empty(Online("select * from obs_cliente").Rows)
    End Sub
End Class
