''' <summary>
''' J4-J8: the order panel's buttons as the user presses them, read back from the databases and
''' from the stand-ins (push.log, the Maildir, the PDF folder).
''' </summary>
Public Class J04_OrderActionsTests
    ''' <summary>
    ''' Ana's phone is shared by the cliente row, every order that Prepare inserts and the
    ''' meus_pedidos lookup, so all of them refer to one client.
    ''' </summary>
    Private Const Phone = "(11) 98765-4321"

    Public Sub J04_Accept_sets_status_2_writes_the_next_ticket_with_its_items_pushes_prints_and_mails()
        ' Two origins: only the welriza order is expected to push, while both are mailed and
        ' printed.
        Prepare(Order("K1", "welriza"), Order("K2", "link"))
        ' The product gets a row only in the local database; the items themselves still come from
        ' delivery_b.
        Local("insert into produto (id_produto, um, porta_saida, id_familia) values ('0000001', 'UN', '1', '000001')")
        ' Only K1 gets a pickup time, so the tickets below expect 19:45 for K1 and an empty
        ' horario_entrega for K2.
        Online("update delivery_a set horario_retira = '19:45' where chave_unica = 'K1'")
        Dim main = StartMain()

        Click(Tile(main, "K1"))
        Click(main.bt_aceitar)
        Click(Tile(main, "K2"))
        Click(main.bt_aceitar)

        Assert.Equal("2", Online("select status_pedido from delivery_a where chave_unica = 'K1'").Rows(0)(0))
        ' Tickets are numbered in acceptance order from the local counter: K1 takes 000000001 and
        ' K2 000000002, and proxima_comanda ends at 3.
        Assert.Equal({"K1 000000001 19:45", "K2 000000002 "}, Local("select concat(chave_unica, ' ', id_comanda, ' ', horario_entrega) from delivery order by id_comanda").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Equal(3, Local("select proxima_comanda from empresa").Rows(0)(0))
        ' Each ticket copies the item with quantity 2 and unit value 25.00, that is, the line
        ' total 50 divided by 2.
        Assert.Equal({"000000001 0000001 Pizza 2.00 25.00", "000000002 0000001 Pizza 2.00 25.00"}, Local("select concat_ws(' ', id_comanda, id_produto, descricao_produto, quantidade, valor_unitario) from comanda_b_temp order by id_comanda").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        ' One push only, for K1 of origin welriza; K2, of origin link, is not pushed.
        Assert.Equal({"TOKEN-ANA" & vbTab & "Obrigado. Seu pedido acabou de ser ACEITO por Restaurante Exemplo. Logo, logo você estará recebendo."}, Pushes())
        Assert.Equal({"Restaurante Exemplo CONFIRMOU SEU PEDIDO.", "Restaurante Exemplo CONFIRMOU SEU PEDIDO."}, Mails())
        ' Waits for two PDFs, one per accepted order.
        Assert.Equal(2, Pdfs(2).Length)
    End Sub

    Public Sub J05_Refuse_after_yes_sets_status_1_logs_pushes_mails_and_clears_the_panel()
        Prepare(Order("K1", "welriza"))
        Dim main = StartMain()
        Click(Tile(main, "K1"))
        ' The answer is set before the click because the question box appears during it;
        ' question() then gives its text.
        Dim question = Answer(DialogResult.Yes)
        Click(main.bt_recusar)

        Assert.Equal("Deseja realmente recusar esse pedido?", question())
        Assert.Equal("1", Online("select status_pedido from delivery_a").Rows(0)(0))
        ' The log row keeps the order key in id_pedido.
        Assert.Equal("K1 PEDIDO RECUSADO", Online("select concat(id_pedido, ' ', acao) from log").Rows(0)(0))
        Assert.Equal({"TOKEN-ANA" & vbTab & "Seu pedido foi RECUSADO por Restaurante Exemplo. Entre em contato para saber maiores detalhes."}, Pushes())
        Assert.Equal({"Restaurante Exemplo RECUSOU SEU PEDIDO."}, Mails())
        Assert.Equal("", main.lbl_pedido.Text)
        Assert.Empty(main.flow_pedidos.Controls)
    End Sub

    Public Sub J06_Dispatch_sets_status_4_pushes_and_mails()
        ' Status 2, an accepted order, is what Dispatch is pressed on here.
        Prepare(Order("K1", "welriza", "2"))
        Dim main = StartMain()
        Click(Tile(main, "K1"))
        Click(main.bt_entregar)

        Assert.Equal("4", Online("select status_pedido from delivery_a").Rows(0)(0))
        Assert.Equal({"TOKEN-ANA" & vbTab & "Seu pedido do(a) Restaurante Exemplo saiu para entrega. Já, já estará ai."}, Pushes())
        Assert.Equal({"Restaurante Exemplo SEU PEDIDO SAIU PARA ENTREGA."}, Mails())
    End Sub

    Public Sub J06_A_mail_that_can_not_be_sent_is_reported()
        Prepare(Order("K1", "link", "2"))
        Dim mail = Diagnostics.Process.GetProcessById(CInt(File.ReadAllText(Path.Combine(Run, "mail.pid"))))
        mail.Kill()
        mail.WaitForExit()
        Try
            Dim main = StartMain()
            Click(Tile(main, "K1"))
            Dim box = Answer(DialogResult.OK)
            Click(main.bt_entregar)
            Assert.Equal("4", Online("select status_pedido from delivery_a").Rows(0)(0))
            ' The status is still written even though the mail fails, and the failure is reported
            ' with the same database message shown for other errors.
            Assert.Equal("Sem conexão com base de dados. Tente novamente.", box())
        Finally
            Diagnostics.Process.Start("bash", """" & Path.Combine(Repo, "stubs", "services.sh") & """").WaitForExit()
        End Try
    End Sub

    Public Sub J07_Finish_app_orders_sets_status_5_saves_cashback_6_then_1_percent_pushes_mails_and_clears()
        ' Both orders are dispatched (status 4) and belong to the same client, so the second
        ' order's cashback adds to the first.
        Prepare(Order("K1", "welriza", "4"), Order("K2", "welriza", "4"))
        Dim main = StartMain()
        Click(Tile(main, "K1"))
        Click(main.bt_finalizar)

        Assert.Equal("5", Online("select status_pedido from delivery_a where chave_unica = 'K1'").Rows(0)(0))
        ' The first finished order credits 6% of the 50,00 subtotal (50 × 0.06 = 3.00), and
        ' primeiro_pedido turns to Nao.
        Assert.Equal("3.00 3.00 Nao", Online("select concat_ws(' ', meus_creditos, credito_acumulado, primeiro_pedido) from cliente").Rows(0)(0))
        Assert.Equal({"TOKEN-ANA" & vbTab & "Seu pedido foi FINALIZADO por Restaurante Exemplo. Aproveite e verifique seus CRÉDITOS para compras futuras."}, Pushes())
        Assert.Equal({"Restaurante Exemplo PEDIDO FINALIZADO."}, Mails())
        Assert.Equal("", main.lbl_pedido.Text)
        Assert.Equal({"K2"}, main.flow_pedidos.Controls.Cast(Of Control).Select(Function(c) c.Name))

        Click(Tile(main, "K2"))
        Click(main.bt_finalizar)
        ' A later order earns 1%: 3.00 + 50 × 0.01 = 3.50, on both balances.
        Assert.Equal("3.50 3.50", Online("select concat_ws(' ', meus_creditos, credito_acumulado) from cliente").Rows(0)(0))
    End Sub

    Public Sub J07_Finish_link_orders_counts_them_in_the_clients_history()
        Prepare(Order("K1", "link", "4"), Order("K2", "link", "4"))
        Dim main = StartMain()
        Click(Tile(main, "K1"))
        Click(main.bt_finalizar)
        Click(Tile(main, "K2"))
        Click(main.bt_finalizar)

        ' Two orders of 55,00 give a count of 2, a total of 110.00 and a last order of 55.00, so
        ' the history uses the full total and not the subtotal.
        Assert.Equal("2 110.00 55.00", Online("select concat_ws(' ', qtde_pedidos, valor_total_pedido, valor_ultimo_pedido) from meus_pedidos where telefone_cliente = @p0", Phone).Rows(0)(0))
        ' Link orders send no push but are still mailed.
        Assert.Empty(Pushes())
        Assert.Equal(2, Mails().Length)
    End Sub

    Public Sub J08_Print_lays_out_the_receipt_once_per_configured_copy()
        Prepare(Order("K1", "link", "2"))
        ' With two copies set, the single order is expected to yield two PDFs.
        Online("update restaurante set qtde_vias_welriza = 2")
        Dim main = StartMain()
        Click(Tile(main, "K1"))
        Click(main.Button3)

        Dim files = Pdfs(2)
        Assert.Equal(2, files.Length)
        Dim text = PdfText(files(0))
        ' pdftotext with -layout keeps each receipt line together. R$ 50,00 is the item line, and
        ' 55,00 is the order total.
        For Each expected In {"Restaurante Exemplo", "K1", "Ana", "Rua A, 10", "Pizza", "R$ 50,00", "Subtotal", "55,00", "Forma Pagto.: Cartão"}
            Assert.Contains(expected, text)
        Next
    End Sub

    ''' <summary>A pending order (key, origin, status) of Ana for 2 Pizzas, 50,00 plus 5,00 delivery.</summary>
    Private Function Order(key As String, origin As String, Optional status As String = "0") As String
        ' Packs the three values into one string, which Prepare splits again on "|". A key or
        ' origin holding "|" would shift the fields.
        Return key & "|" & origin & "|" & status
    End Function

    ''' <summary>Fresh databases and stand-in records, Ana as a client, her orders, the restaurant open.</summary>
    Private Sub Prepare(ParamArray orders() As String)
        Reset()
        ' push.log, the Maildir and the PDF folder are emptied, so Pushes, Mails and Pdfs count
        ' only what this test produces.
        File.Delete(Path.Combine(Run, "push.log"))
        For Each folder In {Path.Combine(Run, "mail", "Maildir", "new"), Path.Combine(Run, "pdf")}
            If Directory.Exists(folder) Then Array.ForEach(Directory.GetFiles(folder), AddressOf File.Delete)
        Next
        Online("update restaurante set status_restaurante = '1'")
        Online("insert into cliente (id_cliente, nome_cliente, telefone_cliente, email_cliente, token_push) values ('C1', 'Ana', @p0, 'ana@example.com', 'TOKEN-ANA')", Phone)
        For Each o In orders
            Dim f = o.Split("|"c)
            ' The split fields map as key f(0) to @p0, status f(2) to @p2 and origin f(1) to @p3.
            ' Each order is paid by card (status_pagamento 1), with subtotal 50, fee 5 and total
            ' 55.
            Online("insert into delivery_a (chave_unica, id_restaurante, id_cliente, nome_cliente, telefone_cliente, endereco_cliente, numero_cliente, bairro_cliente, cidade_cliente, data_emissao, horario_pedido, status_pagamento, subtotal_pedido, valor_taxa_entrega, total_pedido, status_pedido, origem_pedido) values (@p0, '000001', 'C1', 'Ana', @p1, 'Rua A', '10', 'Centro', 'Cidade', curdate(), '12:00:00', '1', 50, 5, 55, @p2, @p3)", f(0), Phone, f(2), f(1))
            ' One item line per order: two Pizzas with a line total of 50, which tickets show as
            ' unit value 25.
            Online("insert into delivery_b (chave_unica, id_restaurante, posicao, id_produto, nome_produto, quantidade, valor_total) values (@p0, '000001', '1001', '0000001', 'Pizza', 2, 50)", f(0))
        Next
    End Sub

    ''' <summary>The order's tile, once the list shows it (orders past status 0 come with Timer1's first reload).</summary>
    Private Function Tile(main As frm_abertura, key As String) As Control
        ' Up to 60 pumps of 200 ms, about 12 s; if the tile never appears, the lookup below
        ' returns Nothing.
        For i = 1 To 60
            If main.flow_pedidos.Controls.ContainsKey(key) Then Exit For
            Pump(200)
        Next
        Return main.flow_pedidos.Controls(key)
    End Function

    ''' <summary>The token and message of each push the push stand-in was given (it writes them before it answers).</summary>
    Private Function Pushes() As String()
        Dim log = Path.Combine(Run, "push.log")
        ' No log file means no push arrived, which gives an empty array.
        Return If(File.Exists(log), File.ReadAllLines(log), {})
    End Function

    ''' <summary>The subjects of the messages in the mail stand-in's Maildir, all sent to Ana.</summary>
    Private Function Mails() As String()
        Dim folder = Path.Combine(Run, "mail", "Maildir", "new")
        ' Each file in Maildir/new is one delivered message.
        Dim messages = If(Directory.Exists(folder), Directory.GetFiles(folder).Select(AddressOf File.ReadAllText).ToArray(), {})
        Assert.All(messages, Sub(m) Assert.Contains("To: ana@example.com", m))
        ' Lines are split on CRLF or LF, and Substring(9) drops the 9-character "Subject: "
        ' prefix.
        Return messages.Select(Function(m) m.Split({vbCrLf, vbLf}, StringSplitOptions.None).First(Function(l) l.StartsWith("Subject: ")).Substring(9)).ToArray()
    End Function

    ''' <summary>The PDFs of the printer stand-in, once at least count are there (or after 30 s).</summary>
    Private Function Pdfs(count As Integer) As String()
        Dim folder = Path.Combine(Run, "pdf")
        ' Up to 150 checks of 200 ms, about 30 s. The extra second after the loop gives a file
        ' still being written time to complete.
        For i = 1 To 150
            If Directory.GetFiles(folder, "*.pdf").Length >= count Then Exit For
            Pump(200)
        Next
        Pump(1000)
        Return Directory.GetFiles(folder, "*.pdf")
    End Function

    Private Function PdfText(pdf As String) As String
        ' The trailing "-" sends the text to standard output. It is read as UTF-8 so accented
        ' words such as Cartão compare correctly.
        Dim p = Diagnostics.Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = System.Text.Encoding.UTF8})
        Dim text = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return text
    End Function
End Class
