' Lists the promotions stored for the current restaurant in a grid. On load the form colours the
' grid headers, then fills the grid from the promocao table filtered by vCod_Empresa over the
' shared WConexao connection. After that, it passes each panel to DefinirCantosArredondados.
' Button1 and the Escape key both close the form, and every activation resets the window state to
' normal.
Imports System.Drawing.Drawing2D
Imports MySql.Data.MySqlClient
Public Class frm_pesq_minhas_promocoes

    Private Sub frm_pesq_minhas_promocoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Custom header colours only take effect once header visual styles are turned off, so this
        ' must come before the colour settings.
        dbg_pesquisa.EnableHeadersVisualStyles = False

        ' Columns are addressed by index 0 to 7, so the grid must have at least eight columns or
        ' loading fails.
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
        dbg_pesquisa.Columns(6).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(6).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa.Columns(7).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(7).HeaderCell.Style.ForeColor = Color.White

        Me.Pesquisar_Promocao()
        DefinirCantosArredondadosEmTodosOsPanels()

    End Sub

    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        Dim raioArredondamento As Integer = 15
        ' Only direct children of the form are visited, so panels nested inside other containers
        ' are left unchanged.
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Panel Then
                DefinirCantosArredondados(DirectCast(ctrl, Panel), raioArredondamento)
            End If
        Next
    End Sub

    Private Sub Pesquisar_Promocao()
        Dim data_solicitacao As String

        ' Clearing first keeps repeated searches from stacking duplicate rows.
        dbg_pesquisa.Rows.Clear()
        WConexao.Open()
        Try
            'seleciona a Promoção da interface da tabela Promoção
            sql = "Select data_solicitacao,id_produto,nome_produto,valor_original,valor_promocao,aprovado,data_validade,status from promocao where id_restaurante = @id_restaurante"
            Dim ComandoSQL = New MySqlCommand(sql, WConexao)
            ' The restaurant id is passed as a parameter rather than joined into the SQL text.
            ComandoSQL.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
            Dim Resultado As MySqlDataReader
            Resultado = ComandoSQL.ExecuteReader
            Do While Resultado.Read()
                data_solicitacao = Resultado.GetString(0)
                Dim id_produto As String = Resultado.GetString(1)
                Dim nome_produto As String = Resultado.GetString(2)
                ' Prices are read as text and converted to Decimal so they can be shown as
                ' currency in the current culture's format.
                Dim valor_original As Decimal = CDec(Resultado.GetString(3))
                Dim valor_promocao As Decimal = CDec(Resultado.GetString(4))
                Dim aprovado As String = Resultado.GetString(5)
                Dim data_validade As String = Resultado.GetString(6)
                Dim status As String = Resultado.GetString(7)

                ' Eight values fill the grid's eight columns in order, so this order must match the
                ' designer's column order.
                Dim linha() As String = {data_solicitacao, id_produto, nome_produto, valor_original.ToString("c"), valor_promocao.ToString("c"), aprovado, data_validade, status}

                dbg_pesquisa.Rows.Add(linha)

            Loop

            ' The reader is closed before the Finally block closes the connection it uses.
            Resultado.Close()
        Finally
            ' Runs even if the query or a row conversion throws, so the shared connection is not
            ' left open.
            WConexao.Close()
        End Try
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub frm_pesq_minhas_promocoes_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape mirrors Button1 as a second way to close.
        If e.KeyCode = Keys.Escape Then
            Close()
        End If

    End Sub

    Private Sub frm_pesq_minhas_promocoes_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' A minimized or maximized window returns to normal size each time the form is activated.
        WindowState = FormWindowState.Normal
    End Sub
End Class
