' Lists the current company's divulgacao records in a grid and offers two ways to close the
' window. Load styles the seven grid headers, fills the grid from the shared connection WConexao
' filtered by vCod_Empresa, and then processes the form's panels. The connection is opened and
' closed within each query.
Imports MySql.Data.MySqlClient

Public Class frm_pesq_divulgacao

    Private Sub frm_pesq_divulgacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '   aplicar estilo no Cabeçalho do Grid (cor da fonte na cor Branco e background na cor Azul)
        dbg_pesquisa.EnableHeadersVisualStyles = False
        ' Columns 0 to 6 must already exist in the grid, or these indexers throw; they match the
        ' seven fields the query selects.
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

        Call Pesquisar_Divulgacao()
        Call DefinirCantosArredondadosEmTodosOsPanels()

    End Sub

    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        ' The same radius of 15 is passed for every panel.
        Dim int_Raio As Integer = 15

        Dim Ctrl As Control
        ' Me.Controls holds only direct children, so a panel nested inside another container is
        ' not reached.
        For Each Ctrl In Me.Controls
            If TypeOf Ctrl Is Panel Then
                DefinirCantosArredondados(CType(Ctrl, Panel), int_Raio)
            End If
        Next

    End Sub

    Private Sub Pesquisar_Divulgacao()

        Dim Solicitado As String
        Dim Mensagem As String
        Dim Tipo As String
        Dim valor As Decimal
        Dim Aprovado As String
        Dim Data_Agendada As String
        Dim Status As String

        ' Clearing first keeps a repeated query from duplicating rows.
        dbg_pesquisa.Rows.Clear()
        ' Open sits outside the Try, so Finally closes the connection only after it opened
        ' successfully.
        WConexao.Open()

        Try
            sql = "Select data_solicitacao,mensagem,tipo,valor,aprovado,data_agendada,status from divulgacao where id_restaurante = @id_restaurante"

            Dim cmd As New MySqlCommand(sql, WConexao)
            cmd.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)

            Dim dados As MySqlDataReader = cmd.ExecuteReader

            While dados.Read
                Solicitado = dados.GetString(0)
                Mensagem = dados.GetString(1)
                Tipo = dados.GetString(2)
                valor = dados.GetString(3)
                Aprovado = dados.GetString(4)
                Data_Agendada = dados.GetString(5)
                Status = dados.GetString(6)

                ' The array order must follow the grid's column order, 0 to 6.
                Dim linha() As String = {Solicitado, Mensagem, Tipo, valor, Aprovado, Data_Agendada, Status}
                dbg_pesquisa.Rows.Add(linha)

            End While

            dados.Close()
        Finally
            WConexao.Close()
        End Try

    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' A form-level KeyDown sees keys pressed while a child control has focus only when KeyPreview
    ''' is enabled.
    ''' </summary>
    Private Sub frm_pesq_divulgacao_KeyDown(ByVal sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        '   fechar formulário quando apertar tecla de Escape
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub frm_pesq_divulgacao_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Each activation returns a minimized or maximized window to normal size.
        Me.WindowState = FormWindowState.Normal

    End Sub
End Class
