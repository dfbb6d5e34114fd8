' Receives DX cluster traffic by polling the socket stream on a timer, hands each "DX de " line to
' TelDb_InPut, and stores a judged spot in the TelNet table and in AllTelnetMemory, a fixed-column
' text memory. Frq_Mode_Sougou_Hantei fills JA_DX and Frqchk_Frq_Mod, and Db_TOUROKU reads both
' together with the PD_* fields, so for each spot the judgement has to run before registration.
' The filter buttons and PedNewDake select lines of AllTelnetMemory by character position, so they
' depend on the column layout built by TelMemoryLine. Other handlers keep the station scoreboard
' (pedStation), the yearly DXCC table (NenHamCan), the DXpedition schedule page and the ADIF
' files. An empty FormOnOff(8) marks the form as closed, and the timer handlers test it before
' doing any work.
Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' テルネット画面の受信・登録・判定部分（他のピースから呼ばれるメンバー）
''' </summary>
Partial Friend Class Telnet
    Inherits System.Windows.Forms.Form

#Region "ヘルプ表示（メッセージトップ表示）"

    '
    ' Dt=表示内容、Ti=表示時間(ms)、Hi=表示の高さ(px)
    ' 表示内容・高さ・時間のいずれかが無い場合は表示を消す
    '
    Friend Sub Text_TelMsgData(ByVal Dt As String, ByVal Ti As Integer, ByVal Hi As Integer)
        Try
            If Len(Dt) < 1 OrElse Hi = 0 OrElse Ti < 1 Then
                Timer_Msg.Enabled = False
                Text_TelnetMSG.BringToFront()       ' メッセージ欄をTop
                Exit Sub
            End If
            Text_TelMsg.Text = Dt
            Text_TelMsg.Height = Hi
            Text_TelMsg.BringToFront()
            ' Tickでメッセージ欄を前に戻す（１回限り）
            Timer_Msg.Enabled = False
            Timer_Msg.Interval = Ti
            Timer_Msg.Enabled = True
        Catch ex As Exception
            ErrRight("★　「テルネット　メッセージトップ表示」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Acts once: the handler turns its own timer off, so the popup is covered once after the delay
    ''' that Text_TelMsgData set.
    ''' </summary>
    Private Sub Timer_Msg_Tick(sender As Object, e As EventArgs) Handles Timer_Msg.Tick
        Timer_Msg.Enabled = False
        Text_TelnetMSG.BringToFront()
    End Sub

    ''' <summary>
    ''' メッセージ欄の先頭に追加（別スレッドからも可）
    ''' </summary>
    Private Sub SafeUpdateTextBox(ByVal Dt As String)
        ' Off the UI thread, Invoke runs this same method on the UI thread and blocks until it
        ' finishes, and that second pass takes the Else branch. New text is put in front, so the
        ' newest message stays at the top.
        If Text_TelnetMSG.InvokeRequired Then
            Text_TelnetMSG.Invoke(New Action(Of String)(AddressOf SafeUpdateTextBox), Dt)
        Else
            Text_TelnetMSG.Text = Dt & vbCrLf & Text_TelnetMSG.Text
        End If
    End Sub

#End Region

