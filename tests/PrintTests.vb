Imports System.Drawing.Printing
Imports System.IO
Imports Xunit

''' <summary>
''' The 印刷 tab: PCheck and PrintDocument1's PrintPage run through 印刷開始 (Button10) into a
''' PreviewPrintController, Hairetu and Henkan, and the card preview (Hyouji2).
''' </summary>
Public Class PrintTests
    Private Function Ixrelor() As Ixrelor.Form1
        ' The print tab is selected so that its controls act as they do for a user.
        Dim f = Program.ThreeCards()
        f.TabControl1.SelectedTab = f.TabPage2
        Return f
    End Function

    ''' <summary>Clicks 印刷開始 with the pages going to a preview; returns the pages printed.</summary>
    Private Function Printed(f As Ixrelor.Form1) As PreviewPageInfo()
        ' A PreviewPrintController draws each page into an in-memory image instead of a printer.
        ' GetPreviewPageInfo then has one entry per page printed.
        Dim preview As New PreviewPrintController()
        f.PrintDocument1.PrintController = preview
        f.Button10.PerformClick()
        Return preview.GetPreviewPageInfo()
    End Function

    Private Function Pages(f As Ixrelor.Form1) As Integer
        Return Printed(f).Length
    End Function

    <Fact>
    Public Sub EachModePrintsItsCardsOnAPostcardAndOnAnEnvelope()
        Dim f = Ixrelor()
        For Each paper In {"官製はがき", "長形3号"}
            ' Settings carry over from one paper to the next, so each mode is set again explicitly
            ' inside the loop.
            f.ComboBox11.Text = paper
            f.RadioButton1.Checked = True
            Assert.Equal(1, Pages(f))
            f.RadioButton2.Checked = True
            Assert.Equal(2, Pages(f))
            f.RadioButton3.Checked = True
            ' Rows 2 to 3 of the three cards. Only one of them is checked, so one page comes out.
            f.NumericUpDown10.Value = 2
            f.NumericUpDown11.Value = 3
            Assert.Equal(1, Pages(f))
            f.RadioButton4.Checked = True
            f.ComboBox7.Text = "2"
            Assert.Equal(1, Pages(f))
            f.RadioButton9.Checked = True
            f.ComboBox12.Text = "差出人1"
            Assert.Equal(2, Pages(f))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub TheShownCardModePrintsTheCardShownInAGroupView()
        Dim f = Ixrelor()
        ' Each call prints again and turns the single page's image into base64 PNG text, so two
        ' prints compare equal only if drawn identically. Single fails if the job gives any other
        ' number of pages.
        Dim page = Function()
                       Using png As New MemoryStream()
                           Printed(f).Single().Image.Save(png, Imaging.ImageFormat.Png)
                           Return Convert.ToBase64String(png.ToArray())
                       End Using
                   End Function
        ' Card 3 is the only checked card of group 2.
        f.RadioButton4.Checked = True
        f.ComboBox7.Text = "2"
        Dim card3 = page()
        f.G2表示ToolStripMenuItem.PerformClick()
        f.RadioButton1.Checked = True
        ' In the group view, the shown card at first is not card 3, so its print differs from card
        ' 3's.
        Assert.NotEqual(card3, page())
        ' MoveLast makes card 3 the shown card, and the single-card mode must then draw exactly
        ' what the group mode drew.
        f.住所録BindingSource1.MoveLast()
        Assert.Equal(card3, page())
        f.Close()
    End Sub

    <Fact>
    Public Sub TheTwoSidedBoxWorksOnEnvelopesAndOnlyForItsOwnJob()
        Dim f = Ixrelor()
        f.CheckBox9.Checked = True
        f.ComboBox11.Text = "長形3号"
        Assert.Equal(2, Pages(f))
        ' On the envelope, the two-sided box gives two pages and sets vertical duplex on the
        ' printer settings.
        Assert.Equal(Duplex.Vertical, f.PrintDocument1.PrinterSettings.Duplex)
        f.ComboBox11.Text = "官製はがき"
        Assert.Equal(1, Pages(f))
        ' On the postcard, the same job prints one page and duplex goes back to Default.
        Assert.Equal(Duplex.Default, f.PrintDocument1.PrinterSettings.Duplex)
        f.RadioButton2.Checked = True
        Assert.Equal(2, Pages(f))
        f.Close()
    End Sub

    ''' <summary>Stops the job after its first page, as a printer's status dialog does on Cancel.</summary>
    Private Class CancelledAfterOnePage
        Inherits PreviewPrintController

        Public Overrides Sub OnEndPage(document As PrintDocument, e As PrintPageEventArgs)
            ' The base call runs first, so the page is still recorded. Setting Cancel then stops
            ' PrintDocument from asking for more pages, leaving the job part-way.
            MyBase.OnEndPage(document, e)
            e.Cancel = True
        End Sub
    End Class

    <Fact>
    Public Sub AJobThatFindsNoCardLeftEndsAndTheNextStartsAgain()
        Dim f = Ixrelor()
        f.RadioButton2.Checked = True
        f.PrintDocument1.PrintController = New CancelledAfterOnePage()
        f.Button10.PerformClick()
        ' Unchecking the third card leaves one checked card. The job at the next line follows the
        ' cancelled one and finds no card left; its pages are ignored.
        f.Tbl1A.Rows(2)("印刷") = False
        Printed(f)
        ' The next job starts again from the first checked card and prints just the one left.
        Assert.Equal(1, Pages(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub EachRefusalSaysWhyAndPrintsNothing()
        Dim f = Ixrelor()
        Dim refusals As New List(Of String)
        Dim refuse = Sub(check As RadioButton)
                         check.Checked = True
                         ' A fresh Dialogs clicks each refusal's message box and records its text.
                         ' The job must produce no page.
                         Using answers As New Dialogs()
                             Assert.Equal(0, Pages(f))
                             refusals.AddRange(answers.Messages)
                         End Using
                     End Sub
        f.NumericUpDown10.Value = 3
        ' Rows 3 to 2 run backwards, which is the first refusal.
        f.NumericUpDown11.Value = 2
        refuse(f.RadioButton3)
        f.NumericUpDown10.Value = 1
        ' Row 4 is beyond the three cards, which gives the two-line message.
        f.NumericUpDown11.Value = 4
        refuse(f.RadioButton3)
        f.NumericUpDown11.Value = 2
        ' With the first card unchecked, rows 1 to 2 hold no checked card. The group and sender
        ' modes are then refused because nothing is chosen in ComboBox7 or ComboBox12.
        f.Tbl1A.Rows(0)("印刷") = False
        refuse(f.RadioButton3)
        refuse(f.RadioButton4)
        refuse(f.RadioButton9)
        f.Tbl1A.Rows(2)("印刷") = False
        refuse(f.RadioButton2)
        Assert.Equal({"行の指定が無効です", "行の指定が無効です" & vbCrLf & "データの数より大きい数字は指定できません", "該当するデータがありません",
                      "ｸﾞﾙｰﾌﾟを選択して下さい", "差出人を選択して下さい", "該当するデータがありません"}, refusals)
        f.Close()
    End Sub

    <Fact>
    Public Sub HairetuKeepsEveryPlaceInsideTheSheetAndSetsPaperAndLayout()
        Dim f As New Ixrelor.Form1()
        f.Show()
        For Each paper As String In f.ComboBox11.Items
            For Each orientation In {f.RadioButton10, f.RadioButton11, f.RadioButton12}
                f.ComboBox11.Text = paper
                orientation.Checked = True
                Dim data() As Integer = {0, 0}
                f.Hairetu(data)
                ' data(0) and data(1) are the sheet size in millimetres, swapped for
                ' RadioButton11. Dividing by 0.254, the millimetres in a hundredth of an inch,
                ' gives the bounds in the unit of the positions.
                Dim across = If(orientation Is f.RadioButton11, data(1), data(0)) / 0.254
                Dim down = If(orientation Is f.RadioButton11, data(0), data(1)) / 0.254
                ' Pairs (2,3) to (18,19) are x,y places. Both cells of pair 16 are skipped, and
                ' data(17) is checked on its own as a value from 3 to 99.
                For i = 2 To 18 Step 2
                    If i <> 16 Then Assert.InRange(data(i), 0, across)
                    If i <> 16 Then Assert.InRange(data(i + 1), 0, down)
                Next
                Assert.InRange(data(17), 3, 99)
                ' The name span runs along the text.
                If orientation Is f.RadioButton10 Then Assert.True(data(6) = data(8) AndAlso data(9) > data(7)) Else Assert.True(data(7) = data(9) AndAlso data(8) > data(6))
            Next
        Next
        f.ComboBox11.Text = "官製はがき"
        f.RadioButton10.Checked = True
        Dim card() As Integer = {0, 0}
        f.Hairetu(card)
        ' A postcard's printed boxes: 44 mm from the left, 12 mm down.
        Assert.Equal({100, 148, 173, 47}, card.Take(4))
        f.Close()
    End Sub

    <Fact>
    Public Sub HenkanWidensEachCharacterOnItsOwn()
        Dim f As New Ixrelor.Form1()
        Assert.Equal("", f.Henkan(""))
        Assert.Equal("カ゛１　Ａｂ－ア゜", f.Henkan("ｶﾞ1 Ab-ｱﾟ"))
        Assert.Equal("山田　太郎", f.Henkan("山田　太郎"))
        f.Dispose()
    End Sub

    ''' <summary>What the screen shows of a control, after the program has drawn what it had to.</summary>
    Private Function Shown(c As Control) As String
        ' Message pumping for about half a second lets pending paints reach the screen before
        ' capture.
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(25)
        Next
        Dim dark As New List(Of String)
        ' The capture is clipped to the primary screen. Every second pixel in each direction is
        ' tested, and the dark ones' coordinates form a string that differs when the drawing
        ' differs.
        Dim seen = Rectangle.Intersect(New Rectangle(c.PointToScreen(Point.Empty), c.Size), Screen.PrimaryScreen.Bounds)
        Using b As New Bitmap(seen.Width, seen.Height), g = Graphics.FromImage(b)
            g.CopyFromScreen(seen.Location, Point.Empty, seen.Size)
            For y = 0 To b.Height - 1 Step 2
                For x = 0 To b.Width - 1 Step 2
                    If b.GetPixel(x, y).GetBrightness() < 0.5 Then dark.Add(x & "," & y)
                Next
            Next
        End Using
        Return String.Join(" ", dark)
    End Function

    <Fact>
    Public Sub TheCurrentCardIsDrawnOnTheFormAndInTheRecipientWindow()
        Dim f = Ixrelor()
        Dim first = Shown(f.PictureBox1)
        Assert.NotEqual("", first)
        f.住所録BindingSource1.MoveNext()
        Dim second = Shown(f.PictureBox1)
        Assert.NotEqual("", second)
        Assert.NotEqual(first, second)
        ' Another layout, or a font chosen, is drawn at once.
        f.RadioButton12.Checked = True
        Dim across = Shown(f.PictureBox1)
        Assert.NotEqual(second, across)
        f.ComboBox9.SelectedItem = "IPAMincho"
        Assert.NotEqual(across, Shown(f.PictureBox1))

        f.ToolStripButton30.PerformClick()
        ' ToolStripButton30 must open exactly one recipient window.
        Dim window = Application.OpenForms.OfType(Of Ixrelor.Form2)().Single()
        Assert.NotEqual("", Shown(window.PictureBox1))
        ' 横置き・横書き shows two sender lines of card 2's sender, as it prints: a second joint
        ' name adds nothing.
        f.RadioButton11.Checked = True
        f.DataSet1B.差出人(1).名前 = "佐藤　一郎"
        window.PictureBox1.Refresh()
        Dim twoLines = Shown(window.PictureBox1)
        f.DataSet1B.差出人(1).連名2 = "佐藤　花子"
        window.PictureBox1.Refresh()
        ' Setting 連名2 must leave the drawing unchanged.
        Assert.Equal(twoLines, Shown(window.PictureBox1))
        ' Closing hides the recipient window but does not dispose it.
        window.Close()
        Assert.False(window.Visible)
        Assert.False(window.IsDisposed)
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintAfterAPreviewWritesTheCheckedCardsToThePdfPrinter()
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Files already in the folder are recorded, so only the new output of this job is found.
        Dim before = If(Directory.Exists(folder), Directory.GetFiles(folder), {})
        Dim f = Ixrelor()
        f.RadioButton2.Checked = True
        Using New Dialogs()
            ' Button6 previews, and the Dialogs closes the preview. Then Button10 prints for real
            ' to the default printer, which is expected to write PDFs into this folder.
            f.Button6.PerformClick()
        End Using
        f.Button10.PerformClick()
        f.Close()
        Dim pdf As String = Nothing
        ' Polls for up to 60 s, 120 times at 500 ms, for a new non-empty file. The extra second
        ' after finding it gives the writer time to finish.
        For i = 1 To 120
            Threading.Thread.Sleep(500)
            If Directory.Exists(folder) Then pdf = Directory.GetFiles(folder).Except(before).FirstOrDefault()
            If pdf IsNot Nothing AndAlso New FileInfo(pdf).Length > 0 Then Exit For
        Next
        Assert.NotNull(pdf)
        Threading.Thread.Sleep(1000)
        Dim pages = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' pdftoppm renders every page at 50 dpi as PNG files named from the pages prefix. There
        ' must be two pages, and each must contain at least one dark pixel.
        Process.Start("pdftoppm", "-r 50 -png """ & pdf & """ " & pages).WaitForExit()
        Dim images = Directory.GetFiles(Path.GetDirectoryName(pages), Path.GetFileName(pages) & "*.png")
        Assert.Equal(2, images.Length)
        For Each image In images
            Using page As New Bitmap(image)
                Assert.Contains(Enumerable.Range(0, page.Width * page.Height), Function(p) page.GetPixel(p Mod page.Width, p \ page.Width).GetBrightness() < 0.5)
            End Using
            System.IO.File.Delete(image)
        Next
    End Sub
End Class
