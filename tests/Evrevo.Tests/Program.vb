''' <summary>
''' What the tests share: the databases as the program names them, a fresh start of the main
''' window, clicks as a user gives them, and answers to the program's message boxes.
''' </summary>
Module Program
    Public ReadOnly Repo As String = Environment.GetEnvironmentVariable("EVREVO_REPO")
    ''' <summary>Where the stand-ins keep what they were given (push.log, browser.log, the Maildir, the FTP root...).</summary>
    Public ReadOnly Run As String = If(Environment.GetEnvironmentVariable("EVREVO_RUN"), "/tmp/evrevo-run")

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
        WhenOpen(Function(f) f.GetType().Name = "MessageBoxForm",
                 Sub(box)
                     text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                     box.DialogResult = result
                 End Sub)
        Return Function() text
    End Function

    Public Sub CloseForms()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Pump(50)
    End Sub

    ''' <summary>Opens the manager as a user does: GESTOR on a fresh main window, the default password, OK.</summary>
    Public Function OpenManager() As frm_menu
        Dim main = StartMain()
        If Online("select 1 from tp_cartao").Rows.Count = 0 Then Answer(DialogResult.OK)
        Click(main.bt_gerenciador)
        Evrevo.My.MyProject.Forms.frm_senha.txt_senha.Text = "welriza"
        Answer(DialogResult.OK)
        Click(Evrevo.My.MyProject.Forms.frm_senha.bt_ok)
        Return Evrevo.My.MyProject.Forms.frm_menu
    End Function

    ''' <summary>Acts on the next shown form of type T (a modal dialog) once it is open; call it BEFORE the click that opens it.</summary>
    Public Sub WhenShown(Of T As Form)(act As Action(Of T))
        WhenOpen(Function(f) TypeOf f Is T AndAlso f.Visible, Sub(f) act(DirectCast(f, T)))
    End Sub

    ''' <summary>Acts once on the first open form that matches, as soon as the message loop finds it.</summary>
    Private Sub WhenOpen(match As Func(Of Form, Boolean), act As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(match)
                                   If f Is Nothing Then Return
                                   timer.Stop()
                                   act(f)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>A tick of a form's timer, without waiting for its interval.</summary>
    Public Sub Tick(timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
        Pump()
    End Sub

    ''' <summary>A click (twice: a double-click, which raises CellDoubleClick as Mono does) on the text of a grid cell, as a user gives it.</summary>
    Public Sub ClickCell(grid As DataGridView, row As Integer, column As Integer, Optional twice As Boolean = False)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        Dim args As New DataGridViewCellEventArgs(column, row)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {args})
        If twice Then GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {args})
        Pump()
    End Sub
End Module
