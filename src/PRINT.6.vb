' Draws one free-layout card page when PrintDocument3 raises PrintPage. Positions, font sizes and
' texts are read from the form's text boxes at print time, and each value is drawn with
' DrawString, DrawRectangle, DrawLine or DrawImage onto e.Graphics. Single values come from the
' shared array Dt_QSO. Repeating rows come from linePrintDT, with rNum giving the number of rows
' and MaxPRINT giving the room for them. The page is built top-down in a fixed order: the box
' area, single fields, fixed texts, the repeating rows with an optional end marker, a rectangle
' and ruled lines, and finally a picture. Most items are checked with IsAllDigit2 just before they
' are drawn. MmUnit must run before the first draw call, because every whole-number coordinate is
' treated as millimetres.
Partial Friend Class PRINT
	Inherits System.Windows.Forms.Form
	
	'フリーフォーマット印刷
    Private Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage

        ' Draws one free-layout card page. All positions and sizes are in millimetres, because
        ' MmUnit sets millimetre units below. Each item is switched off by putting exactly "0" in
        ' its X field. Any item whose fields fail IsAllDigit2 shows a message and leaves the
        ' handler. Leaving early does not cancel the page: HasMorePages stays False, so whatever
        ' was drawn before the failing item still prints as the only page. S collects a step
        ' marker at each stage, so the Catch message shows how far drawing got.
        Dim S As String = "★　エラー追跡"
        ' Every exception raised inside this block goes to the single Catch below, including CInt
        ' failures on text that was not validated first and DrawString or Image errors. The Exit
        ' Sub paths after a message box return normally and never reach the Catch.
        Try

            '-------------------------------------------------------------------
            S = S & " 1（初期化）"
            ' wCALL holds the text laid into the box area below. It starts as the trimmed
            ' Dt_QSO(26) and may be replaced by the SWL text when Radio_Form5 is selected.
            Dim wCALL = Trim(Dt_QSO(26))
            Dim rNN = 0
            ' Only the DrawImage call near the end uses the With shorthand; every other call names
            ' e.Graphics explicitly. Changing the With target would therefore affect only the
            ' picture.
            With e.Graphics
                ' This call must come before any drawing, because all CInt coordinates below are
                ' whole millimetres. Drawing done before it would use the default unit and land in
                ' the wrong place. The picture branch calls it a second time just before
                ' DrawImage.
                MmUnit(e.Graphics)

                '-------------------------------------------------------------------
                S = S & " 2（フリーフォーマット）"
                ' xx and yy are the pen position for the box-area text. xx moves right as each
                ' character is drawn, so it is reset from Text_MergeX before that loop.
                Dim xx As Integer
                Dim yy As Integer
                ' With this option the heading "To SWL" goes 10 mm left of and 5 mm above the
                ' box-text origin (27 versus 37, 5 versus 10), so both move together when MergeX
                ' or MergeY changes.
                If Radio_Form5.Checked Then
                    ' Text_MergeX and Text_MergeY go through CInt here before any IsAllDigit2
                    ' check. Non-numeric text therefore throws into the Catch, and the ＪＡＲＬ枠
                    ' message further down is never shown.
                    xx = 27 + CInt(Text_MergeX.Text)
                    yy = 5 + CInt(Text_MergeY.Text)
                    e.Graphics.DrawString("To SWL", Fo9, Brushes.Black, xx, yy)
                    ' The SWL text replaces wCALL as it is, untrimmed. Leading or trailing spaces
                    ' count toward the seven-character limit below and are drawn as empty cells.
                    wCALL = Text_SWL.Text
                End If
                '印刷の場所
                xx = 37 + CInt(Text_MergeX.Text)
                ' The box-text origin is (37, 10) shifted by the merge offsets. For example,
                ' MergeX = 3 and MergeY = 2 give an origin of (40, 12), and the red boxes drawn
                ' below shift by the same amounts.
                yy = 10 + CInt(Text_MergeY.Text)

                '-------------------------------------------------------------------
                S = S & " 3（ｊａｒｌ枠）"
                ' A text of up to six characters is spread one character per 9 mm cell so that it
                ' lines up with the six red boxes. Seven or more characters are drawn as one
                ' string at the origin with no boxes. An empty wCALL skips the loop, but the boxes
                ' are still drawn when enabled.
                If Len(wCALL) < 7 Then
                    Dim MaxLen = Len(wCALL)
                    Dim I As Integer
                    For I = 1 To MaxLen
                        e.Graphics.DrawString(Mid(wCALL, I, 1), Fo18, Brushes.Black, xx, yy)
                        xx = xx + 9
                    Next
                    ' The boxes appear only when the field is exactly "1". The characters are
                    ' already on the page by the time this check runs, so a validation failure
                    ' here still prints them, without their boxes.
                    If Text_JARLprint.Text = "1" Then
                        If IsAllDigit2(Text_JARLprint.Text) AndAlso IsAllDigit2(Text_MergeX.Text) Then
                            ' The jump to the label inside the Else branch lets both failure paths
                            ' share one message. That message shows the three values in brackets,
                            ' so the user can see which one was rejected.
                            If Not IsAllDigit2(Text_MergeY.Text) Then GoTo ERR_JARL2
                        Else
ERR_JARL2:
                            ' The 0 passed to MsgBox gives a plain OK-only box. Execution waits
                            ' here until it is closed, and the page is then released with whatever
                            ' was drawn so far.
                            MsgBox("ＪＡＲＬ枠に数値以外が入力されています。" & vbCrLf &
                                   "数値のみを入力してください。" & vbCrLf &
                                   "最左＝[" & Text_JARLprint.Text & "]、左右＝[" & Text_MergeX.Text & "]、上下＝[" & Text_MergeY.Text & "]", 0)
                            Exit Sub
                        End If
                        ' These are six 5 × 9 mm red rectangles drawn with a 0.1 mm pen. Their
                        ' left edges are 9 mm apart, from 37 to 82, and their tops sit at 8, which
                        ' is 2 mm above the text top at 10. Each character drawn at x = 37 + 9k
                        ' therefore sits inside box k.
                        e.Graphics.DrawRectangle(New Pen(Color.Red, 0.1), 37 + CInt(Text_MergeX.Text), 8 + CInt(Text_MergeY.Text), 5, 9)
                        e.Graphics.DrawRectangle(New Pen(Color.Red, 0.1), 46 + CInt(Text_MergeX.Text), 8 + CInt(Text_MergeY.Text), 5, 9)
                        e.Graphics.DrawRectangle(New Pen(Color.Red, 0.1), 55 + CInt(Text_MergeX.Text), 8 + CInt(Text_MergeY.Text), 5, 9)
                        e.Graphics.DrawRectangle(New Pen(Color.Red, 0.1), 64 + CInt(Text_MergeX.Text), 8 + CInt(Text_MergeY.Text), 5, 9)
                        e.Graphics.DrawRectangle(New Pen(Color.Red, 0.1), 73 + CInt(Text_MergeX.Text), 8 + CInt(Text_MergeY.Text), 5, 9)
                        e.Graphics.DrawRectangle(New Pen(Color.Red, 0.1), 82 + CInt(Text_MergeX.Text), 8 + CInt(Text_MergeY.Text), 5, 9)
                    End If
                Else
                    ' A long text is drawn whole at the same origin and in the same Fo18 font, so
                    ' it starts where the first box would be but runs past the 9 mm grid.
                    e.Graphics.DrawString(wCALL, Fo18, Brushes.Black, xx, yy)
                End If

                '-------------------------------------------------------------------
                S = S & " 4（コールサイン～ｖｉａ）"
                '□□印刷する場合に実行
                '1.コールサイン印刷
                If Text_C1.Text = "0" Then
                Else
                    ' Each single-value item follows the same pattern: field 1 is X and field 2 is
                    ' Y, both in millimetres, and field 3 is the font size. X and Y are checked
                    ' first, then the font field, and any failure leads to the item's own message.
                    If IsAllDigit2(Text_C1.Text) AndAlso IsAllDigit2(Text_C2.Text) Then
                        If Not IsAllDigit2(Text_C3.Text) Then GoTo ERR_DATA_C1_3
                    Else
