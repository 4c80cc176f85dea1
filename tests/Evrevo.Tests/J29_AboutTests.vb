''' <summary>
''' Opens the about window from the menu and checks that it is visible as a child of the menu
''' window, with its title, a logo image and four contact labels.
''' </summary>
Public Class J29_AboutTests
    Public Sub About_opens_in_the_manager_with_logo_and_contact()
        Reset()
        StartMain()
        Dim menu = Evrevo.My.MyProject.Forms.frm_menu
        menu.Show()
        menu.mnu_sobre.PerformClick()
        Pump()
        Dim about = Evrevo.My.MyProject.Forms.frm_sobre
        Assert.True(about.Visible)
        Assert.Same(menu, about.MdiParent)
        Assert.Equal("Sobre", about.Text)
        Assert.NotNull(about.PictureBox1.Image)
        Assert.Equal({"by: Empresa Exemplo", "Contato", "(00) 00000-0000", "suporte@example.com"}, {about.Label1.Text, about.Label2.Text, about.Label3.Text, about.Label4.Text})
    End Sub
End Class
