''' <summary>J14-J15: the addresses the main window opens, as the browser stand-in records them.</summary>
Public Class J14_BrowserTests
    Public Sub J14_WhatsApp_icon_opens_the_chat_with_the_phone_of_the_order_on_screen()
        Prepare()
        Online("insert into delivery_a (chave_unica, id_restaurante, nome_cliente, telefone_cliente, status_pedido, data_emissao, horario_pedido) values ('K1', '000001', 'Ana', '+55 (11) 98765-4321', '0', curdate(), '19:00:00')")
        Dim main = StartMain()
        Click(main.flow_pedidos.Controls("K1"))
        Click(main.pct_whatsapp)
        Assert.Equal({"https://api.whatsapp.com/send?phone=5511987654321&text=Olá. Tudo bem?"}, Opened())
        Assert.True(main.Visible)
    End Sub

    Public Sub J15_Log_button_opens_the_courier_panel()
        Prepare()
        Click(StartMain().Button6)
        Assert.Equal({"https://delivery-panel.example/log/painel/"}, Opened())
    End Sub

    Private Sub Prepare()
        Reset()
        File.Delete(Path.Combine(Run, "browser.log"))
        Online("update restaurante set status_restaurante = '1'")
    End Sub

    ''' <summary>The addresses in browser.log, once xdg-open has handed one to the stand-in (or after 10 s).</summary>
    Private Function Opened() As String()
        Dim log = Path.Combine(Run, "browser.log")
        For i = 1 To 50
            If File.Exists(log) Then Exit For
            Pump(200)
        Next
        Return If(File.Exists(log), File.ReadAllLines(log), {})
    End Function
End Class