ERR_DATA_C1_3:
                        MsgBox("ＤＸ局の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' The font field is matched as exact text against seven sizes: 9, 10, 12, 16,
                    ' 18, 20 and 36, mapped to Fo9 through Fo36. Any other value that passes the
                    ' digit check, such as "11" or "09", draws nothing and shows no message. For
                    ' example, C1 = 20, C2 = 30 and C3 = 12 put Dt_QSO(1) in Fo12 with its
                    ' top-left at (20 mm, 30 mm).
                    If Text_C3.Text = "9" Then e.Graphics.DrawString(Dt_QSO(1), Fo9, Brushes.Black, CInt(Text_C1.Text), CInt(Text_C2.Text))
                    If Text_C3.Text = "10" Then e.Graphics.DrawString(Dt_QSO(1), Fo10, Brushes.Black, CInt(Text_C1.Text), CInt(Text_C2.Text))
                    If Text_C3.Text = "12" Then e.Graphics.DrawString(Dt_QSO(1), Fo12, Brushes.Black, CInt(Text_C1.Text), CInt(Text_C2.Text))
                    If Text_C3.Text = "16" Then e.Graphics.DrawString(Dt_QSO(1), Fo16, Brushes.Black, CInt(Text_C1.Text), CInt(Text_C2.Text))
                    If Text_C3.Text = "18" Then e.Graphics.DrawString(Dt_QSO(1), Fo18, Brushes.Black, CInt(Text_C1.Text), CInt(Text_C2.Text))
                    If Text_C3.Text = "20" Then e.Graphics.DrawString(Dt_QSO(1), Fo20, Brushes.Black, CInt(Text_C1.Text), CInt(Text_C2.Text))
                    If Text_C3.Text = "36" Then e.Graphics.DrawString(Dt_QSO(1), Fo36, Brushes.Black, CInt(Text_C1.Text), CInt(Text_C2.Text))
                End If

                '2.LOCATOR-H印刷
                If Text_HM1.Text = "0" Then
                Else
                    ' This item is the same as the one above but prints Dt_QSO(24) under its own
                    ' HM fields. Its message names the 相手移動地 position, so a failure can be traced
                    ' to this item.
                    If IsAllDigit2(Text_HM1.Text) AndAlso IsAllDigit2(Text_HM2.Text) Then
                        If Not IsAllDigit2(Text_HM3.Text) Then GoTo ERR_DATA_HM3
                    Else
ERR_DATA_HM3:
                        MsgBox("相手移動地の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' The seven font tests are separate If statements, not an ElseIf chain.
                    ' Because one text can equal at most one size, at most one of them draws.
                    If Text_HM3.Text = "9" Then e.Graphics.DrawString(Dt_QSO(24), Fo9, Brushes.Black, CInt(Text_HM1.Text), CInt(Text_HM2.Text))
                    If Text_HM3.Text = "10" Then e.Graphics.DrawString(Dt_QSO(24), Fo10, Brushes.Black, CInt(Text_HM1.Text), CInt(Text_HM2.Text))
                    If Text_HM3.Text = "12" Then e.Graphics.DrawString(Dt_QSO(24), Fo12, Brushes.Black, CInt(Text_HM1.Text), CInt(Text_HM2.Text))
                    If Text_HM3.Text = "16" Then e.Graphics.DrawString(Dt_QSO(24), Fo16, Brushes.Black, CInt(Text_HM1.Text), CInt(Text_HM2.Text))
                    If Text_HM3.Text = "18" Then e.Graphics.DrawString(Dt_QSO(24), Fo18, Brushes.Black, CInt(Text_HM1.Text), CInt(Text_HM2.Text))
                    If Text_HM3.Text = "20" Then e.Graphics.DrawString(Dt_QSO(24), Fo20, Brushes.Black, CInt(Text_HM1.Text), CInt(Text_HM2.Text))
                    If Text_HM3.Text = "36" Then e.Graphics.DrawString(Dt_QSO(24), Fo36, Brushes.Black, CInt(Text_HM1.Text), CInt(Text_HM2.Text))
                End If

                '3.LOCATOR-M印刷
S = S & " 5"
                ' The progress marker " 5" is added before this item's enabled check, so it
                ' appears in the trail even when the item is switched off.
                If Text_MM1.Text = "0" Then
                Else
                    ' This item prints Dt_QSO(25) under the MM fields. Its validation and font
                    ' dispatch work exactly like the items above.
                    If IsAllDigit2(Text_MM1.Text) AndAlso IsAllDigit2(Text_MM2.Text) Then
                        If Not IsAllDigit2(Text_MM3.Text) Then GoTo ERR_DATA_MM3
                    Else
ERR_DATA_MM3:
                        MsgBox("自局移動地の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    If Text_MM3.Text = "9" Then e.Graphics.DrawString(Dt_QSO(25), Fo9, Brushes.Black, CInt(Text_MM1.Text), CInt(Text_MM2.Text))
                    If Text_MM3.Text = "10" Then e.Graphics.DrawString(Dt_QSO(25), Fo10, Brushes.Black, CInt(Text_MM1.Text), CInt(Text_MM2.Text))
                    If Text_MM3.Text = "12" Then e.Graphics.DrawString(Dt_QSO(25), Fo12, Brushes.Black, CInt(Text_MM1.Text), CInt(Text_MM2.Text))
                    If Text_MM3.Text = "16" Then e.Graphics.DrawString(Dt_QSO(25), Fo16, Brushes.Black, CInt(Text_MM1.Text), CInt(Text_MM2.Text))
                    If Text_MM3.Text = "18" Then e.Graphics.DrawString(Dt_QSO(25), Fo18, Brushes.Black, CInt(Text_MM1.Text), CInt(Text_MM2.Text))
                    If Text_MM3.Text = "20" Then e.Graphics.DrawString(Dt_QSO(25), Fo20, Brushes.Black, CInt(Text_MM1.Text), CInt(Text_MM2.Text))
                    If Text_MM3.Text = "36" Then e.Graphics.DrawString(Dt_QSO(25), Fo36, Brushes.Black, CInt(Text_MM1.Text), CInt(Text_MM2.Text))
                End If

                '4.無線機印刷
S = S & " 6"
                ' This item prints Dt_QSO(27) under the R fields. Because the marker " 6" is added
                ' before it, an error trail that ends in " 6" points at this item or the Power
                ' item after it.
                If Text_R1.Text = "0" Then
                Else
                    If IsAllDigit2(Text_R1.Text) AndAlso IsAllDigit2(Text_R2.Text) Then
                        If Not IsAllDigit2(Text_R3.Text) Then GoTo ERR_DATA_R3
                    Else
ERR_DATA_R3:
                        MsgBox("無線機の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' Dt_QSO(27) is drawn as it is, with no trimming, so any padding in the stored
                    ' value shifts the visible text to the right.
                    If Text_R3.Text = "9" Then e.Graphics.DrawString(Dt_QSO(27), Fo9, Brushes.Black, CInt(Text_R1.Text), CInt(Text_R2.Text))
                    If Text_R3.Text = "10" Then e.Graphics.DrawString(Dt_QSO(27), Fo10, Brushes.Black, CInt(Text_R1.Text), CInt(Text_R2.Text))
                    If Text_R3.Text = "12" Then e.Graphics.DrawString(Dt_QSO(27), Fo12, Brushes.Black, CInt(Text_R1.Text), CInt(Text_R2.Text))
                    If Text_R3.Text = "16" Then e.Graphics.DrawString(Dt_QSO(27), Fo16, Brushes.Black, CInt(Text_R1.Text), CInt(Text_R2.Text))
                    If Text_R3.Text = "18" Then e.Graphics.DrawString(Dt_QSO(27), Fo18, Brushes.Black, CInt(Text_R1.Text), CInt(Text_R2.Text))
                    If Text_R3.Text = "20" Then e.Graphics.DrawString(Dt_QSO(27), Fo20, Brushes.Black, CInt(Text_R1.Text), CInt(Text_R2.Text))
                    If Text_R3.Text = "36" Then e.Graphics.DrawString(Dt_QSO(27), Fo36, Brushes.Black, CInt(Text_R1.Text), CInt(Text_R2.Text))
                End If

                '5.Ｐｏｗｅｒ印刷
                If Text_P1.Text = "0" Then
                Else
                    ' The Power item prints Dt_QSO(28) under the P fields. No progress marker of
                    ' its own is added, so its errors are reported under " 6".
                    If IsAllDigit2(Text_P1.Text) AndAlso IsAllDigit2(Text_P2.Text) Then
                        If Not IsAllDigit2(Text_P3.Text) Then GoTo ERR_DATA_P3
                    Else
ERR_DATA_P3:
                        MsgBox("Ｐｏｗｅｒの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' The same font dispatch as above. If P3 holds a size not in the list of
                    ' seven, the Power value is silently left off the page.
                    If Text_P3.Text = "9" Then e.Graphics.DrawString(Dt_QSO(28), Fo9, Brushes.Black, CInt(Text_P1.Text), CInt(Text_P2.Text))
                    If Text_P3.Text = "10" Then e.Graphics.DrawString(Dt_QSO(28), Fo10, Brushes.Black, CInt(Text_P1.Text), CInt(Text_P2.Text))
                    If Text_P3.Text = "12" Then e.Graphics.DrawString(Dt_QSO(28), Fo12, Brushes.Black, CInt(Text_P1.Text), CInt(Text_P2.Text))
                    If Text_P3.Text = "16" Then e.Graphics.DrawString(Dt_QSO(28), Fo16, Brushes.Black, CInt(Text_P1.Text), CInt(Text_P2.Text))
                    If Text_P3.Text = "18" Then e.Graphics.DrawString(Dt_QSO(28), Fo18, Brushes.Black, CInt(Text_P1.Text), CInt(Text_P2.Text))
                    If Text_P3.Text = "20" Then e.Graphics.DrawString(Dt_QSO(28), Fo20, Brushes.Black, CInt(Text_P1.Text), CInt(Text_P2.Text))
                    If Text_P3.Text = "36" Then e.Graphics.DrawString(Dt_QSO(28), Fo36, Brushes.Black, CInt(Text_P1.Text), CInt(Text_P2.Text))
                End If

                '6.Ｖｉａの印刷
S = S & " 7"
                If Text_V1.Text = "0" Then
                Else
                    '規定長の範囲外（固定欄が０以外の場合）
                    If Len(Trim(Dt_QSO(11))) > 2 Then
                        ' This point is reached only when Trim(Dt_QSO(11)) has three or more
                        ' characters. While that value is shorter, the V fields are not even
                        ' validated, so bad V settings only surface on a card whose Dt_QSO(11) is
                        ' long enough.
                        If IsAllDigit2(Text_V1.Text) AndAlso IsAllDigit2(Text_V2.Text) Then
                            If Not IsAllDigit2(Text_V3.Text) Then GoTo ERR_DATA_V3
                        Else
ERR_DATA_V3:
                            MsgBox("Ｖｉａの表示位置に数値以外が入力されています。" & vbCrLf &
                                   "数値のみを入力してください。", 0)
                            Exit Sub
                        End If

                        ' Only the fixed word "Via" is drawn here; the Dt_QSO(11) text itself is
                        ' not printed by this block. Its length only decides whether the word
                        ' appears.
                        If Text_V3.Text = "9" Then e.Graphics.DrawString("Via", Fo9, Brushes.Black, CInt(Text_V1.Text), CInt(Text_V2.Text))
                        If Text_V3.Text = "10" Then e.Graphics.DrawString("Via", Fo10, Brushes.Black, CInt(Text_V1.Text), CInt(Text_V2.Text))
                        If Text_V3.Text = "12" Then e.Graphics.DrawString("Via", Fo12, Brushes.Black, CInt(Text_V1.Text), CInt(Text_V2.Text))
                        If Text_V3.Text = "16" Then e.Graphics.DrawString("Via", Fo16, Brushes.Black, CInt(Text_V1.Text), CInt(Text_V2.Text))
                        If Text_V3.Text = "18" Then e.Graphics.DrawString("Via", Fo18, Brushes.Black, CInt(Text_V1.Text), CInt(Text_V2.Text))
                        If Text_V3.Text = "20" Then e.Graphics.DrawString("Via", Fo20, Brushes.Black, CInt(Text_V1.Text), CInt(Text_V2.Text))
                        If Text_V3.Text = "36" Then e.Graphics.DrawString("Via", Fo36, Brushes.Black, CInt(Text_V1.Text), CInt(Text_V2.Text))
                    End If
                End If

                '7.固定項目PGM印刷（ｋｅｙｐｄの後にサブ項目が存在する）
                '□□印刷する場合に実行
                S = S & " 8（固定欄が０以外の項目の印刷）"
                ' From here on there are 17 fixed-text slots. Each slot uses box n1 for X, n2 for
                ' Y, n3 for the font and n5 for the text, and the text is drawn verbatim from the
                ' form.
                If Text_K1.Text = "0" Then
                Else
                    If IsAllDigit2(Text_K1.Text) AndAlso IsAllDigit2(Text_K2.Text) Then
                        If Not IsAllDigit2(Text_K3.Text) Then GoTo ERR_DATA_K3
                    Else
ERR_DATA_K3:
                        ' The message repeats the slot's three values in brackets. Since every
                        ' fixed-text slot shows the same wording, these values are what identify
                        ' which slot failed.
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_K1.Text & "]、右位置＝[" & Text_K2.Text & "]、フォント＝[" & Text_K3.Text & "]", 0)
                        Exit Sub
                    End If

                    ' The slot's text box content is drawn as it is, so an empty Text_K5 with an
                    ' enabled position draws nothing but still goes through validation.
                    If Text_K3.Text = "9" Then e.Graphics.DrawString(Text_K5.Text, Fo9, Brushes.Black, CInt(Text_K1.Text), CInt(Text_K2.Text))
                    If Text_K3.Text = "10" Then e.Graphics.DrawString(Text_K5.Text, Fo10, Brushes.Black, CInt(Text_K1.Text), CInt(Text_K2.Text))
                    If Text_K3.Text = "12" Then e.Graphics.DrawString(Text_K5.Text, Fo12, Brushes.Black, CInt(Text_K1.Text), CInt(Text_K2.Text))
                    If Text_K3.Text = "16" Then e.Graphics.DrawString(Text_K5.Text, Fo16, Brushes.Black, CInt(Text_K1.Text), CInt(Text_K2.Text))
                    If Text_K3.Text = "18" Then e.Graphics.DrawString(Text_K5.Text, Fo18, Brushes.Black, CInt(Text_K1.Text), CInt(Text_K2.Text))
                    If Text_K3.Text = "20" Then e.Graphics.DrawString(Text_K5.Text, Fo20, Brushes.Black, CInt(Text_K1.Text), CInt(Text_K2.Text))
                    If Text_K3.Text = "36" Then e.Graphics.DrawString(Text_K5.Text, Fo36, Brushes.Black, CInt(Text_K1.Text), CInt(Text_K2.Text))
                End If

                'Text_K11～Text_K15
                If Text_K11.Text = "0" Then
                Else
' Slots after the first add their marker only when enabled. The error trail therefore lists just
' the slots that were actually processed.
S = S & " 8-2"
                    ' The same three-field check as the first slot, applied to the K11 to K13
                    ' boxes. A failure here stops drawing before any later slot, row, line or
                    ' picture.
                    If IsAllDigit2(Text_K11.Text) AndAlso IsAllDigit2(Text_K12.Text) Then
                        If Not IsAllDigit2(Text_K13.Text) Then GoTo ERR_DATA_K13
                    Else
ERR_DATA_K13:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_K11.Text & "]、右位置＝[" & Text_K12.Text & "]、フォント＝[" & Text_K13.Text & "]", 0)
                        Exit Sub
                    End If

                    ' The text comes from K15 and the position from K11 and K12. Swapping these
                    ' box numbers would move or replace text on every card printed with this
                    ' layout.
                    If Text_K13.Text = "9" Then e.Graphics.DrawString(Text_K15.Text, Fo9, Brushes.Black, CInt(Text_K11.Text), CInt(Text_K12.Text))
                    If Text_K13.Text = "10" Then e.Graphics.DrawString(Text_K15.Text, Fo10, Brushes.Black, CInt(Text_K11.Text), CInt(Text_K12.Text))
                    If Text_K13.Text = "12" Then e.Graphics.DrawString(Text_K15.Text, Fo12, Brushes.Black, CInt(Text_K11.Text), CInt(Text_K12.Text))
                    If Text_K13.Text = "16" Then e.Graphics.DrawString(Text_K15.Text, Fo16, Brushes.Black, CInt(Text_K11.Text), CInt(Text_K12.Text))
                    If Text_K13.Text = "18" Then e.Graphics.DrawString(Text_K15.Text, Fo18, Brushes.Black, CInt(Text_K11.Text), CInt(Text_K12.Text))
                    If Text_K13.Text = "20" Then e.Graphics.DrawString(Text_K15.Text, Fo20, Brushes.Black, CInt(Text_K11.Text), CInt(Text_K12.Text))
                    If Text_K13.Text = "36" Then e.Graphics.DrawString(Text_K15.Text, Fo36, Brushes.Black, CInt(Text_K11.Text), CInt(Text_K12.Text))
                End If

                'Text_K21～Text_K25
                If Text_K21.Text = "0" Then
                Else
S = S & " 8-3"
                    ' This slot is validated the same way. Text_K22 is the vertical position even
                    ' though the message labels the second value 右位置.
                    If IsAllDigit2(Text_K21.Text) AndAlso IsAllDigit2(Text_K22.Text) Then
                        If Not IsAllDigit2(Text_K23.Text) Then GoTo ERR_DATA_K23
                    Else
ERR_DATA_K23:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_K21.Text & "]、右位置＝[" & Text_K22.Text & "]、フォント＝[" & Text_K23.Text & "]", 0)
                        Exit Sub
                    End If

                    ' The font dispatch for the K21 slot. As with every slot, an unlisted size
                    ' draws nothing.
                    If Text_K23.Text = "9" Then e.Graphics.DrawString(Text_K25.Text, Fo9, Brushes.Black, CInt(Text_K21.Text), CInt(Text_K22.Text))
                    If Text_K23.Text = "10" Then e.Graphics.DrawString(Text_K25.Text, Fo10, Brushes.Black, CInt(Text_K21.Text), CInt(Text_K22.Text))
                    If Text_K23.Text = "12" Then e.Graphics.DrawString(Text_K25.Text, Fo12, Brushes.Black, CInt(Text_K21.Text), CInt(Text_K22.Text))
                    If Text_K23.Text = "16" Then e.Graphics.DrawString(Text_K25.Text, Fo16, Brushes.Black, CInt(Text_K21.Text), CInt(Text_K22.Text))
                    If Text_K23.Text = "18" Then e.Graphics.DrawString(Text_K25.Text, Fo18, Brushes.Black, CInt(Text_K21.Text), CInt(Text_K22.Text))
                    If Text_K23.Text = "20" Then e.Graphics.DrawString(Text_K25.Text, Fo20, Brushes.Black, CInt(Text_K21.Text), CInt(Text_K22.Text))
                    If Text_K23.Text = "36" Then e.Graphics.DrawString(Text_K25.Text, Fo36, Brushes.Black, CInt(Text_K21.Text), CInt(Text_K22.Text))
                End If

                'Text_K31～Text_K35
                If Text_K31.Text = "0" Then
                Else
S = S & " 8-4"
                    ' Slot K31 to K35 follows the identical validate-then-draw pattern.
                    If IsAllDigit2(Text_K31.Text) AndAlso IsAllDigit2(Text_K32.Text) Then
                        If Not IsAllDigit2(Text_K33.Text) Then GoTo ERR_DATA_K33
                    Else
ERR_DATA_K33:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_K31.Text & "]、右位置＝[" & Text_K32.Text & "]、フォント＝[" & Text_K33.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_K35 at (K31, K32) in the font named by K33.
                    If Text_K33.Text = "9" Then e.Graphics.DrawString(Text_K35.Text, Fo9, Brushes.Black, CInt(Text_K31.Text), CInt(Text_K32.Text))
                    If Text_K33.Text = "10" Then e.Graphics.DrawString(Text_K35.Text, Fo10, Brushes.Black, CInt(Text_K31.Text), CInt(Text_K32.Text))
                    If Text_K33.Text = "12" Then e.Graphics.DrawString(Text_K35.Text, Fo12, Brushes.Black, CInt(Text_K31.Text), CInt(Text_K32.Text))
                    If Text_K33.Text = "16" Then e.Graphics.DrawString(Text_K35.Text, Fo16, Brushes.Black, CInt(Text_K31.Text), CInt(Text_K32.Text))
                    If Text_K33.Text = "18" Then e.Graphics.DrawString(Text_K35.Text, Fo18, Brushes.Black, CInt(Text_K31.Text), CInt(Text_K32.Text))
                    If Text_K33.Text = "20" Then e.Graphics.DrawString(Text_K35.Text, Fo20, Brushes.Black, CInt(Text_K31.Text), CInt(Text_K32.Text))
                    If Text_K33.Text = "36" Then e.Graphics.DrawString(Text_K35.Text, Fo36, Brushes.Black, CInt(Text_K31.Text), CInt(Text_K32.Text))
                End If

                'Text_K41～Text_K45
                If Text_K41.Text = "0" Then
                Else
S = S & " 8-5"
                    ' Slot K41 to K45 follows the identical pattern. Marker " 8-5" is in the trail
                    ' only if this slot was enabled.
                    If IsAllDigit2(Text_K41.Text) AndAlso IsAllDigit2(Text_K42.Text) Then
                        If Not IsAllDigit2(Text_K43.Text) Then GoTo ERR_DATA_K43
                    Else
ERR_DATA_K43:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_K41.Text & "]、右位置＝[" & Text_K42.Text & "]、フォント＝[" & Text_K43.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_K45 at (K41, K42).
                    If Text_K43.Text = "9" Then e.Graphics.DrawString(Text_K45.Text, Fo9, Brushes.Black, CInt(Text_K41.Text), CInt(Text_K42.Text))
                    If Text_K43.Text = "10" Then e.Graphics.DrawString(Text_K45.Text, Fo10, Brushes.Black, CInt(Text_K41.Text), CInt(Text_K42.Text))
                    If Text_K43.Text = "12" Then e.Graphics.DrawString(Text_K45.Text, Fo12, Brushes.Black, CInt(Text_K41.Text), CInt(Text_K42.Text))
                    If Text_K43.Text = "16" Then e.Graphics.DrawString(Text_K45.Text, Fo16, Brushes.Black, CInt(Text_K41.Text), CInt(Text_K42.Text))
                    If Text_K43.Text = "18" Then e.Graphics.DrawString(Text_K45.Text, Fo18, Brushes.Black, CInt(Text_K41.Text), CInt(Text_K42.Text))
                    If Text_K43.Text = "20" Then e.Graphics.DrawString(Text_K45.Text, Fo20, Brushes.Black, CInt(Text_K41.Text), CInt(Text_K42.Text))
                    If Text_K43.Text = "36" Then e.Graphics.DrawString(Text_K45.Text, Fo36, Brushes.Black, CInt(Text_K41.Text), CInt(Text_K42.Text))
                End If

                'Text_K51～Text_K55
                If Text_K51.Text = "0" Then
                Else
S = S & " 8-6"
                    ' Slot K51 to K55 follows the identical pattern.
                    If IsAllDigit2(Text_K51.Text) AndAlso IsAllDigit2(Text_K52.Text) Then
                        If Not IsAllDigit2(Text_K53.Text) Then GoTo ERR_DATA_K53
                    Else
ERR_DATA_K53:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_K51.Text & "]、右位置＝[" & Text_K52.Text & "]、フォント＝[" & Text_K53.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_K55 at (K51, K52).
                    If Text_K53.Text = "9" Then e.Graphics.DrawString(Text_K55.Text, Fo9, Brushes.Black, CInt(Text_K51.Text), CInt(Text_K52.Text))
                    If Text_K53.Text = "10" Then e.Graphics.DrawString(Text_K55.Text, Fo10, Brushes.Black, CInt(Text_K51.Text), CInt(Text_K52.Text))
                    If Text_K53.Text = "12" Then e.Graphics.DrawString(Text_K55.Text, Fo12, Brushes.Black, CInt(Text_K51.Text), CInt(Text_K52.Text))
                    If Text_K53.Text = "16" Then e.Graphics.DrawString(Text_K55.Text, Fo16, Brushes.Black, CInt(Text_K51.Text), CInt(Text_K52.Text))
                    If Text_K53.Text = "18" Then e.Graphics.DrawString(Text_K55.Text, Fo18, Brushes.Black, CInt(Text_K51.Text), CInt(Text_K52.Text))
                    If Text_K53.Text = "20" Then e.Graphics.DrawString(Text_K55.Text, Fo20, Brushes.Black, CInt(Text_K51.Text), CInt(Text_K52.Text))
                    If Text_K53.Text = "36" Then e.Graphics.DrawString(Text_K55.Text, Fo36, Brushes.Black, CInt(Text_K51.Text), CInt(Text_K52.Text))
                End If

                'Text_K61～Text_K65
                If Text_K61.Text = "0" Then
                Else
' This marker also records the K63 font text. An error trail from this slot therefore shows
' exactly what was typed as its font.
S = S & " 8-7=" & Text_K63.Text
                    If IsAllDigit2(Text_K61.Text) AndAlso IsAllDigit2(Text_K62.Text) Then
                        If Not IsAllDigit2(Text_K63.Text) Then GoTo ERR_DATA_K63
                    Else
ERR_DATA_K63:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_K61.Text & "]、右位置＝[" & Text_K62.Text & "]、フォント＝[" & Text_K63.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_K65 at (K61, K62). A font value outside the seven sizes leaves
                    ' the slot blank but still reaches the next marker.
                    If Text_K63.Text = "9" Then e.Graphics.DrawString(Text_K65.Text, Fo9, Brushes.Black, CInt(Text_K61.Text), CInt(Text_K62.Text))
                    If Text_K63.Text = "10" Then e.Graphics.DrawString(Text_K65.Text, Fo10, Brushes.Black, CInt(Text_K61.Text), CInt(Text_K62.Text))
                    If Text_K63.Text = "12" Then e.Graphics.DrawString(Text_K65.Text, Fo12, Brushes.Black, CInt(Text_K61.Text), CInt(Text_K62.Text))
                    If Text_K63.Text = "16" Then e.Graphics.DrawString(Text_K65.Text, Fo16, Brushes.Black, CInt(Text_K61.Text), CInt(Text_K62.Text))
                    If Text_K63.Text = "18" Then e.Graphics.DrawString(Text_K65.Text, Fo18, Brushes.Black, CInt(Text_K61.Text), CInt(Text_K62.Text))
                    If Text_K63.Text = "20" Then e.Graphics.DrawString(Text_K65.Text, Fo20, Brushes.Black, CInt(Text_K61.Text), CInt(Text_K62.Text))
                    If Text_K63.Text = "36" Then e.Graphics.DrawString(Text_K65.Text, Fo36, Brushes.Black, CInt(Text_K61.Text), CInt(Text_K62.Text))
' This marker is added after drawing. A trail that ends at " 8-7=…" without " 8-7-1" means the
' failure happened while this slot was being drawn.
S = S & " 8-7-1"
                End If

                'Text_K71～Text_K75
                If Text_K71.Text = "0" Then
                Else
S = S & " 8-8"
                    ' Slot K71 to K75 follows the identical pattern.
                    If IsAllDigit2(Text_K71.Text) AndAlso IsAllDigit2(Text_K72.Text) Then
                        If Not IsAllDigit2(Text_K73.Text) Then GoTo ERR_DATA_K73
                    Else
ERR_DATA_K73:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_K71.Text & "]、右位置＝[" & Text_K72.Text & "]、フォント＝[" & Text_K73.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_K75 at (K71, K72).
                    If Text_K73.Text = "9" Then e.Graphics.DrawString(Text_K75.Text, Fo9, Brushes.Black, CInt(Text_K71.Text), CInt(Text_K72.Text))
                    If Text_K73.Text = "10" Then e.Graphics.DrawString(Text_K75.Text, Fo10, Brushes.Black, CInt(Text_K71.Text), CInt(Text_K72.Text))
                    If Text_K73.Text = "12" Then e.Graphics.DrawString(Text_K75.Text, Fo12, Brushes.Black, CInt(Text_K71.Text), CInt(Text_K72.Text))
                    If Text_K73.Text = "16" Then e.Graphics.DrawString(Text_K75.Text, Fo16, Brushes.Black, CInt(Text_K71.Text), CInt(Text_K72.Text))
                    If Text_K73.Text = "18" Then e.Graphics.DrawString(Text_K75.Text, Fo18, Brushes.Black, CInt(Text_K71.Text), CInt(Text_K72.Text))
                    If Text_K73.Text = "20" Then e.Graphics.DrawString(Text_K75.Text, Fo20, Brushes.Black, CInt(Text_K71.Text), CInt(Text_K72.Text))
                    If Text_K73.Text = "36" Then e.Graphics.DrawString(Text_K75.Text, Fo36, Brushes.Black, CInt(Text_K71.Text), CInt(Text_K72.Text))
                End If

                'Text_K81～Text_K85
                If Text_K81.Text = "0" Then
                Else
S = S & " 8-9"
                    ' Slot K81 to K85 follows the identical pattern.
                    If IsAllDigit2(Text_K81.Text) AndAlso IsAllDigit2(Text_K82.Text) Then
                        If Not IsAllDigit2(Text_K83.Text) Then GoTo ERR_DATA_K83
                    Else
ERR_DATA_K83:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_K81.Text & "]、右位置＝[" & Text_K82.Text & "]、フォント＝[" & Text_K83.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_K85 at (K81, K82).
                    If Text_K83.Text = "9" Then e.Graphics.DrawString(Text_K85.Text, Fo9, Brushes.Black, CInt(Text_K81.Text), CInt(Text_K82.Text))
                    If Text_K83.Text = "10" Then e.Graphics.DrawString(Text_K85.Text, Fo10, Brushes.Black, CInt(Text_K81.Text), CInt(Text_K82.Text))
                    If Text_K83.Text = "12" Then e.Graphics.DrawString(Text_K85.Text, Fo12, Brushes.Black, CInt(Text_K81.Text), CInt(Text_K82.Text))
                    If Text_K83.Text = "16" Then e.Graphics.DrawString(Text_K85.Text, Fo16, Brushes.Black, CInt(Text_K81.Text), CInt(Text_K82.Text))
                    If Text_K83.Text = "18" Then e.Graphics.DrawString(Text_K85.Text, Fo18, Brushes.Black, CInt(Text_K81.Text), CInt(Text_K82.Text))
                    If Text_K83.Text = "20" Then e.Graphics.DrawString(Text_K85.Text, Fo20, Brushes.Black, CInt(Text_K81.Text), CInt(Text_K82.Text))
                    If Text_K83.Text = "36" Then e.Graphics.DrawString(Text_K85.Text, Fo36, Brushes.Black, CInt(Text_K81.Text), CInt(Text_K82.Text))
                End If

                'Text_K91～Text_K95
                If Text_K91.Text = "0" Then
                Else
S = S & " 8-10"
                    ' Slot K91 to K95 follows the identical pattern.
                    If IsAllDigit2(Text_K91.Text) AndAlso IsAllDigit2(Text_K92.Text) Then
                        If Not IsAllDigit2(Text_K93.Text) Then GoTo ERR_DATA_K93
                    Else
ERR_DATA_K93:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_K91.Text & "]、右位置＝[" & Text_K92.Text & "]、フォント＝[" & Text_K93.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_K95 at (K91, K92).
                    If Text_K93.Text = "9" Then e.Graphics.DrawString(Text_K95.Text, Fo9, Brushes.Black, CInt(Text_K91.Text), CInt(Text_K92.Text))
                    If Text_K93.Text = "10" Then e.Graphics.DrawString(Text_K95.Text, Fo10, Brushes.Black, CInt(Text_K91.Text), CInt(Text_K92.Text))
                    If Text_K93.Text = "12" Then e.Graphics.DrawString(Text_K95.Text, Fo12, Brushes.Black, CInt(Text_K91.Text), CInt(Text_K92.Text))
                    If Text_K93.Text = "16" Then e.Graphics.DrawString(Text_K95.Text, Fo16, Brushes.Black, CInt(Text_K91.Text), CInt(Text_K92.Text))
                    If Text_K93.Text = "18" Then e.Graphics.DrawString(Text_K95.Text, Fo18, Brushes.Black, CInt(Text_K91.Text), CInt(Text_K92.Text))
                    If Text_K93.Text = "20" Then e.Graphics.DrawString(Text_K95.Text, Fo20, Brushes.Black, CInt(Text_K91.Text), CInt(Text_K92.Text))
                    If Text_K93.Text = "36" Then e.Graphics.DrawString(Text_K95.Text, Fo36, Brushes.Black, CInt(Text_K91.Text), CInt(Text_K92.Text))
                End If

                'Text_K101～Text_K105
                If Text_K101.Text = "0" Then
                Else
S = S & " 8-11"
                    ' Slot K101 to K105 follows the identical pattern.
                    If IsAllDigit2(Text_K101.Text) AndAlso IsAllDigit2(Text_K102.Text) Then
                        If Not IsAllDigit2(Text_K103.Text) Then GoTo ERR_DATA_K103
                    Else
ERR_DATA_K103:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_K101.Text & "]、右位置＝[" & Text_K102.Text & "]、フォント＝[" & Text_K103.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_K105 at (K101, K102).
                    If Text_K103.Text = "9" Then e.Graphics.DrawString(Text_K105.Text, Fo9, Brushes.Black, CInt(Text_K101.Text), CInt(Text_K102.Text))
                    If Text_K103.Text = "10" Then e.Graphics.DrawString(Text_K105.Text, Fo10, Brushes.Black, CInt(Text_K101.Text), CInt(Text_K102.Text))
                    If Text_K103.Text = "12" Then e.Graphics.DrawString(Text_K105.Text, Fo12, Brushes.Black, CInt(Text_K101.Text), CInt(Text_K102.Text))
                    If Text_K103.Text = "16" Then e.Graphics.DrawString(Text_K105.Text, Fo16, Brushes.Black, CInt(Text_K101.Text), CInt(Text_K102.Text))
                    If Text_K103.Text = "18" Then e.Graphics.DrawString(Text_K105.Text, Fo18, Brushes.Black, CInt(Text_K101.Text), CInt(Text_K102.Text))
                    If Text_K103.Text = "20" Then e.Graphics.DrawString(Text_K105.Text, Fo20, Brushes.Black, CInt(Text_K101.Text), CInt(Text_K102.Text))
                    If Text_K103.Text = "36" Then e.Graphics.DrawString(Text_K105.Text, Fo36, Brushes.Black, CInt(Text_K101.Text), CInt(Text_K102.Text))
                End If

                'Text_111K～Text_115K
                If Text_111K.Text = "0" Then
                Else
S = S & " 8-12"
                    ' The next slots use names with the K suffix at the end (Text_111K and so on),
                    ' but the X, Y, font and text roles of boxes 1, 2, 3 and 5 stay the same.
                    If IsAllDigit2(Text_111K.Text) AndAlso IsAllDigit2(Text_112K.Text) Then
                        If Not IsAllDigit2(Text_113K.Text) Then GoTo ERR_DATA_113K
                    Else
ERR_DATA_113K:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_111K.Text & "]、右位置＝[" & Text_112K.Text & "]、フォント＝[" & Text_113K.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_115K at (111K, 112K).
                    If Text_113K.Text = "9" Then e.Graphics.DrawString(Text_115K.Text, Fo9, Brushes.Black, CInt(Text_111K.Text), CInt(Text_112K.Text))
                    If Text_113K.Text = "10" Then e.Graphics.DrawString(Text_115K.Text, Fo10, Brushes.Black, CInt(Text_111K.Text), CInt(Text_112K.Text))
                    If Text_113K.Text = "12" Then e.Graphics.DrawString(Text_115K.Text, Fo12, Brushes.Black, CInt(Text_111K.Text), CInt(Text_112K.Text))
                    If Text_113K.Text = "16" Then e.Graphics.DrawString(Text_115K.Text, Fo16, Brushes.Black, CInt(Text_111K.Text), CInt(Text_112K.Text))
                    If Text_113K.Text = "18" Then e.Graphics.DrawString(Text_115K.Text, Fo18, Brushes.Black, CInt(Text_111K.Text), CInt(Text_112K.Text))
                    If Text_113K.Text = "20" Then e.Graphics.DrawString(Text_115K.Text, Fo20, Brushes.Black, CInt(Text_111K.Text), CInt(Text_112K.Text))
                    If Text_113K.Text = "36" Then e.Graphics.DrawString(Text_115K.Text, Fo36, Brushes.Black, CInt(Text_111K.Text), CInt(Text_112K.Text))
                End If

                'Text_121K～Text_125K
                If Text_121K.Text = "0" Then
                Else
S = S & " 8-13"
                    ' Slot 121K to 125K follows the identical pattern.
                    If IsAllDigit2(Text_121K.Text) AndAlso IsAllDigit2(Text_122K.Text) Then
                        If Not IsAllDigit2(Text_123K.Text) Then GoTo ERR_DATA_123K
                    Else
ERR_DATA_123K:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_121K.Text & "]、右位置＝[" & Text_122K.Text & "]、フォント＝[" & Text_123K.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_125K at (121K, 122K).
                    If Text_123K.Text = "9" Then e.Graphics.DrawString(Text_125K.Text, Fo9, Brushes.Black, CInt(Text_121K.Text), CInt(Text_122K.Text))
                    If Text_123K.Text = "10" Then e.Graphics.DrawString(Text_125K.Text, Fo10, Brushes.Black, CInt(Text_121K.Text), CInt(Text_122K.Text))
                    If Text_123K.Text = "12" Then e.Graphics.DrawString(Text_125K.Text, Fo12, Brushes.Black, CInt(Text_121K.Text), CInt(Text_122K.Text))
                    If Text_123K.Text = "16" Then e.Graphics.DrawString(Text_125K.Text, Fo16, Brushes.Black, CInt(Text_121K.Text), CInt(Text_122K.Text))
                    If Text_123K.Text = "18" Then e.Graphics.DrawString(Text_125K.Text, Fo18, Brushes.Black, CInt(Text_121K.Text), CInt(Text_122K.Text))
                    If Text_123K.Text = "20" Then e.Graphics.DrawString(Text_125K.Text, Fo20, Brushes.Black, CInt(Text_121K.Text), CInt(Text_122K.Text))
                    If Text_123K.Text = "36" Then e.Graphics.DrawString(Text_125K.Text, Fo36, Brushes.Black, CInt(Text_121K.Text), CInt(Text_122K.Text))
                End If

                'Text_151K～Text_155K
                If Text_151K.Text = "0" Then
                Else
S = S & " 8-14"
                    ' Slot 151K to 155K follows the identical pattern.
                    If IsAllDigit2(Text_151K.Text) AndAlso IsAllDigit2(Text_152K.Text) Then
                        If Not IsAllDigit2(Text_153K.Text) Then GoTo ERR_DATA_153K
                    Else
ERR_DATA_153K:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_151K.Text & "]、右位置＝[" & Text_152K.Text & "]、フォント＝[" & Text_153K.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_155K at (151K, 152K).
                    If Text_153K.Text = "9" Then e.Graphics.DrawString(Text_155K.Text, Fo9, Brushes.Black, CInt(Text_151K.Text), CInt(Text_152K.Text))
                    If Text_153K.Text = "10" Then e.Graphics.DrawString(Text_155K.Text, Fo10, Brushes.Black, CInt(Text_151K.Text), CInt(Text_152K.Text))
                    If Text_153K.Text = "12" Then e.Graphics.DrawString(Text_155K.Text, Fo12, Brushes.Black, CInt(Text_151K.Text), CInt(Text_152K.Text))
                    If Text_153K.Text = "16" Then e.Graphics.DrawString(Text_155K.Text, Fo16, Brushes.Black, CInt(Text_151K.Text), CInt(Text_152K.Text))
                    If Text_153K.Text = "18" Then e.Graphics.DrawString(Text_155K.Text, Fo18, Brushes.Black, CInt(Text_151K.Text), CInt(Text_152K.Text))
                    If Text_153K.Text = "20" Then e.Graphics.DrawString(Text_155K.Text, Fo20, Brushes.Black, CInt(Text_151K.Text), CInt(Text_152K.Text))
                    If Text_153K.Text = "36" Then e.Graphics.DrawString(Text_155K.Text, Fo36, Brushes.Black, CInt(Text_151K.Text), CInt(Text_152K.Text))
                End If

                'Text_161K～Text_165K
                If Text_161K.Text = "0" Then
                Else
S = S & " 8-15"
                    ' Slot 161K to 165K follows the identical pattern.
                    If IsAllDigit2(Text_161K.Text) AndAlso IsAllDigit2(Text_162K.Text) Then
                        If Not IsAllDigit2(Text_163K.Text) Then GoTo ERR_DATA_163K
                    Else
ERR_DATA_163K:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_161K.Text & "]、右位置＝[" & Text_162K.Text & "]、フォント＝[" & Text_163K.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_165K at (161K, 162K).
                    If Text_163K.Text = "9" Then e.Graphics.DrawString(Text_165K.Text, Fo9, Brushes.Black, CInt(Text_161K.Text), CInt(Text_162K.Text))
                    If Text_163K.Text = "10" Then e.Graphics.DrawString(Text_165K.Text, Fo10, Brushes.Black, CInt(Text_161K.Text), CInt(Text_162K.Text))
                    If Text_163K.Text = "12" Then e.Graphics.DrawString(Text_165K.Text, Fo12, Brushes.Black, CInt(Text_161K.Text), CInt(Text_162K.Text))
                    If Text_163K.Text = "16" Then e.Graphics.DrawString(Text_165K.Text, Fo16, Brushes.Black, CInt(Text_161K.Text), CInt(Text_162K.Text))
                    If Text_163K.Text = "18" Then e.Graphics.DrawString(Text_165K.Text, Fo18, Brushes.Black, CInt(Text_161K.Text), CInt(Text_162K.Text))
                    If Text_163K.Text = "20" Then e.Graphics.DrawString(Text_165K.Text, Fo20, Brushes.Black, CInt(Text_161K.Text), CInt(Text_162K.Text))
                    If Text_163K.Text = "36" Then e.Graphics.DrawString(Text_165K.Text, Fo36, Brushes.Black, CInt(Text_161K.Text), CInt(Text_162K.Text))
                End If

                'Text_171K～Text_175K
                If Text_171K.Text = "0" Then
                Else
S = S & " 8-16"
                    ' Slot 171K to 175K follows the identical pattern.
                    If IsAllDigit2(Text_171K.Text) AndAlso IsAllDigit2(Text_172K.Text) Then
                        If Not IsAllDigit2(Text_173K.Text) Then GoTo ERR_DATA_173K
                    Else
ERR_DATA_173K:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_171K.Text & "]、右位置＝[" & Text_172K.Text & "]、フォント＝[" & Text_173K.Text & "]", 0)
                        Exit Sub
                    End If

                    ' Draws Text_175K at (171K, 172K).
                    If Text_173K.Text = "9" Then e.Graphics.DrawString(Text_175K.Text, Fo9, Brushes.Black, CInt(Text_171K.Text), CInt(Text_172K.Text))
                    If Text_173K.Text = "10" Then e.Graphics.DrawString(Text_175K.Text, Fo10, Brushes.Black, CInt(Text_171K.Text), CInt(Text_172K.Text))
                    If Text_173K.Text = "12" Then e.Graphics.DrawString(Text_175K.Text, Fo12, Brushes.Black, CInt(Text_171K.Text), CInt(Text_172K.Text))
                    If Text_173K.Text = "16" Then e.Graphics.DrawString(Text_175K.Text, Fo16, Brushes.Black, CInt(Text_171K.Text), CInt(Text_172K.Text))
                    If Text_173K.Text = "18" Then e.Graphics.DrawString(Text_175K.Text, Fo18, Brushes.Black, CInt(Text_171K.Text), CInt(Text_172K.Text))
                    If Text_173K.Text = "20" Then e.Graphics.DrawString(Text_175K.Text, Fo20, Brushes.Black, CInt(Text_171K.Text), CInt(Text_172K.Text))
                    If Text_173K.Text = "36" Then e.Graphics.DrawString(Text_175K.Text, Fo36, Brushes.Black, CInt(Text_171K.Text), CInt(Text_172K.Text))
                End If

                'Text_181K～Text_185K
                If Text_181K.Text = "0" Then
                Else
S = S & " 8-17"
                    ' The last fixed-text slot is validated like the others. What it draws then
                    ' depends on Check_JstGmt.
                    If IsAllDigit2(Text_181K.Text) AndAlso IsAllDigit2(Text_182K.Text) Then
                        If Not IsAllDigit2(Text_183K.Text) Then GoTo ERR_DATA_183K
                    Else
ERR_DATA_183K:
                        MsgBox("固定データの表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_181K.Text & "]、右位置＝[" & Text_182K.Text & "]、フォント＝[" & Text_183K.Text & "]", 0)
                        Exit Sub
                    End If

                    ' With Check_JstGmt unchecked, the slot text is drawn exactly as typed, and
                    ' the marker " 8-18" records that branch.
                    If Check_JstGmt.Checked = False Then
S = S & " 8-18"
                        If Text_183K.Text = "9" Then e.Graphics.DrawString(Text_185K.Text, Fo9, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "10" Then e.Graphics.DrawString(Text_185K.Text, Fo10, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "12" Then e.Graphics.DrawString(Text_185K.Text, Fo12, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "16" Then e.Graphics.DrawString(Text_185K.Text, Fo16, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "18" Then e.Graphics.DrawString(Text_185K.Text, Fo18, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "20" Then e.Graphics.DrawString(Text_185K.Text, Fo20, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "36" Then e.Graphics.DrawString(Text_185K.Text, Fo36, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                    Else
S = S & " 8-19"
                        ' The whole text is uppercased, then every "UTC" is replaced with "JST".
                        ' For example, "time utc" becomes "TIME JST". Uppercasing first lets the
                        ' replace catch any letter case, but it also uppercases the rest of the
                        ' text.
                        Dim ss As String = UCase(Text_185K.Text)
                        ss = Replace(ss, "UTC", "JST")
                        ' The same seven-size dispatch, now with the converted string ss in place
                        ' of the raw box text.
                        If Text_183K.Text = "9" Then e.Graphics.DrawString(ss, Fo9, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "10" Then e.Graphics.DrawString(ss, Fo10, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "12" Then e.Graphics.DrawString(ss, Fo12, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "16" Then e.Graphics.DrawString(ss, Fo16, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "18" Then e.Graphics.DrawString(ss, Fo18, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "20" Then e.Graphics.DrawString(ss, Fo20, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                        If Text_183K.Text = "36" Then e.Graphics.DrawString(ss, Fo36, Brushes.Black, CInt(Text_181K.Text), CInt(Text_182K.Text))
                    End If
                End If

                'ここまで
S = S & " 9（固定長印刷部分成功 ⇒ ２度以上印刷されるｑｓｏデータ）"
                '□□印刷する場合に実行

                'それぞれ単独で置く場合はここへ書く
                For I As Integer = 1 To rNum

                    'D.日付印刷
                    If Text_D1.Text = "0" Then
                    Else
                        ' This runs inside the row loop for I = 1 to rNum. Each repeating item is
                        ' drawn at its configured Y plus (I − 1) × 4 mm, so with D2 = 50, rows 1,
                        ' 2 and 3 land at 50, 54 and 58. If rNum is below 1, nothing in the loop
                        ' runs.
                        If IsAllDigit2(Text_D1.Text) AndAlso IsAllDigit2(Text_D2.Text) Then
                            ' Validation is repeated on every row. A failure shows the message on
                            ' row 1 and exits before any later row is drawn.
                            If Not IsAllDigit2(Text_D3.Text) Then GoTo ERR_DATA_D3
                        Else
ERR_DATA_D3:
                            MsgBox("日付の表示位置に数値以外が入力されています。" & vbCrLf &
                                   "数値のみを入力してください。", 0)
                            Exit Sub
                        End If

                        ' Column 0 of linePrintDT is drawn whole here. The split items below cut
                        ' pieces out of the same string, so they all assume the same fixed layout.
                        If Text_D3.Text = "9" Then e.Graphics.DrawString(linePrintDT(I, 0), Fo9, Brushes.Black, CInt(Text_D1.Text), CInt(Text_D2.Text) + I * 4 - 4)
                        If Text_D3.Text = "10" Then e.Graphics.DrawString(linePrintDT(I, 0), Fo10, Brushes.Black, CInt(Text_D1.Text), CInt(Text_D2.Text) + I * 4 - 4)
                        If Text_D3.Text = "12" Then e.Graphics.DrawString(linePrintDT(I, 0), Fo12, Brushes.Black, CInt(Text_D1.Text), CInt(Text_D2.Text) + I * 4 - 4)
                        If Text_D3.Text = "16" Then e.Graphics.DrawString(linePrintDT(I, 0), Fo16, Brushes.Black, CInt(Text_D1.Text), CInt(Text_D2.Text) + I * 4 - 4)
                        If Text_D3.Text = "18" Then e.Graphics.DrawString(linePrintDT(I, 0), Fo18, Brushes.Black, CInt(Text_D1.Text), CInt(Text_D2.Text) + I * 4 - 4)
                        If Text_D3.Text = "20" Then e.Graphics.DrawString(linePrintDT(I, 0), Fo20, Brushes.Black, CInt(Text_D1.Text), CInt(Text_D2.Text) + I * 4 - 4)
                        If Text_D3.Text = "36" Then e.Graphics.DrawString(linePrintDT(I, 0), Fo36, Brushes.Black, CInt(Text_D1.Text), CInt(Text_D2.Text) + I * 4 - 4)
                    End If

                    'YYYY（年分割）
                    If Text_K111.Text = "0" Then
                    Else
                        If IsAllDigit2(Text_K111.Text) AndAlso IsAllDigit2(Text_K112.Text) Then
                            If Not IsAllDigit2(Text_K113.Text) Then GoTo ERR_DATA_K113
                        Else
ERR_DATA_K113:
                            MsgBox("YYYY（年分割）の表示位置に数値以外が入力されています。" & vbCrLf &
                                   "数値のみを入力してください。", 0)
                            Exit Sub
                        End If

                        ' Takes characters 1 to 4 of column 0 as the year part. The slicing skips
                        ' characters 5, 8 and 11 between the pieces.
                        If Text_K113.Text = "9" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 1, 4), Fo9, Brushes.Black, CInt(Text_K111.Text), CInt(Text_K112.Text) + I * 4 - 4)
                        If Text_K113.Text = "10" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 1, 4), Fo10, Brushes.Black, CInt(Text_K111.Text), CInt(Text_K112.Text) + I * 4 - 4)
                        If Text_K113.Text = "12" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 1, 4), Fo12, Brushes.Black, CInt(Text_K111.Text), CInt(Text_K112.Text) + I * 4 - 4)
                        If Text_K113.Text = "16" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 1, 4), Fo16, Brushes.Black, CInt(Text_K111.Text), CInt(Text_K112.Text) + I * 4 - 4)
                        If Text_K113.Text = "18" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 1, 4), Fo18, Brushes.Black, CInt(Text_K111.Text), CInt(Text_K112.Text) + I * 4 - 4)
                        If Text_K113.Text = "20" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 1, 4), Fo20, Brushes.Black, CInt(Text_K111.Text), CInt(Text_K112.Text) + I * 4 - 4)
                        If Text_K113.Text = "36" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 1, 4), Fo36, Brushes.Black, CInt(Text_K111.Text), CInt(Text_K112.Text) + I * 4 - 4)
                    End If

                    'MM（月分割）
                    If Text_K121.Text = "0" Then
                    Else
                        If IsAllDigit2(Text_K121.Text) AndAlso IsAllDigit2(Text_K122.Text) Then
                            If Not IsAllDigit2(Text_K123.Text) Then GoTo ERR_DATA_K123
                        Else
