' Fetches DX spot lines from a web page, turns each fixed-column line into call, frequency, time,
' reporter and memo fields, and stores them in the telnet spot table. It also prunes spots older
' than two hours, checks the log for earlier contacts on the same band and mode, and handles the
' refresh button and help clicks. Dxscape_In starts BeginGetResponse, and ResponseCallback starts
' BeginRead. ReadCallback appends each chunk to WWW_requestData and re-arms itself until a read
' returns zero bytes, then parses the page and marshals WWW_dbSyori onto the UI thread once per
' line. Background callbacks and UI-thread methods pass data through shared fields (WWW_LineData,
' the PD_ fields, KyouyuDT(0)), not through parameters.
Imports System.IO
Imports System.Net

Partial Friend Class Telnet
    Inherits Form

#Region "WWW 用"

#End Region

    'テルネットデータの時間をチェック(２時間） ●テルネット
    Private Sub TelnetOvertimeDEL()
        ' DateAdd uses this to set the cutoff two hours before Now.
        Dim nn1 As Integer = -2                 '-2時間をセット
        Dim Tel_LIne As Integer             'テルネットのラインカウント項目
        Dim New_Data As DateTime                      '新着時間
        Dim Up_Data As DateTime
        Dim Del_Data As DateTime

        '＜＜ テルネットの古いデータは ２時間程で削除しておく ＞＞
        Try
            ' This is the last row index, not the count, so an empty table gives -1 and the method
            ' returns.
            Tel_LIne = TelNetBindingSource.Count - 1
            If Tel_LIne < 0 Then Exit Sub
            ' Sorting ascending puts the oldest spot at grid row 0, which both the early check and
            ' the delete loop read.
            Me.TelNetBindingSource.Sort = "addTime" & " " & "Asc"
            Del_Data = DateAdd(DateInterval.Hour, nn1, Now)      '２時間引く
            If 0 < TelNetBindingSource.Count Then
                ' Joins the first two characters of the current date-time text to the first 17
                ' characters of the oldest row's first cell and converts the result implicitly. If
                ' even the oldest row is newer than the cutoff, there is nothing to prune.
                Up_Data = Mid(Now, 1, 2) & Mid(TelNetDataGridView.Item(0, 0).Value.ToString, 1, 17)
                If DateTime.Compare(Up_Data, Del_Data) > 0 Then Exit Sub                   '２時間未満では処理無し

            End If
        Catch
            ' Any failure here, such as a cell text that will not convert to a date, skips pruning
            ' without a message.
            Exit Sub
        End Try

        Try
            Dim Cc As Integer
            ' Each pass reads grid row 0 and removes the current item, so the next-oldest row
            ' takes its place. Because the rows are in ascending order, the first row newer than
            ' the cutoff ends the loop.
            For Cc = 0 To Tel_LIne
                New_Data = Mid(TelNetDataGridView.Item(0, 0).Value.ToString, 1, 14)
                If DateTime.Compare(New_Data, Del_Data) < 0 Then
                    If DateTime.Compare(Up_Data, CDate("00:00:00")) = 0 Then
                        TelNetBindingSource.RemoveCurrent()                 ' If ABC Then注１
                    Else
                        TelNetBindingSource.RemoveCurrent()                 'Else注１
                    End If
                Else
                    Exit For
                End If
            Next
            ' Cc is the number removed when the loop exits early, or Tel_LIne + 1 when it runs to
            ' the end, and Tel_LIne is count minus one. For example, 10 rows with 3 old ones
            ' reports "3 / 9".
            Text_TelnetMSG.Text = "☆　２時間以上経過している古いテルネットデータを削除しました。　削除件数/総件数 ＝ " & Cc & " / " & Tel_LIne & vbCrLf & Text_TelnetMSG.Text
            ' Restores the newest-first order used for display.
            TelNetBindingSource.Sort = "addTime" & " " & "desc"
        Catch ex As Exception
            ErrRight("★　「２時間以上経過のデータ削除-STRT－②」で次のエラーがありました（TELNET） " & vbCrLf &
                      "    " & DormeLio.Label_upDate.Text & "  " & Now.ToString & vbCrLf &
                    "    " & ex.Message & vbCrLf &
                     "    delData=" & Del_Data & "  up_Data=" & New_Data)
        End Try
    End Sub


