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
                If f.GetType() Is program.EntryPoint.DeclaringType AndAlso f.Visible Then main = f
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

    ''' <summary>
    ''' Three cards: 1 checked (group 1, 差出人1), 2 unchecked (group 2, 差出人2), 3 checked (group 2,
    ''' 差出人1), opened as a book the way a user opens one.
    ''' </summary>
    Friend Function ThreeCards() As Ixrelor.Form1
        Dim f As New Ixrelor.Form1()
        f.Show()
        Dim book As New Ixrelor.DataSet1()
        Dim t = book.住所録
        For Each card In {({"山田　太郎", "1000001", "東京都千代田区千代田１－１", "True", "1", "差出人1"}),
                          ({"佐藤　花子", "5300001", "大阪府大阪市北区梅田３丁目", "False", "2", "差出人2"}),
                          ({"鈴木　一郎", "0600001", "北海道札幌市中央区北一条西２", "True", "2", "差出人1"})}
            Dim r = t.New住所録Row()
            r.名前 = card(0) : r.郵便番号 = card(1) : r.住所1 = card(2) : r.印刷 = CBool(card(3)) : r.ｸﾞﾙｰﾌﾟ = card(4) : r.差出人 = card(5)
            t.Add住所録Row(r)
        Next
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".xml")
        t.WriteXml(file)
        Using New Dialogs(file)
            f.開くToolStripMenuItem1.PerformClick()
        End Using
        IO.File.Delete(file)
        Return f
    End Function
End Module