ERR_DATA_K123:
                            MsgBox("MM（月分割）の表示位置に数値以外が入力されています。" & vbCrLf &
                                   "数値のみを入力してください。", 0)
                            Exit Sub
                        End If

                        ' Takes characters 6 and 7 of column 0 as the month part. If the string is
                        ' shorter than 6 characters, Mid returns an empty string and nothing
                        ' visible is drawn.
                        If Text_K123.Text = "9" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 6, 2), Fo9, Brushes.Black, CInt(Text_K121.Text), CInt(Text_K122.Text) + I * 4 - 4)
                        If Text_K123.Text = "10" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 6, 2), Fo10, Brushes.Black, CInt(Text_K121.Text), CInt(Text_K122.Text) + I * 4 - 4)
                        If Text_K123.Text = "12" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 6, 2), Fo12, Brushes.Black, CInt(Text_K121.Text), CInt(Text_K122.Text) + I * 4 - 4)
                        If Text_K123.Text = "16" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 6, 2), Fo16, Brushes.Black, CInt(Text_K121.Text), CInt(Text_K122.Text) + I * 4 - 4)
                        If Text_K123.Text = "18" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 6, 2), Fo18, Brushes.Black, CInt(Text_K121.Text), CInt(Text_K122.Text) + I * 4 - 4)
                        If Text_K123.Text = "20" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 6, 2), Fo20, Brushes.Black, CInt(Text_K121.Text), CInt(Text_K122.Text) + I * 4 - 4)
                        If Text_K123.Text = "36" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 6, 2), Fo36, Brushes.Black, CInt(Text_K121.Text), CInt(Text_K122.Text) + I * 4 - 4)
                    End If

                    'HHmm（日付分割）
                    If Text_K131.Text = "0" Then
                    Else
                        If IsAllDigit2(Text_K131.Text) AndAlso IsAllDigit2(Text_K132.Text) Then
                            If Not IsAllDigit2(Text_K133.Text) Then GoTo ERR_DATA_K133
                        Else