#Region "＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝  WWW 用 ＝＝＝＝＝＝＝＝＝＝＝＝＝＝＝"


    ''' <summary>
    ''' HTTPアクセス要求処理
    ''' </summary>
    ''' <param name="ar"></param>
    ''' <remarks></remarks>
    Private Sub ResponseCallback(ByVal ar As IAsyncResult)
        ' Runs on a thread-pool thread. AsyncState is the request object that Dxscape_In passed to
        ' BeginGetResponse.
        Try
            ' 非同期通信要求取り出し
            Dim req As HttpWebRequest = CType(ar.AsyncState, HttpWebRequest)

            ' 応答の取得
            Dim res As HttpWebResponse = CType(req.EndGetResponse(ar), HttpWebResponse)


            ' 応答データ(コンテンツ)を取得するストリームを取得する
            Dim rs As Stream = res.GetResponseStream()

            ' ストリームからデータを取得する非同期処理を開始する
            WWW_requestData = New MemoryStream()
            ' In VB, New Byte(1024) has 1025 elements, and this is the most read per pass.
            WWW_bufferData = New Byte(1024) {}
            ' The stream is passed as state so that ReadCallback can keep reading from it and
            ' close it.
            Dim iar As IAsyncResult = rs.BeginRead(WWW_bufferData, 0, WWW_bufferData.Length, AddressOf ReadCallback, rs)
        Catch ex As Exception
            ' EndGetResponse raises an exception for failed HTTP requests as well, and those are
            ' reported here.
            Tbox.Msg1("非同期要求終了時" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' コンテンツデータを取得する非同期処理
    ''' </summary>
    ''' <param name="ar"></param>
    ''' <remarks></remarks>
    Private Sub ReadCallback(ByVal ar As IAsyncResult)

        Dim cc As Integer = 0

        Try
            Dim Wck As String = ""
            WWW_LineData = ""
            Dim Blankmae As String = ""
            Dim Bblock As String = ""

            ' ReadAsyncで読み取ったデータストリームを読み取る
            Dim rs As Stream = CType(ar.AsyncState, Stream)
            ' EndRead returns the number of bytes received, and zero marks the end of the
            ' response.
            Dim count As Integer = rs.EndRead(ar)

            ' A non-zero count appends the chunk and starts the next read, so the whole page is in
            ' WWW_requestData before any parsing begins.
            If 0 < count Then
                WWW_requestData.Write(WWW_bufferData, 0, count)

                ' まだデータがある可能性があるのでストリームの読み込みを続ける
                Dim iar As IAsyncResult = rs.BeginRead(WWW_bufferData, 0, WWW_bufferData.Length, AddressOf ReadCallback, rs)
                ' 本処理は再帰的に呼び出される
            Else
                ' 読み込み終了時の処理
                ' colorデータは各データ間にある

                '-----------------------------------

                ' WWW_requestData内をEUC_JP変換
                Dim enc_euc As System.Text.Encoding = System.Text.Encoding.GetEncoding(51932) 'euc
                '転換出来た String 取出
                Wck = enc_euc.GetString(WWW_requestData.ToArray())

                ' Skips to one character past the 14-character "</font></font>" marker. If the
                ' marker is absent, InStr gives 0 and only the first 14 characters are dropped. If
                ' "</pre>" is absent on the next line, Mid gets a length of -1 and throws, and the
                ' Catch below reports it.
                Wck = Mid(Wck, InStr(Wck, "</font></font>") + 15)
                'まず、不必要な部分をカットしてしまう
                Wck = Mid(Wck, 1, InStr(Wck, "</pre>") - 1)
                ' Everything is uppercased from here on, which is why the entity tests below use
                ' "&LT;" and "&GT;".
                Wck = UCase(Wck)
                '必要なデータ部(</font></font>)だけにして、「&LT;」、「&GT;」を取り除く
                Do While InStr(Wck, "&LT;") > 0 OrElse InStr(Wck, "&GT;") > 0 OrElse InStr(Wck, "&#45;") > 0
                    ' The loop repeats until no entity of any of the three kinds remains.
                    Wck = Replace(Wck, "&LT;", "<")
                    Wck = Replace(Wck, "&GT;", ">")
                    Wck = Replace(Wck, "&#45;", "-")
                Loop

                ' Replaces each anchor with its link text. The text before "<A" is kept, the cut
                ' jumps 7 characters past "BLANK" (to just after the closing quote and ">" of the
                ' target attribute), the text up to "</" is kept, and 4 characters ("</A>") are
                ' skipped. For example, `X<A HREF=… TARGET="_BLANK">CALL</A> Y` becomes "X" &
                ' "CALL" & " Y".
                Do While InStr(Wck, "<A") > 0
                    Blankmae = Mid(Wck, 1, InStr(Wck, "<A") - 1)
                    Wck = Mid(Wck, InStr(Wck, "BLANK") + 7)
                    If InStr(Wck, "</") > 0 Then
                        Bblock = Mid(Wck, 1, InStr(Wck, "</") - 1)
                        Wck = Mid(Wck, InStr(Wck, "</") + 4)
                        Wck = Blankmae & Bblock & Wck
                    End If
                Loop


                ' Each pass handles one line from the front of Wck. Lines whose first 12
                ' characters contain "***" are not passed on.
                Do
                    JA_DX = ""
                    PD_cal = Mid(Wck, 1, 12)
                    If InStr(PD_cal, "***") < 1 Then
                        ' Drops one leading non-alphanumeric character from the call field.
                        If IsAllAlphaOrDigit(Mid(PD_cal, 1, 1)) = True Then
                            PD_cal = Mid(PD_cal, 1)
                        Else
                            PD_cal = Mid(PD_cal, 2)
                        End If
                        ' Takes text up to and including the line feed plus one more character. A
                        ' line longer than 80 characters is skipped, and the line after it is used
                        ' instead.
                        WWW_LineData = Mid(Wck, 1, InStr(Wck, vbLf) + 1)
                        If Len(WWW_LineData) > 80 Then
                            Wck = Mid(Wck, InStr(Wck, vbLf) + 1)
                            WWW_LineData = Mid(Wck, 1, InStr(Wck, vbLf) + 1)
                        End If
                        ' Invoke blocks until WWW_dbSyori has finished on the UI thread, so
                        ' WWW_LineData is not overwritten while that method is still reading it.
                        Invoke(New MethodInvoker(AddressOf WWW_dbSyori))
                        Wck = Mid(Wck, InStr(Wck, vbLf) + 1)
                        WWW_LineData = ""
                    End If
                    cc += 1
                    ' Stops when fewer than 50 characters remain or after 351 passes, which puts
                    ' an upper limit on the loop.
                    If 50 > Len(Wck) OrElse cc > 350 Then Exit Do

                Loop

                rs.Close()
                WWW_requestData.Close()

                ' Background code cannot touch controls, so the message goes through KyouyuDT(0)
                ' and WWmsg is invoked on the UI thread.
                KyouyuDT(0) = "☆　ネットスケープ取込完了"
                Invoke(New MethodInvoker(AddressOf WWmsg))

            End If
        Catch ex As Exception
            KyouyuDT(0) = "★　「テルネット取り込みデータの処理」で次のエラーがありました（TELNET） " & vbCrLf &
                    "    " & ex.Message
            Invoke(New MethodInvoker(AddressOf WWmsg))
        End Try
        ' Clears the shared slot after each callback, including those that only re-armed the read.
        KyouyuDT(0) = ""
    End Sub

    ''' <summary>
    ''' Prepends the message, so the newest one shows at the top.
    ''' </summary>
    Private Sub WWmsg()
        Text_TelnetMSG.Text = KyouyuDT(0) & vbCrLf & Text_TelnetMSG.Text
    End Sub

    ''' <summary>
    ''' ＷＷＷ－ＤＸスケープＤＢ処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WWW_dbSyori()

        Dim cc As Integer = 0

        Try

            ' These are reset because the PD_ fields are shared with other methods and keep values
            ' from the previous line.
            PD_memo = ""           '実行中の一時メモリー
            PD_qso = ""
            '_______________________________________________

            '＜＜ クラスターではない ＞＞
            If InStr(WWW_LineData, "Cluster") > 0 OrElse InStr(WWW_LineData, "[MZN") > 0 Then Exit Sub
            ' Lines that are not spots, such as logon banners, are dropped before any parsing.
            If InStr(WWW_LineData, "Logon") > 0 Then Exit Sub
            '＜＜ コールサインチェック ＞＞
            PD_cal = Trim(Mid(WWW_LineData, 1, 12))
            ' The call is copied into bos and passed to NG_Call. The line is dropped when bos then
            ' equals "NgCall".
            Dim bos = PD_cal
            NG_Call(bos)
            If bos = "NgCall" Then
                bos = Mid(telIn_Dat, 1, 75) & " " & bos
                Text_TelnetMSG.Text = Mid(telIn_Dat, 1, 75) & " " & bos & vbCrLf & Text_TelnetMSG.Text
                telIn_Dat = ""
                Exit Sub
            End If
            '＜＜ 周波数 ＞＞
            PD_frq = Trim(Mid(WWW_LineData, 20, 9))
            ' The text length decides where the decimal point goes. For example, the 7-character
            ' "1402530" becomes "14.02530". A length other than 6, 7 or 8 drops the line.
            Select Case Len(PD_frq)
                Case 6                                  'kヘルツ対応用
                    PD_frq = Mid(PD_frq, 1, 1) & "." & Mid(PD_frq, 2)
                Case 7
                    PD_frq = Mid(PD_frq, 1, 2) & "." & Mid(PD_frq, 3)
                Case 8
                    PD_frq = Mid(PD_frq, 1, 3) & "." & Mid(PD_frq, 4)
                Case Else
                    Exit Sub
            End Select
            Dim bos1 = Trim(PD_frq)
            NG_Frq(bos1)
            ' The line is dropped if the value checked by NG_Frq has no dot.
            If InStr(bos1, ".") < 1 Then Exit Sub                  '周波数チェック
            '＜＜ 時間 ＞＞
            PD_time = Mid(WWW_LineData, 14, 4)
            ' ＜＜ My局 ＞＞
            PD_calT = Mid(WWW_LineData, 61, 10)
            WWW_LineData = Replace(WWW_LineData, "&#45;#", "  ")
            PD_calT = Replace(PD_calT, "-", " ")
            PD_calT = Replace(PD_calT, "#", " ")
            PD_calT = Replace(PD_calT, ":", " ")
            ' Turns separators into spaces and keeps everything before the first space. If no
            ' space remains, the length is 0 and the result is empty.
            PD_calT = Trim(Mid(PD_calT, 1, InStr(PD_calT, " ")))
            If Len(PD_calT) > 9 Then PD_calT = Mid(PD_calT, 1, 9)
            ' Pads to exactly 9 characters so the field has a fixed width.
            PD_calT &= Space(9 - Len(PD_calT))
            '＜＜ メモ ＞＞
            PD_memo = UCase(Trim(Mid(WWW_LineData, 29, 30)))
            If Len(PD_memo) > 30 Then PD_memo = Mid(PD_memo, 1, 30)
            PD_memo &= Space(30 - Len(PD_memo))
            '＜＜ 周波数とMode 同時表示に対応 ＞＞
            Call Frq_Mode_Sougou_Hantei(PD_frq, PD_memo)             '一つに合併の部分
            Call GakuCall_Dxcc(PD_cal, PD_Dxcc, PD_pre)         'Call→Dxcc→Pre サーチ
            '＜＜  TEL発行の文字はクラスターには無い為、旧コールに置き換えるしかない。当面レアチェック ＞＞
            If PD_pre = "---" Then
                ' An unknown prefix ("---") ends processing only when show-all is checked.
                ' Otherwise the spot is still registered.
                If Check_AllinTelnet.Checked = True Then        '全表示時のみ
                    Text_TelnetMSG.Text = Mid(telIn_Dat, 1, 75) & " :PRE ? (Call=" & PD_cal & "、Dxcc=" & PD_Dxcc & "、Pre" & PD_pre & vbCrLf & Text_TelnetMSG.Text
                    telIn_Dat = ""
                    Exit Sub
                End If
            End If
            '＜＜ 新局チェック ＞＞
            If PD_frq > " " And PD_mode > " " And PD_Dxcc > " " Then DxccNewChk(PD_frq, Frqchk_Frq_Mod(3), PD_Dxcc, PD_cal)
            ' ＜＜　Ｃ・P・W・Qチェック　＞＞
            If (InStr(ClubLog(0), " " & Trim(PD_cal) & " ") > 0 OrElse InStr(k_Wanted1 & k_Wanted2, " " & Trim(PD_cal) & " ") > 0 OrElse InStr(ADXO_list, " " & Trim(PD_cal) & " ") > 0) _
                    OrElse InStr(k_WantedPre, " " & Trim(PD_pre) & " ") > 0 Then        '該当時
                ' The lists are space-delimited, so the trimmed call is wrapped in spaces to match
                ' whole entries only. When more than one list matches, the priority is C, then W,
                ' then P, then Q.
                If InStr(ClubLog(0), " " & Trim(PD_cal) & " ") > 0 Then        '"C"
                    PD_ped = "C"
                ElseIf InStr(k_Wanted1 & k_Wanted2, " " & Trim(PD_cal) & " ") > 0 Then     '"W"
                    PD_ped = "W"
                ElseIf InStr(ADXO_list, " " & Trim(PD_cal) & " ") > 0 Then     '"P"
                    PD_ped = "P"
                ElseIf InStr(k_WantedPre, " " & Trim(PD_pre) & " ") > 0 Then
                    PD_ped = "Q"
                End If
            Else
                ' A blank flag marks a spot that is on none of the lists.
                PD_ped = " "
            End If

            ' Stores the parsed PD_ fields with the "WWW_" tag.
            Call Db_TOUROKU("WWW_")                                        'ＤＢ登録
            cc += 1

            Me.TelNetBindingSource.MoveFirst()                                  'データベースの更新
        Catch ex As Exception
            ' This matches the runtime's Japanese message for a failed conversion to Double, which
            ' means the frequency text did not convert. Only that case skips ErrRight.
            If InStr(ex.Message, "Double' への変換は無効") > 0 Then
                Tbox.Msg1("★　「テルネット取り込みデータ項目別取込処理」で次のエラーがありました（TELNET）" & vbCrLf &
                "周波数が正しいかをチェック願います。" & vbCrLf &
                "    " & ex.Message)
            Else
                ErrRight("★　「テルネット取り込みデータ項目別取込処理」で次のエラーがありました（TELNET）" & vbCrLf &
                "    " & ex.Message)
                Tbox.Msg1("★　「テルネット取り込みデータ項目別取込処理」で次のエラーがありました（TELNET）" & vbCrLf &
                "周波数が正しいかをチェック願います。" & vbCrLf &
                "    " & ex.Message)
            End If
        End Try
    End Sub

#End Region

#Region "★　過去交信状況ビルトイン"

    ''' <summary>
    ''' The parameters hide the shared PD_ fields of the same names, but PD_qso is still the shared
    ''' field.
    ''' </summary>
    Private Sub Pkt_Tel_QSOchk(ByVal PD_frq As String, ByVal PD_mode As String, ByVal PD_cal As String)

        ' Keeps the part before the first dot and adds a dot, so "14.025" becomes "14." and
        ' "7.0045" becomes "7.". Split always returns at least one element.
        Dim norm1 As Func(Of String, String) = Function(frq As String) As String

                                                   Dim main As String() = frq.Split("."c)
                                                   If main.Length > 0 Then
                                                       Return main(0) & "."
                                                   Else
                                                       Return frq & "."
                                                   End If
                                               End Function

        Try
            If InStr(PD_frq, ".") < 1 OrElse Len(Trim(PD_mode)) < 1 Then
                Text_TelnetMSG.Text = "☆　「周波数にドット(.)」無い、or モードが含無い為、処理を中止しました。 Call=" & PD_cal &
                    " Frq=" & PD_frq & " Mode=" & PD_mode & "  " & Now.ToString & vbCrLf & Text_TelnetMSG.Text
                Exit Sub
            End If
            ' Only a matching call is kept. Single quotes are doubled to fit the filter-expression
            ' syntax. The filter stays on HAMLOGBindingSource after this method returns.
            Me.HAMLOGBindingSource.Sort = "DateTime ASC"
            HAMLOGBindingSource.Filter = "CallSign = '" & Replace(Trim(PD_cal), "'", "''") & "'"
            Dim cqc As Integer = HAMLOGBindingSource.Count - 1
            Debug.WriteLine("Filter件数=" & HAMLOGBindingSource.Count & " Call=" & PD_cal)
            If cqc < 0 Then Exit Sub

            ' Appends the number of earlier log entries in braces, for example "{3}" for three
            ' rows.
            PD_qso = Trim(PD_qso) & "{" & cqc + 1 & "}"
            For i = 0 To cqc
                Dim drv As DataRowView = CType(HAMLOGBindingSource(i), DataRowView)

                Dim Job_mode As String = drv("Mode").ToString.Trim
                Dim JOB_frq As String = drv("Frq").ToString.Trim

                Dim NorFrq As String = norm1(PD_frq)
                Dim JanorFrq As String = norm1(JOB_frq)
                Debug.WriteLine("Call=" & PD_cal & " Mode=" & PD_mode & " 入力Frq=" & PD_frq & "→正規化=" & NorFrq &
                                       " ログFrq=" & JOB_frq & "→正規化=" & JanorFrq)
                ' A match needs the same mode and the same whole-MHz part. For example, 14.025 and
                ' 14.074 both normalize to "14.", so they count as the same band.
                If Job_mode = PD_mode AndAlso NorFrq = JanorFrq Then
                    PD_qso &= "(Dupe)"
                    Exit For
                End If
            Next
        Catch ex As Exception
            ErrRight("★　「PKT/TELNET 過去交信状況チェック－１」で次のエラーがありました（TELNET）Pkt_Tel_QSOchk内 Call=" & PD_cal & " Frq=" &
                     PD_frq & " Mode=" & PD_mode & vbCrLf &
                  "    " & vbCrLf &
                  "    " & ex.Message)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Does nothing while FormOnOff(8) is empty, so changing the selection then does not start a
    ''' fetch.
    ''' </summary>
    Private Sub Combo_Web_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Web.SelectedIndexChanged
        If FormOnOff(8) = "" Then Exit Sub
        Dxscape_In()                                            'DXスケープ５０局取り込み

    End Sub

    ''' <summary>
    ''' Highlights the button and shows help text while the pointer is over it. MouseLeave clears
    ''' both.
    ''' </summary>
    Private Sub But_NW_ref_MouseEnter(sender As Object, e As EventArgs) Handles But_NW_ref.MouseEnter
        But_NW_ref.BackColor = System.Drawing.Color.DeepPink
        Text_TelMsgData("テルネット画面リフレッシュ：　削除 ⇒ ＮＷ再取込" & vbCrLf &
                    "　　既にテルネットから取込済の全データを全てクリアー" & vbCrLf &
                    "　　　　　　⇒　ＤＸスケープから最新５０データを再読込み", 70000, 55)
    End Sub
    Private Sub But_NW_ref_MouseLeave(sender As Object, e As EventArgs) Handles But_NW_ref.MouseLeave
        But_NW_ref.BackColor = Color.Aquamarine
        Text_TelMsgData("", 1, 0)
    End Sub

    ''' <summary>
    ''' The order is: reload the telnet view, clear the rows, start the asynchronous fetch, then
    ''' update the DB and refresh. The fetch completes later in the callbacks, after the refresh has
    ''' already run.
    ''' </summary>
    Private Sub But_NW_ref_Click(sender As Object, e As EventArgs) Handles But_NW_ref.Click
        Try
            Main_to_telnet_log()                                    'TELNET画面へ再取込
            Text_Indication.Text = ""
            Tel_Kensu_Del(0)
            Dxscape_In()                                            'DXスケープ５０局取り込み
            TelnetAllDbUpdate("リフレッシュ（ＥＳＣ）　ボタン")
            ' Calls the click handler directly with no sender or event arguments.
            Call But_TelRefresh_Click(Nothing, Nothing)
        Catch
            Text_TelMsgData("「ＷＷＷ-ＤＸスケープ５０データ取込」に失敗しました。" & vbCrLf &
                "ＤＸスケープがメンテナンス中のようです。", 10000, 62)
        End Try
    End Sub
    Private Sub Dxscape_In()                                    'DXスケープ５０局取り込み
        Try
            ' The timer is turned on before the request starts, so it covers the whole time the
            ' request is in progress.
            Timer_TELNET.Enabled = True                                             '通信中の判定用
            Text_TelnetMSG.Text = "☆　ＷＷＷ(ネットスケープ：www.dxscape.com)へデータ要求中です。" & vbCrLf & Text_TelnetMSG.Text   '前回の終了メッセージ

            Dim urlStr As String = ""
            ' "JA" selects one page, and any other value selects the other page.
            If Combo_Web.Text = "JA" Then
                urlStr = "http://www.dxscape.com/jahfcw.html"
            Else
                urlStr = "http://www.dxscape.com/wwhfcw.html"
            End If

            '============================================
            FlushDNS()          '♪ＤＮＳのキャッシュ情報をクリアー
            '=============================================
            'HttpWebRequestオブジェクトの作成
            Dim req As HttpWebRequest = CType(
            HttpWebRequest.Create(urlStr), HttpWebRequest)
            ' 非同期通信の開始
            Dim ar As IAsyncResult = req.BeginGetResponse(AddressOf ResponseCallback, req)
            ' Resets the selection to index 0 after the request has started.
            Combo_Web.SelectedIndex = 0
        Catch ex As Exception
            ErrRight("★　「ＷＷＷ－ＤＸスケープ５０データ取込　Dxscape_In()」で次のエラーがありました " & vbCrLf &
               "    " & ex.Message)

        End Try
    End Sub

    'クラブログ局リストとウォンテッド局リストとペディションリストを自動チェック(ペディションリストは全て)　●テルネット　画面用
    Private Sub PedStationDataGridView_MouseDown(sender As Object, e As MouseEventArgs) Handles PedStationDataGridView.MouseDown

        ' Runs on every mouse button, before the button is checked.
        LineNull_PedStationClick()

        ' Only the middle button and XButton2 show help. Other buttons do nothing more here.
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2            'ボタンがセンター　⇒　ヘルプメニューを表示
                Tbox.Msg1("ペディションリスト ＤＢＧ（データベース グリッド）" & vbCrLf & vbCrLf &
                   "局別ペディション管理リストです。" & vbCrLf & vbCrLf &
                   "ここにリストされているのは過去からの累計でなくそのペディションの間のリストとして管理します。" & vbCrLf & vbCrLf &
                   "　このリストへの登録は次の3つのリストメモリーの局がテルネットに現れた時、または、その局をクリックして検索した場合に自動的に追加されます。" & vbCrLf &
                   "　・　クラブログ（Ｃ）登録メモリー　　　：　ペディション終了から１年間保持されます。" & vbCrLf &
                   "　・　ペディションリスト（Ｐ）メモリー　：　ペディション終了まで保持されます。" & vbCrLf &
                   "　・　ウォンテットリスト（Ｗ）　　　　　：　環境設定に登録の間保持されます。" & vbCrLf &
                   "　それぞれが重複した場合は、Ｃ⇒Ｐ⇒Ｗの順に機能します。" & vbCrLf &
                   "　過去からの累計はメイン画面に表示されています。" & vbCrLf & vbCrLf &
                   "★　リストのメンテナンス" & vbCrLf &
                   "　　登録は自動で行われますが、削除は「ペディション終了個別削除」ボタンをクリックするまで実施されません。" & vbCrLf &
                   "　　「ペディション終了個別削除」ボタンをクリックで各メモリーと比較してペディション終了局を表示しますので削除確認により終了局を次々と削除" & vbCrLf &
                   "　　できます。" & vbCrLf & vbCrLf &
                   "★　ウォンテット局の手動追加" & vbCrLf &
                   "　　ウォンテット登録を行えば該当局がテルネットに現れれば自動で追加できますが、「ウォンテット登録局追加登録」ボタンで一括手動でも登録をす" & vbCrLf &
                   "　　ることができます。" & vbCrLf & vbCrLf & vbCrLf &
                   "参考" & vbCrLf &
                   "　類似の管理としてウォンテットカントリーリスト（Ｑ）が在りますが、これについてはテルネットにアップされた時点で音と「Ｑ」表示を行うのみで" & vbCrLf &
                   "　このリストには登録されません。" & vbCrLf & vbCrLf &
                   "　テルネットマニアル　（局別星取表管理画面　P-10）　参照" & vbCrLf &
                    "　局別星取表管理画面　⇒　テルネット画面　P-10")
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Handles MouseDown on both grids, whatever the method name says, and shows the same read-only
    ''' help for either one.
    ''' </summary>
    Private Sub HAMXCDataGridView_CellContentClick(sender As Object, e As MouseEventArgs) Handles HAMCANDataGridView.MouseDown, HAMLOGDataGridView.MouseDown

        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2            'ボタンがセンター　⇒　ヘルプメニューを表示
                Tbox.Msg1("テルネット ＤＢＧ（データベース グリッド）" & vbCrLf & vbCrLf &
                    "このデータベースは、メイン画面の複製です。" & vbCrLf & vbCrLf &
                    "したがってここでの修正等は出来ません。" & vbCrLf & vbCrLf &
                    "データベースのプログラム管理用に使用しています。" & vbCrLf & vbCrLf &
                    "マニアル　（その他のデータベース（他ＤＢ）） P-14参照")
                Exit Sub
        End Select
    End Sub

End Class
