Public Class frm_quem_pausar

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        pausar_produto.Show()
        pausar_produto.lbl_cod_empresa.Text = vCod_Empresa
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        frm_pausar_adicionais.Show()
        frm_pausar_adicionais.lbl_cod_empresa.Text = vCod_Empresa
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub frm_quem_pausar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DefinirCantosArredondadosEmTodosOsPanels()
    End Sub

    Private Sub DefinirCantosArredondadosEmTodosOsPanels()
        ' Defina o valor desejado para o raio dos cantos
        Dim raio As Integer = 15

        ' Itere sobre todos os controles no formulário
        For Each ctrl As Control In Me.Controls
            ' Verifique se o controle é do tipo Panel
            If TypeOf ctrl Is Panel Then
                ' O controle é um Panel, então chame a função para cada Panel
                mod_arredonda_canto.DefinirCantosArredondados(DirectCast(ctrl, Panel), raio)
            End If
        Next
    End Sub

    Private Sub frm_quem_pausar_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