ERR_DATA_K133:
                            MsgBox("HHmm（日付分割）の表示位置に数値以外が入力されています。" & vbCrLf &
                                   "数値のみを入力してください。", 0)
                            Exit Sub
                        End If

                        ' Despite the HHmm label, this takes characters 9 and 10 of column 0, the
                        ' two characters after the month part.
                        If Text_K133.Text = "9" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 9, 2), Fo9, Brushes.Black, CInt(Text_K131.Text), CInt(Text_K132.Text) + I * 4 - 4)
                        If Text_K133.Text = "10" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 9, 2), Fo10, Brushes.Black, CInt(Text_K131.Text), CInt(Text_K132.Text) + I * 4 - 4)
                        If Text_K133.Text = "12" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 9, 2), Fo12, Brushes.Black, CInt(Text_K131.Text), CInt(Text_K132.Text) + I * 4 - 4)
                        If Text_K133.Text = "16" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 9, 2), Fo16, Brushes.Black, CInt(Text_K131.Text), CInt(Text_K132.Text) + I * 4 - 4)
                        If Text_K133.Text = "18" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 9, 2), Fo18, Brushes.Black, CInt(Text_K131.Text), CInt(Text_K132.Text) + I * 4 - 4)
                        If Text_K133.Text = "20" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 9, 2), Fo20, Brushes.Black, CInt(Text_K131.Text), CInt(Text_K132.Text) + I * 4 - 4)
                        If Text_K133.Text = "36" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 9, 2), Fo36, Brushes.Black, CInt(Text_K131.Text), CInt(Text_K132.Text) + I * 4 - 4)
                    End If

                    'JST
                    If Text_K141.Text = "0" Then
                    Else
                        ' This item has no IsAllDigit2 check. Non-numeric K141 or K142 text throws
                        ' in CInt and goes to the Catch instead of a message box. It draws column
                        ' 0 from character 12 to the end.
                        If Text_K143.Text = "9" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 12), Fo9, Brushes.Black, CInt(Text_K141.Text), CInt(Text_K142.Text) + I * 4 - 4)
                        If Text_K143.Text = "10" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 12), Fo10, Brushes.Black, CInt(Text_K141.Text), CInt(Text_K142.Text) + I * 4 - 4)
                        If Text_K143.Text = "12" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 12), Fo12, Brushes.Black, CInt(Text_K141.Text), CInt(Text_K142.Text) + I * 4 - 4)
                        If Text_K143.Text = "16" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 12), Fo16, Brushes.Black, CInt(Text_K141.Text), CInt(Text_K142.Text) + I * 4 - 4)
                        If Text_K143.Text = "18" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 12), Fo18, Brushes.Black, CInt(Text_K141.Text), CInt(Text_K142.Text) + I * 4 - 4)
                        If Text_K143.Text = "20" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 12), Fo20, Brushes.Black, CInt(Text_K141.Text), CInt(Text_K142.Text) + I * 4 - 4)
                        If Text_K143.Text = "36" Then e.Graphics.DrawString(Mid(linePrintDT(I, 0), 12), Fo36, Brushes.Black, CInt(Text_K141.Text), CInt(Text_K142.Text) + I * 4 - 4)
                    End If

                    'G.周波数
                    If Text_FR1.Text = "0" Then
                    Else
                        ' The frequency item uses column 1 of the row and is validated on every
                        ' row like the date.
                        If IsAllDigit2(Text_FR1.Text) AndAlso IsAllDigit2(Text_FR2.Text) Then
                            If Not IsAllDigit2(Text_FR3.Text) Then GoTo ERR_DATA_FR3
                        Else
