' Partial form code for the telnet spot window: it keeps the telnet spot table and the
' expedition-station tally table, and forwards hotkeys to the main form. Spot rows are trimmed
' oldest-first to a count chosen in Combo_DEL. Tel_Setsuzoku_Chk closes the window when the newest
' spot is too old or no spots exist. Searches go through Txt_Find_OR, or a line scan of
' Text_TelnetMSG when Check_Memo is ticked. Text_KEN's colour is shared state: Aqua while the user
' is in the search box, which stops MyBase_KeyDown from raising the main form, and PaleGreen after
' a search runs.
Partial Class Telnet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds PD_cal to the expedition table unless it is blank or already listed. Every status line
    ''' is put in front of Text_TelnetMSG, so the newest message shows at the top.
    ''' </summary>
    Friend Sub Ped_App(ByVal PD_cal As String)      'ペディション局追加読込用
        Try
            PD_cal = Trim(PD_cal)
            ' A blank or all-space call is rejected only after trimming, so "   " counts as empty.
            If Len(PD_cal) < 1 Then
                Text_TelnetMSG.Text = "★　コールサインが取得できていません。" & vbCrLf & Text_TelnetMSG.Text
                Exit Sub
            End If
            ' Find returns -1 when no row's call matches, and any index of 0 or more means the
            ' call is already listed. For example, if "3Y0J" sits in the first row, Find returns 0
            ' and the method exits.
            Dim PED_idx As Integer = PedStationBindingSource.Find("PdcallL", PD_cal)
            If PED_idx >= 0 Then
                Text_TelnetMSG.Text = "★　" + PD_cal + " ⇐　この局は局星取表リストに登録済です。" & vbCrLf & Text_TelnetMSG.Text
                Exit Sub
            End If
            'データベースに追加登録
            If PED_idx < 0 And Len(PD_cal) < 16 Then
                Try
                    ' Each band and mode column starts as a single space rather than null,
                    ' including the date and spare columns. A call of 16 or more characters skips
                    ' this block but still reaches the update and the success message below.
                    Dim PedRow As JALVOLINDataSet.pedStationRow = JALVOLINDataSet.pedStation.NewpedStationRow()
                    PedRow("PDcallL") = PD_cal
                    PedRow("19CW") = " "
                    PedRow("19PSK") = " "
                    PedRow("35CW") = " "
                    PedRow("35SSB") = " "
                    PedRow("35RTTY") = " "
                    PedRow("35PSK") = " "
                    PedRow("7CW") = " "
                    PedRow("7SSB") = " "
                    PedRow("7RTTY") = " "
                    PedRow("7PSK") = " "
                    PedRow("10CW") = " "
                    PedRow("10RTTY") = " "
                    PedRow("10PSK") = " "
                    PedRow("14CW") = " "
                    PedRow("14SSB") = " "
                    PedRow("14RTTY") = " "
                    PedRow("14PSK") = " "
                    PedRow("18CW") = " "
                    PedRow("18SSB") = " "
                    PedRow("18RTTY") = " "
                    PedRow("18PSK") = " "
                    PedRow("21CW") = " "
                    PedRow("21SSB") = " "
                    PedRow("21RTTY") = " "
                    PedRow("21PSK") = " "
                    PedRow("24CW") = " "
                    PedRow("24SSB") = " "
                    PedRow("24RTTY") = " "
                    PedRow("24PSK") = " "
                    PedRow("28CW") = " "
                    PedRow("28SSB") = " "
                    PedRow("28RTTY") = " "
                    PedRow("28PSK") = " "
                    PedRow("50CW") = " "
                    PedRow("50SSB") = " "
                    PedRow("50RTTY") = " "
                    PedRow("50PSK") = " "
                    PedRow("PedDate") = " "
                    PedRow("Yobi") = " "
                    ' The row is only added to the in-memory table here, and TelnetAllDbUpdate
                    ' below runs after it.
                    JALVOLINDataSet.pedStation.Rows.Add(PedRow)
                Catch ex As Exception
                    ' A failed add is reported but not rethrown, so the update, the count call and
                    ' the success message still run.
                    ErrRight("★　「ペディション局管理テーブル更新追加－Ped_App」で次のエラーがありました。 PD_cal=[" + PD_cal + "]" + vbCrLf + "    " + ex.Message)
                End Try
            End If
            TelnetAllDbUpdate("ペディション アップデート")
            Pedition.DxPdCount(Trim(PD_cal))
            Text_TelnetMSG.Text = "☆　" + PD_cal + " ⇐　この局をペディション新データとして局星取表リストに追加登録しました。" & vbCrLf & Text_TelnetMSG.Text
            ' But_CLS doubles as a status light: PaleGreen after success, Red after a failure in
            ' the outer Catch.
            But_CLS.BackColor = Color.PaleGreen
        Catch ex As Exception
            ErrRight("★　「ペディション新データ追加　書き込み」で次のエラーがありました。　PD_cal=" + PD_cal + vbCrLf + "    " + ex.Message + vbCrLf + "    " + ex.Message)
            ' The pop-up explains the error and the database check steps in Japanese, and ends
            ' with the call and the exception text.
            Tbox.Msg1("★　「ペディション新データ追加・書き込み」で次のエラーがありました。" & vbCrLf & vbCrLf & "多くのエラーが発生する場合や［同時実行エラー］がある場合は、データベースに問題がある可能性があります。" & vbCrLf & "　次を実施してみてください。" & vbCrLf & vbCrLf & "　① メイン画面、⇒　⚙ツール、⇒　不正データチェック内の各ボタンでチェックしてください。" & vbCrLf & vbCrLf & "方法が不明な場合は［JALVOLIN.ACCDB］をメールまたはMicrosoft Teamsでお送りください。" & PD_cal + vbCrLf + "    " + ex.Message)
            But_CLS.BackColor = Color.Red
        End Try
    End Sub

    Private Sub Combo_DEL_MouseDown(sender As Object, e As MouseEventArgs) Handles Combo_DEL.MouseDown
        Select Case e.Button
            ' Middle or XButton2 shows help, and any other button does nothing. The other
            ' MouseDown handlers below follow the same pattern.
            Case System.Windows.Forms.MouseButtons.Middle, System.Windows.Forms.MouseButtons.XButton2
                Tbox.Msg1("古い取込済データ削除" & vbCrLf & vbCrLf & "この削除は１０分毎（or クリック時）に選択した件数を経過したデータを削除します。" & vbCrLf & vbCrLf & "★　推奨設定" & vbCrLf & "　　推奨する設定は、２００～５００件位です。" & vbCrLf & "　　（極力、１千件以内で使用するのが良いと思います。）" & vbCrLf & "　　※　使用システムの能力に合わせて設定してください。" & vbCrLf & vbCrLf & "★　削除の必要性" & vbCrLf & "　　テルネットからのデータを多く保有している場合はバントスコープ時にそのすべてをチェックしてその都度かきかえます。" & vbCrLf & "　　そのため全体にレスポンスが悪く検索が遅く感じてきます。" & vbCrLf & "　　この様な場合には古い不要なデータを削除してください。" & vbCrLf & "　　（３千件を超えた場合は自動で削除します。）" & vbCrLf & vbCrLf & "★　設定内容の保存" & vbCrLf & "　　設定内容は自動で環境に保存されます。" & vbCrLf & "　　保存先：" & vbCrLf & "　　「41000020  Tel_Deleat_Time　300 件   || 取込テルネットデータを保有する件数を設定します。」" & vbCrLf & vbCrLf & "★　自動削除のタイミング" & vbCrLf & "　　１０分ごとにチェックを行い設定値をオーバーしたものを古いものから順に削除します。" & vbCrLf & "　　効率的な処理とするため、次の１０分までの間は、設定値をオーバーしてもその都度削除を行いません。" & vbCrLf & "　　多くの件数が残り、動作が遅くなったり、テルネット取込量がすくなくなった場合等にこのボタンを適宜選択実施してください。" & vbCrLf & vbCrLf & "処理スピード（エラー関係）改善　⇒　メイン画面基本マニアル　P-37")
            Case Else
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' The combo text starts with a count followed by a space, such as "300 件". That count is
    ''' applied to the spot table and either saved as the new setting or replaced by the saved one.
    ''' </summary>
    Private Sub Combo_DEL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_DEL.SelectedIndexChanged
        Try
            ' When FormOnOff(8) is empty the handler returns before TelRefresh, so nothing
            ' happens.
            If Len(FormOnOff(8)) < 1 Then Exit Sub
            ' The leading number is cut at the first space. "300 件" gives Mid(...,1,4) = "300 ",
            ' and CInt turns it into 300. Text with no space gives InStr = 0 and an empty string,
            ' so CInt throws and the Catch reports it.
            Tel_Kensu_Del(CInt(Mid(Combo_DEL.Text, 1, InStr(Combo_DEL.Text, " "))))
            ' A choice starting with "0" still trims the table to that count, but the combo then
            ' shows the saved "Tel_Deleat_Time" value again and that setting is not overwritten.
            If Mid(Combo_DEL.Text, 1, 1) = "0" Then
                KanRead("Tel_Deleat_Time")
                Combo_DEL.Text = KanReDt
                Text_Indication.Text = ""
            Else
                ' Any non-zero choice is stored under "Tel_Deleat_Time" as the full combo text,
                ' including the unit.
                KanEdit(Combo_DEL.Text, "Tel_Deleat_Time", "1", "")
            End If
            TelnetAllDbUpdate("コンボボックスクリックによる削除処理-1")
            ScopeAdd()
        Catch ex As Exception
            ErrRight("★　コンボボックスクリックによる削除処理に失敗しました②。Combo_DEL.Text=[" + Combo_DEL.Text + "]  " + Chr(13) + Chr(10) + "    " + ex.Message)
        End Try
        ' Runs even after an exception, because it sits outside the Try.
        TelRefresh()
    End Sub

    ''' <summary>
    ''' Keeps at most DtCount spot rows by marking the oldest ones, by addTime, as deleted.
    ''' </summary>
    Private Sub Tel_Kensu_Del(ByVal DtCount As Integer)
        Try
            Dim dataTable As System.Data.DataTable = Me.JALVOLINDataSet.TelNet
            Dim rowCount As Integer = dataTable.Rows.Count  ' 現在の行数を取得

            If rowCount <= 0 Then
                Text_Indication.Text = ""  ' 行が存在しない場合は処理を終了
                Exit Sub
            End If

            ' For example, with 350 rows and DtCount = 300, numberToDelete is 50, so the 50
            ' earliest addTime rows are deleted. When rowCount is at or below DtCount, nothing is
            ' deleted but the sort is still reset.
            If rowCount > DtCount Then
                Dim numberToDelete As Integer = rowCount - DtCount  ' 削除する行数を計算

                ' LINQクエリを使用して古い順に削除する行を選択
                Dim rowsToDelete() As System.Data.DataRow = dataTable.Select("", "addTime ASC").Take(numberToDelete).ToArray()

                ' Delete only marks each row. It is removed from the database when the table's
                ' changes are written later, for example by the TelnetAllDbUpdate calls elsewhere
                ' in this form.
                For Each row As System.Data.DataRow In rowsToDelete
                    row.Delete()  ' 行を削除
                Next

                SafeUpdateTextBox("リフレッシュ処理を実施しました。　１０分毎の自動削除件数 ＝ " & numberToDelete)
            End If
            ' Puts the newest spots back at the top of the bound grid. Tel_Setsuzoku_Chk relies on
            ' that order when it reads cell (0,0).
            TelNetBindingSource.Sort = "addTime DESC"
        Catch ex As Exception
            LogException("Tel_Kensu_Del", ex)
            ErrRight("★ Tel_Kensu_Del でエラー発生: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A watchdog: it closes the window if there are no spots, or if the newest spot is more than
    ''' TelnetJisa minutes old, and it turns on Main.Timer_TelCheck first.
    ''' </summary>
    Private Sub Tel_Setsuzoku_Chk()
        If Me.Visible = False Then Exit Sub
        If Len(FormOnOff(8)) < 1 Then Exit Sub
        ' From here, any failing statement is skipped and the next one runs, so problems such as a
        ' missing grid cell don't raise an error.
        On Error Resume Next
        Dim itemCount As Integer = TelNetBindingSource.Count
        If itemCount < 1 Then
            KanRead("Tel_SetHP")
            ' When the "Tel_SetHP" setting is "非表示", "0" or blank, the check is switched off by
            ' stopping Timer_TelDEL rather than reconnecting.
            If KanReDt = "非表示" Or KanReDt = "0" Or Len(Trim(KanReDt)) < 1 Then
                Timer_TelnetDEL.Enabled = False
                Exit Sub
            End If
            Main.Text_mainMSG.Text = "★　テルネット１０分以上かつデータが無く非接続です。" & "  　テルネット画面を再接続して見てください" &
                Format(Now, "yyyy/MM/dd HH:mm").ToString() & vbCrLf & Main.Text_mainMSG.Text
            Main.Timer_TelCheck.Enabled = True
            ' The closing handler is called directly with Nothing arguments, and execution then
            ' goes on to the age check below.
            TELNET_FormClosing(Nothing, Nothing)
        End If
        TelNetBindingSource.Sort = "addTime desc"
        TelNetBindingSource.MoveFirst()
        Dim WN1 As String = Format(Now, "yy/MM/dd HH:mm").ToString()
        ' After sorting by addTime descending and moving to the first row, cell (0,0) is expected
        ' to hold the newest spot's time.
        If Len(TelNetDataGridView.Item(0, 0).Value.ToString) < 1 Then Exit Sub
        Dim WK1 As String
        WK1 = Mid(TelNetDataGridView.Item(0, 0).Value.ToString(), 1, 14)
        ' The first 14 characters should read like "24/05/01 12:34", the same shape as WN1. A
        ' colon at position 14 means a different system short-time format, so the user is sent to
        ' the manual instead.
        If Len(WK1) < 1 OrElse Mid(WK1, 14) = ":" Then
            ErrRight("★ システムの時間をメインマニアルの「質問の多い内容 P-32」に基づき「時刻の短い形式」を修正してください。")
            Exit Sub
        End If
        If Len(WN1) < 14 Then Exit Sub
        If Len(WK1) < 14 Then Exit Sub
        Dim WK6 As String
        ' The gap is in whole minutes. For example, WK1 "24/05/01 12:00" and WN1 "24/05/01 12:15"
        ' give 15, and that gap triggers the restart whenever TelnetJisa is below 15.
        WK6 = DateDiff(DateInterval.Minute, CDate(WK1), CDate(WN1)).ToString
        If Len(WK1) < 1 Or Len(WK6) < 1 Or IsNothing(WK6) Then Exit Sub
        If Len(WK6) >= 1 Then
            ' A gap above TelnetJisa logs counts and times to the main form, arms
            ' Main.Timer_TelCheck and closes this form.
            If CInt(WK6) > TelnetJisa Then
                Main.Text_mainMSG.Text = "☆　１０分以上テルネットデータが未入力でしたので、念のため再起動しました。" & vbCrLf & "　　データ数 = " & itemCount & "　最終データ時間 = " & WK1 & "　時間差 = " & WK6 & "　作業時間 = " & Format(Now, "yyyy/MM/dd HH:mm").ToString() & vbCrLf & Main.Text_mainMSG.Text
                Main.Timer_TelCheck.Enabled = True
                Me.Close()
            End If
            Exit Sub
        End If
        If Len(WK6) < 1 Then Exit Sub
    End Sub

    Private Sub MyBase_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Shift, Alt or Ctrl brings the main form forward, except while Text_KEN is Aqua,
            ' which means the user clicked into the search box to type.
            If ((e.Modifiers And System.Windows.Forms.Keys.Shift) = System.Windows.Forms.Keys.Shift Or (e.Modifiers And System.Windows.Forms.Keys.Alt) = System.Windows.Forms.Keys.Alt Or (e.Modifiers And System.Windows.Forms.Keys.Control) = System.Windows.Forms.Keys.Control) And Text_KEN.BackColor <> Color.Aqua Then
                Main.Activate()            'メインを最前面に！
            End If
            ' Function keys run main-form actions, then put focus back on Main.Text_CAL and set
            ' JobPosition to "1". Escape only refreshes this window.
            Select Case e.KeyCode
                Case Keys.Escape
                    TelRefresh()
                Case Keys.F1
                    Main.KensakuJunbi1()
                    Main.MainDateSort()
                    Main.Text_CAL.Focus()
                    JobPosition = "1"
                Case Keys.F2
                    Main.But_junbi2_Click()
                    Main.MainDateSort()
                    Main.Text_CAL.Focus()
                    JobPosition = "1"
                Case Keys.F3
                    ' F3 and F4 need at least three non-space characters in the main call field.
                    ' Otherwise they do nothing.
                    If Len(Trim(Main.Text_CAL.Text)) < 3 Then Exit Sub
                    Main.Junbi_Work_CLS()
                    Main.CallKensaku()
                    Main.Text_CAL.Focus()
                    JobPosition = "1"
                Case Keys.F4
                    If Len(Trim(Main.Text_CAL.Text)) < 3 Then Exit Sub
                    Main.CallKensaku()
                    Dim MCount As Integer = Main.HAMLOGDataGridView.CurrentRow.Index
                    Main.Junbi2()
                    Main.CallKensaku()
                    Main.Text_CAL.Focus()
                    JobPosition = "1"
                Case Keys.F5
                    Main.But_RESD_Click(Nothing, Nothing)
                    Main.Text_CAL.Focus()
                    JobPosition = "1"
                Case Keys.F6
                    Main.But_CALcopy_Click(Nothing, Nothing)
                    Main.Text_CAL.Focus()
                    JobPosition = "1"
                Case Keys.F7
                    Main.But_CLS_Click(Nothing, Nothing)
                    Main.Text_CAL.Focus()
                    JobPosition = "1"
                Case Keys.F8
                    Main.Touroku()
                    Main.Text_CAL.Focus()
                    JobPosition = "1"
                Case Keys.F9
                    Main.But_Overwrite_Click(Nothing, Nothing)
                    Main.Text_CAL.Focus()
                    JobPosition = "1"
                Case Keys.F10
                    Main.But_Qsl_R_Click(Nothing, Nothing)
                    Main.Text_CAL.Focus()
                    JobPosition = "1"
                Case Keys.F12
                    ' F12 does not move focus or change JobPosition.
                    Main.MainAllDbUpdate("Keys.F12")
                    Main.Text_mainMSG.Text = "☆　全てのデータベースをマスターデータベースと同期させました。" & vbCrLf & Main.Text_mainMSG.Text
                Case Keys.Enter, Keys.Return
                    ' Enter moves focus forward, and Shift+Enter moves it backward, before focus
                    ' is placed on the main call field.
                    ProcessTabKey(If(e.Shift, False, True))
                    Main.Text_CAL.Focus()
                    JobPosition = "1"
                ' F11 is listed but has no action.
                Case Keys.F11
            End Select
        Catch ex As Exception
            ErrRight("★　「キーダウン　リターンキー判定」で次のエラーがありました。  e.KeyCode=[" & e.KeyCode & "]" + vbCrLf + "    " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs whenever a tab is chosen. It first calls Null_PED_Click and Null_TEL_Click, then runs
    ''' the work for the new tab.
    ''' </summary>
    Private Sub Tab_Telnet_Selected(sender As Object, e As TabControlEventArgs) Handles Tab_Telnet.Selected
        Try
            Null_PED_Click()
            Null_TEL_Click()
            But_CLS.BackColor = Color.PaleGreen
        Catch ex As Exception
            ErrRight("★　「タブが変更された場合のテーブルアダプターの変更」で次のエラーがありました (TELNET) " & vbCrLf & "    " + ex.Message)
            ' A failure in the reset is reported, but the Select below still runs, because it is
            ' outside this Try.
            But_CLS.BackColor = Color.Red
        End Try
        Select Case Tab_Telnet.SelectedIndex
            Case 0      'テルネット
                ' The main form's adapters refill HAMLOG and HAMCAN in this form's dataset before
                ' the telnet list is shown at its last row.
                Main.HAMLOGTableAdapter.Fill(Me.JALVOLINDataSet.HAMLOG)
                Main.HAMCANTableAdapter.Fill(Me.JALVOLINDataSet.HAMCAN)
                TelNetBindingSource.MoveLast()
                Text_Indication.Text = AllTelnetMemory
            Case 1      'ペディション表
                '　総件数表示
                Dim UPDT_cnt As Integer = PedStationBindingSource.Count
                ' The label shows the row count seen through the binding source, before the
                ' call-sign sort is applied.
                Label_Count.Text = CStr(UPDT_cnt)
                PedStationBindingSource.Sort = "PDcallL"
            Case 2      'ＤＸＣＣ表
                ' Runs a fixed Txt_Find_OR search.
                Txt_Find_OR("C", 13, 1, "P", 13, 1, "PandC", 0, 0)
            Case 3      '統計集計
            ' The statistics tab needs no work here.
            Case 4      '年間データー表
                Try
                    ' The year tab always opens on the current year.
                    NumericUpDown_Nen.Text = Format(Now, "yyyy").ToString()
                    NenCount()
                    NenHamCanBindingSource.RemoveFilter()
                    Dim ZERO1 As Integer
                    ' Tries to select the entity whose DXCCno equals the main form's trimmed DX
                    ' number. If it is not found, Find gives -1 and the position stays where it
                    ' was.
                    ZERO1 = NenHamCanBindingSource.Find("DXCCno", Trim(Main.Text_DXno.Text))
                    If ZERO1 > -1 Then
                        NenHamCanBindingSource.Position = ZERO1
                    End If
                    NenHamCanBindingSource.Sort = "PRE ASC"
                Catch ex As Exception
                    ErrRight("★　タブが変更「テルネットロード、ＤＢ設定」で次のエラーがありました " & vbCrLf & "    " + ex.Message)
                End Try
        End Select
    End Sub

    Private Sub Combo_EnyMODE_MouseDown(sender As Object, e As MouseEventArgs) Handles Combo_EnyMODE.MouseDown
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Middle, System.Windows.Forms.MouseButtons.XButton2
                Tbox.Msg1(vbCrLf & "選択したモードと同一の局を抽出" & vbCrLf & vbCrLf & "テルネット取込済の全データから選択したモードを抽出します。" & vbCrLf & vbCrLf & "注意" & vbCrLf & "モード欄は４バイトしかありませんので「PSK31」、「PSK125」、等での検索は、メッセージ欄からのみの検索となります。" & vbCrLf & "また、モード欄のデジタルモードは「ＰＳＫ、ＲＴＴＹ」のみの登録となっていますのでその他のモードはメッセージ欄からのみの検索となります。" & vbCrLf)
            Case Else
                Exit Sub
        End Select
    End Sub
    ''' <summary>
    ''' Hover hint: the tooltip text stays up to 50000 and is cleared with ("",1,0) on MouseLeave.
    ''' </summary>
    Private Sub Combo_EnyMODE_MouseEnter(sender As Object, e As EventArgs) Handles Combo_EnyMODE.MouseEnter
        Combo_EnyMODE.BackColor = Color.Pink
        Text_TelMsgData("モードを選択し絞り込み表示をします。", 50000, 55)
    End Sub
    Private Sub Combo_EnyMODE_MouseLeave(sender As Object, e As EventArgs) Handles Combo_EnyMODE.MouseLeave
        Combo_EnyMODE.BackColor = Color.PeachPuff
        Text_TelMsgData("", 1, 0)
    End Sub

    Private Sub Combo_EnyMODE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_EnyMODE.SelectedIndexChanged
        Try
            ' "DIG" searches only the first field range. Any other mode also searches a second
            ' range with "Or", so a match in either range counts.
            If Combo_EnyMODE.Text = "DIG" Then
                Txt_Find_OR(Combo_EnyMODE.Text, 43, 30, "", 0, 0, "", 0, 0)
            Else
                Txt_Find_OR(Combo_EnyMODE.Text, 43, 30, Combo_EnyMODE.Text, 25, 5, "Or", 0, 0)
            End If
            Text_KEN.BackColor = Color.PaleGreen
            ' A mode pick clears the narrowing check box and turns it Cyan.
            If Check_Siborikomi.Checked Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            ErrRight("★　「その他モード　全項目検索」で次のエラーがありました " & vbCrLf & "    " + ex.Message)
        End Try
    End Sub
    Private Sub Text_KEN_TextClick(sender As Object, e As EventArgs) Handles Text_KEN.Click
        ' Aqua marks the search box as active, so MyBase_KeyDown won't move focus to the main form
        ' while the user types.
        Text_KEN.BackColor = Color.Aqua
    End Sub

    ''' <summary>
    ''' Double-click runs the same search as pressing Enter in Text_KEN_KeyDown.
    ''' </summary>
    Private Sub Text_KEN_DoubleClick(sender As Object, e As EventArgs) Handles Text_KEN.DoubleClick
        Dim lineNumber As Integer = 0
        Dim hit As String = ""
        Try
            ' ダブルクリック時の処理
            If Check_Memo.Checked Then
                Dim strText As String = Text_TelnetMSG.Text
                Dim LineText = ""
                Using sr As New System.IO.StringReader(strText)
                    While sr.Peek() > -1
                        ' Line numbers count every line, blank ones too, so they match the message
                        ' box's own lines even though blank lines are never listed.
                        lineNumber += 1
                        LineText = Trim(sr.ReadLine())

                        If Len(LineText) > 0 Then
                            ' InStr is case-sensitive here. An empty Text_KEN makes InStr return
                            ' 1, so every non-blank line is listed.
                            If InStr(LineText, Text_KEN.Text) > 0 Then
                                hit = hit & vbCrLf & RSet(lineNumber.ToString, 5) & " 行目　 " & LineText
                            End If
                        End If
                    End While
                End Using
                If Len(hit) > 0 Then
                    Tbox.Msg1("[ " & Text_KEN.Text & " ] が次の通り見つかりました。" & vbCrLf & hit)
                Else
                    Tbox.Msg1("[ " & Text_KEN.Text & " ] は見つかりませんでした。")
                End If
            Else
                ' Without Check_Memo, the spot data is searched with Txt_Find_OR instead, and
                ' PaleGreen clears the Aqua state.
                Txt_Find_OR(Text_KEN.Text, 1, 138, "", 0, 0, "", 0, 0)
                Text_KEN.BackColor = Color.PaleGreen
            End If
        Catch ex As Exception
            ErrRight("★　「全検索 🖱」で次のエラーがありました " & vbCrLf & "    " + ex.Message)
        End Try
    End Sub

    Private Sub Text_KEN_MouseDown(sender As Object, e As MouseEventArgs) Handles Text_KEN.MouseDown
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Middle, System.Windows.Forms.MouseButtons.XButton2
                Tbox.Msg1(vbCrLf & "取り込みデータの全ての項目から検索" & vbCrLf & vbCrLf & "★　テルネット取込中" & vbCrLf & "　　データ記入後のリターンキー、または、ダブルクリックで部分一致検索を実施" & vbCrLf & "　　テルネット取り込みデータの全項目から「部分一致」した内容をフイルター画面に抽出" & vbCrLf & vbCrLf & "　　※　ここへの記載内容は修正するまで残っていますので何度でもダブルクリックで検索が出来ます。" & vbCrLf & "　　　　記載直後のエンターキーでも検索を実施します。" & vbCrLf & vbCrLf & "●　チェックボックスにチェックの有無" & vbCrLf & "　✅　チェックボックスにチェック" & vbCrLf & "　　　「チェック＋エンターキー」でメッセージ欄のテキストからの検索を行います。" & vbCrLf & "　　　検索途中での終了はチェックを外します。" & vbCrLf & vbCrLf & "　□　ペディション等で「/*」を一括で検索する方法例" & vbCrLf & "　　　ここへ「YB71RI」と記入してダブルクリックを行うと「YB71RI/1～YB71RI/9」等のすべての局が表示されます。" & vbCrLf)
            Case Else
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Only Enter triggers a search, and the logic is the same as the double-click handler.
    ''' </summary>
    Private Sub Text_KEN_KeyDown(sender As Object, e As KeyEventArgs) Handles Text_KEN.KeyDown
        Dim LineText = ""
        Dim lineNumber As Integer = 0
        Try
            Dim strText As String = ""
            If e.KeyCode = Keys.Enter Then
                If Check_Memo.Checked Then
                    strText = Text_TelnetMSG.Text
                    Dim LineText2 = ""
                    Using sr As New System.IO.StringReader(strText)
                        While sr.Peek() > -1
                            lineNumber += 1
                            LineText2 = Trim(sr.ReadLine())

                            If Len(LineText2) > 0 Then
                                If InStr(LineText2, Text_KEN.Text) > 0 Then
                                    LineText = LineText & vbCrLf & RSet(lineNumber.ToString, 5) & " 行目　 " & LineText2
                                End If
                            End If
                        End While
                    End Using
                    If Len(LineText) > 0 Then
                        Tbox.Msg1("[ " & Text_KEN.Text & " ] が次の通り見つかりました。" & vbCrLf & LineText)
                    Else
                        Tbox.Msg1("[ " & Text_KEN.Text & " ] は見つかりませんでした。")
                    End If
                Else
                    Txt_Find_OR(Text_KEN.Text, 1, 138, "", 0, 0, "", 0, 0)
                    Text_KEN.BackColor = Color.PaleGreen
                End If
            End If


        Catch ex As Exception
            ' Errors here go to the top of Text_TelnetMSG, not to ErrRight.
            Text_TelnetMSG.Text = "★　「キーダウン　全項目検索-2」で次のエラーがありました。" & vbCrLf & ex.Message & vbCrLf & Text_TelnetMSG.Text
        End Try

    End Sub

    Private Sub But_CalIN_MouseDown(sender As Object, e As MouseEventArgs) Handles But_CalIN.MouseDown
        Select Case e.Button
            ' Only shows help for the call-search button.
            Case System.Windows.Forms.MouseButtons.Middle, System.Windows.Forms.MouseButtons.XButton2
                Tbox.Msg1(vbCrLf & "ワーク欄のコールサイン 又は 業務日誌欄から移動分「/」を取り除きホームコールで検索します。" & vbCrLf & vbCrLf & "※　ワークのコールサイン欄が未記入の場合は、業務日誌欄カレントディレクトリーの局により検索します。" & vbCrLf & vbCrLf & "検索の流れ" & vbCrLf & "①　移動部分を取り除いた局名を「全項目検索」欄に記入します。" & vbCrLf & "②　移動を含む局名を左の「W欄ｺｰﾙ検索」に記入します。" & vbCrLf & "③　「全項目検索」欄によりテルネットデータを抽出します。" & vbCrLf & "④　「全項目検索」欄により部分一致でＱＳＯ済データを抽出します。" & vbCrLf)
            Case Else
                Exit Sub
        End Select
    End Sub
End Class
