Imports System.Reflection
Imports Xunit
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts a program the way its exe starts (its own Sub Main), waits for its main window and runs a
''' check on that window's thread, then closes the window and returns what the run threw.
''' </summary>
Friend Module Program
    Friend Sub Start(program As Assembly, check As Action(Of Form))
        Dim failure As Exception = Nothing
        Dim runner As New Thread(
            Sub()
                Try
                    program.EntryPoint.Invoke(Nothing, Nothing)
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        runner.Start()
        Dim main As Form = Nothing
        Dim waited As Integer = 0
        Do While main Is Nothing AndAlso runner.IsAlive AndAlso waited < 30000
            Thread.Sleep(100)
            waited += 100
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                If f.GetType().Assembly Is program AndAlso f.Visible Then main = f
            Next
        Loop
        If main IsNot Nothing Then
            Try
                main.Invoke(Sub() Application.DoEvents())
                main.Invoke(Sub() check(main))
            Finally
                main.Invoke(Sub() main.Close())
            End Try
        End If
        runner.Join(30000)
        If failure IsNot Nothing Then Throw failure
        Assert.NotNull(main)
    End Sub
End Module
