Imports Xunit

''' <summary>
''' Drives Ixrelor's settings menus as a user would and checks the tab strip and saved settings they
''' leave behind. Strip reads the page titles in strip order, and each test compares them with the
''' base pages 住所 and 印刷.
''' </summary>
Public Class SettingsPagesTests
    Private Function Strip(f As Ixrelor.Form1) As String()
        Return f.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray()
    End Function

    <Fact>
    Public Sub EachMenuShowsItsPagesInPlaceAndBackTakesThemOff()
        Dim f As New Ixrelor.Form1()
        f.Show()
        Assert.Equal({"住所", "印刷"}, Strip(f))

        ' Two menus add four pages, and the expected titles interleave them rather than grouping
        ' them by menu.
        f.その他設定ToolStripMenuItem1.PerformClick()
        f.差出人設定ToolStripMenuItem1.PerformClick()
        Assert.Equal({"住所", "印刷", "差出人登録", "その他設定1", "差出人表示設定", "その他設定2"}, Strip(f))
        ' The page selected on the strip is the one shown, though it was put in before the open one.
        Assert.Same(f.TabPage3, f.TabControl1.SelectedTab)
        Assert.Equal({f.TabPage3}, f.TabControl1.TabPages.Cast(Of TabPage)().Where(Function(p) p.Visible))

        ' Each 戻る as a user presses it: on its own page, with the focus.
        For Each back In {(f.差出人設定ToolStripMenuItem1, f.Button20), (f.グループ設定ToolStripMenuItem, f.Button19), (f.印刷ToolStripMenuItem, f.Button18),
                          (f.その他設定ToolStripMenuItem1, f.Button17), (f.宛先設定ToolStripMenuItem, f.Button16), (f.差出人設定ToolStripMenuItem1, f.Button15), (f.その他設定ToolStripMenuItem1, f.Button9)}
            ' Some menus appear twice, paired with different 戻る buttons, so the menu is reopened
            ' before each press.
            back.Item1.PerformClick()
            ' The button's parent is its tab page, and showing that page first lets Select give
            ' the button focus.
            f.TabControl1.SelectedTab = back.Item2.Parent
            back.Item2.Select()
            Assert.True(back.Item2.Focused)
            back.Item2.PerformClick()
            ' Any 戻る removes every added page and returns to TabPage1.
            Assert.Equal({"住所", "印刷"}, Strip(f))
            Assert.Same(f.TabPage1, f.TabControl1.SelectedTab)
        Next

        f.印刷ToolStripMenuItem1.PerformClick()
        Assert.Same(f.TabPage2, f.TabControl1.SelectedTab)
        f.Close()
    End Sub

    <Fact>
    Public Sub SavedSettingsAreBackOnTheNextStart()
        Try
            Dim f As New Ixrelor.Form1()
            f.Show()
            f.宛先設定ToolStripMenuItem.PerformClick()
            f.CheckBox19.Checked = True
            f.RadioButton17.Checked = True
            f.Button12.PerformClick()
            f.その他設定ToolStripMenuItem1.PerformClick()
            f.TabControl1.SelectedTab = f.TabPage10
            f.CheckBox9.Checked = True
            f.Button14.PerformClick()
            f.CheckBox23.Checked = True
            f.Close()

            ' Reload rereads the stored settings, so g sees only what was saved, not values f
            ' still held in memory.
            Ixrelor.My.MySettings.Default.Reload()
            Dim g As New Ixrelor.Form1()
            g.Show()
            Assert.True(g.CheckBox19.Checked)
            Assert.True(g.RadioButton17.Checked)
            Assert.False(g.RadioButton16.Checked)
            Assert.False(g.CheckBox23.Checked)
            Assert.False(g.CheckBox9.Checked)
            g.Close()
        Finally
            ' Reset returns the stored settings to their defaults, so later tests start from them.
            Ixrelor.My.MySettings.Default.Reset()
        End Try
    End Sub
End Class
