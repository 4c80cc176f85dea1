Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Evrevo.frm_abertura
        End Sub
    End Class
End Namespace
