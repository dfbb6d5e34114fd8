' Connects to and talks with a cluster server, parses incoming spot lines into shared PD_ fields,
' and lets list and grid clicks hand a call sign to the Main form for lookup. Combo_telnet_OPEN
' opens the connection and gets the stream, and Telnet_T writes telnetTXtext to that stream, so
' the connection must be opened before any send. TelDb_InPut reads each line by fixed columns and
' fills the PD_ fields. It drops the line, logging it to the top of Text_TelnetMSG, or marks it
' when Check_AllinTelnet is ticked. Only then does it call Db_TOUROKU. The list handlers put a
' call sign into Main.Text_CAL, then call Main.Junbi_Work_CLS and Main.CallKensaku.
Partial Friend Class Telnet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the call sign from column 0 of the current grid row. With Check_ALLorYEAR ticked, it
    ''' filters Main's log to that call over the past year; otherwise it runs Main.CallKensaku. The
    ''' sound plays after the Try block, so it also plays when an error was reported.
    ''' </summary>
    Private Sub PedStationDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PedStationDataGridView.CellClick
        Call Null_PED_Click()
        Dim KEN_Text As String = ""
        Dim msg As Integer = 0

        Try
            'ペディション局リストコンボからのスタート時
            msg = PedStationDataGridView.CurrentRow.Index
            ' The date one year back, cut to the first 10 characters of its text in the current
            ' culture, serves as the lower bound of the filter.
            Dim TimeTai As String = Mid(DateAdd(DateInterval.Year, -1, Now).ToString, 1, 10)
            If msg > -1 Then

                Main.Text_CAL.Text = PedStationDataGridView(0, msg).Value.ToString

                ' Single quotes in the call are doubled so the quoted literal in the filter
                ' expression stays valid. Every colon-separated statement on this line belongs to
                ' the single-line If, so all of them run only when the box is ticked.
                If Check_ALLorYEAR.Checked = True Then Main.HAMLOGBindingSource.Filter = "CallSign LIKE '" & Replace(Main.Text_CAL.Text, "'", "''") & "' AND DateTime > '" & TimeTai & "'" : Dim ALL_YEAR_CHK As Integer = Main.HAMLOGBindingSource.Count : If ALL_YEAR_CHK < 0 Then Main.HAMLOGBindingSource.RemoveFilter()
                If Check_ALLorYEAR.Checked = False Then Main.CallKensaku()
            End If
        Catch ex As Exception
            ' KEN_Text is never assigned in this method, so the message always shows it empty; msg
            ' shows the row index reached.
            ErrRight("★　ペディションＤＢグリットクリック   KEN_Text=[" & KEN_Text & "]  m=[" & msg & "]" & vbCrLf & "    " & ex.Message)
        End Try

        If My.Computer.FileSystem.FileExists("c:\windows\media\" & Sound(10)) Then My.Computer.Audio.Play("c:\windows\media\" & Sound(10), _
                   AudioPlayMode.Background)
    End Sub
    ''' <summary>
    ''' XButton2 or the middle button opens a help text for the list; other buttons do nothing here.
    ''' </summary>
    Private Sub List_Date_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Date.MouseDown
        Select Case e.Button
            Case Windows.Forms.MouseButtons.XButton2, Windows.Forms.MouseButtons.Middle
                Tbox.Msg1("日付別にソートされています。（左右は同一の内容でソートが異なるのみです。）" & vbCrLf & vbCrLf & _
                          "　１　クリックで作業メインのワーク欄へコールサインが転送され更新済みデータの検索結果が表示されます。" & vbCrLf & vbCrLf & _
                          "　２　ネットワーク操作画面のデータ入力欄（黄色部分）にもコールサインが転送され取り込み済のテルネットを検索します。" & vbCrLf & vbCrLf & _
                          "３　最後にネットワーク操作画面に画面を変更します。" & vbCrLf & vbCrLf & _
                          "　※　このデータは、メイン画面をスタートさせた時点で自動でネットワークより取り込まれます。" & vbCrLf & _
                          "　　　重複しない限りプリフィックスのみの場合も表示しています。" & vbCrLf & vbCrLf & _
                          "マニアル　Ｐ－１１（ペディション局リスト表示）")
        End Select
    End Sub
    Private Sub List_Date_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles List_Date.SelectedIndexChanged
        Try
            ' The call sign is everything from the 25th character on, so the first 24 characters
            ' of each item hold the rest of the row. When the selection is cleared, SelectedItem
            ' is Nothing and ToString throws; the Catch reports this.
            Main.Text_CAL.Text = Mid(List_Date.SelectedItem.ToString, 25)
            Main.Junbi_Work_CLS()
            Main.CallKensaku()
        Catch ex As Exception
            Call ErrRight("★　「日付別　リストクリック」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub
    Private Sub List_Call_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Call.MouseDown
        Select Case e.Button
            Case Windows.Forms.MouseButtons.XButton2, Windows.Forms.MouseButtons.Middle
                Tbox.Msg1("ペディション局別にソートされています。（左右は同一の内容でソートが異なるのみです。）" & vbCrLf & vbCrLf & _
                          "　１　クリックで作業メインのワーク欄へコールサインが転送され更新済みデータの検索結果が表示されます。" & vbCrLf & _
                          "　２　ネットワーク操作画面のデータ入力欄（黄色部分）にもコールサインが転送され取り込み済のテルネットを検索します。" & vbCrLf & _
                          "　３　最後にネットワーク操作画面に画面を変更します。" & vbCrLf & _
                          "　※　このデータは、メイン画面をスタートさせた時点で自動でネットワークより取り込まれます。" & vbCrLf & _
                          "　　　重複しない限りプリフィックスのみの場合も表示しています。" & vbCrLf & vbCrLf & _
                          "マニアル　Ｐ－１１（ペディション局リスト表示）")
        End Select
    End Sub
    Private Sub List_Call_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles List_Call.SelectedIndexChanged
        Try
            ' In this list the call sign sits in the first 15 characters, padded with spaces, and
            ' Trim removes the padding.
            Main.Text_CAL.Text = Trim(Mid(List_Call.SelectedItem.ToString, 1, 15))
            Main.Junbi_Work_CLS()
            Main.CallKensaku()
        Catch ex As Exception
            Call ErrRight("★　「コール別　リストクリック」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub
    Private Sub List_Wonted_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Wonted.MouseDown
        Select Case e.Button
            Case Windows.Forms.MouseButtons.XButton2, Windows.Forms.MouseButtons.Middle
                Tbox.Msg1("ウォンテット欄への登録局が表示されています。" & vbCrLf & vbCrLf & _
                           "　１　クリックで作業メインのワーク欄へコールサインが転送され更新済みデータの検索結果が表示されます。" & vbCrLf & vbCrLf & _
                           "　２　ネットワーク操作画面のデータ入力欄（黄色部分）にもコールサインが転送され取り込み済のテルネットを検索します。" & vbCrLf & vbCrLf & _
                           "　３　最後にネットワーク操作画面に画面を変更します。" & vbCrLf & vbCrLf & _
                           "マニアル　Ｐ－１１（ペディション局リスト表示）")
        End Select
    End Sub
    Private Sub List_Wonted_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles List_Wonted.SelectedIndexChanged
        Try
            ' Each item here is the call sign alone, so only trimming is needed.
            Main.Text_CAL.Text = Trim(List_Wonted.SelectedItem.ToString)
            Main.Junbi_Work_CLS()
            Main.CallKensaku()
        Catch ex As Exception
            Call ErrRight("★　「クラブログ　リストクリック」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub
    Private Sub List_Club_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Club.MouseDown
        Select Case e.Button
            Case Windows.Forms.MouseButtons.XButton2, Windows.Forms.MouseButtons.Middle
                Tbox.Msg1("クラブログへの登録局が表示されています。" & vbCrLf & vbCrLf & _
                            "　※　日付はクラブログへの最終アップタイムです。" & vbCrLf & vbCrLf & _
                            "　１　クリックで作業メインのワーク欄へコールサインが転送され更新済みデータの検索結果が表示されます。" & vbCrLf & _
                            "　２　ネットワーク操作画面のデータ入力欄（黄色部分）にもコールサインが転送され取り込み済のテルネットを検索します。" & vbCrLf & _
                           "　３　最後にネットワーク操作画面に画面を変更します。" & vbCrLf & vbCrLf & _
                           "　※　このデータは、メイン画面をスタートさせた時点で自動でネットワークより取り込まれています。" & vbCrLf & vbCrLf & _
                           "　★　再読込で更新されます。" & vbCrLf & vbCrLf & _
                                   "マニアル　Ｐ－１１（ペディション局リスト表示）")
        End Select
    End Sub
    Private Sub List_Club_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles List_Club.SelectedIndexChanged
        Try
            ' Keeps the trimmed text up to and including its first space. For "ABC1 2020", InStr
            ' gives 5, so the result is "ABC1 " with the space kept. If there is no space, InStr
            ' gives 0 and the call becomes empty.
            Main.Text_CAL.Text = Mid(Trim(List_Club.SelectedItem.ToString), 1, InStr(Trim(List_Club.SelectedItem.ToString), " "))
            Main.Junbi_Work_CLS()
            Main.CallKensaku()
        Catch ex As Exception
            Call ErrRight("★　「ウォンテット　リストクリック」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub
    Private Sub But_ONOFF_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_ONOFF.Click
        Try
            ' The button's own caption holds the toggle state, so it must match this literal
            ' exactly; any other caption falls to the hide branch.
            If But_ONOFF.Text = "インデックス欄　⇒　表示　（ドグルスイッチ）" Then
                TelNetDataGridView.Columns(0).Visible = True
                But_ONOFF.Text = "インデックス欄　⇒　非表示　（ドグルスイッチ）"
            Else
                TelNetDataGridView.Columns(0).Visible = False
                But_ONOFF.Text = "インデックス欄　⇒　表示　（ドグルスイッチ）"
            End If
            ' After each toggle the first tab is shown and the binding moves to its first row.
            Tab_Telnet.SelectedTab = TabPage1
            TelNetBindingSource.MoveFirst()
        Catch ex As Exception
            Call ErrRight("★　「表示ｏｎ。ｏｆｆボタン」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' If the combo text contains "非表示", it stops the delete timer and sends "Bye". Otherwise it
    ''' connects to the host and port taken from the combo, starts Timer_TELNET and sends
    ''' telnetTXtext.
    ''' </summary>
    Friend Sub Combo_telnet_OPEN()
        ' On Error Resume Next skips any failing statement and runs the next one, so a bad host or
        ' port does not stop the steps that follow.
        On Error Resume Next
        If InStr(Main.Combo_telnet.Text, "非表示") > 0 Then
            Timer_TelnetDEL.Enabled = False
            telnetTXtext = "Bye"
            Telnet_T()
            Text_TelnetMSG.Text = "☆ ［Bye］ をＴＥＬＮＥＴへ送信完了。" & vbCrLf & Text_TelnetMSG.Text

        Else
            ' An empty combo falls back to a fixed host and port, and KanEdit is called with that
            ' pair under "Tel_SetHP".
            If Len(Trim(Main.Combo_telnet.Text)) < 1 Then
                RemoteHost = "dxcluster.example" : RemotePort = 9000
                Call KanEdit("dxcluster.example:9000", "Tel_SetHP", "1", "")
            Else
                ' The combo text is split at the first colon: for "host:7300", the host is "host"
                ' and CInt gives port 7300.
                RemoteHost = Mid(Main.Combo_telnet.Text, 1, InStr(Main.Combo_telnet.Text, ":") - 1)
                RemotePort = CInt(Mid(Main.Combo_telnet.Text, InStr(Main.Combo_telnet.Text, ":") + 1))
            End If
            ' objStm is set from this connection, and Telnet_T writes to it, so these two steps
            ' must come before the send.
            objSck.Connect(RemoteHost, RemotePort)
            objStm = objSck.GetStream
            Timer_TELNET.Enabled = True
            Call Telnet_T()
            Text_TelnetMSG.Text = "☆　" & RemoteHost & " へ接続要求を実施（数秒間無答の場合は次のことが考えられます）" & vbCrLf & _
                        "　　「接続先がメンテナンス等でＮＷに接続されてい」などが考えられます。" & vbCrLf & _
                        "　　次を実施してください。　①メイン画面で接続場所を変更してください。" & vbCrLf & _
                        "    ②それでも接続不可の場合はＢＧＡＬＯＧの再起動を実施" & vbCrLf & vbCrLf & Text_TelnetMSG.Text
            Text_Indication.Text = AllTelnetMemory
        End If
    End Sub
    ''' <summary>
    ''' Encodes telnetTXtext as Shift_JIS with a trailing CRLF and writes it to objStm. Any failure
    ''' is written to Debug and shown in a message box instead of being raised.
    ''' </summary>
    Private Sub Telnet_T()
        Dim bytWriteBuffer() As Byte
        Try
            ' When UsData(0) is shorter than 5 characters, "1" is added to the text before the
            ' line end.
            If Len(UsData(0)) < 5 Then
                bytWriteBuffer = System.Text.Encoding.GetEncoding("Shift_JIS").GetBytes(telnetTXtext + "1" & vbCrLf)
            Else
                bytWriteBuffer = System.Text.Encoding.GetEncoding("Shift_JIS").GetBytes(telnetTXtext & vbCrLf)
            End If
            objStm.Write(bytWriteBuffer, 0, bytWriteBuffer.Length)
        Catch ex As Exception
            Debug.WriteLine("Telnet_T Error: " & ex.Message)
            MsgBox("完全にＬＯＧが起動、または、ページか切り替わってから切り替えてください。")
        End Try
    End Sub
    ''' <summary>
    ''' Appends one line to Telnet_SauceDATA.TXT under JALVOLIN_MainDir in Shift_JIS. StreamWriter
    ''' in append mode creates the file if it is missing, and errors are skipped.
    ''' </summary>
    Private Sub Telnet_SauceDATA(ByVal In_Dat As String)
        On Error Resume Next
        Dim filePath As String
        filePath = JALVOLIN_MainDir & "\Telnet_SauceDATA.TXT"

        Using fstr As New System.IO.StreamWriter(filePath, True, System.Text.Encoding.GetEncoding("shift_jis"))

            fstr.WriteLine(In_Dat)
        End Using


    End Sub
    ''' <summary>
    ''' Parses one cluster line by fixed 1-based columns into the shared PD_ fields. Mid returns ""
    ''' beyond the end of the text, so a short line ends up with empty fields; it is then dropped at
    ''' the frequency step or the time step.
    ''' </summary>
    Private Sub TelDb_InPut(ByVal In_Dat As String)
        On Error Resume Next
        ' Clears the shared fields from the previous line so no value carries over into this one.
        PD_cal = "" : PD_memo = "" : PD_pre = "" : PD_qso = "" : PD_frq = "" : PD_ped = "" : PD_time = "" : PD_calT = "" : JA_DX = ""
        ' A duplicate marker either ends processing with a log line or, with Check_AllinTelnet
        ' ticked, tags the spot "*ﾃﾞｭｰﾌﾞ" and continues.
        If InStr(In_Dat, "ﾃﾞｭｰﾌﾞ") > 0 Then
            If Check_AllinTelnet.Checked = True Then
                PD_qso = "*ﾃﾞｭｰﾌﾞ"
            Else
                Text_TelnetMSG.Text = Mid(In_Dat, 1, 75) & " :ﾃﾞｭｰﾌﾞDT" & vbCrLf & Text_TelnetMSG.Text : Exit Sub
            End If
        End If
        ' The DX call uses columns 27–39 and the frequency columns 17–26; anything from a ":" in
        ' the call onward is cut off.
        PD_cal = Trim(Mid(In_Dat, 27, 13))
        PD_frq = Trim(Mid(In_Dat, 17, 10))   '変更
        If InStr(PD_cal, ":") > 0 Then PD_cal = Mid(PD_cal, 1, InStr(PD_cal, ":") - 1)

        ' A decimal point is inserted after the first 1, 2 or 3 characters, chosen by length. For
        ' example, "1402500" has 7 characters and becomes "14.02500". Any other length is dropped
        ' unless Check_AllinTelnet is ticked, in which case the value is kept as it is.
        Select Case Len(PD_frq)
            Case 6 : PD_frq = Mid(PD_frq, 1, 1) & "." & Mid(PD_frq, 2)
            Case 7 : PD_frq = Mid(PD_frq, 1, 2) & "." & Mid(PD_frq, 3)
            Case 8 : PD_frq = Mid(PD_frq, 1, 3) & "." & Mid(PD_frq, 4)
            Case Else
                If Check_AllinTelnet.Checked = False Then
                    Text_TelnetMSG.Text = Mid(In_Dat, 1, 75) & " :VU FRQ." & vbCrLf & Text_TelnetMSG.Text : telIn_Dat = "" : Exit Sub
                End If
        End Select
        ' NG_Frq is given a copy, and its result is read back from ChkFrq. These two markers drop
        ' the line even when Check_AllinTelnet is ticked.
        Dim ChkFrq As String = Trim(PD_frq)
        Call NG_Frq(ChkFrq)
        If InStr(ChkFrq, ":VU FRQ") > 0 Then  '構成上 これしか入りません。
            Text_TelnetMSG.Text = LSet(In_Dat, 75) & " :VU FRQ" & vbCrLf & Text_TelnetMSG.Text : telIn_Dat = "" : Exit Sub
        ElseIf InStr(ChkFrq, ":OFF Band") > 0 Then  '構成上 これしか入りません。
            Text_TelnetMSG.Text = LSet(In_Dat, 75) & " :OFF Band" & vbCrLf & Text_TelnetMSG.Text : telIn_Dat = "" : Exit Sub
        End If

        ' The time is taken from column 70, or from column 71 if the first try holds no "Z".
        ' "1234Z" gives "1234". A line with no "Z" in either place is logged whole and dropped.
        PD_time = Trim(Mid(In_Dat, 70, 6))
        If InStr(PD_time, "Z") > 0 Then
            PD_time = Mid(PD_time, 1, 4)
        Else
            PD_time = Trim(Mid(In_Dat, 71, 6))
            If InStr(PD_time, "Z") > 0 Then
                PD_time = Mid(PD_time, 1, 4)
            Else : Text_TelnetMSG.Text = In_Dat & vbCrLf & Text_TelnetMSG.Text : Exit Sub
            End If
        End If
        PD_calT = Trim(Mid(In_Dat, 7, 10))
        ' Cuts the spotter call at a ":" or "-" suffix. Otherwise it strips stray "&#45;#", "-",
        ' "#" and ":" characters.
        If InStr(PD_calT, ":") > 0 OrElse InStr(PD_calT, "-") > 0 Then
            If InStr(PD_calT, ":") > 0 Then PD_calT = Mid(PD_calT, 1, InStr(PD_calT, ":") - 1)
            If InStr(PD_calT, "-") > 0 Then PD_calT = Mid(PD_calT, 1, InStr(PD_calT, "-") - 1)
        Else
            PD_calT = Replace(PD_calT, "&#45;#", "") : PD_calT = Replace(PD_calT, "-", "") : PD_calT = Replace(PD_calT, "#", "") : PD_calT = Replace(PD_calT, ":", "")
        End If
        PD_calT = Trim(PD_calT)
        ' The comment field is columns 40–69, upper-cased so that the "QSL " and "VIA " checks
        ' below match in any case.
        PD_memo = Trim(UCase(Mid(In_Dat, 40, 30))) : Call Frq_Mode_Sougou_Hantei(PD_frq, PD_memo)

        ' For /MM or /AM in the spotter call, no DXCC lookup is done and both fields become "---".
        If InStr(PD_calT, "/MM") > 0 OrElse InStr(PD_calT, "/AM") > 0 Then
            PD_Dxcc = "---" : PD_pre = "---"
        Else
            Call GakuCall_Dxcc(PD_cal, PD_Dxcc, PD_pre)
            ' An unresolved prefix drops the line unless Check_AllinTelnet is ticked, in which
            ' case it marks the spot "*PRE.?".
            If PD_pre = "---" Then
                If Check_AllinTelnet.Checked = False Then
                    Text_TelnetMSG.Text = Mid(telIn_Dat, 1, 75) & " :PRE ? (Call=" & PD_cal & "、Dxcc=" & PD_Dxcc & "、Pre" & PD_pre & vbCrLf & Text_TelnetMSG.Text : telIn_Dat = "" : Exit Sub
                Else
                    PD_qso = "*PRE.?"
                End If
            End If
        End If
        ' Comparing with " " tests for non-empty text, since "" sorts below a space.
        If PD_frq > " " And PD_mode > " " And PD_Dxcc > " " Then
            Call DxccNewChk(PD_frq, Frqchk_Frq_Mod(3), PD_Dxcc, PD_cal)
        End If

        ' Each list is space-delimited, and the call is wrapped in spaces so only whole entries
        ' match: "K1A" does not match inside "K1AB". The first and last entries match only if the
        ' list has a space at each end.
        If InStr(ClubLog(0), " " & PD_cal & " ") > 0 OrElse _
                InStr(k_Wanted1 & k_Wanted2, " " & PD_cal & " ") > 0 OrElse _
                 InStr(ADXO_list, " " & PD_cal & " ") > 0 OrElse _
                   InStr(k_WantedPre, " " & PD_pre & " ") > 0 Then
            ' The first list matched sets the mark: ClubLog gives C, the wanted calls W, ADXO_list
            ' P and the wanted prefixes Q; no match gives a blank.
            If InStr(ClubLog(0), " " & PD_cal & " ") > 0 Then
                PD_ped = "C"
            Else
                If InStr(k_Wanted1 & k_Wanted2, " " & PD_cal & " ") > 0 Then
                    PD_ped = "W"
                Else
                    If InStr(ADXO_list, " " & PD_cal & " ") > 0 Then
                        PD_ped = "P"
                    Else
                        If InStr(k_WantedPre, " " & PD_pre & " ") > 0 Then
                            PD_ped = "Q"
                        End If
                    End If
                End If
            End If
        Else
            PD_ped = " "
        End If
        ' A call that NG_Call marks "NgCall" is dropped, or with Check_AllinTelnet ticked its mark
        ' is replaced by "*NgCall".
        Dim ChkCall As String = PD_cal
        Call NG_Call(ChkCall)
        If ChkCall = "NgCall" Then
            If Check_AllinTelnet.Checked = False Then
                Text_TelnetMSG.Text = Mid(telIn_Dat, 1, 75) & " :NgCall" & vbCrLf & Text_TelnetMSG.Text : telIn_Dat = "" : Exit Sub
            Else
                PD_ped = "*NgCall"
            End If
        End If
        If Check_Manager.Checked = True AndAlso (InStr(PD_memo, "QSL ") > 0 OrElse InStr(PD_memo, "VIA ") > 0) Then
            Text_TelnetMSG.Text = Mid(In_Dat, 1, 75) & "  :ManagerDT ?" & vbCrLf & Text_TelnetMSG.Text
            QslManager = Trim(Mid(PD_memo, InStr(PD_memo, "QSL") + 4))
            ' The text after "VIA" replaces the value from the line before, so that is the value
            ' QSLManager_Check receives.
            QslManager = Trim(Mid(PD_memo, InStr(PD_memo, "VIA") + 4))
            Call QSLManager_Check(QslManager, PD_cal)
            ' The manager is stored only when it is 3 to 12 characters long and contains no space.
            If Len(QslManager) > 2 And Len(QslManager) < 13 Then
                If InStr(QslManager, " ") < 1 Then
                    Call QSLManager_up(PD_cal, QslManager, PD_calT)
                End If
            End If
            ' This tag replaces any earlier tag such as "*ﾃﾞｭｰﾌﾞ".
            PD_qso = "*MANAGER"
        End If
        Dim msg As Integer
        ' Looks up the row of this DXCC in the year table; -1 means no row, and the year check is
        ' skipped.
        msg = NenHamCanBindingSource.Find("DXCCno", Trim(PD_Dxcc))
        If msg > -1 Then
            NenDxcc = NenHamCanDataGridView(2, msg).Value.ToString
            ' A single space in column 2 counts as new this year. NenDxcc becomes "･", and the
            ' announcement and log line follow.
            If NenDxcc = " " Then
                NenDxcc = "･"
                If Chec_NenkanOto.Checked = True Then
                    ' JA_DX starting with "JA" gives the JA announcement. Otherwise the general
                    ' one plays unless Chec_NenkanOtoJA is ticked.
                    If Mid(JA_DX, 1, 2) = "JA" Then
                        Call Voice("年間Ｎｅｗ ＪＡ")
                    Else
                        If Chec_NenkanOtoJA.Checked = False Then
                            Call Voice("年間Ｎｅｗ")
                        End If
                    End If
                End If

                ' The log line uses fixed widths: mark 2, call 13, frequency right-aligned to 9,
                ' mode 5, prefix 9, tag 20 and JA_DX 3.
                If Check_YearNew.Checked = False Then
                    Text_TelnetMSG.Text = _
                        "Yn " & LSet(PD_ped, 2) & LSet(PD_cal, 13) & RSet(PD_frq, 9) & " " & LSet(PD_mode, 5) & LSet(PD_pre, 9) & LSet(PD_qso, 20) & LSet(JA_DX, 3) & " 年間Ｎｅｗ" & vbCrLf & _
                      Text_TelnetMSG.Text

                    PD_qso = "Yn" & PD_qso
                End If
            End If
        End If

        ' This call is reached only by lines that passed every drop check above.
        Call Db_TOUROKU("TELNET_")
        If Check_Dxcc_VoiceOFF.Checked = False Then Call SoundOuto()

        ' PD_qso is cleared so that no tag leaks into the next line.
        PD_qso = "" : TelnetJisa = 10
        ' One pass removes blank lines between messages. A run of three line breaks still leaves
        ' one blank line.
        Text_TelnetMSG.Text = Replace(Text_TelnetMSG.Text, vbCrLf & vbCrLf, vbCrLf)
        ' Sorting by addTime descending and moving to the first row brings the newest spot to the
        ' top. Select(0, 0) does the same for the message box, where new lines are prepended.
        TelNetBindingSource.Sort = "addTime desc"
        TelNetBindingSource.MoveFirst()
        Text_TelnetMSG.Select(0, 0)

    End Sub

End Class
