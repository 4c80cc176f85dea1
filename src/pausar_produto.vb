''' <summary>
''' Pauses and releases products of the current restaurant for sale. Pesquisar_produto lists
''' products from the typed name onward, coloured by their venda_pausada_produto flag. A cell click
''' copies the row's code and name into labels and sets bt_acao to the opposite action. bt_acao,
''' Button1 and Button2 write the flag and then search again to refresh the grid. A row must be
''' picked before bt_acao acts on it. The search filters on frm_abertura's company label, while the
''' updates use this form's own lbl_cod_empresa.
''' </summary>
Public Class pausar_produto

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub

    Private Sub bt_pesquisar_Click(sender As Object, e As EventArgs) Handles bt_pesquisar.Click
        Pesquisar_produto()
    End Sub

    Private Sub Pesquisar_produto()

        ' Rows.Add appends, so the grid is emptied first.
        dbg_pesquisa.Rows.Clear()

        WConexao.Open()
        ' A failed read closes the connection before the error goes on (Falha_Leitura).
        On Error GoTo Falha_Leitura
        ' Same lower-bound search as frm_pausar_adicionais; released ("N") rows come first.
        sql = "Select id_produto, nome_produto, valor_produto, venda_pausada_produto from produto where nome_produto >= @pesquisa and id_restaurante = @id_restaurante order by venda_pausada_produto,nome_produto"
        Dim cmd As MySqlCommand = New MySqlCommand(sql, WConexao)
        ' With 'Pi', both 'Pizza' and 'Suco' match, since each sorts at or after 'Pi'; an empty
        ' box matches every name.
        cmd.Parameters.AddWithValue("@pesquisa", txt_pesquisa.Text)
        cmd.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
        Dim DR As MySqlDataReader = cmd.ExecuteReader
        Dim codigo, descricao As String
        Dim valor As Decimal
        Dim Status As String
        While DR.Read
            codigo = DR.GetString(0)
            descricao = DR.GetString(1)
            ' valor is Decimal, so the price text is converted to a number and then back to text
            ' for the row, both times in the current culture.
            valor = DR.GetString(2)
            Status = DR.GetString(3)
            Dim row As String() = New String() {codigo, descricao, valor, Status}
            dbg_pesquisa.Rows.Add(row)
        End While
        DR.Close()
        WConexao.Close()

        For row As Integer = 0 To dbg_pesquisa.RowCount - 1
            ' From here On Error Resume Next replaces the Falha_Leitura handler, so an error while
            ' colouring a row is skipped and the loop goes on.
            On Error Resume Next
            ' Column 3 holds venda_pausada_produto; "N" means on sale and shows green, any other
            ' value shows red.
            If dbg_pesquisa.Rows(row).Cells(3).Value = "N" Then
                dbg_pesquisa.Rows(row).DefaultCellStyle.ForeColor = Color.Green
            Else
                dbg_pesquisa.Rows(row).DefaultCellStyle.ForeColor = Color.Red
            End If
        Next
        Exit Sub

' Reached only by an error before the colouring loop: the connection is closed and the error is
' raised again as an exception.
Falha_Leitura:
        WConexao.Close()
        Throw Err.GetException()
    End Sub

    Private Sub bt_acao_Click(sender As Object, e As EventArgs) Handles bt_acao.Click
        Dim vPausar As String
        ' The caption decides the new flag: 'Liberar' writes N (on sale), and any other caption
        ' writes S.
        If bt_acao.Text = "Liberar" Then
            vPausar = "N"
        Else
            vPausar = "S"
        End If

        sql = "update produto set venda_pausada_produto = @venda_pausada_produto where id_produto = @id_produto and id_restaurante = @id_restaurante"
        WConexao.Open()
        Try
            WComando = New MySqlCommand(sql, WConexao)
            WComando.Parameters.AddWithValue("@venda_pausada_produto", vPausar)
            WComando.Parameters.AddWithValue("@id_produto", lbl_id_produto.Text)
            WComando.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)
            WComando.ExecuteNonQuery()
        Finally
            WConexao.Close()
        End Try

        'Aqui Limpa o nome e o ID do produto
        lbl_id_produto.Text = ""
        lbl_descricao_produto.Text = ""

        'Atualza o grid
        Pesquisar_produto()

    End Sub

    Private Sub dbg_pesquisa_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dbg_pesquisa.CellContentClick
        ' Indexes 0, 1 and 3 follow the designer column order codigo, descricao, valor, Status.
        lbl_id_produto.Text = dbg_pesquisa.Item(0, dbg_pesquisa.CurrentRow.Index).Value
        lbl_descricao_produto.Text = dbg_pesquisa.Item(1, dbg_pesquisa.CurrentRow.Index).Value
        ' S (paused) offers Liberar, and any other value offers Bloquear, matching the flags
        ' bt_acao_Click writes.
        If dbg_pesquisa.Item(3, dbg_pesquisa.CurrentRow.Index).Value = "S" Then
            bt_acao.Text = "Liberar"
        Else
            bt_acao.Text = "Bloquear"
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The answer goes into the shared vPesquisa, overwriting any code a search form left
        ' there.
        vPesquisa = MsgBox("Deseja realmente liberar todos os produtos para venda?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Liberação.")
        If vPesquisa = vbYes Then

            ' Releases every product of the restaurant at once, whatever the grid shows; the grid
            ' is then read again with the current search text.
            sql = "update produto set venda_pausada_produto = 'N' where id_restaurante = @id_restaurante"
            WConexao.Open()
            Try
                WComando = New MySqlCommand(sql, WConexao)
                WComando.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)
                WComando.ExecuteNonQuery()
            Finally
                WConexao.Close()
            End Try

            'Atualza o grid
            Pesquisar_produto()
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        vPesquisa = MsgBox("Deseja realmente bloquear todos os produtos para venda?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Liberação.")
        If vPesquisa = vbYes Then

            ' Pauses every product of the restaurant at once, the mirror of Button1_Click.
            sql = "update produto set venda_pausada_produto = 'S' where id_restaurante = @id_restaurante"
            WConexao.Open()
            Try
                WComando = New MySqlCommand(sql, WConexao)
                WComando.Parameters.AddWithValue("@id_restaurante", lbl_cod_empresa.Text)
                WComando.ExecuteNonQuery()
            Finally
                WConexao.Close()
            End Try

            'Atualza o grid
            Pesquisar_produto()
        End If

    End Sub

    Private Sub pausar_produto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Visual styles must be off, or the grid ignores the custom header colours set below.
        dbg_pesquisa.EnableHeadersVisualStyles = False
        For Each coluna As DataGridViewColumn In dbg_pesquisa.Columns
            coluna.HeaderCell.Style.BackColor = Color.SteelBlue
            coluna.HeaderCell.Style.ForeColor = Color.White
        Next
        ' The grid stays empty until the first search.
        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub

    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        Dim raioBorda As Integer = 15

        ' Only panels directly on the form get rounded corners.
        For Each control As Control In Me.Controls
            If TypeOf control Is Panel Then
                DefinirCantosArredondados(CType(control, Panel), raioBorda)
            End If
        Next
    End Sub

    ''' <summary>
    ''' KeyPreview is set in the designer, so Esc reaches the form even while the grid has focus.
    ''' </summary>
    Private Sub pausar_produto_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub pausar_produto_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        'Define o tamanho da tela igual "normal"
        Me.WindowState = FormWindowState.Normal

    End Sub
End Class
