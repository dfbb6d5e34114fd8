' Draws the reverse side of a QSL card as one printed page from the PRINT form's
' PrintDocument2.PrintPage handler. Every position is an integer offset from the origin read from
' TextBox2/TextBox3, and further text boxes nudge individual sections. The handler reads the
' contact from Dt_QSO, the rows of the data box from linePrintDT (rows 1 to rNum), and station
' text from the Kankyou settings grid on DormeLio. The radio buttons choose the layout:
' Radio_Form3 leaves out the contact-specific parts, and Radio_Form4 prints an SWL variant. The
' string j collects a step marker after each section, so any exception reaches the single Catch
' with the last section that was reached.
Partial Friend Class PRINT
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------------------------

    '----------------------------------------------------------------------------------------------------
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        ' The breadcrumb trail grows as " 0 1 2 …". When an error shows " 9 10", the failure
        ' happened after the country text and during the e-mail number step. " 8" appears only
        ' when the Country fallback was used.
        Dim j As String = " 0"
        Try
            j &= " 1"
            Dim xp, yp, cNum As Integer
            Dim X, Y As Integer
            Dim cntln As Integer = 0
            Dim cNum2 As Integer = 0

            Dim by As Integer
            Dim YOKO As Integer  'x座標
            Dim TATE As Integer  'y座標
            Dim strt As String
            Dim qth_dx As String
            Dim qfind As Integer
            Dim g As Graphics = e.Graphics
            '-----------------------------------------------------------------------------------
            'ＳＴＡＲＴ

            j &= " 2"
            ' This is called before anything is drawn, so every later integer coordinate is read
            ' under whatever page setup it applies to g.
            MmUnit(g)

            ' CInt throws on empty or non-numeric text. The same is true of every TextBox offset
            ' read below, so a bad entry in any of them ends the page in the Catch block.
            xp = CInt(TextBox2.Text) '印刷開始x座標(mm)
            yp = CInt(TextBox3.Text) '印刷開始y座標(mm)
            j &= " 3"

            j &= " 4"
            by = Fo12.Height + 3 'ボックス行幅
            '---------------------------------------------------------------------------------------
            ' 5.その他もろもろQSL裏面の再現 2017/06/12 Ver2.0.4 
            '---------------------------------------------------------------------------------------
            j &= " 5"
            Dim plusX, plusY As Integer
            ' Radio_Form3 suppresses the addressee line. Radio_Form4 prints a fixed "To SWL", and
            ' the normal form prints "VIA" in its place.
            If Not Radio_Form3.Checked Then
                If Radio_Form4.Checked Then
                    plusX = xp + 13 + 2 + CInt(TextBox4.Text)
                    plusY = yp + 5
                    e.Graphics.DrawString("To SWL", Fo10, Brushes.Black, plusX, plusY)
                Else
                    ' "VIA" is printed only when the trimmed Dt_QSO(1) differs from the trimmed
                    ' Dt_QSO(26). Dt_QSO(1) is drawn later beside "To Radio", so the two strings
                    ' differ when the card goes through another station.
                    If Trim(Dt_QSO(1)) <> Trim(Dt_QSO(26)) Then
                        plusX = xp + 13 + 14 + CInt(TextBox4.Text)
                        plusY = yp + 5
                        e.Graphics.DrawString("VIA", Fo10, Brushes.Black, plusX, plusY)
                    End If
                End If
            End If
            '---------------------------------------------------------------------------------------
            ' 6.ロットナンバーを記入 2017/6/25   1992\LD92-*******意味なし
            ' 6.ロットナンバーを記入 2018/06/15 (Ver4.4.0)
            ' 　　　下13bit　8190\LD92-*******意味なし
            '---------------------------------------------------------------------------------------
            j &= " 6"
            Dim strLot As String   'ロットナンバー
            Dim strCall As String   'コールサイン

            ' The addressee callsign comes from Dt_QSO(26), or from Text_SWL in SWL mode. It is
            ' placed with TextBox5, while the red boxes around it use TextBox14 and TextBox13, so
            ' letters and boxes can be moved independently.
            If Not Radio_Form3.Checked Then
                strCall = Dt_QSO(26)    '相手局のコールサイン
                plusX = xp + 13 + 24 + CInt(TextBox5.Text)
                plusY = yp + 10
                If Radio_Form4.Checked = True Then
                    strCall = Text_SWL.Text
                End If

                cNum = Len(strCall)
                ' Short callsigns are printed one character at a time on a fixed 9-unit pitch. For
                ' "JA1ABC" with TextBox5 = 0, the letters land at xp+37, 46, 55, 64, 73 and 82. An
                ' empty callsign draws no letters, but the six boxes are still drawn.
                If cNum < 7 Then
                    For cChr As Integer = 1 To cNum
                        strLot = Mid(strCall, cChr, 1) '1文字１回づつ印刷する
                        e.Graphics.DrawString(strLot, Fo18, Brushes.Black, plusX, plusY)
                        plusX += 9    '9mm文字間隔
                    Next
                    '枠を書く
                    e.Graphics.DrawRectangle(
                             New Pen(Color.Red, 0.1),
                             xp + 13 + 24 + CInt(TextBox14.Text),
                             yp + 8 + CInt(TextBox13.Text),
                             5,
                             9)                                          '長方形
                    ' Each further box steps 9 along x, the same pitch as the letters. That gives
                    ' six 5×9 boxes at offsets 24, 33, 42, 51, 60 and 69 from xp+13.
                    e.Graphics.DrawRectangle(
                             New Pen(Color.Red, 0.1),
                             xp + 13 + 33 + CInt(TextBox14.Text),
                             yp + 8 + CInt(TextBox13.Text),
                             5,
                             9)                                          '長方形
                    e.Graphics.DrawRectangle(
                             New Pen(Color.Red, 0.1),
                             xp + 13 + 42 + CInt(TextBox14.Text),
                             yp + 8 + CInt(TextBox13.Text),
                             5,
                             9)                                          '長方形
                    e.Graphics.DrawRectangle(
                             New Pen(Color.Red, 0.1),
                             xp + 13 + 51 + CInt(TextBox14.Text),
                             yp + 8 + CInt(TextBox13.Text),
                             5,
                             9)                                          '長方形
                    e.Graphics.DrawRectangle(
                             New Pen(Color.Red, 0.1),
                             xp + 13 + 60 + CInt(TextBox14.Text),
                             yp + 8 + CInt(TextBox13.Text),
                             5,
                             9)                                          '長方形
                    e.Graphics.DrawRectangle(
                             New Pen(Color.Red, 0.1),
                             xp + 13 + 69 + CInt(TextBox14.Text),
                             yp + 8 + CInt(TextBox13.Text),
                             5,
                             9)                                          '長方形
                Else
                    ' Callsigns of seven or more characters are drawn as one string in natural
                    ' spacing, with no boxes.
                    e.Graphics.DrawString(strCall, Fo18, Brushes.Black, plusX, plusY)
                End If
            End If
            '---------------------------------------------------------------------------------------
            ' 7.DXCCのQTH(country)をCallSignに置き換え 緑枠にQTH(country)を英文で印刷
            '---------------------------------------------------------------------------------------
            j &= " 7"
            ' BindingSource.Find returns -1 when no row has Koumoku = "Country". Indexing the grid
            ' with that row throws, so a missing settings row ends in the Catch block showing this
            ' step. Column 2 of the matching row holds the value.
            qfind = DormeLio.KankyouBindingSource.Find("Koumoku", "Country")  'country 項目を作成
            qth_dx = DormeLio.KankyouDataGridView(2, qfind).Value.ToString
            ' An empty setting is replaced by sample text, and a reminder is put at the top of
            ' Text_MSG. New messages are prepended, so the latest one is read first. The same
            ' pattern repeats for Name_dx, JCCetc, Daihyou_ANT, the memo and the QTH below.
            If Len(qth_dx) < 1 Then
                j &= " 8"
                qth_dx = "EHIME JAPAN" '少しきつい言い方かも知れない
                Text_MSG.Text = "環境設定のCountry欄に「EHIME JAPAN」等を記入して下さい。" & vbCrLf & Text_MSG.Text
            End If
            j &= " 9"

            '右端に移動
            TextBox6.Text = Replace(TextBox6.Text, "--", "-") 'マイナスが連続したら１個に直す
            ' The cleaned text is written back into TextBox6 before CInt reads it, so "--5"
            ' becomes "-5" both on screen and as the x offset.
            plusX = xp + 13 + 8 + CInt(TextBox6.Text)
            plusY = yp + 20
            e.Graphics.DrawString(qth_dx, Fo20, Brushes.Black, plusX, plusY)

            '---------------------------------------------------------------------------------------
            ' 8.Eメイル番号を印刷 従来のPrintDocument1_PrintPageの位置に
            '---------------------------------------------------------------------------------------
            j &= " 10"
            ' UsData(0) is drawn in the largest font at the position of the old e-mail number.
            plusX = xp + 13 + 7 + CInt(TextBox7.Text)
            plusY = yp + 26
            '緑枠にEメイル番号
            e.Graphics.DrawString(UsData(0), Fo36, Brushes.Black, plusX, plusY)
            '---------------------------------------------------------------------------------------
            ' 9.Name欄にテキスト印刷
            '　　印刷データーに日本語(漢字やかな）があればそのまま印刷
            '---------------------------------------------------------------------------------------
            j &= " 11"
            qfind = DormeLio.KankyouBindingSource.Find("Koumoku", "Name_dx")  'QTHテキストデーター設定
            strt = DormeLio.KankyouDataGridView(2, qfind).Value.ToString
            If Len(strt) < 1 Then
                strt = "Taro Yamada" '少しきつい言い方かも知れない
                Text_MSG.Text = "環境設定のName_dx欄に「Taro Yamada」等を記入して下さい。" & vbCrLf & Text_MSG.Text
            End If
            plusX = xp + 13 + 9 + CInt(TextBox8.Text)
            plusY = yp + 40
            e.Graphics.DrawString(strt, Fo20, Brushes.Black, plusX, plusY)
            '---------------------------------------------------------------------------------------
            '10.GL JCC GCCコード
            '---------------------------------------------------------------------------------------
            j &= " 12"
            qfind = DormeLio.KankyouBindingSource.Find("Koumoku", "JCCetc")  'QTHテキストデーター設定
            strt = DormeLio.KankyouDataGridView(2, qfind).Value.ToString
            If Len(strt) < 1 Then
                ' The placeholder keeps the bracketed JCC and GL fields visible, with blanks, so
                ' they can be filled in by hand.
                strt = "[JCC(G):    ] [GL:      ]"
                Text_MSG.Text = "環境設定のJccetc欄、Gl_location欄に「3810」「PM63is」等を記入して下さい。" & vbCrLf & Text_MSG.Text
            End If
            plusX = xp + 13 - 3 + CInt(TextBox9.Text)
            plusY = yp + 48
            e.Graphics.DrawString(strt, Fo16, Brushes.Black, plusX, plusY)

            ' 2017年版追加　Wkd WithをTo Radioに
            plusX = xp + 13 + CInt(TextBox10.Text)
            plusY = yp + 58
            j &= " 13"
            ' Only the label depends on the SWL choice. Both labels share TextBox10's offset with
            ' the callsign drawn 17 units to their right.
            If Radio_Form4.Checked Then
                e.Graphics.DrawString("Wkd with", Fo10, Brushes.Black, plusX, plusY)
            Else
                e.Graphics.DrawString("To Radio", Fo10, Brushes.Black, plusX, plusY)
            End If
            j &= " 14"
            ' The callsign is drawn at yp+55, 3 units above the label's yp+58, because its Fo20
            ' font is taller than the label's Fo10.
            If Not Radio_Form3.Checked Then
                plusX = xp + 13 + 17 + CInt(TextBox10.Text)
                plusY = yp + 55
                e.Graphics.DrawString(Dt_QSO(1), Fo20, Brushes.Black, plusX, plusY)
            End If
            '---------------------------------------------------------------------------------------
            '11.印刷日等を記入（項目名)
            '---------------------------------------------------------------------------------------
            plusX = xp + 13
            plusY = yp + 68
            ' This column header is fixed text whose spacing lines up with the data columns drawn
            ' in the loop below. Changing either one means re-checking the alignment of the other.
            e.Graphics.DrawString("DATE     TIME      BAND     MODE  SIGs", Fo10, Brushes.Black, plusX, plusY)
            plusX = xp + 13 - 1
            plusY = yp + 72
            '---------------------------------------------------------------------------------------
            'DATE     TIME      BAND     MODE   SIGs
            'YY/MM/DD HH:MM-hh:mm KHZ-SPRD xxxxx xxxxx
            '---------------------------------------------------------------------------------------
            j &= " 15"
            ' JST is shown only for a contact whose Dt_QSO(7) is "JA" and only while Check_JstGmt
            ' is ticked; otherwise UTC is shown. The SWL header omits "(2x)" because the signal
            ' column is not printed in that mode.
            If Dt_QSO(7) = "JA" And Check_JstGmt.Checked Then
                If Radio_Form4.Checked Then
                    e.Graphics.DrawString("(y/m/d)   (jst)     (Mhz)", Fo10, Brushes.Black, plusX, plusY)
                Else
                    e.Graphics.DrawString("(y/m/d)   (jst)     (Mhz)    (2x)", Fo10, Brushes.Black, plusX, plusY)
                End If
            Else
                If Radio_Form4.Checked Then
                    e.Graphics.DrawString("(y/m/d)   (utc)     (Mhz)", Fo10, Brushes.Black, plusX, plusY)
                Else
                    e.Graphics.DrawString("(y/m/d)   (utc)     (Mhz)    (2x)", Fo10, Brushes.Black, plusX, plusY)
                End If
            End If
            '---------------------------------------------------------------------------------------
            '12.DATA BOX 印刷 PrintDocument2_PrintPageの位置に合わせました。　2017/06/12 Ver2.0.4

            '-------------------------------------------------------------------
            j &= " 16"
            ' The data box is skipped entirely in Form3 mode. Rows start at yp+79, just below the
            ' first ruled line at yp+78.
            If Not Radio_Form3.Checked Then
                TATE = yp + 79
                ' The loop runs from 1 to rNum, and an rNum of 0 prints no rows. cNum is reused
                ' here after holding the callsign length, which is harmless because the For
                ' statement resets it.
                For cNum = 1 To rNum
                    YOKO = xp + 13 - 3 + CInt(TextBox11.Text)
                    e.Graphics.DrawString(linePrintDT(cNum, 0), Fo10, Brushes.Black, YOKO, TATE)

                    YOKO = xp + 45 + CInt(TextBox11.Text)
                    ' A 7-character value in column 1 is shifted 2 units right, so it sits aligned
                    ' with the shorter entries.
                    If Len(linePrintDT(cNum, 1)) = 7 Then
                        YOKO = xp + 45 + CInt(TextBox11.Text) + 2
                    End If
                    e.Graphics.DrawString(linePrintDT(cNum, 1), Fo10, Brushes.Black, YOKO, TATE)


                    ' The x position moves right as column 2 gets shorter: length 4 starts at
                    ' offset 63, length 3 at 64, and anything else at 65. The effect is roughly
                    ' right-aligned text.
                    If Len(linePrintDT(cNum, 2)) = 4 Then
                        YOKO = xp + 13 + 50 + CInt(TextBox11.Text)
                    ElseIf Len(linePrintDT(cNum, 2)) = 3 Then
                        YOKO = xp + 13 + 51 + CInt(TextBox11.Text)
                    Else
                        YOKO = xp + 13 + 52 + CInt(TextBox11.Text)
                    End If
                    e.Graphics.DrawString(linePrintDT(cNum, 2), Fo10, Brushes.Black, YOKO, TATE)

                    ' In SWL mode column 3 is not printed, which matches the header without
                    ' "(2x)". Otherwise a value longer than 2 characters starts one unit further
                    ' left.
                    If Radio_Form4.Checked Then
                    Else
                        If Len(linePrintDT(cNum, 3)) > 2 Then
                            YOKO = xp + 13 + 62 + CInt(TextBox11.Text)
                        Else
                            YOKO = xp + 13 + 63 + CInt(TextBox11.Text)
                        End If
                        e.Graphics.DrawString(linePrintDT(cNum, 3), Fo10, Brushes.Black, YOKO, TATE)
                    End If

                    ' Rows advance 4 units, plus 1 extra after rows 1, 3 and 5. From TATE = 79
                    ' this gives 79, 84, 88, 93, 97, 102 and 106. Rows 1–2, 3–4 and 5–6 therefore
                    ' fall between the rules at 78/87, 87/96 and 96/105.
                    TATE += 4
                    If cNum = 1 Or cNum = 3 Or cNum = 5 Then
                        TATE += 1 '2行になったら１行空ける
                    End If
                    cNum2 += 1
                    ' cNum2 counts iterations in step with cNum, so cNum2 >= rNum is true only on
                    ' the last row. "Data End" is drawn at the next row's TATE, and only when the
                    ' box is not full (cNum < MaxPRINT) and Check_DTend is ticked.
                    If cNum < MaxPRINT And cNum2 >= rNum And Check_DTend.Checked Then  '条件変更　2017/06/04
                        '最終行なのにデーターエンドがまだだったら
                        e.Graphics.DrawString("Data End", Fo10, Brushes.Black, xp + 13 - 3 + CInt(TextBox11.Text), TATE)
                    End If
                Next
            End If

            '-------------------------------------------------------------------
            '13.QSLを貼る場所をAutoPrint I のUR/ MY/より上に引っ越し

            j &= " 17"
            'QSL貼る位置
            e.Graphics.DrawRectangle(New Pen(Color.Black, 0.7),
                                     xp + 13 - 5,
                                     yp + 65,
                                     75,
                                     49)                                          '長方形

            '横線4本

            e.Graphics.DrawLine(New Pen(Color.Black, 0.5),
                                xp + 13 - 5 + CInt(TextBox11.Text),
                                yp + 78,
                                xp + 13 + 70 + CInt(TextBox11.Text),
                                yp + 78) '1本目印刷


            ' The outer rectangle, from xp+8 to xp+83 and from yp+65 to yp+114, ignores TextBox11,
            ' while all rules follow it. A non-zero TextBox11 therefore shifts the rules relative
            ' to the frame. The horizontal rules are spaced 9 apart at yp+78, 87, 96 and 105.
            e.Graphics.DrawLine(New Pen(Color.Black, 0.5),
                                                    xp + 13 - 5 + CInt(TextBox11.Text),
                                                    yp + 87,
                                                    xp + 13 + 70 + CInt(TextBox11.Text),
                                                    yp + 87) '2本目印刷

            e.Graphics.DrawLine(New Pen(Color.Black, 0.5),
                                                    xp + 13 - 5 + CInt(TextBox11.Text),
                                                    yp + 96,
                                                    xp + 13 + 70 + CInt(TextBox11.Text),
                                                    yp + 96) '3本目印刷

            e.Graphics.DrawLine(New Pen(Color.Black, 0.5),
                                                    xp + 13 - 5 + CInt(TextBox11.Text),
                                                    yp + 105,
                                                    xp + 13 + 70 + CInt(TextBox11.Text),
                                                    yp + 105) '4本目印刷

            '縦線３本

            e.Graphics.DrawLine(New Pen(Color.Black, 0.5),
                                xp + 13 + 29 + CInt(TextBox11.Text),
                                yp + 65,
                                xp + 13 + 29 + CInt(TextBox11.Text),
                                yp + 114) '1本目印刷


            ' The vertical rules at xp+42, xp+62 and xp+73 separate the date/time, band, mode and
            ' signal columns. Each runs the full frame height, from yp+65 to yp+114.
            e.Graphics.DrawLine(New Pen(Color.Black, 0.5),
                                xp + 13 + 49 + CInt(TextBox11.Text),
                                yp + 65,
                                xp + 13 + 49 + CInt(TextBox11.Text),
                                yp + 114) '2本目印刷

            e.Graphics.DrawLine(New Pen(Color.Black, 0.5),
                                xp + 13 + 60 + CInt(TextBox11.Text),
                                yp + 65,
                                xp + 13 + 60 + CInt(TextBox11.Text),
                                yp + 114) '3本目印刷

            j &= " 18"
            plusX = xp + 13 - 4 + CInt(TextBox11.Text)
            plusY = yp + 115
            ' TextBox16 = "0" labels Dt_QSO(28) as "Input:"; any other text labels the same value
            ' as "Power:".
            If TextBox16.Text = "0" Then
                e.Graphics.DrawString("Rig:" & Dt_QSO(27) & "  Input:" & Dt_QSO(28), Fo10, Brushes.Black, plusX, plusY)
            Else
                e.Graphics.DrawString("Rig:" & Dt_QSO(27) & "  Power:" & Dt_QSO(28), Fo10, Brushes.Black, plusX, plusY)
            End If

            j &= " 19"
            ' The footer lines are stacked 4 units apart, at yp+115, 119, 123 and 127, all using
            ' the TextBox11 offset.
            qfind = DormeLio.KankyouBindingSource.Find("Koumoku", "Daihyou_ANT")  'QTHテキストデーター設定
            strt = DormeLio.KankyouDataGridView(2, qfind).Value.ToString

            If Len(strt) < 1 Then
                strt = "4ele YAGI" '少しきつい言い方かも知れない
                Text_MSG.Text = "環境設定のDaihyou_ANT欄に「4ele YAGI」等を記入して下さい。" & vbCrLf & Text_MSG.Text
            End If
            plusX = xp + 13 - 4 + CInt(TextBox11.Text)
            plusY = yp + 119
            e.Graphics.DrawString("Ant:" & strt & "  ", Fo10, Brushes.Black, plusX, plusY)
            j &= " 20"
            ' The SWL card always uses a fixed thank-you line. Otherwise the memo comes from
            ' Memo_jp for a Japanese contact logged in JST, or from Memo_dx in every other case.
            If Radio_Form4.Checked Then
                strt = "Thanks Nice Report"
            Else

                If Dt_QSO(7) = "JA" And Check_JstGmt.Checked Then        'Ver.3.3.2 追加　日本局かつＪＳＴの場合はMemo_jp欄を取得
                    qfind = DormeLio.KankyouBindingSource.Find("Koumoku", "Memo_jp")  'QTHテキストデーター設定
                Else
                    qfind = DormeLio.KankyouBindingSource.Find("Koumoku", "Memo_dx")  'QTHテキストデーター設定
                End If
                strt = DormeLio.KankyouDataGridView(2, qfind).Value.ToString
                If Len(strt) < 1 Then
                    strt = "Thanks Nice QSO 73 CU AGN" '少しきつい言い方かも知れない
                    Text_MSG.Text = "環境設定のMemo_dx(Memo_ja)欄に「Thanks Nice QSO 73 CU AGN」等を記入して下さい。" & vbCrLf & Text_MSG.Text
                End If
            End If

            plusX = xp + 13 - 4 + CInt(TextBox11.Text)
            plusY = yp + 123
            e.Graphics.DrawString(strt, Fo10, Brushes.Black, plusX, plusY)

            j &= " 21"
            ' The QTH text follows the same JA-and-JST rule as the memo, choosing Qth_jp or
            ' QTHdata.
            If Dt_QSO(7) = "JA" And Check_JstGmt.Checked Then        'Ver.3.3.2 追加　日本局かつＪＳＴの場合はQth_jp欄を取得
                qfind = DormeLio.KankyouBindingSource.Find("Koumoku", "Qth_jp")
            Else
                qfind = DormeLio.KankyouBindingSource.Find("Koumoku", "QTHdata")  'QTHテキストデーター設定
            End If
            strt = DormeLio.KankyouDataGridView(2, qfind).Value.ToString
            If Len(strt) < 1 Then
                strt = "1-2-3 Honcho Sample-City 100-0000" '少しきつい言い方かも知れない
                Text_MSG.Text = "環境設定のQth_dx欄に「1-2-3 Honcho Sample-City 100-0000 Japan」等を記入して下さい。" & vbCrLf & Text_MSG.Text
            End If
            plusX = xp + 13 - 4 + CInt(TextBox11.Text)
            plusY = yp + 127
            '---------------------------------------------------------------------------------
            '手製プログラム（Vbn6で作成）での交信の場合
            '---------------------------------------------------------------------------------
            If UsData(0) = "DALRARIA" Then
                ' The vbCrLf makes DrawString render the homebrew note as a second line under the
                ' QTH.
                strt = strt & vbCrLf & "Homebrew Program (JALVOLIN, BGARTC, etc)"
            End If

            e.Graphics.DrawString(strt, Fo10, Brushes.Black, plusX, plusY)
            j &= " 22"
            ' TextBox15 = "0" turns this line off; any other value is also added to its y
            ' position. Values of one character or fewer count as absent. When both are present
            ' they share one line at yp+134. When only one is present, UR is drawn at 133 and MY
            ' at 131.
            If TextBox15.Text <> "0" Then
                If Len(Dt_QSO(24)) > 1 And Len(Dt_QSO(25)) > 1 Then
                    plusX = xp + 13 - 4 + CInt(TextBox11.Text)
                    plusY = yp + 134 + CInt(TextBox15.Text)
                    e.Graphics.DrawString("UR/" & Dt_QSO(24) & "  MY/" & Dt_QSO(25), Fo10, Brushes.Black, plusX, plusY)
                Else
                    If Len(Dt_QSO(24)) > 1 Then
                        plusX = xp + 13 - 4 + CInt(TextBox11.Text)
                        plusY = yp + 133 + CInt(TextBox15.Text)
                        e.Graphics.DrawString("UR/" & Dt_QSO(24), Fo10, Brushes.Black, plusX, plusY)
                    End If
                    If Len(Dt_QSO(25)) > 1 Then
                        plusX = xp + 13 - 4 + CInt(TextBox11.Text)
                        plusY = yp + 131 + CInt(TextBox15.Text)
                        e.Graphics.DrawString("MY/" & Dt_QSO(25), Fo10, Brushes.Black, plusX, plusY)

                    End If
                End If
            End If
            '---------------------------------------------------------------------------------
            j &= " 23"
            ' The whole card fits on one page, so printing stops after this call.
            e.HasMorePages = False
            '---------------------------------------------------------------------------------
            '最下行まで印刷終了
            j &= " 24"
        Catch ex As Exception
            ' Both messages carry the j breadcrumb and the exception text. The page is not marked
            ' for continuation, because HasMorePages is never set to True on this path.
            Tbox.Msg1("★　「PRINT-裏面白紙 基本部分印刷」で次のエラーがありました。 ErrNo=" & j & vbCrLf &
                       vbCrLf & "    " & ex.Message)
            ErrRight("★　「PRINT-裏面白紙 基本部分印刷」で次のエラーがありました。 ErrNo=" & j & vbCrLf &
                     "    " & ex.Message)
        End Try

    End Sub
    '----------------------------------------------------------------------------------------------------


End Class
