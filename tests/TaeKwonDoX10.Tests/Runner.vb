Imports System.Reflection

''' <summary>
''' Runs every public Sub of each class whose name ends in "Tests", one at a time on this thread (the
''' windows need one UI thread). Before each test the saved settings go back to their defaults;
''' after it every open window is closed. An argument runs only the tests whose name holds it.
''' Prints "N passed, N failed" and exits 1 when any test fails.
''' </summary>
Module Runner

    Function Main(ByVal args As String()) As Integer
        Dim passed As Integer = 0
        Dim failed As Integer = 0
        Dim classes = GetType(Runner).Assembly.GetTypes().Where(Function(t) t.IsClass AndAlso t.Name.EndsWith("Tests")).OrderBy(Function(t) t.Name)
        For Each testClass In classes
            For Each test In testClass.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).OrderBy(Function(m) m.MetadataToken)
                Dim name As String = testClass.Name & "." & test.Name
                If args.Length > 0 AndAlso Not name.Contains(args(0)) Then Continue For
                Global.Tae_Kwon_Do_X10.My.MySettings.Default.Reset()
                Try
                    test.Invoke(Activator.CreateInstance(testClass), Nothing)
                    passed += 1
                    Console.WriteLine("PASS " & name)
                Catch ex As TargetInvocationException
                    failed += 1
                    Console.WriteLine("FAIL " & name & ": " & ex.InnerException.ToString())
                Finally
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        open.Dispose()
                    Next
                End Try
            Next
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function
End Module
