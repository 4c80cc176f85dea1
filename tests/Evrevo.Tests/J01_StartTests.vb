''' <summary>
''' Starts the main form against seeded rows and checks what it shows at start. It also runs the
''' program in its own mono process for the two start paths that end it: a differing manager
''' version, which must leave atualiza.log behind, and a blocked account, whose message window is
''' found and closed through xdotool.
''' </summary>
Public Class J01_StartTests
    Public Sub Start_shows_connection_restaurant_shifts_caption_and_pending_orders()
        Reset()
        Online("update restaurante set status_restaurante = '1'")
        Online("insert into delivery_a (chave_unica, id_restaurante, nome_cliente, telefone_cliente, status_pedido, data_emissao) values ('K1', '000001', 'Ana', '(11) 1111-1111', '0', curdate())")
        Dim main = StartMain()
        Assert.StartsWith("Conectado com Sucesso", main.Label24.Text)
        Assert.Equal("Restaurante Exemplo", main.lbl_nome_empresa.Text)
        Assert.Equal("1º Turno: 08:00 às 14:00  |  2º Turno: 18:00 às 23:00", main.lbl_turnos.Text)
        Assert.Equal("RESTAURANTE ABERTO", main.bt_status_restaurante.Text)
        Assert.Equal({"K1"}, main.flow_pedidos.Controls.Cast(Of Control).Select(Function(c) c.Name))
    End Sub

    Public Sub Another_manager_version_starts_the_updater_and_ends_the_program()
        Reset()
        Online("update empresa set versao_gestor = 2")
        ' The log is deleted first, so its presence afterwards can only come from this run.
        File.Delete("atualiza.log")
        Dim program = StartProcess()
        Assert.True(program.WaitForExit(30000))
        Assert.True(File.Exists("atualiza.log"))
    End Sub

    Public Sub Blocked_account_gets_the_message_and_the_program_ends()
        Reset()
        Online("update restaurante set bloqueio_restaurante = '0'")
        Dim program = StartProcess()
        Dim window = ""
        ' Polls up to 60 times at 500 ms, about 30 s. It stops early if the program exits without
        ' showing the window, so the NotEqual below reports that case.
        For i = 1 To 60
            window = Xdotool("search --name ""Que pena.""")
            If window <> "" OrElse program.HasExited Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.NotEqual("", window)
        ' xdotool search can print several window ids, one per line; only the first gets the
        ' Return key.
        Xdotool("key --window " & window.Split(vbLf)(0) & " Return")
        Assert.True(program.WaitForExit(30000))
    End Sub

    ''' <summary>The program as the README starts it, in its own process, in this install folder.</summary>
    Private Function StartProcess() As Diagnostics.Process
        ' Quoting the assembly path keeps a space in it from splitting mono's argument.
        Return Diagnostics.Process.Start(New ProcessStartInfo("mono", """" & GetType(frm_abertura).Assembly.Location & """") With {.UseShellExecute = False})
    End Function

    Private Function Xdotool(arguments As String) As String
        Dim p = Diagnostics.Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Reading all output before WaitForExit keeps the child from blocking on a full redirected
        ' pipe.
        Dim output = p.StandardOutput.ReadToEnd().Trim()
        p.WaitForExit()
        Return output
    End Function
End Class
