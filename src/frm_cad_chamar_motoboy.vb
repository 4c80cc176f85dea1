Public Class frm_cad_chamar_motoboy

    Private Sub frm_cad_chamar_motoboy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub

    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        Dim raioBorda As Integer = 15

        ' Only panels placed directly on the form get rounded corners.
        For Each controle As Control In Me.Controls
            If TypeOf controle Is Panel Then
                DefinirCantosArredondados(DirectCast(controle, Panel), raioBorda)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Records the call in chamar_motoboy and in log_comercio, with the values frm_abertura's
    ''' Chamar_Motoboy put in vEnderecoLog, vValorTxMotoboyBruta and vValorTxMotoboy.
    ''' </summary>
    Private Sub bt_confirmar_Click(sender As Object, e As EventArgs) Handles bt_confirmar.Click
        Dim wAgora As Date = Now
        WConexao.Open()
        Try
            sql = "insert into chamar_motoboy (id_restaurante,chave_unica,endereco,valor_taxa_bruta,valor_taxa_motoboy,data,hora) values (@id_restaurante,@chave_unica,@endereco,@valor_taxa_bruta,@valor_taxa_motoboy,@data,@hora)"
            WComando = New MySqlCommand(sql, WConexao)
            WComando.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
            WComando.Parameters.AddWithValue("@chave_unica", lbl_pedido.Text)
            WComando.Parameters.AddWithValue("@endereco", vEnderecoLog)
            WComando.Parameters.AddWithValue("@valor_taxa_bruta", vValorTxMotoboyBruta)
            WComando.Parameters.AddWithValue("@valor_taxa_motoboy", vValorTxMotoboy)
            WComando.Parameters.AddWithValue("@data", Format(wAgora, "yyyy-MM-dd"))
            WComando.Parameters.AddWithValue("@hora", Format(wAgora, "HH:mm:ss"))
            WComando.ExecuteNonQuery()

            vLog = "Motoboy CHAMADO pelo estabelecimento para o pedido " & lbl_pedido.Text & " às " & wAgora
            sql = "insert into log_comercio(id_restaurante,data,historico,nome_restaurante) values (@id_restaurante,@data,@historico,@nome_restaurante)"
            WComando = New MySqlCommand(sql, WConexao)
            WComando.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
            WComando.Parameters.AddWithValue("@data", Format(wAgora, "yyyy-MM-dd"))
            WComando.Parameters.AddWithValue("@historico", vLog)
            WComando.Parameters.AddWithValue("@nome_restaurante", frm_abertura.lbl_nome_empresa.Text)
            WComando.ExecuteNonQuery()
        Finally
            WConexao.Close()
        End Try
        vLog = ""

        Me.Close()
    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' KeyPreview is set in the designer, so Esc closes the window whichever control has focus.
    ''' </summary>
    Private Sub frm_cad_chamar_motoboy_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frm_cad_chamar_motoboy_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub frm_cad_chamar_motoboy_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        ' ShowDialog reuses the default instance, so the order and address are read on every
        ' showing (not on Activated, which is not raised where no window manager activates the
        ' window); Chamar_Motoboy fills the fee label itself.
        If Not Visible Then Exit Sub
        lbl_pedido.Text = frm_abertura.lbl_pedido.Text
        lbl_endereco.Text = vEnderecoLog
    End Sub
End Class