ERR_DATA_FR3:
                            MsgBox("周波数の表示位置に数値以外が入力されています。" & vbCrLf &
                                   "数値のみを入力してください。", 0)
                            Exit Sub
                        End If

                        ' Column 1 for row I, placed 4 mm lower for each row, exactly like the
                        ' date column.
                        If Text_FR3.Text = "9" Then e.Graphics.DrawString(linePrintDT(I, 1), Fo9, Brushes.Black, CInt(Text_FR1.Text), CInt(Text_FR2.Text) + I * 4 - 4)
                        If Text_FR3.Text = "10" Then e.Graphics.DrawString(linePrintDT(I, 1), Fo10, Brushes.Black, CInt(Text_FR1.Text), CInt(Text_FR2.Text) + I * 4 - 4)
                        If Text_FR3.Text = "12" Then e.Graphics.DrawString(linePrintDT(I, 1), Fo12, Brushes.Black, CInt(Text_FR1.Text), CInt(Text_FR2.Text) + I * 4 - 4)
                        If Text_FR3.Text = "16" Then e.Graphics.DrawString(linePrintDT(I, 1), Fo16, Brushes.Black, CInt(Text_FR1.Text), CInt(Text_FR2.Text) + I * 4 - 4)
                        If Text_FR3.Text = "18" Then e.Graphics.DrawString(linePrintDT(I, 1), Fo18, Brushes.Black, CInt(Text_FR1.Text), CInt(Text_FR2.Text) + I * 4 - 4)
                        If Text_FR3.Text = "20" Then e.Graphics.DrawString(linePrintDT(I, 1), Fo20, Brushes.Black, CInt(Text_FR1.Text), CInt(Text_FR2.Text) + I * 4 - 4)
                        If Text_FR3.Text = "36" Then e.Graphics.DrawString(linePrintDT(I, 1), Fo36, Brushes.Black, CInt(Text_FR1.Text), CInt(Text_FR2.Text) + I * 4 - 4)
                    End If

                    'M.モード
                    If Text_M1.Text = "0" Then
                    Else
                        ' The mode item uses column 2 of the row.
                        If IsAllDigit2(Text_M1.Text) AndAlso IsAllDigit2(Text_M2.Text) Then
                            If Not IsAllDigit2(Text_M3.Text) Then GoTo ERR_DATA_M3
                        Else
