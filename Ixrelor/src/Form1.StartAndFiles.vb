Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's ToolStripPanel keeps a single row and does not grow for ToolStrip1, which the
        ' designer puts on a second row: it goes beside ToolStrip2 so that it is seen.
        ToolStrip1.Location = New Point(ToolStrip2.Left + ToolStrip2.PreferredSize.Width, 0)

        Tbl1A = DataSet1A.住所録
        Idrow1 = Tbl1A.Rows.Count

        '差出人1～差出人20　PrintPageとHyouji2は「差出人N」をN行目として読む
        Dim i As Integer
        For i = 1 To 20
            Dim row As DataSet1.差出人Row = DataSet1B.差出人.New差出人Row
            row.差出人登録名 = "差出人" & i
            DataSet1B.差出人.Add差出人Row(row)
        Next i

        SettingsStart()

        '印刷タブ　用紙とグループ（PCheckとPrintPageは先頭の1文字をｸﾞﾙｰﾌﾟ列と比べる）
        ComboBox11.SelectedIndex = 1
        ComboBox7.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        PrintDocument1.PrintController = New BitmapPrintController
        '印刷ﾚｲｱｳﾄ　フォント設定（PrintPageとHyouji2はTextでFontを作る）
        For Each Family As FontFamily In FontFamily.Families
            ' Mono lists a family once for each of its files.
            If Not ComboBox9.Items.Contains(Family.Name) Then
                ComboBox9.Items.Add(Family.Name)
                ComboBox10.Items.Add(Family.Name)
            End If
        Next Family

        '宛名ウィンドウ　Hyouji2はVisibleを読む
        KP2Prv = New Form2
        AddHandler KP2Prv.PictureBox1.Paint, AddressOf PictureBox1_Paint
        ' Nothing fills TextBox16 and TextBox18, which lie over PictureBox1 where Hyouji2 draws.
        TextBox16.Visible = False
        TextBox18.Visible = False
    End Sub

    ' Another card, layout (用紙の向き), paper or font: both pictures are painted again.
    Private Sub Card_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles 住所録BindingSource1.CurrentChanged,
            RadioButton10.CheckedChanged, RadioButton11.CheckedChanged, RadioButton12.CheckedChanged, ComboBox11.SelectedIndexChanged, ComboBox9.SelectedIndexChanged, ComboBox10.SelectedIndexChanged
        ' TextBox26 takes the new card's ID only after CurrentChanged: the card is drawn when the
        ' pictures are painted again.
        If Idrow1 > 0 Then
            PictureBox1.Invalidate()
            ' The 宛名 window holds the largest sheet (about 390 by 740 pixels), on its side in 横置き.
            KP2Prv.PictureBox1.Size = If(RadioButton11.Checked, New Size(740, 390), New Size(390, 740))
            KP2Prv.ClientSize = KP2Prv.PictureBox1.Size
            KP2Prv.PictureBox1.Invalidate()
        End If
    End Sub

    ' Hyouji2 draws through CreateGraphics, which keeps nothing: the card is drawn again each time
    ' its picture is painted, on the form or in the 宛名 window, once the painted picture is on
    ' the screen.
    ' A group view with no card shows none (Hyouji2 would take the empty ID for a bad file).
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        If 住所録BindingSource1.Count > 0 Then BeginInvoke(New MethodInvoker(AddressOf Hyouji2))
    End Sub

    ' ComboBox9 and ComboBox10 are drawn by the owner.
    Private Sub FontBox_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox9.DrawItem, ComboBox10.DrawItem
        e.DrawBackground()
        If e.Index >= 0 Then
            Using Brush As New SolidBrush(e.ForeColor)
                e.Graphics.DrawString(CType(sender, ComboBox).Items(e.Index), e.Font, Brush, e.Bounds.X, e.Bounds.Y)
            End Using
        End If
        e.DrawFocusRectangle()
    End Sub

    Private Sub ToolStripButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton30.Click
        KP2Prv.Show()
    End Sub

