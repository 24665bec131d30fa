Imports System.Diagnostics
Imports System.Reflection

''' <summary>
''' Runs each [Fact] in a process of its own under Mono (the program ends itself with End, and
''' the forms' default instances live as long as the process), then prints the totals.
''' </summary>
Public Module Runner

    <STAThread()>
    Public Function Main(ByVal args As String()) As Integer
        ' With one argument the process is a child that runs just that test. With none it is the
        ' parent that runs them all.
        If args.Length = 1 Then Return RunOne(args(0))
        Dim passed, failed As Integer
        ' Names read Type.Method for every method marked Fact, sorted so runs go in a stable
        ' order.
        Dim tests = From t In GetType(Runner).Assembly.GetTypes() From m In t.GetMethods()
                    Where m.IsDefined(GetType(FactAttribute), False) Select t.Name & "." & m.Name
        For Each name In tests.OrderBy(Function(n) n)
            ' Starts this same assembly under mono with the test name as its only argument.
            Dim info As New ProcessStartInfo("mono", """" & Assembly.GetExecutingAssembly().Location & """ " & name)
            info.UseShellExecute = False
            info.RedirectStandardOutput = True
            info.RedirectStandardError = True
            Using child = Process.Start(info)
                ' Standard error is read in the background while standard output is read to its
                ' end, so neither full pipe can block the child.
                Dim errors = child.StandardError.ReadToEndAsync()
                Dim output = child.StandardOutput.ReadToEnd()
                ' A child still running after two minutes is killed.
                If Not child.WaitForExit(120000) Then child.Kill()
                If child.ExitCode = 0 Then
                    passed += 1
                    Console.WriteLine("PASS " & name)
                Else
                    failed += 1
                    Console.WriteLine("FAIL " & name & vbLf & output & errors.Result)
                End If
            End Using
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        ' Exit code 0 only when nothing failed and at least one test ran. An empty run counts as
        ' failure.
        Return If(failed = 0 AndAlso passed > 0, 0, 1)
    End Function

    ''' <summary>
    ''' The name is split at its dot, and a fresh instance of the first type with that name runs the
    ''' method. A failing test's exception arrives wrapped by Invoke, so its inner exception is
    ''' printed, and 1 makes the parent report FAIL.
    ''' </summary>
    Private Function RunOne(ByVal name As String) As Integer
        Dim parts = name.Split("."c)
        Dim fixture = GetType(Runner).Assembly.GetTypes().First(Function(t) t.Name = parts(0))
        Try
            fixture.GetMethod(parts(1)).Invoke(Activator.CreateInstance(fixture), Nothing)
            Return 0
        Catch ex As TargetInvocationException
            Console.WriteLine(ex.InnerException.ToString())
            Return 1
        End Try
    End Function

End Module
