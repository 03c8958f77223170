Imports System.Reflection

''' <summary>
''' Runs every public Sub whose name starts with "Test" in this assembly's test classes, each on the
''' UI thread, and closes with the line "N passed, N failed".
''' </summary>
Module Runner
    <STAThread>
    Function Main(args As String()) As Integer
        Dim passed = 0, failed = 0
        For Each t In GetType(Runner).Assembly.GetTypes().Where(Function(x) x.IsClass AndAlso x.Name.EndsWith("Tests")).OrderBy(Function(x) x.Name)
            For Each m In t.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Where(Function(x) x.Name.StartsWith("Test")).OrderBy(Function(x) x.Name)
                If args.Length > 0 AndAlso Not (t.Name & "." & m.Name).Contains(args(0)) Then Continue For
                Try
                    m.Invoke(Activator.CreateInstance(t), Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & t.Name & "." & m.Name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & t.Name & "." & m.Name & ": " & ex.InnerException.ToString())
                Finally
                    Harness.CloseAll()
                End Try
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function
End Module
