Imports System.Reflection

''' <summary>
''' Runs each test in a process of its own: PelviRel starts there as its user starts it, and the
''' test then drives its windows. Prints "N passed, N failed" and exits 1 when a test failed.
''' </summary>
Module Runner

    Function Main(args As String()) As Integer
        Dim tests = GetType(Jobs).GetMethods(BindingFlags.Public Or BindingFlags.Static Or BindingFlags.DeclaredOnly)
        If args.Length = 1 Then Environment.Exit(RunOne(tests.Single(Function(t) t.Name = args(0))))
        Dim passed = 0, failed = 0
        Dim self = Process.GetCurrentProcess().MainModule.FileName
        For Each test In tests.Where(Function(t) args.Length = 0 OrElse args.Contains(t.Name))
            Dim start As New ProcessStartInfo(self, """" & Assembly.GetEntryAssembly().Location & """ " & test.Name) With {.UseShellExecute = False}
            ' A new home for each test: Mono's file dialogs remember their last folder there (~/.mono), and
            ' when that folder is gone they fall back to ~/Desktop and refuse every name while it is missing.
            start.EnvironmentVariables("HOME") = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "pelvirel-home-" & Guid.NewGuid().ToString("N"))).FullName
            Dim child = Process.Start(start)
            Dim ok = child.WaitForExit(90000) AndAlso child.ExitCode = 0
            If Not child.HasExited Then child.Kill()
            Console.WriteLine(If(ok, "PASS ", "FAIL ") & test.Name & " (" & (Date.Now - child.StartTime).TotalSeconds.ToString("0.0") & " s)")
            If ok Then passed += 1 Else failed += 1
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

    Private Function RunOne(test As MethodInfo) As Integer
        Try
            App.Start()
            test.Invoke(Nothing, Nothing)
            ' Mono's exit waits long while a dialog's modal loop still runs, so the dialogs close first.
            Ui(Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Editor).ToList().ForEach(Sub(f) f.Close()))
            Wait(Function() Editor.IsDisposed OrElse Ui(Function() Application.OpenForms.Count = 1), "the dialogs closed")
            Return 0
        Catch ex As Exception
            Console.WriteLine(If(ex.InnerException, ex))
            Return 1
        Finally
            Console.Out.Flush()
        End Try
    End Function

End Module
