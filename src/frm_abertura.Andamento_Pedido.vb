Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing


Partial Public Class frm_abertura
    Inherits Form


    Private Sub bt_recusar_Click(sender As Object, e As EventArgs) Handles bt_recusar.Click
        Dim vResp As String

        Try
            If lbl_pedido.Text <> "" Then
                ' A refusal is allowed only while the status is "0". Any other status gets a
                ' notice and no database change.
                If lbl_status_pedido.Text = "0" Then
                    vResp = MsgBox("Deseja realmente recusar esse pedido?", MsgBoxStyle.Question + vbYesNo, "Confirma?")
                    ' Answering No still reloads the list and clears the selected order.
                    If vResp = vbNo Then

                        lbl_quantidade_pedidos.Text = "-1"
                        Carregar_Pedidos_Novos()
                        Limpar_Dados_Pedido()
                        Exit Sub
                    Else
                        ' Each statement is placed in wInstSql immediately before its own
                        ' Rotina_IAE_Evrevo call, so the assignment and the call must stay
                        ' together as a pair.
                        wInstSql = "update delivery_a set horario_aceite_recusa = '" & Format(Now, "yyyy/MM/dd HH:mm:ss") & "', status_pedido = '1' where chave_unica = '" & MySqlHelper.EscapeString(lbl_pedido.Text) & "'"
                        Rotina_IAE_Evrevo()

                        ' The log takes a day-first date and a separate HH:mm time, unlike the
                        ' year-first date stored in delivery_a.
                        wInstSql = "insert into log(id_pedido,telefone_cliente,nome_cliente,acao,data,hora) values ('" & MySqlHelper.EscapeString(lbl_pedido.Text) & "','" & MySqlHelper.EscapeString(lbl_telefone.Text) & "','" & MySqlHelper.EscapeString(lbl_cliente.Text) & "','PEDIDO RECUSADO','" & Format(Now, "dd/MM/yyyy") & "','" & Format(Now, "HH:mm") & "')"
                        Rotina_IAE_Evrevo()

                        ' Push goes only to orders from "welriza", while the e-mail goes out on
                        ' every refusal.
                        If lbl_origem_pedido.Text = "welriza" Then
                            ' vStatusPedido must be set before Enviar_Push, and wStatusPedCliente
                            ' before Enviar_Email.
                            vStatusPedido = "Seu pedido foi RECUSADO por " & lbl_nome_empresa.Text & ". Entre em contato para saber maiores detalhes."
                            Enviar_Push()
                        End If

                        wStatusPedCliente = "Recusado"
                        Enviar_Email()

                        lbl_quantidade_pedidos.Text = "-1"
                        Carregar_Pedidos_Novos()
                        Limpar_Dados_Pedido()




                    End If
                Else
                    MsgBox("Operação não permitida para um pedido que já foi aceite.", MsgBoxStyle.Information, "Aviso")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' Any exception ends here, whatever its cause. Statements already executed stay in the
            ' database, and the later steps do not run.
            MsgBox("Sem conexão com base de dados. Tente novamente.", MsgBoxStyle.Information + vbOKOnly, "Conexão falha.")
            Exit Sub
        End Try
    End Sub

    Private Sub bt_entregar_Click(sender As Object, e As EventArgs) Handles bt_entregar.Click
        If lbl_pedido.Text <> "" Then

            Try

                ' Dispatch sets status 4 without checking the current status.
                wInstSql = "update delivery_a set horario_despacho = '" & Format(Now, "yyyy/MM/dd HH:mm:ss") & "', status_pedido = '4' where chave_unica = '" & MySqlHelper.EscapeString(lbl_pedido.Text) & "'"
                Rotina_IAE_Evrevo()

                If lbl_origem_pedido.Text = "welriza" Then
                    vStatusPedido = "Seu pedido do(a) " & lbl_nome_empresa.Text & " saiu para entrega. Já, já estará ai."
                    Enviar_Push()
                End If


                wStatusPedCliente = "Entrega"
                Enviar_Email()

                ' Unlike refusal, dispatch reloads the list but leaves the selected order's data
                ' on screen.
                lbl_quantidade_pedidos.Text = "-1"
                Carregar_Pedidos_Novos()

            Catch ex As Exception
                MsgBox("Sem conexão com base de dados. Tente novamente.", MsgBoxStyle.Information + vbOKOnly, "Conexão falha.")
                Exit Sub
            End Try
        End If
    End Sub

    Private Sub bt_finalizar_Click(sender As Object, e As EventArgs) Handles bt_finalizar.Click

        If lbl_pedido.Text <> "" Then
            ' Status 5 with pedido_baixado 'Sim' marks the order as closed.
            wInstSql = "update delivery_a set status_pedido = '5', pedido_baixado = 'Sim' where chave_unica = '" & MySqlHelper.EscapeString(lbl_pedido.Text) & "'"
            Rotina_IAE_Evrevo()

            wInstSql = "update delivery_a set status_pedido = '5', pedido_baixado = 'Sim' where chave_unica = '" & MySqlHelper.EscapeString(lbl_pedido.Text) & "'"
            Rotina_IAE_Evrevo()

            ' "welriza" orders get cashback credits and a push, "link" orders a history row; every
            ' origin then gets the e-mail, screen clearing and list reload.
            If lbl_origem_pedido.Text = "welriza" Then
                ' The phone number goes in as a parameter, so it needs no escaping here.
                wInstSql = "Select * from cliente where telefone_cliente = @telefone_cliente"
                Dim da As New MySqlDataAdapter(wInstSql, WConexao)
                da.SelectCommand.Parameters.AddWithValue("@telefone_cliente", lbl_telefone.Text)
                Dim dt As New DataTable
                da.Fill(dt)
                Dim vNovoCred As Double
                Dim vNovoCred_Acumulado As Double
                Dim vCreditos As Double
                Dim vCreditos_Acumulado As Double
                If dt.Rows.Count > 0 Then
                    vCreditos = dt.Rows(0).Item("meus_creditos").ToString()
                    vCreditos_Acumulado = dt.Rows(0).Item("credito_acumulado").ToString()
                    ' A customer with accumulated credit above zero earns 1%. One with zero earns
                    ' 6% and is marked primeiro_pedido = 'Nao', so the 6% rate is given once.
                    If dt.Rows(0).Item("credito_acumulado").ToString() > 0 Then

                        ' The label text is converted to a number using the current culture. For
                        ' example, a subtotal of "50,00" gives 0.5 at 1%, or 3 at 6% on the
                        ' first-order branch.
                        vNovoCred = (lbl_subtotal.Text * 0.01)
                        vNovoCred_Acumulado = (lbl_subtotal.Text * 0.01)
                    Else
                        vNovoCred = (lbl_subtotal.Text * 0.06)
                        vNovoCred_Acumulado = (lbl_subtotal.Text * 0.06)

                        wInstSql = "update cliente set primeiro_pedido = 'Nao' where telefone_cliente = '" & MySqlHelper.EscapeString(lbl_telefone.Text) & "'"
                        Rotina_IAE_Evrevo()

                    End If
                    vCreditos = vCreditos + vNovoCred
                    vCreditos_Acumulado = vCreditos_Acumulado + vNovoCred_Acumulado

                    ' Replace swaps the decimal comma for a dot because a Double turned into text
                    ' follows the current culture, while MySQL needs a dot: 3,5 is written as
                    ' '3.5'. The same applies to every Replace on amounts below.
                    wInstSql = "update cliente set meus_creditos = '" & Replace(vCreditos, ",", ".") & "', credito_acumulado = '" & Replace(vCreditos_Acumulado, ",", ".") & "', primeiro_pedido =  'Nao' where telefone_cliente = '" & MySqlHelper.EscapeString(lbl_telefone.Text) & "'"
                    Rotina_IAE_Evrevo()


                End If

                If lbl_origem_pedido.Text = "welriza" Then
                    vStatusPedido = "Seu pedido foi FINALIZADO por " & lbl_nome_empresa.Text & ". Aproveite e verifique seus CRÉDITOS para compras futuras."
                    Enviar_Push()
                End If
            Else
                If lbl_origem_pedido.Text = "link" Then
                    wInstSql = "Select * from meus_pedidos where telefone_cliente = @telefone_cliente and id_restaurante = @id_restaurante"
                    Dim da As New MySqlDataAdapter(wInstSql, WConexao)
                    da.SelectCommand.Parameters.AddWithValue("@telefone_cliente", lbl_telefone.Text)
                    da.SelectCommand.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)
                    Dim dt As New DataTable
                    da.Fill(dt)

                    ' There is one history row per phone and restaurant. The first order creates
                    ' it with qtde_pedidos 1 and both totals equal to this order.
                    If dt.Rows.Count = 0 Then
                        wInstSql = "insert into meus_pedidos(telefone_cliente,nome_cliente,data_ultimo_pedido,valor_ultimo_pedido,valor_total_pedido,id_restaurante,qtde_pedidos) values ('" & MySqlHelper.EscapeString(lbl_telefone.Text) & "','" & MySqlHelper.EscapeString(lbl_cliente.Text) & "','" & Format(Now, "yyyy-MM-dd") & "', '" & Replace(lbl_total.Text, ",", ".") & "','" & Replace(lbl_total.Text, ",", ".") & "', '" & MySqlHelper.EscapeString(lbl_cod_empresa.Text) & "','1')"
                        Rotina_IAE_Evrevo()
                    Else
                        Dim vNovoTotal As Double
                        ' The running total adds this order to the stored one. For example, 120,50
                        ' stored plus 30,00 now gives 150,50. The code reads the stored value, but
                        ' leaves the order count for the SQL to increment.
                        vNovoTotal = CDbl(dt.Rows(0).Item("valor_total_pedido").ToString()) + CDbl(lbl_total.Text)
                        ' qtde_pedidos is increased inside the SQL rather than from the value that
                        ' was read.
                        wInstSql = "update meus_pedidos set data_ultimo_pedido = '" & Format(Now, "yyyy-MM-dd") & "', valor_ultimo_pedido = '" & Replace(lbl_total.Text, ",", ".") & "', valor_total_pedido = '" & Replace(vNovoTotal, ",", ".") & "', qtde_pedidos = qtde_pedidos + 1 where id_restaurante = '" & MySqlHelper.EscapeString(lbl_cod_empresa.Text) & "' and telefone_cliente = '" & MySqlHelper.EscapeString(lbl_telefone.Text) & "'"
                        Rotina_IAE_Evrevo()

                    End If

                End If
            End If

                wStatusPedCliente = "Finalizado"
                Enviar_Email()

                flow_pedidos.Controls.Clear()

                Limpar_Dados_Pedido()
                ' The accept button is enabled again once the closed order is cleared.
                bt_aceitar.Enabled = True
                lbl_quantidade_pedidos.Text = "-1"
                Carregar_Pedidos_Novos()

        End If


    End Sub

    Private Sub ImpPedido_PrintPage(sender As Object, e As PrintPageEventArgs) Handles ImpPedido.PrintPage
        Dim Fonte As New Font("Arial", 11, FontStyle.Bold), Fonte2 As New Font("Arial", 9, FontStyle.Regular), Fonte3 As New Font("Arial", 9, FontStyle.Bold)
        Dim vEndereco As String = ""

        ' This is the vertical position in page units, reset for every copy. Drawing starts at the
        ' top-left corner of the page, not inside the margins.
        vcontador_linha = 0

        Dim myPen4 As Pen = New Pen(Drawing.Color.Black)

        e.Graphics.DrawRectangle(myPen4, 0, vcontador_linha, 280, 90)
        e.Graphics.DrawString(vNomeFantasia, Fonte, Brushes.Black, 0, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 20
        e.Graphics.DrawString(vBairro, Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 15
        e.Graphics.DrawString(vCidade, Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 15
        e.Graphics.DrawString(vTelefone, Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 15
        e.Graphics.DrawString("Emissão: " & Now, Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 30
        e.Graphics.DrawString("Codigo", Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
        e.Graphics.DrawString(lbl_pedido.Text, Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 15
        e.Graphics.DrawString("Cliente", Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
        ' The customer name is cut to 28 characters to fit the receipt width.
        e.Graphics.DrawString(Mid(lbl_cliente.Text, 1, 28), Fonte3, Brushes.Black, 42, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 15

        vEndereco = lbl_endereco.Text
        If vEndereco <> "" Then

            ' An address of up to 25 characters fits one line, and one of 26 to 79 is split into
            ' two lines. At 80 or more characters the address lines are skipped, but the other
            ' fields still print.
            If Len(vEndereco) <= 25 Then

                e.Graphics.DrawString("End.", Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
                e.Graphics.DrawString(vEndereco, Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15

            ElseIf Len(vEndereco) > 25 And Len(vEndereco) < 80 Then

                e.Graphics.DrawString("End.", Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
                e.Graphics.DrawString(Mid(vEndereco, 1, 25), Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15
                e.Graphics.DrawString(Mid(vEndereco, 26, 56), Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15

            End If
            If lbl_complemento.Text <> "" Then
                e.Graphics.DrawString("Compl", Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
                e.Graphics.DrawString(lbl_complemento.Text, Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15
            End If
            e.Graphics.DrawString("Bairro", Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
            e.Graphics.DrawString(lbl_bairro.Text, Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 15
            e.Graphics.DrawString("Comp", Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
            e.Graphics.DrawString("", Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 15
            e.Graphics.DrawString("Fone", Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
            e.Graphics.DrawString(lbl_telefone.Text, Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 15

            e.Graphics.DrawString("Ref.", Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())

            ' The reference wraps at 30 characters, up to three lines, and text past character 90
            ' is cut. An empty reference still prints a padded blank line.
            If Len(vReferencia) <= 30 Then
                e.Graphics.DrawString(Mid(vReferencia, 1, 30).PadRight(30, " "c), Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())

            ElseIf Len(vReferencia) > 30 And Len(vReferencia) <= 60 Then
                e.Graphics.DrawString(Mid(vReferencia, 1, 30).PadRight(30, " "c), Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15
                e.Graphics.DrawString(Mid(vReferencia, 31, 30).PadRight(30, " "c), Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())

            ElseIf Len(vReferencia) > 60 Then
                e.Graphics.DrawString(Mid(vReferencia, 1, 30).PadRight(30, " "c), Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15
                e.Graphics.DrawString(Mid(vReferencia, 31, 30).PadRight(30, " "c), Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15
                e.Graphics.DrawString(Mid(vReferencia, 61, 30).PadRight(30, " "c), Fonte2, Brushes.Black, 42, vcontador_linha, New StringFormat())
            End If

            ' Extra space goes before the item header. This is also why the last reference line
            ' does not advance the position itself.
            vcontador_linha = vcontador_linha + 30

        End If


        e.Graphics.DrawString("Qtde", Fonte3, Brushes.Black, 0, vcontador_linha, New StringFormat())

        e.Graphics.DrawString("Produto", Fonte3, Brushes.Black, 30, vcontador_linha, New StringFormat())

        e.Graphics.DrawString("Total", Fonte3, Brushes.Black, 220, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 15

        For z As Integer = 0 To dbg_produto.RowCount - 1

            Dim vPosicaoCmpnt As Integer = 0


            ' Characters 2-3 of column 5 equal to "00" mark a main item, which gets a separator
            ' line with the quantity at the left and the name at x 25. Any other value is an
            ' add-on, prefixed "(+) " with its name indented to x 51.
            If Mid(dbg_produto.Rows(z).Cells(5).Value, 2, 2) = "00" Then
                vPosicaoCmpnt = 25
                e.Graphics.DrawString("--------------------------------------------------------------------- ", Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15

                e.Graphics.DrawString(dbg_produto.Rows(z).Cells(0).Value, Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())

            Else
                vPosicaoCmpnt = 51
                e.Graphics.DrawString("(+) " & dbg_produto.Rows(z).Cells(0).Value, Fonte2, Brushes.Black, 23, vcontador_linha, New StringFormat())

            End If

            Dim vProduto As String = dbg_produto.Rows(z).Cells(1).Value

            ' Product names wrap in 19-character lines, up to three lines, for names of at most 50
            ' characters. A longer name prints no name line at all, but its total still prints.
            If Len(vProduto) <= 19 Then
                e.Graphics.DrawString(Mid(vProduto, 1, 19).PadRight(19, " "c), Fonte2, Brushes.Black, vPosicaoCmpnt, vcontador_linha, New StringFormat())

            ElseIf Len(vProduto) >= 20 And Len(vProduto) <= 38 Then
                e.Graphics.DrawString(Mid(vProduto, 1, 19).PadRight(19, " "c), Fonte2, Brushes.Black, vPosicaoCmpnt, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15
                e.Graphics.DrawString(Mid(vProduto, 20, 19).PadRight(19, " "c), Fonte2, Brushes.Black, vPosicaoCmpnt, vcontador_linha, New StringFormat())

            ElseIf Len(vProduto) >= 39 And Len(vProduto) <= 50 Then
                e.Graphics.DrawString(Mid(vProduto, 1, 19).PadRight(19, " "c), Fonte2, Brushes.Black, vPosicaoCmpnt, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15
                e.Graphics.DrawString(Mid(vProduto, 20, 19).PadRight(19, " "c), Fonte2, Brushes.Black, vPosicaoCmpnt, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15
                e.Graphics.DrawString(Mid(vProduto, 39, 19).PadRight(19, " "c), Fonte2, Brushes.Black, vPosicaoCmpnt, vcontador_linha, New StringFormat())

            End If

            ' The item total sits on the last line of the wrapped name.
            e.Graphics.DrawString(dbg_produto.Rows(z).Cells(2).Value, Fonte2, Brushes.Black, 220, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 15
            ' Column 4 is printed under the item at x 30 only when it is not empty.
            If dbg_produto.Rows(z).Cells(4).Value <> "" Then

                e.Graphics.DrawString(dbg_produto.Rows(z).Cells(4).Value, Fonte2, Brushes.Black, 30, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 15
            End If
        Next z
        e.Graphics.DrawString("--------------------------------------------------------------------- ", Fonte2, Brushes.Black, 0, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 30
        e.Graphics.DrawString("Subtotal", Fonte3, Brushes.Black, 0, vcontador_linha, New StringFormat())
        e.Graphics.DrawString(lbl_subtotal.Text, Fonte3, Brushes.Black, 220, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 20
        e.Graphics.DrawString("CashBack Utilizado", Fonte3, Brushes.Black, 0, vcontador_linha, New StringFormat())
        e.Graphics.DrawString(lbl_casback_utilizado.Text, Fonte3, Brushes.Black, 220, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 20
        e.Graphics.DrawString("Taxa Entrega", Fonte3, Brushes.Black, 0, vcontador_linha, New StringFormat())
        e.Graphics.DrawString(lbl_taxa_entrega.Text, Fonte3, Brushes.Black, 220, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 20
        e.Graphics.DrawString("Total", Fonte, Brushes.Black, 0, vcontador_linha, New StringFormat())
        e.Graphics.DrawString(lbl_total.Text, Fonte, Brushes.Black, 220, vcontador_linha, New StringFormat())
        vcontador_linha = vcontador_linha + 45


        If lbl_forma_pagamento.Text = "On-Line" Then
            e.Graphics.DrawString("Não Cobrar. Pago ON-LINE", Fonte, Brushes.Black, 0, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 25
        Else
            e.Graphics.DrawString("Forma Pagto.: " & lbl_forma_pagamento.Text, Fonte, Brushes.Black, 0, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 25
            If lbl_descricao_tp_cartao.Text <> "" Then
                e.Graphics.DrawString("Cartão: " & lbl_descricao_tp_cartao.Text, Fonte, Brushes.Black, 0, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 25
            End If

            ' The change-for amount prints only when it is greater than zero.
            If lbl_troco_para.Text > 0 Then
                e.Graphics.DrawString("Troco Para.: " & lbl_troco_para.Text, Fonte, Brushes.Black, 0, vcontador_linha, New StringFormat())
                vcontador_linha = vcontador_linha + 25
            End If
        End If

        ' A pickup notice prints when the pickup flag is "Sim" or when the delivery fee is zero.
        If lbl_cliente_retira.Text = "Sim" Or lbl_taxa_entrega.Text = 0 Then
            e.Graphics.DrawString("O cliente irá retirar o pedido as ." & lbl_horario_retira.Text, Fonte, Brushes.Black, 0, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 25
        End If
        If lbl_observacao.Text <> "" Then
            e.Graphics.DrawString("Observação do cliente.", Fonte, Brushes.Black, 0, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 15
            e.Graphics.DrawString(lbl_observacao.Text, Fonte, Brushes.Black, 0, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 25
        End If

        If lbl_cpf.Text <> "" Then
            e.Graphics.DrawString("Emitir cupom fiscal para o CPF", Fonte, Brushes.Black, 0, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 15
            e.Graphics.DrawString(lbl_cpf.Text, Fonte, Brushes.Black, 75, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 35

        End If

        ' A Pix key adds a line plus 120 units of blank space at the end of the receipt.
        If vChave_Pix <> "" Then
            vcontador_linha = vcontador_linha + 15
            e.Graphics.DrawString("CHAVE PIX: " & vChave_Pix, Fonte3, Brushes.Black, 0, vcontador_linha, New StringFormat())
            vcontador_linha = vcontador_linha + 120

        End If
        ' Everything is drawn on a single page, so content below the page bottom does not appear.
        e.HasMorePages = False


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Printing requires a selected order.
        If lbl_pedido.Text = "" Then
            MsgBox("Escolha um pedido para impressão.", MsgBoxStyle.Information + vbOKOnly, "Aviso")

        Else

            Imprimir_Vias()

        End If

    End Sub

    Private Sub Imprimir_Vias()

        vContadorVias = 1

        ' This prints vQtdeViasWelriza copies, counted from 1. A value of zero or less prints
        ' nothing.
        Do Until vContadorVias > vQtdeViasWelriza

            ' ImpPedido is declared WithEvents, because it uses Handles. Assigning a new
            ' PrintDocument moves the PrintPage handler to the new instance. Each copy is a
            ' separate print job on the default printer.
            ImpPedido = New PrintDocument

            ImpPedido.Print()
            vContadorVias = vContadorVias + 1

        Loop

    End Sub

End Class
