' Handles the operator's main-screen actions: opening and closing the restaurant, opening it
' automatically on schedule, calling a courier, and notifying customers. The open or closed state
' lives in the caption of bt_status_restaurante, which the click handler and Timer2 both read and
' write. Each change is saved to the restaurante table and added to log_comercio. Most database
' writes set the shared wInstSql and then call Rotina_IAE_Evrevo, so each statement must be
' assigned just before that call. Other handlers pass label values to other forms before showing
' them, either through those forms' controls or through shared variables such as vCod_Empresa and
' the vValorTxMotoboy fields.
Imports System.ComponentModel
Imports System.Net
Imports System.Net.Mail
Imports MySql.Data.MySqlClient

Partial Public Class frm_abertura
    Inherits System.Windows.Forms.Form

    Private Sub bt_status_restaurante_Click(sender As Object, e As EventArgs) Handles bt_status_restaurante.Click
        Try

            ' The button caption also holds the state: "RESTAURANTE FECHADO" means closed and
            ' "RESTAURANTE ABERTO" means open, and any other caption makes the click do nothing.
            If bt_status_restaurante.Text = "RESTAURANTE FECHADO" Then
                ' -1 can never equal a real count of waiting tiles, so the stored count cannot
                ' match and the order list is rebuilt.
                lbl_quantidade_pedidos.Text = "-1"
                wInstSql = "Select * from produto where id_restaurante = @id_restaurante"
                Dim dt As New DataTable
                Dim sdt As New MySqlDataAdapter(wInstSql, WConexao)
                sdt.SelectCommand.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)
                sdt.Fill(dt)
                ' Opening is refused when the restaurant has no products; with at least one
                ' product row the status is set to '1' and logged.
                If dt.Rows.Count > 0 Then
                    sql = "update restaurante set status_restaurante = '1' where id_restaurante = '" & MySqlHelper.EscapeString(lbl_cod_empresa.Text) & "'"
                    ConexaoK.Execute(sql)
                    vLog = "Restaurante ABERTO pelo estabelecimento às " & Now
                    ' Only the date goes into the data column; the time of day is kept inside the
                    ' historico text through vLog.
                    wInstSql = "insert into log_comercio(id_restaurante,data,historico,nome_restaurante) values ('" & MySqlHelper.EscapeString(lbl_cod_empresa.Text) & "','" & Format(Now, "yyyy/MM/dd") & "', '" & MySqlHelper.EscapeString(vLog) & "','" & MySqlHelper.EscapeString(lbl_nome_empresa.Text) & "')"
                    Rotina_IAE_Evrevo()
                    vLog = ""
                    bt_status_restaurante.Text = "RESTAURANTE ABERTO"
                    bt_status_restaurante.BackColor = Color.Green
                    bt_status_restaurante.ForeColor = Color.White
                    LblFiltrar.Visible = True
                    CmbFiltrar.Visible = True
                    Carregar_Pedidos_Novos()

                Else
                    My.Forms.frm_mensagem.lbl_mensagem.Text = "Não existem produtos cadastrados para a abertura do restaurante."
                    My.Forms.frm_mensagem.ShowDialog()


                End If

            Else
                If bt_status_restaurante.Text = "RESTAURANTE ABERTO" Then
                    ' Closing needs no product check; the update and the log insert each set
                    ' wInstSql first and then call Rotina_IAE_Evrevo, in that order.
                    wInstSql = "update restaurante set status_restaurante = '0' where id_restaurante = '" & MySqlHelper.EscapeString(lbl_cod_empresa.Text) & "'"
                    Rotina_IAE_Evrevo()
                    vLog = "Restaurante FECHADO pelo estabelecimento às " & Now
                    wInstSql = "insert into log_comercio(id_restaurante,data,historico,nome_restaurante) values ('" & MySqlHelper.EscapeString(lbl_cod_empresa.Text) & "','" & Format(Now, "yyyy/MM/dd") & "', '" & MySqlHelper.EscapeString(vLog) & "','" & MySqlHelper.EscapeString(lbl_nome_empresa.Text) & "')"
                    Rotina_IAE_Evrevo()
                    vLog = ""
                    bt_status_restaurante.Text = "RESTAURANTE FECHADO"
                    bt_status_restaurante.BackColor = Color.Red
                    bt_status_restaurante.ForeColor = Color.White
                    ' Stopping Timer2 keeps its five-minute check from reopening the restaurant
                    ' right after a manual close.
                    Timer2.Enabled = False
                    LblFiltrar.Visible = False
                    CmbFiltrar.Visible = False

                End If
            End If
        Catch ex As Exception

            ' Any exception in either branch, including a failed query, ends here with the
            ' connection-failure notice.
            Mostrar_Falha_Conexao()
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        My.Forms.frm_quem_pausar.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If lbl_telefone.Text <> "" Then
            ' Phone and name are copied into the observation form's labels before Show, so that
            ' form opens on this customer.
            My.Forms.cad_observacao_clientes.lbl_telefone_cliente.Text = lbl_telefone.Text
            My.Forms.cad_observacao_clientes.lbl_nome_cliente.Text = lbl_cliente.Text
            My.Forms.cad_observacao_clientes.Show()
        Else
            MsgBox("Não foi informado nenhum cliente a ser consultado ou ser inserido alguma observação.", vbInformation, "Informação.")
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If bt_status_restaurante.Text = "RESTAURANTE FECHADO" Then
            ' Mid takes characters 4 and 5 of "HH:mm", so "14:35" gives "35"; only minutes that
            ' are multiples of five go on.
            Dim vMinuto = Mid(Format(Now, "HH:mm"), 4, 2)
            If vMinuto = "00" Or vMinuto = "05" Or vMinuto = "10" Or vMinuto = "15" Or vMinuto = "20" Or vMinuto = "25" Or vMinuto = "30" Or vMinuto = "35" Or vMinuto = "40" Or vMinuto = "45" Or vMinuto = "50" Or vMinuto = "55" Then
                lbl_quantidade_pedidos.Text = "-1"
                Dim vHora = Format(Now, "HH:mm")
                ' Times are compared as zero-padded "HH:mm" strings, which sort like clock times.
                ' With windows 11:00-15:00 and 18:00-23:00, "19:05" falls in the second window and
                ' opens the restaurant. Both ends are inclusive, and a window whose end is earlier
                ' than its start never matches.
                If (vHora >= dt_abre_1.Text And vHora <= dt_fecha_1.Text) Or (vHora >= dt_abre_2.Text And vHora <= dt_fecha_2.Text) Then

                    ' Unlike the manual open, no product check is made here and
                    ' Carregar_Pedidos_Novos is not called.
                    bt_status_restaurante.Text = "RESTAURANTE ABERTO"
                    wInstSql = "update restaurante set status_restaurante = '1' where id_restaurante = '" & MySqlHelper.EscapeString(lbl_cod_empresa.Text) & "'"
                    Rotina_IAE_Evrevo()
                    vLog = "Restaurante ABERTO automaticamente às " & Now
                    wInstSql = "insert into log_comercio(id_restaurante,data,historico,nome_restaurante) values ('" & MySqlHelper.EscapeString(lbl_cod_empresa.Text) & "','" & Format(Now, "yyyy/MM/dd") & "', '" & MySqlHelper.EscapeString(vLog) & "','" & MySqlHelper.EscapeString(lbl_nome_empresa.Text) & "')"
                    Rotina_IAE_Evrevo()
                    vLog = ""
                    bt_status_restaurante.BackColor = Color.Green
                    bt_status_restaurante.ForeColor = Color.White
                    LblFiltrar.Visible = True
                    CmbFiltrar.Visible = True


                End If

            End If
        End If

    End Sub

    Private Sub bt_gerenciador_Click(sender As Object, e As EventArgs) Handles bt_gerenciador.Click
        ' The company code goes into the shared vCod_Empresa before frm_senha opens, so that form
        ' can read it. Show does not block, so the card-type check below runs at once.
        vCod_Empresa = lbl_cod_empresa.Text
        My.Forms.frm_senha.Show()
        wInstSql = "Select * from tp_cartao where id_restaurante = @id_restaurante"
        Dim dt As New DataTable
        Dim sdt As New MySqlDataAdapter(wInstSql, WConexao)
        sdt.SelectCommand.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)
        sdt.Fill(dt)
        ' No tp_cartao rows for this restaurant means no accepted card types have been set, and
        ' this only raises a warning.
        If dt.Rows.Count = 0 Then
            MsgBox("Prezado cliente. Até o momento, não foi informado, quais os tipos de cartões que seu estabelecimento recebe. Por favor, informar com urgência.", vbCritical, "Aviso")

        End If

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' AndAlso keeps the fee text from being converted when no order is loaded; a fee of zero
        ' or less opens the courier search form instead.
        If lbl_pedido.Text <> "" AndAlso lbl_taxa_entrega.Text > 0 Then
            Call Chamar_Motoboy()
        Else
            My.Forms.frm_pesq_ferramentas_motoboy.ShowDialog()

        End If
    End Sub
    ''' <summary>
    ''' Fills the shared courier fields from the current order: the gross fee and 85% of it, so a
    ''' 10.00 fee gives 8.50. That net value is shown in frm_cad_chamar_motoboy as "#0.00", and the
    ''' address and neighbourhood are joined with "/".
    ''' </summary>
    Private Sub Chamar_Motoboy()
        vValorTxMotoboy = 0
        vEnderecoLog = ""
        vValorTxMotoboyBruta = 0
        ' Label text is converted to a number implicitly, so it must hold a numeric fee.
        vValorTxMotoboyBruta = lbl_taxa_entrega.Text
        vValorTxMotoboy = lbl_taxa_entrega.Text * 0.85
        vEnderecoLog = lbl_endereco.Text & "/" & lbl_bairro.Text
        My.Forms.frm_cad_chamar_motoboy.lbl_Valor_Taxa_Motoboy.Text = Format(vValorTxMotoboy, "#0.00")
        My.Forms.frm_cad_chamar_motoboy.ShowDialog()

    End Sub

    Private Sub bt_limpar_Click(sender As Object, e As EventArgs) Handles bt_limpar.Click
        Call Limpar_Dados_Pedido()

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Process.Start("https://delivery-panel.example/log/painel/")
    End Sub

    Private Sub ntf_bandeija_MouseDoubleClick(sender As Object, e As MouseEventArgs)
        Me.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Emails the customer whose phone matches lbl_telefone. The subject and greeting depend on
    ''' wStatusPedCliente, followed by the order totals and one line per product. Nothing is sent
    ''' when no email address is found.
    ''' </summary>
    Private Sub Enviar_Email()

        Dim e_mail As String

        Dim da_Email As New MySqlDataAdapter("Select email_cliente from cliente where telefone_cliente = @telefone_cliente", WConexao)
        da_Email.SelectCommand.Parameters.AddWithValue("@telefone_cliente", lbl_telefone.Text)
        Dim dt_Email As New DataTable
        da_Email.Fill(dt_Email)
        If dt_Email.Rows.Count > 0 Then
            e_mail = dt_Email.Rows(0).Item("email_cliente").ToString

        End If

        If e_mail <> "" Then
            Dim email As New MailMessage
            email.From = New MailAddress("pedido@delivery-mail.example")

            email.To.Add(e_mail)

            Dim wLista As String

            wMsgTitulo = ""
            wMsgTexto = ""
            ' Only four status values set any text; any other value leaves the subject and
            ' greeting empty, but the totals and products are still sent.
            If wStatusPedCliente = "Confirmado" Then
                wMsgTitulo = lbl_nome_empresa.Text & " CONFIRMOU SEU PEDIDO."
                wMsgTexto = "Você esta recebendo este e-mail de confirmação do seu pedido feito a " & lbl_nome_empresa.Text & Chr(13)
            Else
                If wStatusPedCliente = "Recusado" Then
                    wMsgTitulo = lbl_nome_empresa.Text & " RECUSOU SEU PEDIDO."
                    wMsgTexto = "Você esta recebendo este e-mail de confirmação do seu pedido feito porque seu pedido foi recusado pelo " & lbl_nome_empresa.Text & Chr(13)
                Else
                    If wStatusPedCliente = "Entrega" Then
                        wMsgTitulo = lbl_nome_empresa.Text & " SEU PEDIDO SAIU PARA ENTREGA."
                        wMsgTexto = "Você esta recebendo este e-mail para informar que seu pedido saiu para entrega do " & lbl_nome_empresa.Text & Chr(13)
                    Else
                        If wStatusPedCliente = "Finalizado" Then
                            wMsgTitulo = lbl_nome_empresa.Text & " PEDIDO FINALIZADO."
                            wMsgTexto = "Obrigado por comprar conosco. " & lbl_nome_empresa.Text & Chr(13)


                        End If
                    End If

                End If


            End If
            ' PadLeft(10) right-aligns each amount in ten characters, so "25,00" becomes five
            ' spaces plus the value; Chr(13) separates the lines.
            wMsgTexto = wMsgTexto & Chr(13) &
                "Código do pedido  : " & lbl_pedido.Text & Chr(13) &
                "Subtotal....................." & "R$" & lbl_subtotal.Text.PadLeft(10, " ") & Chr(13) &
                "Taxa de entrega......" & "R$" & lbl_taxa_entrega.Text.PadLeft(10, " ") & Chr(13) &
                "Total........................... " & "R$" & lbl_total.Text.PadLeft(10, " ") & Chr(13) &
                "Produtos" & Chr(13)

            For x = 0 To dbg_produto.RowCount - 1
                ' With Resume Next, a row that throws, such as one whose cell value is Nothing, is
                ' passed over; rows with an empty product name are skipped as well.
                On Error Resume Next
                If dbg_produto.Rows(x).Cells(1).Value <> "" Then


                    Dim wCodigo = dbg_produto.Rows(x).Cells(0).Value.ToString.PadLeft(6, " ")

                    Dim wProduto = dbg_produto.Rows(x).Cells(1).Value.ToString


                    Dim wValor = dbg_produto.Rows(x).Cells(2).Value.ToString.PadLeft(2, " ")

                    wLista = wLista & wCodigo & " - " & wProduto & " - " & "R$" & wValor & Chr(13)

                End If
            Next
            ' Only the product rows are skipped on error; from here a failure goes to the caller.
            On Error GoTo 0
            wMsgTexto = wMsgTexto & wLista


            email.Subject = wMsgTitulo
            email.Body = wMsgTexto

            ' Port 587 with EnableSsl upgrades the connection through STARTTLS. Timeout is in
            ' milliseconds, so a send may block for up to 30 seconds, and Send throws on failure.
            Dim _smtpemail As New SmtpClient("mail.delivery-mail.example")
            _smtpemail.Credentials = New NetworkCredential("pedido@delivery-mail.example", "YOUR_SMTP_PASSWORD")
            _smtpemail.EnableSsl = True
            _smtpemail.Port = 587
            _smtpemail.Timeout = 30000
            _smtpemail.Send(email)
            _smtpemail.Dispose()
            email.Dispose()

        End If
    End Sub

    Private Sub pct_whatsapp_Click(sender As Object, e As EventArgs) Handles pct_whatsapp.Click
        Dim wCelular As String = lbl_telefone.Text
        ' Spaces, '+', '-' and parentheses are stripped so the phone is left as digits, so "(11)
        ' 1234-5678" gives "1112345678".
        wCelular = Replace(wCelular, " ", "")
        wCelular = Replace(wCelular, "+", "")
        wCelular = Replace(wCelular, "-", "")
        wCelular = Replace(wCelular, "(", "")
        wCelular = Replace(wCelular, ")", "")

        Dim wTexto As String = "https://api.whatsapp.com/send?phone=" & wCelular & "&text=Olá. Tudo bem?"

        ' Process.Start hands the link to the system's default handler, normally the browser.
        Process.Start(wTexto)
    End Sub

    Private Sub CmbFiltrar_LostFocus(sender As Object, e As EventArgs) Handles CmbFiltrar.LostFocus
        ' Tiles are removed before either filter adds its own, so switching filters never shows
        ' both sets at once.
        flow_pedidos.Controls.Clear()
        ' The filters count the waiting tiles they show, so Timer1 rebuilds when a new order comes.
        lbl_quantidade_pedidos.Text = "0"
        If CmbFiltrar.Text = "Todos" Then

            Call FiltraTodosOsPedidos()

        Else

            Call FiltrarPedidosPendentes()

        End If

    End Sub

    Private Sub CmbFiltrar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbFiltrar.SelectedIndexChanged


    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        Try
            ' The Finally block makes sure the base form is disposed even if disposing the
            ' components throws.
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
