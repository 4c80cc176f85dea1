''' <summary>
''' Shows the families of the current restaurant in a grid and hands the code of a clicked family to
''' frm_cad_familia. Load styles the grid, reads the rows and rounds the corners of the form's
''' panels, so the list reflects the table as it was when this instance loaded. A click fills the
''' register form's code field, focuses it and closes this form; Esc and bt_sair close it without
''' choosing.
''' </summary>
Public Class frm_pesq_familia

    Private Sub frm_pesq_familia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Without this, the grid draws headers with the system visual style and ignores the
        ' SteelBlue header colors set below.
        Me.dbg_pesquisa_familia.EnableHeadersVisualStyles = False
        dbg_pesquisa_familia.Columns(0).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa_familia.Columns(0).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa_familia.Columns(1).HeaderCell.Style.BackColor = Color.SteelBlue
        dbg_pesquisa_familia.Columns(1).HeaderCell.Style.ForeColor = Color.White
        dbg_pesquisa_familia.AlternatingRowsDefaultCellStyle.BackColor = Color.LightGray

        Carregar_Grid_Pesquisa()
        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub
    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        Dim raioBorda As Integer = 15

        ' Only panels directly on the form are visited; a panel inside another container keeps
        ' square corners.
        For Each controle As Control In Controls
            If TypeOf controle Is Panel Then
                DefinirCantosArredondados(DirectCast(controle, Panel), raioBorda)
            End If
        Next
    End Sub

    Private Sub Carregar_Grid_Pesquisa()

        ''CARREGANDO A TABELA NA GRID
        Me.dbg_pesquisa_familia.Rows.Clear()
        ' WConexao is opened just for this read, and Finally closes it even if the query or a read
        ' fails.
        WConexao.Open()
        Try
            sql = "Select id_familia, descricao_familia from familia where id_restaurante = @id_restaurante"
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, WConexao)
            ' Same restaurant code as frm_cad_familia uses.
            cmd.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
            Dim dr As MySql.Data.MySqlClient.MySqlDataReader
            dr = cmd.ExecuteReader
            While dr.Read()
                Dim s1 As String = dr.GetString(0)
                Dim s2 As String = dr.GetString(1)

                ' Code and description go into the grid's first two columns in that order; with no
                ' ORDER BY, the row order is the server's.
                Dim row As String() = New String() {s1, s2}
                dbg_pesquisa_familia.Rows.Add(row)
            End While
            dr.Close()
        Finally
            WConexao.Close()
        End Try

    End Sub

    Private Sub frm_pesq_familia_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub dbg_pesquisa_familia_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dbg_pesquisa_familia.CellContentClick
        ' The code goes into frm_cad_familia, whose LostFocus on the field loads the record.
        vPesquisa = CStr(dbg_pesquisa_familia.Item(0, dbg_pesquisa_familia.CurrentRow.Index).Value)
        frm_cad_familia.txt_id_familia.Text = vPesquisa
        frm_cad_familia.txt_id_familia.Focus()
        Close()
    End Sub

    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Close()
    End Sub


    Private Sub frm_pesq_familia_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Every activation restores normal size, so the form never stays minimised or maximised
        ' while it is active.
        Me.WindowState = FormWindowState.Normal
    End Sub

End Class
