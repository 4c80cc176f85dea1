''' <summary>
''' Runs every public parameterless Sub of the classes named *Tests, one after another on this
''' one thread (the program's forms and My.Forms belong to the thread that made them).
''' An argument runs only the tests whose Class.Method contains it.
''' </summary>
Module Runner
    <STAThread>
    Function Main(args As String()) As Integer
        Dim passed = 0, failed = 0
        For Each t In GetType(Runner).Assembly.GetTypes().Where(Function(x) x.Name.EndsWith("Tests")).OrderBy(Function(x) x.Name)
            For Each m In t.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Where(Function(x) x.GetParameters().Length = 0 AndAlso x.ReturnType Is GetType(Void))
                Dim name = t.Name & "." & m.Name
                If args.Length > 0 AndAlso Not name.Contains(args(0)) Then Continue For
                Try
                    m.Invoke(Activator.CreateInstance(t), Nothing)
                    passed += 1
                    Console.WriteLine("ok   " & name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & name & ": " & ex.InnerException.ToString())
                Finally
                    Program.CloseForms()
                End Try
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function
End Module
