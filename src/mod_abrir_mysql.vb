' Opens ADO connections to MySQL through an ODBC-style connection string. Four parallel functions
' each read their own suffixed set of fields (none, 1, K, Kl) from the shared MyConex structure.
' Callers must fill that field set before calling the matching function. The function builds the
' string into the matching STRCom field, opens a fresh Connection into its own module-level
' variable and records the result in the matching bConex flag. All four report status text through
' MyConex.MensConex, and any error comes back as False rather than an exception.
Imports ADODB

Module mod_abrir_mysql
    ''' <summary>
    ''' The single shared instance that all four connection functions read their parameters from and
    ''' write their results into.
    ''' </summary>
    Public MyConex As TpConex

    ''' <summary>
    ''' Holds four copies of the same layout, told apart by suffix. Each copy has connection
    ''' parameters, an open flag, a message and the built connection string.
    ''' </summary>
    Structure TpConex
        Public Driver As String
        Public Name As String
        Public Host As String
        Public User As String
        Public Senha As String
        Public Porta As String
        Public Banco As String


        Public bConex As Boolean
        Public TPBanco As Short
        Public MensConex As String
        Public STRCom As String


        Public Driver1 As String
        Public Name1 As String
        Public Host1 As String
        Public User1 As String
        Public Senha1 As String
        Public Porta1 As String
        Public Banco1 As String

        Public bConex1 As Boolean
        Public TPBanco1 As Short

        Public MensConex1 As String
        Public STRCom1 As String

        Public DriverK As String
        Public NameK As String
        Public HostK As String
        Public UserK As String
        Public SenhaK As String
        Public PortaK As String
        Public BancoK As String

        Public bConexK As Boolean
        Public TPBancoK As Short
        Public MensConexK As String
        Public STRComK As String

        Public DriverKl As String
        Public NameKl As String
        Public HostKl As String
        Public UserKl As String
        Public SenhaKl As String
        Public PortaKl As String
        Public BancoKl As String

        Public bConexKl As Boolean
        Public TPBancoKl As Short
        Public MensConexKl As String
        Public STRComKl As String

    End Structure

    ''' <summary>
    ''' Replaced by a new Connection object on every call to Conexao_Mysql.
    ''' </summary>
    Public Conexao As Connection
    Public Function Conexao_Mysql() As Boolean


        ' Any error while building or opening the connection jumps to Falha_Conexao. The caller
        ' never sees the exception, only False and MensConex.
        On Error GoTo Falha_Conexao

        ' Example: Host "srv", Porta "3306" and Banco "loja" give
        ' "...;SERVER=srv;PORT=3306;DATABASE=loja;UID=...". The password goes in as plain text, so
        ' Senha must not contain a semicolon or the string splits at it.
        MyConex.STRCom = "DRIVER= " & MyConex.Driver & ";SERVER=" & MyConex.Host & ";PORT=" & MyConex.Porta & ";DATABASE=" & MyConex.Banco & ";UID=" & MyConex.User & ";PWD=" & (MyConex.Senha) & "; OPTION=35"
        ' Replaces the password text with *** so that debug output shows the string without it.
        Debug.Print(Replace(MyConex.STRCom, MyConex.Senha, "***"))
        Conexao = New Connection()

        With Conexao
            ' The same string is also passed to Open below, so both settings always match.
            .ConnectionString = MyConex.STRCom

            .Open(MyConex.STRCom)
            Debug.Print(Replace(MyConex.STRCom, MyConex.Senha, "***"))

        End With

        ' 1 is the ADO adStateOpen value. Any other state counts as a failed connection even if no
        ' error was raised.
        If Conexao.State = 1 Then
            MyConex.bConex = True
            Conexao_Mysql = True
            MyConex.MensConex = "Conectado com Sucesso ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host
        Else
            MyConex.bConex = False
            Conexao_Mysql = False
            MyConex.MensConex = "Falha Conectar ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host
        End If

        ' Without this exit, the success path would fall into Falha_Conexao and overwrite the
        ' result with a failure.
        Exit Function

Falha_Conexao:
        MyConex.bConex = False
        Conexao_Mysql = False
        MyConex.MensConex = "Falha Conectar ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host

    End Function

    Public MyConex1 As TpConex
    Public Conexao1 As Connection
    ''' <summary>
    ''' Reads the "1" fields from MyConex, not from MyConex1, and stores the built string in
    ''' MyConex.STRCom1.
    ''' </summary>
    Public Function Conexao_Mysql1() As Boolean


        On Error GoTo Falha_Conexao

        MyConex.STRCom1 = "DRIVER= " & MyConex.Driver1 & ";SERVER=" & MyConex.Host1 & ";PORT=" & MyConex.Porta1 & ";DATABASE=" & MyConex.Banco1 & ";UID=" & MyConex.User1 & ";PWD=" & (MyConex.Senha1) & "; OPTION=35"
        Debug.Print(Replace(MyConex.STRCom1, MyConex.Senha1, "***"))
        Conexao1 = New Connection()

        With Conexao1
            .ConnectionString = MyConex.STRCom1

            .Open(MyConex.STRCom1)
            Debug.Print(Replace(MyConex.STRCom1, MyConex.Senha1, "***"))

        End With

        If Conexao1.State = 1 Then
            MyConex.bConex1 = True
            Conexao_Mysql1 = True
            ' Like every status message in this module, this one is built from the unsuffixed
            ' Banco and Host, not from Banco1 and Host1.
            MyConex.MensConex = "Conectado com Sucesso ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host
        Else
            MyConex.bConex1 = False
            Conexao_Mysql1 = False
            MyConex.MensConex = "Falha Conectar ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host
        End If

        ' Stops the success path from falling into the handler, exactly as in Conexao_Mysql.
        Exit Function

' Reached on any error, including a failed Open. It clears bConex1 and leaves Conexao1 as whatever
' object New produced.
Falha_Conexao:
        MyConex.bConex1 = False
        Conexao_Mysql1 = False
        MyConex.MensConex = "Falha Conectar ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host

    End Function

    Public MyConexK As TpConex
    Public ConexaoK As Connection
    ''' <summary>
    ''' Follows the same steps as Conexao_Mysql1, but with the K fields of MyConex and the ConexaoK
    ''' variable.
    ''' </summary>
    Public Function Conexao_MysqlK() As Boolean

        On Error GoTo Falha_Conexao

        MyConex.STRComK = "DRIVER= " & MyConex.DriverK & ";SERVER=" & MyConex.HostK & ";PORT=" & MyConex.PortaK & ";DATABASE=" & MyConex.BancoK & ";UID=" & MyConex.UserK & ";PWD=" & (MyConex.SenhaK) & "; OPTION=35"
        Debug.Print(Replace(MyConex.STRComK, MyConex.SenhaK, "***"))
        ConexaoK = New Connection()

        With ConexaoK
            .ConnectionString = MyConex.STRComK

            .Open(MyConex.STRComK)
            Debug.Print(Replace(MyConex.STRComK, MyConex.SenhaK, "***"))

        End With

        ' The state check and the message follow the same rules as in Conexao_Mysql, and the
        ' message still names the unsuffixed Banco and Host.
        If ConexaoK.State = 1 Then
            MyConex.bConexK = True
            Conexao_MysqlK = True
            MyConex.MensConex = "Conectado com Sucesso ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host
        Else
            MyConex.bConexK = False
            Conexao_MysqlK = False
            MyConex.MensConex = "Falha Conectar ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host
        End If

        Exit Function

Falha_Conexao:
        MyConex.bConexK = False
        Conexao_MysqlK = False
        MyConex.MensConex = "Falha Conectar ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host

    End Function

    Public MyConexKL As TpConex
    Public ConexaoKL As Connection
    ''' <summary>
    ''' Follows the same steps as Conexao_Mysql1, but with the Kl fields of MyConex and the
    ''' ConexaoKL variable.
    ''' </summary>
    Public Function Conexao_MysqlKL() As Boolean

        On Error GoTo Falha_Conexao

        MyConex.STRComKl = "DRIVER= " & MyConex.DriverKl & ";SERVER=" & MyConex.HostKl & ";PORT=" & MyConex.PortaKl & ";DATABASE=" & MyConex.BancoKl & ";UID=" & MyConex.UserKl & ";PWD=" & (MyConex.SenhaKl) & "; OPTION=35"
        Debug.Print(Replace(MyConex.STRComKl, MyConex.SenhaKl, "***"))
        ConexaoKL = New Connection()

        With ConexaoKL
            .ConnectionString = MyConex.STRComKl

            .Open(MyConex.STRComKl)
            Debug.Print(Replace(MyConex.STRComKl, MyConex.SenhaKl, "***"))

        End With

        ' Success sets bConexKl. Conexao_MysqlKL and Conexao_MysqlK each update only their own
        ' flag, so checking one never tells you about the other.
        If ConexaoKL.State = 1 Then
            MyConex.bConexKl = True
            Conexao_MysqlKL = True
            MyConex.MensConex = "Conectado com Sucesso ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host
        Else
            MyConex.bConexKl = False
            Conexao_MysqlKL = False
            MyConex.MensConex = "Falha Conectar ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host
        End If

        Exit Function

' Errors clear only bConexKl and overwrite MensConex, which may replace a message left by another
' connection function.
Falha_Conexao:
        MyConex.bConexKl = False
        Conexao_MysqlKL = False
        MyConex.MensConex = "Falha Conectar ao Server: MySQL  Banco :" & MyConex.Banco & "  No HOST : " & MyConex.Host

    End Function

End Module
