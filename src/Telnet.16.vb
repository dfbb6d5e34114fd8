' Works out the prefix for a callsign reported by the FT-mode decoder, then decides whether that
' entity, band or mode is still needed and stores the result in Jt_Pre and Jt_CanQso. WsjtPre_chk
' resolves the call to a row of the HAMXC prefix table, follows that row's DXCC number into
' HAMCAN, and reads HAMCAN's "R" flags to set Jt_CanQso. The two binding sources' Position values
' are moved to the matched rows as a side effect. The remaining handlers save FT8 display settings
' through KanEdit, open and close the FT8 form while tracking it in Module1.FormOnOff(16), and
' show or clear help text when the mouse enters or leaves a control.
Partial Friend Class Telnet
    Inherits System.Windows.Forms.Form

    Friend Sub WsjtPre_chk(JtCall As String, JtFrq As String, JtMode As String)
        ' Any empty argument leaves Jt_Pre and Jt_CanQso as they were from the previous call.
        If Len(JtCall) < 1 Then Exit Sub
        If Len(JtFrq) < 1 Then Exit Sub
        If Len(JtMode) < 1 Then Exit Sub

        ' Calls containing "-", ":", "<" or ">" are rejected before any table search.
        If InStr(JtCall, "-") > 0 _
        Or InStr(JtCall, ":") > 0 _
        Or InStr(JtCall, "<") > 0 Then
            Exit Sub
        End If

        If InStr(JtCall, ">") > 0 Then
            Exit Sub
        End If
        Dim Jt_Len, max, r As Integer
        Dim Call_Wk, Pre_Wk As String
        Dim KeyIndex2, MatchIndex As Integer
        KeyIndex2 = 0
        MatchIndex = 0
        ' The trailing space is removed by Trim for the first lookup, and CalChk receives this
        ' padded string.
        Call_Wk = JtCall & " "
        ' Jt_CanQso is cleared only after the guards pass, so each path below starts from an empty
        ' result.
        Jt_CanQso = ""

        Try
            ' An exact match on the whole call in Main's table wins outright: column 1 of that row
            ' becomes the prefix and the DXCC and band checks are skipped.
            MatchIndex = Main.HAMXCBindingSource.Find("Date", Trim(Call_Wk))
            If MatchIndex > -1 Then  '　該当する列が見つかった
                Jt_Pre = Main.HAMXCDataGridView(1, MatchIndex).Value.ToString
                Exit Sub
            End If

            CalChk(Call_Wk)  '←JCC等の記号を除去してコールのみに整理

            If Len(Call_Wk) < 1 Then Exit Sub

            ' A call containing JCC or JCG is treated as Japanese straight away.
            If InStr(Call_Wk, "JCC") > 0 Then Jt_Pre = "JA" : Exit Sub
            If InStr(Call_Wk, "JCG") > 0 Then Jt_Pre = "JA" : Exit Sub

            ' A numeric suffix is dropped, so "JA1ABC/1" becomes "JA1ABC". Otherwise, when the
            ' part before the slash is all digits, the call is cut to one character past the
            ' slash, so "3/JA1ABC" becomes "3/J".
            If InStr(Call_Wk, "/") > 0 Then
                Dim Str_L As String

                Str_L = Mid(Call_Wk, InStr(Call_Wk, "/") + 1)

                If IsAllDigit(Str_L) Then
                    Call_Wk = Mid(Call_Wk, 1, InStr(Call_Wk, "/") - 1)
                Else '「/」の前が数字か確認する
                    Str_L = Mid(Call_Wk, 1, InStr(Call_Wk, "/") - 1)
                    If IsAllDigit(Str_L) Then
                        Call_Wk = Mid(Call_Wk, 1, InStr(Call_Wk, "/") + 1)
                    End If
                End If
            End If

            ' The trimmed call is looked up in OldPRE first with a leading hyphen and then as it
            ' stands. Either hit jumps to nextstep with MatchIndex on that row.
            MatchIndex = HAMXCBindingSource.Find("OldPRE", "-" & Call_Wk & "")
            If MatchIndex >= 0 Then GoTo nextstep

            MatchIndex = HAMXCBindingSource.Find("OldPRE", Call_Wk)
            If MatchIndex >= 0 Then GoTo nextstep

            ' For a portable call the shorter side is taken as the prefix. "VK9/JA1ABC" gives
            ' "VK9/", "JA1ABC/P" gives "P", and sides of equal length give the left side plus "/".
            If InStr(Call_Wk, "/") Then
                Dim A, B As String
                A = Trim(Mid(Call_Wk, 1, InStr(Call_Wk, "/") - 1))
                B = Trim(Mid(Call_Wk, InStr(Call_Wk, "/") + 1))
                If Len(A) > Len(B) Then
                    Pre_Wk = B
                    If Len(Pre_Wk) = 1 Then
                        If IsAllDigit(Pre_Wk) Then
                            Pre_Wk = B
                        End If
                    End If
                ElseIf Len(A) < Len(B) Then
                    Pre_Wk = A
                    If Len(Pre_Wk) = 1 AndAlso IsAllDigit(Pre_Wk) Then
                        Pre_Wk = A
                    Else
                        Pre_Wk = A + "/"
                    End If
                Else
                    Pre_Wk = A + "/"
                End If

            Else
                Pre_Wk = Trim(Call_Wk)
            End If

            ' The filter is removed so the following Find calls search every prefix row.
            HAMXCBindingSource.RemoveFilter()

            MatchIndex = HAMXCBindingSource.Find("OldPRE", Pre_Wk)
            If MatchIndex >= 0 Then GoTo nextstep

            ' Characters are dropped from the right until OldPRE matches. Starting from "JA1ABC"
            ' (length 6, max 5), the candidates are "JA1AB", "JA1A", "JA1", "JA" and "J", and the
            ' loop stops once one character is left.
            Jt_Len = Len(Pre_Wk)
            max = Jt_Len - 1

            For r = 0 To Jt_Len
                Pre_Wk = Mid(Pre_Wk, 1, max - r)
                MatchIndex = HAMXCBindingSource.Find("OldPRE", Pre_Wk)
                If MatchIndex >= 0 Then GoTo nextstep
                If Len(Pre_Wk) = 1 Then Exit For
            Next
