''' <summary>
''' Tool window over Main's HAMLOG data: date-range search, duplicate check, the Club Log upload
''' date, and the WAS views and counts. Its state lives in Main, DormeLio and Module1, not in fields
''' here.
''' </summary>
Public Class Work
    ''' <summary>
    ''' Restores the saved window position and the four upload dates, lays out the three overlapping
    ''' text views and refills them. Any failure is reported through Tbox.Msg1 and Module1.ErrRight,
    ''' and the form is still flagged open afterwards.
    ''' </summary>
    Friend Sub Work_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            'フォームの表示位置を手動で設定する 
            Me.StartPosition = FormStartPosition.Manual
            ' StartPosition is set to Manual so the Location assigned further down is the one the
            ' form keeps.
            Me.Show()
            Me.TopMost = True
            'フォーム位置取得
            Dim locateXwk, locateYwk As Integer
            ' Each setting is a row of DormeLio's Kankyou grid, found by its Koumoku value, with
            ' the value in column 2. A missing key makes Find return -1, and the Item call then
            ' throws into the Catch, which leaves the rest of this setup undone.
            Dim IX_WK As Integer = DormeLio.KankyouBindingSource.Find("Koumoku", "WorkGamn_X")
            locateXwk = DormeLio.KankyouDataGridView.Item(2, IX_WK).Value
            Dim IY_WK As Integer = DormeLio.KankyouBindingSource.Find("Koumoku", "WorkGamn_Y")
            locateYwk = DormeLio.KankyouDataGridView.Item(2, IY_WK).Value
            Me.Location = New Point(locateXwk, locateYwk)
            ' KanRead leaves its result in Module1.KanReDt, and each following call overwrites it,
            ' so every label has to be filled directly after its own read.
            Call KanRead("C_LOG_Update")
            Labbel_Kankyou.Text = Module1.KanReDt
            Call KanRead("LoTW_Update")
            Label_Lotw.Text = Module1.KanReDt
            Call KanRead("E_QSL_Update")
            Label_Eqsl.Text = Module1.KanReDt
            Call KanRead("G_QSL_Update")
            Label_Gqsl.Text = Module1.KanReDt
            Me.TopMost = True
            ' When Main's WAS option is active, the WAS USA button gets focus and Main's WAS group
            ' is raised.
            If Main.Radio_WAS.Checked = True Then
                Me.ActiveControl = But_WAS_USA
                Main.Group_WAS.BringToFront()
            End If
            'デフォルト画面大きさ
            Text_WAS.Location = New Point(142, 30)
            ' The three views share one position and width, so z-order alone decides which one is
            ' visible. The radio handler and the buttons below switch it with BringToFront and
            ' SendToBack.
            Text_WAS.Width = 658
            Text_FtInput.Location = New Point(142, 30)
            Text_FtInput.Width = 658
            Text_LOTW.Location = New Point(142, 30)
            Text_LOTW.Width = 658
            ' Setting Checked here does not raise Click, which is the event
            ' Radio_WAS_CheckedChanged handles, so no view is re-stacked by this line. The start
            ' date below defaults to thirty days before now in yyyy/MM/dd form. Module1.WasMemory
            ' slots 0, 1 and 2 give the WAS, LOTW and FT views their text back, in that order.
            Radio_WAS.Checked = True

            'ワークフォームの起動時には１ヶ月前を設定
            Date_Start.Text = Format(DateAdd(DateInterval.Day, -30, Now), "yyyy/MM/dd").ToString
            Text_WAS.Text = Module1.WasMemory(0)
            Text_LOTW.Text = Module1.WasMemory(1)
            Text_FtInput.Text = Module1.WasMemory(2)
        Catch ex As Exception
            Tbox.Msg1("「ワークフォーム起動」で次のエラーが発生しました。 => " & ex.Message)
            Call Module1.ErrRight("★　「フォームへのテキストデータ受け取り」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        ' Slot 18 of Module1.FormOnOff marks this form as open. It is set even when the setup
        ' above failed, and the closing handler clears it first.
        Module1.FormOnOff(18) = "1"
    End Sub
    ''' <summary>
    ''' Runs on FormClosing. It clears the open flag, can extend Module1's shared filter text, and
    ''' saves the window position under the same keys Work_Load reads.
    ''' </summary>
    Friend Sub But_End_Click(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            Module1.FormOnOff(18) = ""
            '期間取得　有の場合
            If Main.Check_Siborikomi.Checked = True Then
                ' Only the first ten characters, the date part, of each picker are used. The
                ' clause ends in " And ", so KyouyuDT(0) is left with an open condition for more
                ' text to follow.
                KyouyuDT(0) &= "DateTime >= '" & Mid(Date_Start.Text, 1, 10) & "' AND DateTime <= '" & Mid(Date_End.Text, 1, 10) & "*' And "
            End If
            Dim X_WK As Integer
            Dim Y_WK As Integer
            X_WK = Me.Location.X
            Y_WK = Me.Location.Y
            ' KanEdit stores each coordinate under the key Work_Load looks up, so the next opening
            ' restores this position.
            KanEdit(X_WK, "WorkGamn_X", "1", "")
            KanEdit(Y_WK, "WorkGamn_Y", "1", "")
            Me.Hide()
        Catch ex As Exception
            Tbox.Msg1("「ワークフォーム終了時の処理」で次のエラーが発生しました。 => " & ex.Message)
            Call Module1.ErrRight("★　「ワークフォーム終了時の処理」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filters Main's HAMLOG rows to the range from start date plus time to end date plus time, and
    ''' shows the count. Example: start yyyy/MM/dd with 09:00 and end with 21:00 keeps rows from
    ''' 09:00 on the first day up to 21:00 on the last.
    ''' </summary>
    Private Sub But_Ken_Click(sender As Object, e As EventArgs) Handles But_Ken.Click
        Try
            Dim IX As Integer
            ' The old filter is cleared first so the count reflects only this range.
            Main.HAMLOGBindingSource.RemoveFilter()
            Main.HAMLOGBindingSource.Filter = "DateTime >= '" & Date_Start.Text & " " & Text_Stime.Text & "' And " &
                    "DateTime <= '" & Mid(Date_End.Text, 1, 10) & " " & Text_Etime.Text & "'"
            IX = Main.HAMLOGBindingSource.Count
            ' With no match the filter is dropped again, so Main's grid goes back to showing every
            ' row, and the label reads zero.
            If IX < 1 Then
                Label_WorkKensu.Text = "[ 0 ]"
                Main.HAMLOGBindingSource.RemoveFilter()
                Module1.Voice("対象データがありません")
            Else
                Label_WorkKensu.Text = "[ " & IX & " ]"
            End If
            ' The notification is a file named by Module1.Sound(10) in the Windows media folder.
            ' It plays in the background without blocking the form.
            My.Computer.Audio.Play("c:\windows\media\" & Module1.Sound(10), AudioPlayMode.Background)
        Catch ex As Exception
            Tbox.Msg1("「ワークフォーム検索時の処理」で次のエラーが発生しました。 => " & ex.Message)
            Call Module1.ErrRight("★　「ワークフォーム検索時の処理」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Finds duplicate QSOs in the date range. It sorts so that identical records sit next to each
    ''' other, then compares each grid row with the row before it. Duplicates can be flagged and
    ''' deleted, and both lists are written to MSG.TXT.
    ''' </summary>
    Private Sub But_Dupe_CHK_Click(sender As Object, e As EventArgs) Handles But_Dupe_CHK.Click
        Dim DupeNo As String = ""
        Dim DupeMSG2, Mode, FRQ As String
        Dim DupeW As String
        Dim DupeC As String

        Dim k, L, m, n As String
        Dim MAX_LINE As Integer
        Dim KENSU As Integer
        Try
            ' Only the first ten characters, the date part, of each picker go into the filter.
            Main.HAMLOGBindingSource.RemoveFilter()
            Main.HAMLOGBindingSource.Filter = "DateTime >= '" & Mid(Date_Start.Text, 1, 10) & "' AND " & "DateTime <= '" &
                    Mid(Date_End.Text, 1, 10) & "*'"
            ' Sorting by Callsign and then DateTime descending keeps each callsign's rows together
            ' and puts equal timestamps next to each other. The single previous-row comparison
            ' below relies on that order.
            Main.HAMLOGBindingSource.Sort = "Callsign,DateTime DESC"
            MAX_LINE = Main.HAMLOGBindingSource.Count - 1
            ' An empty range leaves by Return from inside the Try, so the closing voice message at
            ' the end is not spoken.
            If MAX_LINE < 0 Then
                Main.HAMLOGBindingSource.RemoveFilter()
                Module1.Voice("チェック対象のデータがありません")
                Return
            End If
            Tbox.Pbar("デュープチェック")
            ' k, L, m and n hold the callsign, date-time, mode and frequency of the previous row,
            ' from grid columns 1 to 4. Row 0 has no predecessor and always counts as normal.
            k = Main.HAMLOGDataGridView.Item(1, 0).Value.ToString
            L = Main.HAMLOGDataGridView.Item(2, 0).Value.ToString
            m = Main.HAMLOGDataGridView.Item(3, 0).Value.ToString
            n = Main.HAMLOGDataGridView.Item(4, 0).Value.ToString
            DupeMSG2 = "コールサイン=[" & LSet(k, 15) & "]  日時=[" & L & "]  モード=[" & LSet(m, 4) & "]  周波数=[" & n & "]" & vbCrLf
            Tbox.P_Bar.Maximum = MAX_LINE + 1
            ' Example: rows A 10:00 FT8 14.074, A 10:00 FT8 14.074, A 09:00 FT8 14.074. Row 1 is a
            ' duplicate of row 0, and row 2 is normal because its time differs. A third identical
            ' copy would also be a duplicate, since the comparison always moves on to the row just
            ' before.
            For II As Integer = 1 To MAX_LINE
                Tbox.P_Bar.Value = II + 1
                DupeC = Main.HAMLOGDataGridView.Item(1, II).Value.ToString
                DupeW = Main.HAMLOGDataGridView.Item(2, II).Value.ToString
                Mode = Main.HAMLOGDataGridView.Item(3, II).Value.ToString
                FRQ = Main.HAMLOGDataGridView.Item(4, II).Value.ToString
                ' All four fields must match. A row with the same callsign that differs in time,
                ' mode or frequency is listed as normal.
                If k = DupeC Then
                    If L = DupeW And m = Mode And n = FRQ Then
                        DupeNo &= "コールサイン=[" & LSet(DupeC, 15) & "]  日時=[" & DupeW & "]  モード=[" & LSet(Mode, 4) & "]  周波数=[" & FRQ & "]" & vbCrLf
                        ' With deletion enabled the row is only marked in grid column 31 here.
                        ' Rows are removed after the loop, so the indexes this loop walks stay
                        ' valid.
                        If Check_Del_Chk.Checked = True Then
                            Main.HAMLOGDataGridView.Item(31, II).Value = "Delete"   '編集欄に　”Delete"           
                        End If
                    Else
                        'コール➡　交信時間が一致しない場合
                        DupeMSG2 &= "コールサイン=[" & LSet(DupeC, 15) & "]  日時=[" & DupeW & "]  モード=[" & LSet(Mode, 4) & "]  周波数=[" & FRQ & "]" & vbCrLf
                    End If
                Else
                    'コール➡　が一致しない場合
                    DupeMSG2 &= "コールサイン=[" & LSet(DupeC, 15) & "]  日時=[" & DupeW & "]  モード=[" & LSet(Mode, 4) & "]  周波数=[" & FRQ & "]" & vbCrLf
                End If
                'コール➡　変数保存
                k = Main.HAMLOGDataGridView.Item(1, II).Value.ToString
                L = Main.HAMLOGDataGridView.Item(2, II).Value.ToString
                m = Main.HAMLOGDataGridView.Item(3, II).Value.ToString
                n = Main.HAMLOGDataGridView.Item(4, II).Value.ToString
            Next
            Tbox.Close()
            'デュープ欄に　”Delete"が記入されていたら削除実行
            If Check_Del_Chk.Checked = True Then
                ' The marked rows are selected by YOBI2 containing Delete; this filter replaces
                ' the date filter.
                Main.HAMLOGBindingSource.Filter = "YOBI2 LIKE '*Delete*'"
                MAX_LINE = Main.HAMLOGBindingSource.Count - 1
                Tbox.P_Bar.Maximum = MAX_LINE + 1
                For II As Integer = 0 To MAX_LINE

                    ' Each pass removes the first row of the Delete filter, which the count came
                    ' from.
                    Main.HAMLOGBindingSource.RemoveAt(0)
                    KENSU = KENSU + 1
                Next
                Main.MainAllDbUpdate("デュープチェック")
                Main.HAMLOGBindingSource.RemoveFilter()
                ' KENSU equals the number of rows the Delete filter matched; for example, two
                ' marked rows give 2.
                Label_KENSU.Text = "デュープ（削除）件数 ＝ " & KENSU.ToString
            End If
            Tbox.Close()
            ' MSG.TXT in the main folder is overwritten on each run, in Shift_JIS. With
            ' Check_OllList checked, the normal rows follow the duplicate list; otherwise only the
            ' duplicates are written.
            Dim msgFileNa As String = JALVOLIN_MainDir & "\MSG.TXT"
            Using sw1 As New System.IO.StreamWriter(msgFileNa, False, System.Text.Encoding.GetEncoding("shift_jis"))
                If Check_OllList.Checked = True Then
                    sw1.WriteLine("デュープデータ" & vbCrLf & DupeNo & vbCrLf & "正常データ" & vbCrLf & DupeMSG2)
                Else
                    sw1.WriteLine("デュープデータ" & vbCrLf & DupeNo)
                End If
            End Using
        Catch ex As Exception
            Tbox.Msg1("「デュープチェック」で次のエラーが発生しました。 => " & ex.Message)
            Call Module1.ErrRight("★　「デュープチェック」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        ' The finishing voice also runs after an error, since the Catch does not leave the method.
        Module1.Voice("終了しました")
    End Sub

    ''' <summary>
    ''' Resets both times to 00:00. A search by But_Ken then starts at midnight on the start day and
    ''' stops at midnight at the start of the end day.
    ''' </summary>
    Private Sub But_Cls_Click(sender As Object, e As EventArgs) Handles But_Cls.Click
        Text_Stime.Text = "00:00"
        Text_Etime.Text = "00:00"
    End Sub

    ''' <summary>
    ''' Copies the date-time of Main's current grid row, column 2, into the start date and start
    ''' time fields.
    ''' </summary>
    Private Sub But_Sin_Click(sender As Object, e As EventArgs) Handles But_Sin.Click
        Try
            Dim IX As Integer
            Dim IR As String
            IX = Main.HAMLOGDataGridView.CurrentCell.RowIndex
            IR = Main.HAMLOGDataGridView.Item(2, IX).Value.ToString
            ' Characters from 12 on, after the date and its separating space, are the time;
            ' characters 1-10 are the date. For example, yyyy/MM/dd HH:mm gives HH:mm. With no
            ' current cell the exception goes to the Catch.
            Text_Stime.Text = Mid(IR, 12)
            Date_Start.Value = Mid(IR, 1, 10)
        Catch ex As Exception
            Tbox.Msg1("「日時取込」でエラーが発生しました。 => " & ex.Message)
            Call Module1.ErrRight("★　「日時取込」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as But_Sin_Click, but fills the end date and end time from the current row.
    ''' </summary>
    Private Sub But_Ein_Click(sender As Object, e As EventArgs) Handles But_Ein.Click
        Try
            Dim IX As Integer
            Dim IR As String
            IX = Main.HAMLOGDataGridView.CurrentCell.RowIndex
            IR = Main.HAMLOGDataGridView.Item(2, IX).Value.ToString
            Text_Etime.Text = Mid(IR, 12)
            Date_End.Value = Mid(IR, 1, 10)
        Catch ex As Exception
            Tbox.Msg1("「日時取込－２」でエラーが発生しました。 => " & ex.Message)
            Call Module1.ErrRight("★　「日時取込－２」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the date manual PDF by starting its web address as a process. A failure is shown to
    ''' the user and logged.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles But_HELP.Click
        Try
            Using exp As New Process
                exp.StartInfo.FileName = "https://manual.example/docs/日時マニアル.pdf"
                'startメソッドでProcessを起動
                exp.Start()
            End Using
        Catch ex As Exception
            Tbox.Msg1("［ https://manual.example/docs/日時マニアル.pdf ］ をオープンできませんでした。" & vbCrLf & ex.Message)
            Call Module1.ErrRight("★　「日時マニアル.pdf」オープンで次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the log for Club Log and opens its upload page. It then offers to record the end
    ''' date and time as the last upload date.
    ''' </summary>
    Private Sub But_ClubTX_Click(sender As Object, e As EventArgs) Handles But_ClubTX.Click
        Try
            ' The ADIF5 option on Main is selected before ADIF_Export runs with C_LOG as the
            ' export kind.
            Main.Radio_ADIF5.Checked = True
            Main.ADIF_Export("C_LOG")
            Module1.Voice("作成しましたので送信してください")
            Using exp As New Process
                exp.StartInfo.FileName = "https://clublog.org/upload_html5.php"
                'startメソッドでProcessを起動
                exp.Start()
            End Using
            ' The proposed stamp is the end picker text plus the end time, the same value
            ' But_KanDateUP stores. OK stores it under C_LOG_Update and hides the form; Cancel
            ' changes nothing.
            Dim result As DialogResult = MessageBox.Show("年月日を［ " & Date_End.Text & " " & Text_Etime.Text & " ］に書き換えますか？", "書換確認",
                               MessageBoxButtons.OKCancel,
                               MessageBoxIcon.Question)
            If result = DialogResult.OK Then
                KanEdit(Date_End.Text & " " & Text_Etime.Text, "C_LOG_Update", "1", "")
                Module1.Voice("修正しました")
                Me.Hide()
            Else
                Module1.Voice("キャンセルしました")
                '何もしない
            End If

        Catch ex As Exception
            Call Module1.ErrRight("★　「クラブログ作成・送信」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
            Tbox.Msg1("クラブログ作成・送信でエラーがありました。" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the end date and time as C_LOG_Update, then reads it back through KanRead so the
    ''' label shows the stored value.
    ''' </summary>
    Private Sub But_KanDateUP_Click(sender As Object, e As EventArgs) Handles But_KanDateUP.Click
        Try
            KanEdit(Date_End.Text & " " & Text_Etime.Text, "C_LOG_Update", "1", "")
            KanRead("C_LOG_Update")
            Labbel_Kankyou.Text = KanReDt
            Module1.Voice("修正しました")
        Catch ex As Exception
            Tbox.Msg1("環境へ登録でエラーがありました。" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Filters Main's HAMLOG rows to the date range, keeping records whose MEMO2 contains STATE=
    ''' and whose LoTW_R starts with R. But_NewChk_Click_1 also calls this handler with Nothing
    ''' arguments.
    ''' </summary>
    Private Sub But_WAS_USA_Click(sender As Object, e As EventArgs) Handles But_WAS_USA.Click
        ' Both picker texts must be non-blank; otherwise a message is shown and no filter is set.
        If Len(Trim(Date_Start.Text)) < 1 Or Len(Trim(Date_End.Text)) < 1 Then
            MessageBox.Show("中央の日付に期間を正しく入力して下さい。")
            Exit Sub
        End If
        Try
            ' Assigning Filter replaces any earlier filter, so no RemoveFilter call is needed
            ' first.
            Main.HAMLOGBindingSource.Filter = "DateTime >= '" & Date_Start.Text & "*' And " &
            "DateTime <= '" & Date_End.Text & "*' And MEMO2 LIKE '*STATE=*' And LoTW_R LIKE 'R*'"
        Catch ex As Exception
            MessageBox.Show("次により検索に失敗しました。（エラー状況自動報告済）" & vbCrLf & ex.Message)
            Call Module1.ErrRight("★　「複合検索実施 2」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles a click in any of the three views. It takes the word under the caret as a callsign,
    ''' copies it to the clipboard and runs Main's call search on it. The checked radio button
    ''' decides which view is read.
    ''' </summary>
    Private Sub Text_LOTW_Click(sender As Object, e As EventArgs) Handles Text_WAS.Click, Text_LOTW.Click, Text_FtInput.Click
        Dim IX, IR As Integer
        Dim KIJUN As Integer
        Dim J_CAL As String
        Dim MAE, USAN As String
        Dim PIT_CAL As String = ""   'コールピッチ

        FtInput_JobNo = ""  'FT 取込とWAS検索ボタンの区別
        If Radio_LOTW.Checked = True Then
            ' IX is the caret end position in the whole text, and KIJUN is the index where the
            ' caret's line begins. IX - KIJUN is therefore the caret offset within the line.
            IX = Text_LOTW.SelectionStart + Text_LOTW.SelectionLength
            IR = Text_LOTW.GetLineFromCharIndex(IX) + 1
            KIJUN = Text_LOTW.GetFirstCharIndexOfCurrentLine()
        ElseIf Radio_FtInput.Checked = True Then
            IX = Text_FtInput.SelectionStart + Text_FtInput.SelectionLength
            IR = Text_FtInput.GetLineFromCharIndex(IX) + 1
            KIJUN = Text_FtInput.GetFirstCharIndexOfCurrentLine()
        Else
            IX = Text_WAS.SelectionStart + Text_WAS.SelectionLength
            IR = Text_WAS.GetLineFromCharIndex(IX) + 1
            KIJUN = Text_WAS.GetFirstCharIndexOfCurrentLine()
        End If
        Try
            ' Main.Junbi_Work_CLS runs before anything is read from the view.
            Main.Junbi_Work_CLS()
            J_CAL = ""
            If Radio_LOTW.Checked = True Then
                If IX < 20 Then
                    J_CAL = Mid(Text_LOTW.Text, 3, IX + 10)
                Else
                    J_CAL = Mid(Text_LOTW.Text, IX - 20, IX + 10)
                End If
            ElseIf Radio_FtInput.Checked = True Then
                If IX < 20 Then
                    J_CAL = Mid(Text_FtInput.Text, 3, IX + 10)
                Else
                    J_CAL = Mid(Text_FtInput.Text, IX - 20, IX + 10)
                End If
            Else
                If IX < 20 Then
                    J_CAL = Mid(Text_WAS.Text, 3, IX + 15)
                Else
                    J_CAL = Mid(Text_WAS.Text, IX - 20, IX + 15)
                End If
            End If
            ' In the LOTW view the line is selected from its start for 31 characters. This matches
            ' the layout But_NewChk_Click_1 writes: callsign in 1-17, frequency from 18, mode from
            ' 28.
            If Radio_LOTW.Checked = True Then
                Text_LOTW.SelectionStart = KIJUN
                Text_LOTW.SelectionLength = 31
                PIT_CAL = UCase(Text_LOTW.SelectedText)
                ' Frequency is characters 18-25 of the line. WAS_Zone_FREND(0) keeps it up to and
                ' including the dot, so 14.074 gives 14. The callsign is everything before the
                ' first space.
                Main.Text_FRQ.Text = Mid(PIT_CAL, 18, 8)
                WAS_Zone_FREND(0) = Mid(Main.Text_FRQ.Text, 1, InStr(Main.Text_FRQ.Text, "."))  '周波数
                WAS_Zone_FREND(1) = Mid(PIT_CAL, 28, 3) 'モード
                WAS_Zone_FREND(2) = ""
                ' If the selection has no space, InStr gives 0 and Mid gets a length of -1. That
                ' throws, so the click ends in the Catch message.
                WAS_Zone_FREND(3) = Mid(PIT_CAL, 1, InStr(PIT_CAL, " ") - 1)
                Main.Text_CAL.Text = WAS_Zone_FREND(3)
                WAS_Zone_FREND(4) = ""
            ElseIf Radio_FtInput.Checked = True Then
                Text_FtInput.SelectionStart = KIJUN
                ' The FT view reads only the first 12 characters of the line and sets no frequency
                ' or mode.
                Text_FtInput.SelectionLength = 12
                PIT_CAL = UCase(Text_FtInput.SelectedText)
            Else
                Text_WAS.SelectionStart = KIJUN
                ' The WAS view selects 28 characters and parses frequency, mode and callsign the
                ' same way as the LOTW branch.
                Text_WAS.SelectionLength = 28
                PIT_CAL = UCase(Text_WAS.SelectedText)
                Main.Text_FRQ.Text = Mid(PIT_CAL, 18, 8)
                WAS_Zone_FREND(0) = Mid(Main.Text_FRQ.Text, 1, InStr(Main.Text_FRQ.Text, "."))  '周波数
                WAS_Zone_FREND(1) = Mid(PIT_CAL, 28, 3) 'モード
                WAS_Zone_FREND(2) = ""
                WAS_Zone_FREND(3) = Mid(PIT_CAL, 1, InStr(PIT_CAL, " ") - 1)
                Main.Text_CAL.Text = WAS_Zone_FREND(3)
                WAS_Zone_FREND(4) = ""
            End If

            MAE = ""
            ' MAE is the part of the word before the caret. A caret at the line start (offset 0)
            ' is handled here because Mid throws on a start of 0.
            If IX - KIJUN < 1 Then
                MAE = " "
            Else
                ' A space just before the caret means the caret begins a new word, so nothing from
                ' before it is kept.
                If Mid(PIT_CAL, IX - KIJUN, 1) = " " Then
                    MAE = " "
                Else
                    MAE = Trim(Mid(PIT_CAL, 1, IX - KIJUN))
                End If
            End If
            'IX =カーソル位置
            USAN = Mid(PIT_CAL, IX - KIJUN + 1)
            ' USAN is the rest of the word, from the caret to the next space. Example: in a line
            ' K1ABC followed by spaces, with the caret after K1A (offset 3), MAE is K1A, USAN is
            ' BC, and the joined callsign is K1ABC.
            USAN = Trim(Mid(USAN, 1, InStr(USAN, " ")))
            ' When MAE holds several words, only the last one, after the final space, is kept. A
            ' lone space from above trims to empty.
            If InStr(MAE, " ") > 0 Then MAE = Trim(Mid(MAE, InStrRev(MAE, " ") + 0))
            If InStr(USAN, " ") > 0 Then USAN = Trim(Strings.Left(USAN, InStr(USAN, " ")))
            PIT_CAL = MAE & USAN
            Dim ZS_SI3 As String
            ZS_SI3 = "<...>"
            ' The literal <...> is removed from the result before it is used.
            PIT_CAL = Replace(PIT_CAL, ZS_SI3, "")
            My.Computer.Clipboard.Clear()
            My.Computer.Clipboard.SetText(PIT_CAL)
            Text_MSG.Text = "クリップボードに［" & PIT_CAL & "］を貼り付けました。" & vbCrLf _
                            & "検索結果はメイン画面の「ＷＡＳ欄」この画面の「ＷＡＳ画面の最上位」に表示、" & vbCrLf _
                            & " [W]＝既表示済、[ ]＝初表示"
            ' Main.Text_CAL gets the joined callsign, replacing the first-word value set above,
            ' before Main.CallKensaku searches for it.
            Main.Text_CAL.Text = PIT_CAL
            Main.CallKensaku()
        Catch ex As Exception
            Call Module1.Voice("コール－サイン取り込み失敗")
            Text_MSG.Text = "コール－サイン取り込み失敗" & vbCrLf &
                   "コールサイン部分をクリックしてください。"
        End Try
        ' The sound plays whether the pickup worked or not.
        My.Computer.Audio.Play("c:\windows\media\" & Module1.Sound(10), AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Empties the view shown by the checked radio button; for WAS it also raises Main's WAS group.
    ''' </summary>
    Private Sub But_WAS_CLEAR_Click(sender As Object, e As EventArgs) Handles But_WAS_CLEAR.Click
        If Radio_LOTW.Checked = True Then
            Text_LOTW.Text = ""
        ElseIf Radio_WAS.Checked = True Then
            Text_WAS.Text = ""
            Main.Group_WAS.BringToFront()
        Else
            Text_FtInput.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Handles Click of all three radio buttons. It re-stacks the overlapping views so the checked
    ''' one is on top, with a matching column header and help text.
    ''' </summary>
    Private Sub Radio_WAS_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_WAS.Click, Radio_LOTW.Click, Radio_FtInput.Click
        If Radio_LOTW.Checked = True Then
            ' An empty LOTW view runs Main.WAS_Kensaku first, and Radio_LOTW is checked again
            ' after that call.
            If Text_LOTW.Text = "" Then
                Text_MSG.Text = "ＬＯＴＷからＭＳＧ．ＴＸＴへ取り込んだＵＳＡのデータです。" & vbCrLf &
                "ニューデータの判定にはコールサイン部分をクリックしてください。" & vbCrLf &
                "ＷＡＳ健作テキストに表示されます。" & vbCrLf &
                "［MSG.TXT］から削除済の場合はＬＯＴＷ取込直後に実施してください。"
                Call Main.WAS_Kensaku("ラジオボタン、クリック or チェンジ")
                Radio_LOTW.Checked = True
            End If
            Text_WAS.SendToBack()
            Text_LOTW.BringToFront()
            Text_WAS_Label.Text = ""
            Text_MSG.Text = "ＬＯＴＷからの取り込みデータを表示" & vbCrLf _
                & "コールサインの部分をクリックでメインＷＡＳ欄に表示" & vbCrLf _
                & "［MSG.TXT］が書き換わっている場合には未表示、この場合確認するには再度、ＬＯＴＷからの取込実施が必要"
        ElseIf Radio_WAS.Checked = True Then
            Main.Group_WAS.BringToFront()
            Text_LOTW.SendToBack()
            Text_WAS.BringToFront()
            ' The header spacing lines up with the WAS view: callsign, frequency, mode, the M S C
            ' D marks and the ten band columns.
            Text_WAS_Label.Text = "WAS  ｺｰﾙｻｲﾝ    周波数  ﾓｰﾄﾞ  M S C D   19  35   7  10  14  18  21  24  28  50  "
            Text_MSG.Text = "ＷＡＳ対象検索履歴：（メイン画面にも検索結果表示）" & vbCrLf &
            "コールサイン部分クリックでメイン画面にて検索" & vbCrLf &
            "[*]ニュー、[R]交信済、[ ]未更新、" & vbCrLf &
            "最新の検索が最上位に表示され、重複データは削除されます。"
        ElseIf Radio_FtInput.Checked = True Then
            Text_LOTW.SendToBack()
            Text_FtInput.BringToFront()
            Text_WAS_Label.Text = "     ｺｰﾙｻｲﾝ    周波数   （先頭記号：W=表示済、ｽﾍﾟｰｽ=初表示）"
            Text_MSG.Text = "ＦＴ画面からの取り込みデータを表示" & vbCrLf &
            "ＷＡＳ対象のデータを取り込みます。" & vbCrLf &
            "✅ＦＴ取込の場合のみ実施されます。"
        End If
    End Sub

    ''' <summary>
    ''' Tallies was.csv from the main folder. For every state line (one containing parentheses) it
    ''' counts, per mode and band column, cells longer than one character and cells that are exactly
    ''' T. Both rows of totals go into the FT view.
    ''' </summary>
    Private Sub But_COUNT_Click(sender As Object, e As EventArgs) Handles But_COUNT.Click
        If System.IO.File.Exists(Module1.JALVOLIN_MainDir & "\was.csv") = False Then
            Text_MSG.Text = "ＷＡＳテキストがありません。"
            Return
        End If
        ' The table is written only in the Radio_FtInput branch, which this selection sets up.
        Radio_FtInput.Checked = True

        ' WkCount(i, 0) counts cells longer than one character, and WkCount(i, 1) counts cells
        ' equal to T. Index 0 counts state lines, 1-4 the MIX, CW, FON and DIG columns, and 5-14
        ' the ten band columns in header order.
        Dim WkCount(14, 1) As Integer
        Try

            Using sr As New System.IO.StreamReader _
                         (Module1.JALVOLIN_MainDir & "\was.csv", System.Text.Encoding.GetEncoding("Shift-JIS"))
                Dim FileData As String
                Do While sr.Peek() >= 0
                    FileData = sr.ReadLine()
                    If InStr(FileData, "(") > 0 And InStr(FileData, ")") > 0 Then
                        ' Empty fields become single spaces so that every field has content.
                        ' Longest runs go first because one Replace on ,,, yields , ,, and leaves
                        ' an adjacent pair behind. For example, ,,,, becomes , , , ,.
                        FileData = Replace(FileData, ",,,,,,,,,,,,,,", ", , , , , , , , , , , , , ,")
                        FileData = Replace(FileData, ",,,,,,,,,,,,,", ", , , , , , , , , , , , ,")
                        FileData = Replace(FileData, ",,,,,,,,,,,,", ", , , , , , , , , , , ,")
                        FileData = Replace(FileData, ",,,,,,,,,,,", ", , , , , , , , , , ,")
                        FileData = Replace(FileData, ",,,,,,,,,,", ", , , , , , , , , ,")
                        FileData = Replace(FileData, ",,,,,,,,,", ", , , , , , , , ,")
                        FileData = Replace(FileData, ",,,,,,,,", ", , , , , , , ,")
                        FileData = Replace(FileData, ",,,,,,,", ", , , , , , ,")
                        FileData = Replace(FileData, ",,,,,,", ", , , , , ,")
                        FileData = Replace(FileData, ",,,,,", ", , , , ,")
                        FileData = Replace(FileData, ",,,,", ", , , ,")
                        FileData = Replace(FileData, ",,,", ", , ,")
                        FileData = Replace(FileData, ",,", ", ,")
                        Dim MemX As String = FileData
                        If InStr(FileData, "(") > 0 And InStr(FileData, ")") > 0 Then
                            WkCount(0, 0) += 1
                            ' Fields start two characters after the closing parenthesis, skipping
                            ' it and the comma after it. For example, Alaska (AK),K1ABC,T,...
                            ' leaves K1ABC as MIX, counted in slot 0, and T as CW, counted in slot
                            ' 1.
                            MemX = Mid(FileData, InStr(FileData, ")") + 2)
                            Dim MIX As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(MIX) > 1 Then
                                WkCount(1, 0) += 1
                            ElseIf MIX = "T" Then
                                WkCount(1, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            ' Each step cuts the text after the next comma. A line with too few
                            ' commas makes InStr return 0 and Mid get a length of -1, which throws
                            ' into the Catch and stops the whole count.
                            Dim CW As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(CW) > 1 Then
                                WkCount(2, 0) += 1
                            ElseIf CW = "T" Then
                                WkCount(2, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            Dim FON As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(FON) > 1 Then
                                WkCount(3, 0) += 1
                            ElseIf FON = "T" Then
                                WkCount(3, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            Dim DIG As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(DIG) > 1 Then
                                WkCount(4, 0) += 1
                            ElseIf DIG = "T" Then
                                WkCount(4, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            Dim M19 As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            ' Only this column is trimmed before its length test.
                            If Len(Trim(M19)) > 1 Then
                                WkCount(5, 0) += 1
                            ElseIf M19 = "T" Then
                                WkCount(5, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            Dim M35 As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(M35) > 1 Then
                                WkCount(6, 0) += 1
                            ElseIf M35 = "T" Then
                                WkCount(6, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            Dim M7 As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(M7) > 1 Then
                                WkCount(7, 0) += 1
                            ElseIf M7 = "T" Then
                                WkCount(7, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            Dim M10 As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(M10) > 1 Then
                                WkCount(8, 0) += 1
                            ElseIf M10 = "T" Then
                                WkCount(8, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            Dim M14 As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(M14) > 1 Then
                                WkCount(9, 0) += 1
                            ElseIf M14 = "T" Then
                                WkCount(9, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            Dim M18 As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(M18) > 1 Then
                                WkCount(10, 0) += 1
                            ElseIf M18 = "T" Then
                                WkCount(10, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            Dim M21 As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(M21) > 1 Then
                                WkCount(11, 0) += 1
                            ElseIf M21 = "T" Then
                                WkCount(11, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            Dim M24 As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(M24) > 1 Then
                                WkCount(12, 0) += 1
                            ElseIf M24 = "T" Then
                                WkCount(12, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            Dim M28 As String = Mid(MemX, 1, InStr(MemX, ",") - 1)
                            If Len(M28) > 1 Then
                                WkCount(13, 0) += 1
                            ElseIf M28 = "T" Then
                                WkCount(13, 1) += 1
                            End If
                            MemX = Mid(MemX, InStr(MemX, ",") + 1)
                            ' The 50 column is the rest of the line after the last comma.
                            Dim M50 As String = MemX
                            If Len(M50) > 1 Then
                                WkCount(14, 0) += 1
                            ElseIf M50 = "T" Then
                                WkCount(14, 1) += 1
                            End If
                        End If
                    End If
                Loop
                If Radio_WAS.Checked = True Then
                    Text_WAS.SendToBack()
                    Text_FtInput.BringToFront()
                    Text_WAS_Label.Text = "表示のコールサインの部分をクリックでメインＷＡＳ欄に表示されます。  "
                ElseIf Radio_FtInput.Checked = True Then
                    Text_WAS_Label.Text = " TOTAL   MIX    CW     FON    DIG    19  35   7  10  14  18  21  24  28  50  "
                    ' Each count is right-aligned with RSet to the width of its header column, so
                    ' the first row lines up under TOTAL through 50.
                    Text_FtInput.Text = vbCrLf _
                        & RSet(WkCount(0, 0).ToString, 4) _
                        & RSet(WkCount(1, 0).ToString, 7) _
                        & RSet(WkCount(2, 0).ToString, 7) _
                        & RSet(WkCount(3, 0).ToString, 7) _
                        & RSet(WkCount(4, 0).ToString, 7) _
                        & RSet(WkCount(5, 0).ToString, 7) _
                        & RSet(WkCount(6, 0).ToString, 4) _
                        & RSet(WkCount(7, 0).ToString, 4) _
                        & RSet(WkCount(8, 0).ToString, 4) _
                        & RSet(WkCount(9, 0).ToString, 4) _
                        & RSet(WkCount(10, 0).ToString, 4) _
                        & RSet(WkCount(11, 0).ToString, 4) _
                        & RSet(WkCount(12, 0).ToString, 4) _
                        & RSet(WkCount(13, 0).ToString, 4) _
                        & RSet(WkCount(14, 0).ToString, 4) _
                        & vbCrLf & vbCrLf
                    ' The second row lists the T counts. It has no total, because WkCount(0, 1) is
                    ' never incremented.
                    Text_FtInput.Text &= "QSO(T)" _
                    & RSet(WkCount(1, 1).ToString, 5) _
                    & RSet(WkCount(2, 1).ToString, 7) _
                    & RSet(WkCount(3, 1).ToString, 7) _
                    & RSet(WkCount(4, 1).ToString, 7) _
                    & RSet(WkCount(5, 1).ToString, 7) _
                    & RSet(WkCount(6, 1).ToString, 4) _
                    & RSet(WkCount(7, 1).ToString, 4) _
                    & RSet(WkCount(8, 1).ToString, 4) _
                    & RSet(WkCount(9, 1).ToString, 4) _
                    & RSet(WkCount(10, 1).ToString, 4) _
                    & RSet(WkCount(11, 1).ToString, 4) _
                    & RSet(WkCount(12, 1).ToString, 4) _
                    & RSet(WkCount(13, 1).ToString, 4) _
                    & RSet(WkCount(14, 1).ToString, 4)
                    Text_FtInput.BringToFront()
                    Text_FtInput.ScrollToCaret()
                Else
                    Text_LOTW.SendToBack()
                    Text_FtInput.BringToFront()
                    Text_WAS_Label.Text = "WAS  ｺｰﾙｻｲﾝ    周波数  ﾓｰﾄﾞ  M S C D   19  35   7  10  14  18  21  24  28  50  "
                End If
            End Using
        Catch ex As Exception
            ' The file-in-use case is recognized by text in the exception message and only gets a
            ' hint to close was.csv. Other errors are also logged.
            If InStr(ex.Message, "別のプロセスで使用") > 0 Then
                Tbox.Msg1("★　「was.csv」で次のエラーがありました。 " & vbCrLf & "［was.csv］ファイルをクロースしてから検索をしてください。" & vbCrLf & ex.Message)
            Else
                Tbox.Msg1("★　「was.csv」で次のエラーがありました。 " & vbCrLf & ex.Message)
                Call Module1.ErrRight("★　「was.csv」で次のエラーがありました。 " & vbCrLf & ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs on both CheckedChanged and Click, so one mouse click runs it twice. When FormOnOff(16)
    ''' is empty, Telnet's But_DigtalNew_Click handler is invoked directly first.
    ''' </summary>
    Private Sub Check_FT_WAS_CheckedChanged(sender As Object, e As EventArgs) Handles Check_FT_WAS.CheckedChanged, Check_FT_WAS.Click
        If Module1.FormOnOff(16) = "" Then
            Telnet.But_DigtalNew_Click(Nothing, Nothing)
        End If
        ' Checked switches to the FT view and shows a red import caption. Unchecked restores the
        ' plain caption and black text.
        If Check_FT_WAS.Checked = True Then
            Text_WAS_Label.Text = "     ｺｰﾙｻｲﾝ    周波数  ﾓｰﾄﾞ  ＷＡＳ状況確認にはコールサインをクリック"
            Radio_FtInput.Checked = True
            Text_FtInput.BringToFront()
            Text_MSG.Text = "ＦＴ画面からの取り込みデータを表示" & vbCrLf &
"ＷＡＳ対象のデータのみを［✅ＦＴ取込］の場合にのみ取込" & vbCrLf &
"コールサインをクリックで［メインのＷＡＳ欄］［この画面のＷＡＳ履歴］で周波数・モード別に確認可能"
            Check_FT_WAS.Text = "FT 取込中"
            Check_FT_WAS.ForeColor = Color.Red
        Else
            Check_FT_WAS.Text = "FT 取込"
            Check_FT_WAS.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Creates TEST.XLSX in JALVOLIN_MainDir with the WAS header row and the 50 state names, and no
    ''' contact data. Column A and row 1 are filled yellow.
    ''' </summary>
    Private Sub But_NewXLSX_Click(sender As Object, e As EventArgs) Handles But_NewXLSX.Click
        ' The target path is built before the confirmation so the question can show it. Any answer
        ' but Yes stops before Excel is started.
        Dim NewXclX As String
        NewXclX = Module1.JALVOLIN_MainDir & "\TEST.XLSX"
        Dim result As DialogResult = MessageBox.Show("新しく［" & NewXclX & "］を作成を実施しますか？" & vbCrLf &
                   "（「ＭＩＸ～バンド別、ゾーン名」のみの記入で交信局名は入っていません。）" & vbCrLf &
                   "各自で投入する必要が有ります。" & vbCrLf &
                   "列幅、罫線、カラー等についてはこのボタン作成後に適宜修正してください。",
                   "作成確認",
                   MessageBoxButtons.YesNo,
                   MessageBoxIcon.Question)
        If result <> DialogResult.Yes Then
            Call Module1.Voice("終了しました")
            Exit Sub
        End If
        ' Excel is started through COM interop. The Finally below quits it and releases the sheet,
        ' book and application whether or not SaveAs succeeds.
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application()

        Dim xlBooks As Microsoft.Office.Interop.Excel.Workbooks
        xlBooks = xlApp.Workbooks
        Dim xlBook As Microsoft.Office.Interop.Excel.Workbook
        xlBook = xlBooks.Add
        Dim xlSheet As Microsoft.Office.Interop.Excel.Worksheet
        ' Sheet1 is looked up through the application, which resolves against the workbook just
        ' added, now the active one.
        xlSheet = xlApp.Worksheets("Sheet1")
        Dim r As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim Reccx As Integer
        Try
            Reccx = 1
            xlApp.Visible = False
            ' Row 1 holds 15 headers: the state column, four mode columns and ten band columns.
            xlSheet.Cells(Reccx, 1) = "US State"
            xlSheet.Cells(Reccx, 2) = "Mixed"
            xlSheet.Cells(Reccx, 3) = "CW"
            xlSheet.Cells(Reccx, 4) = "Phone"
            xlSheet.Cells(Reccx, 5) = "Digital"
            xlSheet.Cells(Reccx, 6) = "160M"
            xlSheet.Cells(Reccx, 7) = "80M"
            xlSheet.Cells(Reccx, 8) = "40M"
            xlSheet.Cells(Reccx, 9) = "30M"
            xlSheet.Cells(Reccx, 10) = "20M"
            xlSheet.Cells(Reccx, 11) = "17M"
            xlSheet.Cells(Reccx, 12) = "15M"
            xlSheet.Cells(Reccx, 13) = "12M"
            xlSheet.Cells(Reccx, 14) = "10M"
            xlSheet.Cells(Reccx, 15) = "6M"
            Reccx = Reccx + 1
            ' Rows 2 to 51 hold the 50 states in column A, one per row.
            xlSheet.Cells(2, 1) = "Alaska (AK)"
            xlSheet.Cells(3, 1) = "Alabama (AL)"
            xlSheet.Cells(4, 1) = "Arkansas (AR)"
            xlSheet.Cells(5, 1) = "Arizona (AZ)"
            xlSheet.Cells(6, 1) = "California (CA)"
            xlSheet.Cells(7, 1) = "Colorado (CO)"
            xlSheet.Cells(8, 1) = " Connecticut (CT)"
            xlSheet.Cells(9, 1) = "Delaware (DE)"
            xlSheet.Cells(10, 1) = "Florida (FL)"
            xlSheet.Cells(11, 1) = "Georgia (GA)"
            xlSheet.Cells(12, 1) = "Hawaii (HI)"
            xlSheet.Cells(13, 1) = "Iowa (IA)"
            xlSheet.Cells(14, 1) = "Idaho (ID)"
            xlSheet.Cells(15, 1) = "Illinois (IL)"
            xlSheet.Cells(16, 1) = "Indiana (IN)"
            xlSheet.Cells(17, 1) = "Kansas (KS)"
            xlSheet.Cells(18, 1) = "Kentucky (KY)"
            xlSheet.Cells(19, 1) = "Louisiana (LA)"
            xlSheet.Cells(20, 1) = "Massachusetts (MA)"
            xlSheet.Cells(21, 1) = "Maryland (MD)"
            xlSheet.Cells(22, 1) = "Maine (Me)"
            xlSheet.Cells(23, 1) = "Michigan (MI)"
            xlSheet.Cells(24, 1) = "Minnesota (MN)"
            xlSheet.Cells(25, 1) = "Missouri (MO)"
            xlSheet.Cells(26, 1) = "Mississippi (MS)"
            xlSheet.Cells(27, 1) = "Montana (MT)"
            xlSheet.Cells(28, 1) = "North Carolina (NC)"
            xlSheet.Cells(29, 1) = "North Dakota (ND)"
            xlSheet.Cells(30, 1) = "Nebraska (NE)"
            xlSheet.Cells(31, 1) = "New Hampshire (NH)"
            xlSheet.Cells(32, 1) = "New Jersey (NJ)"
            xlSheet.Cells(33, 1) = "New Mexico (NM)"
            xlSheet.Cells(34, 1) = "Nevada (NV)"
            xlSheet.Cells(35, 1) = "New York (NY)"
            xlSheet.Cells(36, 1) = "Ohio (OH)"
            xlSheet.Cells(37, 1) = "Oklahoma (OK)"
            xlSheet.Cells(38, 1) = "Oregon (Or)"
            xlSheet.Cells(39, 1) = "Pennsylvania (PA)"
            xlSheet.Cells(40, 1) = "Rhode Island (RI)"
            xlSheet.Cells(41, 1) = "South Carolina (SC)"
            xlSheet.Cells(42, 1) = "South Dakota (SD)"
            xlSheet.Cells(43, 1) = "Tennessee (TN)"
            xlSheet.Cells(44, 1) = "Texas (TX)"
            xlSheet.Cells(45, 1) = "Utah (UT)"
            xlSheet.Cells(46, 1) = "Virginia (VA)"
            xlSheet.Cells(47, 1) = "Vermont (VT)"
            xlSheet.Cells(48, 1) = "Washington (WA)"
            xlSheet.Cells(49, 1) = "Wisconsin (WI)"
            xlSheet.Cells(50, 1) = "West Virginia (WV)"
            xlSheet.Cells(51, 1) = "Wyoming (WY)"

            ' The header row A1:O1 and the state column A1:A51 get the same fill.
            r = xlSheet.Range(xlSheet.Cells(1, 1), xlSheet.Cells(1, 15))
            r.Interior.Color = RGB(255, 255, 0)
            r = xlSheet.Range(xlSheet.Cells(1, 1), xlSheet.Cells(51, 1))
            r.Interior.Color = RGB(255, 255, 0)


            ' SaveAs writes the workbook to NewXclX in the main folder.
            xlBook.SaveAs(NewXclX)
            Call Module1.Voice("終了しました")
        Catch ex As Exception
            Tbox.Msg1("★　「エクセルシート作成処理」でエラーがありました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        Finally
            ' Quit is in Finally so Excel is closed even when a step above throws.
            xlApp.Quit()
            If System.Runtime.InteropServices.Marshal.IsComObject(xlApp) Then
            System.Runtime.InteropServices.Marshal.ReleaseComObject(xlSheet)
            System.Runtime.InteropServices.Marshal.ReleaseComObject(xlBook)
            System.Runtime.InteropServices.Marshal.ReleaseComObject(xlApp)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Handles But_CSVtoTXT. It turns was.CSV on the desktop into a fixed-width text file, WAS.TXT,
    ''' beside it.
    ''' </summary>
    Private Sub But_NewChk_Click(sender As Object, e As EventArgs) Handles But_CSVtoTXT.Click
        Dim All_WAS As String = ""
        Dim csvX As String
        Dim II As Integer
        csvX = My.Computer.FileSystem.SpecialDirectories.Desktop & "\was.CSV"

        Try
            If System.IO.File.Exists(csvX) = False Then
                Text_MSG.Text = "［" & csvX & "］がありませんので中止しました。"
                Exit Sub
            End If
            ' Fields are split on commas, quoted fields are honored and spaces are kept; the file
            ' is read as Shift_JIS.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(csvX, System.Text.Encoding.GetEncoding("Shift_JIS"))
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                MyReader.HasFieldsEnclosedInQuotes = True
                MyReader.TrimWhiteSpace = False

                Do Until MyReader.EndOfData
                    Dim myRow() As String = MyReader.ReadFields()
                    For Each currentField As String In myRow
                        II = II + 1
                        ' The first field is padded or cut to 22 characters and every other field
                        ' to 10, so the columns line up. For example, Alaska (AK) becomes its 11
                        ' characters plus 11 spaces.
                        If II = 1 Then
                            All_WAS &= LSet(currentField, 22)
                        Else
                            All_WAS &= LSet(currentField, 10)
                        End If
                    Next
                    ' The counter restarts so the next row's first field again gets the wide
                    ' column.
                    II = 0
                    All_WAS &= vbCrLf
                Loop
            End Using
            ' WAS.TXT is overwritten, not appended.
            Using sw1 As New System.IO.StreamWriter _
                (My.Computer.FileSystem.SpecialDirectories.Desktop & "\WAS.TXT", False, System.Text.Encoding.GetEncoding("shift_jis"))
                sw1.WriteLine(All_WAS)
            End Using
        Catch ex As Exception
            If InStr(ex.Message, "別のプロセスで使用") > 0 Then
                Text_MSG.Text = "［" & csvX & "］がありませんので中止しました。" & vbCrLf & ex.Message
            Else
                ' The error report includes the text built so far, which ends at the last row that
                ' was processed.
                Tbox.Msg1("★　「was.csv」で次のエラーがありました。 " & vbCrLf & "All_WAS=" & vbCrLf & All_WAS & vbCrLf & ex.Message)
                Call Module1.ErrRight("★　「was.csv」で次のエラーがありました。 " & vbCrLf & "All_WAS=" & vbCrLf & All_WAS & vbCrLf & ex.Message)
            End If
        End Try
        Module1.Voice("終了しました")
    End Sub

    ''' <summary>
    ''' Bound to But_NewChk. Stops unless was.CSV is on the desktop. With Check_Toricomi unchecked
    ''' it applies the But_WAS_USA filter and lists the LoTW lines of MSG.TXT in the LOTW view; when
    ''' checked, nothing follows the file check.
    ''' </summary>
    Private Sub But_NewChk_Click_1(sender As Object, e As EventArgs) Handles But_NewChk.Click
        Dim csvX As String
        csvX = My.Computer.FileSystem.SpecialDirectories.Desktop & "\was.CSV"
        If System.IO.File.Exists(csvX) = False Then
            Text_MSG.Text = "［" & csvX & "］がありませんので中止しました。"
            Exit Sub
        End If

        ' WorkYMD(0) to (3) hold the date, callsign, mode and frequency of the current line.
        ' WorkYMD(4) collects the formatted lines for the LOTW view.
        Dim WorkYMD(4) As String
        Try

            If Check_Toricomi.Checked = False Then
                Call But_WAS_USA_Click(Nothing, Nothing)
            End If      ’レ＝期間指定
            If Check_Toricomi.Checked = False Then
                'LOTW取り込み
                Using sr As New System.IO.StreamReader _
                      (Module1.JALVOLIN_MainDir & "\MSG.TXT", System.Text.Encoding.GetEncoding("Shift-JIS"))
                    Do While sr.Peek() >= 0
                        Dim G As String
                        G = sr.ReadLine()
                        ' A line is taken when its first four characters, trimmed, pass
                        ' IsAllDigit2 and it contains the full-width Ｒ. Fields come from fixed
                        ' columns: callsign 9-18, date 24-33, frequency 42-44, mode 52-54.
                        If IsAllDigit2(Trim(Mid(G, 1, 4))) = True Then
                            If InStr(G, "Ｒ") > 0 Then
                                WorkYMD(0) = Mid(G, 24, 10)
                                WorkYMD(1) = Trim(Mid(G, 9, 10))
                                WorkYMD(2) = Trim(Mid(G, 52, 3))
                                WorkYMD(3) = Trim(Mid(G, 42, 3))
                                ' Each taken line goes to the LOTW view in the columns its click search
                                ' reads: callsign 1-17, frequency from 18, mode from 28, then the date.
                                WorkYMD(4) &= LSet(WorkYMD(1), 17) & LSet(WorkYMD(3), 10) & LSet(WorkYMD(2), 4) & WorkYMD(0) & vbCrLf
                            End If
                        End If
                    Loop
                End Using
                ' The view is replaced, not appended. Checking Radio_LOTW in code does not raise
                ' its Click handler, so the view is brought to the front here.
                Text_LOTW.Text = WorkYMD(4)
                Radio_LOTW.Checked = True
                Text_LOTW.BringToFront()
            Else

            End If
        Catch ex As Exception
            If InStr(ex.Message, "別のプロセスで使用") > 0 Then
                Text_MSG.Text = "［" & csvX & "］がありませんので中止しました。" & vbCrLf & ex.Message
            Else
                Tbox.Msg1("★　「was.csv」で次のエラーがありました。 " & vbCrLf & ex.Message)
                Call Module1.ErrRight("★　「was.csv」で次のエラーがありました。 " & vbCrLf & vbCrLf & ex.Message)
            End If
        End Try
        Module1.Voice("終了しました")
    End Sub

    ''' <summary>
    ''' Saves the three views to MSG.TXT. The first writer overwrites the file and the next two
    ''' append, so the file holds the WAS, LOTW and count sections in that order.
    ''' </summary>
    Private Sub But_Dt_RIGHT_Click(sender As Object, e As EventArgs) Handles But_Dt_RIGHT.Click
        Dim msgFx As String = JALVOLIN_MainDir & "\MSG.TXT"
        Try

            Using sw1 As New System.IO.StreamWriter(msgFx, False, System.Text.Encoding.GetEncoding("shift_jis"))
                ' Each section starts with a dashed title, and the WAS title carries the band
                ' header.
                sw1.WriteLine("-----  ＷＡＳ検索内容  -------------- 19  80   7  10  14  18  21  24  28  50  " & vbCrLf & Text_WAS.Text & vbCrLf & vbCrLf)
            End Using
            Using sw1 As New System.IO.StreamWriter(msgFx, True, System.Text.Encoding.GetEncoding("shift_jis"))
                sw1.WriteLine("-----  ＬＯＴＷチェック局抽出内容  -----" & vbCrLf & Text_LOTW.Text & vbCrLf & vbCrLf)
            End Using
            Using sw1 As New System.IO.StreamWriter(msgFx, True, System.Text.Encoding.GetEncoding("shift_jis"))
                sw1.WriteLine("-----  ＷＡＳカウント状況  -----" & vbCrLf & Text_FtInput.Text & vbCrLf & vbCrLf)
            End Using
        Catch ex As Exception
            Tbox.Msg1("★　「was.csv」で次のエラーがありました。 " & vbCrLf & ex.Message)
            Call Module1.ErrRight("★　「was.csv」で次のエラーがありました。 " & vbCrLf & vbCrLf & ex.Message)
        End Try
        Module1.Voice("出力しました")
    End Sub

    ''' <summary>
    ''' Checked lets the form go behind other windows; unchecked keeps it on top, as Work_Load sets
    ''' it.
    ''' </summary>
    Private Sub Check_Top_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Top.CheckedChanged
        If Check_Top.Checked = True Then
            Me.TopMost = False
        Else
            Me.TopMost = True
        End If
    End Sub
End Class
