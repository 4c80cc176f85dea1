''' <summary>
''' Serves as the MDI container that opens the program's windows: each menu item makes one form's
''' default instance a child of this window and shows it, and mnu_sair closes the window. No state
''' is kept here; every handler stands alone, and the order in which items are used does not matter.
''' </summary>
Public Class frm_menu

    Private Sub mnu_produtos_Click(sender As Object, e As EventArgs) Handles mnu_produtos.Click
        ' Default instances are reused, so a second click brings back the same open form rather
        ' than a new one; once a child is closed it is disposed, and the next click creates a
        ' fresh one.
        frm_cad_produto.MdiParent = Me
        frm_cad_produto.Show()
    End Sub

    Private Sub mnu_adicionais_Click(sender As Object, e As EventArgs) Handles mnu_adicionais.Click
        frm_cad_adicional.MdiParent = Me
        frm_cad_adicional.Show()
    End Sub

    Private Sub mnu_familias_Click(sender As Object, e As EventArgs) Handles mnu_familias.Click
        frm_cad_familia.MdiParent = Me
        frm_cad_familia.Show()
    End Sub

    Private Sub mnu_categorias_opcao_Click(sender As Object, e As EventArgs) Handles mnu_categorias_opcao.Click
        frm_cad_categoria_opcao.MdiParent = Me
        frm_cad_categoria_opcao.Show()
    End Sub

    Private Sub mnu_tipos_cartao_Click(sender As Object, e As EventArgs) Handles mnu_tipos_cartao.Click
        frm_cad_tipo_cartao.MdiParent = Me
        frm_cad_tipo_cartao.Show()
    End Sub

    Private Sub mnu_divulgacao_Click(sender As Object, e As EventArgs) Handles mnu_divulgacao.Click
        frm_cad_divulgacao.MdiParent = Me
        frm_cad_divulgacao.Show()
    End Sub

    Private Sub mnu_vendas_Click(sender As Object, e As EventArgs) Handles mnu_vendas.Click
        frm_pesq_venda_welriza.MdiParent = Me
        frm_pesq_venda_welriza.Show()
    End Sub

    Private Sub mnu_avaliacoes_Click(sender As Object, e As EventArgs) Handles mnu_avaliacoes.Click
        frm_pesq_avaliacao.MdiParent = Me
        frm_pesq_avaliacao.Show()
    End Sub

    Private Sub mnu_meus_clientes_Click(sender As Object, e As EventArgs) Handles mnu_meus_clientes.Click
        frm_pesq_meus_clientes.MdiParent = Me
        frm_pesq_meus_clientes.Show()
    End Sub

    Private Sub mnu_dashboard_Click(sender As Object, e As EventArgs) Handles mnu_dashboard.Click
        frm_pesq_dashboard.MdiParent = Me
        frm_pesq_dashboard.Show()
    End Sub

    Private Sub mnu_sobre_Click(sender As Object, e As EventArgs) Handles mnu_sobre.Click
        frm_sobre.MdiParent = Me
        frm_sobre.Show()
    End Sub

    Private Sub mnu_sair_Click(sender As Object, e As EventArgs) Handles mnu_sair.Click
        ' Closing the MDI parent closes every open child form with it.
        Me.Close()
    End Sub
End Class
