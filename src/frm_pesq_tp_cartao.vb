''' <summary>
''' Lists the current restaurant's card-type descriptions and hands the picked one back to
''' frm_cad_tipo_cartao. On load it styles the grid, rounds panel corners, then fills the grid from
''' tp_cartao through the shared WConexao. Double-clicking a cell's content copies that row's
''' description into the other form's text box, keeps it in vPesquisa and closes; Esc or the exit
''' button close without a choice.
''' </summary>
Public Class frm_pesq_tp_cartao

    Private Sub frm_pesq_tp_cartao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Without this the system header style overrides the header colours set below.
        dbg_pesquisa_tp_cartao.EnableHeadersVisualStyles = False
        dbg_pesquisa_tp_cartao.Columns(0).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa_tp_cartao.Columns(0).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa_tp_cartao.AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray
        'Inicio da função arredonda cantos
        DefinirCantosArredondadosEmTodosOsPanels()
        'Fim da função arredonda cantos
        Carregar_Grid_Pesquisa()
    End Sub


    Private Sub Carregar_Grid_Pesquisa()

        ' Clearing first keeps rows from piling up if the grid is loaded again.
        dbg_pesquisa_tp_cartao.Rows.Clear()

        WConexao.Open()
        Try
            sql = "Select descricao_tp_cartao from tp_cartao where id_restaurante = @id_restaurante"
            Dim cmd = New MySql.Data.MySqlClient.MySqlCommand(sql, WConexao)
            ' Filters by vCod_Empresa, so only this restaurant's card types appear.
            cmd.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
            Dim Read As MySql.Data.MySqlClient.MySqlDataReader

            Read = cmd.ExecuteReader
            Dim vDescricao As String
            Dim output() As String

            Do While Read.Read
                vDescricao = Read.GetString(0)
                ' Each array element becomes one cell, so the row fills the single description
                ' column.
                output = New String() {vDescricao}
                dbg_pesquisa_tp_cartao.Rows.Add(output)
            Loop
            Read.Close()
        Finally
            WConexao.Close()
        End Try


    End Sub


    ''' <summary>
    ''' Only panels placed directly on the form are reached; panels nested in other containers keep
    ''' square corners.
    ''' </summary>
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        ' Define o raio dos cantos arredondados
        Dim raio As Integer = 15 ' Você pode ajustar esse valor conforme desejado
        ' Loop para percorrer todos os controles no formulário

        For Each ctrl As Control In Me.Controls
            ' Verifica se o controle é um Panel
            If TypeOf ctrl Is Panel Then
                ' Chama a função para definir os cantos arredondados para este Panel
                DefinirCantosArredondados(CType(ctrl, Panel), raio)
            End If
        Next
    End Sub

    Private Sub dbg_pesquisa_tp_cartao_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dbg_pesquisa_tp_cartao.CellContentDoubleClick

        vPesquisa = CStr(dbg_pesquisa_tp_cartao.Item(0, dbg_pesquisa_tp_cartao.CurrentRow.Index).Value)
        frm_cad_tipo_cartao.txt_descricao.Text = vPesquisa
        frm_cad_tipo_cartao.txt_descricao.Focus()

        Me.Close()


    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub

    Private Sub frm_pesq_tp_cartao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frm_pesq_tp_cartao_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Runs on every activation, so a minimized or maximized window is restored to normal size.
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
