Imports Xunit

Public Class CardCommandsTests
    Private Function Checks(f As Ixrelor.Form1) As Boolean()
        ' Reads 印刷 from every row in table order, whatever the current view shows. So the arrays
        ' below always cover all three cards, even while a group view shows two.
        Return f.Tbl1A.Rows.Cast(Of DataRow)().Select(Function(r) CBool(r("印刷"))).ToArray()
    End Function

    <Fact>
    Public Sub AGroupViewTakesTheCommandsOnItsCardsOnly()
        Dim f = Program.ThreeCards()
        f.G2表示ToolStripMenuItem.PerformClick()
        Assert.Equal("ｸﾞﾙｰﾌﾟ2", f.ToolStripTextBox1.Text)
        Assert.Equal(2, f.住所録BindingSource1.Count)

        ' The first card lies outside group 2. It is unchecked so that 一括 and 反転 can be seen to
        ' leave it alone.
        f.Tbl1A.Rows(0)("印刷") = False
        f.一括ToolStripMenuItem.PerformClick()
        Assert.Equal({False, True, True}, Checks(f))
        f.反転ToolStripMenuItem.PerformClick()
        ' 反転 flips only the two group cards, so the outside card stays False.
        Assert.Equal({False, False, False}, Checks(f))

        f.全カード表示ToolStripMenuItem.PerformClick()
        Assert.Equal("全カード", f.ToolStripTextBox1.Text)
        Assert.Equal(3, f.住所録BindingSource1.Count)
        ' In the 全カード view, 反転 reaches all three cards, so the earlier {False, False, False}
        ' becomes all True.
        f.反転ToolStripMenuItem.PerformClick()
        Assert.Equal({True, True, True}, Checks(f))
        ' The current card's カード印刷 box shows its new check at once.
        Assert.True(f.CheckBox1.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub HelpAndVersionSayTheirPiece()
        Dim f As New Ixrelor.Form1()
        f.Show()
        Using answers As New Dialogs()
            f.ヘルプToolStripMenuItem.PerformClick()
            f.バージョン情報ToolStripMenuItem.PerformClick()
            Assert.Contains("印刷開始", answers.Messages(0))
            Assert.Equal("Ixrelor" & vbCrLf & "バージョン " & GetType(Ixrelor.Form1).Assembly.GetName().Version.ToString(), answers.Messages(1))
        End Using
        f.Close()
    End Sub
End Class
