' Turns the buffered DX-cluster text in AllTelnetMemory into the band-scope list box on this form.
' ScopeAdd reads the buffer line by line and cuts fixed columns out of each line. It drops repeats
' and the lines the check boxes exclude, then formats the rest into List_Scope rows. It stops at a
' time cutoff or at a row count, depending on Check_TimOnOff. PedFrq reduces a frequency to a band
' key, used both for band filtering and by PedQSOchk, which looks the callsign up in the
' PedStation grid and returns that band and mode's cell as a mark.
Partial Class Telnet
    Inherits System.Windows.Forms.Form

    ''***************************************************************************************
    ''************       バンドスコープへの書き込みプロシジャ             ******************
    ''***************************************************************************************

    ''★ バンドスコープへの書きこみ
    Private Sub ScopeAdd()
        ' Nothing is rebuilt while the telnet combo shows the not-connected text or the stop box
        ' is ticked, so the list keeps its previous contents.
        If Main.Combo_telnet.Text = "非接続" Then Exit Sub
        If Chec_Stop.Checked = True Then Exit Sub
        ' Starts at the current time and is lowered to the oldest line time actually used; it
        ' later feeds the age shown in Label_NowTime.
        Dim DxMaxTime As String = Format(Now, "MM/dd HH:mm:ss").ToString
        Dim BufChkData As String = ""
        Dim TIMdataA As String = ""  ' 取り込んだデータ（TIMdata）
        Dim TIMdataB As String = ""  ' 表示する
        Dim InDataTime As String = ""
        '012345678901234567890123456789012345678901234567890123456789012345678901234567890
        '          1         2         3         4         5         6         7         8
        Dim PicTime As String = "" ' バンドスコープのポイント
        Try
            ' Each ticked band box adds its band key followed by a space, and a key found here by
            ' InStr means that band is hidden. For example, with only Check_20 ticked the string
            ' is " 14. 40. ", so every spot whose key is "14." is skipped; "40." is always
            ' appended.
            Dim FilterBand As String = " "
            If Check_16.Checked = True Then FilterBand += "1.8 "   '   1.8
            If Check_80.Checked = True Then FilterBand += "3. "    '   1.9, 3.5
            If Check_40.Checked = True Then FilterBand += "7. "    '   7,
            If Check_30.Checked = True Then FilterBand += "10. "   '   10
            If Check_20.Checked = True Then FilterBand += "14. "   '   14
            If Check_17.Checked = True Then FilterBand += "18. "   '   18
            If Check_15.Checked = True Then FilterBand += "21. "   '   21
            If Check_12.Checked = True Then FilterBand += "24. "   '   24
            If Check_10.Checked = True Then FilterBand += "28. "   '   28,29
            If Check_06.Checked = True Then FilterBand += "50. "   '   50,51,52,53
            FilterBand += "40. "
            If List_Scope.Items.Count > 0 Then List_Scope.Items.Clear()
            Dim ScopeMinit As Integer
            ' A non-numeric or empty stock time is reset to 15 in both the label and ScopeMinit;
            ' ScopeMinit only feeds PicTime, which appears solely in the error log.
            If IsAllDigit(Label_StokTIme.Text) = False OrElse
                Len(Label_StokTIme.Text) < 1 Then
                Label_StokTIme.Text = "15"
                ScopeMinit = 15
            Else
                If IsAllDigit(Label_StokTIme.Text) = True AndAlso
                   Len(Trim(Label_StokTIme.Text)) > 0 Then ScopeMinit = CInt(Label_StokTIme.Text) Else ScopeMinit = 15
            End If
            PicTime = Format(DateAdd(DateInterval.Minute, 0 - ScopeMinit, Now), "MM/dd HH:mm").ToString
            ' An empty buffer leaves the list cleared and the status label untouched.
            If Len(Trim(AllTelnetMemory)) < 1 Then Exit Sub
            Using sr As New System.IO.StringReader(AllTelnetMemory)
                Dim CountX As Integer = 0
                Do While sr.Peek() > -1
                    Dim AllTexts = sr.ReadLine()
                    If Len(Trim(AllTexts)) > 0 Then
                        ' Each line is fixed-column: characters 1–11 hold the "MM/dd HH:mm" time,
                        ' 13 a status flag, 15–23 the frequency, 25–28 the mode, 30–40 the
                        ' callsign, 80–87 a prefix, 89–108 rig/power text and 120–121 the JARL
                        ' field.
                        TIMdataA = Mid(AllTexts, 1, 11)
                        If Check_TimOnOff.Checked = True Then ' ========================================================================   ON
                            ' With Check_TimOnOff ticked the cutoff comes from Label_StokTIme, but
                            ' the loop then stops by row count instead; otherwise the cutoff comes
                            ' from Combot_Hyoujisu, which is also copied into the label.
                            TIMdataB = Format(DateAdd(DateInterval.Minute, 0 - CInt(Label_StokTIme.Text), Now), "MM/dd HH:mm").ToString
                        Else ' ===========================================================================   OFF
                            TIMdataB = Format(DateAdd(DateInterval.Minute, 0 - CInt(Combot_Hyoujisu.Text), Now), "MM/dd HH:mm").ToString
                            Label_StokTIme.Text = Combot_Hyoujisu.Text
                        End If
                        ' Lines must run newest first, because the first line at or before the
                        ' cutoff ends the whole loop. The test is a plain string compare of "MM/dd
                        ' HH:mm", so on the same day a line at 09:58 stops the loop against a
                        ' 10:00 cutoff.
                        If Check_TimOnOff.Checked = False AndAlso TIMdataA <= TIMdataB Then Exit Do
                        ' CountX counts lines that reached an add decision, and the loop ends once
                        ' it equals the number in Text_Hyoujisu.
                        If Check_TimOnOff.Checked = True AndAlso CountX >= CInt(Text_Hyoujisu.Text) Then Exit Do
                        InDataTime = TIMdataA
                        ' String comparison keeps the earliest time seen; the initial value
                        ' carries seconds, so a line from the same minute or earlier replaces it.
                        If DxMaxTime > InDataTime Then DxMaxTime = InDataTime
                        Dim FRQ_OLD As String = Trim(Mid(AllTexts, 25, 4))
                        Dim CALL_OLD As String = Trim(Mid(AllTexts, 30, 11))
                        Dim FRQ_NEW As String = Trim(Mid(AllTexts, 15, 9))
                        ' FRQ_Chk becomes the band key, e.g. "14.025" gives "14.", and "1.830"
                        ' gives "1." and then "1.8".
                        Dim FRQ_Chk As String = FRQ_NEW : PedFrq(FRQ_Chk)
                        Dim JARL As String = Mid(AllTexts, 120, 2)
                        Dim BandMODE As String = " "
                        Dim newDATA_CPWQ As String = Mid(AllTexts, 13, 1)
                        ' For flags C, P and W the callsign is checked against the PedStation
                        ' grid, with FRQ_OLD (the mode column) passed as the mode; BandMODE
                        ' receives the mark and stays " " when nothing is found. Flag Q is kept as
                        ' is, and any other flag becomes "x" unless Check_Cursor is ticked.
                        If newDATA_CPWQ = "C" OrElse newDATA_CPWQ = "P" OrElse newDATA_CPWQ = "W" Then
                            PedQSOchk(CALL_OLD, FRQ_Chk, FRQ_OLD, BandMODE)
                        ElseIf newDATA_CPWQ = "Q" Then
                        Else
                            If Check_Cursor.Checked = False Then newDATA_CPWQ = "x"
                        End If
                        Dim PowerRig As String = Mid(AllTexts, 89, 20)
                        Dim RigG As String
                        ' The first matching test wins, so order matters: text with "M]" and no
                        ' "(" gives "C" even if it also contains "-S", and any "(" sends the text
                        ' to the R/T tests only. For example, "(RR)" gives "R" and "(ABC)" gives
                        ' "T".
                        If InStr(PowerRig, "M]") > 0 AndAlso InStr(PowerRig, "(") < 1 Then
                            RigG = "C"
                        ElseIf (InStr(PowerRig, "-S") > 0 OrElse
                                InStr(PowerRig, "-C") > 0 OrElse
                                InStr(PowerRig, "-R") > 0) AndAlso InStr(PowerRig, "(") < 1 Then
                            RigG = "M"
                        ElseIf InStr(PowerRig, "[") > 0 AndAlso InStr(PowerRig, "(") < 1 Then
                            RigG = "*"
                        ElseIf InStr(PowerRig, "(") > 0 And (InStr(PowerRig, "RR)") > 0 OrElse InStr(PowerRig, "RL)") > 0 OrElse InStr(PowerRig, "R)") > 0) Then
                            RigG = "R"
                        ElseIf InStr(PowerRig, "(") > 0 Then
                            RigG = "T"
                        Else
                            RigG = " "
                        End If
                        ' Keeps two characters after the decimal point, so "14.0255" shows as
                        ' "14.02"; a frequency without a dot keeps only its first two characters.
                        Dim FRQ_Disp As String = Mid(Trim(FRQ_NEW), 1, InStr(Trim(FRQ_NEW), ".") + 2)
                        ' Scop is the duplicate key made of the padded display frequency, callsign
                        ' and JARL field. BufChkData holds the keys of lines already read, so an
                        ' older spot of the same station at the same display frequency is skipped.
                        ' Lines containing "PLEA" or "PSE" in any case, or "---" in the mode
                        ' column, are skipped as well.
                        Dim Scop As String = LSet(FRQ_Disp, 7) & LSet(CALL_OLD, 11) & LSet(JARL, 2)
                        '  1         2         3         4         5         6         7         8
                        '012345678901234567890123456789012345678901234567890123456789012345678901234567890
                        If InStr(BufChkData, Scop) < 1 AndAlso InStr(UCase(AllTexts), "PLEA") < 1 AndAlso
                            InStr(UCase(AllTexts), "PSE") < 1 AndAlso InStr(FRQ_OLD, "---") < 1 Then
                            '---------------------------------------------------------------------
                            Dim ModeOK As Boolean
                            ' ModeOK is True when the mode column matches a mode whose display box
                            ' is ticked, and the branches below treat True as hide.
                            If Check_DispROS.Checked = True And
                                (InStr(Mid(AllTexts, 25, 4), "OLI") > 0 OrElse
                                 InStr(Mid(AllTexts, 25, 4), "ROS ") > 0 OrElse  ' VARY と区別するため半角スペースをMODE欄の後に入れています。
                                 InStr(Mid(AllTexts, 25, 4), "DV") > 0 OrElse InStr(Mid(AllTexts, 25, 4), "DD") > 0) Then
                                ModeOK = True
                            ElseIf Check_DispCW.Checked = True And InStr(Mid(AllTexts, 25, 4), "CW") > 0 Then
                                ModeOK = True
                            ElseIf Check_DispSSB.Checked = True And InStr(Mid(AllTexts, 25, 4), "SSB") > 0 Then
                                ModeOK = True
                            ElseIf Check_DispRTTY.Checked = True And InStr(Mid(AllTexts, 25, 4), "RTTY") > 0 Then
                                ModeOK = True
                            ElseIf Check_DispPSK.Checked = True And InStr(Mid(AllTexts, 25, 4), "PSK") > 0 Then
                                ModeOK = True
                            ElseIf Check_DispJT65.Checked = True And InStr(Mid(AllTexts, 25, 4), "JT65") > 0 Then
                                ModeOK = True
                            ElseIf Check_DispFT8.Checked = True And InStr(Mid(AllTexts, 25, 4), "FT8") > 0 Then
                                ModeOK = True
                            ElseIf Check_DispFT4.Checked = True And InStr(Mid(AllTexts, 25, 4), "FT4") > 0 Then
                                ModeOK = True
                            Else
                                ModeOK = False '取り込みモードの初期化
                            End If
                            ' The filter is removed before Find so the prefix search covers every
                            ' row of NenHamCan. When the prefix is found, a blank column 2 gives
                            ' the "･" mark and anything else gives a blank. When it is not found,
                            ' NenDxcc is not reset and keeps its value from the previous line or
                            ' call.
                            NenHamCanBindingSource.RemoveFilter() : Dim j As Integer = NenHamCanBindingSource.Find("PRE", Trim(Mid(AllTexts, 80, 8)))
                            If j > -1 Then
                                NenDxcc = NenHamCanDataGridView(2, j).Value.ToString
                                If NenDxcc = " " Then
                                    NenDxcc = "･"
                                Else
                                    NenDxcc = " "
                                End If
                            End If
                            ' Applying PedFrq to a key again leaves it unchanged, e.g. "1.8"
                            ' becomes "1." and then "1.8" again, and "50." stays "50.".
                            PedFrq(FRQ_Chk)
                            If Check_Scope.Checked = True Then
                                ' In this mode only lines whose JARL field is "JA" are added, but
                                ' CountX grows for every line reaching here, so the row limit also
                                ' counts lines not added. Each row holds the flag (2),
                                ' right-aligned frequency (8), QSO mark, rig mark, NenDxcc mark,
                                ' callsign (11), JARL (2) and mode.
                                If JARL = "JA" Then List_Scope.Items.Add(LSet(newDATA_CPWQ, 2) & RSet(FRQ_NEW, 8) & LSet(BandMODE, 1) & LSet(RigG, 1) & NenDxcc & LSet(CALL_OLD, 11) & LSet(JARL, 2) & FRQ_OLD)
                                CountX += 1
                            Else
                                If Check_Picup.Checked = True Then ' ============================================================================================================================================================================================================================================================   ON
                                    '★ ポイント表示以外を非表示にする場合の条件判定
                                    If InStr(FilterBand, FRQ_Chk) > 0 Then
                                        '★ 表示するバンドを抽出する条件
                                    ElseIf ModeOK = True OrElse
                                        (Check_Beacon.Checked = True And InStr(CALL_OLD & " ", "/B ") > 0) Then
                                        '★ ビーコンを表示しない条件
                                    ElseIf (newDATA_CPWQ = "x" Or newDATA_CPWQ = " ") And Trim(RigG) = "Q" Then
                                        'nop
                                    ElseIf (newDATA_CPWQ = "x" Or newDATA_CPWQ = " ") And BandMODE = " " And
                                           (RigG = " " Or RigG = "Q") And NenDxcc = " " And JARL <> "JA" Then
                                    ElseIf (newDATA_CPWQ <> "x" And newDATA_CPWQ <> " ") And BandMODE <> " " And RigG = "Q" Then
                                    Else
                                        ' Reached only when the band is not filtered, the mode is
                                        ' not hidden and the spot is not a hidden beacon ("/B" at
                                        ' the end of the callsign, found by appending a space). A
                                        ' line with no flag, no QSO mark, blank rig mark and blank
                                        ' NenDxcc that is not JA is dropped, so this mode shows
                                        ' only spots carrying some mark.
                                        List_Scope.Items.Add(LSet(newDATA_CPWQ, 2) & RSet(FRQ_NEW, 8) & LSet(BandMODE, 1) & LSet(RigG, 1) & NenDxcc & LSet(CALL_OLD, 11) & LSet(JARL, 2) & FRQ_OLD)
                                        CountX += 1
                                    End If
                                Else 'OFF
                                    '★ ポイント表示以外表示する場合の条件判定
                                    If InStr(FilterBand, FRQ_Chk) > 0 Then
                                        '★ 表示するバンドを抽出する条件
                                    ElseIf ModeOK = True OrElse (Check_Beacon.Checked = True And InStr(CALL_OLD & " ", "/B ") > 0) Then
                                        '★ Beaconを表示しない?
                                        '★ 5.4〜6.5のバンドを表示しない?
                                    ElseIf Check_Disp4to6.Checked = True AndAlso InStr(FRQ_Chk, "5.") > 0 Then
                                    ElseIf (CInt(FRQ_Chk) >= 40 And CInt(FRQ_Chk) < 50) OrElse CInt(FRQ_Chk) > 54 Then
                                    Else
                                        ' Besides the band, mode and beacon checks, this branch
                                        ' drops keys containing "5." when Check_Disp4to6 is
                                        ' ticked, and keys whose number is 40–49 or above 54. CInt
                                        ' turns "1.8" into 2, and a key that is not numeric throws
                                        ' into the Catch below.
                                        List_Scope.Items.Add(LSet(newDATA_CPWQ, 2) & RSet(FRQ_NEW, 8) & LSet(BandMODE, 1) & LSet(RigG, 1) & NenDxcc & LSet(CALL_OLD, 11) & LSet(JARL, 2) & FRQ_OLD)
                                        CountX += 1
                                    End If
                                End If
                            End If
                        End If
                        ' Every non-blank line, shown or skipped, moves its key to the front of
                        ' BufChkData, so later, older lines with the same key are skipped.
                        BufChkData = Replace(BufChkData, Scop, "")
                        BufChkData = Scop & vbCrLf & BufChkData
                    End If
                Loop
            End Using
            ' With Check_Cursor ticked the rows are only reversed, so they run oldest to newest.
            ' Otherwise they are sorted as text, grouping by flag and then by frequency, since
            ' right-aligning the frequency in 8 characters makes text order follow numeric order.
            If Check_Cursor.Checked = True Then
                ArrayList.Adapter(List_Scope.Items).Reverse()
            Else
                ArrayList.Adapter(List_Scope.Items).Sort()
            End If
            ' The year comes from the first five characters of Now.ToString joined with DxMaxTime,
            ' which relies on a year-first date string such as "yyyy/MM/dd". The label turns red
            ' once the oldest shown line is more than 60 minutes old.
            Dim Minit As String = DateDiff(DateInterval.Minute, CDate(Mid(Now.ToString, 1, 5) & DxMaxTime), Now)
            Dim ItemHenko As Integer = CInt(List_Scope.Size.Height / 16.8) - 28
            Dim itemCount As Integer = List_Scope.Items.Count
            If 60 < CInt(Minit) Then
                Label_NowTime.ForeColor = Color.Red
            Else
                Label_NowTime.ForeColor = Color.Black
            End If
            Label_NowTime.Text = "表示最旧時間 = " & DxMaxTime & " ～   " & Minit & "分" & vbCrLf &
                                 "最新取込時間 = " & Format(Now, "MM/dd HH:mm:ss").ToString & vbCrLf &
                                 "表示件数 = " & itemCount.ToString
        Catch ex As Exception
            '★データの[MM/dd HH:mm]情報が不明の場合
            If BufChkData = "" Then
                ' An empty BufChkData means no line had been read before the error, so nothing is
                ' reported.
                Exit Sub
            Else
                Msg.Txt("★　「バントスコープへ書き込み」で次のエラーがありましたのでテルネットの取り込み済のデータをリフレッシュします。" & vbCrLf &
                        "取り込みデータの［全削除］を行い、再度、ｄｘｽｹｰﾌﾟから５０件のデータを取り込みます。" & vbCrLf &
                        ex.Message)
                ' Otherwise the user is told, the telnet data is refreshed through the refresh
                ' button's handler, and the working values are written to the error log.
                But_NW_ref_Click(Nothing, Nothing)
                ErrRight("★　「バントスコープへ書き込み」で次のエラーがあり、修復処理を行いました。" &
                         " BufChkData=" & BufChkData &
                         "  TIMdataA=" & TIMdataA &
                         "  TIMdataB=" & TIMdataB &
                         "  InDataTime=" & InDataTime &
                         "  PicTime=" & PicTime &
                         vbCrLf & "    " & ex.Message)
            End If
        End Try
    End Sub


    '★ dxcluster毎秒表示ｈｚ補正メソッド
    Private Shared Sub PedFrq(ByRef FRQ_Chk As String)
        ' Keeps the text up to and including the first dot, e.g. "7.012" gives "7."; without a dot
        ' the result is empty.
        FRQ_Chk = Mid(FRQ_Chk, 1, InStr(FRQ_Chk, "."))
        ' Keys 51–54 fold into "50.", 29 into "28." and "1." into "1.8", matching the keys used in
        ' FilterBand and PedQSOchk. The argument is ByRef, so the caller's string is replaced.
        If FRQ_Chk = "51." OrElse FRQ_Chk = "52." OrElse FRQ_Chk = "53." OrElse FRQ_Chk = "54." Then
            FRQ_Chk = "50."
        End If
        If FRQ_Chk = "29." Then
            FRQ_Chk = "28."
        End If
        If FRQ_Chk = "1." Then
            FRQ_Chk = "1.8"
        End If
    End Sub

    ''' <summary>
    ''' Returns through newDATA_CPWQ the cell stored for the callsign at the given band key and
    ''' mode. An empty argument leaves it unchanged, and an unknown callsign sets it to " ".
    ''' </summary>
    Private Sub PedQSOchk(ByVal SauceCall As String, ByVal FRQ_Chk As String, ByVal Mode As String, ByRef newDATA_CPWQ As String)
        '★SauceCall(CALL)   FRQ_NEW(14214.0)  CALL_OLD
        If Len(SauceCall) < 1 OrElse Len(FRQ_Chk) < 1 OrElse Len(Mode) < 1 OrElse Len(newDATA_CPWQ) < 1 Then Exit Sub
        ' Find looks for the exact callsign in the PdcallL column, and the returned index is used
        ' directly as a PedStationDataGridView row, so grid rows must follow the binding source's
        ' order.
        Dim i As Integer = PedStationBindingSource.Find("PdcallL", SauceCall)
        If i < 0 Then
            newDATA_CPWQ = " "
            Exit Sub
        End If
        Dim BandMode As Integer 'DATA帰り地
        Try
            ' Each band key maps to consecutive grid columns: CW first, then SSB, RTTY and any
            ' other mode. Key "10." has no SSB column, so SSB there shares column 13 with other
            ' modes, and "1.8" has only CW (1) and everything else (2). For example, "14." with
            ' "SSB" reads column 15, and a key not listed leaves BandMode at 0.
            Select Case Trim(FRQ_Chk)
                Case "1.8"
                    If Mode = "CW" Then BandMode = 1 Else BandMode = 2
                Case "3."
                    If Mode = "CW" Then
                        BandMode = 3
                    ElseIf Mode = "SSB" Then
                        BandMode = 4
                    ElseIf Mode = "RTTY" Then
                        BandMode = 5
                    Else
                        BandMode = 6
                    End If
                Case "7."
                    If Mode = "CW" Then
                        BandMode = 7
                    ElseIf Mode = "SSB" Then
                        BandMode = 8
                    ElseIf Mode = "RTTY" Then
                        BandMode = 9
                    Else
                        BandMode = 10
                    End If
                Case "10."
                    If Mode = "CW" Then
                        BandMode = 11
                    ElseIf Mode = "RTTY" Then
                        BandMode = 12
                    Else
                        BandMode = 13
                    End If
                Case "14."
                    If Mode = "CW" Then
                        BandMode = 14
                    ElseIf Mode = "SSB" Then
                        BandMode = 15
                    ElseIf Mode = "RTTY" Then
                        BandMode = 16
                    Else
                        BandMode = 17
                    End If
                Case "18."
                    If Mode = "CW" Then
                        BandMode = 18
                    ElseIf Mode = "SSB" Then
                        BandMode = 19
                    ElseIf Mode = "RTTY" Then
                        BandMode = 20
                    Else
                        BandMode = 21
                    End If
                Case "21."
                    If Mode = "CW" Then
                        BandMode = 22
                    ElseIf Mode = "SSB" Then
                        BandMode = 23
                    ElseIf Mode = "RTTY" Then
                        BandMode = 24
                    Else
                        BandMode = 25
                    End If
                Case "24."
                    If Mode = "CW" Then
                        BandMode = 26
                    ElseIf Mode = "SSB" Then
                        BandMode = 27
                    ElseIf Mode = "RTTY" Then
                        BandMode = 28
                    Else
                        BandMode = 29
                    End If
                Case "28."
                    If Mode = "CW" Then
                        BandMode = 30
                    ElseIf Mode = "SSB" Then
                        BandMode = 31
                    ElseIf Mode = "RTTY" Then
                        BandMode = 32
                    Else
                        BandMode = 33
                    End If
                Case "50."
                    If Mode = "CW" Then
                        BandMode = 34
                    ElseIf Mode = "SSB" Then
                        BandMode = 35
                    ElseIf Mode = "RTTY" Then
                        BandMode = 36
                    Else
                        BandMode = 37
                    End If
                Case Else
            End Select
            ' The cell replaces the mark only when its text sorts after a space, so an empty or
            ' blank cell keeps the value passed in; a null cell or bad index raises an error that
            ' is logged with the arguments.
            If PedStationDataGridView(BandMode, i).Value.ToString > " " Then newDATA_CPWQ = PedStationDataGridView(BandMode, i).Value.ToString
        Catch ex As Exception
            ErrRight("★ 「ﾍﾟﾃﾞｨｼｮﾝﾘｽﾄﾁｪｯｸ で　ＱＳＯ状況を newDATA_CPWQ　で帰す。」で次のエラーが発生しました。 (TELNET)" & vbCrLf & "    " & ex.Message & vbCrLf &
                     "    SauceCall=[" & SauceCall & "]  FRQ_Chk=[" & FRQ_Chk & "]  Mode=[" & Mode & "]  newDATA_CPWQ=[" & newDATA_CPWQ & "]" &
                     "  i=[" & i & "]  BandMode=[" & BandMode & "]")
        End Try
    End Sub

    ''' <summary>
    ''' The middle button or XButton2 on the beacon box shows a help text about it; other buttons do
    ''' nothing here.
    ''' </summary>
    Private Sub Chec_Beacon_MouseDown(sender As Object, e As MouseEventArgs) Handles Check_Beacon.MouseDown
        Select Case e.Button   ' イベントが起した マウスのボタンの状態で分岐
            Case MouseButtons.Middle, MouseButtons.XButton2  ' マウスの中ボタンを押した場合
                Tbox.Msg1("ビーコン記号「/B」の有る局はバンドスコープに非表示" & vbCrLf & vbCrLf &
                         "　レ ＝ ビーコン局を取り込まない" &
                         vbCrLf & vbCrLf & vbCrLf &
                         "※　取り込まなかったデータはメッセージ欄に表示されます。" &
                         vbCrLf & vbCrLf &
                         "このチェック状態はチェックボタン変更の都度、設定状況を環境設定「5001000 NoJTetc」に自動登録します。" &
                         vbCrLf & vbCrLf &
                         "マニアル　Ｐ－１２（オプション画面表示）")
        End Select
    End Sub
End Class
