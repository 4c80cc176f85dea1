' Stand-in for the ADO (ADODB) COM library, which can't be had here: the members the program
' calls, doing their work over MySql.Data.

Public Enum CursorLocationEnum
    adUseServer = 2
    adUseClient = 3
End Enum

Public Enum CursorTypeEnum
    adOpenForwardOnly = 0
    adOpenKeyset = 1
    adOpenDynamic = 2
    adOpenStatic = 3
End Enum

Public Enum LockTypeEnum
    adLockReadOnly = 1
    adLockPessimistic = 2
    adLockOptimistic = 3
End Enum

Public Enum DataTypeEnum
    adVarChar = 200
    adVarWChar = 202
End Enum

Public Enum ParameterDirectionEnum
    adParamInput = 1
End Enum

Public Class Connection
    Public Property ConnectionString As String
    Friend Db As MySqlConnection

    ''' <summary>Reads the ODBC-style string (SERVER, PORT, DATABASE, UID, PWD) and connects; a failure throws.</summary>
    Public Sub Open(Optional ByVal ConnectionString As String = Nothing)
        If ConnectionString IsNot Nothing Then Me.ConnectionString = ConnectionString
        Dim b As New MySqlConnectionStringBuilder()
        b.AllowZeroDateTime = True
        For Each part As String In Me.ConnectionString.Split(";"c)
            Dim i As Integer = part.IndexOf("="c)
            If i < 0 Then Continue For
            Dim value As String = part.Substring(i + 1).Trim()
            Select Case part.Substring(0, i).Trim().ToUpperInvariant()
                Case "SERVER" : b.Server = value
                Case "PORT" : b.Port = CUInt(value)
                Case "DATABASE" : b.Database = value
                Case "UID" : b.UserID = value
                Case "PWD" : b.Password = value
            End Select
        Next
        Db = New MySqlConnection(b.ConnectionString)
        Db.Open()
    End Sub

    ''' <summary>1 (adStateOpen) while open, else 0.</summary>
    Public ReadOnly Property State As Integer
        Get
            If Db IsNot Nothing AndAlso Db.State = ConnectionState.Open Then Return 1
            Return 0
        End Get
    End Property

    Public Function Execute(ByVal CommandText As String) As Integer
        Using cmd As New MySqlCommand(CommandText, Db)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function
End Class

Public Class Parameter
    Public Property Name As String
    Public Property Value As Object
End Class

Public Class Parameters
    Friend ReadOnly Items As New List(Of Parameter)

    Public Sub Append(ByVal Param As Parameter)
        Items.Add(Param)
    End Sub
End Class

Public Class Command
    Public Property ActiveConnection As Connection
    Public Property CommandText As String
    Public ReadOnly Property Parameters As New Parameters

    Public Sub let_ActiveConnection(ByVal Connection As Connection)
        ActiveConnection = Connection
    End Sub

    ''' <summary>
    ''' Type, Direction and Size are ignored and only the name and value are kept, whereas ADO
    ''' stores them on the parameter.
    ''' </summary>
    Public Function CreateParameter(ByVal Name As String, ByVal Type As DataTypeEnum, ByVal Direction As ParameterDirectionEnum, ByVal Size As Integer, ByVal Value As Object) As Parameter
        Return New Parameter With {.Name = Name, .Value = Value}
    End Function

    ''' <summary>The command with each ? marker outside quotes bound to the appended parameter at its position.</summary>
    Friend Function Build() As MySqlCommand
        Dim text As New System.Text.StringBuilder()
        Dim cmd As New MySqlCommand() With {.Connection = ActiveConnection.Db}
        Dim quote As Char = Nothing
        For Each c As Char In CommandText
            If quote <> Nothing Then
                If c = quote Then quote = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                quote = c
            ElseIf c = "?"c Then
                Dim name As String = "@p" & cmd.Parameters.Count
                cmd.Parameters.AddWithValue(name, Parameters.Items(cmd.Parameters.Count).Value)
                text.Append(name)
                Continue For
            End If
            text.Append(c)
        Next
        cmd.CommandText = text.ToString()
        Return cmd
    End Function

    Public Function Execute() As Integer
        Using cmd As MySqlCommand = Build()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function
End Class

Public Class Field
    Public Property Value As Object
End Class

Public Class Fields
    Private ReadOnly Owner As Recordset

    Friend Sub New(ByVal Owner As Recordset)
        Me.Owner = Owner
    End Sub

    Default Public ReadOnly Property Item(ByVal Name As String) As Field
        Get
            ' Each access returns a new Field, so assigning its Value does not write to the row,
            ' unlike ADO.
            Return New Field With {.Value = Owner.Table.Rows(Owner.Position)(Name)}
        End Get
    End Property
End Class

''' <summary>A client-side recordset: the rows are read whole when it is opened.</summary>
Public Class Recordset
    Public Property CursorLocation As CursorLocationEnum
    Friend Table As New DataTable
    Friend Position As Integer

    Public ReadOnly Property Fields As Fields
        Get
            Return New Fields(Me)
        End Get
    End Property

    ''' <summary>Source is SQL text run on ActiveConnection, or a Command that carries its own connection.</summary>
    Public Sub Open(ByVal Source As Object, ByVal ActiveConnection As Object, ByVal CursorType As CursorTypeEnum, ByVal LockType As LockTypeEnum)
        ' CursorType and LockType are ignored and every rowset is read whole into a table, whereas
        ' ADO opens the requested cursor and lock type.
        Dim cmd As MySqlCommand
        If TypeOf Source Is Command Then
            cmd = DirectCast(Source, Command).Build()
        Else
            cmd = New MySqlCommand(CStr(Source), DirectCast(ActiveConnection, Connection).Db)
        End If
        Table = New DataTable
        Using cmd
            Using adapter As New MySqlDataAdapter(cmd)
                adapter.Fill(Table)
            End Using
        End Using
        Position = 0
    End Sub

    ''' <summary>
    ''' Gives the row count whatever the cursor, while ADO gives -1 for a server-side forward-only
    ''' cursor.
    ''' </summary>
    Public ReadOnly Property RecordCount As Integer
        Get
            Return Table.Rows.Count
        End Get
    End Property

    Public Sub MoveLast()
        Position = Table.Rows.Count - 1
    End Sub
End Class
