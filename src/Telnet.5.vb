' Decides whether a telnet spot (frequency, mode, DXCC number, callsign) is still wanted for a
' DXCC entity, and records the answer by appending bracketed tags to the class-level string
' PD_qso. The entity's row is found in HAMCANBindingSource, and cells of that row in
' HAMCANDataGridView are read. A tag is added for a value other than "R" in an entity, mode or
' band column, or for a short value in a band-and-mode column. Checks run from broad to narrow
' (entity, mode, band, band-and-mode), and each later stage runs only while PD_qso is still blank.
' Problems are reported through Text_TelnetMSG, Text_TelMsgData, Msg, Tbox or ErrRight and end the
' method.
Partial Class Telnet
    Inherits Form

    ''' <summary>
    ''' The parameters are ByRef, but none is reassigned here; the result is only what gets appended
    ''' to PD_qso. This method never clears PD_qso, so a value it already holds on entry stays and
    ''' also suppresses the mode and band stages below.
    ''' </summary>
    Friend Sub DxccNewChk(ByRef PD_frq As String, ByRef PD_mode As String, ByRef PD_Dxcc As String, ByRef PD_cal As String)
        Dim pdFRQ As String = ""
        ' Precondition: a DXCC number of exactly three characters that is not "---", a dot
        ' somewhere in the frequency, a mode of at least two characters and a callsign of at least
        ' three. Failing any of these leaves PD_qso untouched.
        If PD_Dxcc = "" OrElse PD_Dxcc = "---" OrElse Not Len(PD_Dxcc) = 3 OrElse InStr(PD_frq, ".") < 1 OrElse Not Len(PD_mode) >= 2 OrElse Len(PD_cal) < 3 Then
            ' New messages are put in front of the existing text, so the newest error shows at the
            ' top of the box.
            Text_TelnetMSG.Text = "★　情報不足によるＤＸＣＣ検索エラー　PD_Dxcc=" & PD_Dxcc & " PD_frq=" & PD_frq & " PD_mode" & PD_mode & vbCrLf & Text_TelnetMSG.Text
            Exit Sub
        End If

        ' Find returns -1 when no row has this DXCCno. The index is then used as a row number into
        ' HAMCANDataGridView, so the grid rows must follow the binding source's order for the
        ' cells read below to belong to this entity.
        Dim F_index As Integer = HAMCANBindingSource.Find("DXCCno", PD_Dxcc)
        If F_index < 0 Then
            Text_TelnetMSG.Text = "★　ＤＸＣＣ検索エラー　PD_Dxcc=" & PD_Dxcc & " PD_frq=" & PD_frq & " PD_mode" & PD_mode & vbCrLf & Text_TelnetMSG.Text
            Exit Sub
        End If
        ' Mchk is the mode key used by the band Select Case blocks. It is declared before the Try
        ' so that the outer Catch can print it.
        Dim Mchk As String = ""

        Try

            ' The trimmed copy is used only for the dot test below, which reports through a
            ' message dialog rather than the telnet box.
            pdFRQ = Trim(PD_frq)
            If InStr(pdFRQ, ".") < 1 Then
                Msg.Txt("★　周波数に［.］(ﾄﾞｯﾄ)が含まれていません。" & vbCrLf & "　（※　理由＝レコードが無い、または、テキスト欄にコールサインが未記入）")
                Exit Sub
            End If

            ' Keeps the frequency text up to and including its first dot, e.g. "14.074" becomes
            ' "14." and "1.830" becomes "1.". These prefixes are what the band Case labels match.
            pdFRQ = Mid(PD_frq, 1, InStr(PD_frq, "."))
            'ＤＸＣＣグリッドの到達可否を判定
            '---------------------------------------------------

            Try
                ' Column 9 is the entity-wide cell: any value but "R" adds the MIX tag, and the
                ' now non-blank PD_qso makes every later stage skip. ToString on an empty
                ' (Nothing) cell, or a bad row index, throws here, and the inner Catch turns that
                ' into a message.
                If Not HAMCANDataGridView.Item(9, F_index).Value.ToString = "R" Then
                    PD_qso &= "[=MIX=]"
                End If
            Catch ex As Exception
                ' Prepends a diagnostic with all working values to the telnet message box and
                ' abandons the check, leaving PD_qso as it was.
                Text_TelnetMSG.Text = "★　「ＤＸＣＣニュー検索 テルネット画面専用」で次のエラーがありました (TELNET)" & vbCrLf &
                    "    Call=[" & PD_cal & "]  PD_mode=[" & PD_mode & "]   pdFRQ=[" & pdFRQ & "]  DXCCno=[" & PD_Dxcc &
                    "]   Mchk=[" & Mchk & "]   F_index=[" & F_index & "]  PD_qso=[" & PD_qso & "]" & vbCrLf &
                    "インデックスエラーが発生して正常にデータを受信できない状況が発生しました。" & vbCrLf &
                    "連続で発生する場合は「①テルネット取り込みデータの全削除」や「②ＢＧＡＬＯＧの再起動」を行ってみてください。）" & vbCrLf &
                    "    " & ex.Message
                Exit Sub
            End Try

            ' The mode key is the first three characters of the trimmed mode, or both characters
            ' when it has exactly two: "RTTY" gives "RTT", "FT8" gives "FT8" and "CW" gives "CW".
            ' A mode that trims to fewer than two characters is reported and ends the method.
            If Len(Trim(PD_mode)) > 2 Then
                Mchk = Mid(Trim(PD_mode), 1, 3)
            ElseIf Len(Trim(PD_mode)) = 2 Then
                Mchk = Mid(Trim(PD_mode), 1, 2)
            Else
                Tbox.Msg1("バンド別・モード別でエラー  Mchk=[" & Mchk & "]    PD_mode=[" & PD_mode & "]")
                Exit Sub
            End If


            ' Guard so that a blank key never reaches the band blocks, where it would fall into
            ' their Case Else.
            If Trim(Mchk) = "" Then
                Text_TelMsgData("★　「モード」が取得できていないエラーがありました。", 10000, 62)
                Exit Sub
            End If

            ' The mode stage reads column 10 for SSB, 11 for CW and 12 for the digital prefixes.
            ' It compares the leading characters of the untrimmed mode, and the ElseIf chain adds
            ' at most one tag.
            If Trim(PD_qso) = "" Then

                ' Example: for mode "SSB" the first two characters are "SS". If column 10 is not
                ' "R", the SSB tag is added and the band stage is skipped.
                If HAMCANDataGridView.Item(10, F_index).Value.ToString <> "R" AndAlso Mid(PD_mode, 1, 2) = "SS" Then
                    PD_qso &= "[=SSB=]"
                ElseIf HAMCANDataGridView.Item(11, F_index).Value.ToString <> "R" AndAlso Mid(PD_mode, 1, 2) = "CW" Then
                    PD_qso &= "[=CW=]"
                ElseIf HAMCANDataGridView.Item(12, F_index).Value.ToString <> "R" AndAlso (Mid(PD_mode, 1, 2) = "FT" OrElse
                    Mid(PD_mode, 1, 2) = "RT" OrElse Mid(PD_mode, 1, 2) = "RO" OrElse Mid(PD_mode, 1, 3) = "SST" OrElse
                    Mid(PD_mode, 1, 2) = "JT" OrElse Mid(PD_mode, 1, 2) = "PS" OrElse Mid(PD_mode, 1, 2) = "MF" OrElse
                    Mid(PD_mode, 1, 2) = "OL" OrElse Mid(PD_mode, 1, 2) = "Q6") Then
                    PD_qso &= "[=DIG=]"
                End If
            End If

            ' The band stage runs only when neither the MIX tag nor a mode tag was added. Each
            ' band first reads a band-wide column (14 for "1." through 23 for "50." to "54."), and
            ' any value but "R" adds the band tag. When that column is "R", the mode key picks a
            ' band-and-mode column, which is tagged only if its text is shorter than two
            ' characters; the cell's own text is appended after the tag.
            If Trim(PD_qso) = "" Then
                '---------------------------------------------------

                Select Case Mid(pdFRQ, 1, InStr(pdFRQ, "."))

                    Case Is = "1."
                        ' Example: frequency "1.830", column 14 holding "R" and mode "CW". An
                        ' empty column 25 makes PD_qso "[1.9_CW]", a single character there
                        ' follows the tag, and two or more characters leave PD_qso blank.
                        If Not HAMCANDataGridView.Item(14, F_index).Value.ToString = "R" Then
                            PD_qso &= "[=160M=]"
                        Else

                            Select Case Mchk

                                Case "CW"
                                    If Len(HAMCANDataGridView.Item(25, F_index).Value.ToString) < 2 Then PD_qso &= "[1.9_CW]" & HAMCANDataGridView.Item(25, F_index).Value.ToString
                                ' This band has no SSB case, so an SSB spot here goes to Case Else
                                ' and exits with a mode message. "DV" and "DD" can match because a
                                ' two-character mode gives a two-character key.
                                Case "FT8", "FT4", "RTT", "PSK", "SST", "ROS", "JT6", "OLI", "DV", "DD", "Q65"

                                    If Len(HAMCANDataGridView.Item(26, F_index).Value.ToString) < 2 Then PD_qso &= "[1.9_DIG]" & HAMCANDataGridView.Item(26, F_index).Value.ToString
                                Case Else
                                    ' A key not listed for the band is reported through
                                    ' Text_TelMsgData with the callsign, mode and frequency, and
                                    ' the method ends without a tag.
                                    Text_TelMsgData("★　「モード」が取得できていないエラーがありました。" & vbCrLf & "PD_cal=" & PD_cal & "  Mode=[" & PD_mode & "]  pdFRQ=[" & pdFRQ & "]", 8000, 62)
                                    Exit Sub


                            End Select

                        End If

                    ' "3." band: band column 15, then column 27 for CW, 28 for SSB and 29 for
                    ' digital.
                    Case Is = "3."
                        If Not HAMCANDataGridView.Item(15, F_index).Value.ToString = "R" Then
                            PD_qso &= "[=80M=]"
                        Else
                            Select Case Mchk

                                Case "CW"
                                    If Len(HAMCANDataGridView.Item(27, F_index).Value.ToString) < 2 Then PD_qso &= "[3.5_CW]" & HAMCANDataGridView.Item(27, F_index).Value.ToString
                                Case "SSB"
                                    If Len(HAMCANDataGridView.Item(28, F_index).Value.ToString) < 2 Then PD_qso &= "[3.5_SSB]" & HAMCANDataGridView.Item(28, F_index).Value.ToString
                                Case "RTT", "PSK", "SST", "ROS", "JT6", "FT4", "FT8", "OLI", "DV", "DD", "Q65"
                                    If Len(HAMCANDataGridView.Item(29, F_index).Value.ToString) < 2 Then PD_qso &= "[3.5_DIG]" & HAMCANDataGridView.Item(29, F_index).Value.ToString
                                Case Else
                                    Text_TelMsgData("★　「モード」が取得できていないエラーがありました。" & vbCrLf & "PD_cal=" & PD_cal & "  Mode=[" & PD_mode & "]  pdFRQ=[" & pdFRQ & "]", 8000, 62)
                                    Exit Sub

                            End Select

                        End If

                    ' "7." band: band column 16, then column 30 for CW, 31 for SSB and 32 for
                    ' digital.
                    Case Is = "7."
                        If Not HAMCANDataGridView.Item(16, F_index).Value.ToString = "R" Then
                            PD_qso &= "[=40M=]"
                        Else

                            Select Case Mchk

                                Case "CW"
                                    If Len(HAMCANDataGridView.Item(30, F_index).Value.ToString) < 2 Then PD_qso &= "[7_CW]" & HAMCANDataGridView.Item(30, F_index).Value.ToString

                                Case "SSB"
                                    If Len(HAMCANDataGridView.Item(31, F_index).Value.ToString) < 2 Then PD_qso &= "[7_SSB]" & HAMCANDataGridView.Item(31, F_index).Value.ToString
                                Case "RTT", "PSK", "SST", "ROS", "JT6", "FT4", "FT8", "OLI", "DV", "DD", "Q65"
                                    If Len(HAMCANDataGridView.Item(32, F_index).Value.ToString) < 2 Then PD_qso &= "[7_DIG]" & HAMCANDataGridView.Item(32, F_index).Value.ToString
                                Case Else
                                    Text_TelMsgData("★　「モード」が取得できていないエラーがありました。" & vbCrLf & "PD_cal=" & PD_cal & "  Mode=[" & PD_mode & "]  pdFRQ=[" & pdFRQ & "]", 8000, 62)
                                    Exit Sub

                            End Select

                        End If

                    ' "10." band: band column 17, then column 33 for CW and 34 for digital. There
                    ' is no SSB case, so SSB spots end through Case Else.
                    Case Is = "10."
                        If Not HAMCANDataGridView.Item(17, F_index).Value.ToString = "R" Then
                            PD_qso &= "[=30M=]"
                        Else
                            Select Case Mchk

                                Case "CW"
                                    If Len(HAMCANDataGridView.Item(33, F_index).Value.ToString) < 2 Then PD_qso &= "[10_CW]" & HAMCANDataGridView.Item(33, F_index).Value.ToString
                                Case "RTT", "PSK", "SST", "ROS", "JT6", "FT4", "FT8", "OLI", "DV", "DD", "Q65"
                                    If Len(HAMCANDataGridView.Item(34, F_index).Value.ToString) < 2 Then PD_qso &= "[10_DIG]" & HAMCANDataGridView.Item(34, F_index).Value.ToString
                                Case Else
                                    Text_TelMsgData("★　「モード」が取得できていないエラーがありました。" & vbCrLf & "PD_cal=" & PD_cal & "  Mode=[" & PD_mode & "]  pdFRQ=[" & pdFRQ & "]", 8000, 62)
                                    Exit Sub

                            End Select

                        End If


                    ' "14." band: band column 18, then column 35 for CW, 36 for SSB and 37 for
                    ' digital.
                    Case Is = "14."
                        If Not HAMCANDataGridView.Item(18, F_index).Value.ToString = "R" Then
                            PD_qso &= "[=20M=]"
                        Else

                            Select Case Mchk

                                Case "CW"
                                    If Len(HAMCANDataGridView.Item(35, F_index).Value.ToString) < 2 Then PD_qso &= "[14_CW]" & HAMCANDataGridView.Item(35, F_index).Value.ToString
                                Case "SSB"
                                    If Len(HAMCANDataGridView.Item(36, F_index).Value.ToString) < 2 Then PD_qso &= "[14_SSB]" & HAMCANDataGridView.Item(36, F_index).Value.ToString
                                Case "RTT", "PSK", "SST", "ROS", "JT6", "FT4", "FT8", "OLI", "DV", "DD", "Q65"
                                    If Len(HAMCANDataGridView.Item(37, F_index).Value.ToString) < 2 Then PD_qso &= "[14_DIG]" & HAMCANDataGridView.Item(37, F_index).Value.ToString
                                Case Else
                                    Text_TelMsgData("★　「モード」が取得できていないエラーがありました。" & vbCrLf & "PD_cal=" & PD_cal & "  Mode=[" & PD_mode & "]  pdFRQ=[" & pdFRQ & "]", 8000, 62)
                                    Exit Sub

                            End Select

                        End If

                    ' "18." band: band column 19, then column 38 for CW, 39 for SSB and 40 for
                    ' digital.
                    Case Is = "18."
                        If Not HAMCANDataGridView.Item(19, F_index).Value.ToString = "R" Then
                            PD_qso &= "[=17M=]"
                        Else
                            Select Case Mchk

                                Case "CW"
                                    If Len(HAMCANDataGridView.Item(38, F_index).Value.ToString) < 2 Then PD_qso &= "[18_CW]" & HAMCANDataGridView.Item(38, F_index).Value.ToString
                                Case "SSB"
                                    If Len(HAMCANDataGridView.Item(39, F_index).Value.ToString) < 2 Then PD_qso &= "[18_SSB]" & HAMCANDataGridView.Item(39, F_index).Value.ToString
                                Case "RTT", "PSK", "SST", "ROS", "JT6", "FT4", "FT8", "OLI", "DV", "DD", "Q65"
                                    If Len(HAMCANDataGridView.Item(40, F_index).Value.ToString) < 2 Then PD_qso &= "[18_DIG]" & HAMCANDataGridView.Item(40, F_index).Value.ToString
                                Case Else
                                    Text_TelMsgData("★　「モード」が取得できていないエラーがありました。" & vbCrLf & "PD_cal=" & PD_cal & "  Mode=[" & PD_mode & "]  pdFRQ=[" & pdFRQ & "]", 8000, 62)
                                    Exit Sub

                            End Select

                        End If

                    ' "21." band: band column 20, then column 41 for CW, 42 for SSB and 43 for
                    ' digital.
                    Case Is = "21."
                        If Not HAMCANDataGridView.Item(20, F_index).Value.ToString = "R" Then
                            PD_qso &= "[=15M=]"
                        Else
                            Select Case Mchk

                                Case "CW"
                                    If Len(HAMCANDataGridView.Item(41, F_index).Value.ToString) < 2 Then PD_qso &= "[21_CW]" & HAMCANDataGridView.Item(41, F_index).Value.ToString
                                Case "SSB"
                                    If Len(HAMCANDataGridView.Item(42, F_index).Value.ToString) < 2 Then PD_qso &= "[21_SSB]" & HAMCANDataGridView.Item(42, F_index).Value.ToString
                                Case "RTT", "PSK", "SST", "ROS", "JT6", "FT4", "FT8", "OLI", "DV", "DD", "Q65"
                                    If Len(HAMCANDataGridView.Item(43, F_index).Value.ToString) < 2 Then PD_qso &= "[21_DIG]" & HAMCANDataGridView.Item(43, F_index).Value.ToString
                                Case Else
                                    Text_TelMsgData("★　「モード」が取得できていないエラーがありました。" & vbCrLf & "PD_cal=" & PD_cal & "  Mode=[" & PD_mode & "]  pdFRQ=[" & pdFRQ & "]", 8000, 62)
                                    Exit Sub

                            End Select

                        End If
                    ' "24." band: band column 21, then column 44 for CW, 45 for SSB and 46 for
                    ' digital.
                    Case Is = "24."
                        If Not HAMCANDataGridView.Item(21, F_index).Value.ToString = "R" Then
                            PD_qso &= "[=12M=]"
                        Else
                            Select Case Mchk

                                Case "CW"
                                    If Len(HAMCANDataGridView.Item(44, F_index).Value.ToString) < 2 Then PD_qso &= "[24_CW]" & HAMCANDataGridView.Item(44, F_index).Value.ToString
                                Case "SSB"
                                    If Len(HAMCANDataGridView.Item(45, F_index).Value.ToString) < 2 Then PD_qso &= "[24_SSB]" & HAMCANDataGridView.Item(45, F_index).Value.ToString
                                Case "RTT", "PSK", "SST", "ROS", "JT6", "FT4", "FT8", "OLI", "DV", "DD", "Q65"
                                    If Len(HAMCANDataGridView.Item(46, F_index).Value.ToString) < 2 Then PD_qso &= "[24_DIG]" & HAMCANDataGridView.Item(46, F_index).Value.ToString
                                Case Else
                                    Text_TelMsgData("★　「モード」が取得できていないエラーがありました。" & vbCrLf & "PD_cal=" & PD_cal & "  Mode=[" & PD_mode & "]  pdFRQ=[" & pdFRQ & "]", 8000, 62)
                                    Exit Sub

                            End Select

                        End If
                    ' This is a string range, not a numeric one: a prefix that sorts between "28."
                    ' and "29." inclusive matches, so both "28." and "29." land here. Band column
                    ' 22, then column 47 for CW, 48 shared by SSB and FM, and 49 for digital.
                    Case "28." To "29."
                        If Not HAMCANDataGridView.Item(22, F_index).Value.ToString = "R" Then
                            PD_qso &= "[=10M=]"
                        Else

                            Select Case Mchk

                                Case "CW"

                                    If Len(HAMCANDataGridView.Item(47, F_index).Value.ToString) < 2 Then PD_qso &= "[28_CW]" & HAMCANDataGridView.Item(47, F_index).Value.ToString
                                ' FM is accepted only in this band and the "50." band; elsewhere
                                ' it falls to Case Else.
                                Case "SSB", "FM"
                                    If Len(HAMCANDataGridView.Item(48, F_index).Value.ToString) < 2 Then PD_qso &= "[28_SSB]" & HAMCANDataGridView.Item(48, F_index).Value.ToString
                                Case "RTT", "PSK", "SST", "ROS", "JT6", "FT4", "FT8", "OLI", "DV", "DD", "Q65"
                                    If Len(HAMCANDataGridView.Item(49, F_index).Value.ToString) < 2 Then PD_qso &= "[28_DIG]" & HAMCANDataGridView.Item(49, F_index).Value.ToString
                                Case Else
                                    Text_TelMsgData("★　「モード」が取得できていないエラーがありました。" & vbCrLf & "PD_cal=" & PD_cal & "  Mode=[" & PD_mode & "]  pdFRQ=[" & pdFRQ & "]", 8000, 62)
                                    Exit Sub

                            End Select

                        End If
                    ' A string range covering the prefixes "50." through "54.". Band column 23,
                    ' then column 51 for CW, 52 shared by SSB and FM, and 53 for digital.
                    Case "50." To "54."
                        If Not HAMCANDataGridView.Item(23, F_index).Value.ToString = "R" Then
                            PD_qso &= "[=6M=]"
                        Else
                            Select Case Mchk

                                Case "CW"
                                    If Len(HAMCANDataGridView.Item(51, F_index).Value.ToString) < 2 Then PD_qso &= "[50_CW]" & HAMCANDataGridView.Item(51, F_index).Value.ToString
                                Case "SSB", "FM"
                                    If Len(HAMCANDataGridView.Item(52, F_index).Value.ToString) < 2 Then PD_qso &= "[50_SSB]" & HAMCANDataGridView.Item(52, F_index).Value.ToString
                                Case "RTT", "PSK", "SST", "ROS", "JT6", "FT4", "FT8", "OLI", "DV", "DD", "Q65"
                                    If Len(HAMCANDataGridView.Item(53, F_index).Value.ToString) < 2 Then PD_qso &= "[50_DIG]" & HAMCANDataGridView.Item(53, F_index).Value.ToString
                                Case Else
                                    Text_TelMsgData("★　「モード」が取得できていないエラーがありました。" & vbCrLf & "PD_cal=" & PD_cal & "  Mode=[" & PD_mode & "]  pdFRQ=[" & pdFRQ & "]", 8000, 62)
                                    Exit Sub

                            End Select

                        End If
                    ' Any other prefix, such as "144.", is not checked and leaves PD_qso
                    ' unchanged.
                    Case Else
                        Exit Sub
                End Select

            End If


        Catch ex As Exception
            ' Handler for any exception in the checks. It sends a short prompt through
            ' Text_TelMsgData, puts the full diagnostic with ex.Message at the top of
            ' Text_TelnetMSG, and passes the same details to ErrRight. Any tag added before the
            ' failure stays in PD_qso.
            Text_TelMsgData("★★★　エラー処理を実施してください。　★★★" & vbCrLf & "この下のテキスト画面を見て実施してください。", 8000, 62)
            Text_TelnetMSG.Text = "★　「ＤＸＣＣニュー検索 テルネット画面専用」で次のエラーがありました (TELNET)" & vbCrLf &
                "    Call=[" & PD_cal & "]  PD_mode=[" & PD_mode & "]   pdFRQ=[" & pdFRQ & "]  DXCCno=[" & PD_Dxcc &
                "]   Mchk=[" & Mchk & "]   F_index=[" & F_index & "]  PD_qso=[" & PD_qso & "]" & vbCrLf &
                "インデックスエラーが発生して正常にデータを受信できない状況が発生しています。" & vbCrLf &
                "一旦、［テルネット］⇒取込先の右にある件数を［0全削除］に変更してから再取込をしてください。" & vbCrLf &
                "これでもエラーが発生する場合は［0全削除］設定後BGALOGを再起動してください。" & vbCrLf &
                "（モード、等のチェック判定項目が取得できていません。）" & vbCrLf &
                "    " & ex.Message
            Call ErrRight("★　「ＤＸＣＣニュー検索 テルネット画面専用」で次のエラーがありました (TELNET)" & vbCrLf &
                "    Call=[" & PD_cal & "]  PD_mode=[" & PD_mode & "]   pdFRQ=[" & pdFRQ & "]  DXCCno(PD_Dxcc)=[" & PD_Dxcc &
                "]   Mchk=[" & Mchk & "]   F_index=[" & F_index & "]  PD_qso=[" & PD_qso & "]" & vbCrLf &
                "    " & ex.Message)
        End Try

    End Sub


End Class
