' Handles mouse events on the telnet grid. Hovering shows or clears a hint through
' Text_TelMsgData, and the middle or second extra button opens a long help text. A cell click does
' the main work. It first runs TelNetDbNull_TelNetChk, which puts a space into empty cells of the
' current row and saves the table. It then copies the clicked cell to the clipboard and, with
' Ctrl+Shift held, into a matching Main field. Finally it fills Main's call, mode, frequency and
' IOTA fields from that row, runs the lookups and passes frequency and mode to ToRIG.
Partial Class Telnet
    Inherits System.Windows.Forms.Form

    Private Sub TelNetDataGridView_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TelNetDataGridView.MouseDown
        Select Case e.Button
            ' Only the middle button and the second extra button open the help text; the left
            ' click is handled by CellClick.
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg1("テルネット ＤＢＧ（データベース グリッド）" & vbCrLf &
                                   vbCrLf &
                                   "●　クリックボタンでの作業" & vbCrLf &
                                   "　１　クリックした局を業務日誌検索し、抽出・表示します。" & vbCrLf &
                                   "　２　クリックした局をテルネットから抽出・表示します。" & vbCrLf &
                                   vbCrLf &
                                   "　※　「ＡＬＴ」＋左クリック" & vbCrLf &
                                   "　　　そのクリック位置の項目内容をワーク欄及びクリップボードへコピーします。" & vbCrLf &
                                   vbCrLf &
                                   "●　テルネット取り込み画面" & vbCrLf &
                                   "　　テルネットに取り込まれたデータを分析してその内容を表示します。" & vbCrLf &
                                   "　★　モード欄：（ＡＩ分析による判定 ＝ ファジー）" & vbCrLf &
                                   "　　　周波数、メッセージ欄の記載内容等により複合的に判断をして表示されます。" & vbCrLf &
                                   "　　　（テルネットにはモードのレポートが無い為に取り込み内容から総合判断を実施）" & vbCrLf &
                                   vbCrLf &
                                   "　★　プリフィックス欄：" & vbCrLf &
                                   "　　　学習機能、により検索したものが表示されます。" & vbCrLf &
                                   vbCrLf &
                                   "　★　交信状況欄内容：" & vbCrLf &
                                   "　　　過去の交信状況、ＤＸＣＣカントリーリストとのチェック結果が表示されます。" & vbCrLf &
                                   "　　　表示例：（カッコ記号に意味が有ります）" & vbCrLf &
                                   "　　　　[10M]　　　バンドニュー（チャレンジ対象）" & vbCrLf &
                                   "　　　　[21DIG] 　 星取表の穴埋めニュー" & vbCrLf &
                                   "　　　　(TRL)  　　その［表示周波数 ＆ モード］でのカード等受領状況" & vbCrLf &
                                   "　　　　　　　　　　(左：カード発送状況、中：カード受領状況、右：ＬｏＴＷヒット状況［L=ｱｯﾌ・R=ﾋｯﾄ］)" & vbCrLf &
                                   "　　　　<GRL>　　　他の周波数でのカード等受領状況" & vbCrLf &
                                   "　　　　　　　　　（左から：送付方法、ＱＳＬ受領状況、ＬＯＴＷ受領）" & vbCrLf &
                                   "　　　　-DIG- 　　 モードニュー" & vbCrLf &
                                   "　　　　*Frq　 　　周波数注意：ＪＡでのオフバンドである場合に表示" & vbCrLf &
                                   vbCrLf &
                                   "　★　テルネットデータとして取り込まれたデータの削除方法" & vbCrLf &
                                   "　　　①　その局をクリック選択" & vbCrLf &
                                   "　　　　　（検索欄にコールサイン書込み）" & vbCrLf &
                                   "　　　②　検索欄にコールサインが書き込まれた状態で右の削除ボタンをクリック" & vbCrLf &
                                   "　　　　　（詳細は削除ボタンで確認）" & vbCrLf &
                                   vbCrLf &
                                   "　★　非表示内容" & vbCrLf &
                                   "　　　テルネットにアップされたデータの内次の内容はフィルターにより上のメッセージ欄に表示されます。" & vbCrLf &
                                   "　　　・　６ｍバンドを超えるＶＨＦ以上の周波数のデータ" & vbCrLf &
                                   "　　　・　オプション設定で取り込まないに設定したもの" & vbCrLf &
                                   "　　　　　その他のデジタルモード：「レ ＝ ＪＴ、ＲＯＳ、ＯＬＩＶＩＡをバンドスコープに取り込みまない」" & vbCrLf &
                                   "　　　　　ビーコン非表示：「レ ＝ Beacon「/B」記号のついているものをバンドスコープに取り込まない」" & vbCrLf &
                                   "　　　・　ＷＷＶ、ＡＬＬ等、ＤＸ情報以外の参考情報" & vbCrLf &
                                   "　　　・　ＪＡで使用できない周波数のデータ（１６０ｍを除く）" & vbCrLf &
                                   "　　　・　周波数が７．０００．０の様に正しくない（?.000.0）周波数で表示された場合" & vbCrLf &
                                   vbCrLf &
                                   "　マニアル　「Ｐ－３　テルネットメイン画面」、「Ｐ－１７　テルネットデータによるスプリット周波数の判定」、参照" & vbCrLf &
                                   "　テルネットメイン画面　P-4、　テルネットデータによるスプリット周波数の判定　⇒　テルネット画面　P-19")

        End Select
    End Sub
    Private Sub TelNetDataGridView_MouseLeave(sender As Object, e As System.EventArgs) Handles TelNetDataGridView.MouseLeave
        ' Passes an empty text with 1 and 0 to Text_TelMsgData, which replaces the hint that
        ' MouseEnter posted.
        Text_TelMsgData("", 1, 0)
    End Sub

    ''' <summary>
    ''' Works only on the grid's current row, not the whole table. Callers such as CellClick run
    ''' this before reading cells, so that blank fields in columns 1 to 11 hold a single space
    ''' rather than an empty value.
    ''' </summary>
    Friend Sub TelNetDbNull_TelNetChk()
        Dim i As Integer = 0, j As Integer = 0

        Try
            ' An empty binding source has no current row, so it returns before CurrentRow is
            ' touched and TelnetAllDbUpdate is not called.
            If TelNetBindingSource.Count = 0 Then Exit Sub
            j = TelNetDataGridView.CurrentRow.Index

            ' Column 0 empty means the row is not a real entry. The Exit Sub inside the Try leaves
            ' the method, so the save at the end is skipped as well.
            If Len(TelNetDataGridView.Item(0, j).Value.ToString) < 1 Then Text_TelMsgData("テルネットリストへの登録がありませんでした。" & vbCrLf &
                                                 vbCrLf &
                                                 "テルネットリストデータヌル補正作業を中止しました。", Interval_PEDck, 55) : Exit Sub

            ' Columns 1 to 11 are checked one by one. A DBNull value gives an empty string from
            ' ToString, so it is replaced too. The loop index i is kept for the error log.
            For i = 1 To 11
                If Len(TelNetDataGridView.Item(i, j).Value.ToString) < 1 Then TelNetDataGridView.Item(i, j).Value = " "
            Next
        Catch ex As Exception
            ' The log includes i and j, so the failing column and row can be found. Execution
            ' continues after the Catch, so the save below still runs.
            ErrRight("★　「テルネットリスト データヌル補正（スペースへ変換 -1）TelNetDbNull_TelNetChk()」で次のエラーがありました " & vbCrLf &
                           "    " & ex.Message & vbCrLf & "    i=" & i & "    j=" & j)
        End Try

        ' Reached after a normal pass or after a caught error, so the table is saved in both
        ' cases.
        TelnetAllDbUpdate("テルネット　データ　ヌル補正（スペースへ変換）")
    End Sub

    Private Sub TelNetDataGridView_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TelNetDataGridView.MouseEnter
        ' 4000 and 55 are passed as they stand to Text_TelMsgData, the same pair of arguments
        ' other calls in this class use for timed messages.
        Text_TelMsgData("ＮＷから取込のデータを表示します。" & vbCrLf &
                         "非表示となるデータ（メッセージ欄に表示：ＶＵ周波数、デュープ、メッセージ文）" & vbCrLf &
                         "［モードはファジー（メッセージ内容からＡＩ判定のため）］　（進むボタン＝詳細表示）", 4000, 55)
    End Sub
    Private Sub TelNetDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TelNetDataGridView.CellClick
        Dim KEN_Text As String = ""
        Dim i As Integer, j As Integer
        Dim datx As String = ""
        Dim DATA_msg As String = ""
        Dim DATA_mode As String, IoTA_memo As String

        '以下はマウスクリック時のみ稼働
        Try
            ' Fills blanks in the current row and saves the table before any cell is read, so
            ' later ToString calls see a space instead of an empty value.
            TelNetDbNull_TelNetChk()
            ' KEN_Text is trimmed but is used only in the error log at the end. datx keeps the
            ' untrimmed value for the clipboard and field copies.
            KEN_Text = Trim(TelNetDataGridView.CurrentCell.Value.ToString)
            i = TelNetDataGridView.CurrentCell.ColumnIndex
            j = TelNetDataGridView.CurrentRow.Index
            datx = TelNetDataGridView.Item(i, j).Value.ToString
            My.Computer.Clipboard.Clear()
            ' Clipboard.SetText rejects an empty string with ArgumentNullException, a subclass of
            ' the ArgumentException caught below. If that happens before j is assigned, j stays 0
            ' and the later steps read row 0.
            My.Computer.Clipboard.SetText(datx)
        Catch ex As ArgumentException
            Module1.ErrRight("★　ＤＢＧ欄 取込準備 " & vbCrLf & ex.Message)
            Tbox.Msg1("★　ＤＢＧ欄 取込準備 " & vbCrLf & ex.Message)
        End Try

        Try
            ' Ctrl+Shift must both be held for the column copy. Columns 5, 6, 8 and 9 append to
            ' memo fields, and the other columns overwrite their target field.
            If My.Computer.Keyboard.CtrlKeyDown And My.Computer.Keyboard.ShiftKeyDown Then
                Select Case i
                    Case 1
                        Main.Text_P.Text = datx
                    Case 2
                        Main.Text_FRQ.Text = datx
                    Case 3
                        Main.Text_Mode.Text = datx
                    Case 4
                        Main.Text_CAL.Text = datx
                    Case 5
                        If Len(Trim(Main.Text_MEMO1.Text)) < 1 Then
                            Main.Text_MEMO1.Text = datx
                        Else
                            ' Appends with a "/ " separator. For example, memo "ABC" plus "XYZ"
                            ' gives "ABC/ XYZ".
                            Main.Text_MEMO1.Text = Main.Text_MEMO1.Text & "/ " & datx
                        End If
                    Case 6
                        If Len(Trim(Main.Text_MEMO2.Text)) < 1 Then
                            Main.Text_MEMO2.Text = datx
                        Else
                            Main.Text_MEMO2.Text = Main.Text_MEMO2.Text & "/ " & datx
                        End If
                    Case 7
                        Main.Text_PRE.Text = datx
                    Case 8
                        If Len(Trim(Main.Text_MEMO2.Text)) < 1 Then
                            Main.Text_MEMO2.Text = datx
                        Else
                            Main.Text_MEMO2.Text = Main.Text_MEMO2.Text & "/ " & datx
                        End If
                    Case 9
                        If Len(Trim(Main.Text_MEMO2.Text)) < 1 Then
                            Main.Text_MEMO2.Text = datx
                        Else
                            Main.Text_MEMO2.Text = Main.Text_MEMO2.Text & "/ " & datx
                        End If
                End Select
            End If
            ' Runs with or without the key check and caps MEMO2 at 240 characters. Repeated
            ' appends from columns 6, 8 and 9 can push it past this length.
            If Len(Main.Text_MEMO2.Text) > 240 Then Main.Text_MEMO2.Text = Mid(Main.Text_MEMO2.Text, 1, 240)

        Catch ex As ArgumentException
            Module1.ErrRight("★　ＤＢＧ欄 取込エラー " & vbCrLf & "    i=[" & i & "]  j=[" & j & "]" & ex.Message)
            Tbox.Msg1("★　ＤＢＧ欄 取込エラー " & vbCrLf & "    i=[" & i & "]  j=[" & j & "]" & ex.Message)
            ' On this error the method returns early, so neither the row transfer below nor the
            ' TimerKenRef reset runs.
            Exit Sub
        End Try

        '分析データ欄への転記
        DATA_mode = ""
        IoTA_memo = ""
        Try
            Main.Junbi_Work_CLS()
            ' Column 5 holds the message text. It is upper-cased so the mode patterns below match
            ' regardless of case.
            DATA_msg = UCase(TelNetDataGridView.Item(5, j).Value.ToString)
            DATA_mode = TelNetDataGridView.Item(3, j).Value.ToString  'ﾓｰﾄﾞ
            ' Text_CAL is filled from column 4 here and Text_FRQ from column 2 below, so
            ' Ctrl+Shift copies of columns 2 to 4 are replaced by values from the same row.
            Main.Text_CAL.Text = Trim(TelNetDataGridView.Item(4, j).Value.ToString)  'ＣＡＬ
            Dim freq As String = Trim(TelNetDataGridView.Item(2, j).Value.ToString)

            ' The message wins over the grid's column 3 mode when a pattern matches; otherwise
            ' column 3 stays. FT4 is tested before FT8, so the first match decides. For example,
            ' "FT8 TNX" gives FT8 from its first three characters.
            If Mid(DATA_msg, 1, 3) = "FT4" Or InStr(DATA_msg, " FT4 ") > 0 Or InStr(DATA_msg, " FT-4 ") > 0 Or InStr(DATA_msg, " FT 4 ") > 0 Then
                DATA_mode = "FT4"
            ElseIf Mid(DATA_msg, 1, 3) = "FT8" Or InStr(DATA_msg, " FT8 ") > 0 Or InStr(DATA_msg, " FT-8 ") > 0 Or InStr(DATA_msg, " FT 8 ") > 0 Then
                DATA_mode = "FT8"
            ElseIf Mid(DATA_msg, 1, 3) = "Q65" Or InStr(DATA_msg, " Q65 ") > 0 Then
                DATA_mode = "Q65"
            ElseIf Mid(DATA_msg, 1, 4) = "RTTY" Or InStr(DATA_msg, " RTTY ") > 0 Or InStr(DATA_msg, " RTTY ") > 0 Then
                DATA_mode = "RTTY"
            ElseIf Mid(DATA_msg, 1, 4) = "PSK3" Or InStr(DATA_msg, " PSK31 ") > 0 Or InStr(DATA_msg, " PSK-31 ") > 0 Or InStr(DATA_msg, " PSK 31 ") > 0 Then
                DATA_mode = "PSK31"
            ElseIf Mid(DATA_msg, 1, 4) = "PSK6" Or InStr(DATA_msg, " PSK63") > 0 Or InStr(DATA_msg, " PSK-63") > 0 Or InStr(DATA_msg, " PSK 63 ") > 0 Then
                DATA_mode = "PSK63"
            ElseIf Mid(DATA_msg, 1, 4) = "PSK1" Or InStr(DATA_msg, "PSK125") > 0 Or InStr(DATA_msg, "PSK-125") > 0 Or InStr(DATA_msg, "PSK 125") > 0 Then
                DATA_mode = "PSK125"
            ElseIf InStr(DATA_msg, "JT9") > 0 Or InStr(DATA_msg, "JT-9") > 0 Or InStr(DATA_msg, "JT 9") > 0 Then
                DATA_mode = "JT9"
            ElseIf Mid(DATA_msg, 1, 3) = "JT6" Or InStr(DATA_msg, " JT65 ") > 0 Or InStr(DATA_msg, "JT-65") > 0 Or InStr(DATA_msg, " JT 65 ") > 0 Then
                ' JT65 is stored with surrounding spaces. Text_Mode gets the trimmed form, but
                ' ToRIG receives DATA_mode as it stands.
                DATA_mode = " JT65 "
            End If

            Main.Text_Mode.Text = Trim(DATA_mode)
            Main.Text_FRQ.Text = Trim(TelNetDataGridView.Item(2, j).Value.ToString)
            ' CallKensaku runs after call, mode and frequency are placed on Main, so it sees this
            ' row's values.
            Main.CallKensaku()
            ToRIG(j, Main.Text_FRQ.Text, DATA_mode, " ", "DBG")

            IoTA_memo = Trim(UCase(TelNetDataGridView.Item(5, j).Value.ToString))  'Telメッセージに byte表記の場合処理
            ' Any two-letter continent code anywhere in the message opens this branch, even inside
            ' ordinary words. Only the digit and length checks further down decide whether an IOTA
            ' reference is used.
            If InStr(IoTA_memo, "AS") > 0 Or InStr(IoTA_memo, "AF") > 0 Or InStr(IoTA_memo, "OC") > 0 Or
                InStr(IoTA_memo, "EU") > 0 Or InStr(IoTA_memo, "NA") > 0 Or InStr(IoTA_memo, "SA") > 0 Or InStr(IoTA_memo, "AN") > 0 Then
                ' Each later line works on the string the earlier line left. A later code that is
                ' still present in the six-character cut moves the cut again.
                If InStr(IoTA_memo, "AS") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "AS"), 6)
                If InStr(IoTA_memo, "AF") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "AF"), 6)
                If InStr(IoTA_memo, "OC") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "OC"), 6)
                If InStr(IoTA_memo, "EU") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "EU"), 6)
                If InStr(IoTA_memo, "NA") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "NA"), 6)
                If InStr(IoTA_memo, "SA") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "SA"), 6)
                If InStr(IoTA_memo, "AN") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "AN"), 6)
                ' Inserts the missing hyphen and drops spaces. For example, "IOTA OC 123" is cut
                ' to "OC 123", becomes "OC- 123" and then "OC-123".
                If Mid(IoTA_memo, 3, 1) <> "-" Then
                    IoTA_memo = Mid(IoTA_memo, 1, 2) & "-" & Mid(IoTA_memo, 3)
                    IoTA_memo = Replace(IoTA_memo, " ", "")
                End If
                ' After the rewrite, the cut is taken again at the hyphenated code so that exactly
                ' six characters start with it.
                If InStr(IoTA_memo, "AS-") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "AS-"), 6)
                If InStr(IoTA_memo, "AF-") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "AF-"), 6)
                If InStr(IoTA_memo, "OC-") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "OC-"), 6)
                If InStr(IoTA_memo, "EU-") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "EU-"), 6)
                If InStr(IoTA_memo, "NA-") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "NA-"), 6)
                If InStr(IoTA_memo, "SA-") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "SA-"), 6)
                If InStr(IoTA_memo, "AN-") > 0 Then IoTA_memo = Mid(IoTA_memo, InStr(IoTA_memo, "AN-"), 6)
                ' Characters 4 to 6 must pass IsAllDigit and the trimmed result must be six long.
                ' Only then are Text_IOTA and IotaKensaku fed, so "OC-123" qualifies and "OC-12"
                ' does not.
                If IsAllDigit(Mid(IoTA_memo, 4, 3)) Then
                    If Len(Trim(IoTA_memo)) = 6 Then
                        Main.Text_IOTA.Text = IoTA_memo
                        Main.IotaKensaku(IoTA_memo)
                    End If
                End If
            End If

            But_CAL.Text = Trim(TelNetDataGridView.Item(4, j).Value.ToString)
            ' Calls the click handler directly with Nothing for sender and event data, after
            ' setting But_CAL.Text to this row's call sign.
            But_CAL_Click(Nothing, Nothing)

            ' KeyPad.ReadList is called only when the key pad is visible and the final mode on
            ' Main is CW.
            If (KeyPad.Visible = True) And (Main.Text_Mode.Text = "CW") Then KeyPad.ReadList()

            Main.Radio_DX.Checked = True

            ' Moves the binding source back to the first row after every cell of row j has been
            ' read. Doing this earlier would change the current row.
            TelNetBindingSource.MoveFirst()
        Catch ex As Exception
            ' Any other exception in the transfer is logged along with the values parsed so far.
            ' The method then goes on to reset TimerKenRef.
            Module1.ErrRight("★　「（TELNET) DBG ｸﾘｯｸ」で過去の登録データに解析できないデータがありました。" & vbCrLf &
                        "KEN_Text=[" & KEN_Text & "]" & "  DATA_msg=[" & DATA_msg & "]  DATA_mode=[" & DATA_mode & "]" &
                        "  IoTA_memo=" & IoTA_memo & vbCrLf &
                        "    " & vbCrLf & "    " & ex.Message)
            Tbox.Msg1("★　「（TELNET) DBG ｸﾘｯｸ」で過去の登録データに解析できないデータがありました。" & vbCrLf &
                        "KEN_Text=[" & KEN_Text & "]" & "  DATA_msg=[" & DATA_msg & "]  DATA_mode=[" & DATA_mode & "]" &
                        "  IoTA_memo=" & IoTA_memo & vbCrLf &
                        "    " & vbCrLf & "    " & ex.Message)
        End Try
        ' Runs after a successful transfer or after the general error handler. It is skipped only
        ' by the early return on an ArgumentException in the field-copy step.
        TimerKenRef = 0
    End Sub
End Class