' When nothing matched, MatchIndex still holds -1 from the last Find, and the grid access below
' then throws into its catch.
nextstep:

        Catch ex As Exception
            ' The message is put in front of the existing log text, so the newest entry is at the
            ' top. For calls longer than two characters it is replaced by a shorter message that
            ' still keeps the old text.
            Text_TelnetMSG.Text = "★　ＦＴ８等「ＮＷ登録者の誤投入」or「学習未登録」でﾌﾟﾘﾌｨｯｸｽが判定出来ませんでした。 " _
                                        & "検索用に加工後のコールサイン = [ " & Call_Wk & " ] " _
                                        & "ＵＰされたコールサイン= [ " & JtCall & " ]  " & Now() & vbCrLf _
                                        & "     " & ex.Message & vbCrLf & Text_TelnetMSG.Text
            If Len(Trim(JtCall)) > 2 Then
                Text_TelnetMSG.Text = "☆　ＦＴ８等プリフィックス検索　ＷＷＷ で次のエラーがありました。" _
                                             & " ＵＰ者のコールサイン（誤投入？）= [ " & JtCall & " ]  " & vbCrLf _
                                             & "        " & ex.Message & vbCrLf & Text_TelnetMSG.Text
            End If
        End Try

        Try
            ' The prefix row becomes current, and column 2 of that row gives the DXCC number used
            ' to find the entity row in HAMCAN.
            HAMXCBindingSource.Position = MatchIndex
            Jt_Pre = HAMXCDataGridView(1, MatchIndex).Value.ToString
            KeyIndex2 = HAMCANBindingSource.Find("DXCCno", HAMXCDataGridView(2, MatchIndex).Value.ToString)
            If KeyIndex2 < 0 Then
                ' Maritime and aeronautical mobile calls with no entity row end quietly. The
                ' padding space lets "/MM" match at the very end of the call.
                If InStr(JtCall + " ", "/MM ") > 0 Then Exit Sub '移動してるからOK
                If InStr(JtCall + " ", "/AM ") > 0 Then Exit Sub '移動してるからOK

                Text_TelnetMSG.Text = "★　ＦＴ８等でプリフィックスが検索できませんでした。　" _
                & "Call =[" & JtCall & "]  index=[" & KeyIndex2 & "] PRE =[" & Jt_Pre & "]  " & vbCrLf & Text_TelnetMSG.Text
                Exit Sub
            End If
            '------------------------------------------------------------------------------
            HAMCANBindingSource.Position = KeyIndex2
        Catch ex As Exception
            ' "-???-" marks a call whose prefix row could not be read, and in that case Jt_CanQso
            ' stays empty.
            Jt_Pre = "-???-"
            Exit Sub
        End Try
        '------------------------------------------------------------------------------


        Try
            '交信運用
            If HAMCANDataGridView(9, KeyIndex2).Value.ToString <> "R" Then
                Jt_CanQso = "MIX"
                ' A missing sound file is skipped (under Mono its background load would throw off the UI thread).
                If My.Computer.FileSystem.FileExists("c:\windows\media\" & Module1.Sound(9)) Then My.Computer.Audio.Play("c:\windows\media\" & Module1.Sound(9), AudioPlayMode.Background)

                '交信モード
            ElseIf HAMCANDataGridView(12, KeyIndex2).Value.ToString <> "R" _
                    AndAlso (Mid(JtMode, 1, 2) = "RT" _
                                    OrElse Mid(JtMode, 1, 2) = "PS" _
                                    OrElse Mid(JtMode, 1, 2) = "RO" _
                                    OrElse Mid(JtMode, 1, 3) = "SST" _
                                    OrElse Mid(JtMode, 1, 2) = "JT" _
                                    OrElse Mid(JtMode, 1, 2) = "FT" _
                                    OrElse Mid(JtMode, 1, 2) = "MF" _
                                    OrElse Mid(JtMode, 1, 2) = "OL" _
                                    OrElse Mid(JtMode, 1, 2) = "Q6") Then
                ' Mode is tested by its first two or three letters, so for example any mode
                ' beginning with "FT" takes this branch.
                If Len(Jt_CanQso) < 1 Then Jt_CanQso = "MOD"

            Else
                '交信バンド-
                Select Case JtFrq
                    ' For each band one column holds the band's "R" flag and a second column is
                    ' read for the "D" result. A band not flagged "R" gives its band label, such
                    ' as "160" or "40m".
                    Case "1."
                        Select Case HAMCANDataGridView(14, KeyIndex2).Value.ToString
                            Case "R"
                                If Trim(HAMCANDataGridView(26, KeyIndex2).Value.ToString) = "" Then
                                    Jt_CanQso = "1.D" & HAMCANDataGridView(26, KeyIndex2).Value.ToString
                                End If
                            Case Else
                                Jt_CanQso = "160"
                        End Select

                    Case "3."
                        Select Case HAMCANDataGridView(15, KeyIndex2).Value.ToString
                            Case "R"
                                If Trim(HAMCANDataGridView(29, KeyIndex2).Value.ToString) = "" Then
                                    Jt_CanQso = "3.D" & HAMCANDataGridView(29, KeyIndex2).Value.ToString
                                End If
                            Case Else
                                Jt_CanQso = "80m"
                        End Select

                    Case "7."
                        Select Case HAMCANDataGridView(16, KeyIndex2).Value.ToString
                            Case "R"
                                If Trim(HAMCANDataGridView(32, KeyIndex2).Value.ToString) = "" Then
                                    Jt_CanQso = "7.D" & HAMCANDataGridView(32, KeyIndex2).Value.ToString
                                End If
                            Case Else
                                Jt_CanQso = "40m"
                        End Select
                    Case "10."
                        Select Case HAMCANDataGridView(17, KeyIndex2).Value.ToString
                            Case "R"
                                If Trim(HAMCANDataGridView(34, KeyIndex2).Value.ToString) = "" Then
                                    Jt_CanQso = "10D" & HAMCANDataGridView(34, KeyIndex2).Value.ToString
                                End If
                            Case Else
                                Jt_CanQso = "30m"
                        End Select

                    Case "14."
                        Select Case HAMCANDataGridView(18, KeyIndex2).Value.ToString
                            Case "R"
                                If Trim(HAMCANDataGridView(37, KeyIndex2).Value.ToString) = "" Then
                                    Jt_CanQso = "14D" & HAMCANDataGridView(37, KeyIndex2).Value.ToString
                                End If
                            Case Else
                                Jt_CanQso = "20m"
                        End Select
                    Case "18."
                        Select Case HAMCANDataGridView(19, KeyIndex2).Value.ToString
                            Case "R"
                                If Trim(HAMCANDataGridView(40, KeyIndex2).Value.ToString) = "" Then
                                    Jt_CanQso = "18D" & HAMCANDataGridView(40, KeyIndex2).Value.ToString
                                End If
                            Case Else
                                Jt_CanQso = "17m"
                        End Select
                    Case "21."
                        Select Case HAMCANDataGridView(20, KeyIndex2).Value.ToString
                            Case "R"
                                If Trim(HAMCANDataGridView(43, KeyIndex2).Value.ToString) = "" Then
                                    Jt_CanQso = "21D" & HAMCANDataGridView(43, KeyIndex2).Value.ToString
                                End If
                            Case Else
                                Jt_CanQso = "15m"
                        End Select
                    Case "24."
                        Select Case HAMCANDataGridView(21, KeyIndex2).Value.ToString
                            Case "R"
                                If Trim(HAMCANDataGridView(46, KeyIndex2).Value.ToString) = "" Then
                                    Jt_CanQso = "24D" & HAMCANDataGridView(46, KeyIndex2).Value.ToString
                                End If
                            Case Else
                                Jt_CanQso = "12m"
                        End Select
                    Case "28." To "29."
                        Select Case HAMCANDataGridView(22, KeyIndex2).Value.ToString
                            Case "R"
                                If Trim(HAMCANDataGridView(49, KeyIndex2).Value.ToString) = "" Then
                                    Jt_CanQso = "28D" & HAMCANDataGridView(49, KeyIndex2).Value.ToString
                                End If
                            Case Else
                                Jt_CanQso = "10m"
                        End Select
                    Case "50." To "54."
                        Select Case HAMCANDataGridView(23, KeyIndex2).Value.ToString
                            Case "R"
                                If Trim(HAMCANDataGridView(53, KeyIndex2).Value.ToString) = "" Then
                                    Jt_CanQso = "50D" & HAMCANDataGridView(53, KeyIndex2).Value.ToString
                                End If
                            Case Else
                                ' The leading space pads the 6 m label to three characters like
                                ' the other band labels.
                                Jt_CanQso = " 6m"
                        End Select
                End Select
            End If


        Catch ex As Exception

            ' Failures while reading the HAMCAN flags or playing the sound are shown in a dialog
            ' and also sent to ErrRight.
            MsgBox("★　「（ＤＸＣＣ番号）検索」で次のエラーがありました 。" & vbCrLf _
                    & "［c:\windows\media\］内に環境設定の［SoundWAV1～9］の［.WEV］が登録されているか確認してください。" & vbCrLf _
                    & "［EDXG］ＨＰ内の［KANKEI］内に［BGA使用サウンドファイル］からもダウンロードできます。" & vbCrLf _
                    & "その中にも無い場合は、別のサウンドに指定変更してください。" & vbCrLf & vbCrLf _
                    & "★　WIN-11①システムからのメッセージ" & vbCrLf _
                    & "    " & ex.Message)
            ErrRight("★　「（ＤＸＣＣ番号）検索」で次のエラーがありました (TELNET) " & vbCrLf _
                    & "    " & ex.Message)

        End Try


    End Sub


    Friend Sub Check_Pre_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_Pre_Ft.CheckedChanged

        ' Nothing is saved while Module1.FormOnOff(8) is empty.
        If Len(Module1.FormOnOff(8)) < 1 Then Exit Sub
        If Check_Pre_Ft.Checked Then
            ' KanEdit stores "1" or "0" under FT8_PreDisp. Turning the option on also fills in a
            ' character count of 6 when the box is empty, which in turn fires the save in
            ' Text_HyujiMojisu_TextChanged.
            KanEdit("1", "FT8_PreDisp", "1", "")
            If Len(Text_HyujiMojisu.Text) < 1 Then
                Text_HyujiMojisu.Text = "6"  '表示文字数
            End If

        Else
            KanEdit("0", "FT8_PreDisp", "1", "")
        End If

    End Sub

    Private Sub Text_HyujiMojisu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_HyujiMojisu.TextChanged
        '表示する文字数に変更時
        If Len(Module1.FormOnOff(8)) < 1 Then Exit Sub
        ' The box text is saved exactly as typed, with no numeric check, under the same
        ' FormOnOff(8) guard as the checkbox.
        KanEdit(Text_HyujiMojisu.Text, "FT8_HyujiMojisu", "1", "")
    End Sub

    Private Sub But_DigtalNew_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles But_DigtalNew.MouseEnter
        But_DigtalNew.BackColor = Color.DeepPink
        ' Each MouseEnter handler shows help text, and the matching MouseLeave handler sends an
        ' empty message with 1 and 0 to clear it.
        Text_TelMsgData("ＦＴ デコード取込画面（開始・終了） " & vbCrLf _
                      & "　　ＦＴのデコード画面を表示・非表示のみでＴＣＰ、ＵＤＰは常時接続状態を維持", 50000, 55)
    End Sub

    Private Sub But_DigtalNew_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles But_DigtalNew.MouseLeave
        But_DigtalNew.BackColor = Color.LightSalmon
        Text_TelMsgData("", 1, 0)
    End Sub

    Friend Sub But_DigtalNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_DigtalNew.Click

        Try
            ' The log, entity and prefix tables are refilled before either branch, so WsjtPre_chk
            ' searches current data whether FT8 is being opened or closed.
            Main.HAMLOGTableAdapter.Fill(Me.JALVOLINDataSet.HAMLOG)
            Main.HAMCANTableAdapter.Fill(Me.JALVOLINDataSet.HAMCAN)
            Main.HAMXCTableAdapter.Fill(Me.JALVOLINDataSet.HAMXC)

            ' The button caption holds the open or closed state, and Module1.FormOnOff(16) is kept
            ' in step with it: "1" while FT8 is shown, empty once it is closed.
            If But_DigtalNew.Text = "ＦＴ画面" Then

                FT8.Show()
                But_DigtalNew.Text = "ＦＴ終了"
                Module1.FormOnOff(16) = "1"
                Voice("ＦＴ開始")

            Else '終了時　位置の記憶
                But_DigtalNew.Text = "ＦＴ画面"
                Try
                    Dim Size_Wk As String
                    ' The size is saved as "height, width", together with this form's X and Y
                    ' position.
                    Size_Wk = Me.Size.Height.ToString & ", " & Me.Size.Width.ToString
                    KanEdit(CStr(Me.Location.X), "FtMsgGamn_X", "1", "")
                    KanEdit(CStr(Me.Location.Y), "FtMsgGamn_Y", "1", "")
                    KanEdit(Size_Wk, "FtMsgGamn_HW", "1", "")

                Catch ex As Exception
                    ' A failure while saving the layout is reported but does not stop FT8 from
                    ' closing.
                    ErrRight("★　「ＦＴ　終了時の処理」で次のエラーがありました。" & vbCrLf _
                             & "    " & ex.Message)
                End Try

                FT8.Close()
                Module1.FormOnOff(16) = ""
                Voice("ＦＴ終了")

            End If

        Catch ex As Exception
            ErrRight("★　「ＦＴ８　フォームＯＮ・ＯＦＦ」で次のエラーがありました。 " & vbCrLf _
                     & "    " & ex.Message)
        End Try


    End Sub

    Private Sub But_DispLocationCLS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles But_DispLocationCLS.MouseEnter
        Text_TelMsgData("ＦＴ８画面の表示位置を初期化します。" & vbCrLf _
                      & "クリック後に常時表示したい場所に移動させてください。", 10000, 55)
    End Sub

    Private Sub But_DispLocationCLS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles But_DispLocationCLS.MouseLeave
        Text_TelMsgData("", 1, 0)
    End Sub

    Friend Sub But_DispLocationCLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_DispLocationCLS.Click
        Try
            ' Setting X and Y to 0 resets the saved position. FT8 is hidden rather than closed,
            ' and the flag is cleared even when saving fails.
            KanEdit("0", "FtMsgGamn_X", "1", "")
            KanEdit("0", "FtMsgGamn_Y", "1", "")
            Module1.FormOnOff(16) = ""
            FT8.Hide()
            Voice("表示位置をメイン画面の左上に変更登録しました")

        Catch ex As Exception
            ErrRight("★　「終了時の処理」で次のエラーがありました。 " & vbCrLf _
                     & "    " & ex.Message)
            Module1.FormOnOff(16) = ""
        End Try


    End Sub

    ''' <summary>
    ''' But_JtFtData's MouseLeave also runs But_WsJtSSetumei_MouseLeave, so leaving that button both
    ''' closes Tbox and clears the message.
    ''' </summary>
    Private Sub But_JtFtData_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles But_FTaddress.MouseLeave, But_JtFtData.MouseLeave
        Tbox.Close()
    End Sub

    Private Sub Text_JtdxAddress_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_JtdxAddress.MouseEnter

        ' The help text depends on whether the typed log path exists. A missing file brings longer
        ' instructions on copying the path from the program's log directory.
        If Not System.IO.File.Exists(Text_JtdxAddress.Text) Then
            Text_TelMsgData(Text_JtdxAddress.Text & "が正しくありません。" & vbCrLf _
                            & "ＪＴＤＸの［ﾌｧｲﾙ］⇒[ログディレクトリーを開く]を選択し" & vbCrLf _
                            & "⇒[wsjtx_log.adi]を🖱で右クリック" & vbCrLf _
                            & "⇒［パスのコピー］を選択し、貼り付けてください。" & vbCrLf _
                            & "当方の張付け例：［C:\Users\user01\AppData\Local\JTDX\wsjtx_log.adi］" & vbCrLf _
                            & "［wsjtx_log.adi］＝ＪＴＤＸが更新した結果のＬＯＧファイルです。" & vbCrLf _
                            & "これをＢＧＡＬＯＧで作成したファイル(C:\JALVOLIN\wsjtx_log.adi)で上書きします。", 10000, 120)

        Else
            Text_TelMsgData(Text_JtdxAddress.Text & "を使用します。" & vbCrLf _
                            & "この設定アドレスは存在します。" & vbCrLf _
                            & "マージ後使用できない場合はＪＴＤＸをチェックしてそのアドレスに変更してください。", 10000, 55)
        End If

    End Sub

    Private Sub Text_WsjtAddress_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_WsjtAddress.MouseEnter
        ' This check and its messages match the JTDX handler but read the WSJT-X path box.
        If Not System.IO.File.Exists(Text_WsjtAddress.Text) Then
            Text_TelMsgData(Text_WsjtAddress.Text & "が正しくありません。" & vbCrLf _
                            & "ＷＳＪＴ-Ｘの［ﾌｧｲﾙ］⇒[ログディレクトリーを開く]を選択し" & vbCrLf _
                            & "⇒[wsjtx_log.adi]を🖱で右クリック" & vbCrLf _
                            & "⇒［パスのコピー］を選択し、貼り付けてください。" & vbCrLf _
                            & "当方の張付け例：［C:\Users\user01\AppData\Local\JTDX\wsjtx_log.adi］" & vbCrLf _
                            & "［wsjtx_log.adi］＝ＪＴＤＸが更新した結果のＬＯＧファイルです。" & vbCrLf _
                            & "これをＢＧＡＬＯＧで作成したファイル(C:\JALVOLIN\wsjtx_log.adi)で上書きします。", 10000, 120)

        Else
            Text_TelMsgData(Text_WsjtAddress.Text & "を使用します。" & vbCrLf _
                            & "この設定アドレスは存在します。" & vbCrLf _
                            & "マージ後使用できない場合はＷＳＪＴ－Ｘをチェックしてそのアドレスに変更してください。", 10000, 55)
        End If

    End Sub

    ''' <summary>
    ''' One handler clears the message for both log-path boxes.
    ''' </summary>
    Private Sub Text_JtdxAddress_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_WsjtAddress.MouseLeave, Text_JtdxAddress.MouseLeave
        Text_TelMsgData("", 1, 0)
    End Sub

    Private Sub But_WsJtSSetumei_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles But_JtFtData.MouseEnter
        ' Explains the merge: an ADIF file is written from the logbook into its own folder and
        ' then copied over the JTDX and WSJT-X logs with a separate button.
        Text_TelMsgData("ＪＴＤＸ、ＷＳＪＴの交信データをマージ（ＢＧＡＬＯＧに統一）" & vbCrLf _
                      & "　BGALOGの交信データからＡＤＩＦファイルを作成して下のフォルダーに書込" & vbCrLf _
                      & "　データはＢＧＡＬＯＧフォルダーに出力" & vbCrLf _
                      & "　下の③ボタンでＪＴＤＸ、ＷＳＪＴフォルダーに上書き" & vbCrLf, 10000, 80)
    End Sub
    Private Sub But_WsJtSSetumei_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles But_JtFtData.MouseLeave
        Text_TelMsgData("", 1, 0)
    End Sub

End Class