ERR_DATA_M3:
                            MsgBox("モードの表示位置に数値以外が入力されています。" & vbCrLf &
                                   "数値のみを入力してください。", 0)
                            Exit Sub
                        End If

                        If Text_M3.Text = "9" Then e.Graphics.DrawString(linePrintDT(I, 2), Fo9, Brushes.Black, CInt(Text_M1.Text), CInt(Text_M2.Text) + I * 4 - 4)
                        If Text_M3.Text = "10" Then e.Graphics.DrawString(linePrintDT(I, 2), Fo10, Brushes.Black, CInt(Text_M1.Text), CInt(Text_M2.Text) + I * 4 - 4)
                        If Text_M3.Text = "12" Then e.Graphics.DrawString(linePrintDT(I, 2), Fo12, Brushes.Black, CInt(Text_M1.Text), CInt(Text_M2.Text) + I * 4 - 4)
                        If Text_M3.Text = "16" Then e.Graphics.DrawString(linePrintDT(I, 2), Fo16, Brushes.Black, CInt(Text_M1.Text), CInt(Text_M2.Text) + I * 4 - 4)
                        If Text_M3.Text = "18" Then e.Graphics.DrawString(linePrintDT(I, 2), Fo18, Brushes.Black, CInt(Text_M1.Text), CInt(Text_M2.Text) + I * 4 - 4)
                        If Text_M3.Text = "20" Then e.Graphics.DrawString(linePrintDT(I, 2), Fo20, Brushes.Black, CInt(Text_M1.Text), CInt(Text_M2.Text) + I * 4 - 4)
                        If Text_M3.Text = "36" Then e.Graphics.DrawString(linePrintDT(I, 2), Fo36, Brushes.Black, CInt(Text_M1.Text), CInt(Text_M2.Text) + I * 4 - 4)
                    End If

                    'R/S.RST
                    If Text_RS1.Text = "0" Then
                    Else
                        ' The RST item uses column 3. Its Y field, Text_RS2, is also used by the
                        ' Data End line below.
                        If IsAllDigit2(Text_RS1.Text) AndAlso IsAllDigit2(Text_RS2.Text) Then
                            If Not IsAllDigit2(Text_RS3.Text) Then GoTo ERR_DATA_RS3
                        Else
