Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "設定ページ　表示・戻る・保存"
    ''' <summary>
    ''' At start: only 住所 and 印刷 on the strip, and the display settings as they were saved.
    ''' </summary>
    Private Sub SettingsStart()
        KPtabPageManager = New TabPageManager(TabControl1)
        SettingsHide()

        For Each page As TabPage In {TabPage8, TabPage9, TabPage10}
            For Each box As Object In SettingsBoxes(page)
                box.Checked = My.Settings(box.Name)
            Next box
        Next page
    End Sub

    ' The boxes that 保存 on a page keeps, each under its own name in My.Settings.
    Private Function SettingsBoxes(ByVal page As TabPage) As ButtonBase()
        If page Is TabPage8 Then
            Return New ButtonBase() {CheckBox13, CheckBox15, CheckBox17, CheckBox18, CheckBox19, RadioButton16, RadioButton17, RadioButton18}
        ElseIf page Is TabPage9 Then
            Return New ButtonBase() {CheckBox14, CheckBox16, CheckBox20, CheckBox21, CheckBox22, RadioButton19, RadioButton20, RadioButton21}
        Else
            ' CheckBox9's own text says its setting cannot be saved.
            Return New ButtonBase() {CheckBox23}
        End If
    End Function

    Private Sub SettingsHide()
        For Each page As TabPage In {TabPage3, TabPage6, TabPage4, TabPage5, TabPage8, TabPage9, TabPage10}
            KPtabPageManager.HidePage(page)
        Next page
    End Sub

    ' 住所 is selected first: under Mono a page put in before the selected one does not move the
    ' selection, and the selected page's body would stay on show. 住所 is always first on the strip.
    Private Sub SettingsShow(ByVal ParamArray pages() As TabPage)
        TabControl1.SelectedTab = TabPage1
        For Each page As TabPage In pages
            KPtabPageManager.ShowPage(page)
        Next page
        TabControl1.SelectedTab = pages(0)
    End Sub

    Private Sub 宛先設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 宛先設定ToolStripMenuItem.Click
        SettingsShow(TabPage8)
    End Sub

    Private Sub 差出人設定ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 差出人設定ToolStripMenuItem1.Click
        SettingsShow(TabPage3, TabPage9)
    End Sub

    Private Sub グループ設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles グループ設定ToolStripMenuItem.Click
        SettingsShow(TabPage6)
    End Sub

    Private Sub 印刷ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷ToolStripMenuItem.Click
        SettingsShow(TabPage4)
    End Sub

    Private Sub その他設定ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles その他設定ToolStripMenuItem1.Click
        SettingsShow(TabPage5, TabPage10)
    End Sub

    '戻る
    ' 住所 is selected before the pages go: under Mono, taking off the selected page while its
    ' button has the focus throws.
    Private Sub Modoru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click, Button19.Click, Button18.Click, Button17.Click, Button16.Click, Button15.Click, Button9.Click
        TabControl1.SelectedTab = TabPage1
        SettingsHide()
    End Sub

    Private Sub 住所入力ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 住所入力ToolStripMenuItem.Click
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub 印刷ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印刷ToolStripMenuItem1.Click
        TabControl1.SelectedTab = TabPage2
    End Sub

    '保存　宛先表示設定・差出人表示設定・その他設定2
    Private Sub SettingsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click, Button13.Click, Button14.Click
        For Each box As Object In SettingsBoxes(CType(sender, Button).Parent)
            My.Settings(box.Name) = box.Checked
        Next box
        My.Settings.Save()
    End Sub
#End Region
End Class
