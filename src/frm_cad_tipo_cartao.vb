' Registers and deletes card types for the current company in the tp_cartao table. Saving inserts
' the typed description with vCod_Empresa. Deleting removes the rows that match that company and
' description, after a Yes/No prompt. Both routines use the shared WConexao and WComando: they
' open the connection just before the command and close it in Finally. Function keys and buttons
' call the same routines, and each success clears and refocuses the text box.
Imports MySql.Data.MySqlClient

Public Class frm_cad_tipo_cartao

    ' DEFINI CANTOS ARREDONDADOS EM TODOS OS PANELs ========================================================================== 
    Private Sub frm_cad_tipo_cartao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub

    ''' <summary>
    ''' Me.Controls holds only the form's direct children, so a panel nested inside another
    ''' container is not rounded.
    ''' </summary>
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        ' Defina o raio desejado para os cantos arredondados
        Dim raio As Integer = 15

        ' Loop através de todos os controles no formulário
        For Each Control As Control In Me.Controls
            ' Verifique se o controle é um Panel
            If TypeOf Control Is Panel Then
                ' Converta o controle genérico para o tipo específico Panel
                Dim panel As Panel = DirectCast(Control, Panel)
                ' Chame a sub-rotina que define os cantos arredondados usando a biblioteca dentro do mod_arredonda_canto.vb
                DefinirCantosArredondados(panel, raio)
            End If
        Next
    End Sub

    ''' <summary>
    ''' F2 saves, F3 deletes, F4 opens the search form, F5 clears and Escape closes, matching the
    ''' buttons below.
    ''' </summary>
    Private Sub frm_cad_tipo_cartao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F2 Then
            Rotina_Salvar_Tipos_Cartao()
        ElseIf e.KeyCode = Keys.F3 Then
            Rotina_Excluir_Tipos_Cartao()
        ElseIf e.KeyCode = Keys.F4 Then
            ' Setting MdiParent before Show makes the search form open inside frm_menu's MDI area.
            frm_pesq_tp_cartao.MdiParent = frm_menu
            frm_pesq_tp_cartao.Show()
        ElseIf e.KeyCode = Keys.F5 Then
            Limpar_Tipos_Cartao()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Rows are matched by description text, not by id, so every row of this company with exactly
    ''' that description is removed. An empty description does nothing and shows no message.
    ''' Answering No only clears the field.
    ''' </summary>
    Private Sub Rotina_Excluir_Tipos_Cartao()
        If txt_descricao.Text <> "" Then
            vPergunta = MsgBox("Deseja realmente excluir este registro?", vbQuestion + vbYesNo, "Exclusão")
            If vPergunta = vbNo Then
                Call Limpar_Tipos_Cartao()
            Else
                WConexao.Open()
                Try
                    WComando = New MySqlCommand("delete from tp_cartao where id_restaurante = @id_restaurante and descricao_tp_cartao = @descricao_tp_cartao", WConexao)
                    WComando.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
                    WComando.Parameters.AddWithValue("@descricao_tp_cartao", txt_descricao.Text)
                    WComando.ExecuteNonQuery()
                Finally
                    ' Closing in Finally returns the shared connection to closed even when the
                    ' command throws, so the next routine can open it again.
                    WConexao.Close()
                End Try
                ' Reached only when the delete succeeded, because an exception leaves the routine
                ' after Finally runs.
                Call Limpar_Tipos_Cartao()

            End If
        End If
    End Sub


    Private Sub Limpar_Tipos_Cartao()
        txt_descricao.Text = ""
        txt_descricao.Focus()
    End Sub
    Private Sub txt_descricao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_descricao.KeyPress
        ' Handled = True swallows the Enter key, and the sent TAB moves focus to the next control
        ' in tab order.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ' Rotina que salva o tipo de cartão
    Private Sub Rotina_Salvar_Tipos_Cartao()
        ' Only an empty string is rejected, so a description made only of spaces is inserted as
        ' typed.
        If txt_descricao.Text <> "" Then
            sql = "insert into tp_cartao (id_restaurante,descricao_tp_cartao) values (@id_restaurante,@descricao_tp_cartao)"
            WConexao.Open()
            Try
                WComando = New MySqlCommand(sql, WConexao)
                WComando.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
                WComando.Parameters.AddWithValue("@descricao_tp_cartao", txt_descricao.Text)
                WComando.ExecuteNonQuery()
            Finally
                WConexao.Close()
            End Try

            ' The field is cleared only after a successful insert, so if the insert fails the text
            ' stays for another try.
            Call Limpar_Tipos_Cartao()
        Else
            MsgBox("Informe uma descrição do cartão.", vbCritical, "Erro.")
            txt_descricao.Focus()
        End If
    End Sub

    Private Sub bt_limpar_Click(sender As Object, e As EventArgs) Handles bt_limpar.Click
        Call Limpar_Tipos_Cartao()
    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub

    Private Sub bt_salvar_Click(sender As Object, e As EventArgs) Handles bt_salvar.Click
        Call Rotina_Salvar_Tipos_Cartao()
    End Sub

    Private Sub bt_excluir_Click(sender As Object, e As EventArgs) Handles bt_excluir.Click
        Call Rotina_Excluir_Tipos_Cartao()
    End Sub

    Private Sub bt_pesquisar_Click(sender As Object, e As EventArgs) Handles bt_pesquisar.Click
        frm_pesq_tp_cartao.MdiParent = frm_menu
        frm_pesq_tp_cartao.Show()
    End Sub

    Private Sub frm_cad_tipo_cartao_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Runs every time the form gains focus, undoing any minimize or maximize.
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
