' Holds two handlers for the option form's message box and one for a button that shows a location
' screen. Clicking a log line in the message box, on tab 14, reads the timestamp near the start of
' that line, puts it in Main.Text_CAL and runs Main.CallKensaku. The import button reads ADIF text
' pasted into the same box, one record per line. It parses each record into the shared Dt_QSO
' array, adds a row to Main's HAMLOG grid, then saves all rows in one Main.MainAllDbUpdate call. A
' failing record is logged and skipped, and the loop goes on to the next line.
Imports System.Math
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

Partial Public Class MainOption

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns a click on a log line into a search on that line's timestamp; the text is read from
    ''' the clicked line itself, not from the mouse point.
    ''' </summary>
    Private Sub Text_OptionMSG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_OptionMSG.Click
        ' Outside tab 14 a click does nothing.
        If Tab_Option.SelectedIndex = 14 Then

            ' The caret end (selection start plus length) marks the click point, so a click that
            ' drags a selection uses its far end.
            Dim i = Text_OptionMSG.SelectionStart + Text_OptionMSG.SelectionLength 'クリックしたポイント位置を獲得

            ' aa is the 1-based line number of the click; cc is the index of that line's first
            ' character, used below to reselect the line.
            Dim aa = Text_OptionMSG.GetLineFromCharIndex(i) + 1 'クリック行がどこかを調査
            Dim cc = Text_OptionMSG.GetFirstCharIndexFromLine(aa - 1) '行の先頭位置をしらべる

            Try
                Main.Text_CAL.Text = ""
                Dim td As String = ""
                If aa < 6 Then
                    MsgBox("正しくない場所をクリックしています。")
                    Exit Sub
                End If

                td = Mid(Text_OptionMSG.Text, i - 21, i + 10)
                Main.Junbi_Work_CLS()
                ' Reselects a fixed 69 characters from the start of the clicked line, so the parse
                ' below sees the same window wherever on the line the click fell.
                Text_OptionMSG.SelectionStart = cc
                Text_OptionMSG.SelectionLength = 69
                Dim aCc = UCase(Text_OptionMSG.SelectedText)
                ' With more than one colon, everything up to the first colon and the character
                ' after it is dropped, so the colon inside the time becomes the first one left.
                If StrCount(aCc, ":") > 1 Then
                    aCc = Mid(aCc, InStr(aCc, ":") + 2)
                End If
                ' Both a "/" and a ":" must remain, otherwise the user is told to search by hand.
                If InStr(aCc, ":") > 0 AndAlso InStr(aCc, "/") > 0 Then


                Else
                    Tbox.Msg1("データを正しく取得できませんでした。（日付内に「/」と「:」が無い可能性があります。）" & vbCrLf & "直接検索をして修正してください。" & vbCrLf & aCc)
                    Exit Sub
                End If
                ' Cuts the text two characters after the first colon (the minutes), then keeps the
                ' last 17 characters. For example, with the colon at position 30 the first step
                ' keeps 32 characters and Mid(aCc, 16) returns characters 16 to 32.
                aCc = Mid(aCc, 1, InStr(aCc, ":") + 2)
                aCc = Mid(aCc, Len(aCc) - 16)

                ' The timestamp becomes the search text for Main.CallKensaku; the beep signals the
                ' search ran.
                Main.Text_CAL.Text = aCc
                Main.CallKensaku()
                Beep()
                Text_OptionMSG.SelectionLength = 0

            Catch igo As Exception
                ' Any exception in the parse, such as a Mid start below 1 on a short line, ends up
                ' here and is reported by voice and message.
                Voice("正しくない場所を選択しています")
                Tbox.Msg1("先頭に日付がある項目については正しく処理ができません。" & vbCrLf & "ＪＬ１ＸＹＺまで「JALVOLIN.ACCDB」をお送りいただきましたら修正してお返しいたします。")

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Imports ADIF records from Text_OptionMSG into the HAMLOG grid and database, counting the
    ''' records handled and collecting errors in WErr2.
    ''' </summary>
    Private Sub But_Inport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Inport.Click
        Dim WErr2 As String = ""
        Dim WCNT As Integer = 0
        Dim RecCNT As Long = 0
        Dim Recflug As Long = 0
        ' The whole text must contain both "<CALL:" and "<EOR>" at least once before any line is
        ' read.
        If InStr(UCase(Text_OptionMSG.Text), "<CALL:") < 1 Or InStr(UCase(Text_OptionMSG.Text), "<EOR>") < 1 Then
            MsgBox("正しくファイルが抽出されていませんので中止します。" & vbCrLf & _
    "「ＡＤＩＦ」である必要があります。")

            Exit Sub
        End If
        ' The progress bar runs from 0 to the line count and moves one step per line read.
        Tbox.Pbar("データ取込")
        Dim intsuu As Integer
        Dim nn As Integer = Text_OptionMSG.Lines.Length
        Tbox.P_Bar.Maximum = nn
        Dim i As Integer
        Using TR As New System.IO.StringReader(Text_OptionMSG.Text)
            With TR
                ' Peek returns -1 at the end of the text, which ends the loop.
                While .Peek > 0

                    Dim nret = ""
                    Dim nline As String = UCase(.ReadLine)
                    Dim CTCALL As String = ""
                    Dim sqsoDate As String = ""
                    Dim qsoTime As String = ""
                    Tbox.P_Bar.Value = WCNT
                    WCNT = WCNT + 1
                    ' A record is taken only when "<CALL:" and "<EOR>" are on the same line;
                    ' records split over several lines are skipped.
                    If Len(Trim(nline)) > 0 AndAlso _
                        InStr(nline, "<CALL:") > 0 AndAlso _
                        InStr(nline, "<EOR>") > 0 Then


                        ' RecCNT cycles 1 to 999 and becomes the 3-character suffix of the record
                        ' key, so rows created within the same second still get different keys.
                        RecCNT = RecCNT + 1
                        If RecCNT > 999 Then
                            RecCNT = 1
                        End If


                        Try
                            ' Clears fields 1 to 32 to a single space so nothing carries over from
                            ' the previous record.
                            For i = 1 To 32
                                Dt_QSO(i) = " "
                            Next

                            Dim maxflug As String = " "
                            ' The key is the current time shifted back 9 hours, with RecCNT
                            ' right-aligned in 3 characters. The digits sit inside the format
                            ' string, where custom date formats copy digits literally; for RecCNT
                            ' 7 the suffix is "  7".
                            Dt_QSO(0) = Format(DateAdd(DateInterval.Hour, -9, Now), "yy/MM/dd HH:mm:ss" & RSet(RecCNT.ToString, 3)).ToString
                            Dim fld = nline
                            If InStr(nline, "<CALL:") > 0 Then
                                ' Skipping 8 characters assumes a one-digit length, as in
                                ' "<CALL:4>". For "<CALL:4>ABCD <...", Mid gives "ABCD <..." and
                                ' the cut at the first space gives "ABCD". If no space falls
                                ' within the 20 characters the call becomes empty, and later " ".
                                CTCALL = Mid(fld, InStr(fld, "<CALL:") + 8, 20)
                                CTCALL = Trim(Mid(CTCALL, 1, InStr(CTCALL, " ")))
                                CTCALL = Replace(CTCALL, "<", "")
                                Dt_QSO(1) = Replace(CTCALL, ">", "")
                                fld = ""
                            End If


                            ' Offset 16 assumes "<QSO_DATE_OFF:8>". The YYYYMMDD digits become
                            ' "YYYY/MM/DD " with a trailing space, ready to be joined to the time.
                            If InStr(nline, "<QSO_DATE_OFF:") > 0 Then
                                fld = Mid(nline, InStr(nline, "<QSO_DATE_OFF:") + 16)
                                sqsoDate = Mid(fld, 1, 8)
                                sqsoDate = Mid(sqsoDate, 1, 4) & "/" & Mid(sqsoDate, 5, 2) & "/" & Mid(sqsoDate, 7, 2) & " "
                            End If
                            ' Offset 12 assumes a one-digit length such as "<TIME_OFF:6>", and the
                            ' first four digits become "HH:MM". Dt_QSO(2) is set only when
                            ' TIME_OFF exists, so a date without a time is dropped.
                            If InStr(nline, "<TIME_OFF:") > 0 Then
                                fld = Mid(nline, InStr(nline, "<TIME_OFF") + 12)
                                qsoTime = Mid(fld, 1, 2) & ":" & Mid(fld, 3, 2)
                                Dt_QSO(2) = sqsoDate & qsoTime
                            End If
                            ' Only the exact tag "<SUBMODE:3>FT4" gives FT4; every other record,
                            ' whatever its mode, is stored as FT8.
                            If InStr(nline, "<SUBMODE:3>FT4") > 0 Then
                                Dt_QSO(3) = "FT4"
                            Else
                                Dt_QSO(3) = "FT8"
                            End If

                            ' The length between ":" and ">" decides how many characters are
                            ' taken. A non-numeric length makes CInt throw, and the record is
                            ' skipped through the Catch below.
                            If InStr(nline, "<FREQ:") > 0 Then
                                Dim sfreq As String
                                sfreq = Mid(nline, InStr(nline, "<FREQ:"))
                                sfreq = Mid(sfreq, InStr(sfreq, ":") + 1)
                                intsuu = CInt(Mid(sfreq, 1, InStr(sfreq, ">") - 1))

                                Dt_QSO(4) = Mid(sfreq, InStr(sfreq, ">") + 1, intsuu)
                                ' Keeps the part up to the dot, three digits after it, then a dot
                                ' and the fourth digit. For example, "14.074000" has its dot at 3
                                ' and becomes "14." & "074" & "." & "0", giving "14.074.0".
                                Dt_QSO(4) = Mid(Dt_QSO(4), 1, InStr(Dt_QSO(4), ".")) & _
                                    Mid(Dt_QSO(4), InStr(Dt_QSO(4), ".") + 1, 3) & "." & _
                                    Mid(Dt_QSO(4), InStr(Dt_QSO(4), ".") + 4, 1)
                            End If
                            ' Same length-prefixed parse as FREQ.
                            If InStr(nline, "<RST_SENT:") > 0 Then
                                Dim sRstSent As String
                                sRstSent = Mid(nline, InStr(nline, "<RST_SENT:"))
                                sRstSent = Mid(sRstSent, InStr(sRstSent, ":") + 1)
                                intsuu = CInt(Mid(sRstSent, 1, InStr(sRstSent, ">") - 1))

                                Dt_QSO(5) = Mid(sRstSent, InStr(sRstSent, ">") + 1, intsuu)
                            End If
                            If InStr(nline, "RST_RCVD:") > 0 Then
                                Dim sRstRcvd As String
                                sRstRcvd = Mid(nline, InStr(nline, "<RST_RCVD:"))
                                sRstRcvd = Mid(sRstRcvd, InStr(sRstRcvd, ":") + 1)
                                intsuu = CInt(Mid(sRstRcvd, 1, InStr(sRstRcvd, ">") - 1))

                                Dt_QSO(6) = Mid(sRstRcvd, InStr(sRstRcvd, ">") + 1, intsuu)
                            End If
                            ' Called with the trimmed call sign before Dt_QSO(8) is read; this
                            ' handler never assigns Dt_QSO(8) after the reset, so the code used
                            ' below is whatever the shared array holds after this call.
                            ToulPreKensaku(Trim(Dt_QSO(1)))
                            '************************************************************
                            '           ＤＸＣＣコードの設定
                            '************************************************************
                            If Len(Dt_QSO(8)) = 1 Then
                                ' Left-pads the code to three digits: "5" becomes "005" and "42"
                                ' becomes "042". A field still holding the reset " " also has
                                ' length 1 and becomes "00 ".
                                Dt_QSO(8) = "00" & Dt_QSO(8)
                            End If
                            If Len(Dt_QSO(8)) = 2 Then
                                Dt_QSO(8) = "0" & Dt_QSO(8)
                            End If

                            ' Find returns -1 when no DXCCno matches. The row index it returns is
                            ' then used as a grid row, which assumes the grid rows follow the
                            ' binding source order.
                            Dim ddxs As Integer = Main.HAMCANBindingSource.Find("DXCCno", Dt_QSO(8))

                            If ddxs < 0 Then
                                Dt_QSO(7) = "???"
                                Dt_QSO(10) = "???"
                                Dt_QSO(13) = "???"
                            Else
                                ' Grid columns 0, 3 and 2 of the matched row fill fields 7, 10 and
                                ' 13; without a match all three hold "???".
                                Dt_QSO(7) = Main.HAMCANDataGridView.Item(0, ddxs).Value.ToString
                                Dt_QSO(10) = Main.HAMCANDataGridView.Item(3, ddxs).Value.ToString
                                Dt_QSO(13) = Main.HAMCANDataGridView.Item(2, ddxs).Value.ToString
                            End If
                            ' Same length-prefixed parse, into field 22.
                            If InStr(nline, "<GRIDSQUARE:") > 0 Then
                                Dim sgrSqe As String
                                sgrSqe = Mid(nline, InStr(nline, "<GRIDSQUARE:"))
                                sgrSqe = Mid(sgrSqe, InStr(sgrSqe, ":") + 1)
                                intsuu = CInt(Mid(sgrSqe, 1, InStr(sgrSqe, ">") - 1))

                                Dt_QSO(22) = Mid(sgrSqe, InStr(sgrSqe, ">") + 1, intsuu)

                            End If
                            If Len(Dt_QSO(22)) < 1 Then
                                Dt_QSO(22) = " "
                            End If

                            ' The new row is moved to the end and made current so its grid row
                            ' index can be read; i is reused for that index.
                            Main.HAMLOGBindingSource.AddNew()

                            Main.HAMLOGBindingSource.MoveLast()

                            i = Main.HAMLOGDataGridView.CurrentRow.Index
                            ' Every field from 0 to 31 that is empty or only spaces is set to a
                            ' single space before being written to the grid.
                            If Len(Trim(Dt_QSO(0))) < 1 Then
                                Dt_QSO(0) = " "
                            End If
                            If Len(Trim(Dt_QSO(1))) < 1 Then
                                Dt_QSO(1) = " "
                            End If
                            If Len(Trim(Dt_QSO(2))) < 1 Then
                                Dt_QSO(2) = " "
                            End If
                            If Len(Trim(Dt_QSO(3))) < 1 Then
                                Dt_QSO(3) = " "
                            End If
                            If Len(Trim(Dt_QSO(4))) < 1 Then
                                Dt_QSO(4) = " "
                            End If
                            If Len(Trim(Dt_QSO(5))) < 1 Then
                                Dt_QSO(5) = " "
                            End If
                            If Len(Trim(Dt_QSO(6))) < 1 Then
                                Dt_QSO(6) = " "
                            End If
                            If Len(Trim(Dt_QSO(7))) < 1 Then
                                Dt_QSO(7) = " "
                            End If
                            If Len(Trim(Dt_QSO(8))) < 1 Then
                                Dt_QSO(8) = " "
                            End If
                            If Len(Trim(Dt_QSO(9))) < 1 Then
                                Dt_QSO(9) = " "
                            End If
                            If Len(Trim(Dt_QSO(10))) < 1 Then
                                Dt_QSO(10) = " "
                            End If
                            If Len(Trim(Dt_QSO(11))) < 1 Then
                                Dt_QSO(11) = " "
                            End If
                            If Len(Trim(Dt_QSO(12))) < 1 Then
                                Dt_QSO(12) = " "
                            End If
                            If Len(Trim(Dt_QSO(13))) < 1 Then
                                Dt_QSO(13) = " "
                            End If
                            If Len(Trim(Dt_QSO(14))) < 1 Then
                                Dt_QSO(14) = " "
                            End If
                            If Len(Trim(Dt_QSO(15))) < 1 Then
                                Dt_QSO(15) = " "
                            End If
                            If Len(Trim(Dt_QSO(16))) < 1 Then
                                Dt_QSO(16) = " "
                            End If
                            If Len(Trim(Dt_QSO(17))) < 1 Then
                                Dt_QSO(17) = " "
                            End If
                            If Len(Trim(Dt_QSO(18))) < 1 Then
                                Dt_QSO(18) = " "
                            End If
                            If Len(Trim(Dt_QSO(19))) < 1 Then
                                Dt_QSO(19) = " "
                            End If
                            If Len(Trim(Dt_QSO(20))) < 1 Then
                                Dt_QSO(20) = " "
                            End If
                            If Len(Trim(Dt_QSO(21))) < 1 Then
                                Dt_QSO(21) = " "
                            End If
                            If Len(Trim(Dt_QSO(22))) < 1 Then
                                Dt_QSO(22) = " "
                            End If
                            If Len(Trim(Dt_QSO(23))) < 1 Then
                                Dt_QSO(23) = " "
                            End If
                            If Len(Trim(Dt_QSO(24))) < 1 Then
                                Dt_QSO(24) = " "
                            End If
                            If Len(Trim(Dt_QSO(25))) < 1 Then
                                Dt_QSO(25) = " "
                            End If
                            If Len(Trim(Dt_QSO(26))) < 1 Then
                                Dt_QSO(26) = " "
                            End If
                            If Len(Trim(Dt_QSO(27))) < 1 Then
                                Dt_QSO(27) = " "
                            End If
                            If Len(Trim(Dt_QSO(28))) < 1 Then
                                Dt_QSO(28) = " "
                            End If
                            If Len(Trim(Dt_QSO(29))) < 1 Then
                                Dt_QSO(29) = " "
                            End If
                            If Len(Trim(Dt_QSO(30))) < 1 Then
                                Dt_QSO(30) = " "
                            End If
                            If Len(Trim(Dt_QSO(31))) < 1 Then
                                Dt_QSO(31) = " "
                            End If


                            ' Fields 0 to 31 go to grid columns of the same number; field 32 is
                            ' cleared above but never written.
                            Main.HAMLOGDataGridView.Item(0, i).Value = Dt_QSO(0)
                            Main.HAMLOGDataGridView.Item(1, i).Value = Dt_QSO(1)

                            Main.HAMLOGDataGridView.Item(2, i).Value = Dt_QSO(2)
                            Main.HAMLOGDataGridView.Item(3, i).Value = Dt_QSO(3)
                            Main.HAMLOGDataGridView.Item(4, i).Value = Dt_QSO(4)
                            Main.HAMLOGDataGridView.Item(5, i).Value = Dt_QSO(5)
                            Main.HAMLOGDataGridView.Item(6, i).Value = Dt_QSO(6)
                            Main.HAMLOGDataGridView.Item(7, i).Value = Dt_QSO(7)
                            Main.HAMLOGDataGridView.Item(8, i).Value = Dt_QSO(8)
                            ' Values above the limit are cut one character below it. A
                            ' 31-character field 9 becomes 29 characters, while one of exactly 30
                            ' is kept whole; fields 10, 18 and 19 follow the same rule at 60 and
                            ' 230.
                            If Len(Dt_QSO(9)) > 30 Then
                                Dt_QSO(9) = Mid(Dt_QSO(9), 1, 29)
                            End If
                            Main.HAMLOGDataGridView.Item(9, i).Value = Dt_QSO(9)
                            If Len(Dt_QSO(10)) > 60 Then
                                Dt_QSO(10) = Mid(Dt_QSO(10), 1, 59)
                            End If
                            Main.HAMLOGDataGridView.Item(10, i).Value = Dt_QSO(10)
                            Main.HAMLOGDataGridView.Item(11, i).Value = Dt_QSO(11)
                            Main.HAMLOGDataGridView.Item(12, i).Value = Dt_QSO(12)
                            Main.HAMLOGDataGridView.Item(13, i).Value = Dt_QSO(13)
                            Main.HAMLOGDataGridView.Item(14, i).Value = Dt_QSO(14)
                            Main.HAMLOGDataGridView.Item(15, i).Value = Dt_QSO(15)
                            Main.HAMLOGDataGridView.Item(16, i).Value = Dt_QSO(16)
                            Main.HAMLOGDataGridView.Item(17, i).Value = Dt_QSO(17)
                            If Len(Dt_QSO(18)) > 230 Then
                                Dt_QSO(18) = Mid(Dt_QSO(18), 1, 229)
                            End If
                            Main.HAMLOGDataGridView.Item(18, i).Value = Dt_QSO(18)
                            If Len(Dt_QSO(19)) > 230 Then
                                Dt_QSO(19) = Mid(Dt_QSO(19), 1, 229)
                            End If
                            Main.HAMLOGDataGridView.Item(19, i).Value = Dt_QSO(19)
                            Main.HAMLOGDataGridView.Item(20, i).Value = Dt_QSO(20)
                            Main.HAMLOGDataGridView.Item(21, i).Value = Dt_QSO(21)
                            Main.HAMLOGDataGridView.Item(22, i).Value = Dt_QSO(22)
                            Main.HAMLOGDataGridView.Item(23, i).Value = Dt_QSO(23)
                            Main.HAMLOGDataGridView.Item(24, i).Value = Dt_QSO(24)
                            Main.HAMLOGDataGridView.Item(25, i).Value = Dt_QSO(25)
                            Main.HAMLOGDataGridView.Item(26, i).Value = Dt_QSO(26)
                            Main.HAMLOGDataGridView.Item(27, i).Value = Dt_QSO(27)
                            Main.HAMLOGDataGridView.Item(28, i).Value = Dt_QSO(28)
                            Main.HAMLOGDataGridView.Item(29, i).Value = Dt_QSO(29)
                            Main.HAMLOGDataGridView.Item(30, i).Value = Dt_QSO(30)
                            Main.HAMLOGDataGridView.Item(31, i).Value = Dt_QSO(31)

                            ' DxccChkOP runs only with a 3-character DXCC code, a mode of 2 or
                            ' more characters and a dotted frequency. The type is "R" when field
                            ' 15 or 16 is "R", otherwise "T".
                            If Len(Dt_QSO(8)) = 3 AndAlso Len(Dt_QSO(3)) > 1 AndAlso InStr(Dt_QSO(4), ".") > 0 Then
                                Dim tydmm As String = "T"
                                If Dt_QSO(15) = "R" OrElse Dt_QSO(16) = "R" Then
                                    tydmm = "R"
                                End If
                                DxccChkOP(Dt_QSO(8), Dt_QSO(3), Dt_QSO(4), tydmm, Dt_QSO(1))
                            End If

                        Catch ex As Exception
                            ' The error is appended to WErr2 and the loop goes on to the next
                            ' line.
                            WErr2 = WErr2 & vbCrLf & "★　「ＦＴ８ ＱＳＯデータ取込－１」" & ex.Message
                            ' A failed record also advances RecCNT, so the next key skips one
                            ' suffix.
                            RecCNT = RecCNT + 1
                        End Try
                        ' Recflug counts every candidate line, failed ones included, so the final
                        ' message can overstate the rows actually added.
                        Recflug = Recflug + 1
                    End If
                End While
            End With
            Try
                ' All new rows are written to the database in this one call after the loop; a
                ' failure here is added to WErr2 instead of being thrown.
                Main.MainAllDbUpdate("ＦＴ８ ＱＳＯデータ取込－２")
            Catch ex As Exception
                WErr2 = WErr2 & vbCrLf & "★　ＦＴ８ ＱＳＯデータ取込－２ " & ex.Message
            End Try
        End Using
        Voice("終了しました")

        Tbox.P_Bar.Value = 0
        Tbox.Close()
        MessageBox.Show(Recflug & " 件のデータを取込処理しました。", "終了通知")
        ' Any collected error is longer than 10 characters, so this fires whenever WErr2 holds an
        ' error. The error text then replaces the imported data in the message box.
        If Len(WErr2) > 10 Then
            ErrRight("★　ＦＴ８ ＱＳＯデータ取込エラー" + vbCrLf + vbCrLf + WErr2)
            Text_OptionMSG.Text = "★　ＦＴ８ ＱＳＯデータ取込エラー" + vbCrLf + vbCrLf + WErr2
        End If

    End Sub

    Private Sub But_FT8gamenNyouji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_FT8gamenNyouji.Click
        ' Delegates to the Telnet form's button handler with no sender or event arguments.
        Telnet.But_DispLocationCLS_Click(Nothing, Nothing)
    End Sub

End Class
