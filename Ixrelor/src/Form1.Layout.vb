Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Hairetu　用紙とレイアウトごとの座標"
    ''' <summary>
    ''' Fills DATA with the layout of the paper chosen in ComboBox11 in the layout chosen on the 印刷
    ''' tab, and sets Yousi and TateYoko from the same choice. DATA(0) and DATA(1) are the short and
    ''' long side of the sheet in mm; DATA(2) to DATA(19) are in 1/100 inch from the corner of the
    ''' sheet as it lies on the page (layout 2 is landscape): recipient postal-code boxes, address
    ''' frame, name span (start X, Y, end X, Y), sender postal code, sender address, sender name,
    ''' address line length, characters per address line and the 速達 mark.
    ''' </summary>
    Sub Hairetu(ByRef DATA() As Integer)
        Dim W, H As Integer   '用紙の短辺・長辺　1/100インチ（CartPrintModeの用紙サイズ）

        Yousi = "Fuutou"
        Select Case ComboBox11.Text
            Case "年賀はがき", "官製はがき"
                Yousi = "Hagaki"
                W = 394 : H = 583
            Case "長形3号", "洋形8号"
                W = 472 : H = 925
            Case "長形4号"
                W = 354 : H = 807
            Case "洋形4号", "長形13号"
                W = 413 : H = 925
            Case "洋形6号"
                W = 386 : H = 748
            Case "長形5号"
                W = 354 : H = 728
            Case "長形8号", "角形8号"
                W = 468 : H = 775
            Case "長形14号", "洋形5号"
                W = 374 : H = 854
            Case "長形30号"
                W = 362 : H = 925
            Case "長形40号"
                W = 354 : H = 885
            Case "洋形1号"
                W = 472 : H = 692
            Case "洋形2号"
                W = 448 : H = 637
            Case "洋形3号"
                W = 386 : H = 582
            Case "洋形7号"
                W = 362 : H = 649
        End Select

        If RadioButton11.Checked = True Then
            TateYoko = 2
        ElseIf RadioButton12.Checked = True Then
            TateYoko = 3
        Else
            TateYoko = 1
        End If

        ReDim Preserve DATA(19)
        DATA(0) = CInt(W * 0.254)
        DATA(1) = CInt(H * 0.254)

        If TateYoko = 1 Then
            ' 縦置き・縦書き: postal-code boxes top right where a postcard has them (44 mm from the
            ' left, 12 mm down), the address in columns under them on the right, the name down
            ' the middle, the sender bottom left.
            DATA(2) = W - 221 : DATA(3) = 47
            DATA(4) = W - 130 : DATA(5) = 130
            DATA(6) = W \ 2 : DATA(7) = 130 : DATA(8) = W \ 2 : DATA(9) = H - 130
            DATA(10) = 30 : DATA(11) = H - 60
            DATA(12) = 90 : DATA(13) = H - 315
            DATA(14) = 60 : DATA(15) = H - 275
            DATA(16) = H - 220
            DATA(18) = W - 245 : DATA(19) = 10
        ElseIf TateYoko = 2 Then
            ' 横置き・横書き: the sheet lies on its side, its top to the right. The postal-code boxes
            ' run down the right edge, the address top left, the name across the middle, the
            ' sender bottom left with its postal code beside it.
            DATA(2) = H - 81 : DATA(3) = W - 221
            DATA(4) = 60 : DATA(5) = 50
            DATA(6) = 80 : DATA(7) = W \ 2 - 30 : DATA(8) = H - 120 : DATA(9) = W \ 2 - 30
            DATA(10) = 320 : DATA(11) = W - 120
            DATA(12) = 60 : DATA(13) = W - 130
            DATA(14) = 60 : DATA(15) = W - 110
            DATA(16) = H - 201
            DATA(18) = H - 24 : DATA(19) = 10
        Else
            ' 縦置き・横書き: postal-code boxes top right, the address in lines under them, the name
            ' across the middle, the sender at the bottom.
            DATA(2) = W - 221 : DATA(3) = 47
            DATA(4) = 40 : DATA(5) = 100
            DATA(6) = 40 : DATA(7) = H \ 2 - 40 : DATA(8) = W - 40 : DATA(9) = H \ 2 - 40
            DATA(10) = 40 : DATA(11) = H - 185
            DATA(12) = 40 : DATA(13) = H - 150
            DATA(14) = 40 : DATA(15) = H - 130
            DATA(16) = W - 80
            DATA(18) = W - 245 : DATA(19) = 10
        End If

        ' About 18 units a character at the address's font size.
        DATA(17) = DATA(16) \ 18
    End Sub
#End Region

#Region "Henkan　縦書き用の全角変換"
    ''' <summary>
    ''' Turns each half-width character (spaces, digits, Latin letters, half-width kana) into its
    ''' full-width form, one character out for each character in, as vertical text is drawn a
    ''' character to a cell. A voicing mark stays a character of its own.
    ''' </summary>
    Function Henkan(ByVal s As String) As String
        Dim Moji As New System.Text.StringBuilder
        For Each c As Char In s
            If c = "ﾞ"c Then
                Moji.Append("゛")
            ElseIf c = "ﾟ"c Then
                Moji.Append("゜")
            Else
                Moji.Append(StrConv(c, VbStrConv.Wide, 0))
            End If
        Next c
        Return Moji.ToString
    End Function
#End Region
End Class