#Region "ファイル　新規・開く・保存・連結・変換"
    Private Sub 新規ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新規ToolStripMenuItem1.Click
        JyuushoClear()
        TextBox20.Text = "新規住所録.XML"
    End Sub

    Private Sub 開くToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くToolStripMenuItem1.Click
        If OpenFileDialog1.ShowDialog <> DialogResult.OK Then Exit Sub
        FileOpen(OpenFileDialog1.FileName)
    End Sub

    Private Sub 上書き保存ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書き保存ToolStripMenuItem1.Click
        ' A new book has no file yet.
        If TextBox20.Text = "新規住所録.XML" Then
            名前を付けて保存ToolStripMenuItem1_Click(sender, e)
        Else
            Tbl1A.WriteXml(TextBox20.Text)
        End If
    End Sub

    Private Sub 名前を付けて保存ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名前を付けて保存ToolStripMenuItem1.Click
        If SaveFileDialog1.ShowDialog <> DialogResult.OK Then Exit Sub
        Tbl1A.WriteXml(SaveFileDialog1.FileName)
        TextBox20.Text = SaveFileDialog1.FileName
    End Sub

    Private Sub 連結ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 連結ToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog <> DialogResult.OK Then Exit Sub
        Dim ds As DataSet1 = FileRead(OpenFileDialog1.FileName)
        If ds Is Nothing Then Exit Sub

        ' Hyouji2 takes the card at ID - 1, so the appended cards are numbered on from the last.
        Dim row As DataRow
        For Each row In ds.住所録.Rows
            Dim newrow As DataRow = Tbl1A.NewRow
            newrow.ItemArray = row.ItemArray
            newrow("ID") = Tbl1A.Rows.Count + 1
            Tbl1A.Rows.Add(newrow)
        Next row
        Idrow1 = Tbl1A.Rows.Count
        Hyouji2()
    End Sub

    Private Sub 変換ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 変換ToolStripMenuItem.Click
        ' QuaroLia writes the path of the file it saved to DataConv.log in its working directory,
        ' the same as this one. A log from an earlier conversion must not be taken for this one.
        If File.Exists("DataConv.log") Then File.Delete("DataConv.log")
        Process1.StartInfo.FileName = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "QuaroLia.exe")
        Process1.StartInfo.UseShellExecute = False
        Process1.EnableRaisingEvents = True
        Process1.Start()
    End Sub

    Private Sub Process1_Exited(ByVal sender As Object, ByVal e As System.EventArgs) Handles Process1.Exited
        ' Closed without saving: nothing changes.
        If Not File.Exists("DataConv.log") Then Exit Sub
        FileOpen(File.ReadAllText("DataConv.log", System.Text.Encoding.Default))
    End Sub

    Private Sub Ixrelorの終了ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ixrelorの終了ToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Replaces the address book with the cards of the file, IDs kept. A file that is not an
    ''' address book leaves the open book as it was.
    ''' </summary>
    Private Sub FileOpen(ByVal FilePath As String)
        Dim ds As DataSet1 = FileRead(FilePath)
        If ds Is Nothing Then Exit Sub

        JyuushoClear()
        Dim row As DataRow
        For Each row In ds.住所録.Rows
            Tbl1A.ImportRow(row)
        Next row
        Idrow1 = Tbl1A.Rows.Count
        TextBox20.Text = FilePath
        Hyouji2()
    End Sub

    ''' <summary>
    ''' Reads an address book file (住所録 as QuaroLia and Ixrelor write it). Returns Nothing, after a
    ''' message, when the file holds no cards or cannot be read.
    ''' </summary>
    Private Function FileRead(ByVal FilePath As String) As DataSet1
        Dim ds As New DataSet1
        Try
            ds.ReadXml(FilePath)
        Catch ex As Exception
            ds.住所録.Clear()
        End Try
        If ds.住所録.Rows.Count = 0 Then
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
            MessageBox.Show("無効なファイルです")
            Return Nothing
        End If
        Return ds
    End Function

    ''' <summary>
    ''' Empties the address book; the next new card gets ID 1 again.
    ''' </summary>
    Private Sub JyuushoClear()
        Tbl1A.Clear()
        ' Setting the seed alone does not bring the counter back; turning the step round does.
        With DataSet1A.住所録.IDColumn
            .AutoIncrementStep = -1
            .AutoIncrementSeed = -1
            .AutoIncrementStep = 1
            .AutoIncrementSeed = 1
        End With
        Idrow1 = Tbl1A.Rows.Count
    End Sub
#End Region
End Class
