' Runs each test against the real Configuration.Main and prints "N passed, N failed" last.
Module Tests

    ' Creates the program's start, My.MyApplication, and asks it for its main form as Run does.
    Function StartMainForm() As Form
        Dim appType As Type = GetType(Global.Configuration.Main).Assembly.GetType("Configuration.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType, True)
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return CType(appType.GetProperty("MainForm", flags).GetValue(app, Nothing), Form)
    End Function

    Sub StartCreatesMainAsMainForm()
        Dim form As Form = StartMainForm()
        Check(TypeOf form Is Global.Configuration.Main, "main form is " & If(form Is Nothing, "Nothing", form.GetType().FullName))
    End Sub

    Sub Check(condition As Boolean, message As String)
        If Not condition Then Throw New Exception(message)
    End Sub

    <STAThread()>
    Function Main() As Integer
        Dim tests As New List(Of Action) From {
            AddressOf StartCreatesMainAsMainForm
        }
        Dim passed As Integer, failed As Integer
        For Each test As Action In tests
            Try
                test()
                passed += 1
            Catch ex As Exception
                failed += 1
                Console.WriteLine("FAIL " & test.Method.Name & ": " & If(ex.InnerException, ex).Message)
            End Try
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function
End Module
