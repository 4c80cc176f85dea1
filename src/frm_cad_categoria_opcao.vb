''' <summary>
''' Maintains option categories for one restaurant in the categoria_opcao table, each row being a
''' six-digit code and a description. Leaving the code field pads the code and loads any stored
''' description. Saving requires a description. An empty code gets the next number and is inserted
''' through ADODB. A typed code goes to SalvarCategoriaWelriza, which inserts or updates through
''' MySQL. Deleting asks for confirmation first. The form shares WConexao, WComando, TB, ConexaoK,
''' sql and vPergunta with other code, and takes the restaurant either from vCod_Empresa or from the
''' label on frm_abertura. Function keys repeat the button actions.
''' </summary>
Public Class frm_cad_categoria_opcao
    Private Sub frm_cad_categoria_opcao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub
    '***DEFINIR CANTOS ARREDONDADOS
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        ' Only direct children of the form are visited, so panels nested inside other containers
        ' keep square corners.
        Dim raio As Integer = 15 ' Raio para as bordas arredondadas, ajuste conforme necessário

        ' Itera sobre todos os controles do formulário
        For Each ctrl As Control In Me.Controls
            ' Verifica se o controle é um Panel
            If TypeOf ctrl Is Panel Then
                ' Chama a função para definir os cantos arredondados no Panel
                DefinirCantosArredondados(DirectCast(ctrl, Panel), raio)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Resets both fields so the next save starts from a blank entry, which for an empty code means
    ''' a new generated number.
    ''' </summary>
    Private Sub Rotina_Limpar_Categoria()
        txt_id_categoria.Text = ""
        txt_descricao.Text = ""

    End Sub

    Private Sub frm_cad_categoria_opcao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        ' Turns Enter into Tab so the user moves field to field. A form-level key handler only
        ' sees keys typed in child controls when the form's KeyPreview is on.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True ' Isso impede o comportamento padrão de "beep" do Enter
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Looks up the code for this restaurant, then inserts or updates it with parameterised
    ''' commands; any exception ends in one error message, and the connection is closed.
    ''' </summary>
    Private Sub SalvarCategoriaWelriza()
        'Verifica se o registro já existe
        Try
            ' Fill opens and closes a closed connection by itself, so WConexao is closed again
            ' before the explicit Open below.
            Dim dta As New MySql.Data.MySqlClient.MySqlDataAdapter("Select * from categoria_opcao where id_restaurante = @id_restaurante and id_categoria = @id_categoria", WConexao)
            dta.SelectCommand.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
            dta.SelectCommand.Parameters.AddWithValue("@id_categoria", txt_id_categoria.Text)
            Dim dt As New DataTable
            dta.Fill(dt)
            If dt.Rows.Count = 0 Then
                ' A command needs an open connection. If Open fails, the exception reaches the
                ' Catch below.
                WConexao.Open()
                WComando = New MySql.Data.MySqlClient.MySqlCommand("insert into categoria_opcao (id_restaurante,id_categoria,descricao_categoria) values (@id_restaurante,@id_categoria,@descricao_categoria)", WConexao)
                WComando.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
                WComando.Parameters.AddWithValue("@id_categoria", txt_id_categoria.Text)
                WComando.Parameters.AddWithValue("@descricao_categoria", txt_descricao.Text)
                WComando.ExecuteNonQuery()
                WConexao.Close()
                Rotina_Limpar_Categoria()
            Else
                WConexao.Open()
                WComando = New MySql.Data.MySqlClient.MySqlCommand("update categoria_opcao set descricao_categoria = @descricao_categoria where id_restaurante = @id_restaurante and id_categoria = @id_categoria", WConexao)
                WComando.Parameters.AddWithValue("@descricao_categoria", txt_descricao.Text)
                WComando.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
                WComando.Parameters.AddWithValue("@id_categoria", txt_id_categoria.Text)
                WComando.ExecuteNonQuery()
                WConexao.Close()
                Rotina_Limpar_Categoria()
            End If
        Catch
            ' The bare Catch takes every exception, so a failed lookup, insert or update all show
            ' this one message.
            MsgBox("Houve um erro ao salvar a categoria de opção no Evrevo. Tente novamente em instantes.", MsgBoxStyle.Critical, "Erro")
        Finally
            WConexao.Close()
        End Try
    End Sub
    Private Sub bt_limpar_Click(sender As Object, e As EventArgs) Handles bt_limpar.Click
        Rotina_Limpar_Categoria()
    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub
    Private Sub Rotina_Excluir_Categoria()
        ' Without a code, no prompt is shown and nothing is deleted.
        If txt_id_categoria.Text <> "" Then
            vPergunta = MsgBox("Deseja realmente excluir este registro?", vbQuestion + vbYesNo, "Exclusão")
            ' The fields are cleared whether the user confirms or declines.
            If vPergunta = vbYes Then
                ' Open sits outside the Try, so a failed Open is not caught here and goes to the
                ' click or key handler.
                WConexao.Open()
                Try
                    WComando = New MySql.Data.MySqlClient.MySqlCommand("delete from categoria_opcao where id_restaurante = @id_restaurante and id_categoria = @id_categoria", WConexao)
                    ' The restaurant comes from the label on frm_abertura, the same source the
                    ' code lookup uses.
                    WComando.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
                    WComando.Parameters.AddWithValue("@id_categoria", txt_id_categoria.Text)
                    WComando.ExecuteNonQuery()
                Finally
                    WConexao.Close()
                End Try
                Rotina_Limpar_Categoria()
            Else
                Rotina_Limpar_Categoria()
            End If
        Else
            MsgBox("Informe qual CFOP será excluída.", MsgBoxStyle.Information, "Informação.")
        End If
    End Sub
    Private Sub bt_salvar_Click(sender As Object, e As EventArgs) Handles bt_salvar.Click
        Rotina_Salvar_Categoria()
    End Sub
    Private Sub Rotina_Salvar_Categoria()
        ' An empty description saves nothing and sends focus to the description field.
        If txt_descricao.Text <> "" Then
            ' An empty code gets the next free one; a typed code is inserted or updated as stored.
            If txt_id_categoria.Text = "" Then
                '***LE O ÚLTIMO NÚMERO - AUTOINCREMENTAL ***
                WConexao.Open()
                Try
                    ' Codes are padded to six digits, so text order matches numeric order:
                    ' "000010" sorts after "000009".
                    sql = "Select * from categoria_opcao where id_restaurante = @id_restaurante order by id_categoria DESC LIMIT 1"
                    WComando = New MySql.Data.MySqlClient.MySqlCommand(sql, WConexao)
                    WComando.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
                    ' When the restaurant has no rows, the scalar is Nothing and the TextBox shows
                    ' "", which leads to the "000001" branch.
                    txt_id_categoria.Text = WComando.ExecuteScalar
                    If txt_id_categoria.Text = "" Then
                        txt_id_categoria.Text = "000001"
                    Else
                        ' The stored code is read as a number, incremented and re-padded: "000041"
                        ' becomes 42 and then "000042".
                        txt_id_categoria.Text = CInt(txt_id_categoria.Text) + 1
                        txt_id_categoria.Text = txt_id_categoria.Text.PadLeft(6, "0")
                        WComando.ExecuteNonQuery()
                    End If
                Finally
                    WConexao.Close()
                End Try
                '**FIM DA LEITURA ******

                TB = New ADODB.Recordset
                ' A client-side cursor makes RecordCount return the real row count, which the
                ' check below relies on.
                TB.CursorLocation = ADODB.CursorLocationEnum.adUseClient
                ' The restaurant code is escaped by TextoSql before it is placed inside the quoted
                ' literal.
                TB.Open("Select * from categoria_opcao where id_restaurante = '" & TextoSql(frm_abertura.lbl_cod_empresa.Text) & "' order by id_categoria", ConexaoK, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
                'Varrendo o arquivo
                If TB.RecordCount > 0 Then
                    ' Rows are sorted ascending, so the last row holds the highest code. "000041"
                    ' + 1 gives 42, which is padded to "000042".
                    TB.MoveLast()
                    txt_id_categoria.Text = TB.Fields("id_categoria").Value + 1
                    txt_id_categoria.Text = txt_id_categoria.Text.PadLeft(6, "0")
                Else
                    txt_id_categoria.Text = "000001"
                End If
                ' All three values are escaped for single-quoted MySQL literals. The restaurant
                ' here comes from vCod_Empresa.
                sql = "insert into categoria_opcao (id_restaurante,id_categoria,descricao_categoria) values ('" & TextoSql(vCod_Empresa) & "','" & TextoSql(txt_id_categoria.Text) & "','" & TextoSql(txt_descricao.Text) & "')"
                ConexaoK.Execute(sql)
                Rotina_Limpar_Categoria()
            Else
                SalvarCategoriaWelriza()
            End If
            ' Both save paths end here with empty fields and focus on the code, ready for the next
            ' entry.
            Rotina_Limpar_Categoria()
            txt_id_categoria.Focus()
        Else
            MsgBox("Informe a descrição da categoria de opção.", MsgBoxStyle.Critical, "Erro.")
            txt_descricao.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Padding happens before the lookup, so typing "41" finds "000041". When no row matches, the
    ''' description already typed is kept.
    ''' </summary>
    Private Sub txt_id_categoria_LostFocus(sender As Object, e As EventArgs) Handles txt_id_categoria.LostFocus
        If txt_id_categoria.Text <> "" Then
            txt_id_categoria.Text = txt_id_categoria.Text.PadLeft(6, "0")
            Dim dta As New MySql.Data.MySqlClient.MySqlDataAdapter("Select * from categoria_opcao where id_restaurante = @id_restaurante and id_categoria = @id_categoria", WConexao)
            dta.SelectCommand.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
            dta.SelectCommand.Parameters.AddWithValue("@id_categoria", txt_id_categoria.Text)
            Dim dt As New DataTable
            dta.Fill(dt)
            If dt.Rows.Count > 0 Then
                txt_descricao.Text = (dt.Rows(0)("descricao_categoria").ToString)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads the current row of TB, so TB must already be open and positioned on a record.
    ''' </summary>
    Private Sub Rotina_Atualizar_Categoria()
        txt_descricao.Text = TB.Fields("descricao_categoria").Value
    End Sub

    Private Sub txt_descricao_LostFocus(sender As Object, e As EventArgs) Handles txt_descricao.LostFocus
        ' Descriptions are uppercased when the user leaves the field, before any save reads them.
        txt_descricao.Text = txt_descricao.Text.ToUpper
    End Sub

    Private Sub bt_excluir_Click(sender As Object, e As EventArgs) Handles bt_excluir.Click
        Rotina_Excluir_Categoria()
    End Sub

    Private Sub bt_pesquisar_Click(sender As Object, e As EventArgs) Handles bt_pesquisar.Click
        ' The search form opens as an MDI child of frm_menu, the same way as with F4.
        frm_pesq_categoria_opcao.MdiParent = frm_menu
        frm_pesq_categoria_opcao.Show()
    End Sub

    ''' <summary>
    ''' Shortcuts call the same routines as the buttons. As with KeyPress, they fire from child
    ''' controls only when KeyPreview is on.
    ''' </summary>
    Private Sub frm_cad_categoria_opcao_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        'F2 - SALVAR
        If e.KeyCode = Keys.F2 Then
            Rotina_Salvar_Categoria()
            'F3 EXCLUIR
        ElseIf e.KeyCode = Keys.F3 Then
            Rotina_Excluir_Categoria()
            'F4 - PESQUISAR
        ElseIf e.KeyCode = Keys.F4 Then
            frm_pesq_categoria_opcao.MdiParent = frm_menu
            frm_pesq_categoria_opcao.Show()
            'F5 - LIMPAR
        ElseIf e.KeyCode = Keys.F5 Then
            Rotina_Limpar_Categoria()
            'ESC SAIR
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub frm_cad_categoria_opcao_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Every activation restores the normal window state, undoing a minimize or maximize.
        Me.WindowState = FormWindowState.Normal
    End Sub

    ' Escapa um valor para uso dentro de aspas simples em comandos SQL do MySQL
    Private Function TextoSql(valor As Object) As String
        ' Convert.ToString turns Nothing into "". EscapeString then escapes quotes and backslashes
        ' so the value stays inside its quoted literal.
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(Convert.ToString(valor))
    End Function

End Class
