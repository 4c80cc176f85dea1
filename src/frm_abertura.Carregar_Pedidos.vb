' Runs the order-desk form. At load it opens the database connections, checks the build version
' and the restaurant's lock flag, and fills today's opening hours and the open/closed button
' before drawing the order list. The list is a panel of label tiles, one per order row, built by
' three loaders that differ only in their query and in whether they clear the panel first.
' Clicking a tile stores the order key in vChaveUnica and hands off to ConsultarPedido. WConexao
' is shared: each loader opens it and closes it itself. Verificar_Status_Pedido maps the status
' label to the action buttons, and Enviar_Push notifies a customer of vStatusPedido by phone
' number.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Text
Imports System.Drawing.Printing

Partial Public Class frm_abertura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that methods with a Handles clause can attach to its print events.
    ''' </summary>
    Dim WithEvents ImpPedido As PrintDocument

    ''' <summary>
    ''' Builds the designer controls only; all data loading waits for the Load event.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sends a push notification carrying vStatusPedido to the customer whose phone is in
    ''' lbl_telefone. Nothing is sent when the phone label is empty or no cliente row matches, and
    ''' with several matches only the first row's token is used. There is no error handling here, so
    ''' a failed query or HTTP call raises to the caller.
    ''' </summary>
    Private Sub Enviar_Push()

        Dim Token As String


        If lbl_telefone.Text <> "" Then

            wInstSql = "Select * from cliente where telefone_cliente = @telefone_cliente"
            Dim da1 As MySqlDataAdapter
            Dim Dt1 As DataTable
            da1 = New MySqlDataAdapter(wInstSql, WConexao)
            da1.SelectCommand.Parameters.AddWithValue("@telefone_cliente", lbl_telefone.Text)
            Dt1 = New DataTable
            ' The adapter opens and closes WConexao itself when the connection is closed, so no
            ' explicit Open is needed here, unlike the loaders below.
            da1.Fill(Dt1)

            If Dt1.Rows.Count > 0 Then

                Token = Dt1.Rows(0).Item("token_push").ToString

                ' A form-encoded body with two fields, token and msg, matching the ContentType set
                ' below.
                Dim strPOST = "token=" & Token & "&msg=" & vStatusPedido

                Dim request As System.Net.WebRequest

                request = System.Net.WebRequest.Create("http://push.example/admin/aplicativo/enviaPush.php")

                request.Method = "POST"

                Dim byte1 As Byte() = Encoding.UTF8.GetBytes(strPOST)

                request.ContentType = "application/x-www-form-urlencoded"
                ' ContentLength is the byte count after UTF-8 encoding, which exceeds the
                ' character count when the message has accented letters.
                request.ContentLength = byte1.Length

                ' The body is written and the request stream closed before GetResponse, which
                ' sends the request and waits for the reply.
                Dim newStream As Stream = request.GetRequestStream()

                newStream.Write(byte1, 0, byte1.Length)
                newStream.Close()

                'Pega a resposta
                Dim response As System.Net.WebResponse

                response = request.GetResponse()

                newStream = response.GetResponseStream()

                'Ler stream
                Dim reader As StreamReader = New StreamReader(newStream)

                ' The reply body is read to the end and discarded; only a failure matters, and it
                ' raises as an exception.
                reader.ReadToEnd()

                reader.Close()
                newStream.Close()
                response.Close()

            End If

        End If

    End Sub

    ''' <summary>
    ''' First enables all five action buttons, then disables some by status text. "0" leaves only
    ''' accept and reject; "2" or "3" disable accept and reject; "4" also disables delivery, leaving
    ''' Button3 and finish. Any other text, such as "1" or "5", leaves all five enabled.
    ''' </summary>
    Private Sub Verificar_Status_Pedido()

        bt_aceitar.Enabled = True
        bt_recusar.Enabled = True
        bt_entregar.Enabled = True
        Button3.Enabled = True
        bt_finalizar.Enabled = True

        If lbl_status_pedido.Text = "0" Then
            bt_entregar.Enabled = False
            Button3.Enabled = False
            bt_finalizar.Enabled = False
        Else

            If lbl_status_pedido.Text = "2" Or lbl_status_pedido.Text = "3" Then
                bt_aceitar.Enabled = False
                bt_recusar.Enabled = False
            Else
                If lbl_status_pedido.Text = "4" Then
                    bt_aceitar.Enabled = False
                    bt_recusar.Enabled = False
                    bt_entregar.Enabled = False
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' The steps run in this order: connections and weekday, then version and lock checks that can
    ''' end the program, then hours and the open caption, and last the order list, which needs that
    ''' caption already set.
    ''' </summary>
    Private Sub frm_abertura_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lbl_mensagem.Visible = False

        WConexao = New MySqlConnection(caminho)
        wConexaoLocal = New MySqlConnection(wCaminhoLocal)
        ' DayOfWeek counts from Sunday as 0 to Saturday as 6, and this number picks the column
        ' suffix used below.
        vDIA_DA_SEMANA = Now.DayOfWeek

        ' Runs before On Error Resume Next, so an error raised here is not skipped the way errors
        ' in the steps below are.
        cmb_key.DataSource = Class_ler_arquivo.lerArquivo("c:\evrevo\key.txt", ",")

        ' From here on, any runtime error in frm_abertura_Load is skipped and the next statement runs. A
        ' missing logo, a failed query or an unparsable time leaves the affected fields unset
        ' without stopping the form.
        On Error Resume Next

        pct_imagem.Image = Image.FromFile("c:\evrevo\logo.jpg")

        Carregar_Dados_Conexao()

        ' The version of this build, compared with empresa.versao_gestor below.
        vVersao_Gestor = "1"

        wInstSql = "Select * from empresa"
        Dim da1 As MySqlDataAdapter
        Dim Dt1 As DataTable
        da1 = New MySqlDataAdapter(wInstSql, WConexao)
        Dt1 = New DataTable
        da1.Fill(Dt1)

        If Dt1.Rows.Count > 0 Then
            vVALOR_MENSAGEM = Dt1.Rows(0).Item("valor_mensagem").ToString
            ' On a mismatch it starts the external updater and ends the process at once with End,
            ' so nothing after this runs. Only the first empresa row is checked.
            If Dt1.Rows(0).Item("versao_gestor") <> vVersao_Gestor Then
                Process.Start("c:\somer\atualiza.exe")
                End
            End If
        End If

        wInstSql = "Select * from restaurante where id_restaurante = @id_restaurante"
        Dim da2 As MySqlDataAdapter
        Dim Dt2 As DataTable
        da2 = New MySqlDataAdapter(wInstSql, WConexao)
        ' The restaurant id is read from lbl_cod_empresa at this point; the three loaders filter
        ' by the same label.
        da2.SelectCommand.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)
        Dt2 = New DataTable
        da2.Fill(Dt2)

        If Dt2.Rows.Count > 0 Then

            vCNPJ_Restaurante = Dt2.Rows(0).Item("cnpj_restaurante").ToString


            'REALIZA A VERIFICAÇÃO DA REDE DE SEGURANÇA PARA SABER SE O RESTAURANTE PERMANECE ABERTO

            If Dt2.Rows(0).Item("bloqueio_restaurante").ToString = "1" Then

                ' Each weekday reads its own four columns. On a Wednesday (3) the _qua columns are
                ' used, and a stored time such as 18:30:00 is parsed to a date and shown as
                ' "18:30".
                If vDIA_DA_SEMANA = "0" Then
                    dt_abre_1.Text = Date.Parse(Dt2.Rows(0).Item("abre_1_dom").ToString).ToString("HH:mm")
                    dt_fecha_1.Text = Date.Parse(Dt2.Rows(0).Item("fecha_1_dom").ToString).ToString("HH:mm")
                    dt_abre_2.Text = Date.Parse(Dt2.Rows(0).Item("abre_2_dom").ToString).ToString("HH:mm")
                    dt_fecha_2.Text = Date.Parse(Dt2.Rows(0).Item("fecha_2_dom").ToString).ToString("HH:mm")
                Else
                    If vDIA_DA_SEMANA = "1" Then
                        dt_abre_1.Text = Date.Parse(Dt2.Rows(0).Item("abre_1_seg").ToString).ToString("HH:mm")
                        dt_fecha_1.Text = Date.Parse(Dt2.Rows(0).Item("fecha_1_seg").ToString).ToString("HH:mm")
                        dt_abre_2.Text = Date.Parse(Dt2.Rows(0).Item("abre_2_seg").ToString).ToString("HH:mm")
                        dt_fecha_2.Text = Date.Parse(Dt2.Rows(0).Item("fecha_2_seg").ToString).ToString("HH:mm")
                    Else
                        If vDIA_DA_SEMANA = "2" Then
                            dt_abre_1.Text = Date.Parse(Dt2.Rows(0).Item("abre_1_ter").ToString).ToString("HH:mm")
                            dt_fecha_1.Text = Date.Parse(Dt2.Rows(0).Item("fecha_1_ter").ToString).ToString("HH:mm")
                            dt_abre_2.Text = Date.Parse(Dt2.Rows(0).Item("abre_2_ter").ToString).ToString("HH:mm")
                            dt_fecha_2.Text = Date.Parse(Dt2.Rows(0).Item("fecha_2_ter").ToString).ToString("HH:mm")
                        Else
                            If vDIA_DA_SEMANA = "3" Then
                                dt_abre_1.Text = Date.Parse(Dt2.Rows(0).Item("abre_1_qua").ToString).ToString("HH:mm")
                                dt_fecha_1.Text = Date.Parse(Dt2.Rows(0).Item("fecha_1_qua").ToString).ToString("HH:mm")
                                dt_abre_2.Text = Date.Parse(Dt2.Rows(0).Item("abre_2_qua").ToString).ToString("HH:mm")
                                dt_fecha_2.Text = Date.Parse(Dt2.Rows(0).Item("fecha_2_qua").ToString).ToString("HH:mm")
                            Else
                                If vDIA_DA_SEMANA = "4" Then
                                    dt_abre_1.Text = Date.Parse(Dt2.Rows(0).Item("abre_1_qui").ToString).ToString("HH:mm")
                                    dt_fecha_1.Text = Date.Parse(Dt2.Rows(0).Item("fecha_1_qui").ToString).ToString("HH:mm")
                                    dt_abre_2.Text = Date.Parse(Dt2.Rows(0).Item("abre_2_qui").ToString).ToString("HH:mm")
                                    dt_fecha_2.Text = Date.Parse(Dt2.Rows(0).Item("fecha_2_qui").ToString).ToString("HH:mm")
                                Else
                                    If vDIA_DA_SEMANA = "5" Then
                                        dt_abre_1.Text = Date.Parse(Dt2.Rows(0).Item("abre_1_sex").ToString).ToString("HH:mm")
                                        dt_fecha_1.Text = Date.Parse(Dt2.Rows(0).Item("fecha_1_sex").ToString).ToString("HH:mm")
                                        dt_abre_2.Text = Date.Parse(Dt2.Rows(0).Item("abre_2_sex").ToString).ToString("HH:mm")
                                        dt_fecha_2.Text = Date.Parse(Dt2.Rows(0).Item("fecha_2_sex").ToString).ToString("HH:mm")
                                    Else
                                        If vDIA_DA_SEMANA = "6" Then
                                            dt_abre_1.Text = Date.Parse(Dt2.Rows(0).Item("abre_1_sab").ToString).ToString("HH:mm")
                                            dt_fecha_1.Text = Date.Parse(Dt2.Rows(0).Item("fecha_1_sab").ToString).ToString("HH:mm")
                                            dt_abre_2.Text = Date.Parse(Dt2.Rows(0).Item("abre_2_sab").ToString).ToString("HH:mm")
                                            dt_fecha_2.Text = Date.Parse(Dt2.Rows(0).Item("fecha_2_sab").ToString).ToString("HH:mm")
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' Built from the picker texts, so a parse skipped by On Error Resume Next leaves
                ' that picker's earlier text in the summary.
                lbl_turnos.Text = "1º Turno: " & dt_abre_1.Text & " às " & dt_fecha_1.Text & "  |  2º Turno: " & dt_abre_2.Text & " às " & dt_fecha_2.Text

                ' "0" shows closed; any other value, including empty, shows open, and only the
                ' open caption lets the loaders run.
                If Dt2.Rows(0).Item("status_restaurante").ToString = "0" Then
                    bt_status_restaurante.Text = "RESTAURANTE FECHADO"
                    bt_status_restaurante.BackColor = Color.Red
                    bt_status_restaurante.ForeColor = Color.White
                Else
                    bt_status_restaurante.Text = "RESTAURANTE ABERTO"
                    bt_status_restaurante.BackColor = Color.Green
                    bt_status_restaurante.ForeColor = Color.White
                End If

                vCIDADE_RESTAURANTE = Dt2.Rows(0).Item("cidade_restaurante").ToString
                ' With On Error Resume Next active, a value CInt cannot convert leaves
                ' vQtdeViasWelriza unchanged.
                vQtdeViasWelriza = CInt(Dt2.Rows(0).Item("qtde_vias_welriza").ToString)
                vCod_Empresa = lbl_cod_empresa.Text

                ' The text is compared with 0 as a number, so "0" disables Button3 and any other
                ' number enables it.
                If Dt2.Rows(0).Item("qtde_vias_welriza").ToString = 0 Then
                    Button3.Enabled = False
                Else
                    Button3.Enabled = True
                End If

                vChave_Pix = Dt2.Rows(0).Item("chave_pix").ToString

            Else
                ' A bloqueio_restaurante value other than "1" lands here: the restaurant is shown
                ' closed, a message appears and End stops the program.
                bt_status_restaurante.Text = "RESTAURANTE FECHADO"
                bt_status_restaurante.BackColor = Color.Red
                bt_status_restaurante.ForeColor = Color.White
                ' Both buttons are disabled while the message box is open, before End closes the
                ' program.
                bt_status_restaurante.Enabled = False
                bt_gerenciador.Enabled = False
                MsgBox("Evrevo bloqueado. Entre em contato pelo telefone (00) 90000-0000 ou consulte sua revenda.", MsgBoxStyle.Information, "Que pena.")
                End

            End If
        End If

        ' The date is shown day first and the clock in 24-hour form.
        lbl_data.Text = Format(Now, "dd/MM/yyyy")
        lbl_hora.Text = Format(Now, "HH:mm:ss")

        ' Does nothing when the folder already exists, so the folder is created only on the first
        ' start.
        Directory.CreateDirectory("c:\Evrevo\fotos_evrevo")

        Carregar_Pedidos_Novos()

        ' Empties the detail panel, so no order is shown until a tile is clicked.
        Limpar_Dados_Pedido()

        ' After the first load, -1 ensures the next call of Carregar_Pedidos_Novos rebuilds the
        ' list, since any count of 0 or more exceeds -1.
        lbl_quantidade_pedidos.Text = "-1"

    End Sub

    ''' <summary>
    ''' Resets every order-detail field. Money labels return to "0,00" in comma-decimal form, the
    ''' warning and heart images are hidden, and the product grid is emptied.
    ''' </summary>
    Private Sub Limpar_Dados_Pedido()

        lbl_pedido.Text = ""
        lbl_cliente.Text = ""
        lbl_endereco.Text = ""
        lbl_bairro.Text = ""
        lbl_complemento.Text = ""
        lbl_cidade.Text = ""
        lbl_hora_aceite.Text = ""
        lbl_data_aceite.Text = ""
        lbl_forma_pagamento.Text = ""
        lbl_telefone.Text = ""
        lbl_cpf.Text = ""
        lbl_observacao.Text = ""
        lbl_cliente_retira.Text = ""
        lbl_emitir_cupom.Text = ""
        lbl_subtotal.Text = "0,00"
        lbl_taxa_entrega.Text = "0,00"
        lbl_total.Text = "0,00"
        lbl_troco_para.Text = "0,00"
        lbl_descricao_tp_cartao.Text = ""
        aviso.Visible = False
        pct_coracao.Visible = False
        lbl_origem_pedido.Text = ""
        lbl_as.Text = ""
        lbl_horario_retira.Text = ""

        dbg_produto.Rows.Clear()

    End Sub

    ''' <summary>
    ''' The banner for a failed connection; the next load of new orders that opens hides it.
    ''' </summary>
    Private Sub Mostrar_Falha_Conexao()
        lbl_mensagem.Visible = True
        ' Chr(13) splits the message over two lines.
        lbl_mensagem.Text = "Falha na conexão com o servidor. Verifique sua conexão com a internet." & Chr(13) & "E tente novamente em alguns instantes."
    End Sub

    ''' <summary>
    ''' Counts the restaurant's status "0" rows and rebuilds the tile list only when that count
    ''' exceeds the number stored in lbl_quantidade_pedidos. With the label at "2", a count of 3
    ''' rebuilds and a count of 2 skips. A count that falls to 1 updates the label without a
    ''' rebuild, so the next new order, giving 2, rebuilds again.
    ''' </summary>
    Private Sub Carregar_Pedidos_Novos()

        Try

            ' The button caption is the open/closed state. Every loader does nothing unless
            ' frm_abertura_Load set exactly this text, including when the restaurante query returned no
            ' rows.
            If bt_status_restaurante.Text = "RESTAURANTE ABERTO" Then

                ' MySqlCommand needs an open connection, unlike the adapter fills in Load.
                WConexao.Open()

                ' A successful open hides a failure banner left by an earlier attempt.
                lbl_mensagem.Visible = False

                'SEM FILTRO
                Dim SqlContagem As String
                SqlContagem = "SELECT COUNT(*) FROM delivery_a WHERE status_pedido = '0' and id_restaurante = @id_restaurante"

                Dim count As Integer

                Using cmd As New MySqlCommand(SqlContagem, WConexao)
                    cmd.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)
                    count = Convert.ToInt32(cmd.ExecuteScalar())
                End Using

                ' The label text is converted to a number for this comparison with count.
                If count > lbl_quantidade_pedidos.Text Then

                    ' Lists every order that is neither 5 (finished) nor 1 (refused), so waiting,
                    ' in-preparation and in-transport tiles appear together.
                    sql = "Select * from delivery_a where status_pedido <> '5' and status_pedido <> '1' and id_restaurante = @id_restaurante"

                    Using cmd2 As New MySqlCommand(sql, WConexao)
                        cmd2.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)

                        Using dr As MySqlDataReader = cmd2.ExecuteReader
                            ' The panel is cleared only after the reader opens, so a failed query
                            ' leaves the old tiles in place.
                            flow_pedidos.Controls.Clear()
                            While dr.Read
                                Dim Chave_Unica As String = dr.Item("chave_unica").ToString
                                Dim Nome_Cliente As String = dr.Item("nome_cliente").ToString
                                Dim Telefone As String = dr.Item("telefone_cliente").ToString
                                Dim Status_Pedido As String = dr.Item("status_pedido").ToString

                                Dim newlabel As New Label
                                With newlabel
                                    .Size = New Size(435, 85)
                                    AddHandler .Click, AddressOf Label_Click
                                    AddHandler .DoubleClick, AddressOf Label_DoubleClick
                                    .BackColor = Color.White
                                    .TextAlign = ContentAlignment.MiddleLeft
                                    ' The first Font call makes a bold copy, and the next one
                                    ' resizes it to 10 points while keeping the bold style.
                                    .Font = New Font(newlabel.Font, FontStyle.Bold)
                                    .Font = New Font(newlabel.Font.FontFamily, 10, newlabel.Font.Style)
                                    .BorderStyle = BorderStyle.Fixed3D
                                    .FlatStyle = FlatStyle.Flat
                                    ' Three lines separated by carriage returns: order key,
                                    ' customer name and phone.
                                    .Text = Chave_Unica & vbCr & Nome_Cliente & vbCr & Telefone
                                    .Visible = True
                                    ' The tile's Name carries the order key, which Label_Click
                                    ' reads back into vChaveUnica.
                                    .Name = Chave_Unica

                                    .ImageAlign = ContentAlignment.MiddleRight

                                    ' The status text is compared with numbers, so it is converted
                                    ' numerically; a value outside 0 to 5 gets no image.
                                    If Status_Pedido = 0 Then 'ABERTO
                                        .Image = Image.FromFile("c:\Evrevo\img_espera.jpg")
                                        lbl_quantidade_pedidos.Text += 1

                                    ElseIf Status_Pedido = 1 Then 'RECUSADO
                                        .Image = Image.FromFile("c:\Evrevo\img_recusado.jpg")
                                    ElseIf Status_Pedido = 2 Or Status_Pedido = 3 Then 'EM PREPARO
                                        .Image = Image.FromFile("c:\Evrevo\img_preparo.jpg")
                                    ElseIf Status_Pedido = 4 Then 'EM TRANSPORTE
                                        .Image = Image.FromFile("c:\Evrevo\img_Transporte.jpg")
                                    ElseIf Status_Pedido = 5 Then 'FINALIZADO
                                        .Image = Image.FromFile("c:\Evrevo\img_Finalizado.jpg")
                                    End If

                                End With

                                flow_pedidos.Controls.Add(newlabel)
                                ' Grows by one for each tile on every load; none of these methods
                                ' resets it.
                                vContadorPedido = vContadorPedido + 1

                            End While
                        End Using

                        ' Accept is re-enabled after a rebuild, before any tile is selected.
                        bt_aceitar.Enabled = True

                    End Using
                End If

                ' The label ends up holding the fresh count whether or not the list was rebuilt,
                ' replacing the increments made for each waiting tile.
                lbl_quantidade_pedidos.Text = count

                WConexao.Close()

            End If

        Catch ex As Exception
            ' A failed load is shown, and the tiles already on screen stay until the next one.
            Mostrar_Falha_Conexao()
        Finally
            ' Also closed on the success path above; closing an already closed connection does
            ' nothing, so this covers the error path.
            WConexao.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Shows every order issued today for the restaurant, whatever its status. Errors are swallowed
    ''' with no banner, and the count label is only incremented here, never replaced.
    ''' </summary>
    Private Sub FiltraTodosOsPedidos()

        Try

            If bt_status_restaurante.Text = "RESTAURANTE ABERTO" Then

                WConexao.Open()

                'SEM FILTRO
                sql = "Select * from delivery_a where id_restaurante = @id_restaurante and data_emissao = @data_emissao"

                Using cmd2 As New MySqlCommand(sql, WConexao)
                    cmd2.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)
                    ' Today's date as yyyy-MM-dd, a text form MySQL accepts for a date, so only
                    ' orders whose data_emissao is today match.
                    cmd2.Parameters.AddWithValue("@data_emissao", Format(Now, "yyyy-MM-dd"))

                    Using dr As MySqlDataReader = cmd2.ExecuteReader
                        flow_pedidos.Controls.Clear()
                        While dr.Read
                            Dim Chave_Unica As String = dr.Item("chave_unica").ToString
                            Dim Nome_Cliente As String = dr.Item("nome_cliente").ToString
                            Dim Telefone As String = dr.Item("telefone_cliente").ToString
                            Dim Status_Pedido As String = dr.Item("status_pedido").ToString

                            Dim newlabel As New Label
                            With newlabel
                                .Size = New Size(435, 85)
                                AddHandler .Click, AddressOf Label_Click
                                AddHandler .DoubleClick, AddressOf Label_DoubleClick
                                .BackColor = Color.White
                                .TextAlign = ContentAlignment.MiddleLeft
                                .Font = New Font(newlabel.Font, FontStyle.Bold)
                                .Font = New Font(newlabel.Font.FontFamily, 10, newlabel.Font.Style)
                                .BorderStyle = BorderStyle.Fixed3D
                                .FlatStyle = FlatStyle.Flat
                                .Text = Chave_Unica & vbCr & Nome_Cliente & vbCr & Telefone
                                .Visible = True
                                .Name = Chave_Unica

                                .ImageAlign = ContentAlignment.MiddleRight

                                If Status_Pedido = 0 Then 'ABERTO
                                    .Image = Image.FromFile("c:\Evrevo\img_espera.jpg")
                                    ' Counts the waiting tiles shown; CmbFiltrar_LostFocus
                                    ' sets the label to 0 first.
                                    lbl_quantidade_pedidos.Text += 1

                                ElseIf Status_Pedido = 1 Then 'RECUSADO
                                    .Image = Image.FromFile("c:\Evrevo\img_recusado.jpg")

                                ElseIf Status_Pedido = 2 Or Status_Pedido = 3 Then 'EM PREPARO
                                    .Image = Image.FromFile("c:\Evrevo\img_preparo.jpg")

                                ElseIf Status_Pedido = 4 Then 'EM TRANSPORTE
                                    .Image = Image.FromFile("c:\Evrevo\img_Transporte.jpg")

                                ElseIf Status_Pedido = 5 Then 'FINALIZADO
                                    .Image = Image.FromFile("c:\Evrevo\img_Finalizado.jpg")
                                End If

                            End With

                            flow_pedidos.Controls.Add(newlabel)
                            vContadorPedido = vContadorPedido + 1

                        End While
                    End Using

                    bt_aceitar.Enabled = True

                End Using

                WConexao.Close()

            End If

        Catch ex As Exception
        Finally
            WConexao.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same query as the new-order load but skips the count check and does not clear
    ''' flow_pedidos, so its tiles are added after whatever the panel already holds. Errors are
    ''' swallowed as in FiltraTodosOsPedidos.
    ''' </summary>
    Private Sub FiltrarPedidosPendentes()

        Try

            If bt_status_restaurante.Text = "RESTAURANTE ABERTO" Then

                WConexao.Open()

                sql = "Select * from delivery_a where status_pedido <> '5' and status_pedido <> '1' and id_restaurante = @id_restaurante"

                Using cmd2 As New MySqlCommand(sql, WConexao)
                    cmd2.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)

                    Using dr As MySqlDataReader = cmd2.ExecuteReader

                        While dr.Read
                            Dim Chave_Unica As String = dr.Item("chave_unica").ToString
                            Dim Nome_Cliente As String = dr.Item("nome_cliente").ToString
                            Dim Telefone As String = dr.Item("telefone_cliente").ToString
                            Dim Status_Pedido As String = dr.Item("status_pedido").ToString

                            Dim newlabel As New Label
                            With newlabel
                                .Size = New Size(435, 85)
                                AddHandler .Click, AddressOf Label_Click
                                AddHandler .DoubleClick, AddressOf Label_DoubleClick
                                .BackColor = Color.White
                                .TextAlign = ContentAlignment.MiddleLeft
                                .Font = New Font(newlabel.Font, FontStyle.Bold)
                                .Font = New Font(newlabel.Font.FontFamily, 10, newlabel.Font.Style)
                                .BorderStyle = BorderStyle.Fixed3D
                                .FlatStyle = FlatStyle.Flat
                                .Text = Chave_Unica & vbCr & Nome_Cliente & vbCr & Telefone
                                .Visible = True
                                .Name = Chave_Unica

                                .ImageAlign = ContentAlignment.MiddleRight

                                If Status_Pedido = 0 Then 'ABERTO
                                    .Image = Image.FromFile("c:\Evrevo\img_espera.jpg")
                                    ' Counts the waiting tiles shown; CmbFiltrar_LostFocus
                                    ' sets the label to 0 first.
                                    lbl_quantidade_pedidos.Text += 1

                                ElseIf Status_Pedido = 1 Then 'RECUSADO
                                    .Image = Image.FromFile("c:\Evrevo\img_recusado.jpg")

                                ElseIf Status_Pedido = 2 Or Status_Pedido = 3 Then 'EM PREPARO
                                    .Image = Image.FromFile("c:\Evrevo\img_preparo.jpg")

                                ElseIf Status_Pedido = 4 Then 'EM TRANSPORTE
                                    .Image = Image.FromFile("c:\Evrevo\img_Transporte.jpg")

                                ElseIf Status_Pedido = 5 Then 'FINALIZADO
                                    .Image = Image.FromFile("c:\Evrevo\img_Finalizado.jpg")
                                End If

                            End With

                            flow_pedidos.Controls.Add(newlabel)
                            vContadorPedido = vContadorPedido + 1

                        End While
                    End Using

                    bt_aceitar.Enabled = True

                End Using

                WConexao.Close()

            End If

        Catch ex As Exception
        Finally
            WConexao.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Selects a tile: its Name becomes vChaveUnica, the product grid is emptied, and
    ''' ConsultarPedido is called with that key already set.
    ''' </summary>
    Private Sub Label_Click(sender As Object, e As EventArgs)

        ' Cleared first, so a failing cast below leaves no stale key from the previous tile.
        vChaveUnica = ""

        Dim lblPedido As Label = CType(sender, Label)

        vChaveUnica = lblPedido.Name

        dbg_produto.Rows.Clear()

        ConsultarPedido()

    End Sub

    ''' <summary>
    ''' Turning Timer1 off and on again restarts its interval, so a double-click delays the next
    ''' tick by a full interval. Click fires before DoubleClick, so the order is already selected.
    ''' </summary>
    Private Sub Label_DoubleClick(sender As Object, e As EventArgs)

        Timer1.Enabled = False

        Timer1.Enabled = True

    End Sub

End Class
