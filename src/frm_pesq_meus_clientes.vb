' Searches a per-client order summary table for the current company, filtered by last-order date
' range and client name range, and lists one row per client in the grid with a running sum of
' their order totals. The search button and F4 both run the same routine, while Escape and the
' close button close the form. The routine uses the shared connection WConexao, the shared sql
' variable and vCod_Empresa. It opens and closes the connection itself, so the connection must be
' closed when the routine is called.
Imports MySql.Data.MySqlClient
Public Class frm_pesq_meus_clientes


    Private Sub bt_salvar_Click(sender As Object, e As EventArgs) Handles bt_salvar.Click

        Rotina_Pesquisar()

    End Sub

    Private Sub Rotina_Pesquisar()

        ' Empty name bounds become "A" and "ZZ" and are written back into the text boxes. The
        ' database then compares them as strings, so a name sorting before "A" is left out.
        If txt_nome_inicial.Text = "" Then
            txt_nome_inicial.Text = "A"
        End If
        If txt_nome_final.Text = "" Then
            txt_nome_final.Text = "ZZ"
        End If
        ' Reset before reading so an empty result still shows zero.
        lbl_total.Text = "0,00"

        Dim Telefone_cliente As String
        Dim Nome_cliente As String
        Dim data_ult_compra As String
        Dim valor_ultima_compra As Decimal
        Dim valor_total_pedido As Decimal
        Dim qtde_pedido As Decimal

        ' limpa a lista 
        dbg_pesquisa.Rows.Clear()

        WConexao.Open()
        ' Finally closes the shared connection even when the query or a value conversion throws.
        Try
            sql = "Select telefone_cliente,nome_cliente,data_Ultimo_pedido,valor_ultimo_pedido,valor_total_pedido,qtde_pedidos from meus_pedidos where data_ultimo_pedido >= @data_inicial and data_ultimo_pedido <= @data_final and nome_cliente >= @nome_inicial and nome_cliente<= @nome_final and id_restaurante = @id_restaurante"
            Dim mycommand As MySqlCommand = New MySqlCommand(sql, WConexao)
            ' Both dates are sent as yyyy-MM-dd text, and both bounds are inclusive.
            mycommand.Parameters.AddWithValue("@data_inicial", Format(dt_data_inicial.Value, "yyyy-MM-dd"))
            mycommand.Parameters.AddWithValue("@data_final", Format(dt_data_final.Value, "yyyy-MM-dd"))
            mycommand.Parameters.AddWithValue("@nome_inicial", txt_nome_inicial.Text)
            mycommand.Parameters.AddWithValue("@nome_final", txt_nome_final.Text)
            mycommand.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
            Dim myreader As MySqlDataReader
            myreader = mycommand.ExecuteReader


            Do While myreader.Read
                Telefone_cliente = myreader.GetString(0)
                Nome_cliente = myreader.GetString(1)
                data_ult_compra = myreader.GetString(2)
                ' Each column is read as a string and converted implicitly to Decimal using the
                ' current culture.
                valor_ultima_compra = myreader.GetString(3)
                valor_total_pedido = myreader.GetString(4)
                qtde_pedido = myreader.GetString(5)

                ' Both amounts are shown in currency format; the quantity is shown as a plain
                ' number.
                Dim row As String() = New String() {Telefone_cliente, Nome_cliente, data_ult_compra, valor_ultima_compra.ToString("c"), valor_total_pedido.ToString("c"), qtde_pedido}
                dbg_pesquisa.Rows.Add(row)

                ' The total lives only in the label text: it is parsed back with CDbl, the row
                ' total is added, and the result is reformatted. Example: with a comma culture,
                ' "0,00" plus 12.5 gives "12,50".
                lbl_total.Text = Format(CDbl(lbl_total.Text) + valor_total_pedido, "#.00")
            Loop

            myreader.Close()
        Finally
            WConexao.Close()
        End Try

    End Sub

    Private Sub frm_pesq_meus_clientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Muda a cor do Cabeçalho do Grid
        dbg_pesquisa.EnableHeadersVisualStyles = False

        dbg_pesquisa.Columns(0).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(0).HeaderCell.Style.ForeColor = Color.White

        dbg_pesquisa.Columns(1).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(1).HeaderCell.Style.ForeColor = Color.White

        dbg_pesquisa.Columns(2).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(2).HeaderCell.Style.ForeColor = Color.White

        dbg_pesquisa.Columns(3).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(3).HeaderCell.Style.ForeColor = Color.White

        dbg_pesquisa.Columns(4).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(4).HeaderCell.Style.ForeColor = Color.White

        dbg_pesquisa.Columns(5).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(5).HeaderCell.Style.ForeColor = Color.White

        ' arredonda cantos
        DefinirCantosArredondadosEmTodosOsPanels()

    End Sub

    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        ' Defina o raio desejado para os cantos arredondados
        Dim raioArredondamento As Integer = 15

        ' Percorre todos os controles no formulário
        For Each ctrl As Control In Me.Controls
            ' Only panels placed directly on the form are rounded; panels nested in other
            ' containers are not visited.
            If TypeOf ctrl Is Panel Then
                DefinirCantosArredondados(DirectCast(ctrl, Panel), raioArredondamento)
            End If
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

    Private Sub frm_pesq_meus_clientes_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.F4 Then
            Rotina_Pesquisar()
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub frm_pesq_meus_clientes_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so a maximized or minimized form returns to normal size
        ' whenever it gains focus.
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