ERR_DATA_RS3:
                            MsgBox("ＤＸ局の表示位置に数値以外が入力されています。" & vbCrLf &
                                   "数値のみを入力してください。", 0)
                            Exit Sub
                        End If

                        ' Column 3 for row I. The row pitch is fixed at 4 mm whatever font is
                        ' chosen, so fonts of size 16 and above will overlap between rows.
                        If Text_RS3.Text = "9" Then e.Graphics.DrawString(linePrintDT(I, 3), Fo9, Brushes.Black, CInt(Text_RS1.Text), CInt(Text_RS2.Text) + I * 4 - 4)
                        If Text_RS3.Text = "10" Then e.Graphics.DrawString(linePrintDT(I, 3), Fo10, Brushes.Black, CInt(Text_RS1.Text), CInt(Text_RS2.Text) + I * 4 - 4)
                        If Text_RS3.Text = "12" Then e.Graphics.DrawString(linePrintDT(I, 3), Fo12, Brushes.Black, CInt(Text_RS1.Text), CInt(Text_RS2.Text) + I * 4 - 4)
                        If Text_RS3.Text = "16" Then e.Graphics.DrawString(linePrintDT(I, 3), Fo16, Brushes.Black, CInt(Text_RS1.Text), CInt(Text_RS2.Text) + I * 4 - 4)
                        If Text_RS3.Text = "18" Then e.Graphics.DrawString(linePrintDT(I, 3), Fo18, Brushes.Black, CInt(Text_RS1.Text), CInt(Text_RS2.Text) + I * 4 - 4)
                        If Text_RS3.Text = "20" Then e.Graphics.DrawString(linePrintDT(I, 3), Fo20, Brushes.Black, CInt(Text_RS1.Text), CInt(Text_RS2.Text) + I * 4 - 4)
                        If Text_RS3.Text = "36" Then e.Graphics.DrawString(linePrintDT(I, 3), Fo36, Brushes.Black, CInt(Text_RS1.Text), CInt(Text_RS2.Text) + I * 4 - 4)
                    End If

                    '--------------
                    rNN = rNN + 1
S = S & " 10"
                    If I < MaxPRINT And rNum <= rNN And Check_DTend.Checked = True Then
                        If Not IsAllDigit2(Text_DataEnd.Text) Then
                            MsgBox("データＥＮＤ印刷の表示位置に数値以外が入力されています。" & vbCrLf &
                                   "数値のみを入力してください。", 0)
                            Exit Sub
                        End If
                        ' The marker sits one row below the last RST row. With RS2 = 60 and I = 3,
                        ' Y is 60 + 4 × 4 − 4 = 72. X comes from Text_DataEnd, or from the date
                        ' column Text_D1 when DataEnd is "0". The font is always Fo10.
                        If Text_DataEnd.Text <> "0" Then e.Graphics.DrawString("Data End", Fo10, Brushes.Black, CInt(Text_DataEnd.Text), CInt(Text_RS2.Text) + (I + 1) * 4 - 4) Else e.Graphics.DrawString("Data End", Fo10, Brushes.Black, CInt(Text_D1.Text), CInt(Text_RS2.Text) + (I + 1) * 4 - 4)
                    End If
                Next

S = S & " 11"
                '□□印刷する場合に実行
                '61.四角形印刷
                '62.罫線①印刷の場所（左右）上下
                '63.罫線②印刷の場所（左右）上下
                '64.罫線③印刷の場所（左右）上下
                '65.罫線④印刷の場所（左右）上下
                '66.罫線⑤印刷の場所（左右）上下
                '67.罫線⑥印刷の場所（左右）上下
                '68.罫線⑦印刷の場所（左右）上下
                '69.罫線⑧印刷の場所（左右）上下
                '70.罫線⑨印刷の場所（左右）上下
                If Text_RE3.Text > "0" Then
                    ' The enable test above compares strings, not numbers: an empty box or exactly
                    ' "0" skips the shape, while "5" or "05" enables it. Box 2 is the pen width,
                    ' boxes 3 and 4 are X and Y, and boxes 5 and 6 are the width and height.
                    If IsAllDigit2(Text_RE2.Text) AndAlso IsAllDigit2(Text_RE3.Text) AndAlso IsAllDigit2(Text_RE4.Text) AndAlso IsAllDigit2(Text_RE5.Text) Then
                        If Not IsAllDigit2(Text_RE6.Text) Then GoTo ERR_DATA_RE6
                    Else
