''' <summary>
''' Follows the way into the manager. bt_gerenciador first warns that no card types have been given.
''' frm_senha then rejects a wrong password without showing frm_menu, and accepts the right one with
''' advice to change it. Each menu item must then add exactly one MDI child to frm_menu.
''' </summary>
Public Class J18_ManagerTests
    Public Sub Gestor_warns_checks_the_password_and_opens_each_register_inside_the_manager()
        Reset()
        Dim main = StartMain()
        Dim noCards = Answer(DialogResult.OK)
        Click(main.bt_gerenciador)
        Assert.StartsWith("Prezado cliente. Até o momento, não foi informado, quais os tipos de cartões", noCards())

        Dim senha = Evrevo.My.MyProject.Forms.frm_senha
        senha.txt_senha.Text = "errada"
        Dim wrong = Answer(DialogResult.OK)
        Click(senha.bt_ok)
        Assert.Equal("Senha inválida.", wrong())
        Assert.False(Evrevo.My.MyProject.Forms.frm_menu.Visible)

        senha.txt_senha.Text = "welriza"
        Dim urgent = Answer(DialogResult.OK)
        Click(senha.bt_ok)
        Assert.Equal("Troque a sua senha com urgência.", urgent())

        Dim menu = Evrevo.My.MyProject.Forms.frm_menu
        Assert.True(menu.Visible)
        For Each item In {menu.mnu_produtos, menu.mnu_adicionais, menu.mnu_familias, menu.mnu_categorias_opcao, menu.mnu_tipos_cartao, menu.mnu_divulgacao, menu.mnu_vendas, menu.mnu_avaliacoes, menu.mnu_meus_clientes, menu.mnu_dashboard, menu.mnu_sobre}
            Dim before = menu.MdiChildren.Length
            item.PerformClick()
            ' Pumping lets the opened form be created before the MDI children are counted.
            Pump()
            Assert.True(menu.MdiChildren.Length = before + 1, item.Name & " opened no form inside the manager")
        Next
    End Sub
End Class
