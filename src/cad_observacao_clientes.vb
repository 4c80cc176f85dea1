''' <summary>
''' Keeps one free-text note per customer phone in the obs_cliente table, keyed by the phone shown
''' in lbl_telefone_cliente. A new phone in that label reloads the note into txt_observacao. The
''' save button writes the box back with an update or an insert, and the delete button removes the
''' phone's rows after a confirmation. Both writes open the shared WConexao themselves and close it
''' in Finally. Esc and the exit button close the form.
''' </summary>
Public Class cad_observacao_clientes

    Private Sub cad_observacao_clientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub

    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        ' Every panel placed directly on the form gets this same radius of 15.
        Dim raioBorda As Integer = 15

        ' Only panels placed directly on the form get rounded corners.
        For Each controle As Control In Me.Controls
            If TypeOf controle Is Panel Then
                DefinirCantosArredondados(DirectCast(controle, Panel), raioBorda)
            End If
        Next
    End Sub

    Private Sub Carregar_Observacao()
        ' The box is emptied first, so a phone with no stored note shows blank instead of the
        ' previous customer's text.
        txt_observacao.Text = ""
        Dim da As New MySqlDataAdapter("Select observacao from obs_cliente where telefone_cliente = @telefone_cliente", WConexao)
        da.SelectCommand.Parameters.AddWithValue("@telefone_cliente", lbl_telefone_cliente.Text)
        Dim dt As New DataTable
        da.Fill(dt)
        ' If several rows share the phone, only the first one is shown.
        If dt.Rows.Count > 0 Then
            txt_observacao.Text = dt.Rows(0)("observacao").ToString
        End If
    End Sub

    Private Sub Rotina_Salvar_Observacao()
        ' An empty box is refused with a message and gets focus back, so this routine never stores
        ' an empty note.
        If txt_observacao.Text <> "" Then
            ' One note per phone: an existing row is updated, otherwise one is inserted.
            Dim da As New MySqlDataAdapter("Select telefone_cliente from obs_cliente where telefone_cliente = @telefone_cliente", WConexao)
            da.SelectCommand.Parameters.AddWithValue("@telefone_cliente", lbl_telefone_cliente.Text)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                ' The update also rewrites nome_cliente from the label, so the stored name follows
                ' the latest save.
                sql = "update obs_cliente set nome_cliente = @nome_cliente, observacao = @observacao where telefone_cliente = @telefone_cliente"
            Else
                sql = "insert into obs_cliente (telefone_cliente,nome_cliente,observacao) values (@telefone_cliente,@nome_cliente,@observacao)"
            End If
            ' The connection is open only for the write. Finally closes it even when
            ' ExecuteNonQuery throws, and the exception then leaves this method.
            WConexao.Open()
            Try
                WComando = New MySqlCommand(sql, WConexao)
                WComando.Parameters.AddWithValue("@telefone_cliente", lbl_telefone_cliente.Text)
                WComando.Parameters.AddWithValue("@nome_cliente", lbl_nome_cliente.Text)
                WComando.Parameters.AddWithValue("@observacao", txt_observacao.Text)
                WComando.ExecuteNonQuery()
            Finally
                WConexao.Close()
            End Try
        Else
            MsgBox("Informe a observação do cliente.", vbCritical, "Erro.")
            txt_observacao.Focus()
        End If
    End Sub

    Private Sub Rotina_Excluir_Observacao()
        vPergunta = MsgBox("Deseja realmente excluir a observação deste cliente?", vbQuestion + vbYesNo, "Exclusão")
        If vPergunta = vbYes Then
            ' Every row with this phone is deleted, not just the first.
            sql = "delete from obs_cliente where telefone_cliente = @telefone_cliente"
            WConexao.Open()
            Try
                WComando = New MySqlCommand(sql, WConexao)
                WComando.Parameters.AddWithValue("@telefone_cliente", lbl_telefone_cliente.Text)
                WComando.ExecuteNonQuery()
            Finally
                WConexao.Close()
            End Try
            ' The box is cleared only after a successful delete, because an exception skips this
            ' line.
            txt_observacao.Text = ""
        End If
    End Sub

    Private Sub bt_salvar_Click(sender As Object, e As EventArgs) Handles bt_salvar.Click
        Call Rotina_Salvar_Observacao()
    End Sub

    Private Sub bt_excluir_Click(sender As Object, e As EventArgs) Handles bt_excluir.Click
        Call Rotina_Excluir_Observacao()
    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' KeyPreview is set in the designer, so Esc closes the window whichever control has focus.
    ''' </summary>
    Private Sub cad_observacao_clientes_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub cad_observacao_clientes_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Each activation puts a minimized or maximized window back to normal size.
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' frm_abertura reuses the default instance, setting the phone label before Show, so the note
    ''' is read again only when the label gets another phone (not on Activated, which is not raised
    ''' where no window manager activates the window).
    ''' </summary>
    Private Sub lbl_telefone_cliente_TextChanged(sender As Object, e As EventArgs) Handles lbl_telefone_cliente.TextChanged
        Call Carregar_Observacao()
    End Sub
End Class
