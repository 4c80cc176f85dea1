''' <summary>
''' Each activation puts the form back into the normal window state. The Load handler is empty.
''' </summary>
Public Class frm_sobre
    Private Sub frm_sobre_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frm_sobre_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
