''' <summary>
''' Windows form that keeps the "familia" rows of one company in MySQL, always filtered by the
''' company code shown in frm_abertura.lbl_cod_empresa. Function keys and buttons lead to the same
''' save, delete, search and clear routines. Saving checks the fields, creates a six-digit code when
''' none is typed, then inserts or updates the row. Leaving the code box loads any matching row.
''' Every routine shares the connection WConexao and the command WComando, so each one must close
''' the connection it opens before another routine opens it again.
''' </summary>
Public Class frm_cad_familia
    ''' <summary>
    ''' While a child control has focus, these keys reach the form only if KeyPreview is enabled on
    ''' it. F2 saves, F3 deletes, F4 opens the search form, F5 clears and Escape closes.
    ''' </summary>
    Private Sub frm_cad_familia_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F2 Then
            Rotina_Salvar_Familia()
        ElseIf e.KeyCode = Keys.F3 Then
            Rotina_Excluir_Familia()
        ElseIf e.KeyCode = Keys.F4 Then
            ' Making frm_menu the MdiParent opens the search form inside the main window instead
            ' of as a separate top-level window.
            frm_pesq_familia.MdiParent = frm_menu
            frm_pesq_familia.Show()
        ElseIf e.KeyCode = Keys.F5 Then
            Rotina_Limpar_Familia()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Clearing the code box matters, because the save and lookup routines use an empty code to
    ''' mean a new, unsaved family.
    ''' </summary>
    Private Sub Rotina_Limpar_Familia()
        txt_id_familia.Text = ""
        txt_descricao.Text = ""
        cmb_aparecer_APP.Text = ""

    End Sub
    Private Sub frm_cad_familia_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Turns Enter into Tab so Enter moves focus to the next control. Marking the key handled
        ' stops the default processing of Enter.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If

    End Sub
    ''' <summary>
    ''' Saves to the database keyed on restaurant plus family code. An existing row is updated and a
    ''' missing one is inserted. Any error only shows a message, and the connection is closed.
    ''' </summary>
    Private Sub SalvarFamiliaWelriza()
        Try
            ' Fill opens and closes the connection itself when it is closed, so this lookup runs
            ' before the explicit Open below.
            Dim DACx As New MySql.Data.MySqlClient.MySqlDataAdapter("Select * from familia where id_restaurante = @id_restaurante and id_familia = @id_familia", WConexao)
            DACx.SelectCommand.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
            DACx.SelectCommand.Parameters.AddWithValue("@id_familia", txt_id_familia.Text)
            Dim Dtx As New DataTable
            DACx.Fill(Dtx)
            ' No matching row for this company and code means insert. Otherwise the existing row's
            ' description and flag are overwritten.
            If Dtx.Rows.Count = 0 Then
                WConexao.Open()
                WComando = New MySql.Data.MySqlClient.MySqlCommand("insert into familia (id_restaurante,id_familia,descricao_familia,aparecer_app) values (@id_restaurante,@id_familia,@descricao_familia,@aparecer_app)", WConexao)
                WComando.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
                WComando.Parameters.AddWithValue("@id_familia", txt_id_familia.Text)
                WComando.Parameters.AddWithValue("@descricao_familia", txt_descricao.Text)
                WComando.Parameters.AddWithValue("@aparecer_app", cmb_aparecer_APP.Text)
                WComando.ExecuteNonQuery()
                WConexao.Close()
                Rotina_Limpar_Familia()
            Else
                WConexao.Open()
                WComando = New MySql.Data.MySqlClient.MySqlCommand("update familia set descricao_familia = @descricao_familia, aparecer_app = @aparecer_app where id_restaurante = @id_restaurante and id_familia = @id_familia", WConexao)
                WComando.Parameters.AddWithValue("@descricao_familia", txt_descricao.Text)
                WComando.Parameters.AddWithValue("@aparecer_app", cmb_aparecer_APP.Text)
                WComando.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
                WComando.Parameters.AddWithValue("@id_familia", txt_id_familia.Text)
                WComando.ExecuteNonQuery()
                WConexao.Close()
                Rotina_Limpar_Familia()
            End If
        Catch ex As Exception
            MsgBox("Houve um erro ao salvar a familia no Welriza. Tente novamente em instantes.", vbCritical, "Erro")
        Finally
            ' Closing an already closed connection does nothing, so this is harmless after the
            ' Close calls in both branches and ensures the connection is closed after an error.
            WConexao.Close()
        End Try
    End Sub

    Private Sub bt_limpar_Click(sender As Object, e As EventArgs) Handles bt_limpar.Click
        Rotina_Limpar_Familia()

    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()

    End Sub
    ''' <summary>
    ''' Nothing happens while the code box is empty. Answering No only clears the form.
    ''' </summary>
    Private Sub Rotina_Excluir_Familia()
        If txt_id_familia.Text <> "" Then
            vPergunta = MsgBox("Deseja realmente excluir este registro?", vbQuestion + vbYesNo, "Exclusão")
            If vPergunta = vbNo Then
                Rotina_Limpar_Familia()
            Else
                WConexao.Open()
                Try
                    WComando = New MySql.Data.MySqlClient.MySqlCommand("delete from familia where id_restaurante = @id_restaurante and id_familia = @id_familia", WConexao)
                    WComando.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
                    WComando.Parameters.AddWithValue("@id_familia", txt_id_familia.Text)
                    WComando.ExecuteNonQuery()
                Finally
                    ' The connection is closed even when the delete fails. Without a Catch, the
                    ' exception still reaches the caller.
                    WConexao.Close()
                End Try
                Rotina_Limpar_Familia()
            End If
        End If
    End Sub

    Private Sub bt_salvar_Click(sender As Object, e As EventArgs) Handles bt_salvar.Click
        Rotina_Salvar_Familia()
    End Sub

    ''' <summary>
    ''' Checks run in order: the app flag first, then the description. The first empty field shows a
    ''' message, gets focus and stops the save.
    ''' </summary>
    Private Sub Rotina_Salvar_Familia()
        If cmb_aparecer_APP.Text <> "" Then

            If txt_descricao.Text <> "" Then
                ' A blank code means a new family, so the next code is taken from the highest
                ' existing code of this company.
                If txt_id_familia.Text = "" Then
                    WConexao.Open()
                    Try
                        sql = "Select id_familia from familia where id_restaurante = @id_restaurante ORDER BY id_familia DESC LIMIT 1"
                        WComando = New MySql.Data.MySqlClient.MySqlCommand(sql, WConexao)
                        WComando.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)

                        Dim lastNumber As Object = WComando.ExecuteScalar()
                        ' When the company has no families, ExecuteScalar returns Nothing and the
                        ' box ends up empty, which the next test catches.
                        txt_id_familia.Text = lastNumber

                        If txt_id_familia.Text = "" Then
                            txt_id_familia.Text = "000001"
                        Else
                            ' Example: a last code of "000041" becomes 41, then 42, and the
                            ' padding turns it into "000042".
                            txt_id_familia.Text = CInt(txt_id_familia.Text) + 1
                            txt_id_familia.Text = txt_id_familia.Text.PadLeft(6, "0")
                        End If
                        WComando.ExecuteNonQuery()
                    Finally
                        WConexao.Close()
                    End Try

                    ' With a freshly generated code, SalvarFamiliaWelriza finds no row and takes
                    ' its insert branch.
                    SalvarFamiliaWelriza()
                Else
                    SalvarFamiliaWelriza()
                End If
                ' The form is cleared and focus goes back to the code box, ready for the next
                ' entry, whether or not the save succeeded.
                Rotina_Limpar_Familia()
                txt_id_familia.Focus()
            Else
                MsgBox("Informe a descrição da familia.", vbCritical, "Erro.")
                txt_descricao.Focus()
            End If
        Else
            MsgBox("Informe se esta familia deverá aparecer no APP.", vbCritical, "Erro.")
            cmb_aparecer_APP.Focus()
        End If
    End Sub

    Private Sub bt_pesquisar_Click(sender As Object, e As EventArgs) Handles bt_pesquisar.Click
        frm_pesq_familia.MdiParent = frm_menu
        frm_pesq_familia.Show()
        frm_pesq_familia.Location = New Point(100, 100) 'Serve para posicionar minha tela na sua aplicação
    End Sub

    ''' <summary>
    ''' Pads a typed code to six digits, so "42" becomes "000042" and matches stored codes. If that
    ''' row exists, its description and app flag are loaded. If not, the other fields keep whatever
    ''' they hold, so the save inserts a new row with this code.
    ''' </summary>
    Private Sub txt_id_familia_LostFocus(sender As Object, e As EventArgs) Handles txt_id_familia.LostFocus
        If txt_id_familia.Text <> "" Then
            txt_id_familia.Text = txt_id_familia.Text.PadLeft(6, "0")
            Dim DACx As New MySql.Data.MySqlClient.MySqlDataAdapter("Select * from familia where id_restaurante = @id_restaurante and id_familia = @id_familia", WConexao)
            DACx.SelectCommand.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
            DACx.SelectCommand.Parameters.AddWithValue("@id_familia", txt_id_familia.Text)
            Dim Dtx As New DataTable
            DACx.Fill(Dtx)
            If Dtx.Rows.Count > 0 Then
                txt_descricao.Text = Dtx.Rows(0)("descricao_familia").ToString
                cmb_aparecer_APP.Text = Dtx.Rows(0)("aparecer_app").ToString

            End If
        End If

    End Sub

    ''' <summary>
    ''' Descriptions are upper-cased when the box loses focus, which happens before a button click
    ''' saves them.
    ''' </summary>
    Private Sub txt_descricao_LostFocus(sender As Object, e As EventArgs) Handles txt_descricao.LostFocus
        txt_descricao.Text = txt_descricao.Text.ToUpper

    End Sub

    Private Sub bt_excluir_Click(sender As Object, e As EventArgs) Handles bt_excluir.Click
        Rotina_Excluir_Familia()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        WConexao.Open()
        sql = "Select id_familia from familia where id_restaurante = @id_restaurante ORDER BY id_familia DESC LIMIT 1"
        WComando = New MySql.Data.MySqlClient.MySqlCommand(sql, WConexao)
        WComando.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)

        Dim lastNumber As Object = WComando.ExecuteScalar()

        MsgBox(lastNumber)

        WComando.ExecuteNonQuery()
        WConexao.Close()


    End Sub

    ''' <summary>
    ''' Each time the form is activated, it returns to normal size, even if it was minimized or
    ''' maximized.
    ''' </summary>
    Private Sub frm_cad_familia_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        WindowState = FormWindowState.Normal
    End Sub

    Private Sub frm_cad_familia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub

    ''' <summary>
    ''' Only panels placed directly on the form are visited. Panels nested inside other containers
    ''' are not part of the Controls collection looped here.
    ''' </summary>
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        ' Defina o número de pixels para os cantos arredondados aqui
        Dim raio As Integer = 15

        ' Percorra todos os controles do formulário
        For Each ctrl As Control In Controls
            ' Verifique se o controle é um Panel
            If TypeOf ctrl Is Panel Then
                ' Chame o método DefinirCantosArredondados com o Panel e o raio
                DefinirCantosArredondados(CType(ctrl, Panel), raio)
            End If
        Next
    End Sub

    Private Sub txt_id_familia_TextChanged(sender As Object, e As EventArgs) Handles txt_id_familia.TextChanged

    End Sub
End Class
