' Lists the current restaurant's products in a grid, lets the user edit the two price columns, and
' writes them back to MySQL. The search and the save share the connection WConexao and the string
' sql, and both filter by the restaurant id shown in frm_abertura's label. Prices go out as
' currency text on search and are parsed back from that text on save, so the two steps depend on
' the same culture. Double-clicking a row hands its id to frm_cad_produto and closes this form.
Imports MySql.Data.MySqlClient

Public Class frm_pesq_prod_welriza

    Private Sub bt_pesquisar_produto_Click(sender As Object, e As EventArgs) Handles bt_pesquisar_produto.Click

        ' Clearing first makes each search replace the grid's rows instead of adding to them.
        dbg_pesq_produto.Rows.Clear()

        WConexao.Open()
        Try
            ' The >= comparison returns every name that sorts at or after the typed text, not only
            ' names that start with it. For example, typing "Pizza" also lists "Suco". Empty text
            ' lists all of the restaurant's products.
            sql = "Select id_produto,nome_produto,valor_produto,valor_produto_link,venda_pausada_produto from produto where nome_produto >= @nome_produto and id_restaurante = @id_restaurante order by nome_produto"
            Dim oCmd As New MySqlCommand(sql, WConexao)
            oCmd.Parameters.AddWithValue("@nome_produto", txt_pesquisa_produto.Text)
            oCmd.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
            Dim oReader As MySqlDataReader = oCmd.ExecuteReader()

            ' Variáveis que receberão os valores

            Dim vPrdCodigo As String

            While oReader.Read()

                ' Variáveis que receberão os valores
                vPrdCodigo = oReader.GetString(0)
                Dim vPrdDescricao = oReader.GetString(1)

                ' Each price column is read as text and converted to Decimal implicitly. It is
                ' then shown with the "c" format of the current culture.
                Dim vValor_produto As Decimal = oReader.GetString(2)
                Dim vValor_link As Decimal = oReader.GetString(3)

                Dim vVenda_Pausada = oReader.GetString(4)

                ' The array order must follow the grid columns.
                Dim row As String() = New String() {vPrdCodigo, vPrdDescricao, vValor_produto.ToString("c"), vValor_link.ToString("c"), vVenda_Pausada}
                dbg_pesq_produto.Rows.Add(row)
            End While

            ' The reader must be closed before the connection is closed or used for another
            ' command.
            oReader.Close()
        Finally
            WConexao.Close()
        End Try
    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub frm_pesq_prod_welriza_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The header colours only take effect with visual styles off. Only columns 0 to 3 are
        ' coloured, so column 4 keeps the default header.
        dbg_pesq_produto.EnableHeadersVisualStyles = False
        dbg_pesq_produto.Columns(0).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesq_produto.Columns(0).HeaderCell.Style.ForeColor = Color.White
        dbg_pesq_produto.Columns(1).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesq_produto.Columns(1).HeaderCell.Style.ForeColor = Color.White

        dbg_pesq_produto.Columns(2).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesq_produto.Columns(2).HeaderCell.Style.ForeColor = Color.White
        dbg_pesq_produto.Columns(3).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesq_produto.Columns(3).HeaderCell.Style.ForeColor = Color.White

        dbg_pesq_produto.AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray
        DefinirCantosArredondadosEmTodosOsPanels()

    End Sub
    ''' <summary>
    ''' Only panels placed directly on the form are rounded, with a radius of 15. Panels nested
    ''' inside other containers are not in Controls and are skipped.
    ''' </summary>
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        Dim raio As Integer = 15 ' Defina o raio desejado aqui.

        ' Obtenha todos os Panels no seu formulário.
        For Each ctrl As Control In Controls
            If TypeOf ctrl Is Panel Then
                ' Converta o controle para um Panel.
                Dim panel As Panel = CType(ctrl, Panel)

                ' Defina o raio de cantos arredondados para este Panel.
                DefinirCantosArredondados(panel, raio)
            End If
        Next
    End Sub

    Private Sub dbg_pesq_produto_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dbg_pesq_produto.CellContentDoubleClick
        ' Column 0 holds the product id. It is stored in the shared vPesquisa and placed in
        ' frm_cad_produto's field, and that form's search runs before this form closes.
        vPesquisa = dbg_pesq_produto.Item(0, dbg_pesq_produto.CurrentRow.Index).Value
        frm_cad_produto.txt_id_codigo.Text = vPesquisa
        frm_cad_produto.Pesquisar_Produto()
        Me.Close()
    End Sub

    Private Sub bt_salvar_Click(sender As Object, e As EventArgs) Handles bt_salvar.Click
        Rotina_Salvar()
    End Sub

    Private Sub Rotina_Salvar()

        ' A price that can't be read or written stops the save, closes the connection and says so.
        On Error GoTo Falha_Gravacao

        WConexao.Open()
        ' One UPDATE runs for every row, whether or not its prices were edited.
        For i As Integer = 0 To dbg_pesq_produto.RowCount - 1
            ' The grid's blank last row, for a new line, holds no product.
            If dbg_pesq_produto.Rows(i).IsNewRow Then Exit For
            sql = "update produto set " & "valor_produto = @valor_produto, " & "valor_produto_link = @valor_produto_link where id_produto = @id_produto and id_restaurante = @id_restaurante"
            WComando = New MySqlCommand(sql, WConexao)
            ' The price cells hold currency text ("R$ 12,50"), read back as a number in the current culture.
            WComando.Parameters.AddWithValue("@valor_produto", Decimal.Parse(dbg_pesq_produto.Rows(i).Cells(2).Value, Globalization.NumberStyles.Currency))
            WComando.Parameters.AddWithValue("@valor_produto_link", Decimal.Parse(dbg_pesq_produto.Rows(i).Cells(3).Value, Globalization.NumberStyles.Currency))
            WComando.Parameters.AddWithValue("@id_produto", CStr(dbg_pesq_produto.Rows(i).Cells(0).Value))
            WComando.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
            WComando.ExecuteNonQuery()
        Next
        ' With no transaction, rows updated before an error stay saved while the rest are skipped.
        WConexao.Close()
        MsgBox("Gravação efetuada com sucesso.", vbInformation, "Informação.")
        Exit Sub

Falha_Gravacao:
        WConexao.Close()
        MsgBox("Houve um erro ao gravar os preços. Tente novamente em instantes.", vbCritical, "Erro")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        ' The shared vProdAdicional is cleared after the form closes.
        vProdAdicional = ""
    End Sub

    Private Sub frm_pesq_prod_welriza_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' F2 runs the same save as the save button, and Escape closes the form.
        If e.KeyCode = Keys.F2 Then
            Rotina_Salvar()

        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frm_pesq_prod_welriza_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' This runs on every activation and undoes any minimise or maximise.
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
