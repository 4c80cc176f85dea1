' Holds per-form state for a partial Windows Forms class: string and integer fields that any
' member of the class can share, plus the designer's components container.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports System.Net.Mail
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frm_abertura
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields declared with Dim at class level are Private, so only members of this partial class
    ''' can read or write them.
    ''' </summary>
    Dim vLocalAcesso As String
    Dim vLocalAcessoK As String
    Dim vChaveUnica As String
    Dim vNomeFantasia As String
    Dim vEndereco As String
    Dim vBairro As String
    Dim vCidade As String
    Dim vTelefone As String
    Dim vPergunta As String
    Dim vStatusRede As String
    Dim vStatusPedido As String
    Dim vDIA_DA_SEMANA As String
    Dim vChave_Pix As String
    ''' <summary>
    ''' Until assigned, Integer fields start at 0 and String fields at Nothing.
    ''' </summary>
    Dim vVersao_Gestor As Integer
    Dim vcontador_linha As Integer
    Dim vespaco_linha As Integer
    Dim vSalto_Final_Impressao As Integer
    Dim vReferencia As String
    Dim vNumeroTelefone As String
    Dim vContadorPedido As Integer
    Dim wStatusPedCliente As String
    Dim wMsgTitulo As String
    Dim wMsgTexto As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
End Class
