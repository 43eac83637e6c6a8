Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Security
Imports System.Xml.XPath

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws one page per call: the recipient side of the current Tbl1A row and then the sender
    ''' block, whose row comes from the 差出人 table of DataSet1B. PrintCountUp and a look-ahead
    ''' over the rows decide whether another page follows. Every position is in page units,
    ''' corrected by the printer's hard margins and shifted by the user's up-down settings.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' Upper bound for CardNo and for the look-ahead at PageKakunin. It starts as Idrow1 and is
        ' replaced by 1 for the single card, or by the range size in range mode.
        Dim CardCount As Integer
        ' 1-based position of the current row within the set the mode covers. Each pass of the
        ' selection loop derives it again from PrintCountUp.
        Dim CardNo As Integer
        ' Stays 0 unless the look-ahead or the two-sided rule sets it to 1. PageEnd reads it, so a
        ' GoTo PageEnd that skips both ends the job.
        Dim NextPage As Integer
        ' Look-ahead index. It starts equal to CardNo, and because Rows() is 0-based,
        ' Rows(NextRow) is the row after the current one.
        Dim NextRow As Integer

        ' The recipient row for this page. Every drawing step below reads its columns by number.
        Dim CardRow As DataRow
        Dim NextCardRow As DataRow
        ' Row of the 差出人 table chosen by the tail of column 17. It is looked up only once the
        ' sender block is reached.
        Dim SenderRow As DataRow

        ' Page coordinates start at the printable corner, not at the paper edge. Every
        ' position below subtracts these hard margins so the layout numbers refer to the sheet
        ' itself.
        Dim HardMarginX As Integer = PrintDocument1.DefaultPageSettings.HardMarginX
        Dim HardMarginY As Integer = PrintDocument1.DefaultPageSettings.HardMarginY

        ' Sheet dimensions from DATA(0) and DATA(1). Multiplied by 4 they place the note, and
        ' ShortSide / 100 scales the recipient name sizes and Bairitu.
        Dim ShortSide As Integer
        Dim LongSide As Integer
        ' Top-left corner of the first recipient postal box, before the hard-margin correction and
        ' the NumericUpDown1/2 offsets.
        Dim ZipX As Integer
        Dim ZipY As Integer
        ' Origin of the recipient address rectangles. DaiBaiai and DaiZen move it by 4 units per
        ' step.
        Dim JuushoX As Integer
        Dim JuushoY As Integer
        ' Corners of the recipient name area. Layout 1 uses the Y difference as the length of each
        ' name column, and layouts 2 and 3 use the X difference. NameEndX and NameEndY also anchor
        ' the honorific strips.
        Dim NameStartX As Integer
        Dim NameStartY As Integer
        Dim NameEndX As Integer
        Dim NameEndY As Integer
        ' Origin of the sender postal boxes. The sender's boxes are smaller (14 by 25) than the
        ' recipient's.
        Dim SashiZipX As Integer
        Dim SashiZipY As Integer
        ' Origin of the sender address rectangles. NumericUpDown7 and NumericUpDown8 also move the
        ' sender name from here.
        Dim SashiJuushoX As Integer
        Dim SashiJuushoY As Integer
        ' Start of the sender name cells. Each line steps from it by multiples of SNameHaba.
        Dim SashiNameX As Integer
        Dim SashiNameY As Integer
        ' Length of each address rectangle along the text: the height in layout 1 and the width in
        ' layouts 2 and 3.
        Dim JuushoNagasa As Integer
        ' Target characters per recipient address line. It sets where the address splits, how far
        ' the second line is padded and whether the font grows or shrinks.
        Dim JuushoMozi As Integer
        ' Position of the 速達 mark. Unlike most positions, it gets no hard-margin correction.
        Dim SokudatuX As Integer
        Dim SokudatuY As Integer
        Dim SOKU As System.Drawing.Image

        ' Record number typed in TextBox26, 1-based. The text is converted implicitly on
        ' assignment, so non-numeric text throws here.
        Dim Reco As Integer
        ' Bounds of range mode, read from the spin boxes on every pass. The look-ahead uses
        ' SSeitoStart as well, so it must be set in this same call.
        Dim SSeitoStart As Integer
        Dim SSeitoEnd As Integer

        ' One honorific strip per name line. Each sits at the far end of its line and is
        ' MaxKeishou characters long.
        Dim KeishouRect1 As System.Drawing.Rectangle
        Dim KeishouRect2 As System.Drawing.Rectangle
        Dim KeishouRect3 As System.Drawing.Rectangle
        Dim KeishouRect4 As System.Drawing.Rectangle
        Dim NameRectL1 As System.Drawing.Rectangle
        Dim NameRectL2 As System.Drawing.Rectangle
        Dim NameRectL3 As System.Drawing.Rectangle
        Dim NameRectL4 As System.Drawing.Rectangle
        ' Position of the full-width space in persons 2 to 4, or -1 when there is none. They are
        ' set only when that person is switched on.
        Dim Name2Kuuhaku As Integer
        Dim Name3Kuuhaku As Integer
        Dim Name4Kuuhaku As Integer
        ' ZureT pulls a given-name cell back by one spacing unit. ZureU shortens the span that
        ' start positions are spread over, while cell heights stay full.
        Dim ZureT As Integer
        Dim ZureU As Integer

        '諸設定
        Dim DATA() As Integer = {0, 0}
        ' DATA must hold at least 20 entries after Hairetu returns. Indexes 0 to 19 are read
        ' below, and anything shorter throws IndexOutOfRangeException.
        Call Hairetu(DATA)

        ' Each index of DATA has one fixed meaning, bound by the assignments below. Changing the
        ' order in Hairetu would move every layout element.
        ShortSide = DATA(0)
        LongSide = DATA(1)
        ZipX = DATA(2)
        ZipY = DATA(3)
        JuushoX = DATA(4)
        JuushoY = DATA(5)
        NameStartX = DATA(6)
        NameStartY = DATA(7)
        NameEndX = DATA(8)
        NameEndY = DATA(9)
        SashiZipX = DATA(10)
        SashiZipY = DATA(11)
        SashiJuushoX = DATA(12)
        SashiJuushoY = DATA(13)
        SashiNameX = DATA(14)
        SashiNameY = DATA(15)
        JuushoNagasa = DATA(16)
        JuushoMozi = DATA(17)
        SokudatuX = DATA(18)
        SokudatuY = DATA(19)

        ' Default for the all-rows and filter modes. Idrow1 is the row count PCheck also loops
        ' over.
        CardCount = Idrow1

        ' Static, so the count survives between PrintPage calls of one print job. It is
        ' 1-based and counts pages, not rows. Only the PageEnd block sets it back to 1, which
        ' lets the next job start again at the first row.
        Static PrintCountUp As Integer = 1

        ' Each pass maps PrintCountUp to a row and then accepts it (Exit Do), jumps away, or moves
        ' the counter on and tries again. It ends only through Exit Do or a GoTo.
        Do

            ' A postcard takes one page per row, so the counter is the row number.
            If Yousi = "Hagaki" Then
                CardNo = PrintCountUp
            End If

            If Yousi = "Fuutou" Then
                If CheckBox9.Checked = True Then
                    ' Two pages per row when CheckBox9 is on. Counts 1 and 2 give row 1,
                    ' counts 3 and 4 give row 2. Odd counts are the recipient side and even
                    ' counts are the sender side of the same row. Each rejected row below adds
                    ' only one to the count, so in this mode a skipped row takes two passes.
                    CardNo = Math.Ceiling(PrintCountUp / 2)
                Else
                    ' A single-sided envelope also takes one page per row.
                    CardNo = PrintCountUp
                End If
            End If

            ' RadioButton1 prints only the card shown: the row of Tbl1A at its ID (TextBox26),
            ' as Hyouji2 finds it. Filters and the column 1 check are bypassed, and CardCount = 1
            ' makes the look-ahead stop after this row.
            If RadioButton1.Checked = True Then
                ' Single-card mode ignores the counter and CardNo. The page content comes only
                ' from the record typed in TextBox26.
                Reco = TextBox26.Text

                ' Converts the 1-based record number to the 0-based row index: record 12 reads
                ' Rows(11).
                CardRow = Tbl1A.Rows(Reco - 1) '20130428

                ' With CardCount 1, the look-ahead starts at NextRow = CardNo = 1 and stops at
                ' once, so single-sided jobs end after one page.
                CardCount = 1

                ' With CheckBox10 on and CheckBox9 off, this mode jumps straight to the sender
                ' block. The page then carries the sender only: no background, mark, note,
                ' postal code or recipient.
                If CheckBox10.Checked = True AndAlso CheckBox9.Checked = False Then
                    GoTo SashidashiStart
                End If
                ' Leaving the loop here also skips the range block below, so RadioButton3 cannot
                ' replace this row.
                Exit Do
            ElseIf CardNo <= CardCount Then
                ' A row is read only inside the bounds checked below.
                CardRow = Tbl1A.Rows(CardNo - 1)
            End If

            ' Range mode covers rows NumericUpDown10 to NumericUpDown11, 1-based and
            ' inclusive. CardNo counts from 1 inside the range. For example, with a range of 5
            ' to 8, CardCount is 4 and CardNo 1 to 4 reads Rows(4) to Rows(7).
            If RadioButton3.Checked = True Then
                'UpDown
                SSeitoStart = NumericUpDown10.Value

                ' In range mode, the row read above by CardNo - 1 is only provisional. The next
                ' line replaces it.
                SSeitoEnd = NumericUpDown11.Value
                CardCount = SSeitoEnd - SSeitoStart + 1
                ' The first -1 turns CardNo into an offset inside the range, and the second
                ' converts the 1-based row number to a 0-based index. With start 5, CardNo 1 reads
                ' Rows(4).
                If CardNo <= CardCount Then CardRow = Tbl1A.Rows(CardNo + SSeitoStart - 2)

            End If

            ' A row is printed only when it passes the sender filter (RadioButton9), the
            ' first-character filter on column 19 (RadioButton4) and has column 1 true. Every
            ' rejected row moves PrintCountUp on by one and the loop tries again.
            If CardNo <= CardCount Then
                ' The sender filter compares the whole ComboBox12 text with column 17. A rejected
                ' row only moves the counter on, and the loop reads the next position.
                If RadioButton9.Checked = True AndAlso ComboBox12.Text <> CStr(CardRow(17)) Then
                    PrintCountUp = PrintCountUp + 1
                ElseIf RadioButton4.Checked = True AndAlso ComboBox7.Text.Substring(0, 1) <> CStr(CardRow(19)) Then
                    ' Group mismatch: the first character of ComboBox7 differs from column 19.
                    ' PCheck rejects an empty ComboBox7 before printing, which keeps Substring
                    ' from failing here.
                    PrintCountUp = PrintCountUp + 1
                ElseIf CBool(CardRow(1)) = True Then
                    ' This row is accepted. PrintCountUp stays as it is, and PageEnd advances it
                    ' after the page is drawn.
                    Exit Do
                Else
                    ' A row whose column 1 is false is skipped like a filter miss.
                    PrintCountUp = PrintCountUp + 1
                End If
            Else
                ' Past the last row nothing is drawn. NextPage keeps its default of 0, so
                ' PageEnd ends the job and resets the counter.
                GoTo PageEnd
            End If

        Loop

        ' An even count in two-sided envelope mode is the back of the row just selected. All
        ' recipient drawing is skipped and the page goes straight to the sender block.
        If Yousi = "Fuutou" Then
            If CheckBox9.Checked = True Then
                ' Parity stays in step with the row, because in this mode every rejected row costs
                ' two increments and so never flips an accepted row's front and back.
                If PrintCountUp Mod 2 = 0 Then
                    GoTo SashidashiStart
                End If
            End If
        End If

        ' CheckBox8 is the layout-guide switch. Besides the card image, it turns on most of the
        ' red frames drawn in the rest of this method.
        If CheckBox8.Checked = True Then
            Dim WakuImage As System.Drawing.Image

            ' A background is drawn only when ComboBox11 names one of these two cards; any
            ' other text draws none.
            If ComboBox11.Text = "年賀はがき" Then
                ' The card image is drawn with its top-left corner 10 units before the sheet
                ' corner in each direction, once the hard margin is removed.
                WakuImage = My.Resources.年賀はがき
                e.Graphics.DrawImage(WakuImage, -10 - HardMarginX, -10 - HardMarginY)
            ElseIf ComboBox11.Text = "官製はがき" Then
                ' Same placement as 年賀はがき, only the image differs.
                WakuImage = My.Resources.官製はがき
                e.Graphics.DrawImage(WakuImage, -10 - HardMarginX, -10 - HardMarginY)
            End If

        End If

        Dim SOKUBAIAI As Single
        Dim SOKUZEN As Single

        ' Up-down values are multiplied by 4 wherever they are used. At the default printer
        ' page unit of 1/100 inch, one step moves 0.04 inch, about 1 mm.
        SOKUZEN = NumericUpDown12.Value
        SOKUBAIAI = NumericUpDown13.Value

        ' The image is fetched here on every call. The in-place RotateFlip below acts on this
        ' fetched image.
        SOKU = My.Resources.速達

        ' CheckBox24 adds the mark. Its size is fixed at 235 by 14 whatever the paper size.
        If CheckBox24.Checked = True Then
            ' Layouts 1 and 3 draw the mark as a horizontal strip and layout 2 upright. Any
            ' other TateYoko value draws no mark.
            If TateYoko = 1 Or TateYoko = 3 Then
                ' The position is the layout point plus 4 units per up-down step. NumericUpDown13
                ' moves it along x and NumericUpDown12 along y.
                e.Graphics.DrawImage(SOKU, SokudatuX + SOKUBAIAI * 4, SokudatuY + SOKUZEN * 4, 235, 14)
            ElseIf TateYoko = 2 Then
                ' RotateFlip changes the bitmap in place. The 235 by 14 strip becomes 14 by
                ' 235, so the size passed to DrawImage is swapped to match.
                SOKU.RotateFlip(RotateFlipType.Rotate90FlipNone)
                e.Graphics.DrawImage(SOKU, SokudatuX + SOKUBAIAI * 4, SokudatuY + SOKUZEN * 4, 14, 235)
            End If

        End If

        ' The note exists only on envelopes. Postcards go straight on to the postal code.
        If Yousi = "Fuutou" Then

            ' An empty note skips all note drawing, frame included.
            If ComboBox20.Text = "" Then
                ' The label sits right after the note block, so only note drawing is skipped.
                GoTo PictureIC3   ' 20130330
            End If

            Dim TextZen, TextBaiai As Single

            Dim TextLen As Integer
            Dim TextY, TextX As Integer

            TextZen = NumericUpDown14.Value
            TextBaiai = NumericUpDown15.Value

            ' T1 is the frame and TH the text box. They are built separately, so moving one
            ' does not move the other.
            Dim TextRectT1, TextRectTH As System.Drawing.Rectangle

            ' Each character of the note takes 30 units, so this length sets the note's extent.
            TextLen = ComboBox20.Text.Length

            ' The rectangles stay empty when TateYoko is not 1, 2 or 3.
            TextRectT1 = New Rectangle()
            TextRectTH = New Rectangle()
            If TateYoko = 1 Then
                ' Layout 1: the note column starts LongSide * 2 units down and grows 30 units
                ' per character. For example, 4 characters give a box 120 units tall. TextZen
                ' moves it along y and TextBaiai along x.
                TextY = (LongSide * 4) / 2
                ' The frame's left edge is 20 + TextBaiai * 4 and its top is TextY - 10 + TextZen
                ' * 4. For example, LongSide 150 with zero offsets puts the frame at (20, 290), 45
                ' wide.
                TextRectT1 = New Rectangle(30 + (TextBaiai * 4) - 10, TextY + (TextZen * 4) - 10, 45, TextLen * 30)
                ' The text box starts 8 units further left than the frame, at 12 instead of 20
                ' before offsets.
                TextRectTH = New Rectangle(22 + (TextBaiai * 4) - 10, TextY + (TextZen * 4) - 10, 45, TextLen * 30)
            ElseIf TateYoko = 2 Then
                ' Layout 2: the note ends at the middle of LongSide * 4, so its left edge moves
                ' 30 units left for each character.
                TextX = LongSide * 4 / 2 - TextLen * 30 + (TextBaiai * 4) - 10

                ' The note sits 90 units above the ShortSide * 4 edge before offsets, counting the
                ' fixed -10.
                TextY = ShortSide * 4 - 80 + (TextZen * 4) - 10
                ' The frame begins 10 units above the text box and is 45 high, against the text
                ' box's 55.
                TextRectT1 = New Rectangle(TextX, TextY - 10, TextLen * 30, 45)
                TextRectTH = New Rectangle(TextX, TextY, TextLen * 30, 55)
            ElseIf TateYoko = 3 Then
                ' Layout 3 centres the note across ShortSide * 4. With ShortSide 100 and 4 characters,
                ' TextX = (400 - 120) / 2 = 140, so before the user offsets the text spans 140 to
                ' 260, centred on 200.
                TextX = ((ShortSide * 4) - (TextLen * 30)) / 2 + (TextBaiai * 4) - 10
                ' Same as layout 2, measured from LongSide * 4.
                TextY = LongSide * 4 - 80 + (TextZen * 4) - 10
                TextRectT1 = New Rectangle(TextX, TextY - 10, TextLen * 30, 45)
                TextRectTH = New Rectangle(TextX, TextY, TextLen * 30, 55)
            End If

            ' Centred across the box and starting at its top.
            Dim TextFormat As New StringFormat
            TextFormat.Alignment = StringAlignment.Center    '横方向の文字位置
            TextFormat.LineAlignment = StringAlignment.Near   '縦方向の文字位置
            If TateYoko = 1 Then
                ' Sets every StringFormatFlags bit at once. That includes DirectionVertical and
                ' DirectionRightToLeft, as used for the upright text elsewhere.
                TextFormat.FormatFlags = &HFFFFFFFF
            End If
            ' The note uses the same font face as the address and names (ComboBox10), at a fixed
            ' size of 15.
            Dim TextFont As New Font(ComboBox10.Text, 15)

            ' RadioButton5 prints the note in red and RadioButton6 in black. With neither
            ' checked, nothing is drawn, frame included.
            If RadioButton5.Checked = True Then

                ' CheckBox25 adds a frame around the note. The red frame uses a 2-unit pen and the
                ' black one the default pen.
                If CheckBox25.Checked = True Then
                    e.Graphics.DrawRectangle(New Pen(Color.Red, 2), TextRectT1)
                End If
                e.Graphics.DrawString(ComboBox20.Text, TextFont, Brushes.Red, TextRectTH, TextFormat)
            ElseIf RadioButton6.Checked = True Then

                If CheckBox25.Checked = True Then
                    e.Graphics.DrawRectangle(Pens.Black, TextRectT1)
                End If
                e.Graphics.DrawString(ComboBox20.Text, TextFont, Brushes.Black, TextRectTH, TextFormat)
            End If
        End If
' Reached both by falling through from the note and by the jump for an empty note.
PictureIC3:                    '20130330

        ' Declared outside the postal block, but only used inside it.
        Dim formatL1 As New StringFormat

        Dim ZipZen, ZipBaiai As Single

        ' NumericUpDown1 moves the recipient postal block along y and NumericUpDown2 along x, 4
        ' units per step, in every layout.
        ZipZen = NumericUpDown1.Value
        ZipBaiai = NumericUpDown2.Value

        ' Only a postal code of exactly 7 characters is printed, one per box. Any other
        ' length, including one with a hyphen, leaves out the whole block, boxes too.
        If CStr(CardRow(3)).Length = 7 Then

            Dim Zip1, Zip2, Zip3, Zip4, Zip5, Zip6, Zip7 As String

            ' The code is cut one character at a time, each into its own box. Any character is
            ' accepted, not only digits.
            Zip1 = CStr(CardRow(3)).Substring(0, 1)
            Zip2 = CStr(CardRow(3)).Substring(1, 1)
            Zip3 = CStr(CardRow(3)).Substring(2, 1)
            Zip4 = CStr(CardRow(3)).Substring(3, 1)
            Zip5 = CStr(CardRow(3)).Substring(4, 1)
            Zip6 = CStr(CardRow(3)).Substring(5, 1)
            Zip7 = CStr(CardRow(3)).Substring(6, 1)

            Dim ZipRect1 As Rectangle
            Dim ZipRectL1 As Rectangle
            Dim ZipRect2 As Rectangle
            Dim ZipRectL2 As Rectangle
            Dim ZipRect3 As Rectangle
            Dim ZipRectL3 As Rectangle
            Dim ZipRect4 As Rectangle
            Dim ZipRectL4 As Rectangle
            Dim ZipRect5 As Rectangle
            Dim ZipRectL5 As Rectangle
            Dim ZipRect6 As Rectangle
            Dim ZipRectL6 As Rectangle
            Dim ZipRect7 As Rectangle
            Dim ZipRectL7 As Rectangle

            Dim HyphenRect As Rectangle

            ' Layouts 1 and 3 lay the seven boxes out in a row.
            If TateYoko = 1 Or TateYoko = 3 Then

                ' Three larger boxes (24 by 34, step 28) come first, then four smaller ones
                ' (22 by 32, step 27) starting at +85. Box 3 ends at +80, so the 5-unit hyphen
                ' mark fills the gap from +80 to +85.
                ZipRect1 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + (ZipZen * 4), 24, 34)
                ZipRect2 = New Rectangle(ZipX + 28 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + (ZipZen * 4), 24, 34)
                ZipRect3 = New Rectangle(ZipX + 56 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + (ZipZen * 4), 24, 34)
                ' Boxes 4 to 7 start 1 unit lower and are 2 units shorter than boxes 1 to 3, so
                ' their vertical centres match at +17.
                ZipRect4 = New Rectangle(ZipX + 85 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + 1 + (ZipZen * 4), 22, 32)
                ZipRect5 = New Rectangle(ZipX + 112 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + 1 + (ZipZen * 4), 22, 32)
                ZipRect6 = New Rectangle(ZipX + 139 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + 1 + (ZipZen * 4), 22, 32)
                ZipRect7 = New Rectangle(ZipX + 166 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + 1 + (ZipZen * 4), 22, 32)

                ' The hyphen mark sits at +17, the vertical middle of the 34-high boxes.
                HyphenRect = New Rectangle(ZipX + 80 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + 17 + (ZipZen * 4), 5, 1)

                ' Digit boxes start 7 units below the guide frames.
                ZipRectL1 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + (ZipZen * 4) + 7, 24, 32)
                ZipRectL2 = New Rectangle(ZipX + 28 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + (ZipZen * 4) + 7, 24, 32)
                ZipRectL3 = New Rectangle(ZipX + 56 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + (ZipZen * 4) + 7, 24, 32)
                ZipRectL4 = New Rectangle(ZipX + 85 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + (ZipZen * 4) + 7, 22, 32)
                ZipRectL5 = New Rectangle(ZipX + 112 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + (ZipZen * 4) + 7, 22, 32)
                ZipRectL6 = New Rectangle(ZipX + 139 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + (ZipZen * 4) + 7, 22, 32)
                ZipRectL7 = New Rectangle(ZipX + 166 - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + (ZipZen * 4) + 7, 22, 32)

            ElseIf TateYoko = 2 Then

                ' Layout 2 stacks the same boxes downward. Widths and heights swap, and the 28
                ' and 27 steps run along y.
                ZipRect1 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4), ZipY - HardMarginY + (ZipZen * 4), 34, 24)
                ZipRect2 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4), ZipY + 28 - HardMarginY + (ZipZen * 4), 34, 24)
                ZipRect3 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4), ZipY + 56 - HardMarginY + (ZipZen * 4), 34, 24)
                ' The smaller boxes move 1 unit right, which centres their 32 width on the 34-wide
                ' boxes above.
                ZipRect4 = New Rectangle(ZipX - HardMarginX + 1 + (ZipBaiai * 4), ZipY + 85 - HardMarginY + (ZipZen * 4), 32, 22)
                ZipRect5 = New Rectangle(ZipX - HardMarginX + 1 + (ZipBaiai * 4), ZipY + 112 - HardMarginY + (ZipZen * 4), 32, 22)
                ZipRect6 = New Rectangle(ZipX - HardMarginX + 1 + (ZipBaiai * 4), ZipY + 139 - HardMarginY + (ZipZen * 4), 32, 22)
                ZipRect7 = New Rectangle(ZipX - HardMarginX + 1 + (ZipBaiai * 4), ZipY + 166 - HardMarginY + (ZipZen * 4), 32, 22)
                ' The hyphen runs across at x + 17, the middle of the 34-wide boxes, in the gap
                ' from +80 to +85.
                HyphenRect = New Rectangle(ZipX - HardMarginX + 17 + (ZipBaiai * 4), ZipY + 80 - HardMarginY + (ZipZen * 4), 1, 5)

                ' In this layout, digit cells start 5 units left of their frames and are 32 wide.
                ZipRectL1 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4) - 5, ZipY - HardMarginY + (ZipZen * 4), 32, 24)
                ZipRectL2 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4) - 5, ZipY + 28 - HardMarginY + (ZipZen * 4), 32, 24)
                ZipRectL3 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4) - 5, ZipY + 56 - HardMarginY + (ZipZen * 4), 32, 24)
                ZipRectL4 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4) - 5, ZipY + 85 - HardMarginY + (ZipZen * 4), 32, 22)
                ZipRectL5 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4) - 5, ZipY + 112 - HardMarginY + (ZipZen * 4), 32, 22)
                ZipRectL6 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4) - 5, ZipY + 139 - HardMarginY + (ZipZen * 4), 32, 22)
                ZipRectL7 = New Rectangle(ZipX - HardMarginX + (ZipBaiai * 4) - 5, ZipY + 166 - HardMarginY + (ZipZen * 4), 32, 22)

            End If

            ' Frames are drawn only as a guide, with a card background (CheckBox8) or
            ' CheckBox12. The digits print either way.
            If CheckBox8.Checked = True Or CheckBox12.Checked = True Then
                ' The first three frames use a 2-unit pen and the last four a 1.5-unit pen.
                e.Graphics.DrawRectangle(New Pen(Color.Red, 2), ZipRect1)
                e.Graphics.DrawRectangle(New Pen(Color.Red, 2), ZipRect2)
                e.Graphics.DrawRectangle(New Pen(Color.Red, 2), ZipRect3)
                e.Graphics.DrawRectangle(New Pen(Color.Red, 1.5), ZipRect4)
                e.Graphics.DrawRectangle(New Pen(Color.Red, 1.5), ZipRect5)
                e.Graphics.DrawRectangle(New Pen(Color.Red, 1.5), ZipRect6)
                e.Graphics.DrawRectangle(New Pen(Color.Red, 1.5), ZipRect7)

                ' The hyphen mark is the outline of a 5-by-1 rectangle.
                e.Graphics.DrawRectangle(New Pen(Color.Red, 1.5), HyphenRect)
            End If

            ' The postal digits use the ComboBox9 face, not the ComboBox10 face used for the
            ' address and names. CheckBox17 makes them bold.
            Dim LongFont As New Font(ComboBox9.Text, 14)

            If CheckBox17.Checked = True Then
                LongFont = New Font(ComboBox9.Text, 14, FontStyle.Bold)
            End If

            ' Each digit is centred in its cell and starts at the cell's top.
            formatL1.Alignment = StringAlignment.Center   '横方向の文字位置
            formatL1.LineAlignment = StringAlignment.Near   '縦方向の文字位置

            ' Vertical text flags are set only in layout 2, matching the stacked boxes.
            If TateYoko = 2 Then
                formatL1.FormatFlags = StringFormatFlags.DirectionRightToLeft Or StringFormatFlags.DirectionVertical
            End If

            ' All seven digits share one format and font.
            e.Graphics.DrawString(Zip1, LongFont, Brushes.Black, ZipRectL1, formatL1)
            e.Graphics.DrawString(Zip2, LongFont, Brushes.Black, ZipRectL2, formatL1)
            e.Graphics.DrawString(Zip3, LongFont, Brushes.Black, ZipRectL3, formatL1)
            e.Graphics.DrawString(Zip4, LongFont, Brushes.Black, ZipRectL4, formatL1)
            e.Graphics.DrawString(Zip5, LongFont, Brushes.Black, ZipRectL5, formatL1)
            e.Graphics.DrawString(Zip6, LongFont, Brushes.Black, ZipRectL6, formatL1)
            e.Graphics.DrawString(Zip7, LongFont, Brushes.Black, ZipRectL7, formatL1)

        End If

        Dim JuushoL3Ato As String
        Dim JuushoL2Ato As String
        Dim JuushoL1Ato As String

        ' The address texts start empty, so any line that a branch below leaves unset stays blank
        ' and is left out by the slot choice further down.
        JuushoL1Ato = ""
        JuushoL2Ato = ""
        JuushoL3Ato = ""

        ' Length of column 4, the first address field, before any split.
        Dim JuushoL1Zenn As Integer = CStr(CardRow(4)).Length

        ' IndexOf gives the first occurrence of each marker, or -1 when it is absent. Only first
        ' occurrences can become split points.
        Dim JJyou As Integer = CStr(CardRow(4)).IndexOf("条")
        Dim JJchou As Integer = CStr(CardRow(4)).IndexOf("丁目")

        Dim JJshi As Integer = CStr(CardRow(4)).IndexOf("市")
        Dim JJku As Integer = CStr(CardRow(4)).IndexOf("区")
        Dim JJtho As Integer = CStr(CardRow(4)).IndexOf("町")
        Dim JJmura As Integer = CStr(CardRow(4)).IndexOf("村")
        ' The full-width ＠ marks a break chosen by the user.
        Dim JJgai As Integer = CStr(CardRow(4)).IndexOf("＠")
        ' Length of column 5, the separate third address line. It is used to centre that line.
        Dim JuushoL2Zenn As Integer = CStr(CardRow(5)).Length

        Dim PlusSpace As String
        Dim DaiFa As Integer

        ' Picks the split marker nearest to JuushoMozi characters in. 市 and 区 are compared
        ' first, and a tie goes to 区. A missing marker has index -1, so it counts as
        ' JuushoMozi + 1 away and loses to any marker closer than that.
        If Math.Abs(JuushoMozi - JJshi) < Math.Abs(JuushoMozi - JJku) Then
            DaiFa = JJshi
            PlusSpace = "市"
        Else
            DaiFa = JJku
            PlusSpace = "区"

        End If

        ' After 市 or 区, the markers ＠, 丁目, 条, 村 and 町 are tried in that order. The first one
        ' closer to JuushoMozi than the current choice wins, and later markers are not
        ' compared. Example with JuushoMozi 20: 市 at 3 (distance 17) is chosen first. Then 丁目
        ' at 15 (distance 5) wins, even if 町 sits at 19.
        If Math.Abs(JuushoMozi - JJgai) < Math.Abs(JuushoMozi - DaiFa) Then
            DaiFa = JJgai
            PlusSpace = "＠"
        ElseIf Math.Abs(JuushoMozi - JJchou) < Math.Abs(JuushoMozi - DaiFa) Then
            DaiFa = JJchou
            PlusSpace = "丁目"
        ElseIf Math.Abs(JuushoMozi - JJyou) < Math.Abs(JuushoMozi - DaiFa) Then
            DaiFa = JJyou
            PlusSpace = "条"
        ElseIf Math.Abs(JuushoMozi - JJmura) < Math.Abs(JuushoMozi - DaiFa) Then
            DaiFa = JJmura
            PlusSpace = "村"
        ElseIf Math.Abs(JuushoMozi - JJtho) < Math.Abs(JuushoMozi - DaiFa) Then
            DaiFa = JJtho
            PlusSpace = "町"
        End If

        ' CheckBox13 keeps the address on one line. The first ＠ is removed and the two sides
        ' are joined.
        If CheckBox13.Checked = True Then

            ' Only the first ＠ is removed. Any later ＠ stays in the printed text.
            If JJgai <> -1 Then
                Dim AkiSpace As Integer = JJgai
                ' Characters after the ＠. For example, a 10-character text with ＠ at index 4 keeps
                ' 4 before it and 5 after it.
                Dim AkiLenn As Integer = JuushoL1Zenn - JJgai - 1

                ' Before and after parts are joined, so the line is one character shorter than
                ' column 4.
                JuushoL1Ato = CStr(CardRow(4)).Substring(0, AkiSpace) & CStr(CardRow(4)).Substring(AkiSpace + 1, AkiLenn)
                JuushoL2Ato = ""

            Else
                ' Without ＠, the address is printed as stored.
                JuushoL1Ato = CStr(CardRow(4))
                JuushoL2Ato = ""

            End If

        Else

            ' ＠ is an explicit break. It wins regardless of length and is dropped from both
            ' lines.
            If JJgai <> -1 Then
                Dim AkiSpace As Integer = JJgai
                Dim AkiLenn As Integer = JuushoL1Zenn - JJgai - 1

                JuushoL1Ato = CStr(CardRow(4)).Substring(0, AkiSpace)
                ' The second line is everything after the ＠, without the ＠ itself.
                JuushoL2Ato = CStr(CardRow(4)).Substring(AkiSpace + 1, AkiLenn)
                ' PadLeft needs a whole number, so JuushoMozi * 0.8 is rounded to even at .5.
                ' With JuushoMozi 20 the second line is right-aligned in 16 cells, so a
                ' 5-character remainder gets 11 leading spaces.
                JuushoL2Ato = JuushoL2Ato.PadLeft(JuushoMozi * 0.8)

            ElseIf JuushoL1Zenn < JuushoMozi * 0.9 Then
                ' With JuushoMozi 20, texts up to 17 characters (under 18) get one full-width
                ' space in front as an indent.
                JuushoL1Ato = "　" & CStr(CardRow(4))
                JuushoL2Ato = ""

            ElseIf JuushoL1Zenn < JuushoMozi + 1 Then

                ' Texts that fit JuushoMozi, such as 18 to 20 characters with JuushoMozi 20, print
                ' as they are.
                JuushoL1Ato = CStr(CardRow(4))
                JuushoL2Ato = ""

            ElseIf (JJyou + JJchou + JJshi + JJku + JJtho + JJmura) = -6 Then
                ' A sum of -6 means all six markers are absent, each giving -1. A long address
                ' with none of them stays on one line, and the size rule below shrinks it.
                JuushoL1Ato = CStr(CardRow(4))
                JuushoL2Ato = ""

            ElseIf JuushoL1Zenn > JuushoMozi Then
                Dim Space1 As Integer = DaiFa + 1
                Dim Lenn1 As Integer = JuushoL1Zenn - DaiFa - 1

                Dim Space2 As Integer = DaiFa + 2
                Dim Lenn2 As Integer = JuushoL1Zenn - DaiFa - 2

                ' Only 丁目 uses the two-character split. All other markers use the one-character
                ' split.
                If PlusSpace = "丁目" Then
                    JuushoL1Ato = CStr(CardRow(4)).Substring(0, Space2)
                    JuushoL2Ato = CStr(CardRow(4)).Substring(Space2, Lenn2)
                    JuushoL2Ato = JuushoL2Ato.PadLeft(JuushoMozi * 0.8)

                Else
                    JuushoL1Ato = CStr(CardRow(4)).Substring(0, Space1)

                    JuushoL2Ato = CStr(CardRow(4)).Substring(Space1, Lenn1)
                    JuushoL2Ato = JuushoL2Ato.PadLeft(JuushoMozi * 0.8)
                End If

            End If

        End If

        ' An empty column 5 gives no third line, whatever radio button is set.
        If CStr(CardRow(5)) = "" Then
            JuushoL3Ato = ""
        ElseIf RadioButton16.Checked = True Then
            ' RadioButton16 indents the line by two full-width spaces.
            JuushoL3Ato = "　　" & CStr(CardRow(5))
        ElseIf RadioButton17.Checked = True Then
            ' Centres the line by padding. With JuushoMozi 20 and an 8-character line, (20 -
            ' 8) / 2 + 8 = 14, so 6 spaces go in front.
            JuushoL3Ato = CStr(CardRow(5)).PadLeft((JuushoMozi - JuushoL2Zenn) / 2 + JuushoL2Zenn)
        ElseIf RadioButton18.Checked = True Then
            ' RadioButton18 right-aligns the line in JuushoMozi * 0.8 cells, like the second line
            ' of a split address.
            JuushoL3Ato = CStr(CardRow(5)).PadLeft(JuushoMozi * 0.8)

        End If

        ' Longest line in characters: the first line as built (indent or padding included), or the
        ' rest of column 4 after it. For example, 25 characters split after 11 give Max(11, 14) =
        ' 14.
        Dim JuushonoMozisuuL1 As Integer = Math.Max(JuushoL1Ato.Length, JuushoL1Zenn - JuushoL1Ato.Length)

        ' The third line counts 2 more than column 5, for its possible indent.
        JuushonoMozisuuL1 = Math.Max(JuushonoMozisuuL1, CStr(CardRow(5)).Length + 2)

        Dim JuushoSizeL1 As Single

        ' Single, so the scaling below keeps its fraction.
        JuushoSizeL1 = 11

        ' RadioButton12 is one of the three orientation buttons that CartPrintMode also reads.
        If RadioButton12.Checked = True Then  '20130804
            JuushoSizeL1 = 10
        End If

        ' Base size is 11, or 10 with RadioButton12. Lines shorter than 95 % of JuushoMozi get
        ' 1.2 times that, so 11 becomes 13.2. Lines longer than JuushoMozi shrink to fit
        ' JuushoMozi - 2 characters. For example, 25 characters with JuushoMozi 20 give 11 *
        ' 18 / 25 = 7.92.
        If JuushonoMozisuuL1 < JuushoMozi * 0.95 Then
            JuushoSizeL1 = JuushoSizeL1 * 1.2

        ElseIf JuushonoMozisuuL1 > JuushoMozi Then
            JuushoSizeL1 = JuushoSizeL1 * (JuushoMozi - 2) / JuushonoMozisuuL1
        End If

        ' The size can be fractional, for example 7.92. Every address line uses this one font.
        Dim JuushoFontL1 As New Font(ComboBox10.Text, JuushoSizeL1)

        If CheckBox18.Checked = True Then
            JuushoFontL1 = New Font(ComboBox10.Text, JuushoSizeL1, FontStyle.Bold)
        End If

        Dim JuushoL1, JuushoL2, JuushoL3 As String

        ' Layout 1 passes all three lines through Henkan, layouts 2 and 3 widen them, and
        ' CheckBox15 leaves them as built.
        If TateYoko = 1 And CheckBox15.Checked = False Then
            JuushoL1 = Henkan(JuushoL1Ato)
            JuushoL2 = Henkan(JuushoL2Ato)
            JuushoL3 = Henkan(JuushoL3Ato)
        ElseIf (TateYoko = 2 Or TateYoko = 3) And CheckBox15.Checked = False Then '20130312

            ' StrConv Wide turns half-width characters, the padding spaces included, into
            ' full-width ones. Each indent space then takes a full character cell.
            JuushoL1 = StrConv(JuushoL1Ato, VbStrConv.Wide, 0)
            JuushoL2 = StrConv(JuushoL2Ato, VbStrConv.Wide, 0)
            JuushoL3 = StrConv(JuushoL3Ato, VbStrConv.Wide, 0)
        Else
            JuushoL1 = JuushoL1Ato
            JuushoL2 = JuushoL2Ato
            JuushoL3 = JuushoL3Ato
        End If

        ' NumericUpDown3 moves the address and names along one axis and NumericUpDown4 along the
        ' other, 4 units per step.
        Dim DaiBaiai, DaiZen As Single

        DaiZen = NumericUpDown3.Value
        DaiBaiai = NumericUpDown4.Value

        Dim RectZennL1 As Rectangle
        Dim RectZennL2 As Rectangle
        Dim RectZennL3 As Rectangle
        Dim RectZennL23 As Rectangle

        ' In layout 1 the text runs top to bottom and lines step right to left. L2 (+39) is
        ' the rightmost column, then L3 (+17), then L23 (-5). L1 is only the guide frame. In
        ' layouts 2 and 3 the slots stack downward at +10, +30 and +50.
        If TateYoko = 1 Then
            ' L1 spans the whole 90-unit address column. It is only drawn as a guide frame and
            ' never holds text.
            RectZennL1 = New Rectangle(JuushoX - HardMarginX + (DaiBaiai * 4), JuushoY - HardMarginY + (DaiZen * 4), 90, JuushoNagasa)
            RectZennL2 = New Rectangle(JuushoX - HardMarginX + (DaiBaiai * 4) + 39, JuushoY - HardMarginY + (DaiZen * 4), 40, JuushoNagasa)
            RectZennL3 = New Rectangle(JuushoX - HardMarginX + (DaiBaiai * 4) + 17, JuushoY - HardMarginY + (DaiZen * 4), 40, JuushoNagasa)
            RectZennL23 = New Rectangle(JuushoX - HardMarginX + (DaiBaiai * 4) - 5, JuushoY - HardMarginY + (DaiZen * 4), 40, JuushoNagasa)
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            ' In layouts 2 and 3, the same slots turn into rows that are JuushoNagasa wide.
            RectZennL1 = New Rectangle(JuushoX - HardMarginX + (DaiBaiai * 4), JuushoY - HardMarginY + (DaiZen * 4), JuushoNagasa, 90)
            RectZennL2 = New Rectangle(JuushoX - HardMarginX + (DaiBaiai * 4), JuushoY - HardMarginY + (DaiZen * 4) + 10, JuushoNagasa, 40)
            RectZennL3 = New Rectangle(JuushoX - HardMarginX + (DaiBaiai * 4), JuushoY - HardMarginY + (DaiZen * 4) + 30, JuushoNagasa, 40)
            RectZennL23 = New Rectangle(JuushoX - HardMarginX + (DaiBaiai * 4), JuushoY - HardMarginY + (DaiZen * 4) + 50, JuushoNagasa, 40)

        End If

        ' CheckBox8 frames only the overall address area, not each line slot.
        If CheckBox8.Checked = True Then

            e.Graphics.DrawRectangle(Pens.Red, RectZennL1)
        End If

        ' Near alignment starts each line at the top of its column in layout 1, or at the left in
        ' layouts 2 and 3.
        Dim DaiFormat As New StringFormat
        DaiFormat.Alignment = StringAlignment.Near    '横方向の文字位置
        DaiFormat.LineAlignment = StringAlignment.Near   '縦方向の文字位置
        If TateYoko = 1 Then
            DaiFormat.FormatFlags = StringFormatFlags.DirectionRightToLeft Or StringFormatFlags.DirectionVertical  '20121116
        End If

        ' A single line goes to L3. Two lines go to L2 and L3, with column 5 as the second line
        ' when there is no split. Three lines fill L2, L3 and L23.
        If JuushoL2 = "" And JuushoL3 = "" Then
            e.Graphics.DrawString(JuushoL1, JuushoFontL1, Brushes.Black, RectZennL3, DaiFormat)

        ElseIf JuushoL2 = "" And JuushoL3 <> "" Then

            ' Unsplit address plus column 5: the address uses the first slot and column 5 the
            ' second.
            e.Graphics.DrawString(JuushoL1, JuushoFontL1, Brushes.Black, RectZennL2, DaiFormat)
            e.Graphics.DrawString(JuushoL3, JuushoFontL1, Brushes.Black, RectZennL3, DaiFormat)
        ElseIf JuushoL2 <> "" And JuushoL3 = "" Then

            ' A split address with no column 5: both halves of column 4.
            e.Graphics.DrawString(JuushoL1, JuushoFontL1, Brushes.Black, RectZennL2, DaiFormat)
            e.Graphics.DrawString(JuushoL2, JuushoFontL1, Brushes.Black, RectZennL3, DaiFormat)

        Else
            ' All three lines: the split address first, then column 5 in the last slot.
            e.Graphics.DrawString(JuushoL1, JuushoFontL1, Brushes.Black, RectZennL2, DaiFormat)
            e.Graphics.DrawString(JuushoL2, JuushoFontL1, Brushes.Black, RectZennL3, DaiFormat)
            e.Graphics.DrawString(JuushoL3, JuushoFontL1, Brushes.Black, RectZennL23, DaiFormat)

        End If

        '宛名
        Dim NameType As String
        ' Company mode prints the department as its own line and the title beside the names.
        Dim BushoMei As String
        Dim KatagakiMei As String

        ' Columns 21 to 23 may be DBNull and fall back to defaults here. The other columns go
        ' through CStr and CBool directly, and those throw InvalidCastException on DBNull.
        If Not IsDBNull(CardRow(21)) Then
            ' NameType is compared with "名前" and "会社名". Any other text matches neither in most
            ' branches below.
            NameType = CStr(CardRow(21))
        Else
            NameType = "名前"
        End If
        If Not IsDBNull(CardRow(22)) Then
            BushoMei = CStr(CardRow(22))
        Else
            BushoMei = ""
        End If
        If Not IsDBNull(CardRow(23)) Then
            KatagakiMei = CStr(CardRow(23))
        Else
            KatagakiMei = ""
        End If

        ' The Integer target rounds ShortSide / 100 to even: 150 gives 2, 250 gives 2 and 260
        ' gives 3. Below 100 the factor is 1. Bairitu multiplies both size limits below.
        Dim Bairitu As Integer = IIf(ShortSide < 100, 1, ShortSide / 100)

        ' Full length of column 2, the first person's name, full-width space included.
        Dim NameLen1 As Integer = CStr(CardRow(2)).Length
        Dim KeishouLen1 As Integer
        ' An empty honorific counts as 1 character and a 1-character honorific as 2. This
        ' keeps MaxKeishou, and so MaxMoji, MaxMoji1 and MaxMojiK, at 1 or more. That prevents
        ' a division by zero in SizeA1 to SizeA3.
        If CStr(CardRow(10)) = "" Then
            KeishouLen1 = 1
        ElseIf CStr(CardRow(10)).Length = 1 Then
            KeishouLen1 = 2
        Else
            KeishouLen1 = CStr(CardRow(10)).Length
        End If

        ' The family part runs up to and including the first full-width space. For a
        ' 5-character name with the space at index 2, SeiLen1 is 3 and MeiLen1 is 2. In
        ' company mode, or without a space, both are 0.
        Dim SeiLen1 As Integer = CStr(CardRow(2)).IndexOf("　")
        Dim MeiLen1 As Integer
        If NameType = "名前" AndAlso SeiLen1 <> -1 Then
            SeiLen1 = SeiLen1 + 1
            MeiLen1 = NameLen1 - SeiLen1
        Else
            SeiLen1 = 0
            MeiLen1 = 0
        End If

        ' Person 2 reads its name from column 6 and its honorific from column 11. Person 3 uses
        ' columns 7 and 12, and person 4 columns 8 and 13.
        Dim NameLen2 As Integer = CStr(CardRow(6)).Length
        Dim SeiLen2 As Integer = CStr(CardRow(6)).IndexOf("　")
        Dim MeiLen2 As Integer
        Dim KeishouLen2 As Integer
        ' Columns 14 to 16 switch persons 2 to 4 on. A switched-off person gets zero lengths,
        ' so it cannot widen the shared columns.
        If CBool(CardRow(14)) = True Then
            KeishouLen2 = CStr(CardRow(11)).Length
            ' A second person without a space is treated as sharing the first person's family
            ' name. The whole entry lines up under the given-name part.
            If SeiLen2 = -1 Then
                SeiLen2 = SeiLen1
                MeiLen2 = NameLen2
            Else
                SeiLen2 = SeiLen2 + 1
                MeiLen2 = NameLen2 - SeiLen2
            End If
        Else
            SeiLen2 = 0
            MeiLen2 = 0
            KeishouLen2 = 0
        End If

        Dim NameLen3 As Integer = CStr(CardRow(7)).Length
        Dim SeiLen3 As Integer = CStr(CardRow(7)).IndexOf("　")
        Dim MeiLen3 As Integer
        Dim KeishouLen3 As Integer
        If CBool(CardRow(15)) = True Then
            KeishouLen3 = CStr(CardRow(12)).Length
            If SeiLen3 = -1 Then
                SeiLen3 = SeiLen1
                MeiLen3 = NameLen3
            Else
                SeiLen3 = SeiLen3 + 1
                MeiLen3 = NameLen3 - SeiLen3
            End If
        Else
            SeiLen3 = 0
            MeiLen3 = 0
            KeishouLen3 = 0
        End If

        Dim NameLen4 As Integer = CStr(CardRow(8)).Length
        Dim SeiLen4 As Integer = CStr(CardRow(8)).IndexOf("　")
        Dim MeiLen4 As Integer
        Dim KeishouLen4 As Integer
        If CBool(CardRow(16)) = True Then
            KeishouLen4 = CStr(CardRow(13)).Length
            If SeiLen4 = -1 Then
                SeiLen4 = SeiLen1
                MeiLen4 = NameLen4
            Else
                SeiLen4 = SeiLen4 + 1
                MeiLen4 = NameLen4 - SeiLen4
            End If
        Else
            SeiLen4 = 0
            MeiLen4 = 0
            KeishouLen4 = 0
        End If

        ' Lengths of the department and title texts. Both are 0 when the column is DBNull.
        Dim BushoLen As Integer = BushoMei.Length
        Dim KatagakiLen As Integer = KatagakiMei.Length

        ' Counts the name lines. There is one per switched-on person (person 4 only in 名前
        ' mode) and one for a non-empty department in 会社名 mode. The first line is added at
        ' the end, in either IIf branch.
        Dim NameGyou As Integer = IIf(CBool(CardRow(14)), 1, 0)
        If CBool(CardRow(15)) = True Then
            NameGyou = NameGyou + 1
        End If
        If CBool(CardRow(16)) = True AndAlso NameType = "名前" Then
            NameGyou = NameGyou + 1
        End If
        If NameType = "会社名" AndAlso BushoMei.Length > 0 Then
            NameGyou = NameGyou + 1
        End If
        ' Both IIf branches add 1, so the first line is always counted.
        NameGyou = IIf(CBool(CardRow(1)), NameGyou + 1, NameGyou + 1)

        ' Widest family part, given part and honorific over all switched-on lines. Together they
        ' set the cells per line and the font size.
        Dim MaxSei As Integer = 0
        Dim MaxMei As Integer = 0
        Dim MaxMoji As Integer = 0
        Dim MaxMoji1 As Integer = 0
        Dim MaxMojiK As Integer = 0
        Dim MaxKeishou As Integer = 0

        ' For example, first-line parts of 3 and 2 with a second person's parts of 2 and 3 give
        ' MaxSei 3 and MaxMei 3.
        MaxSei = Math.Max(SeiLen1, SeiLen2)
        MaxSei = Math.Max(MaxSei, SeiLen3)
        MaxSei = Math.Max(MaxSei, SeiLen4)
        MaxMei = Math.Max(MeiLen1, MeiLen2)
        MaxMei = Math.Max(MaxMei, MeiLen3)
        MaxMei = Math.Max(MaxMei, MeiLen4)
        ' The honorific width is the same for all lines, so the strips line up.
        MaxKeishou = Math.Max(KeishouLen1, KeishouLen2)
        MaxKeishou = Math.Max(MaxKeishou, KeishouLen3)
        MaxKeishou = Math.Max(MaxKeishou, KeishouLen4)
        ' Longest line in cells is the widest family part + widest given part + widest
        ' honorific. Above 30, the rest of the recipient name block is skipped and the page
        ' goes on to the sender. The address already drawn stays.
        MaxMoji = MaxSei + MaxMei + MaxKeishou

        If MaxMoji > 30 Then
            GoTo SashidashiStart
        End If

        ' A single line without a space has MaxSei and MaxMei at 0, so its length comes from
        ' the whole name plus the honorific instead.
        If MaxMoji < NameLen1 + KeishouLen1 AndAlso NameGyou = 1 Then
            MaxMoji = NameLen1 + KeishouLen1
        End If

        ' MaxMoji1 covers a first line printed whole (company or no space). MaxMojiK covers
        ' the department.
        MaxMoji1 = IIf(MaxMoji < NameLen1, NameLen1, MaxMoji)
        MaxMojiK = IIf(MaxMoji < BushoLen, BushoLen, MaxMoji)

        ' Each pair gives a size limit by length (A) and one by line count (B). NameSize,
        ' NameSize1 and BushoSize take the smaller of each pair.
        Dim SizeA1, SizeA2, SizeA3 As Integer
        Dim SizeB1, SizeB2, SizeB3 As Integer

        ' Size limited by length: half of the span per character times Bairitu. For example, a
        ' 600-unit span with 6 cells gives 600 / 6 * 0.5 = 50.
        If TateYoko = 1 Then
            SizeA1 = (NameEndY - NameStartY) / MaxMoji * 0.5 * Bairitu
            ' Same as SizeA1 but divided by MaxMoji1, so a long first line printed whole gets a
            ' size that fits.
            SizeA2 = (NameEndY - NameStartY) / MaxMoji1 * 0.5 * Bairitu
            ' Same again with MaxMojiK, for the department line.
            SizeA3 = (NameEndY - NameStartY) / MaxMojiK * 0.5 * Bairitu
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            SizeA1 = (NameEndX - NameStartX) / MaxMoji * 0.5 * Bairitu
            SizeA2 = (NameEndX - NameStartX) / MaxMoji1 * 0.5 * Bairitu
            SizeA3 = (NameEndX - NameStartX) / MaxMojiK * 0.5 * Bairitu
        End If

        ' Size limited by line count: (28 - 2 * lines) scaled by ShortSide / 100 and Bairitu. For
        ' example, 2 lines with ShortSide 100 give 24. The smaller of the two limits is used, so
        ' 24 beats the 50 above.
        SizeB1 = (28 - NameGyou * 2) * (ShortSide * 0.01) * Bairitu
        ' B limits depend only on the line count, so all three are the same.
        SizeB2 = (28 - NameGyou * 2) * (ShortSide * 0.01) * Bairitu
        SizeB3 = (28 - NameGyou * 2) * (ShortSide * 0.01) * Bairitu

        ' Assigning to an Integer rounds to even, so a computed 24.5 becomes 24.
        Dim NameSize As Integer = IIf(SizeA1 < SizeB1, SizeA1, SizeB1)
        Dim NameSize1 As Integer = IIf(SizeA2 < SizeB2, SizeA2, SizeB2)
        Dim BushoSize As Integer = IIf(SizeA3 < SizeB3, SizeA3, SizeB3)
        ' Title text keeps a fixed size of 9, whatever the name size.
        Dim KatagakiFontSize As Integer = 9
        ' Width of one name line. All honorific and name rectangles step by this amount.
        Dim NameHaba As Integer = NameSize * 1.75

        ' The names use the ComboBox10 face. CheckBox19 also bolds the title and department.
        Dim NameFont As New Font(ComboBox10.Text, NameSize)
        If CheckBox19.Checked = True Then
            NameFont = New Font(ComboBox10.Text, NameSize, FontStyle.Bold)
        End If

        ' One format for honorifics and name characters. Only layout 1 sets vertical text.
        Dim NameFormat As New StringFormat
        Dim Keishou1, Keishou2, Keishou3, Keishou4 As String

        ' Empty unless person 3 or the company branch sets it.
        Keishou3 = ""
        Dim NameKuuhaku As Integer = CStr(CardRow(2)).IndexOf("　")

        ' The first line gets no honorific when several lines follow and it is either a name
        ' without a space or a company line.
        If NameKuuhaku = -1 AndAlso NameGyou > 1 Then
            Keishou1 = ""
        ElseIf NameType = "会社名" AndAlso NameGyou > 1 Then
            Keishou1 = ""
        Else
            Keishou1 = CStr(CardRow(10))
        End If

        If TateYoko = 1 Then
            ' Vertical right-to-left text lets each cell print upright characters down its column.
            NameFormat.FormatFlags = StringFormatFlags.DirectionRightToLeft Or StringFormatFlags.DirectionVertical
            NameFormat.Alignment = StringAlignment.Center
            NameFormat.LineAlignment = StringAlignment.Near
            KeishouRect1 = New Rectangle(NameEndX - HardMarginX - NameHaba / 2 + NameHaba / 2 * (NameGyou - 1) + DaiBaiai * 4, NameEndY - HardMarginY - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameHaba, NameSize * MaxKeishou * 2.1)
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            NameFormat.Alignment = StringAlignment.Center
            NameFormat.LineAlignment = StringAlignment.Near
            ' In layouts 2 and 3 the name block takes DaiZen on x and DaiBaiai on y, the
            ' reverse of layout 1. Honorifics sit at the right end of each row.
            KeishouRect1 = New Rectangle(NameEndX - HardMarginX - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameEndY - HardMarginY + DaiBaiai * 4, NameSize * MaxKeishou * 2.1, NameHaba)
        End If

        ' The frame shows where the honorific strip sits even when its text is empty.
        If CheckBox8.Checked = True Then
            e.Graphics.DrawRectangle(Pens.Red, KeishouRect1)
        End If
        ' The string is drawn even when it is empty.
        e.Graphics.DrawString(Keishou1, NameFont, Brushes.Black, KeishouRect1, NameFormat)

        If NameType = "名前" OrElse BushoMei.Length = 0 Then
            If CBool(CardRow(14)) = True Then
                Keishou2 = CStr(CardRow(11))
                If TateYoko = 1 Then
                    KeishouRect2 = New Rectangle(NameEndX - HardMarginX - NameHaba + NameHaba / 2 * (NameGyou - 2) + DaiBaiai * 4, NameEndY - HardMarginY - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameHaba, NameSize * MaxKeishou * 2.1)
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    KeishouRect2 = New Rectangle(NameEndX - HardMarginX - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameEndY - HardMarginY + NameHaba + DaiBaiai * 4, NameSize * MaxKeishou * 2.1, NameHaba)
                End If
                If CheckBox8.Checked = True Then
                    e.Graphics.DrawRectangle(Pens.Red, KeishouRect2)
                End If
                e.Graphics.DrawString(Keishou2, NameFont, Brushes.Black, KeishouRect2, NameFormat)
            End If
        ElseIf NameType = "会社名" AndAlso BushoMei.Length > 0 Then
            Keishou2 = CStr(CardRow(10))
            If TateYoko = 1 Then
                KeishouRect2 = New Rectangle(NameEndX - HardMarginX - NameHaba + NameHaba / 2 * (NameGyou - 2) + DaiBaiai * 4, NameEndY - HardMarginY - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameHaba, NameSize * MaxKeishou * 2.1)
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                KeishouRect2 = New Rectangle(NameEndX - HardMarginX - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameEndY - HardMarginY + NameHaba + DaiBaiai * 4, NameSize * MaxKeishou * 2.1, NameHaba)
            End If
            ' The department honorific is printed only when persons 2 and 3 are both off. Its
            ' frame is never drawn.
            If CBool(CardRow(14)) = False AndAlso CBool(CardRow(15)) = False Then
                e.Graphics.DrawString(Keishou2, NameFont, Brushes.Black, KeishouRect2, NameFormat)
            End If
        End If

        ' Line index for person 3: 3 when person 2 is on, otherwise 2. This lets person 3 move
        ' up into the empty slot.
        Dim GyouIti As Integer = IIf(CBool(CardRow(14)), 3, 2)

        If NameType = "名前" OrElse BushoMei.Length = 0 Then
            If CBool(CardRow(15)) = True Then
                Keishou3 = CStr(CardRow(12))
                ' With exactly 3 lines, person 3 is placed by GyouIti. With 2 or 4 lines, it takes
                ' the fixed second-from-right slot below.
                If NameGyou = 3 Then
                    If TateYoko = 1 Then
                        KeishouRect3 = New Rectangle(NameEndX - HardMarginX + NameHaba / 2 * 3 - NameHaba * GyouIti + DaiBaiai * 4, NameEndY - HardMarginY - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameHaba, NameSize * MaxKeishou * 2.1)
                    ElseIf TateYoko = 2 Or TateYoko = 3 Then
                        KeishouRect3 = New Rectangle(NameEndX - HardMarginX - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameEndY - HardMarginY + NameHaba * (GyouIti - 1) + DaiBaiai * 4, NameSize * MaxKeishou * 2.1, NameHaba)
                    End If
                ElseIf TateYoko = 1 Then
                    KeishouRect3 = New Rectangle(NameEndX - HardMarginX - NameHaba + DaiBaiai * 4, NameEndY - HardMarginY - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameHaba, NameSize * MaxKeishou * 2.1)
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    KeishouRect3 = New Rectangle(NameEndX - HardMarginX - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameEndY - HardMarginY + NameHaba * (GyouIti - 1) + DaiBaiai * 4, NameSize * MaxKeishou * 2.1, NameHaba)
                End If
                If CheckBox8.Checked = True Then
                    e.Graphics.DrawRectangle(Pens.Red, KeishouRect3)
                End If
                e.Graphics.DrawString(Keishou3, NameFont, Brushes.Black, KeishouRect3, NameFormat)
            End If
        ElseIf NameType = "会社名" AndAlso BushoMei.Length > 0 AndAlso CBool(CardRow(14)) = True Then
            Keishou3 = CStr(CardRow(11))
            If NameGyou = 3 Then
                If TateYoko = 1 Then
                    KeishouRect3 = New Rectangle(NameEndX - HardMarginX + NameHaba / 2 * 3 - NameHaba * GyouIti + DaiBaiai * 4, NameEndY - HardMarginY - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameHaba, NameSize * MaxKeishou * 2.1)
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    KeishouRect3 = New Rectangle(NameEndX - HardMarginX - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameEndY - HardMarginY + NameHaba * (GyouIti - 1) + DaiBaiai * 4, NameSize * MaxKeishou * 2.1, NameHaba)
                End If
            ElseIf TateYoko = 1 Then
                KeishouRect3 = New Rectangle(NameEndX - HardMarginX - NameHaba + DaiBaiai * 4, NameEndY - HardMarginY - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameHaba, NameSize * MaxKeishou * 2.1)
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                KeishouRect3 = New Rectangle(NameEndX - HardMarginX - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameEndY - HardMarginY + NameHaba * (GyouIti - 1) + DaiBaiai * 4, NameSize * MaxKeishou * 2.1, NameHaba)
            End If
            ' Drawn without a guide frame.
            e.Graphics.DrawString(Keishou3, NameFont, Brushes.Black, KeishouRect3, NameFormat)
        End If

        ' Person 4 is printed only in name mode. In company mode with a department, the last line
        ' is person 3 instead.
        If NameType = "名前" Then
            If CBool(CardRow(16)) = True Then
                ' Person 4 always takes the last line, whatever lines come before it.
                Keishou4 = CStr(CardRow(13))
                If TateYoko = 1 Then
                    ' The last line always lies NameHaba/2 * NameGyou left of NameEndX,
                    ' whatever number it has.
                    KeishouRect4 = New Rectangle(NameEndX - HardMarginX - NameHaba / 2 * NameGyou + DaiBaiai * 4, NameEndY - HardMarginY - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameHaba, NameSize * MaxKeishou * 2.1)
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    KeishouRect4 = New Rectangle(NameEndX - HardMarginX - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameEndY - HardMarginY + NameHaba * (NameGyou - 1) + DaiBaiai * 4, NameSize * MaxKeishou * 2.1, NameHaba)
                End If
                If CheckBox8.Checked = True Then
                    e.Graphics.DrawRectangle(Pens.Red, KeishouRect4)
                End If
                e.Graphics.DrawString(Keishou4, NameFont, Brushes.Black, KeishouRect4, NameFormat)
            End If
        ElseIf NameType = "会社名" AndAlso BushoMei.Length > 0 AndAlso CBool(CardRow(15)) = True Then
            ' Company mode with a department prints person 3's column 12 honorific on the last
            ' line.
            Keishou4 = CStr(CardRow(12))
            If TateYoko = 1 Then
                KeishouRect4 = New Rectangle(NameEndX - HardMarginX - NameHaba / 2 * NameGyou + DaiBaiai * 4, NameEndY - HardMarginY - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameHaba, NameSize * MaxKeishou * 2.1)
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                KeishouRect4 = New Rectangle(NameEndX - HardMarginX - NameSize * MaxKeishou * 2.1 + DaiZen * 4, NameEndY - HardMarginY + NameHaba * (NameGyou - 1) + DaiBaiai * 4, NameSize * MaxKeishou * 2.1, NameHaba)
            End If
            e.Graphics.DrawString(Keishou4, NameFont, Brushes.Black, KeishouRect4, NameFormat)
        End If

        Dim NameL1Sei, NameL1Mei, SeiText1, MeiText1 As String
        ' A company name, or a name without a space, is kept whole with no padding. The whole-name
        ' loops below then draw it.
        If NameType = "会社名" OrElse NameKuuhaku = -1 Then
            NameL1Sei = CStr(CardRow(2))
            NameL1Mei = ""
        Else
            ' The family and given parts are padded to the widest of all lines. Every line
            ' then has MaxSei + MaxMei characters, and the parts start in the same cells on
            ' each line. The per-character loops below take Substring(i - 1, 1) up to that
            ' count, so the padding must stay.
            SeiText1 = CStr(CardRow(2)).Substring(0, SeiLen1)
            NameL1Sei = SeiText1.PadRight(MaxSei)
            MeiText1 = CStr(CardRow(2)).Substring(SeiLen1, NameLen1 - SeiLen1)
            NameL1Mei = MeiText1.PadRight(MaxMei)
        End If

        Dim NameL2Sei, NameL2Mei, SeiText2, MeiText2 As String
        If CBool(CardRow(14)) = True Then
            ' Person 2's own space position, used to choose how its line is split.
            Name2Kuuhaku = CStr(CardRow(6)).IndexOf("　")
            If Name2Kuuhaku = -1 Then
                ' Without a space, the family part is blank padding, so the name lines up under
                ' the given names of the other lines.
                SeiText2 = ""
                NameL2Sei = SeiText2.PadRight(MaxSei)
                MeiText2 = CStr(CardRow(6))
                NameL2Mei = MeiText2.PadRight(MaxMei)
            Else
                ' The family part includes the full-width space, because SeiLen2 counts it.
                SeiText2 = CStr(CardRow(6)).Substring(0, SeiLen2)
                NameL2Sei = SeiText2.PadRight(MaxSei)
                MeiText2 = CStr(CardRow(6)).Substring(SeiLen2, NameLen2 - SeiLen2)
                NameL2Mei = MeiText2.PadRight(MaxMei)
            End If
        Else
            ' Switched-off persons get empty strings. Their drawing loops do not run.
            NameL2Sei = ""
            NameL2Mei = ""
        End If

        Dim NameL3Sei, NameL3Mei, SeiText3, MeiText3 As String
        If CBool(CardRow(15)) = True Then
            Name3Kuuhaku = CStr(CardRow(7)).IndexOf("　")
            If Name3Kuuhaku = -1 Then
                SeiText3 = ""
                NameL3Sei = SeiText3.PadRight(MaxSei)
                MeiText3 = CStr(CardRow(7))
                NameL3Mei = MeiText3.PadRight(MaxMei)
            Else
                SeiText3 = CStr(CardRow(7)).Substring(0, SeiLen3)
                NameL3Sei = SeiText3.PadRight(MaxSei)
                MeiText3 = CStr(CardRow(7)).Substring(SeiLen3, NameLen3 - SeiLen3)
                NameL3Mei = MeiText3.PadRight(MaxMei)
            End If
        Else
            NameL3Sei = ""
            NameL3Mei = ""
        End If

        Dim NameL4Sei, NameL4Mei, SeiText4, MeiText4 As String
        If CBool(CardRow(16)) = True Then
            Name4Kuuhaku = CStr(CardRow(8)).IndexOf("　")
            If Name4Kuuhaku = -1 Then
                SeiText4 = ""
                NameL4Sei = SeiText4.PadRight(MaxSei)
                MeiText4 = CStr(CardRow(8))
                NameL4Mei = MeiText4.PadRight(MaxMei)
            Else
                SeiText4 = CStr(CardRow(8)).Substring(0, SeiLen4)
                NameL4Sei = SeiText4.PadRight(MaxSei)
                MeiText4 = CStr(CardRow(8)).Substring(SeiLen4, NameLen4 - SeiLen4)
                NameL4Mei = MeiText4.PadRight(MaxMei)
            End If
        Else
            NameL4Sei = ""
            NameL4Mei = ""
        End If

        Dim NameL1, NameL2, NameL3, NameL4, BushoText, KatagakiText As String
        NameL1 = ""
        NameL2 = ""
        NameL3 = ""
        NameL4 = ""
        BushoText = ""
        KatagakiText = ""
        ' Only layout 1 passes the names through Henkan. With TateYoko outside 1 to 3, all lines
        ' stay empty.
        If TateYoko = 1 Then
            NameL1 = Henkan(NameL1Sei & NameL1Mei)
            NameL2 = Henkan(NameL2Sei & NameL2Mei)
            NameL3 = Henkan(NameL3Sei & NameL3Mei)
            NameL4 = Henkan(NameL4Sei & NameL4Mei)
            BushoText = Henkan(BushoMei)
            KatagakiText = Henkan(KatagakiMei)
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            NameL1 = NameL1Sei & NameL1Mei
            NameL2 = NameL2Sei & NameL2Mei
            NameL3 = NameL3Sei & NameL3Mei
            NameL4 = NameL4Sei & NameL4Mei
            BushoText = BushoMei
            KatagakiText = KatagakiMei
        End If

        ' Title offset in page units is CInt(9 * 1.2) = 11 per character, so 4 characters
        ' give 44. It is set back to 0 outside 会社名 mode, without a title, and for line
        ' counts other than 2 to 4.
        Dim KatagakiHaba As Integer = CInt(KatagakiFontSize * 1.2) * KatagakiLen
        ' Layout 1 writes the title vertically. Layouts 2 and 3 centre each character in its cell
        ' both ways.
        Dim KatagakiFormat As New StringFormat
        If TateYoko = 1 Then
            KatagakiFormat.FormatFlags = StringFormatFlags.DirectionRightToLeft Or StringFormatFlags.DirectionVertical
            KatagakiFormat.Alignment = StringAlignment.Center
            KatagakiFormat.LineAlignment = StringAlignment.Near
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            KatagakiFormat.Alignment = StringAlignment.Center
            KatagakiFormat.LineAlignment = StringAlignment.Center
        End If

        Dim KatagakiRect As Rectangle
        Dim KatagakiFont As New Font(ComboBox10.Text, KatagakiFontSize)
        If CheckBox19.Checked = True Then
            KatagakiFont = New Font(ComboBox10.Text, KatagakiFontSize, FontStyle.Bold)
        End If

        ' One title character is drawn per loop pass, for each character of KatagakiMei.
        Dim KatagakiKazu As Integer = KatagakiLen

        ' Title text is drawn one character per 9 * 1.4 = 12.6 step. This happens only in
        ' 会社名 mode with a title and with person 2 or 3 switched on. Longer texts start
        ' 1.5 units per character earlier.
        If NameType = "会社名" AndAlso KatagakiMei.Length > 0 Then
            If NameGyou = 2 Then
                If CBool(CardRow(14)) = True OrElse CBool(CardRow(15)) = True Then
                    If TateYoko = 1 Then
                        For i As Integer = 1 To KatagakiKazu
                            ' Title column in layout 1: 16 units wide, from NameStartX - NameHaba
                            ' / 2 - 7. The cells start 10 + 1.5 * KatagakiLen units above
                            ' NameStartY. For example, 4 characters start 16 units above it and
                            ' step 12.6 each.
                            KatagakiRect = New Rectangle(NameStartX - HardMarginX - NameHaba / 2 - 7 + DaiBaiai * 4, NameStartY - 10 - HardMarginY + KatagakiFontSize * 1.4 * (i - 1) + DaiZen * 4 - 1.5 * KatagakiLen, 16, KatagakiFontSize * 1.4)
                            e.Graphics.DrawString(KatagakiText.Substring(i - 1, 1), KatagakiFont, Brushes.Black, KatagakiRect, KatagakiFormat)
                        Next
                    ElseIf TateYoko > 1 Then
                        For i As Integer = 1 To KatagakiKazu
                            KatagakiRect = New Rectangle(NameStartX - 10 - HardMarginX + KatagakiFontSize * 1.4 * (i - 1) + DaiZen * 4 - 1.5 * KatagakiLen, NameStartY - HardMarginY + NameHaba + DaiBaiai * 4, KatagakiFontSize * 1.4, NameHaba)
                            e.Graphics.DrawString(KatagakiText.Substring(i - 1, 1), KatagakiFont, Brushes.Black, KatagakiRect, KatagakiFormat)
                        Next
                    End If
                End If
            ElseIf NameGyou = 3 Then
                If CBool(CardRow(14)) = True OrElse CBool(CardRow(15)) = True Then
                    If BushoMei.Length > 0 Then
                        If TateYoko = 1 Then
                            For i As Integer = 1 To KatagakiKazu
                                ' With a department, the title moves one full NameHaba left of
                                ' NameStartX.
                                KatagakiRect = New Rectangle(NameStartX - HardMarginX - NameHaba - 7 + DaiBaiai * 4, NameStartY - 10 - HardMarginY + KatagakiFontSize * 1.4 * (i - 1) + DaiZen * 4 - 1.5 * KatagakiLen, 16, KatagakiFontSize * 1.4)
                                e.Graphics.DrawString(KatagakiText.Substring(i - 1, 1), KatagakiFont, Brushes.Black, KatagakiRect, KatagakiFormat)
                            Next
                        ElseIf TateYoko > 1 Then
                            For i As Integer = 1 To KatagakiKazu
                                KatagakiRect = New Rectangle(NameStartX - 10 - HardMarginX + KatagakiFontSize * 1.4 * (i - 1) + DaiZen * 4 - 1.5 * KatagakiLen, NameStartY - HardMarginY + NameHaba * 2 + DaiBaiai * 4, KatagakiFontSize * 1.4, NameHaba)
                                e.Graphics.DrawString(KatagakiText.Substring(i - 1, 1), KatagakiFont, Brushes.Black, KatagakiRect, KatagakiFormat)
                            Next
                        End If
                    ElseIf BushoMei.Length = 0 Then
                        If TateYoko = 1 Then
                            For i As Integer = 1 To KatagakiKazu
                                ' Without a department, the title sits 7 units left of NameStartX.
                                KatagakiRect = New Rectangle(NameStartX - HardMarginX - 7 + DaiBaiai * 4, NameStartY - 10 - HardMarginY + KatagakiFontSize * 1.4 * (i - 1) + DaiZen * 4 - 1.5 * KatagakiLen, 16, KatagakiFontSize * 1.4)
                                e.Graphics.DrawString(KatagakiText.Substring(i - 1, 1), KatagakiFont, Brushes.Black, KatagakiRect, KatagakiFormat)
                            Next
                        ElseIf TateYoko > 1 Then
                            For i As Integer = 1 To KatagakiKazu
                                KatagakiRect = New Rectangle(NameStartX - 10 - HardMarginX + KatagakiFontSize * 1.4 * (i - 1) + DaiZen * 4 - 1.5 * KatagakiLen, NameStartY - HardMarginY + NameHaba + DaiBaiai * 4, KatagakiFontSize * 1.4, NameHaba)
                                e.Graphics.DrawString(KatagakiText.Substring(i - 1, 1), KatagakiFont, Brushes.Black, KatagakiRect, KatagakiFormat)
                            Next
                        End If
                    End If
                End If
            ElseIf NameGyou = 4 Then
                ' With 4 lines, the title goes half a width left in layout 1, or on person 3's row
                ' in layouts 2 and 3.
                If CBool(CardRow(14)) = True OrElse CBool(CardRow(15)) = True Then
                    If TateYoko = 1 Then
                        For i As Integer = 1 To KatagakiKazu
                            KatagakiRect = New Rectangle(NameStartX - HardMarginX - NameHaba / 2 - 7 + DaiBaiai * 4, NameStartY - 10 - HardMarginY + KatagakiFontSize * 1.4 * (i - 1) + DaiZen * 4 - 1.5 * KatagakiLen, 16, KatagakiFontSize * 1.4)
                            e.Graphics.DrawString(KatagakiText.Substring(i - 1, 1), KatagakiFont, Brushes.Black, KatagakiRect, KatagakiFormat)
                        Next
                    ElseIf TateYoko > 1 Then
                        For i As Integer = 1 To KatagakiKazu
                            ' GyouIti gives person 3's row here.
                            KatagakiRect = New Rectangle(NameStartX - 10 - HardMarginX + KatagakiFontSize * 1.4 * (i - 1) + DaiZen * 4 - 1.5 * KatagakiLen, NameStartY - HardMarginY + NameHaba * (GyouIti - 1) + DaiBaiai * 4, KatagakiFontSize * 1.4, NameHaba)
                            e.Graphics.DrawString(KatagakiText.Substring(i - 1, 1), KatagakiFont, Brushes.Black, KatagakiRect, KatagakiFormat)
                        Next
                    End If
                End If
            Else
                ' The title was not drawn, so the other lines need no room for it.
                KatagakiHaba = 0
            End If
        Else
            KatagakiHaba = 0
        End If

        ' NameKazu characters are drawn per line. NameWari is the same count and is used in
        ' the spacing divisor.
        Dim NameKazu As Integer = MaxSei + MaxMei
        Dim NameWari As Integer = MaxSei + MaxMei

        If NameKuuhaku = -1 OrElse NameType = "会社名" Then
            ' A single whole-name line is spread evenly over the span minus the honorific strip.
            If NameGyou = 1 Then
                Dim NameMozi As Integer = NameLen1
                If TateYoko = 1 Then
                    ' An empty name gives a zero-length loop, so the division by NameMozi
                    ' never runs.
                    For i As Integer = 1 To NameMozi
                        ' Each cell is (span - honorific strip) / NameMozi. For example, 600 - 101
                        ' over 5 characters gives 99.8 units per cell, starting at NameStartY.
                        NameRectL1 = New Rectangle(NameStartX - HardMarginX - NameHaba / 2 + DaiBaiai * 4, NameStartY - HardMarginY + (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / NameMozi * (i - 1) + DaiZen * 4, NameHaba, (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / NameMozi)
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawRectangle(Pens.Red, NameRectL1)
                        End If
                        e.Graphics.DrawString(NameL1.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL1, NameFormat)
                    Next
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    For i As Integer = 1 To NameMozi
                        ' The same spacing as layout 1, running along x with cells one NameHaba
                        ' high.
                        NameRectL1 = New Rectangle(NameStartX - HardMarginX + (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / NameMozi * (i - 1) + DaiZen * 4, NameStartY - HardMarginY + DaiBaiai * 4, (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / NameMozi, NameHaba)
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawRectangle(Pens.Red, NameRectL1)
                        End If
                        e.Graphics.DrawString(NameL1.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL1, NameFormat)
                    Next
                End If
            ElseIf NameGyou > 1 Then
                Dim NameMozi As Integer = NameLen1
                ' When more lines follow, the whole first line is set at 80 % size over 80 %
                ' of the span, and each cell starts half a cell early (i - 1.5).
                NameSize1 = NameSize1 * 0.8
                ' A separate font carries the reduced size. NameFont keeps the full size for the
                ' other lines.
                Dim NameFont1 As New Font(ComboBox10.Text, NameSize1)
                If CheckBox19.Checked = True Then
                    NameFont1 = New Font(ComboBox10.Text, NameSize1, FontStyle.Bold)
                End If
                If TateYoko = 1 Then
                    For i As Integer = 1 To NameMozi
                        ' For example, a 600 span at 80 % is 480. With NameSize1 16 and MaxKeishou
                        ' 2 the strip is 67.2, so 5 characters get 82.56 each, and the first cell
                        ' starts 41.28 units before NameStartY.
                        NameRectL1 = New Rectangle(NameStartX - HardMarginX - NameHaba / 2 + NameHaba / 2 * (NameGyou - 1) + DaiBaiai * 4, NameStartY - HardMarginY + ((NameEndY - NameStartY) * 0.8 - NameSize1 * MaxKeishou * 2.1) / NameMozi * (i - 1.5) + DaiZen * 4, NameHaba, ((NameEndY - NameStartY) * 0.8 - NameSize1 * MaxKeishou * 2.1) / NameMozi)
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawRectangle(Pens.Red, NameRectL1)
                        End If
                        e.Graphics.DrawString(NameL1.Substring(i - 1, 1), NameFont1, Brushes.Black, NameRectL1, NameFormat)
                    Next
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    For i As Integer = 1 To NameMozi
                        ' The same 80 % rule, running along x.
                        NameRectL1 = New Rectangle(NameStartX - HardMarginX + ((NameEndX - NameStartX) * 0.8 - NameSize1 * MaxKeishou * 2.1) / NameMozi * (i - 1.5) + DaiZen * 4, NameStartY - HardMarginY + DaiBaiai * 4, ((NameEndX - NameStartX) * 0.8 - NameSize1 * MaxKeishou * 2.1) / NameMozi, NameHaba)
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawRectangle(Pens.Red, NameRectL1)
                        End If
                        e.Graphics.DrawString(NameL1.Substring(i - 1, 1), NameFont1, Brushes.Black, NameRectL1, NameFormat)
                    Next
                End If
            End If
        ElseIf TateYoko = 1 Then
            ' Split first line: NameKazu cells, each two spacing units long, with given-name cells
            ' pulled back one unit.
            For i As Integer = 1 To NameKazu
                ' The span is cut into 2 * NameWari - 1 units and each character gets 2 units.
                ' Given-name characters move back one unit. The family part ends with the
                ' full-width space, so that space effectively takes one unit. Example: a
                ' family part of 2 characters plus the space and a 2-character given name give
                ' NameWari 5 and 9 units. Cells start at 0, 2, 4, then 5 and 7, and the last
                ' one ends exactly at 9.
                ZureT = IIf(i <= MaxSei, 0, (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1))
                NameRectL1 = New Rectangle(NameStartX - HardMarginX - NameHaba / 2 + NameHaba / 2 * (NameGyou - 1) + DaiBaiai * 4, NameStartY - HardMarginY + (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameHaba, (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2)
                If CheckBox8.Checked = True Then
                    e.Graphics.DrawRectangle(Pens.Red, NameRectL1)
                End If
                e.Graphics.DrawString(NameL1.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL1, NameFormat)
            Next
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            For i As Integer = 1 To NameKazu
                ZureT = IIf(i <= MaxSei, 0, (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1))
                NameRectL1 = New Rectangle(NameStartX - HardMarginX + (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameStartY - HardMarginY + DaiBaiai * 4, (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2, NameHaba)
                If CheckBox8.Checked = True Then
                    e.Graphics.DrawRectangle(Pens.Red, NameRectL1)
                End If
                e.Graphics.DrawString(NameL1.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL1, NameFormat)
            Next
        End If

        If TateYoko = 1 Then
            If NameType = "名前" OrElse BushoMei.Length = 0 Then
                If CBool(CardRow(14)) = True Then
                    For i As Integer = 1 To NameKazu
                        If NameKuuhaku = -1 AndAlso Name2Kuuhaku = -1 Then
                            ZureT = 0
                            ' When neither the first nor the second name has a space there is
                            ' no half gap. Start positions are then spread over a span one
                            ' unit shorter, while each cell keeps its full height.
                            ZureU = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ElseIf i <= MaxSei Then
                            ' Family cells keep their place.
                            ZureT = 0
                            ZureU = 0
                        Else
                            ZureT = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                            ZureU = 0
                        End If
                        ' Lines after the first start KatagakiHaba later and lose that much
                        ' length. This leaves room for the title text.
                        NameRectL2 = New Rectangle(NameStartX - HardMarginX - NameHaba + NameHaba / 2 * (NameGyou - 2) + DaiBaiai * 4, NameStartY + KatagakiHaba - HardMarginY + (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameHaba, (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2)
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawRectangle(Pens.Red, NameRectL2)
                        End If
                        e.Graphics.DrawString(NameL2.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL2, NameFormat)
                    Next
                End If
            ElseIf NameType = "会社名" AndAlso BushoMei.Length > 0 Then
                ' The 80 % size applies when other persons follow. The full size applies when the
                ' department is alone.
                Dim BushoFontS As New Font(ComboBox10.Text, CInt(BushoSize * 0.8))
                Dim BushoFont As New Font(ComboBox10.Text, BushoSize)
                If CheckBox19.Checked = True Then
                    BushoFontS = New Font(ComboBox10.Text, CInt(BushoSize * 0.8), FontStyle.Bold)
                End If
                If CheckBox19.Checked = True Then
                    BushoFont = New Font(ComboBox10.Text, BushoSize, FontStyle.Bold)
                End If
                ' BushoWari is kept at 2 or more, so 2 * BushoWari - 1 is at least 3.
                Dim BushoWari As Integer = BushoLen
                If BushoWari < 2 Then
                    BushoWari = 2
                End If
                Dim BushoKazu As Integer = BushoMei.Length
                For i As Integer = 1 To BushoKazu
                    ' One spacing unit for the department. In the 80 % case it is added to each
                    ' start, which moves the early half-cell start back by that amount.
                    ZureU = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (BushoWari * 2 - 1)
                    ' With other persons present, the department shrinks to 80 % size over
                    ' 80 % of the span, starting half a cell early. Alone, it is spread evenly
                    ' over the span minus the honorific strip.
                    If CBool(CardRow(14)) = True OrElse CBool(CardRow(15)) = True Then
                        ' Cells are ((span * 0.8) - strip) / BushoKazu long and start at i - 1.5.
                        NameRectL2 = New Rectangle(NameStartX - HardMarginX - NameHaba + NameHaba / 2 * (NameGyou - 2), NameStartY - HardMarginY + ((NameEndY - NameStartY) * 0.8 - BushoSize * MaxKeishou * 2.1) / BushoKazu * (i - 1.5) + ZureU, NameHaba, ((NameEndY - NameStartY) * 0.8 - BushoSize * MaxKeishou * 2.1) / BushoKazu)
                        e.Graphics.DrawString(BushoMei.Substring(i - 1, 1), BushoFontS, Brushes.Black, NameRectL2, NameFormat)
                    Else
                        ' Alone, the department spreads evenly over the span minus the honorific
                        ' strip, like a single whole name.
                        NameRectL2 = New Rectangle(NameStartX - HardMarginX - NameHaba + NameHaba / 2 * (NameGyou - 2), NameStartY - HardMarginY + (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / BushoKazu * (i - 1), NameHaba, (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / BushoKazu)
                        e.Graphics.DrawString(BushoMei.Substring(i - 1, 1), BushoFont, Brushes.Black, NameRectL2, NameFormat)
                    End If
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, NameRectL2)
                    End If
                Next
            End If
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            If NameType = "名前" OrElse BushoMei.Length = 0 Then
                If CBool(CardRow(14)) = True Then
                    For i As Integer = 1 To NameKazu
                        If NameKuuhaku = -1 AndAlso Name2Kuuhaku = -1 Then
                            ZureT = 0
                            ZureU = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ElseIf i <= MaxSei Then
                            ZureT = 0
                            ZureU = 0
                        Else
                            ZureT = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                            ZureU = 0
                        End If
                        ' Lines after the first are moved by KatagakiHaba along x, leaving room
                        ' for the title.
                        NameRectL2 = New Rectangle(NameStartX + KatagakiHaba - HardMarginX + (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameStartY - HardMarginY + NameHaba + DaiBaiai * 4, (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2, NameHaba)
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawRectangle(Pens.Red, NameRectL2)
                        End If
                        e.Graphics.DrawString(NameL2.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL2, NameFormat)
                    Next
                End If
            ElseIf NameType = "会社名" AndAlso BushoMei.Length > 0 Then
                ' Department fonts for layouts 2 and 3. They match layout 1's.
                Dim BushoFontS As New Font(ComboBox10.Text, CInt(BushoSize * 0.8))
                Dim BushoFont As New Font(ComboBox10.Text, BushoSize)
                If CheckBox19.Checked = True Then
                    BushoFontS = New Font(ComboBox10.Text, CInt(BushoSize * 0.8), FontStyle.Bold)
                End If
                If CheckBox19.Checked = True Then
                    BushoFont = New Font(ComboBox10.Text, BushoSize, FontStyle.Bold)
                End If
                Dim BushoWari As Integer = BushoLen
                If BushoWari < 2 Then
                    BushoWari = 2
                End If
                Dim BushoKazu As Integer = BushoMei.Length
                For i As Integer = 1 To BushoKazu
                    ' One spacing unit along x, added to each start in the 80 % case.
                    ZureU = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (BushoWari * 2 - 1)
                    If CBool(CardRow(14)) = True OrElse CBool(CardRow(15)) = True Then
                        NameRectL2 = New Rectangle(NameStartX - HardMarginX + ((NameEndX - NameStartX) * 0.8 - BushoSize * MaxKeishou * 2.1) / BushoKazu * (i - 1.5) + ZureU, NameStartY - HardMarginY + NameHaba, ((NameEndX - NameStartX) * 0.8 - BushoSize * MaxKeishou * 2.1) / BushoKazu, NameHaba)
                        e.Graphics.DrawString(BushoMei.Substring(i - 1, 1), BushoFontS, Brushes.Black, NameRectL2, NameFormat)
                    Else
                        NameRectL2 = New Rectangle(NameStartX - HardMarginX + (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / BushoKazu * (i - 1), NameStartY - HardMarginY + NameHaba, (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / BushoKazu, NameHaba)
                        e.Graphics.DrawString(BushoMei.Substring(i - 1, 1), BushoFont, Brushes.Black, NameRectL2, NameFormat)
                    End If
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, NameRectL2)
                    End If
                Next
            End If
        End If

        ' Person 3's placement depends on whether there are exactly 3 lines; see GyouIti. For
        ' persons 3 and 4 the given-name shift is left out when no line has a family part.
        If NameGyou = 3 Then
            If TateYoko = 1 Then
                If NameType = "名前" OrElse BushoMei.Length = 0 Then
                    If CBool(CardRow(15)) = True Then
                        For i As Integer = 1 To NameKazu
                            ' MaxSei 0 means no line has a family part. Starts are then spread
                            ' over one unit less and no given-name shift is applied.
                            If MaxSei = 0 Then
                                ZureT = 0
                                ZureU = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                            ElseIf i <= MaxSei Then
                                ZureT = 0
                                ZureU = 0
                            Else
                                ZureT = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                                ZureU = 0
                            End If
                            ' Person 3's column uses the same GyouIti placement as KeishouRect3.
                            NameRectL3 = New Rectangle(NameStartX - HardMarginX + NameHaba / 2 * 3 - NameHaba * GyouIti + DaiBaiai * 4, NameStartY + KatagakiHaba - HardMarginY + (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameHaba, (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2)
                            If CheckBox8.Checked = True Then
                                e.Graphics.DrawRectangle(Pens.Red, NameRectL3)
                            End If
                            e.Graphics.DrawString(NameL3.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL3, NameFormat)
                        Next
                    End If
                ElseIf NameType = "会社名" AndAlso BushoMei.Length > 0 AndAlso CBool(CardRow(14)) = True Then
                    For i As Integer = 1 To NameKazu
                        If NameKuuhaku = -1 AndAlso Name2Kuuhaku = -1 Then
                            ZureT = 0
                            ZureU = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ElseIf i <= MaxSei Then
                            ZureT = 0
                            ZureU = 0
                        Else
                            ZureT = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                            ZureU = 0
                        End If
                        NameRectL3 = New Rectangle(NameStartX - HardMarginX + NameHaba / 2 * 3 - NameHaba * GyouIti + DaiBaiai * 4, NameStartY + KatagakiHaba - HardMarginY + (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameHaba, (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2)
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawRectangle(Pens.Red, NameRectL3)
                        End If
                        ' Draws NameL2, person 2's text, in the third slot.
                        e.Graphics.DrawString(NameL2.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL3, NameFormat)
                    Next
                End If
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                If NameType = "名前" OrElse BushoMei.Length = 0 Then
                    If CBool(CardRow(15)) = True Then
                        For i As Integer = 1 To NameKazu
                            If MaxSei = 0 Then
                                ZureT = 0
                                ZureU = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                            ElseIf i <= MaxSei Then
                                ZureT = 0
                                ZureU = 0
                            Else
                                ZureT = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                                ZureU = 0
                            End If
                            NameRectL3 = New Rectangle(NameStartX + KatagakiHaba - HardMarginX + (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameStartY - HardMarginY + NameHaba * (GyouIti - 1) + DaiBaiai * 4, (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2, NameHaba)
                            If CheckBox8.Checked = True Then
                                e.Graphics.DrawRectangle(Pens.Red, NameRectL3)
                            End If
                            e.Graphics.DrawString(NameL3.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL3, NameFormat)
                        Next
                    End If
                ElseIf NameType = "会社名" AndAlso BushoMei.Length > 0 AndAlso CBool(CardRow(14)) = True Then
                    For i As Integer = 1 To NameKazu
                        If NameKuuhaku = -1 AndAlso Name2Kuuhaku = -1 Then
                            ZureT = 0
                            ZureU = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ElseIf i <= MaxSei Then
                            ZureT = 0
                            ZureU = 0
                        Else
                            ZureT = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                            ZureU = 0
                        End If
                        NameRectL3 = New Rectangle(NameStartX + KatagakiHaba - HardMarginX + (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameStartY - HardMarginY + NameHaba * (GyouIti - 1) + DaiBaiai * 4, (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2, NameHaba)
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawRectangle(Pens.Red, NameRectL3)
                        End If
                        e.Graphics.DrawString(NameL2.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL3, NameFormat)
                    Next
                End If
            End If
        ElseIf TateYoko = 1 Then
            ' With 2 or 4 lines, person 3 takes the column one NameHaba left of NameStartX.
            If NameType = "名前" OrElse BushoMei.Length = 0 Then
                If CBool(CardRow(15)) = True Then
                    For i As Integer = 1 To NameKazu
                        If MaxSei = 0 Then
                            ZureT = 0
                            ZureU = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ElseIf i <= MaxSei Then
                            ZureT = 0
                            ZureU = 0
                        Else
                            ZureT = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                            ZureU = 0
                        End If
                        ' Spacing and title offset are the same as in the 3-line case.
                        NameRectL3 = New Rectangle(NameStartX - HardMarginX - NameHaba + DaiBaiai * 4, NameStartY + KatagakiHaba - HardMarginY + (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameHaba, (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2)
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawRectangle(Pens.Red, NameRectL3)
                        End If
                        e.Graphics.DrawString(NameL3.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL3, NameFormat)
                    Next
                End If
            ElseIf NameType = "会社名" AndAlso BushoMei.Length > 0 AndAlso CBool(CardRow(14)) = True Then
                ' Company mode with a department and 2 or 4 lines: person 2 in that column.
                For i As Integer = 1 To NameKazu
                    If NameKuuhaku = -1 AndAlso Name2Kuuhaku = -1 Then
                        ZureT = 0
                        ZureU = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                    ElseIf i <= MaxSei Then
                        ZureT = 0
                        ZureU = 0
                    Else
                        ZureT = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ZureU = 0
                    End If
                    NameRectL3 = New Rectangle(NameStartX - HardMarginX - NameHaba + DaiBaiai * 4, NameStartY + KatagakiHaba - HardMarginY + (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameHaba, (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2)
                    ' No guide frame is drawn for this line.
                    e.Graphics.DrawString(NameL2.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL3, NameFormat)
                Next
            End If
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            ' Layouts 2 and 3, 2 or 4 lines: person 3 uses the GyouIti row.
            If NameType = "名前" OrElse BushoMei.Length = 0 Then
                If CBool(CardRow(15)) = True Then
                    For i As Integer = 1 To NameKazu
                        If MaxSei = 0 Then
                            ZureT = 0
                            ZureU = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ElseIf i <= MaxSei Then
                            ZureT = 0
                            ZureU = 0
                        Else
                            ZureT = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                            ZureU = 0
                        End If
                        NameRectL3 = New Rectangle(NameStartX + KatagakiHaba - HardMarginX + (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameStartY - HardMarginY + NameHaba * (GyouIti - 1) + DaiBaiai * 4, (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2, NameHaba)
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawRectangle(Pens.Red, NameRectL3)
                        End If
                        e.Graphics.DrawString(NameL3.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL3, NameFormat)
                    Next
                End If
            ElseIf NameType = "会社名" AndAlso BushoMei.Length > 0 AndAlso CBool(CardRow(14)) = True Then
                ' Company mode, layouts 2 and 3, 2 or 4 lines: person 2 on the GyouIti row.
                For i As Integer = 1 To NameKazu
                    If NameKuuhaku = -1 AndAlso Name2Kuuhaku = -1 Then
                        ZureT = 0
                        ZureU = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                    ElseIf i <= MaxSei Then
                        ZureT = 0
                        ZureU = 0
                    Else
                        ZureT = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ZureU = 0
                    End If
                    NameRectL3 = New Rectangle(NameStartX + KatagakiHaba - HardMarginX + (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameStartY - HardMarginY + NameHaba * (GyouIti - 1) + DaiBaiai * 4, (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2, NameHaba)
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, NameRectL3)
                    End If
                    e.Graphics.DrawString(NameL2.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL3, NameFormat)
                Next
            End If
        End If

        If TateYoko = 1 Then
            ' The last line: person 4 in name mode.
            If NameType = "名前" AndAlso CBool(CardRow(16)) = True Then
                For i As Integer = 1 To NameKazu
                    If MaxSei = 0 Then
                        ZureT = 0
                        ZureU = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                    ElseIf i <= MaxSei Then
                        ZureT = 0
                        ZureU = 0
                    Else
                        ZureT = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ZureU = 0
                    End If
                    ' The last column sits NameHaba / 2 * NameGyou left of NameStartX.
                    NameRectL4 = New Rectangle(NameStartX - HardMarginX - NameHaba / 2 * NameGyou + DaiBaiai * 4, NameStartY + KatagakiHaba - HardMarginY + (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameHaba, (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2)
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, NameRectL4)
                    End If
                    e.Graphics.DrawString(NameL4.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL4, NameFormat)
                Next
            ElseIf NameType = "会社名" AndAlso BushoMei.Length > 0 AndAlso CBool(CardRow(15)) = True Then
                ' Company mode with a department puts person 3 on the last line.
                For i As Integer = 1 To NameKazu
                    If MaxSei = 0 Then
                        ZureT = 0
                        ZureU = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                    ElseIf i <= MaxSei Then
                        ZureT = 0
                        ZureU = 0
                    Else
                        ZureT = (NameEndY - NameStartY - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ZureU = 0
                    End If
                    NameRectL4 = New Rectangle(NameStartX - HardMarginX - NameHaba / 2 * NameGyou + DaiBaiai * 4, NameStartY + KatagakiHaba - HardMarginY + (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameHaba, (NameEndY - NameStartY - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2)
                    ' Draws NameL3, person 3's text, in the last slot.
                    e.Graphics.DrawString(NameL3.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL4, NameFormat)
                Next
            End If
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            If NameType = "名前" AndAlso CBool(CardRow(16)) = True Then
                For i As Integer = 1 To NameKazu
                    If MaxSei = 0 Then
                        ZureT = 0
                        ZureU = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                    ElseIf i <= MaxSei Then
                        ZureT = 0
                        ZureU = 0
                    Else
                        ZureT = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ZureU = 0
                    End If
                    ' Title offset and spacing match the other person lines.
                    NameRectL4 = New Rectangle(NameStartX + KatagakiHaba - HardMarginX + (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameStartY - HardMarginY + NameHaba * (NameGyou - 1) + DaiBaiai * 4, (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2, NameHaba)
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, NameRectL4)
                    End If
                    e.Graphics.DrawString(NameL4.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL4, NameFormat)
                Next
            ElseIf NameType = "会社名" AndAlso BushoMei.Length > 0 AndAlso CBool(CardRow(15)) = True Then
                ' Company mode in layouts 2 and 3: person 3 on the last row.
                For i As Integer = 1 To NameKazu
                    If MaxSei = 0 Then
                        ZureT = 0
                        ZureU = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                    ElseIf i <= MaxSei Then
                        ZureT = 0
                        ZureU = 0
                    Else
                        ZureT = (NameEndX - NameStartX - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1)
                        ZureU = 0
                    End If
                    ' Same geometry as person 4's row above.
                    NameRectL4 = New Rectangle(NameStartX + KatagakiHaba - HardMarginX + (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1 - ZureU) / (NameWari * 2 - 1) * 2 * (i - 1) - ZureT + DaiZen * 4, NameStartY - HardMarginY + NameHaba * (NameGyou - 1) + DaiBaiai * 4, (NameEndX - NameStartX - KatagakiHaba - NameSize * MaxKeishou * 2.1) / (NameWari * 2 - 1) * 2, NameHaba)
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, NameRectL4)
                    End If
                    e.Graphics.DrawString(NameL3.Substring(i - 1, 1), NameFont, Brushes.Black, NameRectL4, NameFormat)
                Next
            End If
        End If

' Sender block. Besides the normal flow, it is also reached directly for back pages in two-sided
' envelope mode, for recipient names over 30 cells, and for the sender-only single record.
SashidashiStart:
        '差出人
        If Yousi = "Fuutou" Then
            ' On envelopes, odd pages in two-sided mode are fronts and get no sender. With
            ' both CheckBox9 and CheckBox10 off, envelopes never get a sender. Postcards
            ' always go on to the column 18 check below.
            If CheckBox9.Checked = True AndAlso PrintCountUp Mod 2 = 1 Then
                ' The front page ends here. PageKakunin then forces the back page to follow.
                GoTo PageKakunin
            End If
            If CheckBox9.Checked = False AndAlso CheckBox10.Checked = False Then
                ' Envelopes without a sender side end the page here.
                GoTo PageKakunin
            End If
        End If

        ' Column 17 holds the sender key. The text after its first three characters is read as
        ' a 1-based row number of the 差出人 table. It must be numeric and in range, or the
        ' lookup throws. For example, a tail of 2 reads Rows(1). The same column is compared
        ' with ComboBox12 by the sender filter.
        Dim SashiNo As String = CStr(CardRow(17)).Remove(0, 3)
        ' The lookup runs before column 18 is checked, so even rows that print no sender need a
        ' valid column 17. It also needs at least three characters, or Remove throws.
        SenderRow = DataSet1B.Tables("差出人").Rows(SashiNo - 1)

        ' NumericUpDown5 moves the sender postal block along y and NumericUpDown6 along x.
        Dim SashiZipZen As Single = NumericUpDown5.Value
        Dim SashiZipBaiai As Single = NumericUpDown6.Value

        ' Column 18 switches the sender block on for this row.
        If CBool(CardRow(18)) = True Then
            ' Frames (SZipRect) and text cells (SZipRectL). Text cells start 3 units lower.
            Dim SZipRect1 As Rectangle
            Dim SZipRectL1 As Rectangle
            Dim SZipRect2 As Rectangle
            Dim SZipRectL2 As Rectangle
            Dim SZipRect3 As Rectangle
            Dim SZipRectL3 As Rectangle
            Dim SZipRect4 As Rectangle
            Dim SZipRectL4 As Rectangle
            Dim SZipRect5 As Rectangle
            Dim SZipRectL5 As Rectangle
            Dim SZipRect6 As Rectangle
            Dim SZipRectL6 As Rectangle
            Dim SZipRect7 As Rectangle
            Dim SZipRectL7 As Rectangle
            Dim SHyphenRect As Rectangle
            Dim SHyphenRectL As Rectangle

            ' The sender postal code follows the same 7-character rule as the recipient's.
            If CStr(SenderRow(3)).Length = 7 Then
                ' On envelopes, boxes 2, 3 and 5 to 7 move left by 8 units per step. Postcard
                ' boxes at 0, 16, 32, 50, 66, 82, 98 become 0, 8, 16, 50, 58, 66, 74 on
                ' envelopes. The hyphen text at 32 is drawn only on envelopes. Its guide frame
                ' is drawn in both cases.
                Dim SZipSukima As Integer = IIf(Yousi = "Hagaki", 0, 8)
                ' Sender digits use the ComboBox9 face at size 9. CheckBox20 makes them bold.
                Dim SZipFont As New Font(ComboBox9.Text, 9)
                If CheckBox20.Checked = True Then
                    SZipFont = New Font(ComboBox9.Text, 9, FontStyle.Bold)
                End If

                Dim SZip1 As String = CStr(SenderRow(3)).Substring(0, 1)
                ' Box 1 is never shifted. Each box is 14 by 25.
                SZipRect1 = New Rectangle(SashiZipX - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4, 14, 25)
                SZipRectL1 = New Rectangle(SashiZipX - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4 + 3, 14, 25)
                Dim SZip2 As String = CStr(SenderRow(3)).Substring(1, 1)
                SZipRect2 = New Rectangle(SashiZipX + 16 - SZipSukima - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4, 14, 25)
                SZipRectL2 = New Rectangle(SashiZipX + 16 - SZipSukima - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4 + 3, 14, 25)
                Dim SZip3 As String = CStr(SenderRow(3)).Substring(2, 1)
                SZipRect3 = New Rectangle(SashiZipX + 32 - SZipSukima * 2 - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4, 14, 25)
                SZipRectL3 = New Rectangle(SashiZipX + 32 - SZipSukima * 2 - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4 + 3, 14, 25)
                Dim SZip4 As String = CStr(SenderRow(3)).Substring(3, 1)
                ' Box 4 at +50 is never shifted, so the gap in front of it grows on envelopes.
                SZipRect4 = New Rectangle(SashiZipX + 50 - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4, 14, 25)
                SZipRectL4 = New Rectangle(SashiZipX + 50 - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4 + 3, 14, 25)
                Dim SZip5 As String = CStr(SenderRow(3)).Substring(4, 1)
                SZipRect5 = New Rectangle(SashiZipX + 66 - SZipSukima - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4, 14, 25)
                SZipRectL5 = New Rectangle(SashiZipX + 66 - SZipSukima - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4 + 3, 14, 25)
                Dim SZip6 As String = CStr(SenderRow(3)).Substring(5, 1)
                SZipRect6 = New Rectangle(SashiZipX + 82 - SZipSukima * 2 - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4, 14, 25)
                SZipRectL6 = New Rectangle(SashiZipX + 82 - SZipSukima * 2 - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4 + 3, 14, 25)
                Dim SZip7 As String = CStr(SenderRow(3)).Substring(6, 1)
                SZipRect7 = New Rectangle(SashiZipX + 98 - SZipSukima * 3 - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4, 14, 25)
                SZipRectL7 = New Rectangle(SashiZipX + 98 - SZipSukima * 3 - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4 + 3, 14, 25)
                Dim SHyphen As String = "-"
                ' The hyphen cell stays at +32 and is not moved by SZipSukima.
                SHyphenRect = New Rectangle(SashiZipX + 32 - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4, 14, 25)
                SHyphenRectL = New Rectangle(SashiZipX + 32 - HardMarginX + SashiZipBaiai * 4, SashiZipY - HardMarginY + SashiZipZen * 4 + 3, 14, 25)

                ' On postcards the hyphen frame is drawn too, although its text is not.
                If CheckBox8.Checked = True Then
                    e.Graphics.DrawRectangle(Pens.Red, SZipRect1)
                    e.Graphics.DrawRectangle(Pens.Red, SZipRect2)
                    e.Graphics.DrawRectangle(Pens.Red, SZipRect3)
                    e.Graphics.DrawRectangle(Pens.Red, SZipRect4)
                    e.Graphics.DrawRectangle(Pens.Red, SZipRect5)
                    e.Graphics.DrawRectangle(Pens.Red, SZipRect6)
                    e.Graphics.DrawRectangle(Pens.Red, SZipRect7)
                    e.Graphics.DrawRectangle(Pens.Red, SHyphenRect)
                End If

                Dim SZipFormat As New StringFormat
                SZipFormat.Alignment = StringAlignment.Center    '横方向の文字位置
                SZipFormat.LineAlignment = StringAlignment.Near   '縦方向の文字位置

                e.Graphics.DrawString(SZip1, SZipFont, Brushes.Black, SZipRectL1, SZipFormat)
                e.Graphics.DrawString(SZip2, SZipFont, Brushes.Black, SZipRectL2, SZipFormat)
                e.Graphics.DrawString(SZip3, SZipFont, Brushes.Black, SZipRectL3, SZipFormat)
                e.Graphics.DrawString(SZip4, SZipFont, Brushes.Black, SZipRectL4, SZipFormat)
                e.Graphics.DrawString(SZip5, SZipFont, Brushes.Black, SZipRectL5, SZipFormat)
                e.Graphics.DrawString(SZip6, SZipFont, Brushes.Black, SZipRectL6, SZipFormat)
                e.Graphics.DrawString(SZip7, SZipFont, Brushes.Black, SZipRectL7, SZipFormat)
                ' Only envelopes get the printed hyphen.
                If Yousi = "Fuutou" Then
                    e.Graphics.DrawString(SHyphen, SZipFont, Brushes.Black, SHyphenRectL, SZipFormat)
                End If
            End If

            Dim SJuushoL1Ato As String
            Dim SJuushoL2Ato As String
            Dim SJuushoL3Ato As String

            SJuushoL1Ato = ""
            SJuushoL2Ato = ""
            SJuushoL3Ato = ""

            ' The sender address wraps at a fixed 19 characters. The split rules are the same
            ' as for the recipient, including ＠ as a forced break.
            Dim SJuushoMozi As Integer = 19

            ' Column 4 of the sender row is the address. Column 5 is its third line.
            Dim SJuushoLen As Integer = CStr(SenderRow(4)).Length
            Dim SJyou As Integer = CStr(SenderRow(4)).IndexOf("条")
            Dim SChou As Integer = CStr(SenderRow(4)).IndexOf("丁目")
            Dim SShi As Integer = CStr(SenderRow(4)).IndexOf("市")
            Dim SKu As Integer = CStr(SenderRow(4)).IndexOf("区")
            Dim STho As Integer = CStr(SenderRow(4)).IndexOf("町")
            Dim SMura As Integer = CStr(SenderRow(4)).IndexOf("村")
            Dim SGai As Integer = CStr(SenderRow(4)).IndexOf("＠")
            Dim SJuushoL2Len As Integer = CStr(SenderRow(5)).Length

            Dim SPlusSpace As String
            Dim SDaiFa As Integer

            ' The marker choice is the same as for the recipient, measured from 19.
            If Math.Abs(SJuushoMozi - SShi) < Math.Abs(SJuushoMozi - SKu) Then
                SDaiFa = SShi
                SPlusSpace = "市"
            Else
                SDaiFa = SKu
                SPlusSpace = "区"
            End If

            If Math.Abs(SJuushoMozi - SGai) < Math.Abs(SJuushoMozi - SDaiFa) Then
                SDaiFa = SGai
                SPlusSpace = "＠"
            ElseIf Math.Abs(SJuushoMozi - SChou) < Math.Abs(SJuushoMozi - SDaiFa) Then
                SDaiFa = SChou
                SPlusSpace = "丁目"
            ElseIf Math.Abs(SJuushoMozi - SJyou) < Math.Abs(SJuushoMozi - SDaiFa) Then
                SDaiFa = SJyou
                SPlusSpace = "条"
            ElseIf Math.Abs(SJuushoMozi - SMura) < Math.Abs(SJuushoMozi - SDaiFa) Then
                SDaiFa = SMura
                SPlusSpace = "村"
            ElseIf Math.Abs(SJuushoMozi - STho) < Math.Abs(SJuushoMozi - SDaiFa) Then
                SDaiFa = STho
                SPlusSpace = "町"
            End If

            ' CheckBox14 keeps the sender address on one line and removes the first ＠.
            If CheckBox14.Checked = True Then

                ' With CheckBox14, only the first ＠ is removed and the two parts are joined.
                If SGai <> -1 Then
                    Dim SAkiSpace As Integer = SGai
                    Dim SAkiLenn As Integer = SJuushoLen - SGai - 1

                    SJuushoL1Ato = CStr(SenderRow(4)).Substring(0, SAkiSpace) & CStr(SenderRow(4)).Substring(SAkiSpace + 1, SAkiLenn)
                    SJuushoL2Ato = ""
                Else
                    SJuushoL1Ato = CStr(SenderRow(4))
                    SJuushoL2Ato = ""
                End If

            Else

                If SGai <> -1 Then
                    Dim SAkiSpace As Integer = SGai
                    Dim SAkiLenn As Integer = SJuushoLen - SGai - 1

                    SJuushoL1Ato = CStr(SenderRow(4)).Substring(0, SAkiSpace)
                    SJuushoL2Ato = CStr(SenderRow(4)).Substring(SAkiSpace + 1, SAkiLenn)
                    ' 19 * 0.8 = 15.2 rounds to 15, so the second line is right-aligned in 15
                    ' cells.
                    SJuushoL2Ato = SJuushoL2Ato.PadLeft(SJuushoMozi * 0.8)

                ElseIf SJuushoLen < SJuushoMozi * 0.9 Then
                    ' 19 * 0.9 = 17.1, so addresses of up to 17 characters get the full-width
                    ' indent.
                    SJuushoL1Ato = "　" & CStr(SenderRow(4))
                    SJuushoL2Ato = ""

                ElseIf SJuushoLen < SJuushoMozi + 1 Then
                    ' Addresses of 18 or 19 characters print unchanged.
                    SJuushoL1Ato = CStr(SenderRow(4))
                    SJuushoL2Ato = ""

                ElseIf (SJyou + SChou + SShi + SKu + STho + SMura) = -6 Then
                    ' Without any of the six markers, the address stays on one line and the size
                    ' rule shrinks it.
                    SJuushoL1Ato = CStr(SenderRow(4))
                    SJuushoL2Ato = ""

                ElseIf SJuushoLen > SJuushoMozi Then
                    ' One-character markers stay on the first line, and 丁目 keeps both its
                    ' characters.
                    Dim SSpace1 As Integer = SDaiFa + 1
                    Dim SLenn1 As Integer = SJuushoLen - SDaiFa - 1

                    Dim SSpace2 As Integer = SDaiFa + 2
                    Dim SLenn2 As Integer = SJuushoLen - SDaiFa - 2

                    If SPlusSpace = "丁目" Then
                        SJuushoL1Ato = CStr(SenderRow(4)).Substring(0, SSpace2)
                        SJuushoL2Ato = CStr(SenderRow(4)).Substring(SSpace2, SLenn2)
                        SJuushoL2Ato = SJuushoL2Ato.PadLeft(SJuushoMozi * 0.8)
                    Else
                        SJuushoL1Ato = CStr(SenderRow(4)).Substring(0, SSpace1)
                        SJuushoL2Ato = CStr(SenderRow(4)).Substring(SSpace1, SLenn1)
                        SJuushoL2Ato = SJuushoL2Ato.PadLeft(SJuushoMozi * 0.8)
                    End If

                End If

            End If

            ' An empty column 5 gives no third sender line.
            If CStr(SenderRow(5)) = "" Then
                SJuushoL3Ato = ""
            ElseIf RadioButton19.Checked = True Then
                SJuushoL3Ato = "　　" & CStr(SenderRow(5))
            ElseIf RadioButton20.Checked = True Then
                ' Centring example: a 9-character line gives (19 - 9) / 2 + 9 = 14, so 5 spaces go
                ' in front.
                SJuushoL3Ato = CStr(SenderRow(5)).PadLeft((SJuushoMozi - SJuushoL2Len) / 2 + SJuushoL2Len)
            ElseIf RadioButton21.Checked = True Then
                ' Right-aligned in 15 cells, like the split second line.
                SJuushoL3Ato = CStr(SenderRow(5)).PadLeft(SJuushoMozi * 0.8)
            End If

            ' Longest sender line in characters, measured as for the recipient.
            Dim SJuushoMaxMozi As Integer = Math.Max(SJuushoL1Ato.Length, SJuushoLen - SJuushoL1Ato.Length)

            SJuushoMaxMozi = Math.Max(SJuushoMaxMozi, CStr(SenderRow(5)).Length + 2)

            ' The sender address starts at 8.5 in every orientation.
            Dim SJuushoSize As Single = 8.5

            If RadioButton12.Checked = True Then
                SJuushoSize = 8.5
            End If

            ' A short sender address keeps its size; there is no enlargement as on the
            ' recipient side. Only a line longer than 19 characters shrinks. For example, 24
            ' characters give 8.5 * 17 / 24 = 6.02.
            If SJuushoMaxMozi < SJuushoMozi * 0.8 Then
            ElseIf SJuushoMaxMozi > SJuushoMozi Then
                SJuushoSize = SJuushoSize * (SJuushoMozi - 2) / SJuushoMaxMozi
            End If

            ' The sender address uses the ComboBox10 face. CheckBox21 makes it bold.
            Dim SJuushoFont As New Font(ComboBox10.Text, SJuushoSize)

            If CheckBox21.Checked = True Then
                SJuushoFont = New Font(ComboBox10.Text, SJuushoSize, FontStyle.Bold)
            End If

            Dim SJuushoL1, SJuushoL2, SJuushoL3 As String

            ' Sender text conversion follows RadioButton10/11/12, while the rectangles below
            ' follow TateYoko.
            If RadioButton10.Checked = True And CheckBox16.Checked = False Then
                ' RadioButton10 rather than TateYoko picks Henkan here, and CheckBox16 turns all
                ' conversion off.
                SJuushoL1 = Henkan(SJuushoL1Ato)
                SJuushoL2 = Henkan(SJuushoL2Ato)
                SJuushoL3 = Henkan(SJuushoL3Ato)
            ElseIf (TateYoko = 2 Or TateYoko = 3) AndAlso CheckBox16.Checked = False Then
                SJuushoL1 = StrConv(SJuushoL1Ato, VbStrConv.Wide, 0)
                SJuushoL2 = StrConv(SJuushoL2Ato, VbStrConv.Wide, 0)
                SJuushoL3 = StrConv(SJuushoL3Ato, VbStrConv.Wide, 0)
            Else
                SJuushoL1 = SJuushoL1Ato
                SJuushoL2 = SJuushoL2Ato
                SJuushoL3 = SJuushoL3Ato
            End If

            ' NumericUpDown7 moves the sender address and name along y and NumericUpDown8 along x.
            Dim SJuushoZen As Single = NumericUpDown7.Value
            Dim SJuushoBaiai As Single = NumericUpDown8.Value

            Dim SRectL1 As Rectangle
            Dim SRectL2 As Rectangle
            Dim SRectL3 As Rectangle
            Dim SRectL23 As Rectangle

            If TateYoko = 1 Then
                ' Layout 1 slots are 245 long. L1 (55 wide) is only a guide frame.
                SRectL1 = New Rectangle(SashiJuushoX - HardMarginX + SJuushoBaiai * 4, SashiJuushoY - HardMarginY + SJuushoZen * 4, 55, 245)
                SRectL2 = New Rectangle(SashiJuushoX - HardMarginX + SJuushoBaiai * 4 + 22, SashiJuushoY - HardMarginY + SJuushoZen * 4, 30, 245)
                SRectL3 = New Rectangle(SashiJuushoX - HardMarginX + SJuushoBaiai * 4 + 8, SashiJuushoY - HardMarginY + SJuushoZen * 4, 30, 245)
                SRectL23 = New Rectangle(SashiJuushoX - HardMarginX + SJuushoBaiai * 4 - 6, SashiJuushoY - HardMarginY + SJuushoZen * 4, 30, 245)
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                ' In layouts 2 and 3 the slots become rows at +4, +18 and +32.
                SRectL1 = New Rectangle(SashiJuushoX - HardMarginX + SJuushoBaiai * 4, SashiJuushoY - HardMarginY + SJuushoZen * 4, 245, 55)
                SRectL2 = New Rectangle(SashiJuushoX - HardMarginX + SJuushoBaiai * 4, SashiJuushoY - HardMarginY + SJuushoZen * 4 + 4, 245, 30)
                SRectL3 = New Rectangle(SashiJuushoX - HardMarginX + SJuushoBaiai * 4, SashiJuushoY - HardMarginY + SJuushoZen * 4 + 18, 245, 30)
                SRectL23 = New Rectangle(SashiJuushoX - HardMarginX + SJuushoBaiai * 4, SashiJuushoY - HardMarginY + SJuushoZen * 4 + 32, 245, 30)
            End If

            Dim SJuushoFormat As New StringFormat
            SJuushoFormat.Alignment = StringAlignment.Near    '横方向の文字位置
            SJuushoFormat.LineAlignment = StringAlignment.Near   '縦方向の文字位置
            If TateYoko = 1 Then
                SJuushoFormat.FormatFlags = StringFormatFlags.DirectionRightToLeft Or StringFormatFlags.DirectionVertical
            End If

            ' CheckBox8 frames only the overall sender address area.
            If CheckBox8.Checked = True Then
                e.Graphics.DrawRectangle(Pens.Red, SRectL1)
            End If

            ' One sender line goes to the lowest slot L23. Two lines use L3 and L23, and three
            ' use L2, L3 and L23. In layout 1, L2 (+22) is the rightmost column, then L3 (+8),
            ' then L23 (-6).
            If SJuushoL2 = "" And SJuushoL3 = "" Then
                e.Graphics.DrawString(SJuushoL1, SJuushoFont, Brushes.Black, SRectL23, SJuushoFormat)
            ElseIf SJuushoL2 = "" And SJuushoL3 <> "" Then
                e.Graphics.DrawString(SJuushoL1, SJuushoFont, Brushes.Black, SRectL3, SJuushoFormat)
                e.Graphics.DrawString(SJuushoL3, SJuushoFont, Brushes.Black, SRectL23, SJuushoFormat)
            ElseIf SJuushoL2 <> "" And SJuushoL3 = "" Then
                e.Graphics.DrawString(SJuushoL1, SJuushoFont, Brushes.Black, SRectL3, SJuushoFormat)
                e.Graphics.DrawString(SJuushoL2, SJuushoFont, Brushes.Black, SRectL23, SJuushoFormat)
            Else
                e.Graphics.DrawString(SJuushoL1, SJuushoFont, Brushes.Black, SRectL2, SJuushoFormat)
                e.Graphics.DrawString(SJuushoL2, SJuushoFont, Brushes.Black, SRectL3, SJuushoFormat)
                e.Graphics.DrawString(SJuushoL3, SJuushoFont, Brushes.Black, SRectL23, SJuushoFormat)
            End If

            ' The sender's own name is column 2, and further persons are columns 6 to 8. Unlike
            ' the recipient, a person counts as present when its column is not empty.
            Dim SNameLen1 As Integer = CStr(SenderRow(2)).Length
            Dim SSeiLen1 As Integer = CStr(SenderRow(2)).IndexOf("　")
            Dim SMeiLen1 As Integer
            If SSeiLen1 <> -1 Then
                SSeiLen1 = SSeiLen1 + 1
                SMeiLen1 = SNameLen1 - SSeiLen1
            Else
                SSeiLen1 = 0
                SMeiLen1 = 0
            End If

            Dim SNameLen2 As Integer = CStr(SenderRow(6)).Length
            Dim SSeiLen2 As Integer = CStr(SenderRow(6)).IndexOf("　")
            Dim SMeiLen2 As Integer
            ' An empty person adds nothing to the widths.
            If CStr(SenderRow(6)) = "" Then
                SSeiLen2 = 0
                SMeiLen2 = 0
            ElseIf SSeiLen2 = -1 Then
                SSeiLen2 = SSeiLen1
                SMeiLen2 = SNameLen2
            Else
                SSeiLen2 = SSeiLen2 + 1
                SMeiLen2 = SNameLen2 - SSeiLen2
            End If

            Dim SNameLen3 As Integer = CStr(SenderRow(7)).Length
            Dim SSeiLen3 As Integer = CStr(SenderRow(7)).IndexOf("　")
            Dim SMeiLen3 As Integer
            If CStr(SenderRow(7)) = "" Then
                SSeiLen3 = 0
                SMeiLen3 = 0
            ElseIf SSeiLen3 = -1 Then
                SSeiLen3 = SSeiLen1
                SMeiLen3 = SNameLen3
            Else
                SSeiLen3 = SSeiLen3 + 1
                SMeiLen3 = SNameLen3 - SSeiLen3
            End If

            Dim SNameLen4 As Integer = CStr(SenderRow(8)).Length
            Dim SSeiLen4 As Integer = CStr(SenderRow(8)).IndexOf("　")
            Dim SMeiLen4 As Integer
            If CStr(SenderRow(8)) = "" Then
                SSeiLen4 = 0
                SMeiLen4 = 0
            ElseIf SSeiLen4 = -1 Then
                SSeiLen4 = SSeiLen1
                SMeiLen4 = SNameLen4
            Else
                SSeiLen4 = SSeiLen4 + 1
                SMeiLen4 = SNameLen4 - SSeiLen4
            End If

            Dim SMaxSei As Integer = 0
            Dim SMaxMei As Integer = 0
            Dim SMaxMoji As Integer = 0

            SMaxSei = Math.Max(SSeiLen1, SSeiLen2)
            SMaxSei = Math.Max(SMaxSei, SSeiLen3)
            SMaxSei = Math.Max(SMaxSei, SSeiLen4)
            SMaxMei = Math.Max(SMeiLen1, SMeiLen2)
            SMaxMei = Math.Max(SMaxMei, SMeiLen3)
            SMaxMei = Math.Max(SMaxMei, SMeiLen4)
            ' For example, a family part of 3 (space included) and a given part of 2 give 5 cells.
            SMaxMoji = SMaxSei + SMaxMei
            ' When no sender name contains a full-width space, SMaxMoji is 0 and falls back to
            ' the first name's length.
            If SMaxMoji = 0 Then
                SMaxMoji = SNameLen1
            End If

            Dim SGyou As Integer
            Dim SGyouKazu As Integer
            ' SGyou and SGyouKazu start by counting the non-empty persons 2 to 4.
            If CStr(SenderRow(6)) = "" Then
                SGyou = 0
                SGyouKazu = 0
            Else
                SGyou = 1
                SGyouKazu = 1
            End If
            If CStr(SenderRow(7)) <> "" Then
                SGyou = SGyou + 1
                SGyouKazu = SGyouKazu + 1
            End If
            If CStr(SenderRow(8)) <> "" Then
                SGyou = SGyou + 1
                SGyouKazu = SGyouKazu + 1
            End If

            ' An empty sender name ends the page here. This also keeps 131.25 / SMaxMoji below
            ' from running with SMaxMoji 0.
            If CStr(SenderRow(2)) = "" Then
                GoTo PageKakunin
            End If

            ' SGyou is the line count used for placement. It is at least 2 and forced to 2 by
            ' RadioButton12. SGyouKazu is the real number of lines.
            SGyou = SGyou + 1
            ' Adds the sender's own line to the real count.
            SGyouKazu = SGyouKazu + 1

            If SGyou = 1 Then
                SGyou = 2
            End If
            If RadioButton12.Checked = True Then
                SGyou = 2
            End If

            ' Example: 6 cells and 2 lines give 131.25 / 6 = 21.875, rounded to 22, against 17
            ' - 4 = 13. The smaller value, 13, is then capped to 12.
            Dim SSizeA As Integer = 131.25 / SMaxMoji
            Dim SSizeB As Integer = 17 - SGyou * 2
            Dim SNameSize As Integer = IIf(SSizeA < SSizeB, SSizeA, SSizeB)
            If SNameSize > 12 Then
                SNameSize = 12
            End If
            ' Line width is fixed here at 1.6 times the size. The 80 % reduction below does
            ' not change it.
            Dim SNameHaba As Integer = SNameSize * 1.6

            ' -1 selects the whole-name layout for the sender's first line.
            Dim SNameKuuhaku As Integer = CStr(SenderRow(2)).IndexOf("　")
            Dim SNameL1Sei, SNameL1Mei, SSeiText1, SMeiText1 As String
            If SNameKuuhaku = -1 Then
                ' Without a space, the whole name is one piece with no padding.
                SNameL1Sei = CStr(SenderRow(2))
                SNameL1Mei = ""
            Else
                ' The family part includes the full-width space, and both parts are padded to the
                ' widest line.
                SSeiText1 = CStr(SenderRow(2)).Substring(0, SSeiLen1)
                SNameL1Sei = SSeiText1.PadRight(SMaxSei)
                SMeiText1 = CStr(SenderRow(2)).Substring(SSeiLen1, SNameLen1 - SSeiLen1)
                SNameL1Mei = SMeiText1.PadRight(SMaxMei)
            End If

            Dim SNameL2Sei, SNameL2Mei, SSeiText2, SMeiText2 As String
            If CStr(SenderRow(6)) = "" Then
                SNameL2Sei = ""
                SNameL2Mei = ""
            Else
                Dim SName2Kuuhaku As Integer = CStr(SenderRow(6)).IndexOf("　")
                If SName2Kuuhaku = -1 Then
                    SSeiText2 = ""
                    SNameL2Sei = SSeiText2.PadRight(SMaxSei)
                    SMeiText2 = CStr(SenderRow(6))
                    SNameL2Mei = SMeiText2.PadRight(SMaxMei)
                Else
                    SSeiText2 = CStr(SenderRow(6)).Substring(0, SSeiLen2)
                    SNameL2Sei = SSeiText2.PadRight(SMaxSei)
                    SMeiText2 = CStr(SenderRow(6)).Substring(SSeiLen2, SNameLen2 - SSeiLen2)
                    SNameL2Mei = SMeiText2.PadRight(SMaxMei)
                End If
            End If

            Dim SNameL3Sei, SNameL3Mei, SSeiText3, SMeiText3 As String
            If CStr(SenderRow(7)) = "" Then
                SNameL3Sei = ""
                SNameL3Mei = ""
            Else
                Dim SName3Kuuhaku As Integer = CStr(SenderRow(7)).IndexOf("　")
                If SName3Kuuhaku = -1 Then
                    SSeiText3 = ""
                    SNameL3Sei = SSeiText3.PadRight(SMaxSei)
                    SMeiText3 = CStr(SenderRow(7))
                    SNameL3Mei = SMeiText3.PadRight(SMaxMei)
                Else
                    SSeiText3 = CStr(SenderRow(7)).Substring(0, SSeiLen3)
                    SNameL3Sei = SSeiText3.PadRight(SMaxSei)
                    SMeiText3 = CStr(SenderRow(7)).Substring(SSeiLen3, SNameLen3 - SSeiLen3)
                    SNameL3Mei = SMeiText3.PadRight(SMaxMei)
                End If
            End If

            Dim SNameL4Sei, SNameL4Mei, SSeiText4, SMeiText4 As String
            If CStr(SenderRow(8)) = "" Then
                SNameL4Sei = ""
                SNameL4Mei = ""
            Else
                Dim SName4Kuuhaku As Integer = CStr(SenderRow(8)).IndexOf("　")
                If SName4Kuuhaku = -1 Then
                    SSeiText4 = ""
                    SNameL4Sei = SSeiText4.PadRight(SMaxSei)
                    SMeiText4 = CStr(SenderRow(8))
                    SNameL4Mei = SMeiText4.PadRight(SMaxMei)
                Else
                    SSeiText4 = CStr(SenderRow(8)).Substring(0, SSeiLen4)
                    SNameL4Sei = SSeiText4.PadRight(SMaxSei)
                    SMeiText4 = CStr(SenderRow(8)).Substring(SSeiLen4, SNameLen4 - SSeiLen4)
                    SNameL4Mei = SMeiText4.PadRight(SMaxMei)
                End If
            End If

            Dim SNameL1, SNameL2, SNameL3, SNameL4 As String
            SNameL1 = ""
            SNameL2 = ""
            SNameL3 = ""
            SNameL4 = ""
            ' RadioButton10 uses Henkan. RadioButton11 or 12 keeps the text. With none checked,
            ' the sender names stay empty.
            If RadioButton10.Checked = True Then
                SNameL1 = Henkan(SNameL1Sei & SNameL1Mei)
                SNameL2 = Henkan(SNameL2Sei & SNameL2Mei)
                SNameL3 = Henkan(SNameL3Sei & SNameL3Mei)
                SNameL4 = Henkan(SNameL4Sei & SNameL4Mei)
            ElseIf RadioButton11.Checked = True OrElse RadioButton12.Checked = True Then
                SNameL1 = SNameL1Sei & SNameL1Mei
                SNameL2 = SNameL2Sei & SNameL2Mei
                SNameL3 = SNameL3Sei & SNameL3Mei
                SNameL4 = SNameL4Sei & SNameL4Mei
            End If

            ' Cells drawn per sender line. SNameWari may be raised below, SNameKazu is not.
            Dim SNameKazu As Integer = SMaxSei + SMaxMei
            Dim SNameWari As Integer = SMaxSei + SMaxMei

            ' The sender names use the ComboBox10 face. CheckBox22 makes them bold.
            Dim SNameFont As New Font(ComboBox10.Text, SNameSize)
            If CheckBox22.Checked = True Then
                SNameFont = New Font(ComboBox10.Text, SNameSize, FontStyle.Bold)
            End If

            Dim SNameFormat As New StringFormat
            ' Only layout 1 writes sender names vertically.
            If TateYoko = 1 Then
                SNameFormat.FormatFlags = StringFormatFlags.DirectionRightToLeft Or StringFormatFlags.DirectionVertical
                SNameFormat.Alignment = StringAlignment.Center
                SNameFormat.LineAlignment = StringAlignment.Near
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                SNameFormat.Alignment = StringAlignment.Center
                SNameFormat.LineAlignment = StringAlignment.Near
            End If

            Dim SNameNagasa As Integer
            ' Name span is 160 for up to 4 cells, plus 12.5 per cell from 5 to 7 (6 cells give
            ' 185), and 210 from 8 cells on. SNameWari is raised to 4 here, and that raised
            ' value feeds the spacing divisor below.
            If SNameWari < 8 Then
                ' A minimum of 4 keeps the span at 160 or more and the spacing divisor at 7 or
                ' more.
                If SNameWari < 4 Then
                    SNameWari = 4
                End If
                ' Assigning to an Integer rounds to even, so 5 cells give 172.5, stored as 172.
                SNameNagasa = 160 + (SNameWari - 4) * 12.5
            Else
                SNameNagasa = 210
            End If

            Dim SNameRect1 As Rectangle
            Dim SNameRect2 As Rectangle
            Dim SNameRect3 As Rectangle
            Dim SNameRect4 As Rectangle
            Dim SZure As Integer

            ' A sender name without a space is spread evenly. With more lines after it, it
            ' shrinks to 80 % size over 80 % of the span and starts half a cell early.
            If SNameKuuhaku = -1 Then
                ' A single whole-name sender line spreads evenly over SNameNagasa.
                If SGyouKazu = 1 Then
                    Dim SNameMozi As Integer = SNameLen1
                    If TateYoko = 1 Then
                        For i As Integer = 1 To SNameMozi
                            SNameRect1 = New Rectangle(SashiNameX - HardMarginX - SNameHaba / 2 + SNameHaba / 2 * (SGyou - 1) + SJuushoBaiai * 4, SashiNameY - HardMarginY + SNameNagasa / SNameMozi * (i - 1) + SJuushoZen * 4, SNameHaba + 5, SNameNagasa / SNameMozi)
                            If CheckBox8.Checked = True Then
                                e.Graphics.DrawRectangle(Pens.Red, SNameRect1)
                            End If
                            e.Graphics.DrawString(SNameL1.Substring(i - 1, 1), SNameFont, Brushes.Black, SNameRect1, SNameFormat)
                        Next
                    ElseIf TateYoko = 2 Or TateYoko = 3 Then
                        For i As Integer = 1 To SNameMozi
                            ' In layouts 2 and 3 the sender name starts 50 units below SashiNameY.
                            SNameRect1 = New Rectangle(SashiNameX - HardMarginX + SNameNagasa / SNameMozi * (i - 1) + SJuushoBaiai * 4, SashiNameY - HardMarginY + 50 + SJuushoZen * 4, SNameNagasa / SNameMozi, SNameHaba)
                            If CheckBox8.Checked = True Then
                                e.Graphics.DrawRectangle(Pens.Red, SNameRect1)
                            End If
                            e.Graphics.DrawString(SNameL1.Substring(i - 1, 1), SNameFont, Brushes.Black, SNameRect1, SNameFormat)
                        Next
                    End If
                ElseIf SGyouKazu > 1 Then
                    Dim SNameMozi As Integer = SNameLen1
                    ' The reduced size is rounded to an Integer, for example 12 * 0.8 = 9.6
                    ' becomes 10.
                    SNameSize = SNameSize * 0.8
                    Dim SNameFont1 As New Font(ComboBox10.Text, SNameSize)
                    If CheckBox22.Checked = True Then
                        SNameFont1 = New Font(ComboBox10.Text, SNameSize, FontStyle.Bold)
                    End If
                    If TateYoko = 1 Then
                        For i As Integer = 1 To SNameMozi
                            ' The 80 % span starts half a cell early, as in the recipient's
                            ' reduced first line.
                            SNameRect1 = New Rectangle(SashiNameX - HardMarginX - SNameHaba / 2 + SNameHaba / 2 * (SGyou - 1) + SJuushoBaiai * 4, SashiNameY - HardMarginY + SNameNagasa * 0.8 / SNameMozi * (i - 1.5) + SJuushoZen * 4, SNameHaba + 5, SNameNagasa * 0.8 / SNameMozi)
                            If CheckBox8.Checked = True Then
                                e.Graphics.DrawRectangle(Pens.Red, SNameRect1)
                            End If
                            e.Graphics.DrawString(SNameL1.Substring(i - 1, 1), SNameFont1, Brushes.Black, SNameRect1, SNameFormat)
                        Next
                    ElseIf TateYoko = 2 Or TateYoko = 3 Then
                        For i As Integer = 1 To SNameMozi
                            ' Same reduction along x, 50 units below SashiNameY.
                            SNameRect1 = New Rectangle(SashiNameX - HardMarginX + SNameNagasa * 0.8 / SNameMozi * (i - 1.5) + SJuushoBaiai * 4, SashiNameY - HardMarginY + 50 + SJuushoZen * 4, SNameNagasa * 0.8 / SNameMozi, SNameHaba)
                            If CheckBox8.Checked = True Then
                                e.Graphics.DrawRectangle(Pens.Red, SNameRect1)
                            End If
                            e.Graphics.DrawString(SNameL1.Substring(i - 1, 1), SNameFont1, Brushes.Black, SNameRect1, SNameFormat)
                        Next
                    End If
                End If
            ElseIf TateYoko = 1 Then
                For i As Integer = 1 To SNameKazu
                    ' Given-name characters move back one unit of SNameNagasa / (2 * SNameWari
                    ' - 1), as in the recipient spacing.
                    SZure = IIf(i <= SMaxSei, 0, SNameNagasa / (SNameWari * 2 - 1))
                    ' Cells are two units of SNameNagasa / (2 * SNameWari - 1) long.
                    SNameRect1 = New Rectangle(SashiNameX - HardMarginX - SNameHaba / 2 + SNameHaba / 2 * (SGyou - 1) + SJuushoBaiai * 4, SashiNameY - HardMarginY + SNameNagasa / (SNameWari * 2 - 1) * 2 * (i - 1) - SZure + SJuushoZen * 4, SNameHaba + 5, SNameNagasa / (SNameWari * 2 - 1) * 2)
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, SNameRect1)
                    End If
                    e.Graphics.DrawString(SNameL1.Substring(i - 1, 1), SNameFont, Brushes.Black, SNameRect1, SNameFormat)
                Next
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                For i As Integer = 1 To SNameKazu
                    SZure = IIf(i <= SMaxSei, 0, SNameNagasa / (SNameWari * 2 - 1))
                    ' Layouts 2 and 3 apply the same unit spacing along x.
                    SNameRect1 = New Rectangle(SashiNameX - HardMarginX + SNameNagasa / (SNameWari * 2 - 1) * 2 * (i - 1) - SZure + SJuushoBaiai * 4, SashiNameY - HardMarginY + 50 + SJuushoZen * 4, SNameNagasa / (SNameWari * 2 - 1) * 2, SNameHaba)
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, SNameRect1)
                    End If
                    e.Graphics.DrawString(SNameL1.Substring(i - 1, 1), SNameFont, Brushes.Black, SNameRect1, SNameFormat)
                Next
            End If

            ' An empty person 2 draws nothing. The person 3 and 4 checks below still run.
            If CStr(SenderRow(6)) = "" Then
            ElseIf TateYoko = 1 Then
                For i As Integer = 1 To SNameKazu
                    SZure = IIf(i <= SMaxSei, 0, SNameNagasa / (SNameWari * 2 - 1))
                    SNameRect2 = New Rectangle(SashiNameX - HardMarginX - SNameHaba + SNameHaba / 2 * (SGyou - 2) + SJuushoBaiai * 4, SashiNameY - HardMarginY + SNameNagasa / (SNameWari * 2 - 1) * 2 * (i - 1) - SZure + SJuushoZen * 4, SNameHaba + 5, SNameNagasa / (SNameWari * 2 - 1) * 2)
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, SNameRect2)
                    End If
                    e.Graphics.DrawString(SNameL2.Substring(i - 1, 1), SNameFont, Brushes.Black, SNameRect2, SNameFormat)
                Next
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                For i As Integer = 1 To SNameKazu
                    SZure = IIf(i <= SMaxSei, 0, SNameNagasa / (SNameWari * 2 - 1))
                    SNameRect2 = New Rectangle(SashiNameX - HardMarginX + SNameNagasa / (SNameWari * 2 - 1) * 2 * (i - 1) - SZure + SJuushoBaiai * 4, SashiNameY - HardMarginY + 70 + SJuushoZen * 4, SNameNagasa / (SNameWari * 2 - 1) * 2, SNameHaba)
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, SNameRect2)
                    End If
                    e.Graphics.DrawString(SNameL2.Substring(i - 1, 1), SNameFont, Brushes.Black, SNameRect2, SNameFormat)
                Next
            End If

            ' With RadioButton11 or 12, sender persons 3 and 4 are never drawn.
            If RadioButton11.Checked = True OrElse RadioButton12.Checked = True Then
                GoTo PageKakunin
            End If

            ' Person 3 moves into the second slot when person 2 is empty, as GyouIti does on the
            ' recipient side.
            Dim SGyouIti As Integer = IIf(CStr(SenderRow(6)) = "", 2, 3)

            ' An empty person 3 skips to person 4.
            If CStr(SenderRow(7)) = "" Then
            ElseIf SGyou = 3 Then
                For i As Integer = 1 To SNameKazu
                    SZure = IIf(i <= SMaxSei, 0, SNameNagasa / (SNameWari * 2 - 1))
                    ' x = SashiNameX + 1.5 * SNameHaba - SNameHaba * SGyouIti, the same stepping
                    ' as the recipient's third line.
                    SNameRect3 = New Rectangle(SashiNameX - HardMarginX + SNameHaba / 2 * 3 - SNameHaba * SGyouIti + SJuushoBaiai * 4, SashiNameY - HardMarginY + SNameNagasa / (SNameWari * 2 - 1) * 2 * (i - 1) - SZure + SJuushoZen * 4, SNameHaba + 5, SNameNagasa / (SNameWari * 2 - 1) * 2)
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, SNameRect3)
                    End If
                    e.Graphics.DrawString(SNameL3.Substring(i - 1, 1), SNameFont, Brushes.Black, SNameRect3, SNameFormat)
                Next
            Else
                For i As Integer = 1 To SNameKazu
                    SZure = IIf(i <= SMaxSei, 0, SNameNagasa / (SNameWari * 2 - 1))
                    ' With other line counts, person 3 sits one SNameHaba left of SashiNameX.
                    SNameRect3 = New Rectangle(SashiNameX - HardMarginX - SNameHaba + SJuushoBaiai * 4, SashiNameY - HardMarginY + SNameNagasa / (SNameWari * 2 - 1) * 2 * (i - 1) - SZure + SJuushoZen * 4, SNameHaba + 5, SNameNagasa / (SNameWari * 2 - 1) * 2)
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawRectangle(Pens.Red, SNameRect3)
                    End If
                    e.Graphics.DrawString(SNameL3.Substring(i - 1, 1), SNameFont, Brushes.Black, SNameRect3, SNameFormat)
                Next
            End If

            ' Person 4 takes the leftmost column, SNameHaba/2 * SGyou left of SashiNameX.
            If CStr(SenderRow(8)) = "" Then
                ' Without a person 4, the page goes straight to the look-ahead.
                GoTo PageKakunin
            End If

            For i As Integer = 1 To SNameKazu
                SZure = IIf(i <= SMaxSei, 0, SNameNagasa / (SNameWari * 2 - 1))
                SNameRect4 = New Rectangle(SashiNameX - HardMarginX - SNameHaba / 2 * SGyou + SJuushoBaiai * 4, SashiNameY - HardMarginY + SNameNagasa / (SNameWari * 2 - 1) * 2 * (i - 1) - SZure + SJuushoZen * 4, SNameHaba + 5, SNameNagasa / (SNameWari * 2 - 1) * 2)
                If CheckBox8.Checked = True Then
                    e.Graphics.DrawRectangle(Pens.Red, SNameRect4)
                End If
                e.Graphics.DrawString(SNameL4.Substring(i - 1, 1), SNameFont, Brushes.Black, SNameRect4, SNameFormat)
            Next
        End If

' Reached after any page, including the sender-only single record and the early exits from the
' sender block.
PageKakunin:
        ' A front page in two-sided envelope mode always has its sender side to follow,
        ' whatever rows remain.
        If Yousi = "Fuutou" AndAlso CheckBox9.Checked = True AndAlso PrintCountUp Mod 2 = 1 Then
            ' Two-sided envelope mode forces the back page after every front.
            NextPage = 1
        Else
            ' Looks ahead so the job ends right after the last printable row instead of
            ' emitting an empty page. CardNo is 1-based and Rows() is 0-based, so Rows(CardNo)
            ' is the row after the current one. NextPage becomes 1 as soon as column 1 is
            ' true, but a filter miss keeps the scan going. Reaching CardCount sets NextPage back
            ' to 0.
            NextRow = CardNo
            ' Scans forward until it finds a printable row or reaches CardCount.
            Do
                ' NextRow is 0-based, so NextRow = CardCount means the current row was the last
                ' one.
                If NextRow >= CardCount Then
                    NextPage = 0
                    Exit Do
                End If

                ' Outside range mode this is the next row itself.
                NextCardRow = Tbl1A.Rows(NextRow)
                If RadioButton3.Checked = True Then
                    ' Range mode reads with the same offset as the main loop. The next CardNo,
                    ' d + 1, maps to Rows(d + SSeitoStart - 1).
                    NextCardRow = Tbl1A.Rows(NextRow + SSeitoStart - 1)
                End If

                ' A row whose column 1 is false is passed over without any filter test.
                If CBool(NextCardRow(1)) = False Then
                    NextRow = NextRow + 1
                Else
                    ' NextPage is set before the filter tests. A filtered row moves on, and
                    ' reaching CardCount sets NextPage back to 0.
                    NextPage = 1
                    If RadioButton9.Checked = True AndAlso ComboBox12.Text <> CStr(NextCardRow(17)) Then
                        NextRow = NextRow + 1
                    ElseIf RadioButton4.Checked = True AndAlso ComboBox7.Text.Substring(0, 1) <> CStr(NextCardRow(19)) Then
                        NextRow = NextRow + 1
                    Else
                        ' A row that passes every test exists, so another page follows.
                        Exit Do
                    End If
                End If
            Loop
        End If

' Reached from the look-ahead and by the direct jump when no row is left.
PageEnd:
        ' This is the only place PrintCountUp is reset. When no page follows, it goes back to
        ' 1 so the next job starts at the first row.
        If NextPage = 1 Then
            ' Advancing the counter here makes the next PrintPage call start its search at the
            ' following position.
            e.HasMorePages = True
            PrintCountUp = PrintCountUp + 1
        Else
            e.HasMorePages = False
            ' A new job, preview or print, starts again at position 1.
            PrintCountUp = 1
        End If

    End Sub

End Class
