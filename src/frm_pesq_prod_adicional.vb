''' <summary>
''' Shows the add-ons of the current restaurant, one row per code and description, and loads a
''' clicked one into frm_cad_adicional. Load styles the grid, reads the rows once and rounds the
''' form's panels. A click stores the code in the shared vPesquisa, asks the register form to load
''' it and then closes this form. Esc and bt_sair close it without loading anything.
''' </summary>
Public Class frm_pesq_prod_adicional

    Private Sub frm_pesq_prod_adicional_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Without this, the grid draws headers with the system visual style and ignores the
        ' SteelBlue header colors set below.
        Me.dbg_pesquisa_adicional.EnableHeadersVisualStyles = False
        dbg_pesquisa_adicional.Columns(0).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa_adicional.Columns(0).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa_adicional.Columns(1).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa_adicional.Columns(1).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa_adicional.AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray

        Carregar_Grid_Pesquisa()
        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        Dim raioBorda As Integer = 15

        ' Direct children only: panels nested in other containers are not rounded.
        For Each controle As Control In Controls
            If TypeOf controle Is Panel Then
                DefinirCantosArredondados(DirectCast(controle, Panel), raioBorda)
            End If
        Next
    End Sub

    Private Sub Carregar_Grid_Pesquisa()

        ''CARREGANDO A TABELA NA GRID
        Me.dbg_pesquisa_adicional.Rows.Clear()
        WConexao.Open()
        ' DISTINCT applies to the code and description together: a code stored with two different
        ' descriptions is listed twice, and rows come in code order.
        Try
            ' produto_adicional holds one row per add-on code per category, so each code is listed once.
            sql = "Select distinct id_adicional, descricao_adicional from produto_adicional where id_restaurante = @id_restaurante order by id_adicional"
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, WConexao)
            ' Same restaurant code as frm_cad_adicional.Pesquisar_Adicional uses.
            cmd.Parameters.AddWithValue("@id_restaurante", vCod_Empresa)
            Dim dr As MySql.Data.MySqlClient.MySqlDataReader
            dr = cmd.ExecuteReader
            While dr.Read()
                Dim s1 As String = dr.GetString(0)
                Dim s2 As String = dr.GetString(1)

                Dim row As String() = New String() {s1, s2}
                dbg_pesquisa_adicional.Rows.Add(row)
            End While
            dr.Close()
        Finally
            ' The shared connection is closed even when the read fails, so the next form can open
            ' it again.
            WConexao.Close()
        End Try

    End Sub

    Private Sub frm_pesq_prod_adicional_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' This handler sees Esc while a child control has the focus only if KeyPreview is set.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub dbg_pesquisa_adicional_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dbg_pesquisa_adicional.CellContentClick
        ' Pesquisar_Adicional reads the code to load from vPesquisa.
        vPesquisa = CStr(dbg_pesquisa_adicional.Item(0, dbg_pesquisa_adicional.CurrentRow.Index).Value)
        ' This runs while this form is still open, so the register form is filled before the
        ' search window closes.
        frm_cad_adicional.Pesquisar_Adicional()
        Close()
    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Close()
    End Sub


    Private Sub frm_pesq_prod_adicional_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Me.WindowState = FormWindowState.Normal
    End Sub

End Class