#Region "ＤＢ更新・ヌル補正・リフレッシュ"

    ''' <summary>
    ''' テルネット画面のＤＢ（TelNet、pedStation、NenHamCan）をマスターへ書き込む
    ''' </summary>
    Friend Sub TelnetAllDbUpdate(ByVal JobName As String)
        Try
            ' Validate pushes pending control edits into the bound data, and EndEdit commits the
            ' open row of each binding source; without these steps an edit still open in a grid
            ' would be missing from the DataSet when UpdateAll writes it. A failure is reported
            ' with JobName and swallowed, so the caller carries on.
            Me.Validate()
            Me.TelNetBindingSource.EndEdit()
            Me.PedStationBindingSource.EndEdit()
            Me.NenHamCanBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.JALVOLINDataSet)
        Catch ex As Exception
            ErrRight("★　「" & JobName & "」のＤＢ更新（TelnetAllDbUpdate）で次のエラーがありました (TELNET)" & vbCrLf &
                     "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ペディション管理リスト全体のヌルをスペースへ補正
    ''' </summary>
    Friend Sub Null_PED_Click()
        ' Henkou records whether any cell was filled, so the database write happens once at the
        ' end and only when something changed.
        Dim Henkou As Boolean = False
        Try
            For Each Row As DataRow In Me.JALVOLINDataSet.pedStation.Rows
                ' Deleted rows are skipped because reading their fields raises an exception.
                If Row.RowState = DataRowState.Deleted Then Continue For
                ' コールサインの無い行は対象外
                If IsDBNull(Row(0)) OrElse Len(Row(0).ToString) < 1 Then Continue For
                ' Column 0 is never touched; every other column holding DBNull or an empty string
                ' becomes a single space, the same placeholder that Cut writes for empty values at
                ' registration.
                For i As Integer = 1 To Me.JALVOLINDataSet.pedStation.Columns.Count - 1
                    If IsDBNull(Row(i)) OrElse Len(Row(i).ToString) < 1 Then
                        Row(i) = " "
                        Henkou = True
                    End If
                Next
            Next
        Catch ex As Exception
            ErrRight("★　「ペディション管理 全データヌル補正 Null_PED_Click()」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
        ' The save is outside the Try, so cells changed before an error are still written.
        If Henkou Then TelnetAllDbUpdate("ペディション管理 全データヌル補正")
    End Sub

    ''' <summary>
    ''' テルネットリスト全体のヌルをスペースへ補正（addTime以外）
    ''' </summary>
    Friend Sub Null_TEL_Click()
        Dim Henkou As Boolean = False
        Try
            For Each Row As DataRow In Me.JALVOLINDataSet.TelNet.Rows
                If Row.RowState = DataRowState.Deleted Then Continue For
                ' Unlike Null_PED_Click, no row is skipped for a blank column 0; only columns 1
                ' onward are filled.
                For i As Integer = 1 To Me.JALVOLINDataSet.TelNet.Columns.Count - 1
                    If IsDBNull(Row(i)) OrElse Len(Row(i).ToString) < 1 Then
                        Row(i) = " "
                        Henkou = True
                    End If
                Next
            Next
        Catch ex As Exception
            ErrRight("★　「テルネットリスト 全データヌル補正 Null_TEL_Click()」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
        If Henkou Then TelnetAllDbUpdate("テルネットリスト 全データヌル補正")
    End Sub

    ''' <summary>
    ''' 各抽出状態を解除し、メイン画面と同期
    ''' </summary>
    Friend Sub TelRefresh()
        Try
            ' The order matters: pending edits are saved first, then the narrowing check and both
            ' filters are cleared before the memory is rebuilt and sorted, so the grid and
            ' Text_Indication show every stored spot with the newest first.
            TelnetAllDbUpdate("リフレッシュ")
            Main_to_telnet_log()
            If Check_Siborikomi.Checked Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
            TelNetBindingSource.RemoveFilter()
            HAMLOGBindingSource.RemoveFilter()
            FastCopyMemory()
            ' Db_TOUROKU writes addTime as "yy/MM/dd HH:mm:ss.fff" text, so a descending text sort
            ' puts the newest spot first within one century.
            TelNetBindingSource.Sort = "addTime desc"
            If TelNetBindingSource.Count > 0 Then TelNetBindingSource.MoveFirst()
            Text_Indication.Text = AllTelnetMemory
            Text_Indication.BackColor = Color.White
            Text_KEN.BackColor = Color.PaleGreen
            Text_Indication.Select(0, 0)
            ' Timer_TELNET_Tick counts TimerKenRef up on each tick; a refresh sets it back to
            ' zero.
            TimerKenRef = 0
            ScopeAdd()
        Catch ex As Exception
            ErrRight("★　「テルネット　リフレッシュ」で次のエラーがありました (TELNET)" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_TelRefresh_Click(sender As Object, e As EventArgs) Handles But_TelRefresh.Click
        TelRefresh()
    End Sub

#End Region

#Region "受信データの判定（周波数・モード・コール・プリフィックス）"

    ''' <summary>
    ''' 周波数テキスト（"14.025.0"、"14.02500"、"7.025.0"）をｋＨｚへ。読めない場合は 0
    ''' </summary>
    Private Shared Function FrqToKhz(ByVal Frq As String) As Double
        ' Everything after the first dot is joined into one digit string: its first three digits
        ' are the kHz part and the remaining digits are decimals. Example "14.025.0": MHz "14" and
        ' Rest "0250" give 14000 + 25 + 0.0 = 14025; "7.0255" gives 7000 + 25 + 0.5 = 7025.5.
        Dim s As String = Trim(Frq)
        Dim p As Integer = InStr(s, ".")
        Try
            ' A value without a dot is returned unscaled, so "14025" gives 14025 but "14" gives
            ' 14.
            If p < 1 Then
                If IsNumeric(s) Then Return Val(s)
                Return 0
            End If
            Dim MHz As String = Mid(s, 1, p - 1)
            Dim Rest As String = Replace(Mid(s, p + 1), ".", "")
            ' A non-numeric part gives 0, which callers treat as an unreadable frequency;
            ' Frq_Mode_Sougou_Hantei then skips the off-band check.
            If Not IsNumeric(MHz) OrElse (Len(Rest) > 0 AndAlso Not IsNumeric(Rest)) Then Return 0
            ' A short fraction is padded with zeros on the right: "14.1" becomes Rest "100", which
            ' is 14100 kHz and not 14001.
            Rest = LSet(Rest, Math.Max(3, Len(Rest))).Replace(" ", "0")
            ' The trailing "0" keeps the decimal text valid when Rest has exactly three digits,
            ' because Val("0.0") is 0.
            Return Val(MHz) * 1000 + Val(Mid(Rest, 1, 3)) + Val("0." & Mid(Rest, 4) & "0")
        Catch
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' ＪＡのコールサイン（JA～JS、7J～7N、8J～8N）
    ''' </summary>
    Private Shared Function IsJaCall(ByVal CallDt As String) As Boolean
        ' Only the first two characters are compared, as string ranges: "JA1XXX" and "7K3XXX"
        ' count as JA, while "JT1XX" does not (T is past S) and neither does "8P6".
        Dim c As String = UCase(Trim(CallDt))
        If Len(c) < 2 Then Return False
        Dim c1 As String = Mid(c, 1, 1)
        Dim c2 As String = Mid(c, 2, 1)
        If c1 = "J" AndAlso c2 >= "A" AndAlso c2 <= "S" Then Return True
        If (c1 = "7" OrElse c1 = "8") AndAlso c2 >= "J" AndAlso c2 <= "N" Then Return True
        Return False
    End Function

    ''' <summary>
    ''' ＪＡで運用できる周波数か（ｋＨｚ）
    ''' </summary>
    Private Shared Function JaBandOK(ByVal kHz As Double) As Boolean
        ' Each pair is an inclusive low and high edge in kHz, and a frequency is OK when it falls
        ' inside any pair. Example: 3590 lies between the 3580 and 3599 edges, so it is rejected;
        ' 3600 falls inside 3599–3612.
        Dim Ban(,) As Double = {{1810, 1825}, {1907.5, 1912.5}, {3500, 3580}, {3599, 3612}, {3680, 3687}, {3702, 3716},
                                {3745, 3770}, {3791, 3805}, {7000, 7200}, {10100, 10150}, {14000, 14350}, {18068, 18168},
                                {21000, 21450}, {24890, 24990}, {28000, 29700}, {50000, 54000}}
        For i As Integer = 0 To Ban.GetUpperBound(0)
            If kHz >= Ban(i, 0) AndAlso kHz <= Ban(i, 1) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' 周波数とメッセージ欄からモードを総合判定（PD_mode、Frqchk_Frq_Mod、JA_DX を設定）
    ''' </summary>
    Private Sub Frq_Mode_Sougou_Hantei(ByVal Frq As String, ByVal Memo As String)
        ' kHz is 0 when Frq cannot be read; then only the memo can supply a mode, and the band
        ' plan falls through to Case Else.
        Dim kHz As Double = FrqToKhz(Frq)
        ' Padding both ends with a space lets tokens such as " CW ", " AM " or " FT 8 " match at
        ' the very start or end of the memo, while a word that only contains the letters does not.
        Dim M As String = " " & UCase(Trim(Memo)) & " "
        ' The memo tests run in the order written and the first hit wins, so a memo naming both
        ' FT8 and CW gives FT8. All the digital names are tested before FM, AM, CW and SSB.
        Dim Mode As String = ""

        '----- メッセージ欄のモード記載を優先
        If InStr(M, "FT8") > 0 OrElse InStr(M, "FT-8") > 0 OrElse InStr(M, " FT 8 ") > 0 Then
            Mode = "FT8"
        ElseIf InStr(M, "FT4") > 0 OrElse InStr(M, "FT-4") > 0 OrElse InStr(M, " FT 4 ") > 0 Then
            Mode = "FT4"
        ElseIf InStr(M, "Q65") > 0 Then
            Mode = "Q65"
        ElseIf InStr(M, "JT65") > 0 OrElse InStr(M, "JT-65") > 0 Then
            Mode = "JT65"
        ElseIf InStr(M, "JT9") > 0 OrElse InStr(M, "JT-9") > 0 Then
            Mode = "JT9"
        ElseIf InStr(M, "RTTY") > 0 OrElse InStr(M, " RTY ") > 0 Then
            Mode = "RTTY"
        ElseIf InStr(M, "PSK") > 0 Then
            Mode = "PSK"
        ElseIf InStr(M, "SSTV") > 0 Then
            Mode = "SSTV"
        ElseIf InStr(M, "OLIVIA") > 0 Then
            Mode = "OLI"
        ElseIf InStr(M, " ROS ") > 0 Then
            Mode = "ROS"
        ElseIf InStr(M, "MFSK") > 0 Then
            Mode = "MFSK"
        ElseIf InStr(M, " FM ") > 0 Then
            Mode = "FM"
        ElseIf InStr(M, " AM ") > 0 Then
            Mode = "AM"
        ElseIf InStr(M, " CW ") > 0 OrElse Mid(Trim(M), 1, 3) = "CW " Then
            Mode = "CW"
        ElseIf InStr(M, "SSB") > 0 OrElse InStr(M, " USB") > 0 OrElse InStr(M, " LSB") > 0 OrElse InStr(M, " PH ") > 0 Then
            Mode = "SSB"
        End If

        '----- 周波数から判定（ＦＴ８・ＦＴ４の定番周波数、バンドプラン）
        If Mode = "" Then
            ' Used only when the memo names no mode. A frequency within 2 kHz of an FT8 frequency,
            ' or failing that within 1 kHz of an FT4 one, takes that mode. Example: 14075.5 is 1.5
            ' kHz from 14074, so FT8; 7047.0 is 0.5 kHz from 7047.5, so FT4.
            Dim FT8() As Double = {1840, 3573, 5357, 7074, 10136, 14074, 18100, 21074, 24915, 28074, 50313}
            Dim FT4() As Double = {3575, 7047.5, 10140, 14080, 18104, 21140, 24919, 28180, 50318}
            For Each f As Double In FT8
                If Math.Abs(kHz - f) <= 2 Then Mode = "FT8"
            Next
            If Mode = "" Then
                For Each f As Double In FT4
                    If Math.Abs(kHz - f) <= 1 Then Mode = "FT4"
                Next
            End If
        End If
        If Mode = "" Then
            ' Neighbouring ranges share their edges and Select Case takes the first match, so an
            ' edge frequency goes to the lower segment: 7040 is CW and 7040.5 is RTTY. Anything
            ' outside the listed ranges, including 0, becomes SSB.
            Select Case kHz
                Case 1800 To 1838 : Mode = "CW"
                Case 1838 To 2000 : Mode = "SSB"
                Case 3500 To 3570 : Mode = "CW"
                Case 3570 To 3600 : Mode = "RTTY"
                Case 3600 To 4000 : Mode = "SSB"
                Case 5250 To 5450 : Mode = "SSB"
                Case 7000 To 7040 : Mode = "CW"
                Case 7040 To 7060 : Mode = "RTTY"
                Case 7060 To 7300 : Mode = "SSB"
                Case 10100 To 10130 : Mode = "CW"
                Case 10130 To 10150 : Mode = "RTTY"
                Case 14000 To 14070 : Mode = "CW"
                Case 14070 To 14100 : Mode = "RTTY"
                Case 14100 To 14350 : Mode = "SSB"
                Case 18068 To 18095 : Mode = "CW"
                Case 18095 To 18110 : Mode = "RTTY"
                Case 18110 To 18168 : Mode = "SSB"
                Case 21000 To 21070 : Mode = "CW"
                Case 21070 To 21150 : Mode = "RTTY"
                Case 21150 To 21450 : Mode = "SSB"
                Case 24890 To 24915 : Mode = "CW"
                Case 24915 To 24930 : Mode = "RTTY"
                Case 24930 To 24990 : Mode = "SSB"
                Case 28000 To 28070 : Mode = "CW"
                Case 28070 To 28300 : Mode = "RTTY"
                Case 28300 To 29500 : Mode = "SSB"
                Case 29500 To 29700 : Mode = "FM"
                Case 50000 To 50100 : Mode = "CW"
                Case 50100 To 51000 : Mode = "SSB"
                Case 51000 To 54000 : Mode = "FM"
                Case Else : Mode = "SSB"
            End Select
        End If

        ' Results go to shared fields. Frqchk_Frq_Mod(0) holds kHz with one decimal; (1) holds the
        ' text up to and including the first dot ("14." for "14.025.0", empty when there is no
        ' dot); (3) holds the mode; (2) is set below.
        PD_mode = Mode
        Frqchk_Frq_Mod(0) = kHz.ToString("0.0", Globalization.CultureInfo.InvariantCulture)
        Frqchk_Frq_Mod(1) = Mid(Trim(Frq), 1, InStr(Trim(Frq), "."))
        Frqchk_Frq_Mod(3) = Mode

        ' ＪＡ（ローカル）からのレポートか
        If IsJaCall(PD_calT) Then
            ' PD_calT is the value Db_TOUROKU stores as T_call. JA_DX goes into the Memo column,
            ' at position 120 of the memory line, where the JA filter buttons look for "JA".
            JA_DX = "JA"
        Else
            JA_DX = "DX"
        End If

        ' ＪＡでのオフバンド（周波数注意）：登録時に交信状況欄へ付ける
        If kHz > 0 AndAlso Not JaBandOK(kHz) Then
            ' An unreadable frequency (kHz = 0) is never flagged. When the mark is set, Db_TOUROKU
            ' adds "*Frq" to the QSO status of the spot.
            Frqchk_Frq_Mod(2) = "*Frq"
        Else
            Frqchk_Frq_Mod(2) = ""
        End If
    End Sub

    ''' <summary>
    ''' 学習データ（HAMXC：OldPRE→NWPRE、DXCCno）とＤＸＣＣリスト（HAMCAN：PRE、DXCCno）から
    ''' コールサインのＤＸＣＣ番号とプリフィックスを求める。不明時は両方 "---"
    ''' </summary>
    Private Sub GakuCall_Dxcc(ByVal CallDt As String, ByRef Dxcc As String, ByRef Pre As String)
        ' Both outputs start as "---", so every early exit returns the unknown marker. The
        ' trailing space added to the call lets "/MM" and "/AM" match only as the last suffix, and
        ' such calls leave at once.
        Dxcc = "---" : Pre = "---"
        ' 海上・航空移動はＤＸＣＣ対象外
        If InStr(UCase(Trim(CallDt)) & " ", "/MM ") > 0 OrElse InStr(UCase(Trim(CallDt)) & " ", "/AM ") > 0 Then Exit Sub
        Dim c As String = CallDt
        ' The call goes through CalChk before the lookup; if it comes back empty, the search ends
        ' with "---".
        CalChk(c)
        If Len(c) < 1 Then Exit Sub
        Try
            ' ① コール全体が学習済
            If GakuFind(c, Dxcc, Pre) Then Exit Sub

            ' ② 移動表示を整理（/P /M /QRP /A /B、/数字 は除去、短い側をプリフィックス）
            Dim Wk As String = c
            ' Only the first two slash parts are used. A portable or empty suffix is dropped;
            ' otherwise the shorter part is searched, and the first part wins a tie. Example:
            ' "VP8/G3XXX" searches VP8 and "JA1XXX/P" searches JA1XXX.
            If InStr(Wk, "/") > 0 Then
                Dim A As String = Mid(Wk, 1, InStr(Wk, "/") - 1)
                Dim B As String = Mid(Wk, InStr(Wk, "/") + 1)
                If InStr(B, "/") > 0 Then B = Mid(B, 1, InStr(B, "/") - 1)
                If B = "P" OrElse B = "M" OrElse B = "QRP" OrElse B = "A" OrElse B = "B" OrElse IsAllDigit(B) OrElse Len(B) < 1 Then
                    Wk = A
                ElseIf Len(A) <= Len(B) Then
                    Wk = A
                Else
                    Wk = B
                End If
            End If

            ' ③ 後ろから１文字ずつ削って検索
            For n As Integer = Len(Wk) To 1 Step -1
                If GakuFind(Mid(Wk, 1, n), Dxcc, Pre) Then Exit Sub
            Next
            ' Reached only when no length of the key matched.
            Dxcc = "---" : Pre = "---"
        Catch ex As Exception
            Dxcc = "---" : Pre = "---"
            ' On an error the message, with the call, is written straight into the message log,
            ' and both outputs are reset to "---".
            Text_TelnetMSG.Text = "★　プリフィックス検索（GakuCall_Dxcc）でエラー　Call=[" & CallDt & "]  " & ex.Message & vbCrLf & Text_TelnetMSG.Text
        End Try
    End Sub

    Private Function GakuFind(ByVal Key As String, ByRef Dxcc As String, ByRef Pre As String) As Boolean
        ' Single quotes are doubled because Key goes inside a quoted DataTable.Select literal; an
        ' unescaped quote would end the literal and break the expression.
        Dim k As String = Replace(Key, "'", "''")
        ' The learned table HAMXC is searched before the DXCC list HAMCAN, so a learned mapping
        ' overrides the list. Only a row with a non-blank DXCCno counts, and the first such row
        ' wins.
        Dim XcRows() As DataRow = Me.JALVOLINDataSet.HAMXC.Select("OldPRE = '" & k & "'")
        For Each r As DataRow In XcRows
            If Not IsDBNull(r("DXCCno")) AndAlso Len(Trim(r("DXCCno").ToString)) > 0 Then
                Dxcc = Trim(r("DXCCno").ToString)
                ' A null or blank NWPRE falls back to the searched key itself as the prefix.
                Pre = If(IsDBNull(r("NWPRE")), Key, Trim(r("NWPRE").ToString))
                If Len(Pre) < 1 Then Pre = Key
                Return True
            End If
        Next
        Dim CanRows() As DataRow = Me.JALVOLINDataSet.HAMCAN.Select("PRE = '" & k & "'")
        For Each r As DataRow In CanRows
            If Not IsDBNull(r("DXCCno")) AndAlso Len(Trim(r("DXCCno").ToString)) > 0 Then
                Dxcc = Trim(r("DXCCno").ToString)
                Pre = Trim(r("PRE").ToString)
                Return True
            End If
        Next
        Return False
    End Function

#End Region

#Region "スポット登録（ＤＢ・メモリー・バンドスコープ）"

    ''' <summary>
    ''' Nothing and the empty string both become a single space, the same placeholder the
    ''' null-correction methods write; longer text is truncated, for example Cut("ABCDEFG", 5) =
    ''' "ABCDE".
    ''' </summary>
    Private Shared Function Cut(ByVal Dt As String, ByVal MaxLen As Integer) As String
        If Dt Is Nothing Then Return " "
        If Len(Dt) > MaxLen Then Return Mid(Dt, 1, MaxLen)
        If Len(Dt) < 1 Then Return " "
        Return Dt
    End Function

    ''' <summary>
    ''' メモリー（AllTelnetMemory）の１行（FastCopyMemory と同じ桁位置）
    ''' </summary>
    Private Function TelMemoryLine(ByVal Row As DataRow) As String
        ' Fixed 1-based columns: 1–12 time, 13–14 Pedition, 15–23 frequency (right-aligned), 25–29
        ' mode, 30–42 call, 43–74 message, 75–78 UpTime, 79 mark, 80–88 prefix, 89–108 QSOetc,
        ' 109–119 T_call, 120–122 Memo. The filter buttons and PedNewDake read these positions, so
        ' no width can change on its own.
        Dim OutData As String
        ' addTime has the form "yy/MM/dd HH:mm:ss.fff", so characters 4–14 keep "MM/dd HH:mm" and
        ' drop the year, seconds and milliseconds.
        OutData = LSet(Mid(Row("addTime").ToString, 4, 11), 12)
        OutData &= LSet(Row("Pedition").ToString, 2)
        ' Right alignment puts spaces in front of short values. "1.825.0" fills columns 17–23,
        ' leaving column 16 blank, so a search for " 1." at column 16 finds 160 m; "14.025.0"
        ' starts at column 16 and does not match.
        OutData &= RSet(Row("Frequency").ToString, 9) & " "
        OutData &= LSet(Row("Mode").ToString, 5)
        OutData &= LSet(Row("Dx_Call").ToString, 13)
        OutData &= LSet(Row("Message").ToString, 32)
        OutData &= LSet(Row("UpTime").ToString, 4)
        Dim PrefixData As String = Row("Prefix").ToString
        Dim Mark As String = " "
        ' The mark "･" is set when the first NenHamCan row for the prefix has a single space in
        ' MIX. NenKan_New leaves that space for a DXCC with no QSO in the year.
        Dim Nen() As DataRow = Me.JALVOLINDataSet.NenHamCan.Select("PRE = '" & Replace(Trim(PrefixData), "'", "''") & "'")
        If Nen.Length > 0 AndAlso Nen(0)("MIX").ToString = " " Then Mark = "･"
        OutData &= Mark & LSet(PrefixData, 9)
        OutData &= LSet(Row("QSOetc").ToString, 20)
        OutData &= LSet(Row("T_call").ToString, 11)
        OutData &= LSet(Row("Memo").ToString, 3)
        Return OutData
    End Function

    ''' <summary>
    ''' 解析済のスポット（PD_*）を TelNet へ登録し、メモリーとバンドスコープを更新
    ''' Tag = "TELNET_"（クラスター）/ "WWW_"（ＤＸスケープ）
    ''' </summary>
    Private Sub Db_TOUROKU(ByVal Tag As String)
        ' Works from the PD_* fields and from the JA_DX and Frqchk_Frq_Mod values that
        ' Frq_Mode_Sougou_Hantei left for this spot. A blank call or frequency ends the method
        ' with nothing stored.
        Try
            If Len(Trim(PD_cal)) < 1 OrElse Len(Trim(PD_frq)) < 1 Then Exit Sub

            '＜＜ 同一スポット（同じコール・周波数(kHz)・時間）は登録しない ＞＞
            Dim kHz As Double = Math.Floor(FrqToKhz(PD_frq))
            ' Call and UpTime are matched in the Select expression, with quotes doubled. The
            ' frequency is compared in code as whole kHz, because the same frequency can be
            ' written differently: "14.025.0" and "14.02500" both floor to 14025, so the spot
            ' counts as a duplicate.
            For Each r As DataRow In Me.JALVOLINDataSet.TelNet.Select("Dx_Call = '" & Replace(Trim(PD_cal), "'", "''") & "' AND UpTime = '" & Replace(Trim(PD_time), "'", "''") & "'")
                If Math.Floor(FrqToKhz(r("Frequency").ToString)) = kHz Then
                    Text_TelnetMSG.Text = LSet(PD_cal, 13) & RSet(PD_frq, 9) & " " & PD_time & " :Dupe" & vbCrLf & Text_TelnetMSG.Text
                    Exit Sub
                End If
            Next

            '＜＜ 過去交信状況、ＪＡオフバンド注意 ＞＞
            Pkt_Tel_QSOchk(PD_frq, PD_mode, PD_cal)
            ' Pkt_Tel_QSOchk runs before the row is built. "*Frq" is added only when PD_qso does
            ' not already contain it, so the mark is never doubled.
            If Frqchk_Frq_Mod(2) = "*Frq" AndAlso InStr(PD_qso, "*Frq") < 1 Then PD_qso &= "*Frq"

            Dim Row As JALVOLINDataSet.TelNetRow = Me.JALVOLINDataSet.TelNet.NewTelNetRow()
            ' Millisecond precision keeps spots received within one second in their arrival order
            ' for the addTime sort.
            Row.addTime = Format(Now, "yy/MM/dd HH:mm:ss.fff")
            ' Every field goes through Cut, so each value stays within the width used here and no
            ' column is left empty.
            Row.Pedition = Cut(PD_ped, 10)
            Row.Frequency = Cut(Trim(PD_frq), 10)
            Row.Mode = Cut(Trim(PD_mode), 6)
            Row.Dx_Call = Cut(Trim(PD_cal), 15)
            Row.Message = Cut(Trim(PD_memo), 100)
            Row.UpTime = Cut(PD_time, 5)
            Row.Prefix = Cut(Trim(PD_pre), 10)
            Row.QSOetc = Cut(Trim(PD_qso), 35)
            Row.T_call = Cut(Trim(PD_calT), 12)
            Row.Memo = Cut(JA_DX, 15)
            Row.Yobi = Cut(Tag, 20)
            Me.JALVOLINDataSet.TelNet.Rows.Add(Row)

            ' The adapter write has its own Try. A failed write is reported, but the row stays in
            ' the DataSet and the memory, the scoreboard and the band scope are still updated.
            Try
                Me.TelNetTableAdapter.Update(Me.JALVOLINDataSet.TelNet)
            Catch ex As Exception
                ErrRight("★　「テルネットＤＢ登録（Db_TOUROKU）」で次のエラーがありました (TELNET)  Call=[" & PD_cal & "]" & vbCrLf & "    " & ex.Message)
            End Try

            '＜＜ Ｃ・Ｐ・Ｗ局は局星取表リストへ自動追加 ＞＞
            If (Trim(PD_ped) = "C" OrElse Trim(PD_ped) = "P" OrElse Trim(PD_ped) = "W") AndAlso
                    Me.JALVOLINDataSet.pedStation.Select("PDcallL = '" & Replace(Trim(PD_cal), "'", "''") & "'").Length = 0 Then
                ' A C, P or W spot whose call is not yet in the PDcallL column of pedStation is
                ' added through Ped_App, so such a station is added only once.
                Ped_App(PD_cal)
            End If

            '＜＜ メモリーへ追加（新しいものが先頭） ＞＞
            Dim Zenbu As Boolean = (Text_Indication.Text = AllTelnetMemory) OrElse Len(Text_Indication.Text) < 1
            ' Zenbu is true when the display shows the whole memory or nothing. Only then, and
            ' only with narrowing off, is the display replaced, so a filtered view is left as it
            ' is. The new line always goes in front of AllTelnetMemory.
            AllTelnetMemory = TelMemoryLine(Row) & vbCrLf & AllTelnetMemory
            If Zenbu AndAlso Check_Siborikomi.Checked = False Then
                Text_Indication.Text = AllTelnetMemory
                Text_Indication.Select(0, 0)
            End If

            ScopeAdd()
        Catch ex As Exception
            ErrRight("★　「テルネットデータ登録（Db_TOUROKU " & Tag & "）」で次のエラーがありました (TELNET)" & vbCrLf &
                     "    Call=[" & PD_cal & "]  Frq=[" & PD_frq & "]  Mode=[" & PD_mode & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sound(No) names a file in the Windows media folder. Background play returns at once, so the
    ''' caller does not wait for the sound to end.
    ''' </summary>
    Private Sub PlayWav(ByVal No As Integer)
        Try
            ' 無いファイルの非同期再生は別スレッドで例外になるため、先に確かめる
            If Not File.Exists("c:\windows\media\" & Sound(No)) Then Exit Sub
            My.Computer.Audio.Play("c:\windows\media\" & Sound(No), AudioPlayMode.Background)
        Catch ex As Exception
            Debug.WriteLine("Sound(" & No & ") " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 新規スポットの音（Check_V1～V9 の設定）
    ''' JA（ローカル）からのレポート ： V1 MIX ニュー、V2 バンド・モードニュー、V3 穴埋ニュー、V6 Ｃ局、V8 Ｐ局
    ''' それ以外からのレポート　　　 ： V4 MIX ニュー、V5 バンド・モード（穴埋）ニュー、V7 Ｃ局、V9 Ｐ局
    ''' </summary>
    Private Sub SoundOuto()
        ' The flags from PD_qso exclude each other: "[=MIX=]" gives MixNew; otherwise any "[="
        ' gives BandNew; otherwise a "[" together with a "_" gives AnaNew.
        Dim Local As Boolean = (Mid(JA_DX, 1, 2) = "JA")
        Dim Ped As String = Trim(PD_ped)
        Dim MixNew As Boolean = InStr(PD_qso, "[=MIX=]") > 0
        Dim BandNew As Boolean = Not MixNew AndAlso InStr(PD_qso, "[=") > 0
        Dim AnaNew As Boolean = Not MixNew AndAlso Not BandNew AndAlso InStr(PD_qso, "[") > 0 AndAlso InStr(PD_qso, "_") > 0
        Try
            ' Station-type sounds are checked first, and the first sound played ends the method.
            ' If the matching C, P or W box is off, the spot falls through to the new-entity
            ' checks. Example: a C spot reported from JA, with V6 off and "[=MIX=]" in PD_qso,
            ' plays sound 1 if V1 is on.
            If Ped = "C" Then
                If Local AndAlso Check_V6.Checked Then PlayWav(6) : Exit Sub
                If Not Local AndAlso Check_V7.Checked Then PlayWav(7) : Exit Sub
            ElseIf Ped = "P" OrElse Ped = "W" Then
                If Local AndAlso Check_V8.Checked Then PlayWav(8) : Exit Sub
                If Not Local AndAlso Check_V9.Checked Then PlayWav(9) : Exit Sub
            End If
            If Local Then
                If MixNew AndAlso Check_V1.Checked Then PlayWav(1) : Exit Sub
                If BandNew AndAlso Check_V2.Checked Then PlayWav(2) : Exit Sub
                If AnaNew AndAlso Check_V3.Checked Then PlayWav(3) : Exit Sub
            Else
                If MixNew AndAlso Check_V4.Checked Then PlayWav(4) : Exit Sub
                If (BandNew OrElse AnaNew) AndAlso Check_V5.Checked Then PlayWav(5) : Exit Sub
            End If
        Catch ex As Exception
            ErrRight("★　「テルネット　サウンド（SoundOuto）」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

#End Region

#Region "受信（Timer_TELNET）・接続チェック・終了"

    ''' <summary>
    ''' The bytes are decoded as Shift_JIS; if that encoding cannot be obtained, the same bytes are
    ''' decoded as ASCII.
    ''' </summary>
    Private Function TelDecode(ByVal Buf() As Byte, ByVal Count As Integer) As String
        Try
            Return System.Text.Encoding.GetEncoding("Shift_JIS").GetString(Buf, 0, Count)
        Catch
            Return System.Text.Encoding.ASCII.GetString(Buf, 0, Count)
        End Try
    End Function

    ''' <summary>
    ''' クラスターから届いた行を取り出し、スポット行（DX de）を TelDb_InPut へ渡す
    ''' </summary>
    Private Sub Timer_TELNET_Tick(sender As Object, e As EventArgs) Handles Timer_TELNET.Tick
        ' TimerKenRef is incremented before the connection checks, so it counts every tick, even
        ' while disconnected.
        TimerKenRef += 1
        If objSck Is Nothing OrElse objStm Is Nothing Then Exit Sub
        Try
            If Not objSck.Connected Then Exit Sub
            ' Every byte waiting on the stream is drained in reads of up to 4096 bytes and
            ' appended to telnetSauce_Dat. A read error is logged, and the tick ends with the
            ' buffer kept.
            Do While objStm.DataAvailable
                Dim Buf(4095) As Byte
                Dim n As Integer = objStm.Read(Buf, 0, Buf.Length)
                If n < 1 Then Exit Do
                telnetSauce_Dat &= TelDecode(Buf, n)
            Loop
        Catch ex As Exception
            Text_TelnetMSG.Text = "★　テルネット受信エラー　" & ex.Message & vbCrLf & Text_TelnetMSG.Text
            Exit Sub
        End Try

        ' Only complete lines ending in LF are taken; a partial line stays in telnetSauce_Dat for
        ' the next tick. CR and BEL (Chr(7)) are stripped, blank lines are dropped, and telIn_Dat
        ' holds the last line handled.
        Do While InStr(telnetSauce_Dat, vbLf) > 0
            Dim Gyo As String = Mid(telnetSauce_Dat, 1, InStr(telnetSauce_Dat, vbLf) - 1)
            telnetSauce_Dat = Mid(telnetSauce_Dat, InStr(telnetSauce_Dat, vbLf) + 1)
            Gyo = Replace(Replace(Gyo, vbCr, ""), Chr(7), "")
            If Len(Trim(Gyo)) < 1 Then Continue Do
            telIn_Dat = Gyo
            ' A spot is recognised by an exact, case-sensitive "DX de " at the start of the line.
            If Mid(Gyo, 1, 6) = "DX de " Then
                TelDb_InPut(Gyo)
            Else
                ' スポット以外（ログイン応答・お知らせ等）はメッセージ欄へ
                Text_TelnetMSG.Text = Gyo & vbCrLf & Text_TelnetMSG.Text
            End If
        Loop
        ' 改行の無いまま長く溜まった場合（プロンプト等）は表示して捨てる
        If Len(telnetSauce_Dat) > 500 Then
            Text_TelnetMSG.Text = telnetSauce_Dat & vbCrLf & Text_TelnetMSG.Text
            telnetSauce_Dat = ""
        End If
    End Sub

    ''' <summary>
    ''' １０分毎：接続チェックと古い取込済データの削除
    ''' </summary>
    Private Sub Timer_TelnetDEL_Tick(sender As Object, e As EventArgs) Handles Timer_TelnetDEL.Tick
        ' Tel_Setsuzoku_Chk runs before anything else. The IsDisposed and FormOnOff(8) tests then
        ' stop the rest when the form is gone or has been closed; TELNET_FormClosing clears
        ' FormOnOff(8).
        Try
            Tel_Setsuzoku_Chk()
            If Me.IsDisposed OrElse Len(FormOnOff(8)) < 1 Then Exit Sub
            Dim Kensu As Integer = 3000
            ' The count is the number before the first space in Combo_DEL, so "1000 件" gives 1000.
            ' Text without a leading number keeps 3000, and any value outside 1–3000 is set to
            ' 3000.
            If InStr(Combo_DEL.Text, " ") > 1 AndAlso IsNumeric(Mid(Combo_DEL.Text, 1, InStr(Combo_DEL.Text, " ") - 1)) Then
                Kensu = CInt(Mid(Combo_DEL.Text, 1, InStr(Combo_DEL.Text, " ") - 1))
            End If
            ' 0 件（全削除）指定は自動では行わない
            If Kensu < 1 OrElse Kensu > 3000 Then Kensu = 3000
            ' After the deletion the data is saved, the memory is rebuilt and the display is
            ' refreshed, unless narrowing is on.
            Tel_Kensu_Del(Kensu)
            TelnetAllDbUpdate("１０分毎の自動削除")
            FastCopyMemory()
            If Check_Siborikomi.Checked = False Then Text_Indication.Text = AllTelnetMemory
            ScopeAdd()
        Catch ex As Exception
            ErrRight("★　「１０分毎の接続チェック・自動削除」で次のエラーがありました (TELNET)" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' １分毎：バンドスコープの経過時間更新とペディション登録数チェック
    ''' </summary>
    Private Sub Timer_PEDck_Tick(sender As Object, e As EventArgs) Handles Timer_PEDck.Tick
        Try
            ' Does nothing while FormOnOff(8) is empty.
            If Len(FormOnOff(8)) < 1 Then Exit Sub
            ScopeAdd()
            CheckPeditionCount()
        Catch ex As Exception
            ErrRight("★　「１分毎のバンドスコープ更新」で次のエラーがありました (TELNET)" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 終了：Bye 送信、切断、タイマー停止、FormOnOff(8) クリア（Nothing でも呼べる）
    ''' </summary>
    Friend Sub TELNET_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The timers are stopped first, so no tick reads the stream or touches the data while
        ' closing is under way.
        Timer_TELNET.Enabled = False
        Timer_TelnetDEL.Enabled = False
        Timer_PEDck.Enabled = False
        Timer_Msg.Enabled = False
        Try
            ' "Bye" is sent only over a live connection. Errors from sending and closing go to
            ' debug output, so closing always carries on.
            If objSck IsNot Nothing AndAlso objSck.Connected AndAlso objStm IsNot Nothing Then
                telnetTXtext = "Bye"
                Dim Bye() As Byte = System.Text.Encoding.ASCII.GetBytes("Bye" & vbCrLf)
                objStm.Write(Bye, 0, Bye.Length)
                objStm.Flush()
            End If
        Catch ex As Exception
            Debug.WriteLine("TELNET_FormClosing Bye: " & ex.Message)
        End Try
        Try
            If objStm IsNot Nothing Then objStm.Close()
            If objSck IsNot Nothing Then objSck.Close()
        Catch ex As Exception
            Debug.WriteLine("TELNET_FormClosing Close: " & ex.Message)
        End Try
        ' With objStm set to Nothing, Timer_TELNET_Tick and But_TX_Click treat the link as closed.
        objStm = Nothing
        Try
            TelnetAllDbUpdate("テルネット終了")
        Catch
        End Try
        ' The timer handlers and ScopeMode read an empty FormOnOff(8) as a closed form. With e =
        ' Nothing, Me.Close raises FormClosing again; that second pass finds the timers off and
        ' objStm Nothing, so it sends nothing, and because its e is set it does not close again.
        FormOnOff(8) = ""
        ' 直接呼ばれた場合（接続チェックからの再起動）は画面も閉じる
        If e Is Nothing AndAlso Not Me.IsDisposed Then Me.Close()
    End Sub

#End Region

#Region "ペディション"

    ''' <summary>
    ''' 周波数・モードから局星取表（pedStation）の列番号（1～37）。該当無しは 0
    ''' </summary>
    Private Shared Function PedBandModeCol(ByVal Frq As String, ByVal Mode As String) As Integer
        ' A value with no dot above 1000 is taken as kHz and reduced to its MHz key, so "14025"
        ' becomes "14."; the key then passes through PedFrq before the band match.
        Dim Key As String = Trim(Frq)
        If InStr(Key, ".") < 1 AndAlso IsNumeric(Key) AndAlso Val(Key) > 1000 Then Key = CStr(Math.Floor(Val(Key) / 1000)) & "."
        PedFrq(Key)
        Dim m As String = UCase(Trim(Mode))
        Dim k As Integer     ' 0=CW 1=SSB 2=RTTY 3=その他デジタル
        ' LSB, USB, AM and FM share the SSB slot; any other mode, including FT8 or an empty one,
        ' falls into the digital slot 3.
        If m = "CW" Then
            k = 0
        ElseIf m = "SSB" OrElse m = "AM" OrElse m = "FM" OrElse m = "LSB" OrElse m = "USB" Then
            k = 1
        ElseIf m = "RTTY" Then
            k = 2
        Else
            k = 3
        End If
        ' Most bands get four consecutive columns: CW, SSB, RTTY, digital. Band 1.8 has two (CW
        ' and other), and band 10 has three, with SSB sharing digital column 13. Example:
        ' "21.074.0" with FT8 gives 22 + 3 = 25. An unknown key gives 0, which PedDataup skips.
        Select Case Key
            Case "1.8" : Return If(k = 0, 1, 2)
            Case "3." : Return 3 + k
            Case "7." : Return 7 + k
            Case "10." : Return If(k = 0, 11, If(k = 2, 12, 13))
            Case "14." : Return 14 + k
            Case "18." : Return 18 + k
            Case "21." : Return 22 + k
            Case "24." : Return 26 + k
            Case "28." : Return 30 + k
            Case "50." : Return 34 + k
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' 局星取表の Find_Pos 行（PedStationBindingSource の位置）の該当バンド・モードへ交信済「T」
    ''' </summary>
    Private Sub PedDataup(ByVal Find_Pos As Integer, ByVal k_frq As String, ByVal k_mode As String)
        ' Find_Pos is a position in PedStationBindingSource, so it follows that source's current
        ' sort and filter. Only a blank cell becomes "T", so a mark already there, such as "R", is
        ' kept. EndEdit commits the row; writing to the database is left to TelnetAllDbUpdate.
        Dim Col As Integer = PedBandModeCol(k_frq, k_mode)
        If Col < 1 Then Exit Sub
        Dim drv As DataRowView = CType(PedStationBindingSource(Find_Pos), DataRowView)
        Dim v As String = If(IsDBNull(drv(Col)), "", drv(Col).ToString)
        If Trim(v) = "" Then
            drv(Col) = "T"
            drv.EndEdit()
        End If
    End Sub

    ''' <summary>
    ''' 局星取表の登録数を表示し、多くなった場合は終了局の削除を促す
    ''' </summary>
    Private Sub CheckPeditionCount()
        Try
            ' NextWarningCount starts at 200, and after each warning it moves to the count plus
            ' 50. At 203 entries the message appears and the next one comes at 253, so the
            ' one-minute timer does not repeat it every tick.
            Dim Kensu As Integer = PedStationBindingSource.Count
            Label_Count.Text = CStr(Kensu)
            If NextWarningCount < 1 Then NextWarningCount = 200
            If Kensu >= NextWarningCount Then
                Text_TelnetMSG.Text = "☆　局星取表（ペディション管理リスト）の登録が " & Kensu & " 局になりました。" &
                    "「ペディション終了個別削除」で終了局を削除してください。" & vbCrLf & Text_TelnetMSG.Text
                NextWarningCount = Kensu + 50
            End If
        Catch ex As Exception
            ErrRight("★　「ペディション登録数チェック」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ＤＸペディション予定表（ng3k）の受信（Club_ReadCallback と同じ方法）
    ''' </summary>
    Private Sub Ped_ReadCallback(ByVal ar_PED As System.IAsyncResult)
        ' Each callback appends the bytes just read to Ped_requestData and starts the next
        ' BeginRead with itself as the callback and the stream as state. A read of 0 marks the end
        ' of the stream; only then is the stream closed and the whole buffer decoded.
        Try
            Dim responseStream As System.IO.Stream = DirectCast(ar_PED.AsyncState, System.IO.Stream)
            Dim read As Integer = responseStream.EndRead(ar_PED)
            If read > 0 Then
                Ped_requestData.Write(Ped_bufferData, 0, read)
                Dim asynchronousResult As IAsyncResult = responseStream.BeginRead(
                    Ped_bufferData, 0, Ped_bufferData.Length,
                    AddressOf Ped_ReadCallback, responseStream)
                Exit Sub
            End If
            responseStream.Close()
            Dim encode1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(20127)  ' US-ASCII
            ' This runs on the callback's thread, which can differ from the UI thread; that is why
            ' Ped_Parse reaches the list boxes only through CallUI.
            Ped_Parse(encode1.GetString(Ped_requestData.ToArray()))
        Catch ex As Exception
            ErrRight("★　「ＷＷＷ ペディション予定局表示」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Shared Function TagNuki(ByVal Dt As String) As String
        ' Tags become spaces so that words from neighbouring cells stay apart. Entities are
        ' matched in upper case because Ped_Parse upper-cases the page first. Runs of whitespace
        ' collapse to one space.
        Dim s As String = System.Text.RegularExpressions.Regex.Replace(Dt, "<[^>]*>", " ")
        s = Replace(Replace(Replace(s, "&NBSP;", " "), "&AMP;", "&"), "&#45;", "-")
        Return Trim(System.Text.RegularExpressions.Regex.Replace(s, "\s+", " "))
    End Function

    ''' <summary>
    ''' 予定表ページの表（行＝開始日、終了日、エンティティ、コールサイン…）から、終了していない局を
    ''' ADXO_list（" CALL " の並び）、List_Call、List_Date、ペディション画面へ
    ''' </summary>
    Friend Sub Ped_Parse(ByVal Page As String)
        ' The page is upper-cased once, so tags, calls and month names are all compared in upper
        ' case.
        Dim Dt As String = UCase(Page)
        Dim Kyou As Date = Today
        ' ADXO_list starts as a single space, so every entry, the first included, can be found as
        ' " CALL ".
        ADXO_list = " "
        CallUI(AddressOf Ped_Clear)
        ' Rows are cut at each <TR> tag, and cells are read with a lazy <TD>…</TD> match that
        ' crosses lines. A row needs at least four cells and a first cell starting with four
        ' digits, which drops header and layout rows.
        Dim Gyo() As String = System.Text.RegularExpressions.Regex.Split(Dt, "<TR[^>]*>")
        For Each g As String In Gyo
            Dim Cells As New List(Of String)
            For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(g, "<TD[^>]*>(.*?)</TD>", System.Text.RegularExpressions.RegexOptions.Singleline)
                Cells.Add(TagNuki(m.Groups(1).Value))
            Next
            If Cells.Count < 4 Then Continue For
            If Not IsAllDigit(Mid(Cells(0), 1, 4)) Then Continue For
            Dim CallDt As String = Trim(Cells(3))
            ' Only the first word of the call cell is kept; any note after a space is dropped.
            If InStr(CallDt, " ") > 0 Then CallDt = Mid(CallDt, 1, InStr(CallDt, " ") - 1)
            Dim Chk As String = CallDt
            ' NG_Call gets a copy of the call; if the copy comes back as "NgCall", the row is
            ' skipped.
            NG_Call(Chk)
            If Chk = "NgCall" Then Continue For
            ' 終了日（"2024 JAN14" 等）が読める場合は終了した局を除く
            Dim EndDay As Date
            ' Spaces are removed before parsing. An end date that parses and lies before today
            ' drops the row; an unreadable end date keeps it.
            If Date.TryParseExact(Replace(Cells(1), " ", ""), {"yyyyMMMdd", "yyyyMMMd", "yyyy-MM-dd", "yyyy/MM/dd"},
                                  Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, EndDay) Then
                If EndDay < Kyou Then Continue For
            End If
            ' A call already in ADXO_list is listed only once, however many schedule rows it has.
            If InStr(ADXO_list, " " & CallDt & " ") > 0 Then Continue For
            ADXO_list &= CallDt & " "
            ' DatCall_P, DatCall_P1 and DatCall_P2 carry the row to Ped_Call. Invoke waits for
            ' Ped_Call to finish, so the next row cannot overwrite these fields first.
            DatCall_P = CallDt
            DatCall_P1 = Cells(0)
            DatCall_P2 = Cells(1)
            CallUI(AddressOf Ped_Call)
        Next
    End Sub

    ''' <summary>
    ''' Runs Job on the UI thread: through a blocking Invoke when called from another thread, and
    ''' directly otherwise.
    ''' </summary>
    Private Sub CallUI(ByVal Job As MethodInvoker)
        If Me.InvokeRequired Then
            Me.Invoke(Job)
        Else
            Job()
        End If
    End Sub

    Private Sub Ped_Clear()
        List_Call.Items.Clear()
        List_Date.Items.Clear()
    End Sub

    Private Sub Ped_Call()
        ' On Error Resume Next lets the later Adds still run if an earlier one fails.
        On Error Resume Next
        ' List_Call：15桁のコール＋期間、List_Date：24桁の期間＋コール（25桁目から）
        List_Call.Items.Add(LSet(DatCall_P, 15) & DatCall_P1 & "～" & DatCall_P2)
        List_Date.Items.Add(LSet(DatCall_P1 & "～" & DatCall_P2, 24) & DatCall_P)
        ' The call goes to the Pedition form's list only while FormOnOff(5) is non-empty.
        If FormOnOff(5) > "" Then
            Pedition.List_PED.Items.Add(DatCall_P)
        End If
    End Sub

#End Region

#Region "年間ＤＸＣＣ"

    ''' <summary>
    ''' 年間ＤＸＣＣ表（NenHamCan）の国リストをＤＸＣＣリスト（HAMCAN）に合わせる（追加・消滅）
    ''' </summary>
    Private Sub NenDxccMente()
        ' Two passes. Each HAMCAN DXCCno missing from NenHamCan is added as a row of single spaces
        ' with DXCCno and PRE filled in. Then each NenHamCan row whose DXCCno no longer appears in
        ' HAMCAN is deleted. HAMCAN rows with a blank DXCCno are ignored.
        Try
            Dim Nen As DataTable = Me.JALVOLINDataSet.NenHamCan
            Dim Can As DataTable = Me.JALVOLINDataSet.HAMCAN
            For Each c As DataRow In Can.Rows
                If c.RowState = DataRowState.Deleted Then Continue For
                Dim No As String = Trim(c("DXCCno").ToString)
                If Len(No) < 1 Then Continue For
                If Nen.Select("DXCCno = '" & Replace(No, "'", "''") & "'").Length > 0 Then Continue For
                Dim r As DataRow = Nen.NewRow()
                For i As Integer = 0 To Nen.Columns.Count - 1
                    r(i) = " "
                Next
                r("DXCCno") = No
                r("PRE") = Trim(c("PRE").ToString)
                Nen.Rows.Add(r)
            Next
            ' Select("") returns an array of the current rows, so deleting rows inside the loop
            ' does not disturb the enumeration.
            For Each r As DataRow In Nen.Select("")
                Dim No As String = Trim(r("DXCCno").ToString)
                If Can.Select("DXCCno = '" & Replace(No, "'", "''") & "'").Length = 0 Then r.Delete()
            Next
            TelnetAllDbUpdate("年間ＤＸＣＣリスト　メンテナンス")
        Catch ex As Exception
            ErrRight("★　「年間ＤＸＣＣリスト　メンテナンス（NenDxccMente）」で次のエラーがありました (TELNET)" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 業務日誌（HAMLOG）のその年の交信から年間ＤＸＣＣ表を作り直す
    ''' 交信済は「T」、ＱＳＬ・ＬｏＴＷ受領済は「R」（MIX、モード、バンド）
    ''' </summary>
    Private Sub NenKan_New(ByVal NenDt As String)
        Dim Nen As DataTable = Me.JALVOLINDataSet.NenHamCan
        ' These fourteen result columns are cleared before the rebuild: MIX, three mode columns
        ' and ten band columns.
        Dim Kou() As String = {"MIX", "SSB", "CW", "RTTY", "F160", "F80", "F40", "F30", "F20", "F17", "F15", "F12", "F10", "F06"}
        Try
            ' An empty table is first filled from HAMCAN, so there are rows to mark.
            If Nen.Rows.Count < 1 Then NenDxccMente()
            For Each r As DataRow In Nen.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                For Each k As String In Kou
                    r(k) = " "
                Next
            Next
            Dim Year As String = Trim(NenDt)
            For Each q As DataRow In Me.JALVOLINDataSet.HAMLOG.Rows
                If q.RowState = DataRowState.Deleted Then Continue For
                ' The year is compared with the first four characters of DateTime, so NenDt must
                ' be the four-digit year.
                If Mid(q("DateTime").ToString, 1, 4) <> Year Then Continue For
                Dim No As String = Trim(q("DXCCno").ToString)
                If Len(No) < 1 Then Continue For
                Dim Hit() As DataRow = Nen.Select("DXCCno = '" & Replace(No, "'", "''") & "'")
                If Hit.Length < 1 Then Continue For
                Dim RT As String = "T"
                ' A QSO counts as "R" when either QSLR or LoTW_R begins with R; otherwise it
                ' counts as "T".
                If Mid(q("QSLR").ToString, 1, 1) = "R" OrElse Mid(q("LoTW_R").ToString, 1, 1) = "R" Then RT = "R"
                Dim Mode As String = UCase(Trim(q("Mode").ToString))
                Dim ModeKou As String
                ' Any mode other than CW, SSB, AM or FM, such as FT8, is marked in the RTTY
                ' column.
                If Mode = "CW" Then
                    ModeKou = "CW"
                ElseIf Mode = "SSB" OrElse Mode = "AM" OrElse Mode = "FM" Then
                    ModeKou = "SSB"
                Else
                    ModeKou = "RTTY"
                End If
                Dim Frq As String = Trim(q("FRQ").ToString)
                ' The band key is the frequency up to its first dot, passed through PedFrq. An
                ' unmatched key leaves BandKou empty, and that column is skipped below.
                Dim Key As String = Mid(Frq, 1, InStr(Frq, "."))
                PedFrq(Key)
                Dim BandKou As String = ""
                Select Case Key
                    Case "1.8" : BandKou = "F160"
                    Case "3." : BandKou = "F80"
                    Case "7." : BandKou = "F40"
                    Case "10." : BandKou = "F30"
                    Case "14." : BandKou = "F20"
                    Case "18." : BandKou = "F17"
                    Case "21." : BandKou = "F15"
                    Case "24." : BandKou = "F12"
                    Case "28." : BandKou = "F10"
                    Case "50." : BandKou = "F06"
                End Select
                ' A cell that is already "R" is never lowered to "T", so the result does not
                ' depend on QSO order: one confirmed and one unconfirmed QSO in the same band give
                ' "R" either way. Only the first NenHamCan row for the DXCCno is marked.
                For Each k As String In {"MIX", ModeKou, BandKou}
                    If Len(k) < 1 Then Continue For
                    If Hit(0)(k).ToString <> "R" Then Hit(0)(k) = RT
                Next
            Next
            TelnetAllDbUpdate("年間ＤＸＣＣ作成（" & Year & "）")
            Text_TelnetMSG.Text = "☆　" & Year & " 年の年間ＤＸＣＣリストを業務日誌から作成しました。" & vbCrLf & Text_TelnetMSG.Text
        Catch ex As Exception
            ErrRight("★　「年間ＤＸＣＣ作成（NenKan_New）」で次のエラーがありました (TELNET) Year=[" & NenDt & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_Nen_New_MouseDown(sender As Object, e As MouseEventArgs) Handles But_Nen_New.MouseDown
        ' The middle or X2 button shows help. The left button rebuilds the country list and then
        ' the year, taking NumericUpDown_Nen when it is numeric and the current year otherwise.
        ' Other buttons do nothing.
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg1("年間ＤＸＣＣ（再構築）" & vbCrLf & vbCrLf &
                          "年間用ＤＸＣＣリストが「追加・消滅、or、ＤＢが壊れた」場合の再構築用です。" & vbCrLf &
                          "ＤＸＣＣリストから国リストを作り直し、業務日誌のその年の交信から年間ＤＸＣＣを再作成します。")
            Case MouseButtons.Left
                NenDxccMente()
                If IsNumeric(NumericUpDown_Nen.Text) Then
                    NenKan_New(NumericUpDown_Nen.Text)
                Else
                    NenKan_New(Format(Now, "yyyy"))
                End If
                ' ボタンから（sender あり）の場合は件数表示も更新
                If sender IsNot Nothing Then NenCount()
        End Select
    End Sub

#End Region

#Region "バンドスコープ（バンド・モード選択）、Ｗ欄コール検索"

    ''' <summary>
    ''' 選択したバンドのみをバンドスコープに表示（Nothing ならば全バンド）
    ''' </summary>
    Private Sub ScopeBand(ByVal Nokosu As CheckBox, ByVal e As MouseEventArgs)
        ' A middle or X2 click that comes with event args only shows help and changes nothing.
        If e IsNot Nothing AndAlso (e.Button = MouseButtons.Middle OrElse e.Button = MouseButtons.XButton2) Then
            Tbox.Msg1("バンドスコープのバンド選択" & vbCrLf & vbCrLf &
                      "〇　＝　選択した周波数のみを表示します。" & vbCrLf &
                      "全て　＝　選択状態をリフレッシュして全てのバンドを表示します。（下のバンド個別非表示のチェックをリフレッシュします。）")
            Exit Sub
        End If
        ' These boxes hide bands, as the help text says. Each box is checked unless it is the kept
        ' band, so keeping Check_20 hides the other nine, and Nothing clears them all so every
        ' band is shown.
        For Each c As CheckBox In {Check_16, Check_80, Check_40, Check_30, Check_20, Check_17, Check_15, Check_12, Check_10, Check_06}
            c.Checked = (Nokosu IsNot Nothing AndAlso c IsNot Nokosu)
        Next
        ScopeAdd()
    End Sub

    Private Sub Radio_16_MouseDown(sender As Object, e As MouseEventArgs) Handles Radio_16.MouseDown
        Radio_16.Checked = True : ScopeBand(Check_16, e)
    End Sub
    Private Sub Radio_80_MouseDown(sender As Object, e As MouseEventArgs) Handles Radio_80.MouseDown
        Radio_80.Checked = True : ScopeBand(Check_80, e)
    End Sub
    Private Sub Radio_40_MouseDown(sender As Object, e As MouseEventArgs) Handles Radio_40.MouseDown
        Radio_40.Checked = True : ScopeBand(Check_40, e)
    End Sub
    Private Sub Radio_30_MouseDown(sender As Object, e As MouseEventArgs) Handles Radio_30.MouseDown
        Radio_30.Checked = True : ScopeBand(Check_30, e)
    End Sub
    Private Sub Radio_20_MouseDown(sender As Object, e As MouseEventArgs) Handles Radio_20.MouseDown
        Radio_20.Checked = True : ScopeBand(Check_20, e)
    End Sub
    Private Sub Radio_17_MouseDown(sender As Object, e As MouseEventArgs) Handles Radio_17.MouseDown
        Radio_17.Checked = True : ScopeBand(Check_17, e)
    End Sub
    Private Sub Radio_15_MouseDown(sender As Object, e As MouseEventArgs) Handles Radio_15.MouseDown
        Radio_15.Checked = True : ScopeBand(Check_15, e)
    End Sub
    Private Sub Radio_12_MouseDown(sender As Object, e As MouseEventArgs) Handles Radio_12.MouseDown
        Radio_12.Checked = True : ScopeBand(Check_12, e)
    End Sub
    Private Sub Radio_10_MouseDown(sender As Object, e As MouseEventArgs) Handles Radio_10.MouseDown
        Radio_10.Checked = True : ScopeBand(Check_10, e)
    End Sub
    Private Sub Radio_06_MouseDown(sender As Object, e As MouseEventArgs) Handles Radio_06.MouseDown
        Radio_06.Checked = True : ScopeBand(Check_06, e)
    End Sub
    Private Sub Radio_All_MouseDown(sender As Object, e As MouseEventArgs) Handles Radio_All.MouseDown
        Radio_All.Checked = True : ScopeBand(Nothing, e)
    End Sub

    ''' <summary>
    ''' 選択したモードのみをバンドスコープに表示（非表示チェックを設定）
    ''' </summary>
    Private Sub ScopeMode(ByVal Radio As RadioButton, ParamArray Nokosu() As CheckBox)
        ' CheckedChanged also fires when a radio is unchecked, so only the newly checked radio
        ' acts. Nothing happens while FormOnOff(8) is empty.
        If Not Radio.Checked OrElse Len(FormOnOff(8)) < 1 Then Exit Sub
        For Each c As CheckBox In {Check_DispCW, Check_DispSSB, Check_DispRTTY, Check_DispPSK, Check_DispJT65, Check_DispFT8, Check_DispFT4, Check_DispROS}
            ' Each display box not in Nokosu is checked, which hides that mode. An empty Nokosu,
            ' as from Radio_AllMode, clears them all. The FT8 radio keeps FT8 and FT4; the JT
            ' radio keeps JT65 and ROS.
            c.Checked = (Nokosu.Length > 0 AndAlso Array.IndexOf(Nokosu, c) < 0)
        Next
        ScopeAdd()
    End Sub

    Private Sub Radio_AllMode_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_AllMode.CheckedChanged
        ScopeMode(Radio_AllMode)
    End Sub
    Private Sub Radio_CW_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_CW.CheckedChanged
        ScopeMode(Radio_CW, Check_DispCW)
    End Sub
    Private Sub Radio_SSB_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_SSB.CheckedChanged
        ScopeMode(Radio_SSB, Check_DispSSB)
    End Sub
    Private Sub Radio_RTTY_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_RTTY.CheckedChanged
        ScopeMode(Radio_RTTY, Check_DispRTTY)
    End Sub
    Private Sub Radio_PSK_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_PSK.CheckedChanged
        ScopeMode(Radio_PSK, Check_DispPSK)
    End Sub
    Private Sub Radio_FT8_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_FT8.CheckedChanged
        ScopeMode(Radio_FT8, Check_DispFT8, Check_DispFT4)
    End Sub
    Private Sub Radio_JT_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_JT.CheckedChanged
        ScopeMode(Radio_JT, Check_DispJT65, Check_DispROS)
    End Sub

    ''' <summary>
    ''' Ｗ欄コール検索：ボタンに表示のコールサインで取込済データを抽出（Nothing でも呼べる）
    ''' </summary>
    Private Sub But_CAL_Click(sender As Object, e As EventArgs) Handles But_CAL.Click
        ' The button caption doubles as storage. A caption shorter than 3 characters, or the
        ' default caption, makes the method read Main.Text_CAL and keep that call in the caption,
        ' so later clicks reuse it.
        Dim Kcall As String = UCase(Trim(But_CAL.Text))
        Try
            If Len(Kcall) < 3 OrElse Kcall = "W欄ｺｰﾙ検索" Then
                Kcall = UCase(Trim(Main.Text_CAL.Text))
                If Len(Kcall) < 3 Then
                    Voice("ワーク欄にコールサインが記載されていません。")
                    Exit Sub
                End If
                But_CAL.Text = Kcall
            End If
            ' Column 30 with width 13 is the call column of the memory line.
            Txt_Find_OR(Kcall, 30, 13, "", 0, 0, "", 0, 0)
            If Check_Siborikomi.Checked Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            ErrRight("★　「Ｗ欄コール検索」で次のエラーがありました (TELNET) Call=[" & Kcall & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

#End Region

#Region "タブの色"

    ''' <summary>
    ''' タブの色分け（Load で OwnerDrawFixed）：選択中のタブを色付けする
    ''' </summary>
    Private Sub Tab_Telnet_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Tab_Telnet.DrawItem
        Try
            Dim Page As TabPage = Tab_Telnet.TabPages(e.Index)
            ' The selected tab is painted gold and the others light steel blue, with the caption
            ' centred both ways.
            Dim Haikei As Color = If(e.Index = Tab_Telnet.SelectedIndex, Color.Gold, Color.LightSteelBlue)
            Using b As New SolidBrush(Haikei)
                e.Graphics.FillRectangle(b, e.Bounds)
            End Using
            Dim sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
            Using f As New SolidBrush(Color.Black)
                e.Graphics.DrawString(Page.Text, e.Font, f, RectangleF.op_Implicit(e.Bounds), sf)
            End Using
        Catch ex As Exception
            Debug.WriteLine("Tab_Telnet_DrawItem " & ex.Message)
        End Try
    End Sub

#End Region

#Region "抽出ボタン（バンド・Ｃ/Ｐ/Ｗ・ＪＡ・プリフィックス・コール）"

    Private Sub SiboriOff()
        If Check_Siborikomi.Checked = True Then
            Check_Siborikomi.Checked = False
            Check_Siborikomi.BackColor = Color.Cyan
        End If
    End Sub

    Private Sub But_160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_160.Click
        Try
            ' Searches for " 1." at column 16, width 3, inside the right-aligned frequency, which
            ' matches only 1.8 MHz lines, as traced in TelMemoryLine.
            Txt_Find(" 1.", 16, 3, "", 0, 0, "", 0, 0)
            ' With Check_Band on, a left-button MouseDown is simulated on Radio_16, so ScopeBand
            ' hides every band except 160 m.
            If Check_Band.Checked = True Then
                Radio_16.Checked = True
                Dim EE As MouseEventArgs = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 1)
                Call Radio_16_MouseDown(Nothing, EE)
            End If
            SiboriOff()
        Catch ex As Exception
            ErrRight("★　「１６０ｍ抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 移動分「/」を除いたホームコールで検索（テルネット：全項目部分一致、業務日誌：部分一致）
    ''' </summary>
    Private Sub But_CalIN_Click(sender As Object, e As EventArgs) Handles But_CalIN.Click
        ' The call comes from Main.Text_CAL, or, if that is empty, from the Callsign of the
        ' current HAMLOG row.
        Dim Kcall As String = UCase(Trim(Main.Text_CAL.Text))
        Try
            If Len(Kcall) < 1 AndAlso Main.HAMLOGBindingSource.Current IsNot Nothing Then
                Kcall = UCase(Trim(CType(Main.HAMLOGBindingSource.Current, DataRowView)("Callsign").ToString))
            End If
            If Len(Kcall) < 3 Then
                Voice("コールサインがありません。")
                Exit Sub
            End If
            Dim Home As String = Kcall
            ' The longer slash part is taken as the home call, and the first part wins a tie:
            ' "JA1XXX/7" gives JA1XXX and "VP8/G3XXX" gives G3XXX. GakuCall_Dxcc takes the shorter
            ' part instead.
            If InStr(Home, "/") > 0 Then
                Dim A As String = Mid(Home, 1, InStr(Home, "/") - 1)
                Dim B As String = Mid(Home, InStr(Home, "/") + 1)
                If InStr(B, "/") > 0 Then B = Mid(B, 1, InStr(B, "/") - 1)
                Home = If(Len(A) >= Len(B), A, B)
            End If
            Text_KEN.Text = Home
            But_CAL.Text = Kcall
            SiboriOff()
            ' Start 1 with width 138 covers the whole memory line, so the home call matches in any
            ' field. HAMLOG is then filtered with a LIKE contains-match on CallSign, with quotes
            ' doubled.
            Txt_Find_OR(Home, 1, 138, "", 0, 0, "", 0, 0)
            Text_KEN.BackColor = Color.PaleGreen
            Main.HAMLOGBindingSource.Filter = "CallSign LIKE '%" & Replace(Home, "'", "''") & "%'"
        Catch ex As Exception
            ErrRight("★　「スラッシュを除き検索」で次のエラーがありました (TELNET) Call=[" & Kcall & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_PRE_Click(sender As Object, e As EventArgs) Handles But_PRE.Click
        Dim Pre As String = Trim(Main.Text_PRE.Text)
        If Len(Pre) < 1 Then
            Voice("ワーク欄にプリフィックスがありません。")
            Exit Sub
        End If
        ' Column 80 with width 9 is the prefix column.
        Txt_Find_OR(UCase(Pre), 80, 9, "", 0, 0, "", 0, 0)
        SiboriOff()
    End Sub

    Private Sub But_JA_Click(sender As Object, e As EventArgs) Handles But_JA.Click
        ' Column 120 holds JA_DX from the Memo field, so "JA" there picks spots reported by JA
        ' stations.
        Txt_Find("JA", 120, 2, "", 0, 0, "", 0, 0)
        SiboriOff()
    End Sub

    ''' <summary>
    ''' ＪＡ及びＪＡローカル：ＪＡからのレポートとＪＡ局（プリフィックスＪＡ）のスポット
    ''' </summary>
    Private Sub But_JAlocal_Click(sender As Object, e As EventArgs) Handles But_JAlocal.Click
        ' A line matches either condition: the reporter is JA (column 120), or the prefix at
        ' column 80 starts with JA.
        Txt_Find_OR("JA", 120, 2, "JA", 80, 9, "Or", 0, 0)
        SiboriOff()
    End Sub

    Private Sub But_C_Click(sender As Object, e As EventArgs) Handles But_C.Click
        ' Column 13 is the one-character Pedition field.
        Txt_Find_OR("C", 13, 1, "", 0, 0, "", 0, 0)
        SiboriOff()
    End Sub

    Private Sub But_P_Click(sender As Object, e As EventArgs) Handles But_P.Click
        Txt_Find_OR("P", 13, 1, "", 0, 0, "", 0, 0)
        SiboriOff()
    End Sub

    Private Sub But_Pall_Click(sender As Object, e As EventArgs) Handles But_Pall.Click
        ' Matches C, P or W in the Pedition column.
        Txt_Find_OR("C", 13, 1, "P", 13, 1, "W", 13, 1)
        SiboriOff()
    End Sub

    ''' <summary>
    ''' 表示中の行から、局星取表でその「バンド・モード」が交信済（T/R 等）の行を除く
    ''' </summary>
    Private Function PedNewDake(ByVal Dt As String) As String
        Dim Kekka As New System.Text.StringBuilder
        Using sr As New StringReader(Dt)
            Do While sr.Peek() > -1
                Dim g As String = sr.ReadLine()
                If Len(Trim(g)) < 1 Then Continue Do
                ' Each memory line is read back by its fixed columns: frequency 15–23, mode 25–28
                ' and call 30–40. A line is kept only when PedQSOchk leaves Mark blank, and kept
                ' lines are joined with CRLF.
                Dim FrqKey As String = Trim(Mid(g, 15, 9))
                PedFrq(FrqKey)
                Dim Mark As String = " "
                PedQSOchk(Trim(Mid(g, 30, 11)), FrqKey, Trim(Mid(g, 25, 4)), Mark)
                If Trim(Mark) = "" Then
                    If Kekka.Length > 0 Then Kekka.Append(vbCrLf)
                    Kekka.Append(g)
                End If
            Loop
        End Using
        Return Kekka.ToString
    End Function

    ''' <summary>
    ''' ＣＰＷ局のうちＪＡからのレポート
    ''' </summary>
    Private Sub But_CPJ_New_Click(sender As Object, e As EventArgs) Handles But_CPJ_New.Click
        Try
            ' After the C/P/W filter fills Text_Indication, only lines with "JA" at column 120 are
            ' kept.
            Txt_Find_OR("C", 13, 1, "P", 13, 1, "W", 13, 1)
            Dim w As New System.Text.StringBuilder
            Using sr As New StringReader(Text_Indication.Text)
                Do While sr.Peek() > -1
                    Dim g As String = sr.ReadLine()
                    If Mid(g, 120, 2) = "JA" Then
                        If w.Length > 0 Then w.Append(vbCrLf)
                        w.Append(g)
                    End If
                Loop
            End Using
            Text_Indication.Text = w.ToString
            Text_Indication.Select(0, 0)
            SiboriOff()
        Catch ex As Exception
            ErrRight("★　「ＣＰＷ（ＪＡ）抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ＣＰＷ星取New：ＣＰＷ局のうち局星取表でその「バンド・モード」が未交信のもの
    ''' </summary>
    Private Sub But_CPJ_New1_Click(sender As Object, e As EventArgs) Handles But_CPJ_New1.Click
        Try
            Txt_Find_OR("C", 13, 1, "P", 13, 1, "W", 13, 1)
            Text_Indication.Text = PedNewDake(Text_Indication.Text)
            Text_Indication.Select(0, 0)
            SiboriOff()
        Catch ex As Exception
            ErrRight("★　「ＣＰＷ星取New抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

#End Region

#Region "送信・他画面・リスト再読込・メモリー確認"

    ''' <summary>
    ''' 全項目検索欄の内容をテルネット（クラスター）へ送信
    ''' </summary>
    Private Sub But_TX_Click(sender As Object, e As EventArgs) Handles But_TX.Click
        ' The text to send comes from Text_KEN. Nothing is sent unless the stream exists and the
        ' socket is connected.
        Dim Soushin As String = Trim(Text_KEN.Text)
        If Len(Soushin) < 1 Then
            Voice("送信する内容を左の検索欄に記入してください。")
            Exit Sub
        End If
        If objStm Is Nothing OrElse Not objSck.Connected Then
            Text_TelnetMSG.Text = "★　テルネットに接続されていないため送信できません。 [" & Soushin & "]" & vbCrLf & Text_TelnetMSG.Text
            Exit Sub
        End If
        ' Telnet_T sends whatever telnetTXtext holds, so the text is set before the call and
        ' telnetTXtext is set back to UsData(0) afterwards.
        telnetTXtext = Soushin
        Telnet_T()
        Text_TelnetMSG.Text = "☆ ［" & Soushin & "］ をＴＥＬＮＥＴへ送信しました。" & vbCrLf & Text_TelnetMSG.Text
        telnetTXtext = UsData(0)
    End Sub

    Private Sub But_Bunseki_Click(sender As Object, e As EventArgs) Handles But_Bunseki.Click
        Try
            DXCC_Count.Show()
            DXCC_Count.Activate()
        Catch ex As Exception
            ErrRight("★　「ＤＸＣＣグラフ表示」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_Cread_Click(sender As Object, e As EventArgs) Handles But_Cread.Click
        ' ClubLog(0) and List_Club are cleared before Ent_Club, so the reload starts from empty.
        ClubLog(0) = ""
        List_Club.Items.Clear()
        Text_TelnetMSG.Text = "☆　クラブログ登録局を再読込します。" & vbCrLf & Text_TelnetMSG.Text
        Ent_Club()
    End Sub

    Private Sub But_Pread_Click(sender As Object, e As EventArgs) Handles But_Pread.Click
        Text_TelnetMSG.Text = "☆　ペディション局を再読込します。" & vbCrLf & Text_TelnetMSG.Text
        Ent_PED()
    End Sub

    Private Sub MemoHyouji(ByVal Midashi As String, ByVal Dt As String)
        ' Dt & "" turns Nothing into an empty string. Line breaks become spaces and double spaces
        ' are reduced until none remain, so the memory shows on one line; empty content shows
        ' "（登録なし）".
        Dim w As String = Trim(Replace(Replace(Dt & "", vbCrLf, " "), vbLf, " "))
        Do While InStr(w, "  ") > 0
            w = Replace(w, "  ", " ")
        Loop
        If Len(w) < 1 Then w = "（登録なし）"
        Text_TelnetMSG.Text = "☆　" & Midashi & "のメモリー内容：" & vbCrLf & w & vbCrLf & Text_TelnetMSG.Text
        Text_TelnetMSG.Select(0, 0)
    End Sub

    Private Sub But_MemoCulb_Click(sender As Object, e As EventArgs) Handles But_MemoCulb.Click
        MemoHyouji("クラブログ（Ｃ）", ClubLog(0))
    End Sub

    Private Sub But_MemoPed_Click(sender As Object, e As EventArgs) Handles But_MemoPed.Click
        MemoHyouji("ペディションリスト（Ｐ）", ADXO_list)
    End Sub

    Private Sub But_MemoWon_Click(sender As Object, e As EventArgs) Handles But_MemoWon.Click
        ' Each call puts its text in front, so the wanted stations appear above the wanted
        ' countries.
        MemoHyouji("ウォンテッドカントリー（Ｑ）", k_WantedPre)
        MemoHyouji("ウォンテッド局（Ｗ）", k_Wanted1 & " " & k_Wanted2)
    End Sub

#End Region

#Region "局星取表（削除・初期化）"

    ''' <summary>
    ''' 局星取表のカレント行を削除
    ''' </summary>
    Private Sub But_MemoToDel_Click(sender As Object, e As EventArgs) Handles But_MemoToDel.Click
        Try
            ' Nothing happens without a current row or without a Yes answer. The removal is saved
            ' at once and the count label refreshed.
            If PedStationBindingSource.Current Is Nothing Then Exit Sub
            Dim Kcall As String = CType(PedStationBindingSource.Current, DataRowView)("PDcallL").ToString
            If MessageBox.Show("（ " & Kcall & " ）を局星取表から削除しますか？", "削除確認",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            PedStationBindingSource.RemoveCurrent()
            TelnetAllDbUpdate("局星取表カレント行削除")
            Label_Count.Text = CStr(PedStationBindingSource.Count)
            Text_TelnetMSG.Text = "☆　" & Kcall & " を局星取表から削除しました。" & vbCrLf & Text_TelnetMSG.Text
        Catch ex As Exception
            ErrRight("★　「局星取表カレント行削除」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 局星取表の交信データ（バンド・モード欄）を全て初期化
    ''' </summary>
    Private Sub But_PedDel_Click(sender As Object, e As EventArgs) Handles But_PedDel.Click
        Try
            Tab_Telnet.SelectedIndex = 1
            If MessageBox.Show("局星取表の交信データ（交信済記号）を全て初期化しますか？" & vbCrLf & "（登録局は残ります）", "初期化確認",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                Voice("中止しました")
                Exit Sub
            End If
            For Each r As DataRow In Me.JALVOLINDataSet.pedStation.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                ' Columns 1–37 are the band and mode cells numbered by PedBandModeCol; column 0
                ' and the rows themselves stay.
                For i As Integer = 1 To 37
                    r(i) = " "
                Next
            Next
            TelnetAllDbUpdate("ペディション交信データ初期化")
            Voice("初期化しました")
        Catch ex As Exception
            ErrRight("★　「ペディション交信データ初期化」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

#End Region

#Region "モード変更"

    Private Sub But_MordChange_Click(sender As Object, e As EventArgs) Handles But_MordChange.Click
        Try
            ' The fields are filled from the current spot when there is one; otherwise the panel
            ' opens with whatever it already held.
            If TelNetBindingSource.Current IsNot Nothing Then
                Dim drv As DataRowView = CType(TelNetBindingSource.Current, DataRowView)
                Text_DelCall.Text = Trim(drv("Dx_Call").ToString)
                Text_DelFrq.Text = Trim(drv("Frequency").ToString)
                Combo_MordChange.Text = Trim(drv("Mode").ToString)
            End If
            Group_Mode.Visible = True
            Group_Mode.BringToFront()
        Catch ex As Exception
            ErrRight("★　「モード変更」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_MordChangeEnd_Click(sender As Object, e As EventArgs) Handles But_MordChangeEnd.Click
        Group_Mode.Visible = False
    End Sub

    ''' <summary>
    ''' 同じコール・周波数の取込済データのモードを選択したモードに変更
    ''' </summary>
    Private Sub But_MordChangeRun_Click(sender As Object, e As EventArgs) Handles But_MordChangeRun.Click
        Dim Kensu As Integer = 0
        Try
            ' Cut to 6 characters, like the Mode column in Db_TOUROKU. Cut turns an empty choice
            ' into a space, which is why the check below trims it.
            Dim NewMode As String = Cut(UCase(Trim(Combo_MordChange.Text)), 6)
            If Len(Trim(Text_DelCall.Text)) < 1 OrElse Len(Trim(NewMode)) < 1 OrElse Combo_MordChange.Text = "モード選択" Then
                Voice("コールとモードを指定してください")
                Exit Sub
            End If
            For Each r As DataRow In Me.JALVOLINDataSet.TelNet.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                ' Rows match on the trimmed call and, when Text_DelFrq is not blank, on the exact
                ' frequency text. A blank frequency changes every spot of that call.
                If Trim(r("Dx_Call").ToString) = Trim(Text_DelCall.Text) AndAlso
                        (Len(Trim(Text_DelFrq.Text)) < 1 OrElse Trim(r("Frequency").ToString) = Trim(Text_DelFrq.Text)) Then
                    r("Mode") = NewMode
                    Kensu += 1
                End If
            Next
            TelnetAllDbUpdate("モード変更")
            FastCopyMemory()
            If Check_Siborikomi.Checked = False Then Text_Indication.Text = AllTelnetMemory
            ScopeAdd()
            Text_TelnetMSG.Text = "☆　" & Text_DelCall.Text & " のモードを " & NewMode & " に変更しました。（" & Kensu & " 件）" & vbCrLf & Text_TelnetMSG.Text
            Group_Mode.Visible = False
        Catch ex As Exception
            ErrRight("★　「モード変更　実行」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

#End Region

#Region "バンドスコープオプション・サウンドチェック・テスト"

    Private Sub But_Option_Click(sender As Object, e As EventArgs) Handles But_Option.Click
        ' Toggles the band and mode panel, bringing it to the front when it is shown.
        Group_BandSelect.Visible = Not Group_BandSelect.Visible
        If Group_BandSelect.Visible Then Group_BandSelect.BringToFront()
    End Sub

    ''' <summary>
    ''' ①～⑨のサウンドを順に鳴らす（ＯＮ・ＯＦＦ設定にかかわらず）
    ''' </summary>
    Private Sub But_Sound_chk_Click(sender As Object, e As EventArgs) Handles But_Sound_chk.Click
        ' Each sound is announced in the popup for 3 seconds, DoEvents lets the popup paint, and
        ' WaitToComplete plays the sounds one after another whatever the V1–V9 boxes say. Failures
        ' are collected in Nai and reported together.
        Dim Nai As String = ""
        For i As Integer = 1 To 9
            Try
                Text_TelMsgData("サウンド " & i & " ＝ " & Sound(i), 3000, 30)
                Application.DoEvents()
                My.Computer.Audio.Play("c:\windows\media\" & Sound(i), AudioPlayMode.WaitToComplete)
            Catch ex As Exception
                Nai &= "　" & i & " ＝ " & Sound(i) & "　（" & ex.Message & "）" & vbCrLf
            End Try
        Next
        If Len(Nai) > 0 Then
            Text_TelnetMSG.Text = "★　次のサウンドが再生できませんでした。" & vbCrLf & Nai & Text_TelnetMSG.Text
        Else
            Text_TelnetMSG.Text = "☆　サウンド①～⑨を確認しました。" & vbCrLf & Text_TelnetMSG.Text
        End If
    End Sub

    ''' <summary>
    ''' テルネット削除テスト用：１０分毎の処理を今すぐ１回実行
    ''' </summary>
    Private Sub But_test_Click(sender As Object, e As EventArgs) Handles But_test.Click
        ' Passes Nothing for sender and e, which the tick handler does not use.
        Timer_TelnetDEL_Tick(Nothing, Nothing)
    End Sub

#End Region

#Region "ＪＴＤＸ・ＷＳＪＴ－Ｘ ログ"

    Private Shared Function AdifKou(ByVal Name As String, ByVal Dt As String) As String
        ' An ADIF field has the form <name:length>value followed by a space, and an empty value
        ' produces no field at all. Example: AdifKou("mode", " FT8 ") = "<mode:3>FT8 ".
        Dim w As String = Trim(Dt)
        If Len(w) < 1 Then Return ""
        Return "<" & Name & ":" & Len(w) & ">" & w & " "
    End Function

    Private Shared Function AdifBand(ByVal Frq As String) As String
        ' The key is the frequency up to its first dot, passed through PedFrq. An unknown key
        ' returns "", and AdifKou then leaves the band field out.
        Dim Key As String = Mid(Trim(Frq), 1, InStr(Trim(Frq), "."))
        PedFrq(Key)
        Select Case Key
            Case "1.8" : Return "160m"
            Case "3." : Return "80m"
            Case "5." : Return "60m"
            Case "7." : Return "40m"
            Case "10." : Return "30m"
            Case "14." : Return "20m"
            Case "18." : Return "17m"
            Case "21." : Return "15m"
            Case "24." : Return "12m"
            Case "28." : Return "10m"
            Case "50." : Return "6m"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' 業務日誌のＷＳＪＴ系モードの交信からＡＤＩＦ（JALVOLIN_MainDir\wsjtx_log.adi）を作成
    ''' </summary>
    Private Sub But_JtFtData_Click(sender As Object, e As EventArgs) Handles But_JtFtData.Click
        Dim FileName As String = JALVOLIN_MainDir & "\wsjtx_log.adi"
        Dim Kensu As Integer = 0
        Try
            Dim sb As New System.Text.StringBuilder
            sb.Append("JALVOLIN ADIF Export" & vbCrLf & "<adif_ver:5>3.1.0" & vbCrLf & "<programid:8>JALVOLIN" & vbCrLf & "<EOH>" & vbCrLf)
            For Each q As DataRow In Me.JALVOLINDataSet.HAMLOG.Rows
                If q.RowState = DataRowState.Deleted Then Continue For
                Dim Mode As String = UCase(Trim(q("Mode").ToString))
                ' Only these WSJT-style modes are exported; all other QSOs are skipped.
                If Array.IndexOf({"FT8", "FT4", "JT65", "JT9", "Q65", "MSK144", "FST4"}, Mode) < 0 Then Continue For
                Dim Nichiji As String = Trim(q("DateTime").ToString)
                ' Date and time are cut by position. The first 10 characters with "/" and "-"
                ' removed give yyyyMMdd, and characters 12–16 without ":" give HHmm, which holds
                ' when DateTime starts with a date and a time in that layout.
                Dim Hi As String = Replace(Replace(Mid(Nichiji, 1, 10), "/", ""), "-", "")
                Dim Ji As String = Replace(Mid(Nichiji, 12, 5), ":", "")
                Dim Frq As String = Trim(q("FRQ").ToString)
                Dim MHz As String = Frq
                ' Dots after the first are removed, which turns the text into MHz: "14.074.0"
                ' becomes "14.0740".
                If InStr(MHz, ".") > 0 Then MHz = Mid(MHz, 1, InStr(MHz, ".")) & Replace(Mid(MHz, InStr(MHz, ".") + 1), ".", "")
                sb.Append(AdifKou("call", q("Callsign").ToString) & AdifKou("qso_date", Hi) & AdifKou("time_on", Ji) &
                          AdifKou("band", AdifBand(Frq)) & AdifKou("freq", MHz) & AdifKou("mode", Mode) &
                          AdifKou("rst_sent", q("HRS").ToString) & AdifKou("rst_rcvd", q("MRS").ToString) & "<eor>" & vbCrLf)
                Kensu += 1
            Next
            ' The whole file is written at once as ASCII, replacing any earlier file.
            File.WriteAllText(FileName, sb.ToString, System.Text.Encoding.ASCII)
            Text_TelnetMSG.Text = "☆　[" & FileName & "] を作成しました。（" & Kensu & " 件）" & vbCrLf & Text_TelnetMSG.Text
        Catch ex As Exception
            ErrRight("★　「ＪＴＤＸ、ＷＳＪＴ マージログ作成」で次のエラーがありました File=[" & FileName & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 作成した wsjtx_log.adi を ＪＴＤＸ・ＷＳＪＴ－Ｘ のアドレス（欄に記入のもの）へ上書き
    ''' </summary>
    Private Sub But_FTaddress_Click(sender As Object, e As EventArgs) Handles But_FTaddress.Click
        Dim Moto As String = JALVOLIN_MainDir & "\wsjtx_log.adi"
        If Not File.Exists(Moto) Then
            Text_TelMsgData("先に上のボタンで [" & Moto & "] を作成してください。", 8000, 55)
            Exit Sub
        End If
        ' The two addresses are handled independently. A blank one is skipped, each copy
        ' overwrites its target, and success or failure is logged per path.
        For Each Saki As String In {Trim(Text_JtdxAddress.Text), Trim(Text_WsjtAddress.Text)}
            If Len(Saki) < 1 Then Continue For
            Try
                File.Copy(Moto, Saki, True)
                Text_TelnetMSG.Text = "☆　[" & Saki & "] へ書き込みました。" & vbCrLf & Text_TelnetMSG.Text
            Catch ex As Exception
                Text_TelnetMSG.Text = "★　[" & Saki & "] へ書き込めませんでした。 " & ex.Message & vbCrLf & Text_TelnetMSG.Text
            End Try
        Next
    End Sub

    Private Shared Function AdifYomu(ByVal Rec As String, ByVal Name As String) As String
        ' Finds <name:length> or <name:length:type>, ignoring case, and returns that many
        ' characters after the tag, trimmed; a length running past the record is cut at the
        ' record's end. Example: "<call:5>XX1XX <band:3>20m" read for "call" gives "XX1XX". A
        ' missing field gives "".
        Dim m As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(Rec, "<" & Name & ":(\d+)(:[^>]*)?>", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        If Not m.Success Then Return ""
        Dim n As Integer = CInt(m.Groups(1).Value)
        Dim p As Integer = m.Index + m.Length
        If p + n > Rec.Length Then n = Rec.Length - p
        Return Trim(Rec.Substring(p, n))
    End Function

    ''' <summary>
    ''' ＪＴＤＸ・ＷＳＪＴ－Ｘ のログ（wsjtx_log.adi）で業務日誌に未登録の交信をメッセージ欄へ表示
    ''' </summary>
    Private Sub But_FT8tourokuCHK_Click(sender As Object, e As EventArgs) Handles But_FT8tourokuCHK.Click
        Dim Mitouroku As New System.Text.StringBuilder
        Dim Kensu As Integer = 0
        For Each Saki As String In {Trim(Text_JtdxAddress.Text), Trim(Text_WsjtAddress.Text)}
            If Len(Saki) < 1 OrElse Not File.Exists(Saki) Then Continue For
            Try
                Dim Dt As String = File.ReadAllText(Saki)
                ' Records are split at <eor>, ignoring case. Pieces without a call of 3 or more
                ' characters or an 8-character date, such as the header, are skipped.
                Dim Rec() As String = System.Text.RegularExpressions.Regex.Split(Dt, "<eor>", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                For Each r As String In Rec
                    Dim Kcall As String = AdifYomu(r, "call")
                    Dim Hi As String = AdifYomu(r, "qso_date")
                    If Len(Kcall) < 3 OrElse Len(Hi) < 8 Then Continue For
                    ' yyyyMMdd is rewritten as yyyy/MM/dd, and HAMLOG is searched for the same
                    ' upper-cased call with a DateTime starting with that text; no hit lists the
                    ' QSO as unregistered.
                    Dim Nichi As String = Mid(Hi, 1, 4) & "/" & Mid(Hi, 5, 2) & "/" & Mid(Hi, 7, 2)
                    Dim Ari() As DataRow = Me.JALVOLINDataSet.HAMLOG.Select("Callsign = '" & Replace(UCase(Kcall), "'", "''") & "' AND DateTime LIKE '" & Nichi & "%'")
                    If Ari.Length = 0 Then
                        Mitouroku.Append("　" & LSet(UCase(Kcall), 13) & Nichi & " " & AdifYomu(r, "time_on") & " " & AdifYomu(r, "band") & " " & AdifYomu(r, "mode") & vbCrLf)
                        Kensu += 1
                    End If
                Next
            Catch ex As Exception
                Text_TelnetMSG.Text = "★　[" & Saki & "] を読めませんでした。 " & ex.Message & vbCrLf & Text_TelnetMSG.Text
            End Try
        Next
        ' Both log files are checked, so a QSO present in both is listed and counted once for each
        ' file.
        Text_TelnetMSG.Text = "☆　ＪＴＤＸ・ＷＳＪＴ－Ｘ ログの業務日誌未登録 ＝ " & Kensu & " 件" & vbCrLf & Mitouroku.ToString & Text_TelnetMSG.Text
    End Sub

    ''' <summary>
    ''' ＪＴＤＸとＷＳＪＴ－Ｘのデータ共有方法の説明
    ''' </summary>
    Private Sub But_Merge_Click(sender As Object, e As EventArgs) Handles But_Merge.Click
        ' Only shows the procedure text; nothing is written.
        Tbox.Msg1("ＪＴＤＸとＷＳＪＴ－Ｘのデータ共有方法" & vbCrLf & vbCrLf &
                  "①　「ＪＴＤＸ、ＷＳＪＴ マージ ログデータ」ボタンで、業務日誌のＦＴ８等の交信から" & vbCrLf &
                  "　　［" & JALVOLIN_MainDir & "\wsjtx_log.adi］を作成します。" & vbCrLf & vbCrLf &
                  "②　ＪＴＤＸ・ＷＳＪＴ－Ｘの［ﾌｧｲﾙ］⇒［ログディレクトリーを開く］で［wsjtx_log.adi］のパスをコピーし、" & vbCrLf &
                  "　　それぞれのアドレス欄に貼り付けます。" & vbCrLf & vbCrLf &
                  "③　「上記作成ＤＴ ＆ アドレスを登録」ボタンで、①のファイルを②の各アドレスへ上書きします。" & vbCrLf &
                  "　　（ＪＴＤＸ・ＷＳＪＴ－Ｘは終了してから実施してください。）" & vbCrLf & vbCrLf &
                  "★★★　アドレスには要注意　★★★" & vbCrLf &
                  "　間違ったアドレスに上書きすると元に戻せません。")
    End Sub

#End Region

End Class
