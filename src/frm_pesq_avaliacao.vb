' A search form for the orders of the current restaurant that have status_pedido '5' within a date
' range. It lists the date, score and comment of each scored order in the grid and counts how many
' orders got each score from 1 to 5, plus a total. The search runs from the search button or F4.
' F5 and the clear button empty the grid, and Escape or the exit button closes the form.
' Rotina_Pesquisar opens the shared WConexao connection itself and closes it on both the normal
' path and the failure path.
Imports MySql.Data.MySqlClient

Public Class frm_pesq_avaliacao
    Private Sub bt_pesquisar_Click(sender As Object, e As EventArgs) Handles bt_pesquisar.Click
        Rotina_Pesquisar()
    End Sub
    Private Sub Rotina_Pesquisar()
        ' Clearing first keeps each search from piling onto the last one's rows. The counters are
        ' locals, so they start at zero on every call.
        dbg_pesquisa.Rows.Clear()
        WConexao.Open()
        Dim uma As Integer
        Dim duas As Integer
        Dim tres As Integer
        Dim quatro As Integer
        Dim cinco As Integer
        ' A failed query closes the connection before the error goes on (Falha_Consulta).
        On Error GoTo Falha_Consulta
        sql = "Select data_emissao,nota,avaliacao from delivery_a where data_emissao >= @data_inicial and data_emissao <= @data_final AND id_restaurante = @id_restaurante and status_pedido = '5'"
        Dim cmd As MySqlCommand = New MySqlCommand(sql, WConexao)
        ' The dates go in as yyyy/MM/dd text, and both ends of the range are inclusive.
        cmd.Parameters.AddWithValue("@data_inicial", Format(dt_data_inicial.Value, "yyyy/MM/dd"))
        cmd.Parameters.AddWithValue("@data_final", Format(dt_data_final.Value, "yyyy/MM/dd"))
        ' The restaurant id is read from the label on frm_abertura.
        cmd.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
        Dim mr As MySqlDataReader = cmd.ExecuteReader()
        While mr.Read()
            ' This replaces the Falha_Consulta handler. From here on, errors are skipped instead
            ' of closing the connection and rethrowing, and that stays so after the loop ends.
            On Error Resume Next
            Dim Row1 As String = mr.GetString(0)
            ' An empty (NULL) score or comment reads as "", so no row keeps the one before it.
            Dim Row2 As String = mr(1).ToString
            Dim Row3 As String = mr(2).ToString
            ' Orders with a star score of zero or none stay out of the grid. The counts below go by
            ' the exact text "1" to "5" instead.
            If Val(Row2) > 0 Then
                Dim values As String() = New String() {Row1, Row2, Row3}
                dbg_pesquisa.Rows.Add(values)
            End If
            ' A score of "4.5" gives Val 4.5, so the order is shown in the grid but matches no
            ' branch here. The total can then be lower than the number of grid rows.
            If Row2 = "1" Then
                uma = uma + 1
            ElseIf Row2 = "2" Then
                duas = duas + 1
            ElseIf Row2 = "3" Then
                tres = tres + 1
            ElseIf Row2 = "4" Then
                quatro = quatro + 1
            ElseIf Row2 = "5" Then
                cinco = cinco + 1
            End If

        End While
        mr.Close()
        WConexao.Close()
        lbl_uma.Text = uma
        lbl_duas.Text = duas
        lbl_tres.Text = tres
        lbl_quatro.Text = quatro
        lbl_cinco.Text = cinco
        ' The total is the sum of the five counts, not the number of rows in the grid.
        lbl_total.Text = uma + duas + tres + quatro + cinco
        Exit Sub

Falha_Consulta:
        WConexao.Close()
        ' The error caught by On Error is turned back into an exception for the caller.
        Throw Err.GetException()
    End Sub

    Private Sub bt_limpar_Click(sender As Object, e As EventArgs) Handles bt_limpar.Click
        dbg_pesquisa.Rows.Clear()
    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub

    Private Sub frm_pesq_avaliacao_Load(sender As Object, e As EventArgs) Handles Me.Load
        dbg_pesquisa.EnableHeadersVisualStyles = False
        dbg_pesquisa.Columns(0).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(0).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa.Columns(1).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(1).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa.Columns(2).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(2).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa.AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray
        ' --- Arredondando os cantos dos Containers (Panels)
        DefinirCantosArredondadosEmTodosOsPanels()

    End Sub

    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        ' The same radius of 15 is used for every panel.
        Dim RadiusAngle = 15 ' Angulo de arredondamento

        ' Only the form's direct children are checked, so panels inside other containers keep
        ' square corners.
        For Each x As Control In Me.Controls
            If TypeOf (x) Is Panel Then
                DefinirCantosArredondados(x, RadiusAngle)
            End If
        Next
    End Sub

    Private Sub frm_pesq_avaliacao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F4 Then
            Rotina_Pesquisar()
        ElseIf e.KeyCode = Keys.F5 Then
            dbg_pesquisa.Rows.Clear
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close
        End If
    End Sub

    Private Sub frm_pesq_avaliacao_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Whenever the form gains focus, a minimized or maximized window is set back to normal
        ' size.
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
