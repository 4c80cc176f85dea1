' Shows a delivery order in the form's labels and item grid, adds the customer's note warning,
' favourite mark and order count, and accepts the order. Carregar_Dados_Conexao sets the local and
' online connection settings and loads the restaurant row. Timer1 polls for new orders only after
' that row is found. Accepting marks the order accepted through Rotina_IAE_Evrevo. It then takes
' the next ticket number from the local empresa table and writes the header and items through
' Rotina_IAE_Local. Each routine runs whatever SQL sits in the shared wInstSql at that moment, so
' each statement must be assigned right before its call.
Imports MySql.Data.MySqlClient

Partial Public Class frm_abertura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the order whose key is in vChaveUnica. Timer1 stays off for the whole load so a tick
    ''' cannot poll in the middle of it, and it is turned back on only if none of the later queries
    ''' throws.
    ''' </summary>
    Private Sub ConsultarPedido()
        Timer1.Enabled = False
        WConexao.Open()
        ' A failure while reading the order or its items empties the panel and says so, so no
        ' earlier order's data is left for the later queries and accept.
        Try
            ' Only the first matching row is used. With no row, the labels keep whatever they
            ' showed before, and the item query below still runs with the old lbl_pedido.Text.
            Dim comando As New MySql.Data.MySqlClient.MySqlDataAdapter("Select * From delivery_a where chave_unica = @chave_unica", WConexao)
            comando.SelectCommand.Parameters.AddWithValue("@chave_unica", vChaveUnica)
            Dim dt As New DataTable
            comando.Fill(dt)
            If dt.Rows.Count > 0 Then
                lbl_pedido.Text = dt.Rows(0)("chave_unica").ToString
                lbl_cliente.Text = dt.Rows(0)("nome_cliente").ToString
                lbl_endereco.Text = dt.Rows(0)("endereco_cliente").ToString & ", " & dt.Rows(0)("numero_cliente").ToString
                lbl_complemento.Text = dt.Rows(0)("complemento_cliente").ToString
                lbl_bairro.Text = dt.Rows(0)("bairro_cliente").ToString
                lbl_cidade.Text = dt.Rows(0)("cidade_cliente").ToString
                lbl_data_aceite.Text = Format(dt.Rows(0)("data_emissao").value, "dd/MM/yyyy")
                ' horario_pedido is converted from its text to Date; text that does not parse
                ' throws and lands in the Catch.
                Dim wHora As Date = dt.Rows(0)("horario_pedido").ToString
                lbl_hora_aceite.Text = Format(wHora, "HH:mm")
                lbl_observacao.Text = dt.Rows(0)("observacao").ToString
                ' Any emitir_cupom other than "0", including an empty value, shows "Sim".
                If dt.Rows(0)("emitir_cupom").ToString = "0" Then
                    lbl_emitir_cupom.Text = "Não"
                Else
                    lbl_emitir_cupom.Text = "Sim"
                End If
                lbl_cpf.Text = dt.Rows(0)("cpf_cupom").ToString

                ' A status_pagamento outside 0, 1 and 2 leaves the label's previous text.
                If dt.Rows(0)("status_pagamento").ToString = "0" Then
                    lbl_forma_pagamento.Text = "Dinheiro"
                ElseIf dt.Rows(0)("status_pagamento").ToString = "1" Then
                    lbl_forma_pagamento.Text = "Cartão"
                ElseIf dt.Rows(0)("status_pagamento").ToString = "2" Then
                    lbl_forma_pagamento.Text = "On-Line"
                End If

                If dt.Rows(0)("cliente_retira").ToString = "N" Then
                    lbl_cliente_retira.Text = "Nao"
                    lbl_as.Visible = False
                    lbl_horario_retira.Visible = False
                Else
                    lbl_cliente_retira.Text = "Sim"
                    lbl_as.Visible = True
                    lbl_horario_retira.Visible = True
                End If
                ' This check overrides the cliente_retira result above. A non-empty pickup time
                ' shows "Sim" and the time even when cliente_retira is "N"; an empty time shows
                ' "Nao" and hides both labels.
                If dt.Rows(0)("horario_retira").ToString <> "" Then
                    lbl_cliente_retira.Text = "Sim"
                    lbl_as.Visible = True
                    lbl_horario_retira.Visible = True
                    lbl_as.Text = "As"
                    lbl_horario_retira.Text = dt.Rows(0)("horario_retira").ToString
                Else
                    lbl_cliente_retira.Text = "Nao"
                    lbl_as.Visible = False
                    lbl_horario_retira.Visible = False
                    lbl_horario_retira.Text = ""
                End If
                lbl_telefone.Text = dt.Rows(0)("telefone_cliente").ToString
                ' Money is parsed with CDbl and shown with two decimals in the current culture, so
                ' 12.5 may appear as "12,50". The accept step swaps the comma back to a dot before
                ' writing these labels to SQL.
                lbl_subtotal.Text = Format(CDbl(dt.Rows(0)("subtotal_pedido").ToString), "#0.00")
                lbl_taxa_entrega.Text = Format(CDbl(dt.Rows(0)("valor_taxa_entrega").ToString), "#0.00")
                lbl_total.Text = Format(CDbl(dt.Rows(0)("total_pedido").ToString), "#0.00")
                lbl_status_pedido.Text = dt.Rows(0)("status_pedido").ToString
                lbl_id_cliente.Text = dt.Rows(0)("id_cliente").ToString
                lbl_troco_para.Text = Format(CDbl(dt.Rows(0)("troco_para").ToString), "#0.00")
                lbl_origem_pedido.Text = dt.Rows(0)("origem_pedido").ToString
                lbl_descricao_tp_cartao.Text = dt.Rows(0)("descricao_tp_cartao").ToString
                lbl_casback_utilizado.Text = dt.Rows(0)("credito_usado").ToString
            End If
            ' Items come back in posicao order, so the grid keeps the order's own sequence.
            sql = "Select quantidade,nome_produto,valor_total,id_produto,observacao_produto,posicao from delivery_b where chave_unica = @chave_unica order by posicao asc"
            Dim comando_itens As New MySql.Data.MySqlClient.MySqlCommand(sql, WConexao)
            comando_itens.Parameters.AddWithValue("@chave_unica", lbl_pedido.Text)
            Dim rdr = comando_itens.ExecuteReader()
            While rdr.Read()
                ' Quantity and total are read as text and converted to Decimal; the total is then
                ' shown as currency with "C".
                Dim wQuant As Decimal = rdr.GetString(0)
                Dim wNomeProduto As String = rdr.GetString(1)
                Dim wValorTotal As Decimal = rdr.GetString(2)
                Dim wIdProduto As String = rdr.GetString(3)
                Dim wObservacao = rdr.GetString(4)
                ' Grid columns are 0 quantity, 1 name, 2 formatted total, 3 product id, 4
                ' observation and 5 position. bt_aceitar_Click reads the cells by these indexes.
                Dim wArray As String() = New String() {wQuant, wNomeProduto, wValorTotal.ToString("C"), wIdProduto, wObservacao, rdr.GetString(5)}
                dbg_produto.Rows.Add(wArray)
            End While
        Catch ex As Exception
            ' The panel is cleared so a half-loaded order cannot be accepted.
            WConexao.Close()
            Limpar_Dados_Pedido()
            MsgBox("Sem conexão com base de dados. Tente novamente.", MsgBoxStyle.Information + vbOKOnly, "Conexão falha.")
        End Try
        WConexao.Close()

        ' Fill opens and closes a closed connection by itself, so these three queries work after
        ' the Close above. Any obs_cliente row for the phone shows the warning.
        Dim comando1 As New MySql.Data.MySqlClient.MySqlDataAdapter("Select * from obs_cliente where telefone_cliente = @telefone_cliente", WConexao)
        comando1.SelectCommand.Parameters.AddWithValue("@telefone_cliente", lbl_telefone.Text)
        Dim dt2 As New DataTable
        comando1.Fill(dt2)
        If dt2.Rows.Count > 0 Then
            aviso.Visible = True
        Else
            aviso.Visible = False
        End If

        ' The restaurant id comes from lbl_cod_empresa, which Carregar_Dados_Conexao fills.
        Dim comando2 As New MySql.Data.MySqlClient.MySqlDataAdapter("Select * from favorito where id_cliente = @id_cliente and id_restaurante = @id_restaurante", WConexao)
        comando2.SelectCommand.Parameters.AddWithValue("@id_cliente", lbl_id_cliente.Text)
        comando2.SelectCommand.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)
        Dim dt3 As New DataTable
        comando2.Fill(dt3)
        If dt3.Rows.Count > 0 Then
            pct_coracao.Visible = True
        Else
            pct_coracao.Visible = False
        End If

        ' Counts every order from this phone at this restaurant, the current one included: three
        ' rows show "3".
        Dim comando3 As New MySql.Data.MySqlClient.MySqlDataAdapter("Select * from delivery_a where telefone_cliente = @telefone_cliente and id_restaurante = @id_restaurante", WConexao)
        comando3.SelectCommand.Parameters.AddWithValue("@telefone_cliente", lbl_telefone.Text)
        comando3.SelectCommand.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)
        Dim dt4 As New DataTable
        comando3.Fill(dt4)
        If dt4.Rows.Count > 0 Then
            lbl_pedidos_deste_cliente.Text = dt4.Rows.Count
        Else
            lbl_pedidos_deste_cliente.Text = "0"
        End If
        ' The status check runs before polling resumes.
        Verificar_Status_Pedido()
        Timer1.Enabled = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills MyConex before each connect call, since Conexao_Mysql and Conexao_MysqlK take their
    ''' settings from it. Label24 shows the message left by the local attempt.
    ''' </summary>
    Public Sub Carregar_Dados_Conexao()
        vLocal_Acesso = "localhost"
        MyConex.Driver = "{MySQL ODBC 3.51 Driver}"
        MyConex.Name = "Conexão com Mysql"
        MyConex.Host = vLocal_Acesso
        MyConex.User = "root"
        MyConex.Senha = "YOUR_LOCAL_DB_PASSWORD"
        MyConex.Porta = 40005

        MyConex.Banco = "QueroMais"
        Call Conexao_Mysql()
        Label24.Text = MyConex.MensConex


        ' These online settings are repeated in Conectar_ao_Welriza, so a change here must be
        ' made there too.
        vLocalAcessoK = "pedidos-online.example"
        MyConex.DriverK = "{MySQL ODBC 3.51 Driver}"
        MyConex.NameK = "Conexão com Mysql"
        MyConex.HostK = "www.pedidos-online.example"
        MyConex.UserK = "db_user"
        MyConex.SenhaK = "YOUR_DB_PASSWORD"
        MyConex.PortaK = 3306

        MyConex.BancoK = "evrevo_evrevo"
        Call Conexao_MysqlK()

        ' From here on, errors are skipped. vStatusRede becomes "ok" only when the restaurant row
        ' is found, and without it Timer1 never polls for new orders; a failed query says so.
        On Error Resume Next
        ' The restaurant is chosen by the id in cmb_key.Text.
        wInstSql = "Select * from restaurante where id_restaurante = @id_restaurante"
        Dim vCarregaRestaurante As New MySql.Data.MySqlClient.MySqlDataAdapter(wInstSql, WConexao)
        vCarregaRestaurante.SelectCommand.Parameters.AddWithValue("@id_restaurante", cmb_key.Text)
        Dim dt1 As New DataTable
        vCarregaRestaurante.Fill(dt1)
        ' A match fills the restaurant globals used elsewhere and sets vStatusRede. With no match,
        ' vStatusRede keeps its previous value.
        If dt1.Rows.Count > 0 Then
            lbl_cod_empresa.Text = dt1.Rows(0)("id_restaurante").ToString
            vCodigoEmpresa = dt1.Rows(0)("id_restaurante").ToString
            vCod_Empresa = dt1.Rows(0)("id_restaurante").ToString
            lbl_nome_empresa.Text = dt1.Rows(0)("nome_fantasia_restaurante").ToString
            vNomeFantasia = dt1.Rows(0)("nome_fantasia_restaurante").ToString
            vEndereco = dt1.Rows(0)("endereco_restaurante").ToString
            vBairro = dt1.Rows(0)("bairro_restaurante").ToString
            vCidade = dt1.Rows(0)("cidade_restaurante").ToString
            vTelefone = dt1.Rows(0)("telefone_restaurante").ToString
            vStatusRede = "ok"
        End If
        If Err.Number <> 0 Then
            Mostrar_Falha_Conexao()
        End If
    End Sub

    ''' <summary>
    ''' Reconnects only the online side, leaving the local settings and restaurant data untouched.
    ''' </summary>
    Private Sub Conectar_ao_Welriza()
        vLocalAcessoK = "pedidos-online.example"
        MyConex.DriverK = "{MySQL ODBC 3.51 Driver}"
        MyConex.NameK = "Conexão com Mysql"
        MyConex.HostK = "www.pedidos-online.example"
        MyConex.UserK = "db_user"
        MyConex.SenhaK = "YOUR_DB_PASSWORD"
        MyConex.PortaK = 3306
        MyConex.BancoK = "evrevo_evrevo"
        Call Conexao_MysqlK()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The clock label updates on every tick, whether or not polling runs.
        lbl_hora.Text = DateTime.Now.ToLongTimeString

        ' Polling needs the button text to equal "RESTAURANTE ABERTO" exactly and vStatusRede to
        ' be "ok".
        If bt_status_restaurante.Text = "RESTAURANTE ABERTO" And vStatusRede = "ok" Then
            Call Carregar_Pedidos_Novos()
        End If
        ' The label text is compared as a number. The sound repeats on every tick while the count
        ' is above zero, so the "0" and "-1" written during accept keep it quiet until
        ' Carregar_Pedidos_Novos updates the count.
        If lbl_quantidade_pedidos.Text > 0 Then
            My.Computer.Audio.Play("c:\evrevo\som.wav")
        End If
    End Sub

    ''' <summary>
    ''' Answering No returns at once. Otherwise the close is logged with the current status text and
    ''' time, the restaurant status is set to '0', and the form closes.
    ''' </summary>
    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Try
            vPergunta = MsgBox("Deseja realmente fechar o gestor de pedido?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Fechar o gestor?")
            If vPergunta = vbNo Then
                Exit Sub
            End If
            vLog = "Gestor FECHADO pelo estabelecimento com status " & bt_status_restaurante.Text & " às " & Now
            ' Text values are run through MySqlHelper.EscapeString because the statement is built
            ' by concatenation.
            wInstSql = "insert into log_comercio(id_restaurante,data,historico,nome_restaurante) values ('" & MySqlHelper.EscapeString(lbl_cod_empresa.Text) & "','" & Format(Now, "yyyy/MM/dd") & "', '" & MySqlHelper.EscapeString(vLog) & "','" & MySqlHelper.EscapeString(lbl_nome_empresa.Text) & "')"
            Rotina_IAE_Evrevo()
            vLog = ""

            ' An exception from the status update keeps the form open with a message. An exception
            ' anywhere else in the outer block still closes the form.
            Try
                wInstSql = "update restaurante Set status_restaurante = '0' where id_restaurante = '" & MySqlHelper.EscapeString(lbl_cod_empresa.Text) & "'"
                Rotina_IAE_Evrevo()
            Catch ex As Exception
                MsgBox("Sem conexão com base de dados. Tente novamente.", vbInformation, "Conexão falha.")
                Exit Sub
            End Try
            Me.Close()
        Catch ex As Exception
            Me.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Does nothing when no order is loaded. The button is disabled at once so a second click
    ''' cannot accept the same order twice, and nothing in this method turns it back on.
    ''' </summary>
    Private Sub bt_aceitar_Click(sender As Object, e As EventArgs) Handles bt_aceitar.Click
        If lbl_pedido.Text = "" Then
            Exit Sub
        End If
        bt_aceitar.Enabled = False
        txt_id_ncomanda.Text = ""
        ' Status '2' and the accept time are written to the order row matched by its unique key.
        wInstSql = "update delivery_a set horario_aceite_recusa = '" & Format(Now, "yyyy/MM/dd HH:mm:ss") & "', status_pedido = '2' where chave_unica = '" & MySqlHelper.EscapeString(lbl_pedido.Text) & "'"
        Rotina_IAE_Evrevo()
        'Descobrindo o proximo numero de comanda
        lbl_quantidade_pedidos.Text = "0"
        wConexaoLocal.Open()
        wInstSql = "Select * from empresa"
        Dim vCarrEmpresa As New MySql.Data.MySqlClient.MySqlDataAdapter(wInstSql, wConexaoLocal)
        Dim dt12 As New DataTable
        vCarrEmpresa.Fill(dt12)
        ' proxima_comanda is padded to nine digits, so "57" becomes "000000057". The update below
        ' writes the next number, CInt of that text plus 1, which is 58. With no empresa row the
        ' text stays empty and CInt throws.
        If dt12.Rows.Count > 0 Then
            txt_id_ncomanda.Text = dt12.Rows(0)("proxima_comanda").ToString
            txt_id_ncomanda.Text = txt_id_ncomanda.Text.PadLeft(9, "0")
        End If
        wConexaoLocal.Close()
        ' For example, a stored 57 is shown as "000000057" and the table is advanced to 58 before
        ' the header and items use "000000057".
        wInstSql = "update empresa set proxima_comanda = '" & CInt(txt_id_ncomanda.Text) + 1 & "'"

        Rotina_IAE_Local()

        'Cliente nao vai mais ter telefone com mascara no padrao, por isso tirados as mascaras para inserir no banco conforme o PHP faz
        vNumeroTelefone = Replace(lbl_telefone.Text, "(", "")
        vNumeroTelefone = Replace(vNumeroTelefone, ")", "")
        vNumeroTelefone = Replace(vNumeroTelefone, " ", "")
        vNumeroTelefone = Replace(vNumeroTelefone, "-", "")

        ' The local header is keyed by the padded ticket number and the order's unique key.
        ' horario_entrega takes the pickup time label, which is empty when the customer does not
        ' pick up.
        wInstSql = "insert into delivery(telefone,valor,pago,id_usuario_atendente,id_usuario_motoboy,horario_pedido," & _
                                                "status_acompanhamento, status_pago_motoboy,valor_taxa,id_comanda,id_entrega,maquina_cartao," & _
                                                "troco_para,observacao,status_retirada,nome_cliente,id_fornecedor, razao_social,forma_pgto," & _
                                                "txt_endereco_retira,txt_bairro_retira,cmb_bairro_retira,txt_taxa_retira,chave_unica,horario_entrega) values " & _
                                                "('" & MySqlHelper.EscapeString(vNumeroTelefone) & "', '" & Replace(lbl_subtotal.Text, ",", ".") & "','Nao','Evrevo','" & _
                                                "','" & Format(Now, "HH:mm") & "', 'Aberto','Nao','" & Replace(lbl_taxa_entrega.Text, ",", ".") & "', '" & txt_id_ncomanda.Text & "','" & _
                                                "', '" & "','" & "','" & MySqlHelper.EscapeString(lbl_observacao.Text) & "','A','" & MySqlHelper.EscapeString(lbl_cliente.Text) & "','" & _
                                                "','" & "', '" & "','" & "','" & "','" & "','0','" & _
                                                MySqlHelper.EscapeString(lbl_pedido.Text) & "','" & MySqlHelper.EscapeString(lbl_horario_retira.Text) & "')"

        Rotina_IAE_Local()
        'gravando os produtos do pedido do cliente na comanda_b
        For xLinha As Integer = 0 To dbg_produto.RowCount - 1
            If dbg_produto.Rows(xLinha).Cells(1).Value <> "" Then
                wInstSql = "Select * from produto where id_produto = @id_produto"
                Dim vCarrProduto As New MySql.Data.MySqlClient.MySqlDataAdapter(wInstSql, wConexaoLocal)
                vCarrProduto.SelectCommand.Parameters.AddWithValue("@id_produto", dbg_produto.Rows(xLinha).Cells(3).Value & "")
                Dim dt8 As New DataTable
                vCarrProduto.Fill(dt8)
                If dt8.Rows.Count > 0 Then
                    ' The unit price is the row total divided by the quantity: a total of 30 for a
                    ' quantity of 2 gives 15.
                    Dim vValorUnitario As Double = CDbl(dbg_produto.Rows(xLinha).Cells(2).Value) / CDbl(dbg_produto.Rows(xLinha).Cells(0).Value)
                    Dim vValorTotal As Double = CDbl(dbg_produto.Rows(xLinha).Cells(2).Value)
                    ' Numbers have their commas replaced by dots so the SQL text reads as decimals
                    ' in any culture. Unit, output port and family come from the local product
                    ' row.
                    wInstSql = "insert into comanda_b_temp (id_referencia,id_usuario,quantidade,id_produto,observacao,data_emissao,pago,impresso,valor_unitario,valor_total, baixa_estoque,um,id_caixa,descricao_produto,id_comanda,codigo_barras,porta_saida,pedido_app,id_mesa,horario_lcto,cliente_retira,id_familia, turno,imp_compl,status_compl,id_fornecedor,razao_social,taxa_servico,viagem) values" & _
                                   " ('" & MySqlHelper.EscapeString(vNumeroTelefone) & "','" & "Evrevo" & "', '" & Replace(dbg_produto.Rows(xLinha).Cells(0).Value, ",", ".") & "','" & MySqlHelper.EscapeString(dbg_produto.Rows(xLinha).Cells(3).Value & "") & "', " & _
                                    "'" & MySqlHelper.EscapeString(dbg_produto.Rows(xLinha).Cells(4).Value & "") & "', '" & Format(Now, "yyyy/MM/dd") & "','" & "Nao" & "','" & "Nao" & "'," & _
                                    "'" & Replace(vValorUnitario, ",", ".") & "', " & _
                                    "'" & Replace(vValorTotal, ",", ".") & "','" & "Nao" & "','" & dt8.Rows(0)("um").ToString & "','" & "" & "', " & _
                                    "'" & MySqlHelper.EscapeString(dbg_produto.Rows(xLinha).Cells(1).Value & "") & "','" & txt_id_ncomanda.Text & "','" & "" & "','" & dt8.Rows(0)("porta_saida").ToString & "', " & _
                                    "'" & "K" & "','" & "" & "','" & Format(Now, "HH:mm") & "','" & lbl_cliente_retira.Text & "','" & dt8.Rows(0)("id_familia").ToString & "', " & _
                                    "'" & "" & "','" & "" & "','" & "Nao" & "','" & "" & "','" & "" & "','" & "Sim" & "','" & "Nao" & "')"

                    Rotina_IAE_Local()
                End If
            End If
        Next

        ' The push is sent only when the origin is exactly "welriza", with that casing.
        If lbl_origem_pedido.Text = "welriza" Then
            ' vStatusPedido is set before Enviar_Push is called.
            vStatusPedido = "Obrigado. Seu pedido acabou de ser ACEITO por " & lbl_nome_empresa.Text & ". Logo, logo você estará recebendo."
            Enviar_Push()
        End If

        ' Copies are printed only when vQtdeViasWelriza is above zero.
        If vQtdeViasWelriza > 0 Then

            Imprimir_Vias()
        End If
        ' wStatusPedCliente is set to "Confirmado" before Enviar_Email is called.
        wStatusPedCliente = "Confirmado"
        Enviar_Email()
        ' "-1" marks the count as stale until Carregar_Pedidos_Novos reloads the pending orders.
        lbl_quantidade_pedidos.Text = "-1"
        Call Carregar_Pedidos_Novos()
    End Sub

End Class
