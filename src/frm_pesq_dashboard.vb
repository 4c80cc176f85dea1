Imports System.Windows.Forms.DataVisualization.Charting
Imports MySql.Data.MySqlClient

Public Class frm_pesq_dashboard

    Public Sub New()
        ' Configuração inicial
        InitializeComponent()
        WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' bt_sair starts hidden, so ESC is the usual way to close the form.
    ''' </summary>
    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        ' Fecha o formulário
        Me.Close()
    End Sub

    Private Sub frm_pesq_dashboard_Load(sender As Object, e As EventArgs) Handles Me.Load


        ' CONEXAO SQL VIA NUGET DO MYSQL GARANTINDO QUE TODOS UTILIZAM A MESMA STRING DE CONEXAO
        WConexao = New MySqlConnection(caminho)

        ' Define cantos arredondados para painéis existentes no formulário
        DefinirCantosArredondadosEmTodosOsPanels()


        ' Centraliza o painel na tela
        CentralizarPainel()

        PnlInformacao.BorderStyle = BorderStyle.FixedSingle

        ' Carrega informações no formulário
        Carregar_Informacoes()

        ' Minimiza o formulário
        WindowState = FormWindowState.Minimized


    End Sub

    ''' <summary>
    ''' The / operator gives a Double that is rounded to even when assigned. With a 1215 x 589
    ''' client area and a 1192 x 560 panel, left = 11.5 becomes 12 and top = 14.5 becomes 14. A
    ''' window smaller than the panel gives negative values.
    ''' </summary>
    Private Sub CentralizarPainel()
        ' Calcula a posição horizontal
        Dim left As Integer = (Me.ClientSize.Width - PnlInformacao.Width) / 2

        ' Calcula a posição vertical
        Dim top As Integer = (Me.ClientSize.Height - PnlInformacao.Height) / 2

        ' Define a nova posição do painel
        PnlInformacao.Location = New Point(left, top)

    End Sub

    ''' <summary>
    ''' All four queries share the one connection opened here, and each Mostrar_ method expects it
    ''' to be open already.
    ''' </summary>
    Private Sub Carregar_Informacoes()
        ' Abre a conexão com o banco de dados
        WConexao.Open()

        ' Mostra informações gerais
        Mostrar_Produtos()
        Mostrar_Vendas()
        ' Mostrar_Produtos_Mais_Vendidos must close its data reader before the chart query runs,
        ' because a MySqlConnection accepts no other command while a reader is open on it.
        Mostrar_Produtos_Mais_Vendidos()
        Mostrar_Grafico_Vendas_Ultimos_15_Dias()
        ' Fecha a conexão com o banco de dados
        WConexao.Close()

    End Sub

    ''' <summary>
    ''' The cutoff is midnight 15 days before today, so today plus the 15 previous days can give up
    ''' to 16 points. Days without sales produce no point at all rather than a zero.
    ''' </summary>
    Private Sub Mostrar_Grafico_Vendas_Ultimos_15_Dias()
        ' Consulta SQL para obter as vendas dos últimos 15 dias
        Dim query As String = "SELECT DATE(data_emissao) AS data_emissao, SUM(valor_total) AS total FROM delivery_b WHERE data_emissao >= DATE(NOW()) - INTERVAL 15 DAY AND id_restaurante = @wCod_Empresa GROUP BY DATE(data_emissao) ORDER BY DATE(data_emissao)"

        ' Cria o comando SQL
        Dim cmd As New MySqlCommand(query, WConexao)
        cmd.Parameters.AddWithValue("@wCod_Empresa", vCod_Empresa)

        ' Cria um adaptador de dados
        Dim adp As New MySqlDataAdapter(cmd)

        ' Cria um DataTable para armazenar os dados
        Dim dt As New DataTable()

        ' Preenche o DataTable com os dados da consulta
        Try
            ' On failure the chart is left untouched, and no area or series is added.
            adp.Fill(dt)
        Catch ex As Exception
            MessageBox.Show("Erro ao conectar ao banco de dados: " & ex.Message)
            Return
        End Try

        ' Cria uma nova área de gráfico
        Dim chartArea As New ChartArea()

        ' Adiciona a área de gráfico ao controle de gráfico
        Chart1.ChartAreas.Add(chartArea)

        ' Cria uma nova série de dados para o gráfico
        Dim series As New Series("Valor Total")
        series.ChartType = SeriesChartType.Line
        series.BorderWidth = 2
        series.Color = Color.Blue
        series.XValueType = ChartValueType.Int32

        ' Loop através dos dados do DataTable e adicionar os valores à série de dados
        For Each row As DataRow In dt.Rows
            Dim dataEmissao As DateTime = Convert.ToDateTime(row("data_emissao"))
            Dim total As Decimal = Convert.ToDecimal(row("total"))
            series.Points.AddXY(dataEmissao.ToString("dd/MM/yyyy"), total)
        Next

        ' Adiciona a série de dados ao gráfico
        Chart1.Series.Add(series)

    End Sub


    Private Sub Mostrar_Produtos()


        Try
            ' Mostra produtos cadastrados
            Dim daProdutos As New MySqlDataAdapter("Select * from produto where id_restaurante = @wCod_Empresa", WConexao)
            daProdutos.SelectCommand.Parameters.AddWithValue("@wCod_Empresa", vCod_Empresa)
            Dim dtProdutos As New DataTable
            daProdutos.Fill(dtProdutos)
            ' The row count is converted to text implicitly, which compiles only with Option
            ' Strict Off.
            lbl_produtos_cadastrados.Text = dtProdutos.Rows.Count

            ' Mostra produtos pausados
            Dim daProdutos_Pausados As New MySqlDataAdapter("Select * from produto where id_restaurante = @wCod_Empresa and venda_pausada_produto = 'S'", WConexao)
            daProdutos_Pausados.SelectCommand.Parameters.AddWithValue("@wCod_Empresa", vCod_Empresa)
            Dim dtProdutos_Pausados As New DataTable
            daProdutos_Pausados.Fill(dtProdutos_Pausados)
            lbl_produtos_pausados.Text = dtProdutos_Pausados.Rows.Count
        Catch ex As Exception
            MsgBox("Erro. Tente novamente mais tarde." & ex.Message)
        End Try


    End Sub

    Private Sub Mostrar_Vendas()
        Try
            ' Mostra vendas dos últimos 30 dias
            Dim dataInicial As DateTime = DateTime.Now.AddDays(-30)
            ' This cutoff keeps the current time of day. At 14:00 it starts at 14:00 thirty days
            ' back, unlike the chart's midnight cutoff.
            Dim daVendas_30_Dias As New MySqlDataAdapter("Select * from delivery_b where data_emissao >= @dataInicial and id_restaurante = @wCod_Empresa", WConexao)
            daVendas_30_Dias.SelectCommand.Parameters.AddWithValue("@dataInicial", dataInicial)
            daVendas_30_Dias.SelectCommand.Parameters.AddWithValue("@wCod_Empresa", vCod_Empresa)
            Dim dtVendas_30_Dias As New DataTable
            daVendas_30_Dias.Fill(dtVendas_30_Dias)
            lbl_quantidade_vendas.Text = dtVendas_30_Dias.Rows.Count

            ' Define a consulta SQL para obter as vendas dos últimos 30 dias
            Dim query As String = "SELECT SUM(valor_total) FROM delivery_b WHERE data_emissao >= @dataInicial AND id_restaurante = @wCod_Empresa"

            ' Cria um novo objeto MySqlCommand
            Using cmd As New MySqlCommand(query, WConexao)
                ' Define os parâmetros da consulta
                cmd.Parameters.AddWithValue("@dataInicial", dataInicial)
                cmd.Parameters.AddWithValue("@wCod_Empresa", vCod_Empresa)


                ' Executa a consulta e retorna o valor da soma (zero quando não há vendas)
                Dim resultado As Object = cmd.ExecuteScalar()
                Dim valorTotal As Decimal = If(IsDBNull(resultado), 0D, Convert.ToDecimal(resultado))

                ' Formata o valor total como moeda
                Dim valorTotalFormatado As String = String.Format("{0:C}", valorTotal)

                ' Exibe o valor total no rótulo
                lbl_valor_vendas.Text = valorTotalFormatado
            End Using
        Catch ex As Exception
            MsgBox("Erro. Tente novamente mais tarde." & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Products are ranked by quantity over all dates, not only the last 30 days.
    ''' </summary>
    Private Sub Mostrar_Produtos_Mais_Vendidos()
        Try
            ' Consulta que agrupa os produtos por nome e soma a quantidade vendida em todos os pedidos
            Dim query As String = "SELECT nome_produto, SUM(quantidade) as total_vendido FROM delivery_b WHERE id_restaurante = @wCod_Empresa GROUP BY nome_produto ORDER BY total_vendido DESC LIMIT 10"

            ' Criação do comando SQL
            Dim cmd As MySqlCommand = New MySqlCommand(query, WConexao)
            cmd.Parameters.AddWithValue("@wCod_Empresa", vCod_Empresa)

            ' Execução do comando SQL; the reader is closed even when a row fails, so the chart
            ' query that follows can run.
            Using dr As MySqlDataReader = cmd.ExecuteReader()

                ' Adiciona os dados ao DataGridView
                While dr.Read()
                    Dim nomeProduto As String = dr.GetString(0)
                    ' SUM comes back as a decimal, and CStr on the Double drops trailing zeros, so
                    ' 3.00 shows as "3".
                    Dim quantidadeVendida As Double = dr.GetDecimal(1)
                    Dim row As String() = New String() {nomeProduto, CStr(quantidadeVendida)}
                    dbg_produtos_mais_vendidos.Rows.Add(row)
                End While

                ' Fecha o leitor de dados
            End Using

        Catch ex As Exception
            MsgBox("Erro. Tente novamente mais tarde." & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Only direct children of the form are visited, so PnlInformacao gets rounded corners but
    ''' Panel1 to Panel4 inside it do not.
    ''' </summary>
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        ' Define o valor do raio das curvas arredondadas dos cantos
        Dim radioCurvaCantoArredondado As Integer = 15

        ' Itera por todos os controles do formulário
        For Each Ctrl As Control In Me.Controls
            ' Verifica se o controle é um Panel
            If TypeOf Ctrl Is Panel Then
                ' Chama a sub para definir cantos arredondados para o painel
                DefinirCantosArredondados(Ctrl, radioCurvaCantoArredondado)
            End If
        Next
    End Sub


    Private Sub frm_pesq_dashboard_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview is on, so the form sees ESC even while the grid or chart has focus.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' This fires on every activation, which also undoes the minimize done at the end of Load.
    ''' </summary>
    Private Sub frm_pesq_dashboard_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        WindowState = FormWindowState.Normal
    End Sub

    Private Sub frm_pesq_dashboard_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        CentralizarPainel()

    End Sub
End Class