ERR_DATA_RE6:
                        MsgBox("四角形の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' The pen width goes through CInt, so only whole millimetres are possible. For
                    ' example, RE2 = 1, RE3 = 5, RE4 = 5, RE5 = 130 and RE6 = 80 draw a 1 mm black
                    ' frame 130 × 80 mm from (5, 5).
                    e.Graphics.DrawRectangle(New Pen(Color.Black, CInt(Text_RE2.Text)), CInt(Text_RE3.Text), CInt(Text_RE4.Text), CInt(Text_RE5.Text), CInt(Text_RE6.Text))
                End If
                ' Each ruled line is enabled by the same string test on its X-start box. A start X
                ' of "0" switches it off, so a line cannot begin at x = 0.
                If Text_L3.Text > "0" Then
                    ' For a line, box 2 is the pen width, boxes 3 and 4 are the start point and
                    ' boxes 5 and 6 are the end point, all in millimetres.
                    If IsAllDigit2(Text_L2.Text) AndAlso IsAllDigit2(Text_L3.Text) AndAlso IsAllDigit2(Text_L4.Text) AndAlso IsAllDigit2(Text_L5.Text) Then
                        If Not IsAllDigit2(Text_L6.Text) Then GoTo ERR_DATA_L6
                    Else
ERR_DATA_L6:
                        MsgBox("四角形の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' For example, L2 = 1, L3 = 10, L4 = 40, L5 = 90 and L6 = 40 draw a horizontal
                    ' 1 mm line from (10, 40) to (90, 40). Equal X values give a vertical line.
                    e.Graphics.DrawLine(New Pen(Color.Black, CInt(Text_L2.Text)), CInt(Text_L3.Text), CInt(Text_L4.Text), CInt(Text_L5.Text), CInt(Text_L6.Text))
                End If

                ' Ruled line ① uses boxes L12 to L16 with the same layout and enable rule.
                If Text_L13.Text > "0" Then
                    If IsAllDigit2(Text_L12.Text) AndAlso IsAllDigit2(Text_L13.Text) AndAlso IsAllDigit2(Text_L14.Text) AndAlso IsAllDigit2(Text_L15.Text) Then
                        If Not IsAllDigit2(Text_L16.Text) Then GoTo ERR_DATA_L16
                    Else
ERR_DATA_L16:
                        MsgBox("罫線①の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' Draws line ① from (L13, L14) to (L15, L16) with an L12 mm pen.
                    e.Graphics.DrawLine(New Pen(Color.Black, CInt(Text_L12.Text)), CInt(Text_L13.Text), CInt(Text_L14.Text), CInt(Text_L15.Text), CInt(Text_L16.Text))
                End If
                ' Ruled line ② uses boxes L22 to L26.
                If Text_L23.Text > "0" Then
                    If IsAllDigit2(Text_L22.Text) AndAlso IsAllDigit2(Text_L23.Text) AndAlso IsAllDigit2(Text_L24.Text) AndAlso IsAllDigit2(Text_L25.Text) Then
                        If Not IsAllDigit2(Text_L26.Text) Then GoTo ERR_DATA_L26
                    Else
ERR_DATA_L26:
                        MsgBox("罫線②の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' Draws line ② from (L23, L24) to (L25, L26).
                    e.Graphics.DrawLine(New Pen(Color.Black, CInt(Text_L22.Text)), CInt(Text_L23.Text), CInt(Text_L24.Text), CInt(Text_L25.Text), CInt(Text_L26.Text))
                End If
                ' Ruled line ③ uses boxes L32 to L36.
                If Text_L33.Text > "0" Then
                    If IsAllDigit2(Text_L32.Text) AndAlso IsAllDigit2(Text_L33.Text) AndAlso IsAllDigit2(Text_L34.Text) AndAlso IsAllDigit2(Text_L35.Text) Then
                        If Not IsAllDigit2(Text_L36.Text) Then GoTo ERR_DATA_L36
                    Else
ERR_DATA_L36:
                        MsgBox("罫線③の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' Draws line ③ from (L33, L34) to (L35, L36).
                    e.Graphics.DrawLine(New Pen(Color.Black, CInt(Text_L32.Text)), CInt(Text_L33.Text), CInt(Text_L34.Text), CInt(Text_L35.Text), CInt(Text_L36.Text))
                End If
                ' Ruled line ④ uses boxes L42 to L46.
                If Text_L43.Text > "0" Then
                    If IsAllDigit2(Text_L42.Text) AndAlso IsAllDigit2(Text_L43.Text) AndAlso IsAllDigit2(Text_L44.Text) AndAlso IsAllDigit2(Text_L45.Text) Then
                        If Not IsAllDigit2(Text_L46.Text) Then GoTo ERR_DATA_L46
                    Else
ERR_DATA_L46:
                        MsgBox("罫線④の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' Draws line ④ from (L43, L44) to (L45, L46).
                    e.Graphics.DrawLine(New Pen(Color.Black, CInt(Text_L42.Text)), CInt(Text_L43.Text), CInt(Text_L44.Text), CInt(Text_L45.Text), CInt(Text_L46.Text))
                End If
                ' Ruled line ⑤ uses boxes L52 to L56.
                If Text_L53.Text > "0" Then
                    If IsAllDigit2(Text_L52.Text) AndAlso IsAllDigit2(Text_L53.Text) AndAlso IsAllDigit2(Text_L54.Text) AndAlso IsAllDigit2(Text_L55.Text) Then
                        If Not IsAllDigit2(Text_L56.Text) Then GoTo ERR_DATA_L56
                    Else
ERR_DATA_L56:
                        MsgBox("罫線⑤の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' Draws line ⑤ from (L53, L54) to (L55, L56).
                    e.Graphics.DrawLine(New Pen(Color.Black, CInt(Text_L52.Text)), CInt(Text_L53.Text), CInt(Text_L54.Text), CInt(Text_L55.Text), CInt(Text_L56.Text))
                End If
                ' Ruled line ⑥ uses boxes L62 to L66.
                If Text_L63.Text > "0" Then
                    If IsAllDigit2(Text_L62.Text) AndAlso IsAllDigit2(Text_L63.Text) AndAlso IsAllDigit2(Text_L64.Text) AndAlso IsAllDigit2(Text_L65.Text) Then
                        If Not IsAllDigit2(Text_L66.Text) Then GoTo ERR_DATA_L66
                    Else
ERR_DATA_L66:
                        MsgBox("罫線⑥の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' Draws line ⑥ from (L63, L64) to (L65, L66).
                    e.Graphics.DrawLine(New Pen(Color.Black, CInt(Text_L62.Text)), CInt(Text_L63.Text), CInt(Text_L64.Text), CInt(Text_L65.Text), CInt(Text_L66.Text))
                End If
                ' Ruled line ⑦ uses boxes L72 to L76.
                If Text_L73.Text > "0" Then
                    If IsAllDigit2(Text_L72.Text) AndAlso IsAllDigit2(Text_L73.Text) AndAlso IsAllDigit2(Text_L74.Text) AndAlso IsAllDigit2(Text_L75.Text) Then
                        If Not IsAllDigit2(Text_L76.Text) Then GoTo ERR_DATA_L76
                    Else
ERR_DATA_L76:
                        MsgBox("罫線⑦の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' Draws line ⑦ from (L73, L74) to (L75, L76).
                    e.Graphics.DrawLine(New Pen(Color.Black, CInt(Text_L72.Text)), CInt(Text_L73.Text), CInt(Text_L74.Text), CInt(Text_L75.Text), CInt(Text_L76.Text))
                End If
                ' Ruled line ⑧ uses boxes L82 to L86.
                If Text_L83.Text > "0" Then
                    If IsAllDigit2(Text_L82.Text) AndAlso IsAllDigit2(Text_L83.Text) AndAlso IsAllDigit2(Text_L84.Text) AndAlso IsAllDigit2(Text_L85.Text) Then
                        If Not IsAllDigit2(Text_L86.Text) Then GoTo ERR_DATA_L86
                    Else
ERR_DATA_L86:
                        MsgBox("罫線⑧の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' Draws line ⑧ from (L83, L84) to (L85, L86).
                    e.Graphics.DrawLine(New Pen(Color.Black, CInt(Text_L82.Text)), CInt(Text_L83.Text), CInt(Text_L84.Text), CInt(Text_L85.Text), CInt(Text_L86.Text))
                End If
                ' Ruled line ⑨ uses boxes L92 to L96. It is the last shape drawn before the
                ' picture.
                If Text_L93.Text > "0" Then
                    If IsAllDigit2(Text_L92.Text) AndAlso IsAllDigit2(Text_L93.Text) AndAlso IsAllDigit2(Text_L94.Text) AndAlso IsAllDigit2(Text_L95.Text) Then
                        If Not IsAllDigit2(Text_L96.Text) Then GoTo ERR_DATA_L96
                    Else
ERR_DATA_L96:
                        MsgBox("罫線⑨の表示位置に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。", 0)
                        Exit Sub
                    End If

                    ' Draws line ⑨ from (L93, L94) to (L95, L96).
                    e.Graphics.DrawLine(New Pen(Color.Black, CInt(Text_L92.Text)), CInt(Text_L93.Text), CInt(Text_L94.Text), CInt(Text_L95.Text), CInt(Text_L96.Text))
                End If

                '--------------------------------------------------------
S = S & " 12"
                '画像を使う場合
                If Text_G1.Text > "0" Then
                    ' The picture is enabled by the same string test on G1. G1 and G2 are the left
                    ' and top, and G3 and G4 are the width and height, all in millimetres.
                    If IsAllDigit2(Text_G1.Text) AndAlso IsAllDigit2(Text_G2.Text) AndAlso IsAllDigit2(Text_G3.Text) Then
                        If Not IsAllDigit2(Text_G4.Text) Then GoTo ERR_DATA_G4
                    Else
ERR_DATA_G4:
                        MsgBox("画像印刷の表示設定に数値以外が入力されています。" & vbCrLf &
                               "数値のみを入力してください。" & vbCrLf &
                               "左位置＝[" & Text_G1.Text & "]、右位置＝[" & Text_G2.Text & "]、横幅＝[" & Text_G3.Text & "]、縦幅＝[" & Text_G4.Text, 0)
                        Exit Sub
                    End If

                    ' The picture file name is taken relative to JALVOLIN_MainDir.
                    Dim F As String = JALVOLIN_MainDir & "\" & Text_Pname.Text
                    ' A missing file does not stop the page. It adds a note to Text_MSG and the
                    ' card prints without the picture.
                    If IO.File.Exists(F) Then
                        ' Image.FromFile keeps the file open until the image is disposed. The
                        ' Dispose call after drawing releases it, so the file can be replaced or
                        ' printed again.
                        Dim File As System.Drawing.Image = System.Drawing.Image.FromFile(F)
                        ' The units are set to millimetres again right before the picture, so the
                        ' destination rectangle is read in the same units as everything else.
                        MmUnit(e.Graphics)
                        ' Drawing into a Rectangle scales the picture to fill it, so the
                        ' width-to-height ratio of G3 and G4 decides any stretching. For example,
                        ' a square picture drawn into a 60 × 30 box is squashed to half its
                        ' height.
                        .DrawImage(File, New Rectangle(CInt(Text_G1.Text), CInt(Text_G2.Text), CInt(Text_G3.Text), CInt(Text_G4.Text)))
                        ' This page is the only one, whether or not this line runs, because
                        ' HasMorePages is not set to True anywhere in this handler.
                        e.HasMorePages = False
                        File.Dispose()
                        File = Nothing
                    Else
                        ' The new note is placed before the existing text, with a blank line
                        ' between them, so the latest message shows at the top and earlier ones
                        ' stay below.
                        Text_MSG.Text = "★　[ " & F & " ] が存在しないので画像印刷は中止しています。" & vbCrLf & vbCrLf & Text_MSG.Text
                    End If
                End If

' This marker is reached only when every enabled item passed its checks and was drawn.
S = S & " 13"
            End With

        Catch ex As Exception
            ' ErrRight receives the progress trail S together with the exception text, so the
            ' report shows how far drawing got before the failure.
            Call ErrRight("★　「PRINT-フリーフォーマット印刷」で次のエラーがありました。 " & vbCrLf & S & vbCrLf & "    " & ex.Message)
            ' InStr with default comparison is case-sensitive, so this branch is taken only when
            ' the exception message contains "String" with that exact capitalisation. That branch
            ' adds the longer help about digit-only position and font fields.
            If InStr(ex.Message, "String") > 0 Then
                Tbox.Msg1("★　「PRINT-フリーフォーマット基本部分印刷」で次のエラーがありました。 " & vbCrLf &
                          "★　エラー内容　★" & vbCrLf &
                          "　　：数字である必要の場所に数字以外の［記号「:(コロン)、①(丸数字)」など］が含まれていますとエラーの原因となります。" & vbCrLf &
                          "　　　数字のみの入力項目欄（［左位置］［上位置］［フォント］）に数字［0～9］以外の文字が含まれているとエラーとなります。" & vbCrLf &
                          "　　　特に［左位置］は未使用の場合は［0] 、使用する場合は[1～9］以外の文字が含まれているとエラーとなります。" & vbCrLf &
                          "★　その他の注意事項　★" & vbCrLf &
                          "　　：ユーザーの方の作成文内に記号「:(コロン)、①(丸数字)」などが含まれていますとエラーの原因となります。" & vbCrLf &
                          "　　　特に［コロン］は文の区切り記号として使用していますので使用しないでください。" & vbCrLf &
                          "　　　設定例［四角:①Black:②0.7:③12:④32:⑤77:⑥45］" & vbCrLf &
                          "　　　「コロン」＋丸数字「①～⑥」をデータ認識の区切りとして使用していますので注意ください。" & vbCrLf & vbCrLf &
                          "作成しているフォーマット設定ファイル「QSLFORM*.TXT」をお送りください。" & vbCrLf &
                          "原因をチェックしてエラー回避に努めたいと思います。" & vbCrLf & vbCrLf &
                          "エラーの原因" & vbCrLf &
                          ex.Message)
            Else
                ' Any other exception gets the general help text, which covers only the separator
                ' rules of the layout file and not the digit-only fields.
                Tbox.Msg1("★　「PRINT-フリーフォーマット基本部分印刷」で次のエラーがありました。 " & vbCrLf &
                          "注意：ユーザーの方の作成文内に記号「:(コロン)、①(丸数字)」などが含まれていますとエラーの原因となります。" & vbCrLf &
                          "　　　特に［コロン］は文の区切り記号として使用していますので使用しないでください。" & vbCrLf &
                          "　　　設定例［四角:①Black:②0.7:③12:④32:⑤77:⑥45］" & vbCrLf &
                          "　　　「コロン」＋丸数字「①～⑥」をデータ認識の区切りとして使用していますので注意ください。" & vbCrLf & vbCrLf &
                          "作成しているフォーマット設定ファイル「QSLFORM*.TXT」をお送りください。" & vbCrLf &
                          "原因をチェックしてエラー回避に努めたいと思います。" & vbCrLf & vbCrLf &
                          "エラーの原因" & vbCrLf &
                          ex.Message)
            End If
        End Try

    End Sub

End Class
