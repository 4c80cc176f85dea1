''' <summary>
''' Looks up the current restaurant's option categories and hands the chosen id back to the category
''' registration form. On load it styles the grid headers, fills the grid from the database, then
''' rounds the corners of the panels placed directly on the form. Clicking a cell copies the
''' first-column id of the current row into frm_cad_categoria_opcao and closes the form. Escape or
''' the exit button closes it without a choice.
''' </summary>
Public Class frm_pesq_categoria_opcao

    Private Sub frm_pesq_categoria_opcao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.dbg_pesquisa_categoria.EnableHeadersVisualStyles = False
        dbg_pesquisa_categoria.Columns(0).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa_categoria.Columns(0).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa_categoria.Columns(1).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa_categoria.Columns(1).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa_categoria.AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray

        Carregar_Grid_Pesquisa()
        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        Dim raioBorda As Integer = 15

        ' Only the form's direct children are checked, so panels nested inside other containers
        ' keep square corners.
        For Each controle As Control In Controls
            If TypeOf controle Is Panel Then
                DefinirCantosArredondados(DirectCast(controle, Panel), raioBorda)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The grid is cleared before reading, so calling this again replaces the rows instead of
    ''' adding duplicates.
    ''' </summary>
    Private Sub Carregar_Grid_Pesquisa()

        ''CARREGANDO A TABELA NA GRID
        Me.dbg_pesquisa_categoria.Rows.Clear()
        WConexao.Open()
        Try
            sql = "Select id_categoria, descricao_categoria from categoria_opcao where id_restaurante = @id_restaurante"
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, WConexao)
            ' Only categories whose restaurant matches the code shown on the opening form are
            ' listed.
            cmd.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
            Dim dr As MySql.Data.MySqlClient.MySqlDataReader
            dr = cmd.ExecuteReader
            While dr.Read()
                Dim s1 As String = dr.GetString(0)
                Dim s2 As String = dr.GetString(1)

                Dim row As String() = New String() {s1, s2}
                dbg_pesquisa_categoria.Rows.Add(row)
            End While
            dr.Close()
        Finally
            ' Finally closes the shared connection even if the query or the reading throws.
            WConexao.Close()
        End Try

    End Sub

    Private Sub frm_pesq_categoria_opcao_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub dbg_pesquisa_categoria_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dbg_pesquisa_categoria.CellContentClick
        ' The id is read from CurrentRow, not from the clicked cell, and is also kept in
        ' vPesquisa.
        vPesquisa = CStr(dbg_pesquisa_categoria.Item(0, dbg_pesquisa_categoria.CurrentRow.Index).Value)
        frm_cad_categoria_opcao.txt_id_categoria.Text = vPesquisa
        frm_cad_categoria_opcao.txt_id_categoria.Focus()
        Close()
    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Close()
    End Sub


    Private Sub frm_pesq_categoria_opcao_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Each activation restores the window to normal size.
        Me.WindowState = FormWindowState.Normal
    End Sub

End Class
