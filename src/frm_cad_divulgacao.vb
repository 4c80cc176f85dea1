' Lets the company request a paid broadcast message and files it for approval. On load, three
' ADODB queries count each audience: this company's meus_pedidos rows, city clients with a push
' token, and all city clients. Each count is priced as count times vVALOR_MENSAGEM and shown in
' labels. Saving reads the chosen option's price back from its label, inserts a divulgacao row
' through a separate MySQL connection, and then clears the inputs. Buttons and function keys reach
' the same routines.
Imports ADODB

Public Class frm_cad_divulgacao
    ''' <summary>
    ''' Shown in the help form by both the help button and F7.
    ''' </summary>
    Private Const vINFO_DIVULGACAO As String = "Escolha quem recebe (Push, Meus Clientes ou Geral), escreva a mensagem e a data agendada. O valor é o número de pessoas vezes o valor por mensagem. A divulgação é enviada depois de aprovada."
    Private Sub bt_limpar_Click(sender As Object, e As EventArgs) Handles bt_limpar.Click
        Rotina_Limpar_Form()
    End Sub
    ''' <summary>
    ''' Counts and costs are filled in Load and stay as they are, so the next request is priced too.
    ''' </summary>
    Private Sub Rotina_Limpar_Form()
        ' Resets only the inputs, and the selected audience goes back to push.
        dt_data_emissao.Value = Now
        txt_mensagem.Text = ""
        opt_push.Checked = True
        dt_data_agendada.Value = Now
    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub

    Private Sub frm_cad_divulgacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each query reuses the shared TB recordset and only its RecordCount is read. The label
        ' text is parsed back to price it, so 40 rows with vVALOR_MENSAGEM at 0.25 show 10.
        TB = AbrirConsulta("Select * from meus_pedidos where id_restaurante = ?", vCod_Empresa)
        lbl_n_meus_clientes.Text = TB.RecordCount
        lbl_valor_meus_clientes.Text = CInt(lbl_n_meus_clientes.Text) * vVALOR_MENSAGEM
        ' Counts only city clients whose token_push is non-empty, so this is never larger than the
        ' general count below.
        TB = AbrirConsulta("Select * from cliente where cidade_cliente = ? and token_push <> ''", vCIDADE_RESTAURANTE)
        lbl_n_push.Text = TB.RecordCount
        lbl_valor_push.Text = CInt(lbl_n_push.Text) * vVALOR_MENSAGEM
        TB = AbrirConsulta("Select * from cliente where cidade_cliente = ?", vCIDADE_RESTAURANTE)
        lbl_n_geral.Text = TB.RecordCount
        lbl_valor_geral.Text = CInt(lbl_n_geral.Text) * vVALOR_MENSAGEM
        Call DefinirCantosArredondadosEmTodosOsPanels()
    End Sub

    ''' <summary>
    ''' Binds each value, in order, to a "?" placeholder as a Unicode string and returns the opened
    ''' recordset.
    ''' </summary>
    Private Function AbrirConsulta(ByVal vSql As String, ByVal ParamArray vValores() As Object) As Recordset
        Dim cmd As New ADODB.Command
        cmd.let_ActiveConnection(ConexaoK)
        cmd.CommandText = vSql
        For Each vValor As Object In vValores
            Dim vTexto As String = CStr(vValor)
            ' Size is at least 1 so that an empty value still forms a valid variable-length
            ' parameter.
            cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, Math.Max(vTexto.Length, 1), vTexto))
        Next
        Dim rs As New Recordset
        ' A client-side cursor makes RecordCount return the real row count, which Load depends on.
        rs.CursorLocation = CursorLocationEnum.adUseClient
        rs.Open(cmd, Type.Missing, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        Return rs
    End Function

    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        Dim radiusAval As Integer = 15 ' Defina o valor desejado para o raio aqui

        ' Loop através dos controles no formulário e aplica os cantos arredondados apenas aos paineis
        For Each ctrl As Control In Me.Controls
            ' Only direct children of the form are visited, so panels inside other containers keep
            ' square corners.
            If TypeOf ctrl Is Panel Then
                DefinirCantosArredondados(DirectCast(ctrl, Panel), radiusAval)
            End If
        Next
    End Sub

    Private Sub bt_salvar_Click(sender As Object, e As EventArgs) Handles bt_salvar.Click
        Rotina_Salvar()
    End Sub
    Private Sub Rotina_Salvar()
        ' An empty message returns silently and nothing is saved.
        If txt_mensagem.Text = "" Then
            Exit Sub
        End If
        Dim vTipo As String
        Dim vValor As Double
        ' The tipo codes are "0" for push, "1" for own clients and "2" for general.
        If opt_push.Checked = True Then
            vTipo = "0"
            ' The price comes from the label filled in Load and is converted back from text.
            vValor = lbl_valor_push.Text
        ElseIf opt_meus_clientes.Checked = True Then
            vTipo = "1"
            vValor = lbl_valor_meus_clientes.Text
        ElseIf opt_geral.Checked = True Then
            vTipo = "2"
            vValor = lbl_valor_geral.Text
        End If
        ' status and aprovado both start at '0', so the row waits for approval.
        sql = "insert into divulgacao (data_solicitacao,id_restaurante,nome_restaurante,mensagem,valor,status,data_agendada,tipo,aprovado) values (@data_solicitacao, @id_restaurante, @nome_restaurante, @mensagem, @valor, '0', @data_agendada, @tipo, '0')"
        WConexao.Open()
        Try
            WComando = New MySql.Data.MySqlClient.MySqlCommand(sql, WConexao)
            ' Dates are sent as year, month and day text, and the time of day is dropped.
            WComando.Parameters.AddWithValue("@data_solicitacao", Format(dt_data_emissao.Value, "yyyy/MM/dd"))
            WComando.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
            WComando.Parameters.AddWithValue("@nome_restaurante", frm_abertura.lbl_nome_empresa.Text)
            WComando.Parameters.AddWithValue("@mensagem", txt_mensagem.Text)
            ' The Double becomes text in the current culture, then a comma becomes a dot, so 12,5
            ' is sent as 12.5.
            WComando.Parameters.AddWithValue("@valor", Replace(vValor, ",", "."))
            WComando.Parameters.AddWithValue("@data_agendada", Format(dt_data_agendada.Value, "yyyy/MM/dd"))
            WComando.Parameters.AddWithValue("@tipo", vTipo)
            WComando.ExecuteNonQuery()
        Finally
            WConexao.Close()
        End Try
        Call Rotina_Limpar_Form()
        MsgBox("Sua divulgação foi enviada para aprovação.", vbInformation, "Informação.")
    End Sub

    Private Sub bt_excluir_Click(sender As Object, e As EventArgs) Handles bt_excluir.Click
        frm_mensagem.MdiParent = frm_menu
        frm_mensagem.Show()
        ' The label is filled after Show, once the help form exists.
        frm_mensagem.lbl_mensagem.Text = vINFO_DIVULGACAO
    End Sub

    Private Sub bt_pesquisar_Click(sender As Object, e As EventArgs) Handles bt_pesquisar.Click
        frm_pesq_divulgacao.MdiParent = frm_menu
        frm_pesq_divulgacao.Show()
    End Sub

    Private Sub frm_cad_divulgacao_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' These shortcuts mirror the buttons: F2 saves, F7 shows help, F4 searches, F5 clears and
        ' Esc closes.
        If e.KeyCode = Keys.F2 Then
            Call Rotina_Salvar()
        ElseIf e.KeyCode = Keys.F7 Then
            frm_mensagem.MdiParent = frm_menu
            frm_mensagem.Show()
            frm_mensagem.lbl_mensagem.Text = vINFO_DIVULGACAO
        ElseIf e.KeyCode = Keys.F4 Then
            frm_pesq_divulgacao.MdiParent = frm_menu
            frm_pesq_divulgacao.Show()
        ElseIf e.KeyCode = Keys.F5 Then
            Rotina_Limpar_Form()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frm_cad_divulgacao_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Every activation restores the form to normal size, undoing a minimize or maximize.
        Me.WindowState = FormWindowState.Normal
    End Sub

End Class
