Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "カードの一括・反転・グループ表示、ヘルプ"
    '一括　表示中のカードすべてに印刷チェック
    Private Sub 一括ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 一括ToolStripMenuItem.Click, ToolStripButton26.Click
        ' Goes through 住所録BindingSource1.List, so only the cards that pass the current filter are
        ' marked. Rows hidden by a G filter keep their 印刷 value.
        For Each card As DataRowView In 住所録BindingSource1.List
            card.Row("印刷") = True
        Next card
        ' Mono's binding does not show the change on the current card's カード印刷 box by itself.
        CheckBox1.DataBindings("Checked").ReadValue()
    End Sub

    '反転　表示中のカードの印刷チェックを反転
    Private Sub 反転ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 反転ToolStripMenuItem.Click, ToolStripButton27.Click
        For Each card As DataRowView In 住所録BindingSource1.List
            ' CBool throws InvalidCastException on DBNull, so every shown row must already hold a
            ' Boolean in 印刷.
            card.Row("印刷") = Not CBool(card.Row("印刷"))
        Next card
        CheckBox1.DataBindings("Checked").ReadValue()
    End Sub

    'G1表示～G8表示　その番号のｸﾞﾙｰﾌﾟのカードだけを表示（項目名は「G」の次が番号）
    Private Sub G表示ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G1表示ToolStripMenuItem.Click, G2表示ToolStripMenuItem.Click, G3表示ToolStripMenuItem.Click, G4表示ToolStripMenuItem.Click, G5表示ToolStripMenuItem.Click, G6表示ToolStripMenuItem.Click, G7表示ToolStripMenuItem.Click, G8表示ToolStripMenuItem.Click,
            ToolStripButton17.Click, ToolStripButton18.Click, ToolStripButton19.Click, ToolStripButton20.Click, ToolStripButton21.Click, ToolStripButton22.Click, ToolStripButton23.Click, ToolStripButton24.Click
        ' The group is the second character of the clicked item's Text. Example: "G3表示" gives "3".
        ' Only one character is taken, so the toolbar buttons' Text must follow the same
        ' "G<digit>…" pattern.
        Dim Group As String = CType(sender, ToolStripItem).Text.Substring(1, 1)
        住所録BindingSource1.Filter = "[ｸﾞﾙｰﾌﾟ] = '" & Group & "'"
        ' The text box shows which view is active, so the label and the filter must be changed
        ' together.
        ToolStripTextBox1.Text = "ｸﾞﾙｰﾌﾟ" & Group
    End Sub

    ''' <summary>
    ''' Clears the G filter, so the 一括 and 反転 commands act on every row again.
    ''' </summary>
    Private Sub 全カード表示ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全カード表示ToolStripMenuItem.Click, ToolStripButton3.Click
        住所録BindingSource1.RemoveFilter()
        ToolStripTextBox1.Text = "全カード"
    End Sub

    Private Sub ヘルプToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヘルプToolStripMenuItem.Click
        MessageBox.Show("1. 住所録を開きます。「ファイル」の「開く」、またはCSVファイルを「CSVファイルの変換」で変換します。" & vbCrLf &
                        "2. 印刷するカードに「カード印刷」のチェックを付けます（「一括」「反転」も使えます）。" & vbCrLf &
                        "3. 「印刷」タブで印刷するカード、用紙、用紙の向きを選びます。" & vbCrLf &
                        "4. 「印刷プレビュー」で確かめてから「印刷開始」で印刷します。", "ヘルプ")
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        ' Title and Version come from the assembly's attributes.
        Dim Info As New ApplicationServices.AssemblyInfo(GetType(Form1).Assembly)
        MessageBox.Show(Info.Title & vbCrLf & "バージョン " & Info.Version.ToString, "バージョン情報")
    End Sub
#End Region
End Class
