Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Data.SqlClient
Imports System.Data
''' <summary>
''' Password gate for a restaurant: clicking OK loads the row for the company code shown on the
''' opening form, compares its stored password with the typed one, and opens the main menu on a
''' match.
''' </summary>
Public Class frm_senha
    Private Sub bt_sair_Click(sender As Object, e As EventArgs) Handles bt_sair.Click
        Me.Close()
    End Sub

    Private Sub bt_ok_Click(sender As Object, e As EventArgs) Handles bt_ok.Click
        Dim Adp As MySqlDataAdapter
        Dim Dt As DataTable
        ' Fill opens and closes this connection on its own, so no explicit Open or Close is
        ' needed.
        WConexao = New MySqlConnection(caminho)

        ' An empty password box makes the click do nothing, with no message.
        If txt_senha.Text <> "" Then

            Adp = New MySqlDataAdapter("Select * from restaurante where id_restaurante = @id_restaurante", WConexao)
            Adp.SelectCommand.Parameters.AddWithValue("@id_restaurante", frm_abertura.lbl_cod_empresa.Text)
            Dt = New DataTable

            Adp.Fill(Dt)

            ' Zero or several matching rows both count as an unknown company and close the form.
            If Dt.Rows.Count = 1 Then

                ' Se a senha digitada for igual ao que está na tabela Restaurante, mostro a tela principal
                If Dt.Rows(0)("senha_restaurante").ToString = txt_senha.Text Then

                    ' Typing a fixed literal password still logs in but warns the user to change
                    ' it.
                    If txt_senha.Text = "welriza" Then
                        MsgBox("Troque a sua senha com urgência.", vbCritical + vbOKOnly, "Urgente")
                    End If

                    frm_menu.Show()
                    Me.Close()

                Else
                    MsgBox("Senha inválida.", vbInformation + vbOKOnly, "Aviso")
                End If
            Else
                MsgBox("Empresa não encontrada.", vbInformation + vbOKOnly, "Aviso")
                Me.Close()
            End If

        End If
    End Sub

    Private Sub frm_senha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub frm_senha_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Restores the form if it was minimized or maximized whenever it gains focus.
        Me.WindowState = FormWindowState.Normal
    End Sub
End Class
