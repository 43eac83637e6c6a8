' Turns a CSV address list into an address-book XML file, in two steps on one form. The first
' button reads the CSV into the Convert1 table and shows it in the grid. The second button works
' out whether row 0 is a heading row, then maps the user-chosen columns of each Convert1 row into
' a 住所録 row. It writes the rows as XML to a chosen file and records that path in DataConv.log. The
' combo boxes, which hold the column choices, are the only link between the two steps, so the read
' must come first.
Imports System.Text
Imports System.IO

Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Before any file is read, only the status text and the first grid are meant to be seen;
        ' the second grid, its check box and the path box start hidden.
        TextBox1.Text = "変換元ファイルを読み込んでください" & vbCrLf & "(CSV形式)"

        DataGridView2.Visible = False
        CheckBox2.Visible = False

        TextBox2.Visible = False

    End Sub

    ''' <summary>
    ''' Builds one 住所録 row per CSV row from the chosen columns, then saves the table. Each combo box
    ''' either is blank, which means the field is unused, or its text from the eleventh character on
    ''' is a 1-based column number, so the code subtracts 1 before indexing.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim rowNo As Integer'行目カウント用
        Dim cardId As String'住所録のID
        Dim kensu1 As Integer

        '各項目の列番号
        Dim column1 As Integer
        Dim column2 As Integer
        Dim column3 As Integer
        Dim column4 As Integer
        Dim column5 As Integer
        Dim column6 As Integer
        Dim column7 As Integer
        Dim column8 As Integer
        Dim column9 As Integer
        Dim column10 As Integer
        Dim column11 As Integer
        Dim column12 As Integer
        Dim column13 As Integer

        Dim renmei3 As String'連名3

        Dim renmei1keisyou As String
        Dim renmei2keisyou As String

        Dim renmei3keisyou As String

        ' These are set only when their 連名 column is chosen, so they stay False for every row when
        ' it is not.
        Dim renmei1_print As Boolean
        Dim renmei2_print As Boolean
        Dim renmei3_print As Boolean

        Dim csvRow As DataRow
        Dim bookRow As DataRow
        Dim headerrow As DataRow

        ' Row count of the loaded CSV; it also sets the loop's upper bound below.
        kensu1 = DataSet1.Convert1.Rows.Count

        ' Nothing loaded yet: there is no row 0 to read.
        If kensu1 = 0 Then
            MessageBox.Show("変換元ファイルを読み込んでください")
            Exit Sub
        End If
        headerrow = DataSet1.Convert1.Rows(0)'見出し行を調べるため。
        Dim header As Integer'見出し行が無い場合0、ある場合1になる。

        'カウント始まりの数字を決めるための部分
        If ComboBox1.Text = "" Then
            If ComboBox2.Text = "" Then
                Select Case MessageBox.Show("1行目はデータですか？" & vbCrLf & "データの場合「はい」" & vbCrLf & "列タイトル等の場合「いいえ」", "通知", MessageBoxButtons.YesNo)
                    Case DialogResult.Yes
                        header = 0
                    Case DialogResult.No
                        header = 1
                End Select
            Else 'データ数選択項目になんらかの記入がある時。

                ' For example, text whose part after its first ten characters is "3" gives column2
                ' = 3, and the check reads headerrow(2).
                column2 = (ComboBox2.Text.Remove(0, 10))
                If headerrow(column2 - 1).ToString.Contains("名前") Then
                    header = 1
                ElseIf headerrow(column2 - 1).ToString.Contains("氏名") Then
                    header = 1
                ElseIf headerrow(column2 - 1).ToString.Contains("姓名") Then
                    header = 1
                Else
                    Select Case MessageBox.Show("1行目はデータですか？" & vbCrLf & "データの場合「はい」" & vbCrLf & "列タイトル等の場合「いいえ」", "通知", MessageBoxButtons.YesNo)
                        Case DialogResult.Yes
                            header = 0
                        Case DialogResult.No
                            header = 1
                    End Select
                End If
            End If
        Else'No.の項目が空白ではない時

            '数字項目になんらかの記入がある場合
            column1 = (ComboBox1.Text.Remove(0, 10))
            ' CChar takes only the first character of the cell, so "1" or "12" counts as data,
            ' while "No." counts as a heading.
            If Char.IsNumber(CChar(headerrow(column1 - 1).ToString)) Then
                header = 0
            Else
                header = 1
            End If
        End If

        'ここからデータを収集する

        DataSet1.住所録.Clear()

        For rowNo = header To (kensu1 - 1)
            csvRow = DataSet1.Convert1.Rows(rowNo)
            bookRow = DataSet1.住所録.NewRow

            ' IDs start at 1 either way. Without a heading, row 0 gets ID 1; with a heading, the
            ' loop starts at row 1, which also gets ID 1.
            If header = 0 Then
                cardId = rowNo + 1
            Else
                cardId = rowNo
            End If

            Dim Atena As String
            Dim Furigana As String
            Dim keisyou As String
            Dim zip As String
            Dim address1 As String
            Dim address2 As String
            Dim renmei1 As String
            Dim renmei2 As String

            '名前の項目取得
            If ComboBox2.Text = "" Then
                Atena = ""
            Else
                column2 = (ComboBox2.Text.Remove(0, 10))
                Atena = csvRow(column2 - 1).ToString
                ' Double and single half-width spaces both become a full-width space, so a name
                ' like "山田 太郎" is stored with a full-width gap.
                Atena = Atena.Replace("  ", "　")
                Atena = Atena.Replace(" ", "　")
            End If

            'フリガナの項目取得 
            If ComboBox3.Text = "" Then
                Furigana = ""
            Else
                column3 = (ComboBox3.Text.Remove(0, 10))
                Furigana = csvRow(column3 - 1).ToString
            End If

            ' "Atena = "" = False" is read as (Atena = "") = False, so it is true when a name is
            ' present. A named row with no honorific column gets 様; a row with no name gets no
            ' honorific.
            If ComboBox4.Text = "" And Atena = "" = False Then '敬称項目がなく、なおかつ名前欄の記載がある場合
                keisyou = "様"
            ElseIf ComboBox4.Text = "" And Atena = "" = True Then '敬称項目がなく、なおかつ名前欄の記載がない場合
                keisyou = ""
            Else '敬称項目がある場合

                column4 = (ComboBox4.Text.Remove(0, 10))
                keisyou = csvRow(column4 - 1).ToString
                ' An empty honorific cell becomes 様 only when the name itself is present.
                If keisyou = "" And Atena = "" = False Then
                    keisyou = "様"
                End If
            End If

            '郵便番号の項目取得
            If ComboBox5.Text = "" Then
                zip = ""
            Else
                column5 = (ComboBox5.Text.Remove(0, 10))
                zip = csvRow(column5 - 1).ToString
                ' Only the character at index 3 is removed, so "123-4567" becomes "1234567".
                If zip.Contains("-") Then
                    zip = zip.Remove(3, 1)
                End If

                ' Every character must be a digit.
                If zip = "" Then '何もない場合
                ElseIf zip.All(AddressOf Char.IsNumber) Then '数字の場合
                Else
                    MessageBox.Show("郵便番号に対応していない文字が含まれています")
                    Exit Sub
                End If
            End If

            '住所１の項目取得
            If ComboBox6.Text = "" Then
                address1 = ""
            Else
                column6 = (ComboBox6.Text.Remove(0, 10))
                address1 = csvRow(column6 - 1).ToString
            End If

            '住所２の項目取得
            If ComboBox7.Text = "" Then
                address2 = ""
            Else
                column7 = (ComboBox7.Text.Remove(0, 10))
                address2 = csvRow(column7 - 1).ToString
            End If

            '連名１の項目取得
            If ComboBox8.Text = "" Then
                renmei1 = ""
            Else
                column8 = (ComboBox8.Text.Remove(0, 10))
                renmei1 = csvRow(column8 - 1).ToString

                ' Each print flag follows whether this row's joint name cell has text, so an empty
                ' cell is not printed.
                If renmei1 = "" Then
                    renmei1_print = False
                Else
                    renmei1_print = True
                End If
            End If

            '連名２の項目取得
            If ComboBox9.Text = "" Then
                renmei2 = ""
            Else
                column9 = (ComboBox9.Text.Remove(0, 10))
                renmei2 = csvRow(column9 - 1).ToString

                If renmei2 = "" Then
                    renmei2_print = False
                Else
                    renmei2_print = True
                End If
            End If

            '連名３の項目取得
            If ComboBox10.Text = "" Then
                renmei3 = ""
            Else
                column10 = (ComboBox10.Text.Remove(0, 10))
                renmei3 = csvRow(column10 - 1).ToString

                If renmei3 = "" Then
                    renmei3_print = False
                Else
                    renmei3_print = True
                End If
            End If


            '連名１敬称の項目取得
            If ComboBox11.Text = "" And renmei1 = "" = False Then '敬称項目がなく、なおかつ連名欄の記載がある場合
                renmei1keisyou = "様"
            ElseIf ComboBox11.Text = "" And renmei1 = "" = True Then '敬称項目がなく、なおかつ連名欄の記載がない場合
                renmei1keisyou = ""
            Else '敬称項目がある場合
                column11 = (ComboBox11.Text.Remove(0, 10))
                renmei1keisyou = csvRow(column11 - 1).ToString
                If renmei1keisyou = "" And renmei1 = "" = False Then
                    renmei1keisyou = "様"
                End If
            End If

            '連名２敬称の項目取得
            If ComboBox12.Text = "" And renmei2 = "" = False Then '敬称項目がなく、なおかつ連名欄の記載がある場合
                renmei2keisyou = "様"
            ElseIf ComboBox12.Text = "" And renmei2 = "" = True Then '敬称項目がなく、なおかつ連名欄の記載がない場合
                renmei2keisyou = ""
            Else '敬称項目がある場合
                column12 = (ComboBox12.Text.Remove(0, 10))
                renmei2keisyou = csvRow(column12 - 1).ToString
                If renmei2keisyou = "" And renmei2 = "" = False Then
                    renmei2keisyou = "様"
                End If
            End If

            '連名３敬称の項目取得
            If ComboBox13.Text = "" And renmei3 = "" = False Then '敬称項目がなく、なおかつ連名欄の記載がある場合
                renmei3keisyou = "様"
            ElseIf ComboBox13.Text = "" And renmei3 = "" = True Then '敬称項目がなく、なおかつ連名欄の記載がない場合
                renmei3keisyou = ""
            Else '敬称項目がある場合
                column13 = (ComboBox13.Text.Remove(0, 10))
                renmei3keisyou = csvRow(column13 - 1).ToString
                If renmei3keisyou = "" And renmei3 = "" = False Then
                    renmei3keisyou = "様"
                End If
            End If

            '五十音に用いる字の定義
            Dim a As New List(Of String)({"ア", "イ", "ウ", "エ", "オ", "ｱ", "ｲ", "ｳ", "ｴ", "ｵ", "あ", "い", "う", "え", "お"})
            Dim ka As New List(Of String)({"カ", "キ", "ク", "ケ", "コ", "ガ", "ギ", "グ", "ゲ", "ゴ", "ｶ", "ｷ", "ｸ", "ｹ", "ｺ", "か", "き", "く", "け", "こ", "が", "ぎ", "ぐ", "げ", "ご"})
            Dim sa As New List(Of String)({"サ", "シ", "ス", "セ", "ソ", "ザ", "ジ", "ズ", "ゼ", "ゾ", "ｻ", "ｼ", "ｽ", "ｾ", "ｿ", "さ", "し", "す", "せ", "そ", "ざ", "じ", "ず", "ぜ", "ぞ"})
            Dim ta As New List(Of String)({"タ", "チ", "ツ", "テ", "ト", "ダ", "ヂ", "ヅ", "デ", "ド", "ﾀ", "ﾁ", "ﾂ", "ﾃ", "ﾄ", "た", "ち", "つ", "て", "と", "だ", "ぢ", "づ", "で", "ど"})
            Dim na As New List(Of String)({"ナ", "ニ", "ヌ", "ネ", "ノ", "ﾅ", "ﾆ", "ﾇ", "ﾈ", "ﾉ", "な", "に", "ぬ", "ね", "の"})
            Dim ha As New List(Of String)({"ハ", "ヒ", "フ", "ヘ", "ホ", "バ", "ビ", "ブ", "ベ", "ボ", "パ", "ピ", "プ", "ペ", "ポ", "ﾊ", "ﾋ", "ﾌ", "ﾍ", "ﾎ", "は", "ひ", "ふ", "へ", "ほ", "ば", "び", "ぶ", "べ", "ぼ", "ぱ", "ぴ", "ぷ", "ぺ", "ぽ"})
            Dim ma As New List(Of String)({"マ", "ミ", "ム", "メ", "モ", "ﾏ", "ﾐ", "ﾑ", "ﾒ", "ﾓ", "ま", "み", "む", "め", "も"})
            Dim ya As New List(Of String)({"ヤ", "ユ", "ヨ", "ﾔ", "ﾕ", "ﾖ", "や", "ゆ", "よ"})
            Dim ra As New List(Of String)({"ラ", "リ", "ル", "レ", "ロ", "ﾗ", "ﾘ", "ﾙ", "ﾚ", "ﾛ", "ら", "り", "る", "れ", "ろ"})
            Dim wa As New List(Of String)({"ワ", "ヲ", "ン", "ﾜ", "ｦ", "ﾝ", "わ", "を", "ん"})

            Dim gojyuon1 As String
            ' "11" is the fallback group: it covers an empty reading and any first character found
            ' in no table, such as a letter or kanji.
            gojyuon1 = "11"

            '五十音を定義、未定義の場合11にする
            If Furigana = "" = True Then
            Else

                Dim firstKana As String
                ' Furigana is known to be non-empty here, so Substring(0, 1) has a character to take.
                firstKana = Furigana.Substring(0, 1)

                ' The groups are tested in order, and the first match gives the group number "1"
                ' to "10". For example, a reading "やまだ" starts with や, which is found in ya, so
                ' the row gets "8".
                If a.IndexOf(firstKana) <> -1 Then
                    gojyuon1 = "1"
                ElseIf ka.IndexOf(firstKana) <> -1 Then
                    gojyuon1 = "2"
                ElseIf sa.IndexOf(firstKana) <> -1 Then
                    gojyuon1 = "3"
                ElseIf ta.IndexOf(firstKana) <> -1 Then
                    gojyuon1 = "4"
                ElseIf na.IndexOf(firstKana) <> -1 Then
                    gojyuon1 = "5"
                ElseIf ha.IndexOf(firstKana) <> -1 Then
                    gojyuon1 = "6"
                ElseIf ma.IndexOf(firstKana) <> -1 Then
                    gojyuon1 = "7"
                ElseIf ya.IndexOf(firstKana) <> -1 Then
                    gojyuon1 = "8"
                ElseIf ra.IndexOf(firstKana) <> -1 Then
                    gojyuon1 = "9"
                ElseIf wa.IndexOf(firstKana) <> -1 Then
                    gojyuon1 = "10"
                End If
            End If

            ' These column names must match the 住所録 table's columns, because each assignment looks
            ' the column up by name.
            bookRow("ID") = cardId
            bookRow("名前") = Atena
            bookRow("ﾌﾘｶﾞﾅ") = Furigana
            bookRow("敬称") = keisyou
            bookRow("郵便番号") = zip
            bookRow("住所1") = address1
            bookRow("住所2") = address2
            bookRow("連名1") = renmei1
            bookRow("連名2") = renmei2
            bookRow("連名3") = renmei3
            bookRow("敬称1") = renmei1keisyou
            bookRow("敬称2") = renmei2keisyou
            bookRow("敬称3") = renmei3keisyou
            bookRow("連1印刷") = renmei1_print
            bookRow("連2印刷") = renmei2_print
            bookRow("連3印刷") = renmei3_print
            bookRow("五十音") = gojyuon1

            DataSet1.住所録.Rows.Add(bookRow)
        Next


        ' The rows built above stay in 住所録 even when the user cancels here; only the file writing
        ' is skipped.
        If SaveFileDialog1.ShowDialog = DialogResult.Cancel Then Exit Sub
        Dim filePath As String = SaveFileDialog1.FileName

        '出力するデータテーブル
        Dim data As DataTable = DataSet1.住所録

        '保存処理
        Dim sw As New StreamWriter(filePath, False, Encoding.Default)

        ' WriteXml writes the table's rows as XML through the writer, in the system's default
        ' encoding.
        data.WriteXml(sw)
        sw.Dispose()
        TextBox2.Text = filePath

        ' The saved path is written to DataConv.log as a relative path, so it lands in the
        ' process's current directory and replaces any earlier contents.
        Dim dbsw As New StreamWriter("DataConv.log", False, Encoding.Default)
        dbsw.Write(TextBox2.Text)
        dbsw.Close()

        MessageBox.Show("保存しました。")

        TextBox1.Text = "Ixrelor用のデータを作成し" & vbCrLf & "保存が完了しました"

    End Sub

    ''' <summary>
    ''' Shows the second grid only while the check box is ticked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged

        If CheckBox2.Checked = True Then
            DataGridView2.Visible = True
        Else
            DataGridView2.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Reads the chosen CSV into Convert1 and shows it in the first grid. This must run before the
    ''' conversion button, which reports an empty Convert1.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox1.Text = "データの読み込みには" & vbCrLf & "少し時間がかかります"

        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then Exit Sub
        Dim filePath As String = OpenFileDialog1.FileName

        '読み込み先のデータテーブル
        Dim data As DataTable = DataSet1.Convert1

        'CSVファイルを読み込む
        Dim list As New ArrayList
        ' Code page 932 is the Japanese Shift_JIS encoding. Each line is split on commas, and
        ' quoted fields are handled by the parser.
        Dim parser As New FileIO.TextFieldParser(filePath, Encoding.GetEncoding(932))
        parser.Delimiters = {","}
        ' A line that cannot be read closes the file and is named (Yomikomi below).
        On Error GoTo Yomikomi
        While Not parser.EndOfData
            Dim fields() As String = parser.ReadFields
            list.Add(fields)
        End While
        parser.Close()

        'データテーブルに設定
        While Not String.IsNullOrEmpty(filePath)
            ' From here on, errors are skipped and the next statement runs. For example, a line
            ' with more fields than Convert1 has columns keeps its first fields and loses the
            ' rest, instead of stopping the load.
            On Error Resume Next

            ' Clearing first means loading a second file replaces the first file's rows.
            data.Rows.Clear()

            'リストから行を取得 
            For Each arrString As String() In list

                Dim rowIdx As Integer
                Dim colIdx As Integer
                ' An empty row is added first, then its index is taken as the last row so each
                ' field can be set by position.
                data.Rows.Add()
                rowIdx = data.Rows.Count - 1

                'データテーブルに設定
                For colIdx = 0 To arrString.Length - 1
                    data.Rows(rowIdx).Item(colIdx) = arrString(colIdx)
                Next

            Next
            ' The While loop only gives the block a place for its error handling; it always ends
            ' after one pass.
            Exit While

        End While
        DataGridView1.DataSource = data

        TextBox1.Text = "各項目に対応する列名を選択して" & vbCrLf & "ファイルを保存してください"
        ' Exit Sub here keeps a normal load from falling through into the error label.
        Exit Sub

Yomikomi:
        parser.Close()
        ' ErrorLineNumber is the parser's number for the line that failed to parse.
        MessageBox.Show(parser.ErrorLineNumber & "行目を読み込めませんでした")
    End Sub


End Class
