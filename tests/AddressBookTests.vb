Imports System.IO
Imports System.Text
Imports Xunit

''' <summary>
''' QuaroLia's CSV conversion and Ixrelor's ファイル menu, on real files in a temporary folder that
''' is also the working directory (where QuaroLia writes DataConv.log).
''' </summary>
Public Class AddressBookTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own random folder, because xUnit builds a new instance of this class for
    ''' every test, so no two tests share in.csv, book.xml or DataConv.log.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' This is read when the instance is built, before the constructor changes the working
    ''' directory, so Dispose can put the process back where it was.
    ''' </summary>
    Private ReadOnly before As String = Environment.CurrentDirectory

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' The working directory is process-wide. Making it the test folder makes the relative
        ' "DataConv.log" that QuaroLia writes, and that these tests read and write, resolve inside
        ' it.
        Environment.CurrentDirectory = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The old directory comes back first, so the recursive delete does not remove the
        ' process's current directory.
        Environment.CurrentDirectory = before
        Directory.Delete(folder, True)
    End Sub

    Private Function Csv(ParamArray lines() As String) As String
        Dim file = Path.Combine(folder, "in.csv")
        ' Code page 932 is Shift JIS. Every call writes the same in.csv, so a later call replaces
        ' the file an earlier one returned.
        System.IO.File.WriteAllLines(file, lines, Encoding.GetEncoding(932))
        Return file
    End Function

    ''' <summary>Runs QuaroLia on the CSV with No., 名前, フリガナ, 郵便番号, 住所1 in columns 1 to 5.</summary>
    Private Function Convert(csvFile As String, saved As String) As Dialogs
        ' The Dialogs must exist before Button1 is clicked. Each click opens a modal file dialog
        ' that blocks until the timer answers it: first with csvFile, then with saved for
        ' Button2's save.
        Dim q As New QuaroLia.Form1()
        q.Show()
        Dim answers As New Dialogs(csvFile, saved)
        q.Button1.PerformClick()
        ' ComboBox4 is never set. The five boxes that are set take DataColumn1 to DataColumn5 in
        ' order.
        q.ComboBox1.Text = "DataColumn1"
        q.ComboBox2.Text = "DataColumn2"
        q.ComboBox3.Text = "DataColumn3"
        q.ComboBox5.Text = "DataColumn4"
        q.ComboBox6.Text = "DataColumn5"
        q.Button2.PerformClick()
        q.Close()
        ' Disposing only stops the timer. Messages keeps what was recorded, so callers still
        ' assert on it.
        answers.Dispose()
        Return answers
    End Function

    Private Function Book(ParamArray names() As String) As String
        Dim saved = Path.Combine(folder, "book.xml")
        Dim lines As New List(Of String) From {"No.,名前,フリガナ,郵便番号,住所1"}
        For i = 0 To names.Length - 1
            ' For example, Book("山田", "佐藤") writes "1,山田,ﾔﾏﾀﾞ,100-0000,東京都千代田区0" and
            ' "2,佐藤,ﾔﾏﾀﾞ,100-0001,東京都千代田区1" under the header.
            lines.Add((i + 1) & "," & names(i) & ",ﾔﾏﾀﾞ,100-000" & i & ",東京都千代田区" & i)
        Next
        ' The result is always saved to book.xml, so a second Book call in one test overwrites the
        ' first.
        Convert(Csv(lines.ToArray()), saved)
        Return saved
    End Function

    Private Function NewIxrelor() As Ixrelor.Form1
        Dim f As New Ixrelor.Form1()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub QuaroLiaLoadsAShiftJisCsv()
        Dim q As New QuaroLia.Form1()
        q.Show()
        ' Only the load is answered, with the CSV path. This CSV has no header, and both of its
        ' rows must land in Convert1.
        Using New Dialogs(Csv("1,山田　太郎,ヤマダタロウ", "2,佐藤　花子,サトウハナコ"))
            q.Button1.PerformClick()
        End Using
        Assert.Equal(2, q.DataSet1.Convert1.Rows.Count)
        Assert.Equal("佐藤　花子", q.DataSet1.Convert1.Rows(1)(1))
        q.Close()
    End Sub

    <Fact>
    Public Sub QuaroLiaConvertsSkippingTheHeaderRowAndLogsThePath()
        Dim saved = Path.Combine(folder, "out.xml")
        ' The header row is dropped. "山田 太郎" has a half-width space and an hyphenated postal code,
        ' and "佐藤" has an empty postal code.
        Dim answers = Convert(Csv("No.,名前,フリガナ,郵便番号,住所1", "1,山田 太郎,ヤマダタロウ,123-4567,東京都", "2,佐藤,サトウ,,大阪府"), saved)
        Assert.Contains("保存しました。", answers.Messages)
        ' The log holds just the saved path, read with Encoding.Default, the same encoding the
        ' Ixrelor-side Convert helper uses when it writes one.
        Assert.Equal(saved, System.IO.File.ReadAllText("DataConv.log", Encoding.Default))
        Dim ds As New Ixrelor.DataSet1()
        ds.ReadXml(saved)
        Assert.Equal(2, ds.住所録.Count)
        Dim first = ds.住所録(0)
        Assert.Equal({1, "山田　太郎", "1234567", "様", "8"}, {first.ID, first.名前, first.郵便番号, first.敬称, first.五十音})
        Assert.Equal(2, ds.住所録(1).ID)
    End Sub

    <Fact>
    Public Sub QuaroLiaAsksForAFileFirstAndReadsMissingCellsAsEmpty()
        Dim q As New QuaroLia.Form1()
        q.Show()
        Using answers As New Dialogs()
            q.Button2.PerformClick()
            ' The whole list is compared, so this message must be the only message box Button2
            ' raised before any load.
            Assert.Equal({"変換元ファイルを読み込んでください"}, answers.Messages)
        End Using
        q.Close()
        Dim saved = Path.Combine(folder, "out.xml")
        Convert(Csv("No.,名前,フリガナ,郵便番号,住所1", "1,山田"), saved)
        Dim ds As New Ixrelor.DataSet1()
        ds.ReadXml(saved)
        ' The row "1,山田" has two cells, and each missing column is read as an empty string.
        Assert.Equal({"山田", "", "", ""}, {ds.住所録(0).名前, ds.住所録(0).ﾌﾘｶﾞﾅ, ds.住所録(0).郵便番号, ds.住所録(0).住所1})
    End Sub

    <Fact>
    Public Sub QuaroLiaRefusesAPostalCodeWithALetter()
        Dim saved = Path.Combine(folder, "out.xml")
        Dim answers = Convert(Csv("No.,名前,フリガナ,郵便番号,住所1", "1,山田,ヤマダ,A12-3456,東京都"), saved)
        Assert.Contains("郵便番号に対応していない文字が含まれています", answers.Messages)
        ' Whatever happened to the queued save path, the letter must stop the conversion before
        ' any file is written.
        Assert.False(System.IO.File.Exists(saved))
    End Sub

    <Fact>
    Public Sub OpenReplacesTheBookWithTheCardsOfAConvertedFile()
        Dim saved = Book("山田", "佐藤", "鈴木")
        Dim f = NewIxrelor()
        Using New Dialogs(saved)
            f.開くToolStripMenuItem1.PerformClick()
        End Using
        ' After opening, Tbl1A must be the very table of DataSet1A, not a copy.
        Assert.Same(f.DataSet1A.住所録, f.Tbl1A)
        Assert.Equal(3, f.住所録BindingSource1.Count)
        Assert.Equal(saved, f.TextBox20.Text)
        Assert.Equal({1, 2, 3}, f.DataSet1A.住所録.Select(Function(r) r.ID))
        f.Close()
    End Sub

    <Fact>
    Public Sub OpenOfAFileThatIsNotABookSaysSoAndKeepsTheBook()
        Dim saved = Book("山田")
        Dim f = NewIxrelor()
        ' Both clicks need an answer, so the Dialogs lives outside a Using. The first answer opens
        ' the book; the second answer, in.csv, is not a book.
        Dim answers As New Dialogs(saved, Csv("1,山田"))
        f.開くToolStripMenuItem1.PerformClick()
        f.開くToolStripMenuItem1.PerformClick()
        answers.Dispose()
        Assert.Contains("無効なファイルです", answers.Messages)
        ' The refused open leaves the one-card book and its path as they were.
        Assert.Equal(1, f.Tbl1A.Rows.Count)
        Assert.Equal(saved, f.TextBox20.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SaveAsThenNewThenOpenKeepsEveryColumn()
        Dim f = NewIxrelor()
        Using New Dialogs(Book("山田", "佐藤"))
            f.開くToolStripMenuItem1.PerformClick()
        End Using
        Dim card = f.DataSet1A.住所録(1)
        ' These four columns are not filled by the conversion, so they check that saving keeps
        ' columns beyond the CSV's.
        card.印刷 = False
        card.部署 = "営業部"
        card.ｸﾞﾙｰﾌﾟ = "3"
        card.差出人 = "差出人2"
        ' Each row's ItemArray is joined with "|" into one string, a snapshot comparable after the
        ' reload.
        Dim expected = f.DataSet1A.住所録.Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
        Dim copy = Path.Combine(folder, "copy.xml")
        ' copy is queued twice: once for the Save As dialog and once for the Open after 新規. 新規
        ' itself takes no path.
        Using New Dialogs(copy, copy)
            f.名前を付けて保存ToolStripMenuItem1.PerformClick()
            Assert.Equal(copy, f.TextBox20.Text)
            f.新規ToolStripMenuItem1.PerformClick()
            Assert.Equal(0, f.住所録BindingSource1.Count)
            Assert.Equal("新規住所録.XML", f.TextBox20.Text)
            f.開くToolStripMenuItem1.PerformClick()
        End Using
        Assert.Equal(expected, f.DataSet1A.住所録.Select(Function(r) String.Join("|", r.ItemArray)).ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub NewBookStartsItsIdsAtOneAgain()
        Dim f = NewIxrelor()
        Using New Dialogs(Book("山田", "佐藤"))
            f.開くToolStripMenuItem1.PerformClick()
        End Using
        f.新規ToolStripMenuItem1.PerformClick()
        ' EndEdit commits the new row. Its ID is 1 even though the previous book had reached 2.
        f.住所録BindingSource1.AddNew()
        f.住所録BindingSource1.EndEdit()
        Assert.Equal(1, f.DataSet1A.住所録(0).ID)
        f.Close()
    End Sub

    <Fact>
    Public Sub JoinAppendsTheCardsWithFollowingIds()
        Dim saved = Book("山田", "佐藤", "鈴木")
        Dim f = NewIxrelor()
        Using New Dialogs(saved, saved)
            f.開くToolStripMenuItem1.PerformClick()
            ' 連結 appends the same three cards again. Their IDs continue from 4, and their order is
            ' kept, so 鈴木 is both third and sixth.
            f.連結ToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal({1, 2, 3, 4, 5, 6}, f.DataSet1A.住所録.Select(Function(r) r.ID))
        Assert.Equal("鈴木", f.DataSet1A.住所録(5).名前)
        f.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesToTheOpenFileAndAsksForANameForANewBook()
        Dim saved = Book("山田")
        Dim f = NewIxrelor()
        Using New Dialogs(saved)
            f.開くToolStripMenuItem1.PerformClick()
        End Using
        f.Tbl1A.Rows(0)("名前") = "山本"
        ' No Dialogs is running here, so this save must not open a modal dialog, or the test would
        ' never return.
        f.上書き保存ToolStripMenuItem1.PerformClick()
        Dim ds As New Ixrelor.DataSet1()
        ds.ReadXml(saved)
        Assert.Equal("山本", ds.住所録(0).名前)

        f.新規ToolStripMenuItem1.PerformClick()
        Dim named = Path.Combine(folder, "named.xml")
        Using New Dialogs(named)
            ' In a new book, 上書き保存 asks for a name, and the file it names becomes the open one.
            f.上書き保存ToolStripMenuItem1.PerformClick()
        End Using
        Assert.Equal(named, f.TextBox20.Text)
        Assert.True(System.IO.File.Exists(named))
        f.Close()
    End Sub

    ''' <summary>Runs 変換 and ends QuaroLia, after writing its log as QuaroLia does on a save.</summary>
    Private Sub Convert(f As Ixrelor.Form1, savedBook As String)
        f.変換ToolStripMenuItem.PerformClick()
        Assert.EndsWith("QuaroLia.exe", f.Process1.StartInfo.FileName)
        ' Nothing leaves any existing log untouched, standing for a QuaroLia run that saved
        ' nothing.
        If savedBook IsNot Nothing Then System.IO.File.WriteAllText("DataConv.log", savedBook, Encoding.Default)
        f.Process1.Kill()
        Dim waited = 0
        ' AndAlso binds tighter than OrElse. The loop ends once the process has exited and more
        ' than 500 ms have passed, or after 20 s in any case. DoEvents lets the form handle what
        ' follows on its UI thread.
        Do Until f.Process1.HasExited AndAlso waited > 500 OrElse waited > 20000
            Application.DoEvents()
            Threading.Thread.Sleep(50)
            waited += 50
        Loop
    End Sub

    <Fact>
    Public Sub ConvertOpensTheFileThatQuaroLiaSavedAndNothingWhenItSavedNone()
        Dim saved = Book("山田", "佐藤", "鈴木")
        Dim f = NewIxrelor()
        Convert(f, Nothing)
        ' The first run saved nothing, so no book is opened.
        Assert.Equal(0, f.Tbl1A.Rows.Count)
        Convert(f, saved)
        Assert.Equal(3, f.住所録BindingSource1.Count)
        Assert.Equal(saved, f.TextBox20.Text)
        f.Close()
    End Sub
End Class
