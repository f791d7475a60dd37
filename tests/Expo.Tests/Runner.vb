Imports System.Reflection

Namespace ExpoTests
    ''' <summary>
    ''' Runs every public shared Sub named Test... of the test classes on this (UI) thread and prints
    ''' "N passed, N failed".
    ''' </summary>
    Public Module Runner
        ''' <summary>
        ''' The tests create and show WinForms forms on this thread, so it runs as a single-threaded
        ''' apartment.
        ''' </summary>
        <STAThread>
        Public Function Main() As Integer
            Dim passed = 0, failed = 0
            ' Classes are sorted by name, and methods by name below, so the tests always run in
            ' the same order.
            Dim types = GetType(Runner).Assembly.GetTypes().Where(Function(t) t.IsPublic AndAlso t.IsClass).OrderBy(Function(t) t.Name)
            For Each t In types
                For Each m In t.GetMethods(BindingFlags.Public Or BindingFlags.Static).Where(Function(x) x.Name.StartsWith("Test") AndAlso x.GetParameters().Length = 0).OrderBy(Function(x) x.Name)
                    Try
                        m.Invoke(Nothing, Nothing)
                        passed += 1
                        Console.WriteLine("ok   " & t.Name & "." & m.Name)
                    Catch ex As TargetInvocationException
                        failed += 1
                        ' Invoke wraps whatever the test threw, so the inner exception carries the
                        ' real failure, such as a Pruefen message.
                        Console.WriteLine("FAIL " & t.Name & "." & m.Name & ": " & ex.InnerException.ToString())
                    End Try
                    ' Runs after every test, passed or failed, so the next test starts with no
                    ' forms open.
                    Oberflaeche.AllesSchliessen()
                Next
            Next
            Console.WriteLine(passed & " passed, " & failed & " failed")
            ' A non-zero exit code marks a run with at least one failure.
            Return If(failed = 0, 0, 1)
        End Function
    End Module
End Namespace
