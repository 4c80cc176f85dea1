''' <summary>
''' Declares module-level variables shared across the program: strings, two Integer counters, two
''' Double amounts and seven ADO Recordsets, each created once when the module initializes. wInstSql
''' holds the statement text that Rotina_IAE_Evrevo and Rotina_IAE_Local execute, so it must be
''' assigned before either is called. Nothing here resets these values.
''' </summary>
Module mod_variavel

    Public sql As String
    Public vKey As String
    Public vAdicionarTaxapreco As String
    Public vPergunta As String
    Public vPesquisa As String
    Public vPesquisa1 As String
    Public vLocal_Acesso As String
    Public vProdAdicional As String
    Public vCod_Empresa As String
    Public vCodigoEmpresa As String
    Public vMENSAGEM As String
    Public vCIDADE_RESTAURANTE As String
    Public wInstSql As String

    Public vQtdeViasWelriza As Integer
    Public vContadorVias As Integer

    Public vVALOR_MENSAGEM As String
    Public vLog As String
    Public vCNPJ_Restaurante As String
    Public vCodigo_Welriza_Log As String
    Public vEnderecoLog As String


    Public TB As ADODB.Recordset = New ADODB.Recordset
    Public TB1 As ADODB.Recordset = New ADODB.Recordset
    Public TBProd As ADODB.Recordset = New ADODB.Recordset
    Public TBPesq As ADODB.Recordset = New ADODB.Recordset
    Public TBPesq1 As ADODB.Recordset = New ADODB.Recordset
    Public TBCategoria As ADODB.Recordset = New ADODB.Recordset
    Public TBAdicional As ADODB.Recordset = New ADODB.Recordset


    Public vValorTxMotoboyBruta As Double
    Public vValorTxMotoboy As Double
End Module
