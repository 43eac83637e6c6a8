' Draws a live preview of one postcard or envelope from a selected row of Tbl1A straight onto a
' picture box: the 速達 mark, an envelope label, the recipient postal code, the recipient name block
' with honorifics, joint names, Busyo and title, the recipient address and, for paper other than
' Fuutou, the sender postal code, names and address. Hyouji2 turns twenty layout values that
' Hairetu leaves in an array into pixel boxes using fixed factors such as 0.775, and it sizes
' fonts from character counts so that longer texts shrink. Each part paints its own box white
' before drawing, so a new call overwrites the previous preview in place rather than clearing the
' whole picture. The result depends on form state that is read on every call: TateYoko, Yousi and
' many check boxes, radio buttons and combo boxes. A preview can also write defaults back into the
' row when its columns 21 to 23 hold DBNull.
Option Explicit On
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs straight through in a fixed order: 速達 mark, envelope label, recipient postal code, name
    ''' area (honorifics, title and up to four name lines), recipient address, then the sender
    ''' postal code, sender names and sender address. Every part reads the same CardRow and the
    ''' pixel values worked out near the start, and most parts draw only into a box they have just
    ''' filled white. It returns early on a zero Idrow1, unreadable TextBox26 text, a missing row, a
    ''' padded name length above 60, or an envelope.
    ''' </summary>
    Sub Hyouji2() '表示

        ' i is the one loop counter shared by every For loop in the method. Each loop sets it
        ' afresh, so no value carries over from one loop to the next.
        Dim i As Integer
        Dim CardGraphics As Graphics

        ' An Idrow1 of 0 makes the method return before anything is read or drawn. The picture box
        ' keeps whatever was painted last, because nothing here erases it.
        If Idrow1 = 0 Then
            Exit Sub
        End If

        Dim DataN2 As Integer
        Dim CardRow, SenderRow As DataRow

        Try

            ' CInt accepts any text Visual Basic can read as a number and rounds fractions half to
            ' even, so "7.5" selects row 8. Empty, non-numeric or overflowing text throws and ends
            ' up in the handler below.
            DataN2 = CInt(TextBox26.Text)

        Catch ex As Exception
            ' The handler beeps and shows a message but leaves the current preview as it is. No
            ' Graphics object exists yet at this point, so there is nothing to dispose.
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
            MessageBox.Show("無効なファイルです")
            Exit Sub
        End Try

        Try
            ' TextBox26 holds a 1-based row number, hence DataN2 - 1. A value of 0, a negative
            ' value or one past the last row throws here, and the method returns silently, without
            ' the beep and message used for unreadable text.
            CardRow = Tbl1A.Rows(DataN2 - 1)
        Catch ex As Exception
            Exit Sub
        End Try

        ' Most of these layout values become pixels by adding a small offset (10, 12, 13, 14 or
        ' 25) and multiplying by 0.775. The sender postal code x uses 0.8, and some lengths use
        ' 0.76 or 0.78. Every Double result stored in an Integer or passed to a Rectangle is
        ' rounded half to even.
        Dim ShortSide, LongSide, Yubin_Yk, Yubin_Ty, Jyusyo_Yk, Jyusyo_Ty, Atena_X1, Atena_Y1, Atena_X2, Atena_Y2 As Integer
        Dim Yusibangou_Yk, Yusibangou_Ty, SasiJyusyo_Yk, SasiJyusyo_Ty, Sasidasi_Yk, Sasidasi_Ty, Jyusyo_Nagasa, Jyusyo_Mojisuu, Sokutatu_Yk, Sokutatu_Ty As Integer
        Dim Yoko_Px, Tate_Px As Integer

        Dim HairetuNum() As Integer = {0, 0}
        ' HairetuNum is handed to Hairetu and then read back by index 0 to 19, so all twenty
        ' layout values below come from that call.
        Hairetu(HairetuNum)

        ' The index order is fixed. Indexes 0 and 1 are the short and long side, 2 and 3 the
        ' recipient postal code x and y, and 4 and 5 the recipient address box. Indexes 6 to 9 are
        ' the two corners of the name area, and 10 to 15 the sender postal code, sender address
        ' and sender name positions. Index 16 is the address box length, 17 the target characters
        ' per address line, and 19 the y of an extra band cleared together with the 速達 mark.
        ShortSide = HairetuNum(0)
        LongSide = HairetuNum(1)
        Yubin_Yk = HairetuNum(2)
        Yubin_Ty = HairetuNum(3)
        Jyusyo_Yk = HairetuNum(4)
        Jyusyo_Ty = HairetuNum(5)
        Atena_X1 = HairetuNum(6)
        Atena_Y1 = HairetuNum(7)
        Atena_X2 = HairetuNum(8)
        Atena_Y2 = HairetuNum(9)
        Yusibangou_Yk = HairetuNum(10)
        Yusibangou_Ty = HairetuNum(11)
        SasiJyusyo_Yk = HairetuNum(12)
        SasiJyusyo_Ty = HairetuNum(13)
        Sasidasi_Yk = HairetuNum(14)
        Sasidasi_Ty = HairetuNum(15)
        Jyusyo_Nagasa = HairetuNum(16)
        Jyusyo_Mojisuu = HairetuNum(17)
        Sokutatu_Yk = HairetuNum(18)
        Sokutatu_Ty = HairetuNum(19)

        ' CInt rounds half to even. Example: ShortSide = 100 gives 319 + 29/6 = 323.83, so 324. Every
        ' horizontal position of the 速達 image and of the envelope text is taken from this value.
        Yoko_Px = CInt(ShortSide * 3.19 - (ShortSide - 129) / 6)

        ' Same rounding. Example: LongSide = 100 gives 317 + 67/7 = 326.57, so 327.
        Tate_Px = CInt(LongSide * 3.17 - (LongSide - 167) / 7)

        ' KP2Prv decides where the preview goes: while KP2Prv is hidden it goes to this form's
        ' PictureBox1, and while it is visible to the PictureBox1 on KP2Prv. Every later call
        ' draws on CardGraphics, so changing this choice moves the whole preview.
        If KP2Prv.Visible = False Then
            ' CreateGraphics draws straight onto the control and keeps nothing. The next repaint
            ' of the control erases this preview unless the method runs again. CardGraphics is disposed
            ' at each way out below.
            CardGraphics = PictureBox1.CreateGraphics
        Else
            CardGraphics = KP2Prv.PictureBox1.CreateGraphics
        End If

        '速達
        Dim 速達zu As Image
        速達zu = My.Resources.速達

        ' The mark is 180 by 10 pixels and ends 32 pixels before Yoko_Px. With Yoko_Px = 324 it
        ' spans x 112 to 292. Hagaki puts it at y 15 and any other Yousi at y 30. TateYoko values
        ' other than 1, 2 and 3 draw no mark.
        If CheckBox24.Checked = True Then
            If TateYoko = 1 Or TateYoko = 3 Then
                If Yousi = "Hagaki" Then
                    CardGraphics.DrawImage(速達zu, Yoko_Px - 212, 15, 180, 10)
                Else
                    CardGraphics.DrawImage(速達zu, Yoko_Px - 212, 30, 180, 10)
                End If
            ElseIf TateYoko = 2 Then
                速達zu.RotateFlip(RotateFlipType.Rotate90FlipNone)
                ' RotateFlip above turns the image held in 速達zu a quarter turn, so the size given
                ' here is swapped to 10 by 180. In TateYoko 2 the x comes from Tate_Px and the y
                ' from Yoko_Px, the reverse of the other layouts.
                CardGraphics.DrawImage(速達zu, Tate_Px - 40, Yoko_Px - 212, 10, 180)
            End If
        ElseIf CheckBox24.Checked = False Then
            ' With the box unchecked, the spot where the image would be is painted white, so a
            ' mark from an earlier preview does not remain. The second fill also clears the band
            ' at Sokutatu_Ty.
            If TateYoko = 1 Or TateYoko = 3 Then
                If Yousi = "Hagaki" Then
                    CardGraphics.FillRectangle(Brushes.White, Yoko_Px - 212, 15, 180, 10)
                Else
                    CardGraphics.FillRectangle(Brushes.White, Yoko_Px - 212, 30, 180, 10)
                End If

                CardGraphics.FillRectangle(Brushes.White, Yoko_Px - 212, Sokutatu_Ty, 180, 10)
            ElseIf TateYoko = 2 Then
                ' The TateYoko 2 clear uses the same rotated box as the drawing above, so
                ' unchecking CheckBox24 paints over exactly the area the mark took.
                CardGraphics.FillRectangle(Brushes.White, Tate_Px - 40, Yoko_Px - 212, 10, 180)
            End If
        End If


        ' ComboBox20's text is drawn only on an envelope. An empty box still clears the label
        ' area, with the same rectangles the drawing branch clears, so removing the text leaves
        ' nothing behind.
        If Yousi = "Fuutou" Then

            If ComboBox20.Text = "" Then
                If TateYoko = 1 Then
                    ' Integer assignment rounds half to even. Example: Tate_Px = 327 gives
                    ' 163.5, so 164.
                    Dim TextY As Integer = Tate_Px / 2
                    ' The fourth argument is a height, so the white box starts at TextY - 3 and
                    ' runs TextY + 3 pixels down. With Tate_Px = 327 it covers y 161 to 328.
                    CardGraphics.FillRectangle(Brushes.White, 12, TextY - 3, 48, TextY + 3)
                ElseIf TateYoko = 2 Then
                    ' The width CInt(Tate_Px / 2 + 3) also rounds half to even: Tate_Px = 327
                    ' gives 166.5, so the box is 166 wide.
                    CardGraphics.FillRectangle(Brushes.White, 0, Yoko_Px - 63, CInt(Tate_Px / 2 + 3), 48)
                ElseIf TateYoko = 3 Then
                    CardGraphics.FillRectangle(Brushes.White, 0, Tate_Px - 63, Yoko_Px, 48)
                End If
            Else

                ' Each label character gets 25 pixels along the text direction, so the frame and
                ' the text box grow with the text. Four characters give a 100-pixel run.
                Dim TextLen As Integer = ComboBox20.Text.Length
                Dim TextRectT1 As Rectangle = Nothing
                Dim TextRectTH As Rectangle = Nothing

                If TateYoko = 1 Then
                    Dim TextY As Integer = Tate_Px / 2
                    CardGraphics.FillRectangle(Brushes.White, 12, TextY - 3, 48, TextY + 3)

                    ' In TateYoko 1 both boxes start at TextY and run TextLen * 25 downwards. The
                    ' text box sits 7 pixels left of the frame and is 2 pixels narrower.
                    TextRectT1 = New Rectangle(15, TextY, 40, TextLen * 25)
                    TextRectTH = New Rectangle(8, TextY, 38, TextLen * 25)

                ElseIf TateYoko = 2 Then
                    ' The text run ends at half of Tate_Px. Example: Tate_Px = 327 and 4
                    ' characters give 163.5 - 100 = 63.5, stored as 64.
                    Dim TextX As Integer = Tate_Px / 2 - TextLen * 25
                    Dim TextY As Integer = Yoko_Px - 60
                    CardGraphics.FillRectangle(Brushes.White, 0, TextY - 3, CInt(Tate_Px / 2 + 3), 48)

                    TextRectT1 = New Rectangle(TextX, TextY, TextLen * 25, 35)
                    ' The text box starts 6 pixels below its frame and is 4 pixels taller, so the
                    ' string sits lower inside the frame. The TateYoko 3 boxes use the same
                    ' offsets.
                    TextRectTH = New Rectangle(TextX, TextY + 6, TextLen * 25, 39)

                ElseIf TateYoko = 3 Then
                    ' Centres the text across the width. Example: Yoko_Px = 324 and 4
                    ' characters give (324 - 100) / 2 = 112.
                    Dim TextX As Integer = (Yoko_Px - TextLen * 25) / 2
                    Dim TextY As Integer = Tate_Px - 60
                    CardGraphics.FillRectangle(Brushes.White, 0, TextY - 3, Yoko_Px, 48)

                    TextRectT1 = New Rectangle(TextX, TextY, TextLen * 25, 35)
                    TextRectTH = New Rectangle(TextX, TextY + 6, TextLen * 25, 39)
                End If

                Dim sf As New StringFormat()
                sf.Alignment = StringAlignment.Center              '中央揃え(表示位置の水平位置)
                sf.LineAlignment = StringAlignment.Near
                ' CType(-1, StringFormatFlags) sets every flag bit at once, DirectionVertical and
                ' DirectionRightToLeft among them. So in TateYoko 1 the label runs vertically,
                ' while the other layouts keep the default horizontal flags.
                If TateYoko = 1 Then sf.FormatFlags = CType(-1, StringFormatFlags)
                ' ComboBox10 names the font family for the label, names, honorifics, title, Busyo
                ' and both addresses. Only the postal code digits use ComboBox9.
                Dim TextFont As New Font(ComboBox10.Text, 14)

                ' RadioButton5 draws the label in red and RadioButton6 in black; with neither
                ' checked the area stays white. CheckBox25 adds a frame in the same colour, 2
                ' pixels wide for red and 1 pixel for black.
                If RadioButton5.Checked = True Then
                    If CheckBox25.Checked Then CardGraphics.DrawRectangle(New Pen(Color.Red, 2), TextRectT1)
                    CardGraphics.DrawString(ComboBox20.Text, TextFont, Brushes.Red, TextRectTH, sf)
                ElseIf RadioButton6.Checked = True Then
                    If CheckBox25.Checked Then CardGraphics.DrawRectangle(Pens.Black, TextRectT1)
                    CardGraphics.DrawString(ComboBox20.Text, TextFont, Brushes.Black, TextRectTH, sf)
                End If
            End If
        End If


        '宛先郵便番号
        Dim Yubinbangou As String

        ' Column 3 of the row is the recipient postal code, read as text. Its cells are cleared
        ' whatever it holds, and digits are drawn only when it is exactly 7 characters long.
        Yubinbangou = CStr(CardRow(3))

        Dim sFormat1B3 As New StringFormat
        Dim Yubin_Rec1 As Rectangle = Nothing
        Dim waku_rec1 As Rectangle = Nothing
        Dim Yubin_Rec2 As Rectangle = Nothing
        Dim waku_rec2 As Rectangle = Nothing
        Dim Yubin_Rec3 As Rectangle = Nothing
        Dim waku_rec3 As Rectangle = Nothing
        Dim Yubin_Rec4 As Rectangle = Nothing
        Dim waku_rec4 As Rectangle = Nothing
        Dim Yubin_Rec5 As Rectangle = Nothing
        Dim waku_rec5 As Rectangle = Nothing
        Dim Yubin_Rec6 As Rectangle = Nothing
        Dim waku_rec6 As Rectangle = Nothing
        Dim Yubin_Rec7 As Rectangle = Nothing
        Dim waku_rec7 As Rectangle = Nothing
        Dim Hyphen_Rec As Rectangle = Nothing


        ' Rectangle takes Integers, so each Double here is rounded half to even. Example: Yubin_Yk
        ' = 100 gives 112 * 0.775 = 86.8, so cell 1 starts at x 87, and cell 4 at 86.8 + 66.5 =
        ' 153.3, so 153. The steps 22, 21, 23.5, 20.5, 21.5 and 20.5 leave the widest gap between
        ' cells 3 and 4, where the hyphen bar is placed at offset 61.
        If TateYoko = 1 Or TateYoko = 3 Then
            Yubin_Rec1 = New Rectangle((Yubin_Yk + 12) * 0.775, (Yubin_Ty + 14) * 0.775 + 3, 14, 20)
            Yubin_Rec2 = New Rectangle((Yubin_Yk + 12) * 0.775 + 22, (Yubin_Ty + 14) * 0.775 + 3, 14, 20)
            Yubin_Rec3 = New Rectangle((Yubin_Yk + 12) * 0.775 + 43, (Yubin_Ty + 14) * 0.775 + 3, 14, 20)
            Yubin_Rec4 = New Rectangle((Yubin_Yk + 12) * 0.775 + 66.5, (Yubin_Ty + 14) * 0.775 + 3, 14, 20)
            Yubin_Rec5 = New Rectangle((Yubin_Yk + 12) * 0.775 + 87, (Yubin_Ty + 14) * 0.775 + 3, 14, 20)
            Yubin_Rec6 = New Rectangle((Yubin_Yk + 12) * 0.775 + 108.5, (Yubin_Ty + 14) * 0.775 + 3, 14, 20)
            Yubin_Rec7 = New Rectangle((Yubin_Yk + 12) * 0.775 + 129, (Yubin_Ty + 14) * 0.775 + 3, 14, 20)
            ' Each frame starts 1.55 pixels left of its digit cell (2 units times 0.775) and about
            ' 4.5 pixels higher. The first three frames are 4 by 6 pixels larger than their cells
            ' and the last four only 2 by 4. The last four frames also start 0.775 pixels lower
            ' than the first three.
            waku_rec1 = New Rectangle((Yubin_Yk + 10) * 0.775, (Yubin_Ty + 12) * 0.775, 18, 26)
            waku_rec2 = New Rectangle((Yubin_Yk + 10) * 0.775 + 22, (Yubin_Ty + 12) * 0.775, 18, 26)
            waku_rec3 = New Rectangle((Yubin_Yk + 10) * 0.775 + 43, (Yubin_Ty + 12) * 0.775, 18, 26)
            waku_rec4 = New Rectangle((Yubin_Yk + 10) * 0.775 + 66.5, (Yubin_Ty + 13) * 0.775, 16, 24)
            waku_rec5 = New Rectangle((Yubin_Yk + 10) * 0.775 + 87, (Yubin_Ty + 13) * 0.775, 16, 24)
            waku_rec6 = New Rectangle((Yubin_Yk + 10) * 0.775 + 108.5, (Yubin_Ty + 13) * 0.775, 16, 24)
            waku_rec7 = New Rectangle((Yubin_Yk + 10) * 0.775 + 129, (Yubin_Ty + 13) * 0.775, 16, 24)
            Hyphen_Rec = New Rectangle((Yubin_Yk + 10) * 0.775 + 61, (Yubin_Ty + 25) * 0.775, 5, 1)

        ElseIf TateYoko = 2 Then
            ' TateYoko 2 stacks the same seven cells down the y axis: x stays fixed, the steps go
            ' to y, and each cell is 20 wide and 14 tall. The hyphen bar becomes a 1 by 5 mark
            ' between the third and fourth cells.
            Yubin_Rec1 = New Rectangle((Yubin_Yk + 12) * 0.775, (Yubin_Ty + 14) * 0.775 - 2, 20, 14)
            Yubin_Rec2 = New Rectangle((Yubin_Yk + 12) * 0.775, (Yubin_Ty + 14) * 0.775 + 20, 20, 14)
            Yubin_Rec3 = New Rectangle((Yubin_Yk + 12) * 0.775, (Yubin_Ty + 14) * 0.775 + 41, 20, 14)
            Yubin_Rec4 = New Rectangle((Yubin_Yk + 12) * 0.775, (Yubin_Ty + 14) * 0.775 + 64, 20, 14)
            Yubin_Rec5 = New Rectangle((Yubin_Yk + 12) * 0.775, (Yubin_Ty + 14) * 0.775 + 85, 20, 14)
            Yubin_Rec6 = New Rectangle((Yubin_Yk + 12) * 0.775, (Yubin_Ty + 14) * 0.775 + 106, 20, 14)
            Yubin_Rec7 = New Rectangle((Yubin_Yk + 12) * 0.775, (Yubin_Ty + 14) * 0.775 + 127, 20, 14)
            waku_rec1 = New Rectangle((Yubin_Yk + 10) * 0.775, (Yubin_Ty + 12) * 0.775 - 2, 26, 18)
            waku_rec2 = New Rectangle((Yubin_Yk + 10) * 0.775, (Yubin_Ty + 12) * 0.775 + 19, 26, 18)
            waku_rec3 = New Rectangle((Yubin_Yk + 10) * 0.775, (Yubin_Ty + 12) * 0.775 + 41, 26, 18)
            waku_rec4 = New Rectangle((Yubin_Yk + 10) * 0.775, (Yubin_Ty + 12) * 0.775 + 64, 24, 16)
            waku_rec5 = New Rectangle((Yubin_Yk + 10) * 0.775, (Yubin_Ty + 12) * 0.775 + 85, 24, 16)
            waku_rec6 = New Rectangle((Yubin_Yk + 10) * 0.775, (Yubin_Ty + 12) * 0.775 + 106, 24, 16)
            waku_rec7 = New Rectangle((Yubin_Yk + 10) * 0.775, (Yubin_Ty + 12) * 0.775 + 127, 24, 16)
            Hyphen_Rec = New Rectangle((Yubin_Yk + 26) * 0.775, (Yubin_Ty + 12) * 0.775 + 59, 1, 5)
        End If


        ' The cells are cleared before the length test, so an old code disappears even when the
        ' new one is not drawn.
        CardGraphics.FillRectangle(Brushes.White, Yubin_Rec1)
        CardGraphics.FillRectangle(Brushes.White, Yubin_Rec2)
        CardGraphics.FillRectangle(Brushes.White, Yubin_Rec3)
        CardGraphics.FillRectangle(Brushes.White, Yubin_Rec4)
        CardGraphics.FillRectangle(Brushes.White, Yubin_Rec5)
        CardGraphics.FillRectangle(Brushes.White, Yubin_Rec6)
        CardGraphics.FillRectangle(Brushes.White, Yubin_Rec7)

        ' Each cell gets one character, taken left to right by Substring. Any other length leaves
        ' the cleared cells empty.
        If Yubinbangou.Length = 7 Then
            Dim Yubin_Font As New Font(ComboBox9.Text, 10)
            ' CheckBox17 swaps in a bold font of the same family and the same 10-point size.
            If CheckBox17.Checked = True Then Yubin_Font = New Font(ComboBox9.Text, 10, FontStyle.Bold)
            Dim Yubin1, Yubin2, Yubin3, Yubin4, Yubin5, Yubin6, Yubin7 As String
            Yubin1 = Yubinbangou.Substring(0, 1)
            Yubin2 = Yubinbangou.Substring(1, 1)
            Yubin3 = Yubinbangou.Substring(2, 1)

            Yubin4 = Yubinbangou.Substring(3, 1)
            Yubin5 = Yubinbangou.Substring(4, 1)
            Yubin6 = Yubinbangou.Substring(5, 1)
            Yubin7 = Yubinbangou.Substring(6, 1)

            ' CheckBox8 turns on red layout outlines throughout the preview: these digit cells,
            ' the name area, the address box and the sender boxes.
            If CheckBox8.Checked = True Then
                CardGraphics.DrawRectangle(Pens.Red, Yubin_Rec1)
                CardGraphics.DrawRectangle(Pens.Red, Yubin_Rec2)
                CardGraphics.DrawRectangle(Pens.Red, Yubin_Rec3)
                CardGraphics.DrawRectangle(Pens.Red, Yubin_Rec4)
                CardGraphics.DrawRectangle(Pens.Red, Yubin_Rec5)
                CardGraphics.DrawRectangle(Pens.Red, Yubin_Rec6)
                CardGraphics.DrawRectangle(Pens.Red, Yubin_Rec7)
            End If

            sFormat1B3.Alignment = StringAlignment.Center              '中央揃え(表示位置の水平位置)
            sFormat1B3.LineAlignment = StringAlignment.Near
            ' The two flags are distinct bits, so adding them gives the same value as Or. Only
            ' TateYoko 2 lays each digit out vertically; the other layouts keep the glyphs
            ' horizontal and centred in each cell.
            If TateYoko = 2 Then sFormat1B3.FormatFlags = StringFormatFlags.DirectionVertical + StringFormatFlags.DirectionRightToLeft

            CardGraphics.DrawString(Yubin1, Yubin_Font, Brushes.Black, Yubin_Rec1, sFormat1B3)
            CardGraphics.DrawString(Yubin2, Yubin_Font, Brushes.Black, Yubin_Rec2, sFormat1B3)
            CardGraphics.DrawString(Yubin3, Yubin_Font, Brushes.Black, Yubin_Rec3, sFormat1B3)
            CardGraphics.DrawString(Yubin4, Yubin_Font, Brushes.Black, Yubin_Rec4, sFormat1B3)
            CardGraphics.DrawString(Yubin5, Yubin_Font, Brushes.Black, Yubin_Rec5, sFormat1B3)
            CardGraphics.DrawString(Yubin6, Yubin_Font, Brushes.Black, Yubin_Rec6, sFormat1B3)
            CardGraphics.DrawString(Yubin7, Yubin_Font, Brushes.Black, Yubin_Rec7, sFormat1B3)
        End If

        ' The frames and the hyphen bar are drawn only on an envelope, and after the digits, so
        ' their strokes lie over any digit that reaches the cell edge. The first three frames use
        ' 2-pixel pens and the rest 1.5-pixel pens.
        If Yousi = "Fuutou" Then
            CardGraphics.DrawRectangle(New Pen(Color.Crimson, 2), waku_rec1)
            CardGraphics.DrawRectangle(New Pen(Color.Crimson, 2), waku_rec2)
            CardGraphics.DrawRectangle(New Pen(Color.Crimson, 2), waku_rec3)
            CardGraphics.DrawRectangle(New Pen(Color.Crimson, 1.5), waku_rec4)
            CardGraphics.DrawRectangle(New Pen(Color.Crimson, 1.5), waku_rec5)
            CardGraphics.DrawRectangle(New Pen(Color.Crimson, 1.5), waku_rec6)
            CardGraphics.DrawRectangle(New Pen(Color.Crimson, 1.5), waku_rec7)
            CardGraphics.DrawRectangle(New Pen(Color.Crimson, 1.5), Hyphen_Rec)
        End If


        '宛名
        Dim NameType, Busyo, Katagaki As String

        ' Columns 21, 22 and 23 hold the name type, Busyo and Katagaki. A DBNull is replaced in
        ' the local copy and also written back into CardRow, so showing a preview changes the row:
        ' the name type becomes 名前 and the other two become empty text.
        If Not IsDBNull(CardRow(21)) Then
            NameType = CardRow(21)
        Else
            NameType = "名前"
            CardRow(21) = "名前"
        End If
        If Not IsDBNull(CardRow(22)) Then
            Busyo = CardRow(22)
        Else
            Busyo = ""
            CardRow(22) = ""
        End If
        If Not IsDBNull(CardRow(23)) Then
            Katagaki = CardRow(23)
        Else
            Katagaki = ""
            CardRow(23) = ""
        End If

        Dim Mojisuu, KeisyoSuu, SeiSuu, MeiSuu As Integer
        Dim Rensya1_Mojisuu, Rensya1_SeiSuu, Rensya1_MeiSuu, Rensya1_KeisyoSuu As Integer
        Dim Rensya2_Mojisuu, Rensya2_SeiSuu, Rensya2_MeiSuu, Rensya2_KeisyoSuu As Integer
        Dim Rensya3_Mojisuu, Rensya3_SeiSuu, Rensya3_MeiSuu, Rensya3_KeisyoSuu As Integer
        Dim BusyoSuu, KatagakiSuu As Integer
        Dim NameGyou, MaxSei, MaxMei, MaxKeisyo, MaxMoji, MaxMoji1, MaxMojiK As Integer
        Dim Bairitu, SizeA1, SizeA2, SizeA3 As Integer
        Dim SizeB1, SizeB2, SizeB3 As Integer
        Dim NameSize, NameSize1, BusyoSize As Integer
        Dim KatagakiMojiDaiki, NameHaba As Integer

        ' Mojisuu counts every character of the main name in column 2, including the full-width
        ' space between its two parts.
        Mojisuu = CStr(CardRow(2)).Length
        ' Column 10 is the main honorific. An empty honorific counts as 1 and a one-character
        ' honorific as 2, so a one-character honorific gets as much room as a two-character one.
        ' Longer honorifics count their own length.
        If CStr(CardRow(10)) = "" Then
            KeisyoSuu = 1
        ElseIf CStr(CardRow(10)).Length = 1 Then
            KeisyoSuu = 2
        Else
            KeisyoSuu = CStr(CardRow(10)).Length
        End If

        ' SeiSuu becomes the surname length including the full-width space that follows it. The
        ' name is split this way only when NameType is "名前". A company name is treated as one
        ' run, with both counts 0.
        SeiSuu = CStr(CardRow(2)).IndexOf("　")
        If NameType = "名前" AndAlso SeiSuu <> -1 Then
            SeiSuu = SeiSuu + 1
            MeiSuu = Mojisuu - SeiSuu
        Else
            SeiSuu = 0
            MeiSuu = 0
        End If

        ' Columns 6, 7 and 8 hold up to three joint names, 11, 12 and 13 their honorifics, and 14,
        ' 15 and 16 the flags that switch them on. A joint name without a full-width space takes
        ' the main SeiSuu as its surname count and its whole length as its given-name count, so it
        ' lines up after the main surname. Example: a main SeiSuu of 3 and a 2-character joint
        ' name give 3 and 2.
        Rensya1_Mojisuu = CStr(CardRow(6)).Length
        Rensya1_SeiSuu = CStr(CardRow(6)).IndexOf("　")
        ' When the flag is off, all three counts are 0, so a name still stored in the column does
        ' not affect the sizes below.
        If CBool(CardRow(14)) Then
            Rensya1_KeisyoSuu = CStr(CardRow(11)).Length
            If Rensya1_SeiSuu = -1 Then
                Rensya1_SeiSuu = SeiSuu
                Rensya1_MeiSuu = Rensya1_Mojisuu
            Else
                Rensya1_SeiSuu = Rensya1_SeiSuu + 1
                Rensya1_MeiSuu = Rensya1_Mojisuu - Rensya1_SeiSuu
            End If
        Else
            Rensya1_SeiSuu = 0
            Rensya1_MeiSuu = 0
            Rensya1_KeisyoSuu = 0
        End If

        ' The same rules apply to the second joint name, from columns 7, 12 and 15.
        Rensya2_Mojisuu = CStr(CardRow(7)).Length
        Rensya2_SeiSuu = CStr(CardRow(7)).IndexOf("　")
        If CBool(CardRow(15)) Then
            Rensya2_KeisyoSuu = CStr(CardRow(12)).Length
            If Rensya2_SeiSuu = -1 Then
                Rensya2_SeiSuu = SeiSuu
                Rensya2_MeiSuu = Rensya2_Mojisuu
            Else
                Rensya2_SeiSuu = Rensya2_SeiSuu + 1
                Rensya2_MeiSuu = Rensya2_Mojisuu - Rensya2_SeiSuu
            End If
        Else
            Rensya2_SeiSuu = 0
            Rensya2_MeiSuu = 0
            Rensya2_KeisyoSuu = 0
        End If

        ' The same rules apply to the third joint name, from columns 8, 13 and 16. Whether it is
        ' drawn also depends on NameType, but its counts enter the maxima whenever column 16 is
        ' on.
        Rensya3_Mojisuu = CStr(CardRow(8)).Length
        Rensya3_SeiSuu = CStr(CardRow(8)).IndexOf("　")
        If CBool(CardRow(16)) Then
            Rensya3_KeisyoSuu = CStr(CardRow(13)).Length
            If Rensya3_SeiSuu = -1 Then
                Rensya3_SeiSuu = SeiSuu
                Rensya3_MeiSuu = Rensya3_Mojisuu
            Else
                Rensya3_SeiSuu = Rensya3_SeiSuu + 1
                Rensya3_MeiSuu = Rensya3_Mojisuu - Rensya3_SeiSuu
            End If
        Else
            Rensya3_SeiSuu = 0
            Rensya3_MeiSuu = 0
            Rensya3_KeisyoSuu = 0
        End If

        BusyoSuu = Busyo.Length
        KatagakiSuu = Katagaki.Length
        ' NameGyou counts the name columns or lines: one per joint name flagged in columns 14 to 16.
        ' The third joint name counts only for "名前". A "会社名" entry with a Busyo text gets one
        ' more.
        NameGyou = IIf(CBool(CardRow(14)), 1, 0)
        If CBool(CardRow(15)) Then NameGyou = NameGyou + 1
        If CBool(CardRow(16)) AndAlso NameType = "名前" Then NameGyou = NameGyou + 1
        If NameType = "会社名" AndAlso Busyo.Length > 0 Then NameGyou = NameGyou + 1
        ' Both branches add one, so NameGyou is at least 1 from here on, whatever column 1 holds.
        NameGyou = IIf(CBool(CardRow(1)), NameGyou + 1, NameGyou + 1)
        MaxSei = 0 : MaxMei = 0 : MaxMoji = 0 : MaxMoji1 = 0 : MaxMojiK = 0 : MaxKeisyo = 0
        ' MaxSei is the longest surname and MaxMei the longest given name over all shown names. MaxKeisyo is
        ' the longest honorific. Padding every name to MaxSei + MaxMei lines up surnames and given names
        ' across columns.
        MaxSei = Max(SeiSuu, Rensya1_SeiSuu) '1行目の大きい方
        MaxSei = Max(MaxSei, Rensya2_SeiSuu)
        MaxSei = Max(MaxSei, Rensya3_SeiSuu)
        MaxMei = Max(MeiSuu, Rensya1_MeiSuu) '2行目の大きい方
        MaxMei = Max(MaxMei, Rensya2_MeiSuu)
        MaxMei = Max(MaxMei, Rensya3_MeiSuu)
        MaxKeisyo = Max(KeisyoSuu, Rensya1_KeisyoSuu)
        MaxKeisyo = Max(MaxKeisyo, Rensya2_KeisyoSuu)
        MaxKeisyo = Max(MaxKeisyo, Rensya3_KeisyoSuu)
        ' MaxMoji is the padded name length plus the honorific slot. A value over 60 stops the
        ' preview here: the 速達 area, the envelope label and the postal code are already drawn, but
        ' the name area is neither cleared nor redrawn.
        MaxMoji = MaxSei + MaxMei + MaxKeisyo
        If MaxMoji > 60 Then CardGraphics.Dispose() : Exit Sub
        ' With one line and no surname split, MaxSei and MaxMei are both 0, so the sum would hold
        ' only the honorific. Example: a 6-character company name with an empty honorific gives 0
        ' + 0 + 1 = 1, raised here to 7.
        If MaxMoji < Mojisuu + KeisyoSuu AndAlso NameGyou = 1 Then MaxMoji = Mojisuu + KeisyoSuu
        ' MaxMoji1 lets a long main name widen the basis for NameSize1, which sizes a company name
        ' shown with further lines. MaxMojiK does the same with the Busyo length for BusyoSize.
        MaxMoji1 = IIf(MaxMoji < Mojisuu, Mojisuu, MaxMoji)
        MaxMojiK = IIf(MaxMoji < BusyoSuu, BusyoSuu, MaxMoji)
        ' Stored as Integer, so the scale rounds half to even. Example: ShortSide = 150 gives 2, and
        ' 250 also gives 2. IIf evaluates both arms, but division by 100 cannot fail.
        Bairitu = IIf(ShortSide < 100, 1, ShortSide / 100)

        If TateYoko = 1 Then
            ' MaxMoji, MaxMoji1 and MaxMojiK are all at least 1, because KeisyoSuu is at least 1, so these
            ' divisions cannot divide by zero. Example: a 400-unit span, MaxMoji = 10 and Bairitu =
            ' 1 give 400 * 0.775 / 10 * 0.5 = 15.5, stored as 16.
            SizeA1 = (Atena_Y2 - Atena_Y1) * 0.775 / MaxMoji * 0.5 * Bairitu
            SizeA2 = (Atena_Y2 - Atena_Y1) * 0.775 / MaxMoji1 * 0.5 * Bairitu
            SizeA3 = (Atena_Y2 - Atena_Y1) * 0.775 / MaxMojiK * 0.5 * Bairitu
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            ' The other layouts measure the span along x, between Atena_X1 and Atena_X2, with the
            ' same formula.
            SizeA1 = (Atena_X2 - Atena_X1) * 0.775 / MaxMoji * 0.5 * Bairitu
            SizeA2 = (Atena_X2 - Atena_X1) * 0.775 / MaxMoji1 * 0.5 * Bairitu
            SizeA3 = (Atena_X2 - Atena_X1) * 0.775 / MaxMojiK * 0.5 * Bairitu
        End If

        ' This caps the font size by column count. Example: NameGyou = 2, ShortSide = 100 and Bairitu =
        ' 1 give (23 - 4) * 1 * 1 = 19. The three caps use the same formula and differ only in the
        ' value they are compared with.
        SizeB1 = (23 - NameGyou * 2) * (ShortSide * 0.01) * Bairitu
        SizeB2 = (23 - NameGyou * 2) * (ShortSide * 0.01) * Bairitu
        SizeB3 = (23 - NameGyou * 2) * (ShortSide * 0.01) * Bairitu
        ' The smaller of the fit and the cap wins, so a short name in a long area stops at the cap
        ' and a long name shrinks with the fit. Example: SizeA1 = 16 and SizeB1 = 19 give a
        ' NameSize of 16.
        NameSize = IIf(SizeA1 < SizeB1, SizeA1, SizeB1)
        NameSize1 = IIf(SizeA2 < SizeB2, SizeA2, SizeB2)
        BusyoSize = IIf(SizeA3 < SizeB3, SizeA3, SizeB3)

        ' The title font is fixed at 7 points, whatever the name size.
        KatagakiMojiDaiki = 7
        ' NameHaba is the width of one name column and also the step between columns or lines.
        ' Example: NameSize 16 gives 28.
        NameHaba = NameSize * 1.75

        Dim NameFont As Font
        NameFont = New Font(ComboBox10.Text, NameSize)
        ' CheckBox19 makes the names, honorifics, title and Busyo bold.
        If CheckBox19.Checked = True Then NameFont = New Font(ComboBox10.Text, NameSize, FontStyle.Bold)

        Dim sFormatNamae As New StringFormat
        Dim Sei_Kugiri As Integer
        Dim Mado2_Daikei As Rectangle
        ' Sei_Kugiri is the position of the first full-width space in the main name, or -1 when
        ' there is none. It decides below whether the main name is split.
        Sei_Kugiri = CStr(CardRow(2)).IndexOf("　")

        If TateYoko = 1 Then
            sFormatNamae.FormatFlags = StringFormatFlags.DirectionRightToLeft Or StringFormatFlags.DirectionVertical
            sFormatNamae.Alignment = StringAlignment.Center
            sFormatNamae.LineAlignment = StringAlignment.Near
            ' In TateYoko 1 the cleared area is centred on the scaled Atena_X1 with a half-width
            ' of ShortSide * 0.54 * Bairitu, and its y start carries an extra factor of 0.8.
            ' Example: Atena_X1 = 300, ShortSide 100 and Bairitu 1 give 240.25 - 54 = 186.25, so x
            ' 186 and a width of 108.
            Mado2_Daikei = New Rectangle((Atena_X1 + 10) * 0.775 - ShortSide * 0.54 * Bairitu, (Atena_Y1 + 10) * 0.775 * 0.8, ShortSide * 0.54 * 2 * Bairitu, (Atena_Y2 - Atena_Y1) * 0.85)
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            sFormatNamae.Alignment = StringAlignment.Center
            sFormatNamae.LineAlignment = StringAlignment.Near
            ' The horizontal area starts 10 pixels before 0.8 times the scaled Atena_X1. It spans
            ' 85 % of the unscaled X range and is as tall as the TateYoko 1 area is wide.
            Mado2_Daikei = New Rectangle((Atena_X1 + 10) * 0.775 * 0.8 - 10, (Atena_Y1 + 10) * 0.775, (Atena_X2 - Atena_X1) * 0.85, ShortSide * 0.54 * 2 * Bairitu)
        End If

        ' Clearing the whole name area first lets the honorifics, title and name lines below be
        ' drawn without clearing each cell.
        CardGraphics.FillRectangle(Brushes.White, Mado2_Daikei)
        If CheckBox8.Checked = True Then CardGraphics.DrawRectangle(Pens.Red, Mado2_Daikei)

        '敬称
        Dim Keisyo1, Keisyo2, Keisyo3, Keisyo4 As String
        Dim Keisyo1_Rec, Keisyo2_Rec, Keisyo3_Rec, Keisyo4_Rec As Rectangle
        Dim P_status As Integer

        ' The main honorific is left out when there are several lines and the main name has no
        ' full-width space, or when a company name has several lines. For a company with a Busyo
        ' it is drawn on the Busyo line instead.
        If Sei_Kugiri = -1 AndAlso NameGyou > 1 Then
            Keisyo1 = ""
        ElseIf NameType = "会社名" AndAlso NameGyou > 1 Then
            Keisyo1 = ""
        Else
            Keisyo1 = CStr(CardRow(10))
        End If
        If TateYoko = 1 Then
            ' Honorifics sit at the end of the span, in a slot NameSize * MaxKeisyo * 2.1 long.
            ' Name cells are sized to stop before that slot. The column shift NameHaba / 2 *
            ' (NameGyou - 1) centres the group of NameGyou columns on the name position.
            Keisyo1_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameHaba / 2 + NameHaba / 2 * (NameGyou - 1), (Atena_Y2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, NameHaba, NameSize * MaxKeisyo * 2.1)
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            ' In the horizontal layouts the honorific slot ends at the right edge of the name area
            ' on the first line and is NameHaba tall.
            Keisyo1_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, (Atena_Y2 + 10) * 0.775, NameSize * MaxKeisyo * 2.1, NameHaba)
        End If
        CardGraphics.DrawString(Keisyo1, NameFont, Brushes.Black, Keisyo1_Rec, sFormatNamae)

        ' For "会社名" with a Busyo text, the second line is the Busyo. It takes the main honorific,
        ' which is drawn only when neither column 14 nor column 15 is flagged.
        If NameType = "名前" OrElse Busyo.Length = 0 Then
            If CBool(CardRow(14)) Then
                Keisyo2 = CStr(CardRow(11))
                If TateYoko = 1 Then
                    ' The second column sits one NameHaba left of the first. Example: NameGyou 2
                    ' and NameHaba 28 put the first column at x and this one at x - 28, where x is
                    ' the scaled Atena_X2 position.
                    Keisyo2_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameHaba + NameHaba / 2 * (NameGyou - 2), (Atena_Y2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, NameHaba, NameSize * MaxKeisyo * 2.1)
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    Keisyo2_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, (Atena_Y2 + 10) * 0.775 + NameHaba, NameSize * MaxKeisyo * 2.1, NameHaba)
                End If
                CardGraphics.DrawString(Keisyo2, NameFont, Brushes.Black, Keisyo2_Rec, sFormatNamae)
            End If
        ElseIf NameType = "会社名" AndAlso Busyo.Length > 0 Then
            Keisyo2 = CStr(CardRow(10))
            If TateYoko = 1 Then
                Keisyo2_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameHaba + NameHaba / 2 * (NameGyou - 2), (Atena_Y2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, NameHaba, NameSize * MaxKeisyo * 2.1)
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                Keisyo2_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, (Atena_Y2 + 10) * 0.775 + NameHaba, NameSize * MaxKeisyo * 2.1, NameHaba)
            End If
            If Not CBool(CardRow(14)) AndAlso Not CBool(CardRow(15)) Then CardGraphics.DrawString(Keisyo2, NameFont, Brushes.Black, Keisyo2_Rec, sFormatNamae)
        End If

        ' P_status is 3 when the first joint name is on and 2 otherwise. With NameGyou 3 in
        ' TateYoko 1, the first two columns start at x + NameHaba / 2 and x - NameHaba / 2.
        ' P_status 3 puts this honorific at x - 1.5 * NameHaba, the third column, and P_status 2
        ' reuses the second column. Horizontal layouts put it P_status - 1 lines down.
        P_status = IIf(CBool(CardRow(14)), 3, 2)
        If NameType = "名前" OrElse Busyo.Length = 0 Then
            If CBool(CardRow(15)) Then
                Keisyo3 = CStr(CardRow(12))
                If NameGyou = 3 Then
                    If TateYoko = 1 Then
                        Keisyo3_Rec = New Rectangle((Atena_X2 + 10) * 0.775 + NameHaba / 2 * 3 - NameHaba * P_status, (Atena_Y2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, NameHaba, NameSize * MaxKeisyo * 2.1)
                    ElseIf TateYoko = 2 Or TateYoko = 3 Then
                        Keisyo3_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, (Atena_Y2 + 10) * 0.775 + NameHaba * (P_status - 1), NameSize * MaxKeisyo * 2.1, NameHaba)
                    End If
                ElseIf TateYoko = 1 Then
                    Keisyo3_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameHaba, (Atena_Y2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, NameHaba, NameSize * MaxKeisyo * 2.1)
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    Keisyo3_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, (Atena_Y2 + 10) * 0.775 + NameHaba * (P_status - 1), NameSize * MaxKeisyo * 2.1, NameHaba)
                End If
                CardGraphics.DrawString(Keisyo3, NameFont, Brushes.Black, Keisyo3_Rec, sFormatNamae)
            End If
        ElseIf NameType = "会社名" AndAlso Busyo.Length > 0 AndAlso CBool(CardRow(14)) Then
            Keisyo3 = CStr(CardRow(11))
            If NameGyou = 3 Then
                If TateYoko = 1 Then
                    Keisyo3_Rec = New Rectangle((Atena_X2 + 10) * 0.775 + NameHaba / 2 * 3 - NameHaba * P_status, (Atena_Y2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, NameHaba, NameSize * MaxKeisyo * 2.1)
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    Keisyo3_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, (Atena_Y2 + 10) * 0.775 + NameHaba * (P_status - 1), NameSize * MaxKeisyo * 2.1, NameHaba)
                End If
            ElseIf TateYoko = 1 Then
                Keisyo3_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameHaba, (Atena_Y2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, NameHaba, NameSize * MaxKeisyo * 2.1)
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                Keisyo3_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, (Atena_Y2 + 10) * 0.775 + NameHaba * (P_status - 1), NameSize * MaxKeisyo * 2.1, NameHaba)
            End If
            CardGraphics.DrawString(Keisyo3, NameFont, Brushes.Black, Keisyo3_Rec, sFormatNamae)
        End If

        ' The third joint name takes the last column, NameHaba / 2 * NameGyou left of x. With
        ' NameGyou 4 the four columns start at x + NameHaba, x, x - NameHaba and x - 2 * NameHaba.
        ' Horizontal layouts place it NameGyou - 1 lines down.
        If NameType = "名前" Then
            If CBool(CardRow(16)) Then
                Keisyo4 = CStr(CardRow(13))
                If TateYoko = 1 Then
                    Keisyo4_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameHaba / 2 * NameGyou, (Atena_Y2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, NameHaba, NameSize * MaxKeisyo * 2.1)
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    Keisyo4_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, (Atena_Y2 + 10) * 0.775 + NameHaba * (NameGyou - 1), NameSize * MaxKeisyo * 2.1, NameHaba)
                End If
                CardGraphics.DrawString(Keisyo4, NameFont, Brushes.Black, Keisyo4_Rec, sFormatNamae)
            End If
        ElseIf NameType = "会社名" AndAlso Busyo.Length > 0 AndAlso CBool(CardRow(15)) Then
            Keisyo4 = CStr(CardRow(12))
            If TateYoko = 1 Then
                Keisyo4_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameHaba / 2 * NameGyou, (Atena_Y2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, NameHaba, NameSize * MaxKeisyo * 2.1)
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                Keisyo4_Rec = New Rectangle((Atena_X2 + 10) * 0.775 - NameSize * MaxKeisyo * 2.1, (Atena_Y2 + 10) * 0.775 + NameHaba * (NameGyou - 1), NameSize * MaxKeisyo * 2.1, NameHaba)
            End If
            CardGraphics.DrawString(Keisyo4, NameFont, Brushes.Black, Keisyo4_Rec, sFormatNamae)
        End If

        '姓と名をそろえる
        Dim Namae_Sei, Namae_Sei_Pad, Namae_Mei, Namae_Mei_Pad As String
        Dim Rensya1_Kugiri, Rensya2_Kugiri, Rensya3_Kugiri As Integer
        Dim Rensya1_Sei, Rensya1_Sei_Pad, Rensya1_Mei, Rensya1_Mei_Pad As String
        Dim Rensya2_Sei, Rensya2_Sei_Pad, Rensya2_Mei, Rensya2_Mei_Pad As String
        Dim Rensya3_Sei, Rensya3_Sei_Pad, Rensya3_Mei, Rensya3_Mei_Pad As String

        ' A company name, or a main name without a full-width space, is kept whole with no
        ' padding. The first-line loops then draw it over Mojisuu cells instead of MaxSei +
        ' MaxMei.
        If NameType = "会社名" OrElse Sei_Kugiri = -1 Then
            Namae_Sei_Pad = CStr(CardRow(2))
            Namae_Mei_Pad = ""
        Else
            ' The surname part keeps its trailing full-width space. PadRight(MaxSei) and
            ' PadRight(MaxMei) then make the string exactly MaxSei + MaxMei long.
            Namae_Sei = CStr(CardRow(2)).Substring(0, SeiSuu)
            Namae_Sei_Pad = Namae_Sei.PadRight(MaxSei)
            Namae_Mei = CStr(CardRow(2)).Substring(SeiSuu, Mojisuu - SeiSuu)
            Namae_Mei_Pad = Namae_Mei.PadRight(MaxMei)
        End If
        If CBool(CardRow(14)) Then
            Rensya1_Kugiri = CStr(CardRow(6)).IndexOf("　")
            ' A joint name without a space gets an empty surname padded to MaxSei, so its
            ' characters start in the given-name cells of the lines beside it.
            If Rensya1_Kugiri = -1 Then
                Rensya1_Sei = ""
                Rensya1_Sei_Pad = Rensya1_Sei.PadRight(MaxSei)
                Rensya1_Mei = CStr(CardRow(6))
                Rensya1_Mei_Pad = Rensya1_Mei.PadRight(MaxMei)
            Else
                ' Rensya1_SeiSuu already counts the space, so the surname part keeps the space at
                ' its end and the given name starts right after it.
                Rensya1_Sei = CStr(CardRow(6)).Substring(0, Rensya1_SeiSuu)
                Rensya1_Sei_Pad = Rensya1_Sei.PadRight(MaxSei)
                Rensya1_Mei = CStr(CardRow(6)).Substring(Rensya1_SeiSuu, Rensya1_Mojisuu - Rensya1_SeiSuu)
                Rensya1_Mei_Pad = Rensya1_Mei.PadRight(MaxMei)
            End If
        Else
            Rensya1_Sei_Pad = ""
            Rensya1_Mei_Pad = ""
        End If
        If CBool(CardRow(15)) Then
            Rensya2_Kugiri = CStr(CardRow(7)).IndexOf("　")
            If Rensya2_Kugiri = -1 Then
                Rensya2_Sei = ""
                Rensya2_Sei_Pad = Rensya2_Sei.PadRight(MaxSei)
                Rensya2_Mei = CStr(CardRow(7))
                Rensya2_Mei_Pad = Rensya2_Mei.PadRight(MaxMei)
            Else
                Rensya2_Sei = CStr(CardRow(7)).Substring(0, Rensya2_SeiSuu)
                Rensya2_Sei_Pad = Rensya2_Sei.PadRight(MaxSei)
                Rensya2_Mei = CStr(CardRow(7)).Substring(Rensya2_SeiSuu, Rensya2_Mojisuu - Rensya2_SeiSuu)
                Rensya2_Mei_Pad = Rensya2_Mei.PadRight(MaxMei)
            End If
        Else
            Rensya2_Sei_Pad = ""
            Rensya2_Mei_Pad = ""
        End If
        If CBool(CardRow(16)) Then
            Rensya3_Kugiri = CStr(CardRow(8)).IndexOf("　")
            If Rensya3_Kugiri = -1 Then
                Rensya3_Sei = ""
                Rensya3_Sei_Pad = Rensya3_Sei.PadRight(MaxSei)
                Rensya3_Mei = CStr(CardRow(8))
                Rensya3_Mei_Pad = Rensya3_Mei.PadRight(MaxMei)
            Else
                Rensya3_Sei = CStr(CardRow(8)).Substring(0, Rensya3_SeiSuu)
                Rensya3_Sei_Pad = Rensya3_Sei.PadRight(MaxSei)
                Rensya3_Mei = CStr(CardRow(8)).Substring(Rensya3_SeiSuu, Rensya3_Mojisuu - Rensya3_SeiSuu)
                Rensya3_Mei_Pad = Rensya3_Mei.PadRight(MaxMei)
            End If
        Else
            Rensya3_Sei_Pad = ""
            Rensya3_Mei_Pad = ""
        End If

        Dim Bunkatu_moji1, Bunkatu_moji2, Bunkatu_moji3, Bunkatu_moji4, Busyo_Moji, Katagaki_Moji As String
        Bunkatu_moji1 = ""
        Bunkatu_moji2 = ""
        Bunkatu_moji3 = ""
        Bunkatu_moji4 = ""
        Busyo_Moji = ""
        Katagaki_Moji = ""
        ' Only TateYoko 1 passes the lines through Henkan. The loops below read these strings one
        ' character at a time, up to the padded length.
        If TateYoko = 1 Then
            Bunkatu_moji1 = Henkan(Namae_Sei_Pad & Namae_Mei_Pad)
            Bunkatu_moji2 = Henkan(Rensya1_Sei_Pad & Rensya1_Mei_Pad)
            Bunkatu_moji3 = Henkan(Rensya2_Sei_Pad & Rensya2_Mei_Pad)
            Bunkatu_moji4 = Henkan(Rensya3_Sei_Pad & Rensya3_Mei_Pad)
            Busyo_Moji = Henkan(Busyo)
            Katagaki_Moji = Henkan(Katagaki)
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            Bunkatu_moji1 = Namae_Sei_Pad & Namae_Mei_Pad
            Bunkatu_moji2 = Rensya1_Sei_Pad & Rensya1_Mei_Pad
            Bunkatu_moji3 = Rensya2_Sei_Pad & Rensya2_Mei_Pad
            Bunkatu_moji4 = Rensya3_Sei_Pad & Rensya3_Mei_Pad
            Busyo_Moji = Busyo
            Katagaki_Moji = Katagaki
        End If

        '肩書き
        Dim Katagaki_Zurasi As Integer
        ' Katagaki_Zurasi is the run taken by the title: CInt(7 * 1.4) = CInt(9.8) = 10 per
        ' character, so a 3-character title gives 30. The joint-name lines start that much later
        ' and are squeezed into what remains. It is set to 0 when the name is not a company with a
        ' title, or when NameGyou is not 2, 3 or 4.
        Katagaki_Zurasi = CInt(KatagakiMojiDaiki * 1.4) * KatagakiSuu

        Dim sFormatGomiFirst As New StringFormat

        If TateYoko = 1 Then
            ' As with the postal code, adding distinct flag bits equals Or, so the TateYoko 1
            ' title runs vertically from right to left.
            sFormatGomiFirst.FormatFlags = StringFormatFlags.DirectionRightToLeft + StringFormatFlags.DirectionVertical
            sFormatGomiFirst.Alignment = StringAlignment.Center
            sFormatGomiFirst.LineAlignment = StringAlignment.Near

        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            sFormatGomiFirst.Alignment = StringAlignment.Center
            ' Horizontal title characters are centred both ways in their cells, unlike the names,
            ' which use Near line alignment.
            sFormatGomiFirst.LineAlignment = StringAlignment.Center

        End If

        Dim DaigakiMojiRec As Rectangle = Nothing

        Dim DaigakiMojiFont As Font

        DaigakiMojiFont = New Font(ComboBox10.Text, KatagakiMojiDaiki)
        If CheckBox19.Checked = True Then DaigakiMojiFont = New Font(ComboBox10.Text, KatagakiMojiDaiki, FontStyle.Bold)

        Dim Sikaku As Integer
        ' Sikaku is the title length; each loop below draws one cell per title character.
        Sikaku = KatagakiSuu
        ' A title is drawn only for "会社名" with a non-empty Katagaki and at least one of columns 14
        ' or 15 flagged. Its column depends on NameGyou and on whether a Busyo line exists. With any
        ' other NameGyou the title is not drawn.
        If NameType = "会社名" AndAlso Katagaki.Length > 0 Then
            If NameGyou = 2 Then
                If CBool(CardRow(14)) OrElse CBool(CardRow(15)) Then
                    If TateYoko = 1 Then
                        For i = 1 To Sikaku
                            ' Each title character has its own cell 9.8 units long, rounded to 10,
                            ' stacked from Atena_Y1 * 0.775 and lifted by KatagakiSuu pixels. The
                            ' 13-pixel cell is centred on the second column. With NameGyou 2 and x
                            ' the scaled Atena_X1 position, that column spans x - NameHaba to x,
                            ' and x - NameHaba / 2 - 6 + 6.5 falls half a pixel right of its
                            ' middle.
                            DaigakiMojiRec = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba / 2 - 6, Atena_Y1 * 0.775 + KatagakiMojiDaiki * 1.4 * (i - 1) - KatagakiSuu, 13, KatagakiMojiDaiki * 1.4)
                            CardGraphics.DrawString(Katagaki_Moji.Substring(i - 1, 1), DaigakiMojiFont, Brushes.Black, DaigakiMojiRec, sFormatGomiFirst)
                        Next

                    ElseIf TateYoko > 1 Then
                        For i = 1 To Sikaku
                            ' In horizontal layouts the title characters run along x from Atena_X1
                            ' * 0.775, on the second line, one NameHaba below the first.
                            DaigakiMojiRec = New Rectangle(Atena_X1 * 0.775 + KatagakiMojiDaiki * 1.4 * (i - 1) - KatagakiSuu, (Atena_Y1 + 10) * 0.775 + NameHaba, KatagakiMojiDaiki * 1.4, NameHaba)
                            CardGraphics.DrawString(Katagaki_Moji.Substring(i - 1, 1), DaigakiMojiFont, Brushes.Black, DaigakiMojiRec, sFormatGomiFirst)
                        Next
                    End If
                End If
            ElseIf NameGyou = 3 Then
                If CBool(CardRow(14)) Or CBool(CardRow(15)) Then
                    If Busyo.Length > 0 Then
                        If TateYoko = 1 Then
                            For i = 1 To Sikaku
                                ' With three lines and a Busyo, the Busyo fills the second column.
                                ' The title therefore moves one NameHaba further left, onto the
                                ' third column, where the first joint name is drawn.
                                DaigakiMojiRec = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba - 6, Atena_Y1 * 0.775 + KatagakiMojiDaiki * 1.4 * (i - 1) - KatagakiSuu, 13, KatagakiMojiDaiki * 1.4)
                                CardGraphics.DrawString(Katagaki_Moji.Substring(i - 1, 1), DaigakiMojiFont, Brushes.Black, DaigakiMojiRec, sFormatGomiFirst)
                            Next
                        ElseIf TateYoko > 1 Then
                            For i = 1 To Sikaku
                                DaigakiMojiRec = New Rectangle(Atena_X1 * 0.775 + KatagakiMojiDaiki * 1.4 * (i - 1) - KatagakiSuu, (Atena_Y1 + 10) * 0.775 + NameHaba * 2, KatagakiMojiDaiki * 1.4, NameHaba)
                                CardGraphics.DrawString(Katagaki_Moji.Substring(i - 1, 1), DaigakiMojiFont, Brushes.Black, DaigakiMojiRec, sFormatGomiFirst)
                            Next
                        End If
                    ElseIf Busyo.Length = 0 Then
                        If TateYoko = 1 Then
                            For i = 1 To Sikaku
                                ' Without a Busyo the title sits on x itself, the middle of the
                                ' second of three columns.
                                DaigakiMojiRec = New Rectangle((Atena_X1 + 10) * 0.775 - 6, Atena_Y1 * 0.775 + KatagakiMojiDaiki * 1.4 * (i - 1) - KatagakiSuu, 13, KatagakiMojiDaiki * 1.4)
                                CardGraphics.DrawString(Katagaki_Moji.Substring(i - 1, 1), DaigakiMojiFont, Brushes.Black, DaigakiMojiRec, sFormatGomiFirst)
                            Next
                        ElseIf TateYoko > 1 Then
                            For i = 1 To Sikaku
                                DaigakiMojiRec = New Rectangle(Atena_X1 * 0.775 + KatagakiMojiDaiki * 1.4 * (i - 1) - KatagakiSuu, (Atena_Y1 + 10) * 0.775 + NameHaba * (P_status - 2), KatagakiMojiDaiki * 1.4, NameHaba)
                                CardGraphics.DrawString(Katagaki_Moji.Substring(i - 1, 1), DaigakiMojiFont, Brushes.Black, DaigakiMojiRec, sFormatGomiFirst)
                            Next
                        End If
                    End If
                End If
            ElseIf NameGyou = 4 Then
                If CBool(CardRow(14)) OrElse CBool(CardRow(15)) Then
                    If TateYoko = 1 Then
                        For i = 1 To Sikaku
                            ' With four lines the title uses the same x - NameHaba / 2 - 6 as with
                            ' two lines, which in this layout is the middle of the third column.
                            DaigakiMojiRec = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba / 2 - 6, Atena_Y1 * 0.775 + KatagakiMojiDaiki * 1.4 * (i - 1) - KatagakiSuu, 13, KatagakiMojiDaiki * 1.4)
                            CardGraphics.DrawString(Katagaki_Moji.Substring(i - 1, 1), DaigakiMojiFont, Brushes.Black, DaigakiMojiRec, sFormatGomiFirst)
                        Next
                    ElseIf TateYoko > 1 Then
                        For i = 1 To Sikaku
                            DaigakiMojiRec = New Rectangle(Atena_X1 * 0.775 + KatagakiMojiDaiki * 1.4 * (i - 1) - KatagakiSuu, (Atena_Y1 + 10) * 0.775 + NameHaba * (P_status - 1), KatagakiMojiDaiki * 1.4, NameHaba)
                            CardGraphics.DrawString(Katagaki_Moji.Substring(i - 1, 1), DaigakiMojiFont, Brushes.Black, DaigakiMojiRec, sFormatGomiFirst)
                        Next
                    End If
                End If
            Else
                ' NameGyou 1, or any count above 4, draws no title, so the name lines get no title
                ' shift.
                Katagaki_Zurasi = 0
            End If
        Else
            Katagaki_Zurasi = 0
        End If

        ' Ryou and Jn are the padded row length MaxSei + MaxMei. Every row loop below draws exactly that
        ' many cells.
        Dim Ryou, Jn As Integer
        Ryou = MaxSei + MaxMei
        Jn = MaxSei + MaxMei

        '1行目
        Dim Namae_Suu, Namae_Suu2 As Integer
        Dim mado2_Rec_dillenyst As Rectangle
        Dim KaisyaMojiFont As Font
        Dim Kugiri_Zure, Kugiri_Zure2 As Integer

        ' The first line is drawn in one of two ways: as a whole unsplit name over Mojisuu equal
        ' cells, or as a split name in the padded MaxSei + MaxMei cells.
        If Sei_Kugiri = -1 OrElse NameType = "会社名" Then
            If NameGyou = 1 Then
                Namae_Suu = Mojisuu
                If TateYoko = 1 Then
                    For i = 1 To Namae_Suu
                        ' Each cell is the span left after the honorific slot, divided by the
                        ' character count. Example: Atena_Y2 - Atena_Y1 = 400, NameSize 16 and
                        ' MaxKeisyo 2 give 310 - 67.2 = 242.8, so 6 characters get cells about 40
                        ' pixels long.
                        mado2_Rec_dillenyst = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba / 2, (Atena_Y1 + 10) * 0.775 + ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / Namae_Suu * (i - 1), NameHaba, ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / Namae_Suu)
                        CardGraphics.DrawString(Bunkatu_moji1.Substring(i - 1, 1), NameFont, Brushes.Black, mado2_Rec_dillenyst, sFormatNamae)
                    Next
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    For i = 1 To Namae_Suu
                        mado2_Rec_dillenyst = New Rectangle((Atena_X1 + 10) * 0.775 + ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / Namae_Suu * (i - 1), (Atena_Y1 + 10) * 0.775, ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / Namae_Suu, NameHaba)
                        CardGraphics.DrawString(Bunkatu_moji1.Substring(i - 1, 1), NameFont, Brushes.Black, mado2_Rec_dillenyst, sFormatNamae)
                    Next
                End If
            ElseIf NameGyou > 1 Then
                Namae_Suu2 = Mojisuu
                ' With further lines the whole name is drawn at 80 % of NameSize1 over 80 % of the
                ' span, and i - 1.5 starts every cell half a cell early. Example: a NameSize1 of
                ' 20 gives a 16-point font.
                NameSize1 = NameSize1 * 0.8
                KaisyaMojiFont = New Font(ComboBox10.Text, NameSize1)
                If CheckBox19.Checked = True Then KaisyaMojiFont = New Font(ComboBox10.Text, NameSize1, FontStyle.Bold)
                If TateYoko = 1 Then
                    For i = 1 To Namae_Suu2
                        mado2_Rec_dillenyst = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba / 2 + NameHaba / 2 * (NameGyou - 1), (Atena_Y1 + 10) * 0.775 + ((Atena_Y2 - Atena_Y1) * 0.775 * 0.8 - NameSize1 * MaxKeisyo * 2.1) / Namae_Suu2 * (i - 1.5), NameHaba, ((Atena_Y2 - Atena_Y1) * 0.775 * 0.8 - NameSize1 * MaxKeisyo * 2.1) / Namae_Suu2)
                        CardGraphics.DrawString(Bunkatu_moji1.Substring(i - 1, 1), KaisyaMojiFont, Brushes.Black, mado2_Rec_dillenyst, sFormatNamae)
                    Next
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    For i = 1 To Namae_Suu2
                        mado2_Rec_dillenyst = New Rectangle((Atena_X1 + 10) * 0.775 + ((Atena_X2 - Atena_X1) * 0.775 * 0.8 - NameSize1 * MaxKeisyo * 2.1) / Namae_Suu2 * (i - 1.5), (Atena_Y1 + 10) * 0.775, ((Atena_X2 - Atena_X1) * 0.775 * 0.8 - NameSize1 * MaxKeisyo * 2.1) / Namae_Suu2, NameHaba)
                        CardGraphics.DrawString(Bunkatu_moji1.Substring(i - 1, 1), KaisyaMojiFont, Brushes.Black, mado2_Rec_dillenyst, sFormatNamae)
                    Next
                End If
            End If
        ElseIf TateYoko = 1 Then
            For i = 1 To Ryou
                ' The span is split into 2 * Jn - 1 units and each cell takes two, so Jn cells
                ' would overshoot by one unit. The given-name cells are pulled back one unit,
                ' which halves the space that ends the surname. Example: span 243, Jn 5 and MaxSei
                ' 3 give 27-pixel units: cells start at 0, 54, 108, 135 and 189, and the last ends
                ' at 243.
                Kugiri_Zure = IIf(i <= MaxSei, 0, ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1))
                mado2_Rec_dillenyst = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba / 2 + NameHaba / 2 * (NameGyou - 1), (Atena_Y1 + 10) * 0.775 + ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, NameHaba, ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2)
                CardGraphics.DrawString(Bunkatu_moji1.Substring(i - 1, 1), NameFont, Brushes.Black, mado2_Rec_dillenyst, sFormatNamae)
            Next
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            For i = 1 To Ryou
                Kugiri_Zure = IIf(i <= MaxSei, 0, ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1))
                ' The horizontal layouts use the same unit split and pull-back along x, with the
                ' cells on the first line, NameHaba tall.
                mado2_Rec_dillenyst = New Rectangle((Atena_X1 + 10) * 0.775 + ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, (Atena_Y1 + 10) * 0.775, ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2, NameHaba)
                CardGraphics.DrawString(Bunkatu_moji1.Substring(i - 1, 1), NameFont, Brushes.Black, mado2_Rec_dillenyst, sFormatNamae)
            Next
        End If

        '2行目
        Dim Heiretu2行目_Rec, Heiretu3行目_Rec, Heiretu4行目_Rec As Rectangle
        Dim Busyo_Font1, Busyo_Font2 As Font
        Dim BusyoSuu2, BusyoSuu3 As Integer

        If TateYoko = 1 Then
            If NameType = "名前" OrElse Busyo.Length = 0 Then
                If CBool(CardRow(14)) Then
                    For i = 1 To Ryou
                        ' When neither the main name nor this joint name has a space, no cell is
                        ' pulled back. Kugiri_Zure2 instead takes one unit off the span used for
                        ' the step, so the cells sit slightly closer together.
                        If Sei_Kugiri = -1 AndAlso Rensya1_Kugiri = -1 Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        ElseIf i <= MaxSei Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = 0
                        Else
                            Kugiri_Zure = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                            Kugiri_Zure2 = 0
                        End If
                        ' The second line starts Katagaki_Zurasi units later and its span is
                        ' shortened by the same amount, leaving the start of the column to the
                        ' title.
                        Heiretu2行目_Rec = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba + NameHaba / 2 * (NameGyou - 2), (Atena_Y1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, NameHaba, ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2)
                        CardGraphics.DrawString(Bunkatu_moji2.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu2行目_Rec, sFormatNamae)
                    Next
                End If
            ElseIf NameType = "会社名" AndAlso Busyo.Length > 0 Then
                Busyo_Font1 = New Font(ComboBox10.Text, CInt(BusyoSize * 0.8))
                Busyo_Font2 = New Font(ComboBox10.Text, BusyoSize)
                If CheckBox19.Checked = True Then Busyo_Font1 = New Font(ComboBox10.Text, CInt(BusyoSize * 0.8), FontStyle.Bold)
                If CheckBox19.Checked = True Then Busyo_Font2 = New Font(ComboBox10.Text, BusyoSize, FontStyle.Bold)
                BusyoSuu2 = BusyoSuu
                ' A one-character Busyo is treated as two, so the divisor 2 * BusyoSuu2 - 1 is at
                ' least 3.
                If BusyoSuu2 < 2 Then BusyoSuu2 = 2
                BusyoSuu3 = Busyo.Length
                For i = 1 To BusyoSuu3
                    ' Here Kugiri_Zure2 is one unit of a 2 * BusyoSuu2 - 1 split and is added to
                    ' every Busyo cell, moving the whole text along. Example: span 242.8 and a
                    ' 3-character Busyo give 242.8 / 5 = 48.56, stored as 49.
                    Kugiri_Zure2 = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (BusyoSuu2 * 2 - 1)
                    ' When joint names follow, the Busyo is drawn smaller and over 80 % of the
                    ' span. Otherwise it uses the full name size and the whole span, with no
                    ' offset.
                    If CBool(CardRow(14)) OrElse CBool(CardRow(15)) Then
                        ' i - 1.5 starts each cell half a cell early before that offset is added.
                        ' The cells divide 80 % of the span, less an honorific slot measured at
                        ' BusyoSize.
                        Heiretu2行目_Rec = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba + NameHaba / 2 * (NameGyou - 2), (Atena_Y1 + 10) * 0.775 + ((Atena_Y2 - Atena_Y1) * 0.775 * 0.8 - BusyoSize * MaxKeisyo * 2.1) / BusyoSuu3 * (i - 1.5) + Kugiri_Zure2, NameHaba, ((Atena_Y2 - Atena_Y1) * 0.775 * 0.8 - BusyoSize * MaxKeisyo * 2.1) / BusyoSuu3)
                        CardGraphics.DrawString(Busyo.Substring(i - 1, 1), Busyo_Font1, Brushes.Black, Heiretu2行目_Rec, sFormatNamae)
                    Else
                        Heiretu2行目_Rec = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba + NameHaba / 2 * (NameGyou - 2), (Atena_Y1 + 10) * 0.775 + ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / BusyoSuu3 * (i - 1), NameHaba, ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / BusyoSuu3)
                        CardGraphics.DrawString(Busyo.Substring(i - 1, 1), Busyo_Font2, Brushes.Black, Heiretu2行目_Rec, sFormatNamae)
                    End If
                Next
            End If
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            ' The horizontal layouts place the second line one NameHaba below the first and move
            ' the cells along x, with the same split and pull-back rules as TateYoko 1.
            If NameType = "名前" OrElse Busyo.Length = 0 Then
                If CBool(CardRow(14)) Then
                    For i = 1 To Ryou
                        If Sei_Kugiri = -1 AndAlso Rensya1_Kugiri = -1 Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        ElseIf i <= MaxSei Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = 0
                        Else
                            Kugiri_Zure = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                            Kugiri_Zure2 = 0
                        End If
                        Heiretu2行目_Rec = New Rectangle((Atena_X1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, (Atena_Y1 + 10) * 0.775 + NameHaba, ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2, NameHaba)
                        CardGraphics.DrawString(Bunkatu_moji2.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu2行目_Rec, sFormatNamae)
                    Next
                End If
            ElseIf NameType = "会社名" AndAlso Busyo.Length > 0 Then
                Busyo_Font1 = New Font(ComboBox10.Text, CInt(BusyoSize * 0.8))
                Busyo_Font2 = New Font(ComboBox10.Text, BusyoSize)
                If CheckBox19.Checked = True Then Busyo_Font1 = New Font(ComboBox10.Text, CInt(BusyoSize * 0.8), FontStyle.Bold)
                If CheckBox19.Checked = True Then Busyo_Font2 = New Font(ComboBox10.Text, BusyoSize, FontStyle.Bold)
                BusyoSuu2 = BusyoSuu
                If BusyoSuu2 < 2 Then BusyoSuu2 = 2
                BusyoSuu3 = Busyo.Length
                For i = 1 To BusyoSuu3
                    Kugiri_Zure2 = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (BusyoSuu2 * 2 - 1)
                    If CBool(CardRow(14)) OrElse CBool(CardRow(15)) Then
                        Heiretu2行目_Rec = New Rectangle((Atena_X1 + 10) * 0.775 + ((Atena_X2 - Atena_X1) * 0.775 * 0.8 - BusyoSize * MaxKeisyo * 2.1) / BusyoSuu3 * (i - 1.5) + Kugiri_Zure2, (Atena_Y1 + 10) * 0.775 + NameHaba, ((Atena_X2 - Atena_X1) * 0.775 * 0.8 - BusyoSize * MaxKeisyo * 2.1) / BusyoSuu3, NameHaba)
                        CardGraphics.DrawString(Busyo.Substring(i - 1, 1), Busyo_Font1, Brushes.Black, Heiretu2行目_Rec, sFormatNamae)
                    Else
                        Heiretu2行目_Rec = New Rectangle((Atena_X1 + 10) * 0.775 + ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / BusyoSuu3 * (i - 1), (Atena_Y1 + 10) * 0.775 + NameHaba, ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / BusyoSuu3, NameHaba)
                        CardGraphics.DrawString(Busyo.Substring(i - 1, 1), Busyo_Font2, Brushes.Black, Heiretu2行目_Rec, sFormatNamae)
                    End If
                Next
            End If
        End If

        '3行目
        ' For the third and fourth lines the given-name shift is left out when no line has a
        ' surname part (MaxSei = 0).
        If NameGyou = 3 Then
            ' With three lines the column comes from P_status. With any other count the second
            ' joint name takes the column one NameHaba before the name position.
            If TateYoko = 1 Then
                If NameType = "名前" OrElse Busyo.Length = 0 Then
                    If CBool(CardRow(15)) Then
                        For i = 1 To Ryou
                            If MaxSei = 0 Then
                                Kugiri_Zure = 0
                                Kugiri_Zure2 = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                            ElseIf i <= MaxSei Then
                                Kugiri_Zure = 0
                                Kugiri_Zure2 = 0
                            Else
                                Kugiri_Zure = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                                Kugiri_Zure2 = 0
                            End If
                            ' With the first joint name on, this column starts at x + 1.5 *
                            ' NameHaba - 3 * NameHaba = x - 1.5 * NameHaba. With it off, the
                            ' column starts at x - 0.5 * NameHaba, the column line two would
                            ' otherwise use.
                            Heiretu3行目_Rec = New Rectangle((Atena_X1 + 10) * 0.775 + NameHaba / 2 * 3 - NameHaba * P_status, (Atena_Y1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, NameHaba, ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2)
                            CardGraphics.DrawString(Bunkatu_moji3.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu3行目_Rec, sFormatNamae)
                        Next
                    End If
                ElseIf NameType = "会社名" AndAlso Busyo.Length > 0 AndAlso CBool(CardRow(14)) Then
                    ' For a company with a Busyo, the third line holds the first joint name,
                    ' Bunkatu_moji2, because the Busyo took the second line. Its split test
                    ' therefore uses Rensya1_Kugiri.
                    For i = 1 To Ryou
                        If Sei_Kugiri = -1 AndAlso Rensya1_Kugiri = -1 Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        ElseIf i <= MaxSei Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = 0
                        Else
                            Kugiri_Zure = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                            Kugiri_Zure2 = 0
                        End If
                        Heiretu3行目_Rec = New Rectangle((Atena_X1 + 10) * 0.775 + NameHaba / 2 * 3 - NameHaba * P_status, (Atena_Y1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, NameHaba, ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2)
                        CardGraphics.DrawString(Bunkatu_moji2.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu3行目_Rec, sFormatNamae)
                    Next
                End If
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                If NameType = "名前" OrElse Busyo.Length = 0 Then
                    If CBool(CardRow(15)) Then
                        For i = 1 To Ryou
                            If MaxSei = 0 Then
                                Kugiri_Zure = 0
                                Kugiri_Zure2 = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                            ElseIf i <= MaxSei Then
                                Kugiri_Zure = 0
                                Kugiri_Zure2 = 0
                            Else
                                Kugiri_Zure = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                                Kugiri_Zure2 = 0
                            End If
                            ' Horizontal layouts put this line P_status - 1 NameHaba below the
                            ' first line.
                            Heiretu3行目_Rec = New Rectangle((Atena_X1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, (Atena_Y1 + 10) * 0.775 + NameHaba * (P_status - 1), ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2, NameHaba)
                            CardGraphics.DrawString(Bunkatu_moji3.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu3行目_Rec, sFormatNamae)
                        Next
                    End If
                ElseIf NameType = "会社名" AndAlso Busyo.Length > 0 AndAlso CBool(CardRow(14)) Then
                    For i = 1 To Ryou
                        If Sei_Kugiri = -1 AndAlso Rensya1_Kugiri = -1 Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        ElseIf i <= MaxSei Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = 0
                        Else
                            Kugiri_Zure = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                            Kugiri_Zure2 = 0
                        End If
                        Heiretu3行目_Rec = New Rectangle((Atena_X1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, (Atena_Y1 + 10) * 0.775 + NameHaba * (P_status - 1), ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2, NameHaba)
                        CardGraphics.DrawString(Bunkatu_moji2.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu3行目_Rec, sFormatNamae)
                    Next
                End If
            End If
        ElseIf TateYoko = 1 Then
            If NameType = "名前" OrElse Busyo.Length = 0 Then
                If CBool(CardRow(15)) Then
                    For i = 1 To Ryou
                        If MaxSei = 0 Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        ElseIf i <= MaxSei Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = 0
                        Else
                            Kugiri_Zure = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                            Kugiri_Zure2 = 0
                        End If
                        ' Here the second joint name takes the column one NameHaba left of x. That
                        ' is the second column when NameGyou is 2 and the third when NameGyou is
                        ' 4.
                        Heiretu3行目_Rec = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba, (Atena_Y1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, NameHaba, ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2)
                        CardGraphics.DrawString(Bunkatu_moji3.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu3行目_Rec, sFormatNamae)
                    Next
                End If
            ElseIf NameType = "会社名" AndAlso Busyo.Length > 0 AndAlso CBool(CardRow(14)) Then
                For i = 1 To Ryou
                    If Sei_Kugiri = -1 AndAlso Rensya1_Kugiri = -1 Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                    ElseIf i <= MaxSei Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = 0
                    Else
                        Kugiri_Zure = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        Kugiri_Zure2 = 0
                    End If
                    Heiretu3行目_Rec = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba, (Atena_Y1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, NameHaba, ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2)
                    CardGraphics.DrawString(Bunkatu_moji2.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu3行目_Rec, sFormatNamae)
                Next
            End If
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            If NameType = "名前" OrElse Busyo.Length = 0 Then
                If CBool(CardRow(15)) Then
                    For i = 1 To Ryou
                        If MaxSei = 0 Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        ElseIf i <= MaxSei Then
                            Kugiri_Zure = 0
                            Kugiri_Zure2 = 0
                        Else
                            Kugiri_Zure = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                            Kugiri_Zure2 = 0
                        End If
                        Heiretu3行目_Rec = New Rectangle((Atena_X1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, (Atena_Y1 + 10) * 0.775 + NameHaba * (P_status - 1), ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2, NameHaba)
                        CardGraphics.DrawString(Bunkatu_moji3.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu3行目_Rec, sFormatNamae)
                    Next
                End If
            ElseIf NameType = "会社名" AndAlso Busyo.Length > 0 AndAlso CBool(CardRow(14)) Then
                For i = 1 To Ryou
                    If Sei_Kugiri = -1 AndAlso Rensya1_Kugiri = -1 Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                    ElseIf i <= MaxSei Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = 0
                    Else
                        Kugiri_Zure = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        Kugiri_Zure2 = 0
                    End If
                    Heiretu3行目_Rec = New Rectangle((Atena_X1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, (Atena_Y1 + 10) * 0.775 + NameHaba * (P_status - 1), ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2, NameHaba)
                    CardGraphics.DrawString(Bunkatu_moji2.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu3行目_Rec, sFormatNamae)
                Next
            End If
        End If

        '4行目
        If TateYoko = 1 Then
            ' Line four holds the third joint name only for "名前". For "会社名" with a Busyo text it
            ' holds the second joint name, Bunkatu_moji3.
            If NameType = "名前" AndAlso CBool(CardRow(16)) Then
                For i = 1 To Ryou
                    If MaxSei = 0 Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                    ElseIf i <= MaxSei Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = 0
                    Else
                        Kugiri_Zure = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        Kugiri_Zure2 = 0
                    End If
                    ' The last line starts at x - NameHaba / 2 * NameGyou. With NameGyou 4 and
                    ' NameHaba 28 it starts 56 pixels left of x.
                    Heiretu4行目_Rec = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba / 2 * NameGyou, (Atena_Y1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, NameHaba, ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2)
                    CardGraphics.DrawString(Bunkatu_moji4.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu4行目_Rec, sFormatNamae)
                Next
            ElseIf NameType = "会社名" AndAlso Busyo.Length > 0 AndAlso CBool(CardRow(15)) Then
                For i = 1 To Ryou
                    If MaxSei = 0 Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                    ElseIf i <= MaxSei Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = 0
                    Else
                        Kugiri_Zure = ((Atena_Y2 - Atena_Y1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        Kugiri_Zure2 = 0
                    End If
                    Heiretu4行目_Rec = New Rectangle((Atena_X1 + 10) * 0.775 - NameHaba / 2 * NameGyou, (Atena_Y1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, NameHaba, ((Atena_Y2 - Atena_Y1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2)
                    CardGraphics.DrawString(Bunkatu_moji3.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu4行目_Rec, sFormatNamae)
                Next
            End If
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            ' Horizontal layouts put the last line NameGyou - 1 NameHaba below the first, with the
            ' same title shift along x.
            If NameType = "名前" AndAlso CBool(CardRow(16)) Then
                For i = 1 To Ryou
                    If MaxSei = 0 Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                    ElseIf i <= MaxSei Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = 0
                    Else
                        Kugiri_Zure = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        Kugiri_Zure2 = 0
                    End If
                    Heiretu4行目_Rec = New Rectangle((Atena_X1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, (Atena_Y1 + 10) * 0.775 + NameHaba * (NameGyou - 1), ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2, NameHaba)
                    CardGraphics.DrawString(Bunkatu_moji4.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu4行目_Rec, sFormatNamae)
                Next
            ElseIf NameType = "会社名" AndAlso Busyo.Length > 0 AndAlso CBool(CardRow(15)) Then
                For i = 1 To Ryou
                    If MaxSei = 0 Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                    ElseIf i <= MaxSei Then
                        Kugiri_Zure = 0
                        Kugiri_Zure2 = 0
                    Else
                        Kugiri_Zure = ((Atena_X2 - Atena_X1) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1)
                        Kugiri_Zure2 = 0
                    End If
                    Heiretu4行目_Rec = New Rectangle((Atena_X1 + Katagaki_Zurasi + 10) * 0.775 + ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1 - Kugiri_Zure2) / (Jn * 2 - 1) * 2 * (i - 1) - Kugiri_Zure, (Atena_Y1 + 10) * 0.775 + NameHaba * (NameGyou - 1), ((Atena_X2 - Atena_X1 - Katagaki_Zurasi) * 0.775 - NameSize * MaxKeisyo * 2.1) / (Jn * 2 - 1) * 2, NameHaba)
                    CardGraphics.DrawString(Bunkatu_moji3.Substring(i - 1, 1), NameFont, Brushes.Black, Heiretu4行目_Rec, sFormatNamae)
                Next
            End If
        End If

        '宛先住所
        Dim Jyusyo_L1Ato, Jyusyo_L2Ato, Jyusyo_L3Ato, Kugiri_Moji As String
        Dim Jyusyo1_Mojisuu, Jyou, Cyoume, Si, Ku, Tyou, Mura, Atmark, Jyusyo2_Mojisuu, Kugiri_Iti As Integer
        Dim AkiSpace, AkiLenn, Space1, Lenn1, Space2, Lenn2 As Integer

        Jyusyo_L1Ato = ""
        Jyusyo_L2Ato = ""
        Jyusyo_L3Ato = ""
        ' Column 4 is the first address text and column 5 the second. Each IndexOf finds the first
        ' occurrence of its marker, or -1. Only these positions and the target length decide where
        ' the first address breaks.
        Jyusyo1_Mojisuu = CStr(CardRow(4)).Length
        Jyou = CStr(CardRow(4)).IndexOf("条")
        Cyoume = CStr(CardRow(4)).IndexOf("丁目")
        Si = CStr(CardRow(4)).IndexOf("市")
        Ku = CStr(CardRow(4)).IndexOf("区")
        Tyou = CStr(CardRow(4)).IndexOf("町")
        Mura = CStr(CardRow(4)).IndexOf("村")
        ' A ＠ in the first address marks a forced break. It is never drawn, and with CheckBox13
        ' unchecked the text after it becomes the second line.
        Atmark = CStr(CardRow(4)).IndexOf("＠")
        Jyusyo2_Mojisuu = CStr(CardRow(5)).Length


        ' Jyusyo_Mojisuu serves as the target line length in characters, and the marker nearest that
        ' position is picked. Example: target 15, 市 at 3 and 区 absent (-1) give distances 12 and
        ' 16, so 市 is picked. A tie picks 区.
        If Math.Abs(Jyusyo_Mojisuu - Si) < Math.Abs(Jyusyo_Mojisuu - Ku) Then
            Kugiri_Iti = Si
            Kugiri_Moji = "市"
        Else
            Kugiri_Iti = Ku
            Kugiri_Moji = "区"
        End If

        ' After 市 or 区, the other markers are tried in a fixed order, and the first that is closer
        ' than the current pick replaces it and ends the chain. Example: target 15, 市 at 3, 丁目 at
        ' 12 and 町 at 14 picks 丁目 (distance 3), although 町 is closer, because the chain stops
        ' there.
        If Math.Abs(Jyusyo_Mojisuu - Atmark) < Math.Abs(Jyusyo_Mojisuu - Kugiri_Iti) Then
            Kugiri_Iti = Atmark
            Kugiri_Moji = "＠"
        ElseIf Math.Abs(Jyusyo_Mojisuu - Cyoume) < Math.Abs(Jyusyo_Mojisuu - Kugiri_Iti) Then
            Kugiri_Iti = Cyoume
            Kugiri_Moji = "丁目"
        ElseIf Math.Abs(Jyusyo_Mojisuu - Jyou) < Math.Abs(Jyusyo_Mojisuu - Kugiri_Iti) Then
            Kugiri_Iti = Jyou
            Kugiri_Moji = "条"
        ElseIf Math.Abs(Jyusyo_Mojisuu - Mura) < Math.Abs(Jyusyo_Mojisuu - Kugiri_Iti) Then
            Kugiri_Iti = Mura
            Kugiri_Moji = "村"
        ElseIf Math.Abs(Jyusyo_Mojisuu - Tyou) < Math.Abs(Jyusyo_Mojisuu - Kugiri_Iti) Then
            Kugiri_Iti = Tyou
            Kugiri_Moji = "町"
        End If


        ' With CheckBox13 checked the first address is kept on one line and only a ＠ is cut out.
        ' Example: "ab＠cd" gives "abcd".
        If CheckBox13.Checked = True Then
            If Atmark <> -1 Then
                AkiSpace = Atmark
                AkiLenn = Jyusyo1_Mojisuu - Atmark - 1

                Jyusyo_L1Ato = CStr(CardRow(4)).Substring(0, AkiSpace) & CStr(CardRow(4)).Substring(AkiSpace + 1, AkiLenn)
                Jyusyo_L2Ato = ""
            Else
                Jyusyo_L1Ato = CStr(CardRow(4))
                Jyusyo_L2Ato = ""
            End If
        Else 'チェック入っていない時
            ' With CheckBox13 unchecked, a ＠ forces the break. Otherwise, with a target of 20:
            ' text under 18 characters gets a leading full-width space, 18 to 20 characters stay
            ' as they are, text with none of the six markers stays whole, and only longer text is
            ' broken at the chosen marker.
            If Atmark <> -1 Then '＠有り
                AkiSpace = Atmark
                AkiLenn = Jyusyo1_Mojisuu - Atmark - 1
                Jyusyo_L1Ato = CStr(CardRow(4)).Substring(0, AkiSpace)
                Jyusyo_L2Ato = CStr(CardRow(4)).Substring(AkiSpace + 1, AkiLenn)
                ' PadLeft takes an Integer, so Jyusyo_Mojisuu * 0.8 is rounded. Example: 20 gives 16,
                ' so a 6-character second line gets 10 leading spaces.
                Jyusyo_L2Ato = Jyusyo_L2Ato.PadLeft(Jyusyo_Mojisuu * 0.8)
            ElseIf Jyusyo1_Mojisuu < Jyusyo_Mojisuu * 0.9 Then
                Jyusyo_L1Ato = "　" & CStr(CardRow(4))
                Jyusyo_L2Ato = ""
            ElseIf Jyusyo1_Mojisuu < Jyusyo_Mojisuu + 1 Then
                Jyusyo_L1Ato = CStr(CardRow(4))
                Jyusyo_L2Ato = ""
            ElseIf Jyou + Cyoume + Si + Ku + Tyou + Mura = -6 Then
                Jyusyo_L1Ato = CStr(CardRow(4))
                Jyusyo_L2Ato = ""
            ElseIf Jyusyo1_Mojisuu > Jyusyo_Mojisuu Then
                ' Splitting after a one-character marker takes Kugiri_Iti + 1 characters for the first
                ' line. 丁目 is two characters, so that case uses Kugiri_Iti + 2. Example: Kugiri_Iti = 4 gives a
                ' first line of 5 characters, or 6 for 丁目.
                Space1 = Kugiri_Iti + 1
                Lenn1 = Jyusyo1_Mojisuu - Kugiri_Iti - 1
                Space2 = Kugiri_Iti + 2
                Lenn2 = Jyusyo1_Mojisuu - Kugiri_Iti - 2

                If Kugiri_Moji = "丁目" Then
                    Jyusyo_L1Ato = CStr(CardRow(4)).Substring(0, Space2)
                    Jyusyo_L2Ato = CStr(CardRow(4)).Substring(Space2, Lenn2)
                    Jyusyo_L2Ato = Jyusyo_L2Ato.PadLeft(Jyusyo_Mojisuu * 0.8)
                Else
                    Jyusyo_L1Ato = CStr(CardRow(4)).Substring(0, Space1)
                    Jyusyo_L2Ato = CStr(CardRow(4)).Substring(Space1, Lenn1)
                    Jyusyo_L2Ato = Jyusyo_L2Ato.PadLeft(Jyusyo_Mojisuu * 0.8)
                End If

            End If

        End If

        ' Column 5 forms the last address line. RadioButton16 indents it by two full-width spaces,
        ' RadioButton17 centres it on a Jyusyo_Mojisuu line, and RadioButton18 right-aligns it at
        ' 80 % of that. Example for RadioButton17: target 20 and 5 characters give 7.5 + 5 = 12.5,
        ' rounded to 12, so 7 leading spaces. With none checked the line stays empty.
        If CStr(CardRow(5)) = "" Then
            Jyusyo_L3Ato = ""
        ElseIf RadioButton16.Checked = True Then
            Jyusyo_L3Ato = "　　" & CStr(CardRow(5))
        ElseIf RadioButton17.Checked = True Then
            Jyusyo_L3Ato = CStr(CardRow(5)).PadLeft((Jyusyo_Mojisuu - Jyusyo2_Mojisuu) / 2 + Jyusyo2_Mojisuu)
        ElseIf RadioButton18.Checked = True Then
            Jyusyo_L3Ato = CStr(CardRow(5)).PadLeft(Jyusyo_Mojisuu * 0.8)
        End If

        '住所のフォント大きさ決定
        Dim Jyusyo_MaxMojisuu As Integer
        Dim Jyusyo_Size As Single
        Dim Jyusyo_Font As Font
        ' The longest line is measured from unpadded lengths. The second value is the first
        ' address length minus the first line, so the PadLeft spaces do not count, and the second
        ' address is counted with 2 extra characters. Example: a 25-character address broken after
        ' 12 gives max(12, 13) = 13.
        Jyusyo_MaxMojisuu = Math.Max(Jyusyo_L1Ato.Length, Jyusyo1_Mojisuu - Jyusyo_L1Ato.Length)
        Jyusyo_MaxMojisuu = Math.Max(Jyusyo_MaxMojisuu, CStr(CardRow(5)).Length + 2)

        ' The base is 9 points, or 8 when RadioButton12 is checked. Jyusyo_Size is a Single, so
        ' the scaling below keeps fractions.
        Jyusyo_Size = 9

        If RadioButton12.Checked = True Then Jyusyo_Size = 8

        ' A longest line under 95 % of the target enlarges the font by 1.2, and one over the
        ' target shrinks it in proportion to target - 2. Example with size 9 and target 20: a
        ' longest line of 18 gives 10.8, 24 gives 9 * 18 / 24 = 6.75, and 19 or 20 keep 9.
        If Jyusyo_MaxMojisuu < Jyusyo_Mojisuu * 0.95 Then
            Jyusyo_Size = Jyusyo_Size * 1.2
        ElseIf Jyusyo_MaxMojisuu > Jyusyo_Mojisuu Then
            Jyusyo_Size = Jyusyo_Size * (Jyusyo_Mojisuu - 2) / Jyusyo_MaxMojisuu
        End If

        Jyusyo_Font = New Font(ComboBox10.Text, Jyusyo_Size)
        If CheckBox18.Checked = True Then Jyusyo_Font = New Font(ComboBox10.Text, Jyusyo_Size, FontStyle.Bold)


        '全角半角変換
        Dim Jyusyo_L1, Jyusyo_L2, Jyusyo_L3 As String
        ' TateYoko 1 uses Henkan unless CheckBox15 is checked. TateYoko 2, and TateYoko 3 with
        ' CheckBox15 unchecked, widen half-width characters with StrConv. Every other case draws
        ' the text as it is.
        If TateYoko = 1 AndAlso CheckBox15.Checked = False Then
            Jyusyo_L1 = Henkan(Jyusyo_L1Ato)
            Jyusyo_L2 = Henkan(Jyusyo_L2Ato)
            Jyusyo_L3 = Henkan(Jyusyo_L3Ato)
        ElseIf TateYoko = 2 Or (TateYoko = 3 AndAlso CheckBox15.Checked = False) Then
            Jyusyo_L1 = StrConv(Jyusyo_L1Ato, VbStrConv.Wide)
            Jyusyo_L2 = StrConv(Jyusyo_L2Ato, VbStrConv.Wide)
            Jyusyo_L3 = StrConv(Jyusyo_L3Ato, VbStrConv.Wide)
        Else
            Jyusyo_L1 = Jyusyo_L1Ato
            Jyusyo_L2 = Jyusyo_L2Ato
            Jyusyo_L3 = Jyusyo_L3Ato
        End If

        Dim Jyusyo_Waku, Jyusyo_Rec1, Jyusyo_Rec2, Jyusyo_Rec3 As Rectangle
        Jyusyo_Waku = Nothing
        Jyusyo_Rec1 = Nothing
        Jyusyo_Rec2 = Nothing
        Jyusyo_Rec3 = Nothing
        If TateYoko = 1 Then
            ' In TateYoko 1 the three address lines are 35-pixel columns at offsets 26, 10 and -6
            ' from the box x, running right to left 16 pixels apart, each Jyusyo_Nagasa * 0.76
            ' long.
            Jyusyo_Waku = New Rectangle((Jyusyo_Yk + 10) * 0.775, (Jyusyo_Ty + 10) * 0.775, 68, Jyusyo_Nagasa * 0.76)
            Jyusyo_Rec1 = New Rectangle((Jyusyo_Yk + 10) * 0.775 + 26, (Jyusyo_Ty + 10) * 0.775, 35, Jyusyo_Nagasa * 0.76)
            Jyusyo_Rec2 = New Rectangle((Jyusyo_Yk + 10) * 0.775 + 10, (Jyusyo_Ty + 10) * 0.775, 35, Jyusyo_Nagasa * 0.76)
            Jyusyo_Rec3 = New Rectangle((Jyusyo_Yk + 10) * 0.775 - 6, (Jyusyo_Ty + 10) * 0.775, 35, Jyusyo_Nagasa * 0.76)
        ElseIf TateYoko = 2 Or TateYoko = 3 Then
            ' Horizontal layouts stack the lines at y offsets 8, 24 and 40, each as wide as the
            ' box, and use 0.78 instead of 0.76 for the length.
            Jyusyo_Waku = New Rectangle((Jyusyo_Yk + 10) * 0.775, (Jyusyo_Ty + 10) * 0.775, Jyusyo_Nagasa * 0.78, 68)
            Jyusyo_Rec1 = New Rectangle((Jyusyo_Yk + 10) * 0.775, (Jyusyo_Ty + 10) * 0.775 + 8, Jyusyo_Nagasa * 0.78, 35)
            Jyusyo_Rec2 = New Rectangle((Jyusyo_Yk + 10) * 0.775, (Jyusyo_Ty + 10) * 0.775 + 24, Jyusyo_Nagasa * 0.78, 35)
            Jyusyo_Rec3 = New Rectangle((Jyusyo_Yk + 10) * 0.775, (Jyusyo_Ty + 10) * 0.775 + 40, Jyusyo_Nagasa * 0.78, 35)
        End If
        CardGraphics.FillRectangle(Brushes.White, Jyusyo_Waku)
        If CheckBox8.Checked = True Then CardGraphics.DrawRectangle(Pens.Red, Jyusyo_Waku)

        Dim sFormatJyusyo As New StringFormat
        sFormatJyusyo.Alignment = StringAlignment.Near
        sFormatJyusyo.LineAlignment = StringAlignment.Near
        ' The all-bits flags value again makes each address line vertical, in TateYoko 1 only.
        If TateYoko = 1 Then sFormatJyusyo.FormatFlags = CType(-1, StringFormatFlags)

        ' A first line alone goes in the middle slot. Two lines take the first two slots, and the
        ' column 5 line takes the second slot when no second line was broken off. Three lines fill
        ' all three slots.
        If Jyusyo_L2 = "" AndAlso Jyusyo_L3 = "" Then
            CardGraphics.DrawString(Jyusyo_L1, Jyusyo_Font, Brushes.Black, Jyusyo_Rec2, sFormatJyusyo)
        ElseIf Jyusyo_L2 = "" AndAlso Jyusyo_L3 <> "" Then
            CardGraphics.DrawString(Jyusyo_L1, Jyusyo_Font, Brushes.Black, Jyusyo_Rec1, sFormatJyusyo)
            CardGraphics.DrawString(Jyusyo_L3, Jyusyo_Font, Brushes.Black, Jyusyo_Rec2, sFormatJyusyo)
        ElseIf Jyusyo_L2 <> "" AndAlso Jyusyo_L3 = "" Then
            CardGraphics.DrawString(Jyusyo_L1, Jyusyo_Font, Brushes.Black, Jyusyo_Rec1, sFormatJyusyo)
            CardGraphics.DrawString(Jyusyo_L2, Jyusyo_Font, Brushes.Black, Jyusyo_Rec2, sFormatJyusyo)
        Else
            CardGraphics.DrawString(Jyusyo_L1, Jyusyo_Font, Brushes.Black, Jyusyo_Rec1, sFormatJyusyo)
            CardGraphics.DrawString(Jyusyo_L2, Jyusyo_Font, Brushes.Black, Jyusyo_Rec2, sFormatJyusyo)
            CardGraphics.DrawString(Jyusyo_L3, Jyusyo_Font, Brushes.Black, Jyusyo_Rec3, sFormatJyusyo)
        End If

        ' An envelope ends here, and only other paper goes on to the sender part. CardGraphics is
        ' disposed on this path as well.
        If Yousi = "Fuutou" Then CardGraphics.Dispose() : Exit Sub


        '差し出し人
        Dim SasiNo As String
        ' Column 17 is a text whose first three characters are dropped. The rest must read as a
        ' 1-based row number of the 差出人 table, because SasiNo - 1 converts it. This lookup runs
        ' whether or not column 18 turns the sender on.
        SasiNo = CStr(CardRow(17)).Remove(0, 3)
        SenderRow = DataSet1B.差出人.Rows(SasiNo - 1)
        Dim Sasi_Yubin_Rec1, Sasi_Yubin_Rec2, Sasi_Yubin_Rec3, Sasi_Yubin_Rec4, Sasi_Yubin_Rec5, Sasi_Yubin_Rec6, Sasi_Yubin_Rec7 As Rectangle

        ' The sender digit cells use 0.8 for x, are 10 by 18 pixels and stand 12 apart, with a
        ' 16-pixel step between the third and fourth. Every layout uses this same horizontal row.
        Sasi_Yubin_Rec1 = New Rectangle((Yusibangou_Yk + 10) * 0.8, (Yusibangou_Ty + 10) * 0.775, 10, 18)
        Sasi_Yubin_Rec2 = New Rectangle((Yusibangou_Yk + 10) * 0.8 + 12, (Yusibangou_Ty + 10) * 0.775, 10, 18)
        Sasi_Yubin_Rec3 = New Rectangle((Yusibangou_Yk + 10) * 0.8 + 24, (Yusibangou_Ty + 10) * 0.775, 10, 18)
        Sasi_Yubin_Rec4 = New Rectangle((Yusibangou_Yk + 10) * 0.8 + 40, (Yusibangou_Ty + 10) * 0.775, 10, 18)
        Sasi_Yubin_Rec5 = New Rectangle((Yusibangou_Yk + 10) * 0.8 + 52, (Yusibangou_Ty + 10) * 0.775, 10, 18)
        Sasi_Yubin_Rec6 = New Rectangle((Yusibangou_Yk + 10) * 0.8 + 64, (Yusibangou_Ty + 10) * 0.775, 10, 18)
        Sasi_Yubin_Rec7 = New Rectangle((Yusibangou_Yk + 10) * 0.8 + 76, (Yusibangou_Ty + 10) * 0.775, 10, 18)

        Dim 印欄_Rec As Rectangle
        ' RadioButton10 or 11 give a fixed 95 by 190 box at x 25, and RadioButton12 gives a 190 by
        ' 75 box at the sender address position. With none of the three checked the rectangle
        ' stays empty, so its fills draw nothing.
        If RadioButton10.Checked = True Or RadioButton11.Checked = True Then
            印欄_Rec = New Rectangle(25, CInt((SasiJyusyo_Ty + 10) * 0.775), 95, 190)
        ElseIf RadioButton12.Checked = True Then
            印欄_Rec = New Rectangle((SasiJyusyo_Yk + 10) * 0.775, (SasiJyusyo_Ty + 10) * 0.775, 190, 75)
        End If
        ' The sender digit cells are cleared before the test below, so old digits disappear even
        ' when the sender is switched off.
        CardGraphics.FillRectangle(Brushes.White, Sasi_Yubin_Rec1)
        CardGraphics.FillRectangle(Brushes.White, Sasi_Yubin_Rec2)
        CardGraphics.FillRectangle(Brushes.White, Sasi_Yubin_Rec3)
        CardGraphics.FillRectangle(Brushes.White, Sasi_Yubin_Rec4)
        CardGraphics.FillRectangle(Brushes.White, Sasi_Yubin_Rec5)
        CardGraphics.FillRectangle(Brushes.White, Sasi_Yubin_Rec6)
        CardGraphics.FillRectangle(Brushes.White, Sasi_Yubin_Rec7)


        ' Sender digits are drawn only when column 18 is on and sender column 3 holds exactly 7
        ' characters. CheckBox20 makes them bold.
        If CBool(CardRow(18)) AndAlso CStr(SenderRow(3)).Length = 7 Then
            Dim Sasi_Yubin_Font As New Font(ComboBox9.Text, 7)
            If CheckBox20.Checked = True Then Sasi_Yubin_Font = New Font(ComboBox9.Text, 7, FontStyle.Bold)

            Dim Sasi_Yubin1, Sasi_Yubin2, Sasi_Yubin3, Sasi_Yubin4, Sasi_Yubin5, Sasi_Yubin6, Sasi_Yubin7 As String
            Sasi_Yubin1 = CStr(SenderRow(3)).Substring(0, 1)
            Sasi_Yubin2 = CStr(SenderRow(3)).Substring(1, 1)
            Sasi_Yubin3 = CStr(SenderRow(3)).Substring(2, 1)

            Sasi_Yubin4 = CStr(SenderRow(3)).Substring(3, 1)
            Sasi_Yubin5 = CStr(SenderRow(3)).Substring(4, 1)
            Sasi_Yubin6 = CStr(SenderRow(3)).Substring(5, 1)
            Sasi_Yubin7 = CStr(SenderRow(3)).Substring(6, 1)

            If CheckBox8.Checked = True Then
                CardGraphics.DrawRectangle(Pens.Red, Sasi_Yubin_Rec1)
                CardGraphics.DrawRectangle(Pens.Red, Sasi_Yubin_Rec2)
                CardGraphics.DrawRectangle(Pens.Red, Sasi_Yubin_Rec3)
                CardGraphics.DrawRectangle(Pens.Red, Sasi_Yubin_Rec4)
                CardGraphics.DrawRectangle(Pens.Red, Sasi_Yubin_Rec5)
                CardGraphics.DrawRectangle(Pens.Red, Sasi_Yubin_Rec6)
                CardGraphics.DrawRectangle(Pens.Red, Sasi_Yubin_Rec7)
            End If

            Dim sFormat1B320 As New StringFormat
            sFormat1B320.Alignment = StringAlignment.Center              '中央揃え(表示位置の水平位置)
            ' Unlike the recipient digits, these are also centred vertically and are never laid
            ' out vertically.
            sFormat1B320.LineAlignment = StringAlignment.Center         '中央揃え(表示位置の垂直位置)

            CardGraphics.DrawString(Sasi_Yubin1, Sasi_Yubin_Font, Brushes.Black, Sasi_Yubin_Rec1, sFormat1B320)
            CardGraphics.DrawString(Sasi_Yubin2, Sasi_Yubin_Font, Brushes.Black, Sasi_Yubin_Rec2, sFormat1B320)
            CardGraphics.DrawString(Sasi_Yubin3, Sasi_Yubin_Font, Brushes.Black, Sasi_Yubin_Rec3, sFormat1B320)
            CardGraphics.DrawString(Sasi_Yubin4, Sasi_Yubin_Font, Brushes.Black, Sasi_Yubin_Rec4, sFormat1B320)
            CardGraphics.DrawString(Sasi_Yubin5, Sasi_Yubin_Font, Brushes.Black, Sasi_Yubin_Rec5, sFormat1B320)
            CardGraphics.DrawString(Sasi_Yubin6, Sasi_Yubin_Font, Brushes.Black, Sasi_Yubin_Rec6, sFormat1B320)
            CardGraphics.DrawString(Sasi_Yubin7, Sasi_Yubin_Font, Brushes.Black, Sasi_Yubin_Rec7, sFormat1B320)
        End If

        Dim Sakidasiyubino, Sakidasihitoyubino, Sakidasihitojuusyo1, Sakidasihitojuusyo2 As Integer
        Dim HaitiMojisu1, HaitiMojisu2, HaitiMojisu2_1, HaitiMojisu2_2, HaitiMojisu3_1, HaitiMojisu3_2, HaitiMojisu4_1, HaitiMojisu4_2 As Integer
        Dim HaitiMojisuMax1, HaitiMojisuMax2, HaitiMojisuMax3, HaitiMojisu4_1_x, HaitiMojisu4_2_y As Integer
        Dim Sasi_Size1, Sasi_Size2, Sasi_MojiSize As Single
        Dim Sasi_Haba, Sasi_Kugiri, Sasi2_Kugiri, Sasi3_Kugiri, Sasi4_Kugiri As Integer
        Dim Sasi_Sei, Sasi_Sei_Pad, Sasi_Mei, Sasi_Mei_Pad As String
        Dim Sasi2_Sei, Sasi2_Sei_Pad, Sasi2_Mei, Sasi2_Mei_Pad As String
        Dim Sasi3_Sei, Sasi3_Sei_Pad, Sasi3_Mei, Sasi3_Mei_Pad As String
        Dim Sasi4_Sei, Sasi4_Sei_Pad, Sasi4_Mei, Sasi4_Mei_Pad As String
        Dim Sasi_Gyou1, Sasi_Gyou2, Sasi_Gyou3, Sasi_Gyou4 As String
        Dim Sasi_Ryou, Sasi_Jn, Sasi_Takasa, Sasi_Suu, Sasi_Suu2, Sasi_Zure, Sasi_Status As Integer
        Dim Sasi_Font, Sasi_Font2 As Font
        Dim Sasi_Rec1, Sasi_Rec2, Sasi_Rec3, Sasi_Rec4 As Rectangle

        ' HaitiMojisu1 and HaitiMojisu2 are the surname (with its space) and given-name counts of
        ' sender column 2, and columns 6, 7 and 8 hold up to three more names. A main name without
        ' a space counts 0 and 0. An extra name without a space takes HaitiMojisu1 and its full
        ' length, and an empty extra name counts 0 and 0.
        If CBool(CardRow(18)) Then
            Sakidasiyubino = CStr(SenderRow(2)).Length

            HaitiMojisu1 = CStr(SenderRow(2)).IndexOf("　")
            If HaitiMojisu1 <> -1 Then
                HaitiMojisu1 = HaitiMojisu1 + 1
                HaitiMojisu2 = Sakidasiyubino - HaitiMojisu1
            Else
                HaitiMojisu1 = 0
                HaitiMojisu2 = 0
            End If

            Sakidasihitoyubino = CStr(SenderRow(6)).Length
            HaitiMojisu2_1 = CStr(SenderRow(6)).IndexOf("　")
            If CStr(SenderRow(6)) = "" Then
                HaitiMojisu2_1 = 0
                HaitiMojisu2_2 = 0
            ElseIf HaitiMojisu2_1 = -1 Then
                HaitiMojisu2_1 = HaitiMojisu1
                HaitiMojisu2_2 = Sakidasihitoyubino
            Else
                HaitiMojisu2_1 = HaitiMojisu2_1 + 1
                HaitiMojisu2_2 = Sakidasihitoyubino - HaitiMojisu2_1
            End If


            Sakidasihitojuusyo1 = CStr(SenderRow(7)).Length
            HaitiMojisu3_1 = CStr(SenderRow(7)).IndexOf("　")

            If CStr(SenderRow(7)) = "" Then
                HaitiMojisu3_1 = 0
                HaitiMojisu3_2 = 0
            ElseIf HaitiMojisu3_1 = -1 Then
                HaitiMojisu3_1 = HaitiMojisu1
                HaitiMojisu3_2 = Sakidasihitojuusyo1
            Else
                HaitiMojisu3_1 = HaitiMojisu3_1 + 1
                HaitiMojisu3_2 = Sakidasihitojuusyo1 - HaitiMojisu3_1
            End If

            Sakidasihitojuusyo2 = CStr(SenderRow(8)).Length
            HaitiMojisu4_1 = CStr(SenderRow(8)).IndexOf("　")
            If CStr(SenderRow(8)) = "" Then
                HaitiMojisu4_1 = 0
                HaitiMojisu4_2 = 0
            ElseIf HaitiMojisu4_1 = -1 Then
                HaitiMojisu4_1 = HaitiMojisu1
                HaitiMojisu4_2 = Sakidasihitojuusyo2
            Else
                HaitiMojisu4_1 = HaitiMojisu4_1 + 1
                HaitiMojisu4_2 = Sakidasihitojuusyo2 - HaitiMojisu4_1
            End If

            HaitiMojisuMax1 = 0
            HaitiMojisuMax2 = 0
            HaitiMojisuMax3 = 0

            HaitiMojisuMax1 = Max(HaitiMojisu1, HaitiMojisu2_1)
            HaitiMojisuMax1 = Max(HaitiMojisuMax1, HaitiMojisu3_1)
            HaitiMojisuMax1 = Max(HaitiMojisuMax1, HaitiMojisu4_1)
            HaitiMojisuMax2 = Max(HaitiMojisu2, HaitiMojisu2_2)
            HaitiMojisuMax2 = Max(HaitiMojisuMax2, HaitiMojisu3_2)
            HaitiMojisuMax2 = Max(HaitiMojisuMax2, HaitiMojisu4_2)

            ' HaitiMojisuMax3 is the padded length. When every count is 0, the main name's length
            ' is used instead. The division by it further down runs only for a non-empty main
            ' name, so by then it is at least 1.
            HaitiMojisuMax3 = HaitiMojisuMax1 + HaitiMojisuMax2

            If HaitiMojisuMax3 = 0 Then
                HaitiMojisuMax3 = Sakidasiyubino
            End If
            ' HaitiMojisu4_1_x and HaitiMojisu4_2_y count the sender lines: one for each non-empty
            ' extra name, plus one more further down for a non-empty main name.
            If CStr(SenderRow(6)) = "" Then
                HaitiMojisu4_1_x = 0
                HaitiMojisu4_2_y = 0
            Else
                HaitiMojisu4_1_x = 1
                HaitiMojisu4_2_y = 1
            End If
            If CStr(SenderRow(7)) <> "" Then
                HaitiMojisu4_1_x = HaitiMojisu4_1_x + 1
                HaitiMojisu4_2_y = HaitiMojisu4_2_y + 1
            End If
            If CStr(SenderRow(8)) <> "" Then
                HaitiMojisu4_1_x = HaitiMojisu4_1_x + 1
                HaitiMojisu4_2_y = HaitiMojisu4_2_y + 1
            End If

            ' An empty main name only clears the sender box; no sender names are drawn, even if
            ' extra names exist.
            If CStr(SenderRow(2)) = "" Then
                CardGraphics.FillRectangle(Brushes.White, 印欄_Rec)
                If CheckBox8.Checked = True Then CardGraphics.DrawRectangle(Pens.Red, 印欄_Rec)
            Else
                HaitiMojisu4_1_x = HaitiMojisu4_1_x + 1
                HaitiMojisu4_2_y = HaitiMojisu4_2_y + 1
                ' One line is treated as two for placement, and RadioButton12 always uses two.
                ' With a count of 2 the main column sits exactly on the sender x.
                If HaitiMojisu4_1_x = 1 Then HaitiMojisu4_1_x = 2
                If RadioButton12.Checked = True Then HaitiMojisu4_1_x = 2
                ' The font is the smaller of 100 / padded length and a line-count limit, then
                ' capped at 10.5. Example: a padded length of 8 gives 12.5, two lines give 14 - 4
                ' * 0.775 = 10.9, so the cap gives 10.5, and Sasi_Haba becomes 16.8, stored as 17.
                Sasi_Size1 = 100 / HaitiMojisuMax3
                Sasi_Size2 = 14 - (HaitiMojisu4_1_x * 2) * 0.775
                Sasi_MojiSize = IIf(Sasi_Size1 < Sasi_Size2, Sasi_Size1, Sasi_Size2)
                If Sasi_MojiSize > 10.5 Then Sasi_MojiSize = 10.5
                Sasi_Haba = Sasi_MojiSize * 1.6
                Sasi_Kugiri = CStr(SenderRow(2)).IndexOf("　")
                If Sasi_Kugiri = -1 Then
                    Sasi_Sei_Pad = CStr(SenderRow(2))
                    Sasi_Mei_Pad = ""
                Else
                    Sasi_Sei = CStr(SenderRow(2)).Substring(0, HaitiMojisu1)
                    Sasi_Sei_Pad = Sasi_Sei.PadRight(HaitiMojisuMax1)
                    Sasi_Mei = CStr(SenderRow(2)).Substring(HaitiMojisu1, Sakidasiyubino - HaitiMojisu1)
                    Sasi_Mei_Pad = Sasi_Mei.PadRight(HaitiMojisuMax2)
                End If
                If CStr(SenderRow(6)) = "" Then
                    Sasi2_Sei_Pad = ""
                    Sasi2_Mei_Pad = ""
                Else
                    Sasi2_Kugiri = CStr(SenderRow(6)).IndexOf("　")
                    If Sasi2_Kugiri = -1 Then
                        Sasi2_Sei = ""
                        Sasi2_Sei_Pad = Sasi2_Sei.PadRight(HaitiMojisuMax1)
                        Sasi2_Mei = CStr(SenderRow(6))
                        Sasi2_Mei_Pad = Sasi2_Mei.PadRight(HaitiMojisuMax2)
                    Else
                        Sasi2_Sei = CStr(SenderRow(6)).Substring(0, HaitiMojisu2_1)
                        Sasi2_Sei_Pad = Sasi2_Sei.PadRight(HaitiMojisuMax1)
                        Sasi2_Mei = CStr(SenderRow(6)).Substring(HaitiMojisu2_1, Sakidasihitoyubino - HaitiMojisu2_1)
                        Sasi2_Mei_Pad = Sasi2_Mei.PadRight(HaitiMojisuMax2)
                    End If
                End If
                If CStr(SenderRow(7)) = "" Then
                    Sasi3_Sei_Pad = ""
                    Sasi3_Mei_Pad = ""
                Else
                    Sasi3_Kugiri = CStr(SenderRow(7)).IndexOf("　")
                    If Sasi3_Kugiri = -1 Then
                        Sasi3_Sei = ""
                        Sasi3_Sei_Pad = Sasi3_Sei.PadRight(HaitiMojisuMax1)
                        Sasi3_Mei = CStr(SenderRow(7))
                        Sasi3_Mei_Pad = Sasi3_Mei.PadRight(HaitiMojisuMax2)
                    Else
                        Sasi3_Sei = CStr(SenderRow(7)).Substring(0, HaitiMojisu3_1)
                        Sasi3_Sei_Pad = Sasi3_Sei.PadRight(HaitiMojisuMax1)
                        Sasi3_Mei = CStr(SenderRow(7)).Substring(HaitiMojisu3_1, Sakidasihitojuusyo1 - HaitiMojisu3_1)
                        Sasi3_Mei_Pad = Sasi3_Mei.PadRight(HaitiMojisuMax2)
                    End If
                End If
                If CStr(SenderRow(8)) = "" Then
                    Sasi4_Sei_Pad = ""
                    Sasi4_Mei_Pad = ""
                Else
                    Sasi4_Kugiri = CStr(SenderRow(8)).IndexOf("　")
                    If Sasi4_Kugiri = -1 Then
                        Sasi4_Sei = ""
                        Sasi4_Sei_Pad = Sasi4_Sei.PadRight(HaitiMojisuMax1)
                        Sasi4_Mei = CStr(SenderRow(8))
                        Sasi4_Mei_Pad = Sasi4_Mei.PadRight(HaitiMojisuMax2)
                    Else
                        Sasi4_Sei = CStr(SenderRow(8)).Substring(0, HaitiMojisu4_1)
                        Sasi4_Sei_Pad = Sasi4_Sei.PadRight(HaitiMojisuMax1)
                        Sasi4_Mei = CStr(SenderRow(8)).Substring(HaitiMojisu4_1, Sakidasihitojuusyo2 - HaitiMojisu4_1)
                        Sasi4_Mei_Pad = Sasi4_Mei.PadRight(HaitiMojisuMax2)
                    End If
                End If
                Sasi_Gyou1 = ""
                Sasi_Gyou2 = ""
                Sasi_Gyou3 = ""
                Sasi_Gyou4 = ""
                ' RadioButton10 passes the sender lines through Henkan; RadioButton11 and 12 leave
                ' them as they are.
                If RadioButton10.Checked = True Then
                    Sasi_Gyou1 = Henkan(Sasi_Sei_Pad & Sasi_Mei_Pad)
                    Sasi_Gyou2 = Henkan(Sasi2_Sei_Pad & Sasi2_Mei_Pad)
                    Sasi_Gyou3 = Henkan(Sasi3_Sei_Pad & Sasi3_Mei_Pad)
                    Sasi_Gyou4 = Henkan(Sasi4_Sei_Pad & Sasi4_Mei_Pad)
                ElseIf RadioButton11.Checked = True OrElse RadioButton12.Checked = True Then
                    Sasi_Gyou1 = Sasi_Sei_Pad & Sasi_Mei_Pad
                    Sasi_Gyou2 = Sasi2_Sei_Pad & Sasi2_Mei_Pad
                    Sasi_Gyou3 = Sasi3_Sei_Pad & Sasi3_Mei_Pad
                    Sasi_Gyou4 = Sasi4_Sei_Pad & Sasi4_Mei_Pad
                End If
                Sasi_Ryou = HaitiMojisuMax1 + HaitiMojisuMax2
                Sasi_Jn = HaitiMojisuMax1 + HaitiMojisuMax2
                Sasi_Font = New Font(ComboBox10.Text, Sasi_MojiSize)
                If CheckBox22.Checked = True Then Sasi_Font = New Font(ComboBox10.Text, Sasi_MojiSize, FontStyle.Bold)
                ' Column height grows by 9.5 per character, from 124 at 4 characters or fewer to
                ' 162 at 8 or more. Example: 6 gives 124 + 19 = 143. Lengths under 4 raise Sasi_Jn
                ' to 4, which also widens the 2 * Sasi_Jn - 1 split below.
                If Sasi_Jn < 8 Then
                    If Sasi_Jn < 4 Then Sasi_Jn = 4
                    Sasi_Takasa = 124 + (Sasi_Jn - 4) * 9.5
                Else
                    Sasi_Takasa = 162
                End If
                CardGraphics.FillRectangle(Brushes.White, 印欄_Rec)
                If CheckBox8.Checked = True Then CardGraphics.DrawRectangle(Pens.Red, 印欄_Rec)
                ' A main sender name without a space is drawn unpadded. Alone it fills
                ' Sasi_Takasa. With extra lines it is drawn at 80 % size over 80 % of the height,
                ' starting half a cell early, as with the recipient's company name.
                If Sasi_Kugiri = -1 Then
                    If HaitiMojisu4_2_y = 1 Then
                        Sasi_Suu = Sakidasiyubino
                        If TateYoko = 1 Then
                            For i = 1 To Sasi_Suu
                                Sasi_Rec1 = New Rectangle((Sasidasi_Yk + 10) * 0.775 - Sasi_Haba / 2 + Sasi_Haba / 2 * (HaitiMojisu4_1_x - 1), (Sasidasi_Ty + 10) * 0.775 + Sasi_Takasa / Sasi_Suu * (i - 1), Sasi_Haba + 3, Sasi_Takasa / Sasi_Suu)
                                CardGraphics.DrawString(Sasi_Gyou1.Substring(i - 1, 1), Sasi_Font, Brushes.Black, Sasi_Rec1, sFormatNamae)
                            Next
                        ElseIf TateYoko = 2 Or TateYoko = 3 Then
                            For i = 1 To Sasi_Suu
                                Sasi_Rec1 = New Rectangle((Sasidasi_Yk + 10) * 0.775 + Sasi_Takasa / Sasi_Suu * (i - 1), (Sasidasi_Ty + 10) * 0.775 + 36, Sasi_Takasa / Sasi_Suu, Sasi_Haba)
                                CardGraphics.DrawString(Sasi_Gyou1.Substring(i - 1, 1), Sasi_Font, Brushes.Black, Sasi_Rec1, sFormatNamae)
                            Next
                        End If
                    ElseIf HaitiMojisu4_2_y > 1 Then
                        Sasi_Suu2 = Sakidasiyubino
                        Sasi_MojiSize = Sasi_MojiSize * 0.8
                        Sasi_Font2 = New Font(ComboBox10.Text, Sasi_MojiSize)
                        If CheckBox22.Checked = True Then Sasi_Font2 = New Font(ComboBox10.Text, Sasi_MojiSize, FontStyle.Bold)
                        If TateYoko = 1 Then
                            For i = 1 To Sasi_Suu2
                                Sasi_Rec1 = New Rectangle((Sasidasi_Yk + 10) * 0.775 - Sasi_Haba / 2 + Sasi_Haba / 2 * (HaitiMojisu4_1_x - 1), (Sasidasi_Ty + 10) * 0.775 + Sasi_Takasa * 0.8 / Sasi_Suu2 * (i - 1.5), Sasi_Haba + 3, Sasi_Takasa * 0.8 / Sasi_Suu2)
                                CardGraphics.DrawString(Sasi_Gyou1.Substring(i - 1, 1), Sasi_Font2, Brushes.Black, Sasi_Rec1, sFormatNamae)
                            Next
                        ElseIf TateYoko = 2 Or TateYoko = 3 Then
                            For i = 1 To Sasi_Suu2
                                Sasi_Rec1 = New Rectangle((Sasidasi_Yk + 10) * 0.775 + Sasi_Takasa * 0.8 / Sasi_Suu2 * (i - 1.5), (Sasidasi_Ty + 10) * 0.775 + 36, Sasi_Takasa * 0.8 / Sasi_Suu2, Sasi_Haba)
                                CardGraphics.DrawString(Sasi_Gyou1.Substring(i - 1, 1), Sasi_Font2, Brushes.Black, Sasi_Rec1, sFormatNamae)
                            Next
                        End If
                    End If
                ElseIf TateYoko = 1 Then
                    For i = 1 To Sasi_Ryou
                        ' The split is the same as for the recipient names: 2 * Sasi_Jn - 1 units,
                        ' two per character, with given-name characters pulled back one unit.
                        ' Example: Sasi_Takasa 143 and Sasi_Jn 6 give 13-pixel units and 26-pixel
                        ' cells.
                        Sasi_Zure = IIf(i <= HaitiMojisuMax1, 0, Sasi_Takasa / (Sasi_Jn * 2 - 1))
                        Sasi_Rec1 = New Rectangle((Sasidasi_Yk + 10) * 0.775 - Sasi_Haba / 2 + Sasi_Haba / 2 * (HaitiMojisu4_1_x - 1), (Sasidasi_Ty + 10) * 0.775 + Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2 * (i - 1) - Sasi_Zure, Sasi_Haba + 3, Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2)
                        CardGraphics.DrawString(Sasi_Gyou1.Substring(i - 1, 1), Sasi_Font, Brushes.Black, Sasi_Rec1, sFormatNamae)
                    Next
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    For i = 1 To Sasi_Ryou
                        Sasi_Zure = IIf(i <= HaitiMojisuMax1, 0, Sasi_Takasa / (Sasi_Jn * 2 - 1))
                        Sasi_Rec1 = New Rectangle((Sasidasi_Yk + 10) * 0.775 + Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2 * (i - 1) - Sasi_Zure, (Sasidasi_Ty + 10) * 0.775 + 36, Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2, Sasi_Haba)
                        CardGraphics.DrawString(Sasi_Gyou1.Substring(i - 1, 1), Sasi_Font, Brushes.Black, Sasi_Rec1, sFormatNamae)
                    Next
                End If
                If CStr(SenderRow(6)) = "" Then
                ElseIf TateYoko = 1 Then
                    For i = 1 To Sasi_Ryou
                        Sasi_Zure = IIf(i <= HaitiMojisuMax1, 0, Sasi_Takasa / (Sasi_Jn * 2 - 1))
                        Sasi_Rec2 = New Rectangle((Sasidasi_Yk + 10) * 0.775 - Sasi_Haba + Sasi_Haba / 2 * (HaitiMojisu4_1_x - 2), (Sasidasi_Ty + 10) * 0.775 + Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2 * (i - 1) - Sasi_Zure, Sasi_Haba + 3, Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2)
                        CardGraphics.DrawString(Sasi_Gyou2.Substring(i - 1, 1), Sasi_Font, Brushes.Black, Sasi_Rec2, sFormatNamae)
                    Next
                ElseIf TateYoko = 2 Or TateYoko = 3 Then
                    For i = 1 To Sasi_Ryou
                        Sasi_Zure = IIf(i <= HaitiMojisuMax1, 0, Sasi_Takasa / (Sasi_Jn * 2 - 1))
                        Sasi_Rec2 = New Rectangle((Sasidasi_Yk + 10) * 0.775 + Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2 * (i - 1) - Sasi_Zure, (Sasidasi_Ty + 10) * 0.775 + 54, Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2, Sasi_Haba)
                        CardGraphics.DrawString(Sasi_Gyou2.Substring(i - 1, 1), Sasi_Font, Brushes.Black, Sasi_Rec2, sFormatNamae)
                    Next
                End If
                ' In the 横書き layouts (RadioButton11, 12) only the first two sender lines are
                ' drawn, as on the printed page.
                If RadioButton11.Checked = False AndAlso RadioButton12.Checked = False Then
                    ' Sasi_Status plays the part of P_status: it is 3 when the second name exists
                    ' and 2 otherwise. With three lines the third name then lands at 1.5 *
                    ' Sasi_Haba - 3 * Sasi_Haba, the third column, or in the second column when
                    ' column 6 is empty.
                    Sasi_Status = IIf(CStr(SenderRow(6)) = "", 2, 3)
                    If CStr(SenderRow(7)) = "" Then
                    ElseIf HaitiMojisu4_1_x = 3 Then
                        For i = 1 To Sasi_Ryou
                            Sasi_Zure = IIf(i <= HaitiMojisuMax1, 0, Sasi_Takasa / (Sasi_Jn * 2 - 1))
                            Sasi_Rec3 = New Rectangle((Sasidasi_Yk + 10) * 0.775 + Sasi_Haba / 2 * 3 - Sasi_Haba * Sasi_Status, (Sasidasi_Ty + 10) * 0.775 + Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2 * (i - 1) - Sasi_Zure, Sasi_Haba + 3, Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2)
                            CardGraphics.DrawString(Sasi_Gyou3.Substring(i - 1, 1), Sasi_Font, Brushes.Black, Sasi_Rec3, sFormatNamae)
                        Next
                    Else
                        For i = 1 To Sasi_Ryou
                            Sasi_Zure = IIf(i <= HaitiMojisuMax1, 0, Sasi_Takasa / (Sasi_Jn * 2 - 1))
                            Sasi_Rec3 = New Rectangle((Sasidasi_Yk + 10) * 0.775 - Sasi_Haba, (Sasidasi_Ty + 10) * 0.775 + Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2 * (i - 1) - Sasi_Zure, Sasi_Haba + 3, Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2)
                            CardGraphics.DrawString(Sasi_Gyou3.Substring(i - 1, 1), Sasi_Font, Brushes.Black, Sasi_Rec3, sFormatNamae)
                        Next
                    End If
                    If CStr(SenderRow(8)) <> "" Then
                        For i = 1 To Sasi_Ryou
                            Sasi_Zure = IIf(i <= HaitiMojisuMax1, 0, Sasi_Takasa / (Sasi_Jn * 2 - 1))
                            ' The last sender name goes Sasi_Haba / 2 times the line count left of
                            ' the sender x. With four lines that is two widths left.
                            Sasi_Rec4 = New Rectangle((Sasidasi_Yk + 10) * 0.775 - Sasi_Haba / 2 * HaitiMojisu4_1_x, (Sasidasi_Ty + 10) * 0.775 + Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2 * (i - 1) - Sasi_Zure, Sasi_Haba + 3, Sasi_Takasa / (Sasi_Jn * 2 - 1) * 2)
                            CardGraphics.DrawString(Sasi_Gyou4.Substring(i - 1, 1), Sasi_Font, Brushes.Black, Sasi_Rec4, sFormatNamae)
                        Next
                    End If
                End If
            End If

            '差し出し人住所
            Dim Sasi_Mado2dill, Sasi_Daigaki, Sasi_Harainobango_Daigaki, Sasi_CodeTokei As String
            Dim Sasi_Jyusyo_Mojisuu, Sasi_BanntiGominikaku, Sasi_Ka, Sasi_Cyoume, Sasi_Si, Sasi_Ku, Sasi_Tyou, Sasi_Mura, Sasi_Hosikaku, Sasi_A6, Sasi_XM As Integer
            Dim Sasi_Ja, Sasi_HosikakuGomilen, Sasi_Tokui, Sasi_HosikakuGomi, Sasi_JiyusyoG1, Sasi_JiyusyoG2, Sasi_DillystSuu As Integer
            Dim Sasi_MojiFontDailSisa As Single
            Dim Sasi_Daifont As Font

            Sasi_Mado2dill = ""
            Sasi_Daigaki = ""
            Sasi_Harainobango_Daigaki = ""
            ' The sender address always uses a target of 19 characters instead of Jyusyo_Mojisuu. The
            ' ＠ and marker rules match the recipient address.
            Sasi_Jyusyo_Mojisuu = 19
            Sasi_BanntiGominikaku = CStr(SenderRow(4)).Length
            Sasi_Ka = CStr(SenderRow(4)).IndexOf("条")
            Sasi_Cyoume = CStr(SenderRow(4)).IndexOf("丁目")
            Sasi_Si = CStr(SenderRow(4)).IndexOf("市")
            Sasi_Ku = CStr(SenderRow(4)).IndexOf("区")
            Sasi_Tyou = CStr(SenderRow(4)).IndexOf("町")
            Sasi_Mura = CStr(SenderRow(4)).IndexOf("村")
            Sasi_Hosikaku = CStr(SenderRow(4)).IndexOf("＠")
            Sasi_A6 = CStr(SenderRow(5)).Length
            If Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_Si) < Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_Ku) Then
                Sasi_XM = Sasi_Si
                Sasi_CodeTokei = "市"
            Else
                Sasi_XM = Sasi_Ku
                Sasi_CodeTokei = "区"
            End If
            If Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_Hosikaku) < Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_XM) Then
                Sasi_XM = Sasi_Hosikaku
                Sasi_CodeTokei = "＠"
            ElseIf Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_Cyoume) < Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_XM) Then
                Sasi_XM = Sasi_Cyoume
                Sasi_CodeTokei = "丁目"
            ElseIf Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_Ka) < Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_XM) Then
                Sasi_XM = Sasi_Ka
                Sasi_CodeTokei = "条"
            ElseIf Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_Mura) < Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_XM) Then
                Sasi_XM = Sasi_Mura
                Sasi_CodeTokei = "村"
            ElseIf Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_Tyou) < Math.Abs(Sasi_Jyusyo_Mojisuu - Sasi_XM) Then
                Sasi_XM = Sasi_Tyou
                Sasi_CodeTokei = "町"
            End If
            ' CheckBox14 keeps the sender address on one line and only cuts out a ＠, as CheckBox13
            ' does for the recipient.
            If CheckBox14.Checked = True Then
                If Sasi_Hosikaku <> -1 Then
                    Sasi_Ja = Sasi_Hosikaku
                    Sasi_HosikakuGomilen = Sasi_BanntiGominikaku - Sasi_Hosikaku - 1
                    Sasi_Mado2dill = CStr(SenderRow(4)).Substring(0, Sasi_Ja) & CStr(SenderRow(4)).Substring(Sasi_Ja + 1, Sasi_HosikakuGomilen)
                    Sasi_Daigaki = ""
                Else
                    Sasi_Mado2dill = CStr(SenderRow(4))
                    Sasi_Daigaki = ""
                End If
            ElseIf Sasi_Hosikaku <> -1 Then
                Sasi_Ja = Sasi_Hosikaku
                Sasi_HosikakuGomilen = Sasi_BanntiGominikaku - Sasi_Hosikaku - 1
                Sasi_Mado2dill = CStr(SenderRow(4)).Substring(0, Sasi_Ja)
                Sasi_Daigaki = CStr(SenderRow(4)).Substring(Sasi_Ja + 1, Sasi_HosikakuGomilen)
                Sasi_Daigaki = Sasi_Daigaki.PadLeft(Sasi_Jyusyo_Mojisuu * 0.8)
            ElseIf Sasi_BanntiGominikaku < Sasi_Jyusyo_Mojisuu * 0.9 Then
                Sasi_Mado2dill = "　" & CStr(SenderRow(4))
                Sasi_Daigaki = ""
            ElseIf Sasi_BanntiGominikaku < Sasi_Jyusyo_Mojisuu + 1 Then
                Sasi_Mado2dill = CStr(SenderRow(4))
                Sasi_Daigaki = ""
            ElseIf Sasi_Ka + Sasi_Cyoume + Sasi_Si + Sasi_Ku + Sasi_Tyou + Sasi_Mura = -6 Then
                Sasi_Mado2dill = CStr(SenderRow(4))
                Sasi_Daigaki = ""
            ElseIf Sasi_BanntiGominikaku > Sasi_Jyusyo_Mojisuu Then
                Sasi_Tokui = Sasi_XM + 1
                Sasi_HosikakuGomi = Sasi_BanntiGominikaku - Sasi_XM - 1
                Sasi_JiyusyoG1 = Sasi_XM + 2
                Sasi_JiyusyoG2 = Sasi_BanntiGominikaku - Sasi_XM - 2
                If Sasi_CodeTokei = "丁目" Then
                    Sasi_Mado2dill = CStr(SenderRow(4)).Substring(0, Sasi_JiyusyoG1)
                    Sasi_Daigaki = CStr(SenderRow(4)).Substring(Sasi_JiyusyoG1, Sasi_JiyusyoG2)
                    Sasi_Daigaki = Sasi_Daigaki.PadLeft(Sasi_Jyusyo_Mojisuu * 0.8)
                Else
                    Sasi_Mado2dill = CStr(SenderRow(4)).Substring(0, Sasi_Tokui)
                    Sasi_Daigaki = CStr(SenderRow(4)).Substring(Sasi_Tokui, Sasi_HosikakuGomi)
                    Sasi_Daigaki = Sasi_Daigaki.PadLeft(Sasi_Jyusyo_Mojisuu * 0.8)
                End If
            End If
            ' RadioButton19, 20 and 21 place the sender's second address as 16, 17 and 18 do the
            ' recipient's. Example for RadioButton20: a 7-character line gives (19 - 7) / 2 + 7 =
            ' 13, so 6 leading spaces.
            If CStr(SenderRow(5)) = "" Then
                Sasi_Harainobango_Daigaki = ""
            ElseIf RadioButton19.Checked = True Then
                Sasi_Harainobango_Daigaki = "　　" & CStr(SenderRow(5))
            ElseIf RadioButton20.Checked = True Then
                Sasi_Harainobango_Daigaki = CStr(SenderRow(5)).PadLeft((Sasi_Jyusyo_Mojisuu - Sasi_A6) / 2 + Sasi_A6)
            ElseIf RadioButton21.Checked = True Then
                Sasi_Harainobango_Daigaki = CStr(SenderRow(5)).PadLeft(Sasi_Jyusyo_Mojisuu * 0.8)
            End If
            ' The base size is 6.8 points for every choice. A longest line above 19 characters
            ' shrinks it, while shorter lines keep 6.8, with no enlargement as the recipient
            ' address has. Example: a longest line of 23 gives 6.8 * 17 / 23, about 5.03.
            Sasi_DillystSuu = Math.Max(Sasi_Mado2dill.Length, Sasi_BanntiGominikaku - Sasi_Mado2dill.Length)
            Sasi_DillystSuu = Math.Max(Sasi_DillystSuu, CStr(SenderRow(5)).Length + 2)
            Sasi_MojiFontDailSisa = 6.8
            If RadioButton12.Checked = True Then Sasi_MojiFontDailSisa = 6.8
            If Sasi_DillystSuu < Sasi_Jyusyo_Mojisuu * 0.8 Then
            ElseIf Sasi_DillystSuu > Sasi_Jyusyo_Mojisuu Then
                Sasi_MojiFontDailSisa = Sasi_MojiFontDailSisa * (Sasi_Jyusyo_Mojisuu - 2) / Sasi_DillystSuu
            End If
            Sasi_Daifont = New Font(ComboBox10.Text, Sasi_MojiFontDailSisa)
            If CheckBox21.Checked = True Then Sasi_Daifont = New Font(ComboBox10.Text, Sasi_MojiFontDailSisa, FontStyle.Bold)

            Dim Sasi_JiyusyoD1, Sasi_Daigaki1, Sasi_Daigaki2 As String
            ' Henkan is chosen by RadioButton10 with CheckBox16 unchecked, not by TateYoko. The
            ' Wide and unchanged cases then follow TateYoko, as for the recipient address.
            If RadioButton10.Checked = True AndAlso CheckBox16.Checked = False Then
                Sasi_JiyusyoD1 = Henkan(Sasi_Mado2dill)
                Sasi_Daigaki1 = Henkan(Sasi_Daigaki)
                Sasi_Daigaki2 = Henkan(Sasi_Harainobango_Daigaki)
            ElseIf TateYoko = 2 Or (TateYoko = 3 AndAlso CheckBox16.Checked = False) Then
                Sasi_JiyusyoD1 = StrConv(Sasi_Mado2dill, VbStrConv.Wide)
                Sasi_Daigaki1 = StrConv(Sasi_Daigaki, VbStrConv.Wide)
                Sasi_Daigaki2 = StrConv(Sasi_Harainobango_Daigaki, VbStrConv.Wide)
            Else
                Sasi_JiyusyoD1 = Sasi_Mado2dill
                Sasi_Daigaki1 = Sasi_Daigaki
                Sasi_Daigaki2 = Sasi_Harainobango_Daigaki
            End If

            Dim Sasi_Jyusyo_Rec0, Sasi_Jyusyo_Rec1, Sasi_Jyusyo_Rec2, Sasi_Jyusyo_Rec3 As Rectangle
            Sasi_Jyusyo_Rec0 = Nothing
            Sasi_Jyusyo_Rec1 = Nothing
            Sasi_Jyusyo_Rec2 = Nothing
            Sasi_Jyusyo_Rec3 = Nothing
            If TateYoko = 1 Then
                ' In TateYoko 1 the sender lines are 25-pixel columns at offsets 17, 5 and -7, 12
                ' apart, each 190 long. Horizontal layouts stack 23-pixel lines at y offsets 6, 17
                ' and 28, using 0.76 for y.
                Sasi_Jyusyo_Rec0 = New Rectangle((SasiJyusyo_Yk + 10) * 0.775, (SasiJyusyo_Ty + 10) * 0.775, 45, 190)
                Sasi_Jyusyo_Rec1 = New Rectangle((SasiJyusyo_Yk + 10) * 0.775 + 17, (SasiJyusyo_Ty + 10) * 0.775, 25, 190)
                Sasi_Jyusyo_Rec2 = New Rectangle((SasiJyusyo_Yk + 10) * 0.775 + 5, (SasiJyusyo_Ty + 10) * 0.775, 25, 190)
                Sasi_Jyusyo_Rec3 = New Rectangle((SasiJyusyo_Yk + 10) * 0.775 - 7, (SasiJyusyo_Ty + 10) * 0.775, 25, 190)
            ElseIf TateYoko = 2 Or TateYoko = 3 Then
                Sasi_Jyusyo_Rec0 = New Rectangle((SasiJyusyo_Yk + 10) * 0.775, (SasiJyusyo_Ty + 10) * 0.76, 190, 45)
                Sasi_Jyusyo_Rec1 = New Rectangle((SasiJyusyo_Yk + 10) * 0.775, (SasiJyusyo_Ty + 10) * 0.76 + 6, 190, 23)
                Sasi_Jyusyo_Rec2 = New Rectangle((SasiJyusyo_Yk + 10) * 0.775, (SasiJyusyo_Ty + 10) * 0.76 + 17, 190, 23)
                Sasi_Jyusyo_Rec3 = New Rectangle((SasiJyusyo_Yk + 10) * 0.775, (SasiJyusyo_Ty + 10) * 0.76 + 28, 190, 23)
            End If

            Dim sFormatSasiJyusyo As New StringFormat
            sFormatSasiJyusyo.Alignment = StringAlignment.Near
            sFormatSasiJyusyo.LineAlignment = StringAlignment.Near
            If TateYoko = 1 Then sFormatSasiJyusyo.FormatFlags = CType(-1, StringFormatFlags)
            If CheckBox8.Checked = True Then CardGraphics.DrawRectangle(Pens.Red, Sasi_Jyusyo_Rec0)
            ' A first line alone goes in the last slot, two lines in the last two and three lines
            ' in all three, whereas the recipient address puts a lone line in the middle slot. The
            ' sender address area is only outlined here, not filled white.
            If Sasi_Daigaki1 = "" AndAlso Sasi_Daigaki2 = "" Then
                CardGraphics.DrawString(Sasi_JiyusyoD1, Sasi_Daifont, Brushes.Black, Sasi_Jyusyo_Rec3, sFormatSasiJyusyo)
            ElseIf Sasi_Daigaki1 = "" AndAlso Sasi_Daigaki2 <> "" Then
                CardGraphics.DrawString(Sasi_JiyusyoD1, Sasi_Daifont, Brushes.Black, Sasi_Jyusyo_Rec2, sFormatSasiJyusyo)
                CardGraphics.DrawString(Sasi_Daigaki2, Sasi_Daifont, Brushes.Black, Sasi_Jyusyo_Rec3, sFormatSasiJyusyo)
            ElseIf Sasi_Daigaki1 <> "" AndAlso Sasi_Daigaki2 = "" Then
                CardGraphics.DrawString(Sasi_JiyusyoD1, Sasi_Daifont, Brushes.Black, Sasi_Jyusyo_Rec2, sFormatSasiJyusyo)
                CardGraphics.DrawString(Sasi_Daigaki1, Sasi_Daifont, Brushes.Black, Sasi_Jyusyo_Rec3, sFormatSasiJyusyo)
            Else
                CardGraphics.DrawString(Sasi_JiyusyoD1, Sasi_Daifont, Brushes.Black, Sasi_Jyusyo_Rec1, sFormatSasiJyusyo)
                CardGraphics.DrawString(Sasi_Daigaki1, Sasi_Daifont, Brushes.Black, Sasi_Jyusyo_Rec2, sFormatSasiJyusyo)
                CardGraphics.DrawString(Sasi_Daigaki2, Sasi_Daifont, Brushes.Black, Sasi_Jyusyo_Rec3, sFormatSasiJyusyo)
            End If
        Else
            ' With the sender off, the sender box is only cleared, and outlined when CheckBox8 is
            ' checked; the sender address is not drawn.
            CardGraphics.FillRectangle(Brushes.White, 印欄_Rec)
            If CheckBox8.Checked = True Then CardGraphics.DrawRectangle(Pens.Red, 印欄_Rec)
        End If

        ' The Graphics from CreateGraphics is released at this normal end. The two earlier returns
        ' made after it was created also dispose it.
        CardGraphics.Dispose()
    End Sub

End Class
