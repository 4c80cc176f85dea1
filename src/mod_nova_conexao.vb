Imports MySql.Data.MySqlClient

Module mod_nova_conexao

    Dim wLocalBd As String = "localhost"
    Dim wPort As String = "3306"

    Public caminho As String = "server=db.example;port=3306;database=app_db;user id=app_user;password=<password>;allow zero datetime=true"

    ''' <summary>
    ''' Conn takes caminho once, at module load; assigning caminho later does not change Conn.
    ''' </summary>
    Public Conn As New MySqlConnection(caminho)

    Public MyCommand As New MySqlCommand
    Public MyAdapter As New MySqlDataAdapter
    Public MyData As New DataTable
    Public Inst_SQL As String
    Public WConexao As MySqlConnection
    Public WComando As MySqlCommand

    ''' <summary>
    ''' Initializers run in declaration order, so wLocalBd and wPort must stay above this line; this
    ''' string is not rebuilt if they change.
    ''' </summary>
    Public wCaminhoLocal As String = "server=" & wLocalBd & ";port=" & wPort & ";database=queromais;user id=root;password=<password>;allow zero datetime=true"
    Public wInstSQLLocal As String
    Public wConexaoLocal As MySqlConnection
    Public wComandoLocal As MySqlCommand
    Public wMyAdapterLocal As New MySqlDataAdapter
    Public wMyDataLocal As New DataTable

    ''' <summary>
    ''' WConexao must already be assigned. The text comes from mod_variavel.wInstSql. If the
    ''' statement throws, the connection is closed and the error goes on to the caller.
    ''' </summary>
    Sub Rotina_IAE_Evrevo()
        WConexao.Open()
        Try
            WComando = New MySqlCommand(mod_variavel.wInstSql, WConexao)
            WComando.ExecuteNonQuery()
        Finally
            WConexao.Close()
        End Try


    End Sub
    ''' <summary>
    ''' Same rules as Rotina_IAE_Evrevo, but for wConexaoLocal.
    ''' </summary>
    Sub Rotina_IAE_Local()
        wConexaoLocal.Open()
        Try
            wComandoLocal = New MySqlCommand(mod_variavel.wInstSql, wConexaoLocal)
            wComandoLocal.ExecuteNonQuery()
        Finally
            wConexaoLocal.Close()
        End Try
    End Sub
End Module
