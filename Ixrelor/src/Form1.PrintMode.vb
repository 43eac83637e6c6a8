' Prepares PrintDocument1 from the form's controls, then previews it, opens the printer dialog for
' it, or prints it, depending on which of three buttons was pressed. Each button handler stores a
' mode string in PrintMode and calls CartPrintMode. CartPrintMode sets orientation, then paper
' size, then runs PCheck. Only if PCheck leaves its result at 0 does it go on to set duplex and
' margins and act on the mode. PCheck compares the selection radio buttons with the rows of Tbl1A
' and Idrow1, and beeps and shows a message when the selection is invalid or nothing would print.
' Settings written to PrintDocument1 persist between calls, so anything a call does not overwrite
' carries over from the previous one.
Option Strict Off
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "CartPrintModeカートリッジ印刷モードプレビュー印刷設定を区別する"
    ''' <summary>
    ''' PrintMode must be set before CartPrintMode runs, because that method reads it only at its
    ''' very end to choose preview.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        PrintMode = "プレビュー"
        CartPrintMode()
    End Sub

    ''' <summary>
    ''' The mode string "設定" selects the printer dialog branch in CartPrintMode.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PrintMode = "設定"
        CartPrintMode()
    End Sub

    ''' <summary>
    ''' The mode string "印刷" sends the document straight to the printer once the checks pass.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        PrintMode = "印刷"
        CartPrintMode()
    End Sub

    ''' <summary>
    ''' Orientation and paper are written before PCheck runs, so they stay on PrintDocument1 even
    ''' when the check cancels the job.
    ''' </summary>
    Public Sub CartPrintMode()
        Dim p As Integer  'PCheckの結果　1ならプリント中止

        'For Printing
        ' PrintDocument1へ横かどうかの設定
        If RadioButton10.Checked = True OrElse _
            RadioButton12.Checked = True Then
            ' Radio buttons 10 and 12 both mean portrait and 11 means landscape; if none is
            ' checked, the previous Landscape value is kept.
            PrintDocument1.DefaultPageSettings.Landscape = False
        ElseIf RadioButton11.Checked = True Then
            PrintDocument1.DefaultPageSettings.Landscape = True
        End If

        'PrintDocumentに用紙の設定をする　最優先で行う。
        Select Case ComboBox11.Text
            Case "年賀はがき"
                Dim ps As PaperSize
                ' Takes the first size the printer reports with the matching Kind; if the driver
                ' lists none, PaperSize is left as it was, from an earlier call or the printer
                ' default.
                For Each ps In PrintDocument1.PrinterSettings.PaperSizes
                    If ps.Kind = PaperKind.JapanesePostcard Then
                        PrintDocument1.DefaultPageSettings.PaperSize = ps
                        Exit For
                    End If
                Next ps
            ' Both postcard choices resolve to the same JapanesePostcard size; they are also both
            ' excluded from duplex later.
            Case "官製はがき"
                Dim ps As PaperSize
                For Each ps In PrintDocument1.PrinterSettings.PaperSizes
                    If ps.Kind = PaperKind.JapanesePostcard Then
                        PrintDocument1.DefaultPageSettings.PaperSize = ps
                        Exit For
                    End If

                Next ps

            Case "長形3号"
                Dim ps As PaperSize
                For Each ps In PrintDocument1.PrinterSettings.PaperSizes
                    If ps.Kind = PaperKind.JapaneseEnvelopeChouNumber3 Then
                        PrintDocument1.DefaultPageSettings.PaperSize = ps
                        Exit For
                    End If
                Next ps
            Case "長形4号"
                Dim ps As PaperSize
                For Each ps In PrintDocument1.PrinterSettings.PaperSizes
                    If ps.Kind = PaperKind.JapaneseEnvelopeChouNumber4 Then
                        PrintDocument1.DefaultPageSettings.PaperSize = ps
                        Exit For
                    End If
                Next ps
            Case "洋形4号"
                Dim ps As PaperSize
                For Each ps In PrintDocument1.PrinterSettings.PaperSizes
                    If ps.Kind = PaperKind.JapaneseEnvelopeYouNumber4 Then
                        PrintDocument1.DefaultPageSettings.PaperSize = ps
                        Exit For
                    End If
                Next ps

            Case "洋形6号"
                Dim ps As PaperSize
                ' PaperSize widths and heights are in hundredths of an inch, so this fallback is
                ' 3.86 by 7.48 inches; it is assigned first so that a size is in place even if the
                ' printer lists no paper of this name.
                ps = New PaperSize("洋形6号", 386, 748)
                PrintDocument1.DefaultPageSettings.PaperSize = ps

                ' The loop reuses ps; a printer paper whose PaperName matches exactly replaces the
                ' fallback, otherwise the custom size stays.
                For Each ps In PrintDocument1.PrinterSettings.PaperSizes
                    If ps.PaperName = "洋形6号" Then
                        PrintDocument1.DefaultPageSettings.PaperSize = ps
                        Exit For
                    End If
                Next ps

            Case "長形5号"
                ' From here on, a case with no loop always uses its custom PaperSize and never
                ' looks in the printer's list.
                PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("長形5号", 354, 728)

            Case "長形8号"
                PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("長形8号", 468, 775)

            Case "角形8号"
                PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("角形8号", 468, 775)

            Case "長形13号"
                PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("長形13号", 413, 925)

            Case "長形14号"
                PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("長形14号", 374, 854)

            Case "長形30号"
                PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("長形30号", 362, 925)

            Case "長形40号"
                PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("長形40号", 354, 885)

            ' Same fallback-then-lookup pattern as the 洋形6号 case: 472 by 692 hundredths, that is
            ' 4.72 by 6.92 inches, unless the printer names its own 洋形1号.
            Case "洋形1号"
                Dim ps As PaperSize
                ps = New PaperSize("洋形1号", 472, 692)
                PrintDocument1.DefaultPageSettings.PaperSize = ps

                For Each ps In PrintDocument1.PrinterSettings.PaperSizes
                    If ps.PaperName = "洋形1号" Then
                        PrintDocument1.DefaultPageSettings.PaperSize = ps
                        Exit For
                    End If
                Next ps
            Case "洋形2号"
                Dim ps As PaperSize
                ps = New PaperSize("洋形2号", 448, 637)
                PrintDocument1.DefaultPageSettings.PaperSize = ps

                For Each ps In PrintDocument1.PrinterSettings.PaperSizes
                    If ps.PaperName = "洋形2号" Then
                        PrintDocument1.DefaultPageSettings.PaperSize = ps
                        Exit For
                    End If

                Next ps
            Case "洋形3号"
                Dim ps As PaperSize
                ps = New PaperSize("洋形3号", 386, 582)
                PrintDocument1.DefaultPageSettings.PaperSize = ps

                For Each ps In PrintDocument1.PrinterSettings.PaperSizes
                    If ps.PaperName = "洋形3号" Then
                        PrintDocument1.DefaultPageSettings.PaperSize = ps
                        Exit For
                    End If

                Next ps

            Case "洋形5号"
                PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("洋形5号", 374, 854)

            Case "洋形7号"
                PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("洋形7号", 362, 649)

            Case "洋形8号"
                ' Unlike the other custom sizes, this paper is named ユーザー定義用紙 rather than after
                ' the selection.
                PrintDocument1.DefaultPageSettings.PaperSize = New PaperSize("ユーザー定義用紙", 472, 925)

        End Select

        ' ComboBox11 text matching no Case leaves the paper size untouched. PCheck reports 1 when
        ' the selection is invalid or would print nothing, and it has already shown its message,
        ' so this method just returns.
        PCheck(p)
        If p = 1 Then  '1ならプリント中止
            Exit Sub
        End If

        ' Each job starts from the printer's own duplex setting, so a cleared box or a postcard
        ' prints as the first job did. Only a checked box on an envelope asks for two sides.
        PrintDocument1.DefaultPageSettings.PrinterSettings.Duplex = Printing.Duplex.Default
        ' Duplex needs both the checkbox and a non-postcard paper; the empty Then branch is what
        ' skips the two postcard choices.
        If CheckBox9.Checked = True Then
            If ComboBox11.Text = "年賀はがき" OrElse _
                ComboBox11.Text = "官製はがき" Then
            Else
                'PrintDocument1に両面の設定をする
                If RadioButton10.Checked = True OrElse _
                    RadioButton12.Checked = True Then
                    ' Portrait uses Duplex.Vertical and landscape uses Duplex.Horizontal; with no
                    ' orientation button checked, duplex stays at Default.
                    PrintDocument1.DefaultPageSettings.PrinterSettings.Duplex = Printing.Duplex.Vertical
                ElseIf RadioButton11.Checked = True Then
                    PrintDocument1.DefaultPageSettings.PrinterSettings.Duplex = Printing.Duplex.Horizontal
                End If
            End If
        End If

        '余白を設定する
        PrintDocument1.DefaultPageSettings.Margins = New Printing.Margins(5, 5, 5, 5)

        ' PrintMode must hold exactly one of the three strings set by the button handlers. Any other
        ' value does nothing after the checks.
        If PrintMode = "プレビュー" Then
            ' Mono's preview leaves its own controller on the document: the printer's is put back.
            Dim Controller As PrintController = PrintDocument1.PrintController
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.Height = 600
            PrintPreviewDialog1.ShowDialog()
            PrintDocument1.PrintController = Controller
        ElseIf PrintMode = "設定" Then
            ' The dialog's return value is not read; whatever it leaves on PrintDocument1 is what
            ' later preview and print calls use.
            PrintDialog1.Document = PrintDocument1
            PrintDialog1.ShowDialog()
        ElseIf PrintMode = "印刷" Then
            ' Prints at once, without a dialog, using the orientation, paper, duplex and 0.05-inch
            ' margins set above.
            PrintDocument1.Print()
        End If
    End Sub
#End Region

#Region "複数のプリント指示が入った時それを排除する" '更新日2011.4.19
    ''' <summary>
    ''' PChecked is set to 1 at the first failing check, which returns; otherwise it stays 0. Each
    ''' block runs only when its own radio button is checked, and only rows whose column 1 of Tbl1A
    ''' is True are counted.
    ''' </summary>
    Private Sub PCheck(ByRef PChecked As Integer)
        PChecked = 0
        Dim i3 As Integer
        Dim row As DataRow
        If RadioButton3.Checked Then
            ' Range mode takes 1-based row numbers from NumericUpDown10 to NumericUpDown11; a
            ' start after the end, or an end beyond Idrow1, is refused before any row is read.
            If NumericUpDown10.Value > NumericUpDown11.Value Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
                MessageBox.Show("行の指定が無効です")
                PChecked = 1
                Exit Sub
            ElseIf NumericUpDown11.Value > Idrow1 Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
                MessageBox.Show("行の指定が無効です" + vbCrLf + "データの数より大きい数字は指定できません")
                PChecked = 1
                Exit Sub
            End If
        End If

        Dim RangeCount As Integer = 0
        If RadioButton3.Checked Then
            ' Example: a range from 3 to 5 reads Tbl1A rows 2, 3 and 4, and RangeCount counts
            ' those whose column 1 is True.
            Dim i1 As Integer = Convert.ToInt32(NumericUpDown10.Value)
            Dim i2 As Integer = Convert.ToInt32(NumericUpDown11.Value)
            For i3 = i1 To i2
                row = Tbl1A.Rows(i3 - 1)
                If CBool(row.Item(1)) = True Then
                    RangeCount = RangeCount + 1
                End If
            Next i3
            If RangeCount = 0 Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
                MessageBox.Show("該当するデータがありません")
                PChecked = 1
                Exit Sub
            End If
        End If

        Dim SenderCount As Integer = 0
        If RadioButton9.Checked Then  '個人別チェックOnなら
            ' Empty sender text is refused first; otherwise column 17 of each of the first Idrow1
            ' rows is compared with it as a string.
            If ComboBox12.Text = "" Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
                MessageBox.Show("差出人を選択して下さい")
                PChecked = 1
                Exit Sub
            End If
            Dim row1 As DataRow
            Dim i5 As Integer
            For i5 = 1 To Idrow1
                row1 = Tbl1A.Rows(i5 - 1)
                If ComboBox12.Text = CStr(row1.Item(17)) AndAlso _
                    CBool(row1.Item(1)) = True Then
                    SenderCount = SenderCount + 1 '該当する個人のデータ件数
                End If
            Next i5

            If SenderCount = 0 Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
                MessageBox.Show("該当するデータがありません")
                PChecked = 1
                Exit Sub
            End If
        End If

        Dim GroupCount As Integer = 0
        If RadioButton4.Checked Then  'ｸﾞﾙｰﾌﾟ印刷チェックOnなら
            If ComboBox7.Text = "" Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
                MessageBox.Show("ｸﾞﾙｰﾌﾟを選択して下さい")
                PChecked = 1
                Exit Sub
            End If
            Dim row1 As DataRow
            Dim i5 As Integer
            For i5 = 1 To Idrow1
                row1 = Tbl1A.Rows(i5 - 1)
                ' The empty check above matters because Substring(0, 1) throws on an empty string;
                ' only the first character of the group text is matched against column 19.
                If ComboBox7.Text.Substring(0, 1) = CStr(row1.Item(19)) AndAlso _
                    CBool(row1.Item(1)) = True Then
                    GroupCount = GroupCount + 1 '該当するｸﾞﾙｰﾌﾟのデータ件数
                End If
            Next i5

            If GroupCount = 0 Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
                MessageBox.Show("該当するデータがありません")
                PChecked = 1
                Exit Sub
            End If
        End If

        Dim AllCount As Integer = 0
        If RadioButton2.Checked Then  '全印刷チェックOnなら
            Dim i5 As Integer
            ' All-rows mode passes when at least one of the first Idrow1 rows has column 1 True.
            For i5 = 1 To Idrow1   '全データ件数
                row = Tbl1A.Rows(i5 - 1)
                If CBool(row.Item(1)) = True Then
                    AllCount = AllCount + 1
                End If
            Next i5
            ' Here PChecked is set before the beep and message, and no Exit Sub is needed because
            ' this is the last check.
            If AllCount = 0 Then
                PChecked = 1
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
                MessageBox.Show("該当するデータがありません")
            End If
        End If
    End Sub
#End Region
End Class
