''' <summary>
''' Message window that closes from its exit button or on Escape, and returns to normal size
''' whenever it becomes active.
''' </summary>
Public Class frm_mensagem
    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' KeyPreview lets Escape close the window whichever control has focus.
    ''' </summary>
    Private Sub frm_mensagem_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub frm_mensagem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub frm_mensagem_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Runs on every activation, so a minimized or maximized window comes back at normal size.
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
