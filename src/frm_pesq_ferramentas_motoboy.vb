''' <summary>
''' Shows the courier calls recorded for the current restaurant (vCod_Empresa) in a grid, newest
''' first, and reads them again each time the form becomes visible. Load styles the grid's headers
''' and alternating rows and rounds the corners of the form's panels. Esc and the exit button close
''' the form, and Activated restores it from minimized.
''' </summary>
Public Class frm_pesq_ferramentas_motoboy

    Private Sub frm_pesq_ferramentas_motoboy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Header visual styles must be off, or the header colors set below are ignored.
        Me.dbg_pesquisa.EnableHeadersVisualStyles = False
        For Each coluna As DataGridViewColumn In dbg_pesquisa.Columns
            coluna.HeaderCell.Style.BackColor = Color.SteelBlue
            coluna.HeaderCell.Style.ForeColor = Color.White
        Next
        dbg_pesquisa.AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray

        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub

    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        Dim raioBorda As Integer = 15

        ' Only the form's direct children are visited, so panels nested inside other containers
        ' keep square corners.
        For Each controle As Control In Me.Controls
            If TypeOf controle Is Panel Then
                DefinirCantosArredondados(DirectCast(controle, Panel), raioBorda)
            End If
        Next
    End Sub

    Private Sub Carregar_Grid_Pesquisa()

        ' Clearing first keeps a second showing from adding the same rows again.
        dbg_pesquisa.Rows.Clear()
        ' WConexao is shared and must be closed on entry; the Finally block closes it even when
        ' the query throws.
        WConexao.Open()
        Try
            sql = "Select chave_unica, endereco, valor_taxa_bruta, valor_taxa_motoboy, date_format(data, '%d/%m/%Y'), time_format(hora, '%H:%i') from chamar_motoboy where id_restaurante = @id_restaurante order by data desc, hora desc"
            Dim cmd As New MySqlCommand(sql, WConexao)
            cmd.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            While dr.Read()
                ' Values fill grid columns by position, so the grid needs these six columns in
                ' this order; fees get two places, e.g. 7.5 becomes "7.50".
                Dim row As String() = New String() {dr.GetString(0), dr.GetString(1), Format(dr.GetDecimal(2), "#0.00"), Format(dr.GetDecimal(3), "#0.00"), dr.GetString(4), dr.GetString(5)}
                dbg_pesquisa.Rows.Add(row)
            End While
            dr.Close()
        Finally
            WConexao.Close()
        End Try

    End Sub

    Private Sub frm_pesq_ferramentas_motoboy_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Close()
    End Sub

    Private Sub frm_pesq_ferramentas_motoboy_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub frm_pesq_ferramentas_motoboy_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        ' ShowDialog reuses the default instance, so the list is read again on every showing (not
        ' on Activated, which is not raised where no window manager activates the window).
        If Not Visible Then Exit Sub
        Carregar_Grid_Pesquisa()
    End Sub

End Class
