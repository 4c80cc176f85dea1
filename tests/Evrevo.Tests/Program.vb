''' <summary>
''' What the tests share: the databases as the program names them, a fresh start of the main
''' window, clicks as a user gives them, and answers to the program's message boxes.
''' </summary>
Module Program
    Public ReadOnly Repo As String = Environment.GetEnvironmentVariable("EVREVO_REPO")

    Public Function Online(sql As String, ParamArray values() As Object) As DataTable
        Return Query(mod_nova_conexao.caminho, sql, values)
    End Function

    Public Function Local(sql As String, ParamArray values() As Object) As DataTable
        Return Query(mod_nova_conexao.wCaminhoLocal, sql, values)
    End Function

    ''' <summary>Runs sql with @p0, @p1... bound to values and returns what it selects.</summary>
    Private Function Query(connection As String, sql As String, values() As Object) As DataTable
        Using db As New MySqlConnection(connection & ";allow user variables=true")
            Using cmd As New MySqlCommand(sql, db)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Dim table As New DataTable
                db.Open()
                Using reader = cmd.ExecuteReader()
                    table.Load(reader)
                End Using
                Return table
            End Using
        End Using
    End Function

    ''' <summary>Empties every table of both databases and loads the stand-in install's first data again.</summary>
    Public Sub Reset()
        For Each connection In {mod_nova_conexao.caminho, mod_nova_conexao.wCaminhoLocal}
            For Each row As DataRow In Query(connection, "select table_name from information_schema.tables where table_schema = database() and table_type = 'BASE TABLE'", {}).Rows
                Query(connection, "delete from `" & row(0) & "`", {})
            Next
        Next
        Query(mod_nova_conexao.wCaminhoLocal, File.ReadAllText(Path.Combine(Repo, "stubs", "db", "seed.sql")), {})
    End Sub

    ''' <summary>Shows a new main window, as the program starts, and lets it settle.</summary>
    Public Function StartMain() As frm_abertura
        Dim main = Evrevo.My.MyProject.Forms.frm_abertura
        main.Show()
        Pump()
        Return main
    End Function

    Public Sub Pump(Optional milliseconds As Integer = 200)
        Dim until = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>A click as the user gives it, on a button, a tile or any other control.</summary>
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Pump()
    End Sub

    ''' <summary>Answers the next message box that opens with the given button, and keeps its text.</summary>
    Public Function Answer(result As DialogResult) As Func(Of String)
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                                   If box Is Nothing Then Return
                                   timer.Stop()
                                   text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                   box.DialogResult = result
                               End Sub
        timer.Start()
        Return Function() text
    End Function

    Public Sub CloseForms()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Pump(50)
    End Sub
End Module
