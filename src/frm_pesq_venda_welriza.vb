Imports MySql.Data.MySqlClient
Imports Evrevo.mod_variavel
Imports Evrevo.mod_busca_codigos
Imports Evrevo.mod_nova_conexao
Imports Evrevo.mod_arredonda_canto

Public Class frm_pesq_venda_welriza

    Private Sub bt_pesquisar_Click(sender As Object, e As EventArgs) Handles bt_pesquisar.Click


        If cmb_origem_venda.Text <> "" Then

            Rotina_Pesquisar()

        Else

            MsgBox("Escolha um tipo de consulta.", MsgBoxStyle.Information, "Informação.")

        End If

    End Sub
    ''' <summary>
    ''' Clears the grid and rebuilds it; WConexao must be closed on entry because it is opened here.
    ''' </summary>
    Private Sub Rotina_Pesquisar()


        'apagar todos os dados dentro do Gradeview
        dbg_pesquisa.Rows.Clear()

        'abrir a conexao
        WConexao.Open()

        'definir a variavel sql para ler a tabela
        sql = "Select data_emissao,nome_cliente,subtotal_pedido,valor_taxa_entrega,total_pedido,subtotal_pedido,status_pagamento,chave_unica from delivery_a where data_emissao >= @data_inicial and data_emissao <= @data_final AND id_restaurante = @id_restaurante and status_pedido <> '1' and origem_pedido = @origem_pedido"

        'definir as variaveis 
        Dim total_subtotal As Double
        Dim total_taxa_entrega As Double
        Dim total_vl_total As Double
        Dim total_vl_liquido As Double
        Dim total_dinheiro As Double
        Dim total_cartao As Double
        Dim total_online As Double
        Dim total_credito As Double
        Try
            'ler a tabela delivery_a
            Dim cmd As New MySqlCommand(sql, WConexao)
            ' The time is dropped and both bounds are inclusive, so an initial and final date on the
            ' same day search that single day.
            cmd.Parameters.AddWithValue("@data_inicial", Format(dt_data_inicial.Value, "yyyy/MM/dd"))
            cmd.Parameters.AddWithValue("@data_final", Format(dt_data_final.Value, "yyyy/MM/dd"))
            ' The restaurant id is read from a label on frm_abertura, so that form must already hold
            ' the company code.
            cmd.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
            ' The combo text is compared as typed, so its default "evrevo", which is not one of the
            ' listed items, is also sent as an origin.
            cmd.Parameters.AddWithValue("@origem_pedido", cmb_origem_venda.Text)
            Dim reader As MySqlDataReader = cmd.ExecuteReader

            'fazer a leitura do que vem do banco de dados 
            Do While reader.Read

                'definir o que é cada campo do banco
                Dim data As String = reader.GetString(0)
                Dim cliente As String = reader.GetString(1)
                ' Each value is read as text and converted implicitly to Decimal, so the stored text
                ' must parse under the current culture.
                Dim subtotal As Decimal = reader.GetString(2)
                Dim taxa_entrega As Decimal = reader.GetString(3)
                Dim total As Decimal = reader.GetString(4)
                Dim vlr_liquido As Decimal = reader.GetString(5)
                Dim status_pagamento As String = reader.GetString(6)
                Dim cod As String = reader.GetString(7)

                'mandar pro gradeview o que o banco tras
                Dim row As String() = New String() {data, cliente, subtotal.ToString("c"), taxa_entrega.ToString("c"), total.ToString("c"), vlr_liquido.ToString("c"), status_pagamento, cod}

                dbg_pesquisa.Rows.Add(row)

                'preencher a variavel de totais com o total de cada pessoa 
                total_subtotal = total_subtotal + subtotal
                total_taxa_entrega = total_taxa_entrega + taxa_entrega
                total_vl_total = total_vl_total + total
                ' Column 5 is subtotal_pedido selected a second time, so the net total is 94% of the
                ' subtotal while the grid shows it undiscounted; a subtotal of 50,00 adds 47,00.
                total_vl_liquido = total_vl_liquido + (vlr_liquido * 0.94)

                'verifica a forma de pagamneto para colocar no seu role no lable de total por formas de pagamenteo
                If status_pagamento = "0" Then

                    total_dinheiro = total_dinheiro + total

                ElseIf status_pagamento = "1" Then

                    total_cartao = total_cartao + total

                ElseIf status_pagamento = "2" Then

                    total_online = total_online + total

                End If


            Loop

            'fechar a leitura do banco de dados
            reader.Close()
        Finally
            'fechar a conexao
            WConexao.Close()
        End Try

        ' "#0.00" has no thousands separator, unlike the currency format used in the grid rows.
        lbl_sub_total_k.Text = Format(total_subtotal, "#0.00")
        lbl_taxa_entrega_k.Text = Format(total_taxa_entrega, "#0.00")
        lbl_Total_K.Text = Format(total_vl_total, "#0.00")
        lbl_Total_Liquido_K.Text = Format(total_vl_liquido, "#0.00")
        lbl_total_dinheiro.Text = Format(total_dinheiro, "#0.00")
        lbl_total_cartao.Text = Format(total_cartao, "#0.00")
        lbl_total_online.Text = Format(total_online, "#0.00")
        lbl_credito_usado.Text = Format(total_credito, "#0.00")
        ' The six percent taken off the net total, so the net total and this add up to the subtotal.
        lbl_seis_porcento.Text = Format(total_subtotal - total_vl_liquido, "#0.00")

    End Sub
    Private Sub bt_limpar_Click(sender As Object, e As EventArgs) Handles bt_limpar.Click

        dbg_pesquisa.Rows.Clear()

    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click

        Me.Close()

    End Sub

    Private Sub frm_pesq_venda_welriza_Load(sender As Object, e As EventArgs) Handles MyBase.Load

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
        dbg_pesquisa.Columns(6).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(6).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa.Columns(7).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(7).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa.Columns(8).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa.Columns(8).HeaderCell.Style.ForeColor = Color.White

        'alternar cor nas linhas do grid
        dbg_pesquisa.AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray

        DefinirCantosArredondadosEmTodosOsPanels()

    End Sub
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()

        'aqui é o raio do arredondamento
        Dim raioArredondamento As Integer = 15

        ' Percorre todos os controles no formulário
        For Each c As Control In Me.Controls

            ' Verifica se o controle é do tipo Panel
            If TypeOf c Is Panel Then

                ' Only direct children of the form are checked, so Panel2 inside Panel1 keeps
                ' square corners.
                DefinirCantosArredondados(CType(c, Panel), raioArredondamento)

            End If

        Next

    End Sub
    Private Sub frm_pesq_venda_welriza_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' Key shortcuts reach the form first because KeyPreview is set; F4 repeats the button's
        ' empty-origin check.
        If e.KeyCode = Keys.F4 Then

            If cmb_origem_venda.Text <> "" Then

                Rotina_Pesquisar()

            Else

                MsgBox("Escolha um tipo de consulta.", MsgBoxStyle.Information, "Informação.")

            End If


        ElseIf e.KeyCode = Keys.F5 Then

            dbg_pesquisa.Rows.Clear()

        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()

        End If


    End Sub

    Private Sub frm_pesq_venda_welriza_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' Forces the window back to normal size every time it becomes active.
        Me.WindowState = FormWindowState.Normal

    End Sub
End Class
