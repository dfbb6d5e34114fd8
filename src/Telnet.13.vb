' Keeps the form's list of expedition stations, bound through PedStationBindingSource and shown in
' PedStationDataGridView, in step with the station log and the expedition lists held in
' ClubLog(0), ADXO_list and the wanted strings. The rebuild path blanks each station's status
' columns, fills them again from log entries of about the last year, and then runs the bulk
' removal of stations missing from ClubLog(0) and ADXO_list. The per-row check asks about each
' station before deleting it, and the null fix turns empty cells of the current row into spaces.
' Each editing path ends with TelnetAllDbUpdate, which writes the changes to the database. The
' download half fetches the Club Log expeditions page through chained asynchronous callbacks and
' appends each call to ClubLog(0), the text that the removal paths search.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Partial Friend Class Telnet
    Inherits System.Windows.Forms.Form

    '===============================================
    '===============================================
    '===============================================
    Private Sub But_ReUpdate_Click(sender As Object, e As EventArgs) Handles But_ReUpdate.Click
        ' Rebuilds the worked status of every listed station from the log, then always runs the
        ' bulk removal, even when the user answers No.
        Try
            ' 既登録全削去後再入力
            PedStationBindingSource.RemoveFilter()
            Dim DLGans1 As DialogResult

            DLGans1 = MessageBox.Show("再構築を実施しますか？" & vbCrLf &
                                      "現在登録しているペディション局リストを一旦全て削除してから登録します。" & vbCrLf &
                                      "交信状況については、業務日誌の１年以内のデータより新規に登録します。" & vbCrLf &
                                      "注意点　：　交信済記号はすべて「T」で表示されます。", "実施確認",
                                      MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Dim ITM_Cont As Integer = 0

            Dim Find_Pos1 As Integer
            If DLGans1 = DialogResult.Yes Then
                ' Takes the first seven characters of the date one year back as text, so the
                ' filter below compares against a prefix whose form depends on the culture's date
                ' format.
                Dim k_DateTemp1 As String = Mid(DateAdd(DateInterval.Year, -1, Now).ToString, 1, 7)
                ' This filter limits HAMLOGBindingSource, and so the HAMLOGDataGridView rows read
                ' below, to entries newer than that prefix.
                Main.HAMLOGBindingSource.Filter = "DateTime > '" & k_DateTemp1 & "*'"
                '最大登録数設定
                Dim Itm_MAX As Integer = PedStationBindingSource.Count - 1
                Tbox.Pbar("ペディション再構築")
                Tbox.P_Bar.Maximum = Itm_MAX + 1
                If Itm_MAX < 0 Then
                    Tbox.Msg1("ペディションとして登録されているデータがありませんでした。")
                    Exit Sub
                End If
                ''１年より前に再登録する場合の対策 （交信済の T を消す）
                Try
                    For ITM_Cont = 0 To Itm_MAX
                        Tbox.P_Bar.Value = ITM_Cont

                        ' Blanks columns 1 to 37 of each row and keeps column 0, the call sign, so
                        ' the later Find can still match stations.
                        For Find_Pos1 = 1 To 37
                            PedStationDataGridView(Find_Pos1, ITM_Cont).Value = " "
                        Next
                    Next
                Catch ex As Exception
                    ErrRight("★　「ペディション再構築（初期化）」で次のエラーがありました (TELNET)" & vbCrLf &
                             "    " & ex.Message & vbCrLf & vbCrLf &
                             "i=[" & Itm_MAX & "]  j=[" & ITM_Cont & "]" & vbCrLf & vbCrLf &
                             "Me.PedStationDataGridView(0, j).Value =[" & PedStationDataGridView(0, ITM_Cont).Value.ToString & "]")
                End Try
                Tbox.P_Bar.Value = 0
                ' Itm_MAX is reused here as the last index of the filtered log, not of the station
                ' list.
                Itm_MAX = Main.HAMLOGBindingSource.Count - 1
                Tbox.Pbar("ペディション再構築－２")
                Tbox.P_Bar.Maximum = Itm_MAX + 1
                If Itm_MAX < 0 Then
                    Tbox.Msg1("１年以内の交信データが業務日誌に登録されていませんでした。")
                    Exit Sub
                End If
                ITM_Cont = 0
                For ITM_Cont = 0 To Itm_MAX
                    Tbox.P_Bar.Value = ITM_Cont

                    ' Log grid columns: 1 is the call, 4 the frequency and 3 the mode.
                    Dim k_call As String = Main.HAMLOGDataGridView(1, ITM_Cont).Value.ToString
                    Dim k_frq As String = Main.HAMLOGDataGridView(4, ITM_Cont).Value.ToString
                    Dim k_mode As String = Main.HAMLOGDataGridView(3, ITM_Cont).Value.ToString
                    ' Find returns the binding-source position of the first station whose PdcallL
                    ' equals the logged call, or -1 when the call is not listed; such log entries
                    ' are skipped.
                    Dim Find_Pos As Integer = PedStationBindingSource.Find("PdcallL", k_call)

                    If Find_Pos > -1 Then
                        Try
                            ' A failure on one log entry is reported and the loop goes on with the
                            ' next entry.
                            PedDataup(Find_Pos, k_frq, k_mode)
                        Catch ex As Exception
                            ErrRight("★　「ペディション再構築（登録）」で次のエラーがありました (TELNET)" & vbCrLf &
                                     "    " & ex.Message & vbCrLf &
                                     "    " & "dxKEN=[" & Find_Pos.ToString & "]  " & "PDfrq=[" & k_frq & "]  " & "PDmode=[" & k_mode & "]")
                            ' The red button marks that at least one entry failed; the bulk
                            ' removal run below turns it green again if its database write
                            ' succeeds.
                            But_CLS.BackColor = Color.Red
                        End Try
                    End If
                Next
                TelnetAllDbUpdate("ペディション再構築（登録）")
            End If
            Tbox.P_Bar.Value = 0
            If My.Computer.FileSystem.FileExists("c:\windows\media\" & Sound(10)) Then My.Computer.Audio.Play("c:\windows\media\" & Sound(10), AudioPlayMode.Background) ' チャイムを突く
            ' Runs the bulk removal with no sender, whatever the answer above, so the list is
            ' always trimmed after this handler.
            But_ReUpdateAll_Click(Nothing, Nothing)
            Tbox.Close()
            Dim K_itm As Integer = PedStationBindingSource.Count
            Label_Count.Text = K_itm
        Catch ex As Exception
            ErrRight("★　「ペディション再構築」で次のエラーがありました。 " & vbCrLf &
                     "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes, without asking, every station whose call appears in neither ClubLog(0) nor
    ''' ADXO_list, then saves, normalises and re-sorts the list.
    ''' </summary>
    Private Sub But_ReUpdateAll_Click(sender As Object, e As EventArgs) Handles But_ReUpdateAll.Click
        '一括削除

        Dim yobi As Boolean = False
        Dim S_Row As Integer
        Dim MyRow As DataGridViewRow = PedStationDataGridView.CurrentRow
        ' Needs a current grid row; with no selection the whole removal is skipped.
        If MyRow IsNot Nothing Then
            S_Row = MyRow.Index
        Else
            Exit Sub
        End If

        Dim MAX_ As Integer = PedStationBindingSource.Count - 1
        If MAX_ < 0 Then Exit Sub
        ' Joins both lists so one InStr covers them; the space between them keeps the last call of
        ' one list from running into the first of the other.
        Dim tmpADX As String = ClubLog(0) & " " & ADXO_list
        PedStationBindingSource.MoveFirst()
        For Cont As Integer = 0 To MAX_
            Try
                Dim MyRow1 As DataGridViewRow = PedStationDataGridView.CurrentRow
                Dim Row1 As Integer
                Dim Vall1 As String
                Dim Vall2 As String
                If MyRow1 IsNot Nothing Then
                    Row1 = MyRow1.Index
                Else
                    Continue For
                End If
                Row1 = MyRow1.Index
                ' A DBNull or other non-string cell becomes an empty string here, and the cell
                ' itself is then set to a single space.
                Vall1 = If(TryCast(PedStationDataGridView(0, Row1).Value, String), String.Empty)
                If String.IsNullOrEmpty(Vall1) Then
                    PedStationDataGridView(0, Row1).Value = " "
                End If
                Vall2 = Trim(Vall1)
                ' The call is padded with spaces so only a whole entry matches. ClubLog(0) stores
                ' each call as " CALL ", so a call that is only part of a longer one does not
                ' count as found.
                If InStr(tmpADX, " " & Vall2 & " ") < 1 Then
                    Dim USERVALL As String = If(TryCast(PedStationDataGridView(39, Row1).Value, String), String.Empty)
                    If Me.PedStationDataGridView.CurrentRow IsNot Nothing Then
                        Me.PedStationDataGridView.Rows.Remove(Me.PedStationDataGridView.CurrentRow)
                        ' The removal has already shifted the later rows up one place, so this
                        ' step back offsets the MoveNext at the end of the iteration.
                        PedStationBindingSource.MovePrevious()
                    End If
                End If
                ' Set on every iteration that gets this far, whether or not a row was removed. The
                ' "none found" voice therefore plays only when every iteration skipped or threw.
                yobi = True
                PedStationBindingSource.MoveNext()
            Catch w_ex As Exception
                MessageBox.Show(w_ex.ToString, "エラーが発生しました (TELNET)", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ErrRight("★ エラーが発生しました (TELNET)" & vbCrLf &
                    "    " & w_ex.ToString)
            End Try
        Next
        Try
            ' The database write runs once, after all removals, not once per row.
            TelnetAllDbUpdate("ペディション終了局一括削除－２")
            But_CLS.BackColor = Color.PaleGreen
        Catch ex As Exception
            ErrRight("★　「ペディション終了局一括削除－２」で次のエラーがありました (TELNET)" & vbCrLf &
                     "    " & ex.Message)
            But_CLS.BackColor = Color.Red
        End Try
        Try
            Null_PED_Click()
            Null_TEL_Click()
            If yobi = False Then
                Voice("ペディション終了局はありませんでした")
            Else
                Voice("終了しました")
            End If
            ' Sorting by call sign brings the grid back to alphabetical order after the deletions.
            PedStationBindingSource.Sort = "PDcallL"
            Dim K_Itm As Integer = PedStationBindingSource.Count
            Label_Count.Text = K_Itm
        Catch ex As Exception
            ErrRight("★　「ペディション終了局一括削除－３」で次のエラーがありました (TELNET)" & vbCrLf &
                     "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Walks the stations one at a time. Each call found in none of ClubLog(0), the two wanted
    ''' strings or ADXO_list is offered for deletion with Yes, No or Cancel.
    ''' </summary>
    Private Sub But_PedEndCheck_Click(sender As Object, e As EventArgs) Handles But_PedEndCheck.Click
        ' 終了ペディション個別チェック
        Dim I_stc As Integer
        Dim Cont As Integer
        Dim STRcall1 As String
        Dim wrtI_Flg As Integer
        Dim DLGans As DialogResult

        I_stc = PedStationBindingSource.Count - 1
        If I_stc < 0 Then Exit Sub
        wrtI_Flg = 0

        PedStationBindingSource.MoveFirst()
        For Cont = 0 To I_stc
            Try
                Dim Row1 As Integer = PedStationDataGridView.CurrentRow.Index
                STRcall1 = Trim(PedStationDataGridView(0, Row1).Value.ToString)
                ' A station is offered only when all three lookups miss, so a call found in any
                ' one of the lists is kept without asking.
                If InStr(ClubLog(0), " " & STRcall1 & " ") < 1 AndAlso
                        InStr(k_Wanted1 & k_Wanted2, " " & STRcall1 & " ") < 1 AndAlso
                        InStr(ADXO_list, " " & STRcall1 & " ") < 1 Then


                    DLGans = MessageBox.Show("（ " & PedStationDataGridView(0, Row1).Value.ToString & " ）はペディションが終了しています。削除しますか？" & vbCrLf & vbCrLf &
                                             "は　　　い　＝ 削除する" & vbCrLf &
                                             "い　い　え　＝ 削除しないで残す" & vbCrLf &
                                             "キャンセル ＝ 途中で処理中断", "削除確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    ' Each answer is noted at the top of Text_TelnetMSG, newest first.
                    If DLGans = DialogResult.Yes Then
                        Me.PedStationDataGridView.Rows.Remove(Me.PedStationDataGridView.CurrentRow)
                        Text_TelnetMSG.Text = "☆　" & STRcall1 & " を削除しました。" & vbCrLf & Text_TelnetMSG.Text
                        ' Steps back after removing the row so the MoveNext below does not skip
                        ' the row that moved into its place.
                        PedStationBindingSource.MovePrevious()
                    ElseIf DLGans = DialogResult.No Then
                        Text_TelnetMSG.Text = "☆　" & STRcall1 & " の削除を中止しました。" & vbCrLf & Text_TelnetMSG.Text
                    Else
                        ' Cancel saves the deletions made so far and returns, skipping the
                        ' normalising, voice and sort steps at the end of the method.
                        MsgBox("処理を中断しました。" & vbCrLf & vbCrLf & "削除処理済部分はＤＢに書き込みます。" & vbCrLf &
                               "残りの部分については、再度時間のある時に実施してください。")
                        TelnetAllDbUpdate("ペディション終了局検索削除")
                        Exit Sub
                    End If
                    ' Set for any station offered, whether it was then deleted or kept.
                    wrtI_Flg = 1
                End If

                PedStationBindingSource.MoveNext()
            Catch ex As Exception
                ErrRight("★　「ペディション終了局検索削除－１」で次のエラーがありました (TELNET)" & vbCrLf &
                                                                   "    " & ex.Message)
            End Try
        Next
        Try
            TelnetAllDbUpdate("ペディション終了局検索削除－２")
            But_CLS.BackColor = Color.PaleGreen
        Catch ex As Exception
            ErrRight("★　「ペディション終了局検索削除－２」で次のエラーがありました (TELNET)" & vbCrLf &
                     "    " & ex.Message)
            But_CLS.BackColor = Color.Red
        End Try
        Try
            Null_PED_Click()
            Null_TEL_Click()
            If wrtI_Flg = 0 Then
                Voice("ペディション終了局はありませんでした")
            Else
                Voice("終了しました")
            End If
            PedStationBindingSource.Sort = "PDcallL"
            Dim K_Itm As Integer = PedStationBindingSource.Count
            Label_Count.Text = K_Itm
        Catch ex As Exception
            ErrRight("★　「ペディション終了局検索削除－３」で次のエラーがありました (TELNET)" & vbCrLf &
                     "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works on the current row only: when its call cell is empty the row is left alone, and
    ''' otherwise every empty cell in columns 1 to 39 becomes a single space.
    ''' </summary>
    Private Sub LineNull_PedStationClick()
        'ペディション管理 データヌル補正（スペースへ変換)
        Dim ITM_A As Integer = 0 'テーブルカラムインデックス番号

        Dim ITM_C As Integer = 0 'テーブルロケーション
        Try
            If PedStationBindingSource.Count - 1 < 0 Then
                Text_TelMsgData("ペディション管理リストへの登録がありませんでした。" & vbCrLf & vbCrLf &
                                "ペディション管理データヌル補正作業を中止しました。", Interval_PEDck, 55)
                Exit Sub
            End If
            ' The cells are read from the grid's current row, not from a loop over all stations.
            ITM_C = PedStationDataGridView.CurrentRow.Index
            If IsDBNull(PedStationDataGridView(0, ITM_C).Value) OrElse Len(PedStationDataGridView(0, ITM_C).Value.ToString) < 1 Then
                Text_TelMsgData("ペディション管理リストへの登録がありませんでした。" & vbCrLf & vbCrLf &
                                "ペディション管理データヌル補正作業を中止しました。", Interval_PEDck, 55)
                Exit Sub
            End If
            For ITM_A = 1 To 39
                If IsDBNull(PedStationDataGridView(ITM_A, ITM_C).Value) OrElse Len(PedStationDataGridView(ITM_A, ITM_C).Value.ToString) < 1 Then
                    PedStationDataGridView(ITM_A, ITM_C).Value = " "
                End If
            Next
        Catch ex As Exception
            ErrRight("★　「ペディション管理 データヌル補正（スペースへ変換 -1）LineNull_PedStationClick()」で次のエラーがありました " & vbCrLf &
                     "    " & ex.Message & vbCrLf &
                     "    " & "クリック ロケーション　⇒　" & "i(mAX39) = " & ITM_A & "    " &
                             "j(mAX登録件数-1)=" & ITM_C & "  ErrNo=" & "  " &
                             "CAL=[" & PedStationDataGridView(0, ITM_C).Value.ToString & "]")
        End Try
        ' Runs even when the normalising step failed, so whatever was changed before the error is
        ' still written.
        Try
            TelnetAllDbUpdate("ペディション管理 データヌル補正（スペースへ変換 -2")
        Catch ex As Exception
            ErrRight("★　「ペディション管理 データヌル補正（スペースへ変換 -2）LineNull_PedStationClick()」で次のエラーがありました (TELNET)" & vbCrLf &
                     "    " & ex.Message & vbCrLf &
                     "    " & "クリック ロケーション　⇒　" & "i(mAX39)=" & ITM_A & "    " &
                             "j(mAX登録件数-1)=" & ITM_C)
        End Try
    End Sub
    '====================================================
    Private Sub Ent_Club()
        ' Errors are ignored here, so a failed DNS flush or request creation just means no
        ' callback follows.
        On Error Resume Next
        FlushDNS()
        'クラブログ P
        Dim req As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.Create("https://clublog.org/expeditions.php"), System.Net.HttpWebRequest)
        ' The request object is passed as the async state so the callback can call EndGetResponse
        ' on it.
        Dim res As IAsyncResult = req.BeginGetResponse(AddressOf Club_ResponseCallback, req)
    End Sub
    ''' <summary>
    ''' Runs on a thread-pool thread when the response headers arrive. It sets up a fresh
    ''' accumulator and a 1025-byte buffer (VB bounds are inclusive), then starts the chain of
    ''' reads.
    ''' </summary>
    Private Sub Club_ResponseCallback(ByVal ar_CLUB As IAsyncResult)
        On Error Resume Next
        Dim req As System.Net.HttpWebRequest = DirectCast(ar_CLUB.AsyncState, System.Net.HttpWebRequest)
        Dim res As System.Net.HttpWebResponse = DirectCast(req.EndGetResponse(ar_CLUB), System.Net.HttpWebResponse)
        Dim myStream As System.IO.Stream = res.GetResponseStream()
        ' A new MemoryStream for each response keeps data from an earlier download out of the
        ' parse.
        Club_requestData = New System.IO.MemoryStream()


        'コールサイン読み込み用のArrayバッファ
        Club_bufferData = New Byte(1024) {}
        ' Pedition's default instance belongs to the UI thread, so the clear is marshalled with Invoke.
        Me.Invoke(New MethodInvoker(Sub() Pedition.ListClub.Items.Clear()))
        'コールサイン読み込み開始
        Dim asyncResult As System.IAsyncResult = myStream.BeginRead(Club_bufferData, 0, Club_bufferData.Length, AddressOf Club_ReadCallback, myStream)
    End Sub
    ''' <summary>
    ''' Each call appends one chunk and starts the next read. When a read returns zero the page is
    ''' complete and gets parsed into calls and date ranges.
    ''' </summary>
    Private Sub Club_ReadCallback(ByVal ar_CLUB As System.IAsyncResult)
        Try
            Dim tmp1 As String = Nothing
            Dim tmp2 As String = Nothing
            Dim tmp3 As String = Nothing
            Dim tmp4 As String = Nothing
            Dim tmp5 As String = Nothing
            ' These shared fields hold the entry that Club_Call shows, so they are cleared before
            ' any parsing.
            DatCall_C = Nothing
            DatDate_C = Nothing
            Dim responseStream As System.IO.Stream = DirectCast(ar_CLUB.AsyncState, System.IO.Stream)
            Dim read As Integer = responseStream.EndRead(ar_CLUB)
            'リクエストを中止してない、かつレスポンスストリームから読み込めるデータがあるならば
            If read > 0 Then
                'リクエストデータに読み込んだ文字列を追加
                Club_requestData.Write(Club_bufferData, 0, read)
                '読み込みを再開
                Dim asynchronousResult As IAsyncResult = responseStream.BeginRead(
                    Club_bufferData, 0, Club_bufferData.Length,
                    AddressOf Club_ReadCallback, responseStream)
                ' This callback ends here; the read just started calls it again with the next
                ' chunk.
                Exit Sub
            Else

                Dim encode1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(20127)  ' 20127 = US-ASCII
                tmp1 = encode1.GetString(Club_requestData.ToArray())
                ' Upper-casing lets the markers below match whatever case the page uses.
                tmp1 = UCase(tmp1)


                ' Skips to 40 characters past the first "TWITTER". If that marker is missing,
                ' InStr gives 0 and only the first 39 characters are dropped.
                tmp1 = Mid(tmp1, InStr(tmp1, "TWITTER") + 40)
                ' Renames "FONT-" style names so their hyphens are not found by the InStr searches
                ' for "-" that locate the dates.
                tmp1 = Replace(tmp1, "FONT-", "FONT:")

                DatCall_P1 = tmp1

                ' Starts one character before the first expedition link so the loop condition
                ' finds it.
                tmp1 = Mid(tmp1, InStr(tmp1, "<A HREF='/EXPEDITIONS/") - 1)

                While InStr(tmp1, "<A HREF='/EXPEDITIONS/") > 0
                    ' 22 is the length of the link prefix, so the text now begins with the call
                    ' sign.
                    tmp1 = Mid(tmp1, InStr(tmp1, "<A HREF='/EXPEDITIONS/") + 22)
                    ' The call is everything up to the closing quote of the link.
                    DatCall_C = Mid(tmp1, 1, InStr(tmp1, "'") - 1)
                    ' Takes ten characters starting four before the first hyphen, which gives a
                    ' yyyy-mm-dd start date when the hyphen belongs to that date.
                    tmp2 = Mid(tmp1, InStr(tmp1, "-") - 4, 10)
                    ' If the four characters before the hyphen are not digits, that hyphen is
                    ' skipped and the date is taken at the next one.
                    If (IsAllDigit(Mid(tmp2, 1, 4)) = False) Then
                        tmp1 = Mid(tmp1, InStr(tmp1, "-") + 1)
                        tmp2 = Mid(tmp1, InStr(tmp1, "-") - 4, 10)
                    End If
                    ' Worked example: with the hyphen at position 50, the start date is positions
                    ' 46 to 55, the end part is positions 67 to 74, and the next line keeps the
                    ' text from position 71 on.
                    tmp3 = Mid(tmp1, InStr(tmp1, "-") + 17, 8)
                    tmp1 = Mid(tmp1, InStr(tmp1, "-") + 21)
                    DatDate_C = tmp2 & "～" & tmp3
                    ' Each call is stored as " CALL " followed by a line break; the removal
                    ' handlers search for that padded form.
                    ClubLog(0) = ClubLog(0) & " " & DatCall_C & " " & vbCrLf
                    ' Invoke blocks until Club_Call has run on the UI thread, so the shared fields
                    ' are read before the next pass of the loop overwrites them.
                    Me.Invoke(New MethodInvoker(AddressOf Club_Call))
                End While
                ClubLog(0) = ClubLog(0) & vbCrLf

            End If
        Catch ex As Exception
            ErrRight("★　「ＷＷＷ クラブログ登録局表示」で次のエラーがありました。 " & vbCrLf &
                     "    " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Runs on the UI thread and shows the current parsed entry in the form's list, and in the
    ''' Pedition list when that form is flagged on.
    ''' </summary>
    Private Sub Club_Call()
        On Error Resume Next
        ' LSet pads or cuts the call to 12 characters so the date ranges line up in one column.
        List_Club.Items.Add(LSet(DatCall_C, 12) & DatDate_C)
        ' Any non-empty string compares greater than "", so the second list gets the call only
        ' when FormOnOff(5) holds text.
        If FormOnOff(5) > "" Then
            Pedition.ListClub.Items.Add(DatCall_C)
        End If
    End Sub

    ''' <summary>
    ''' Starts the asynchronous download of the announced-operations page, the same way Ent_Club
    ''' does. Errors raised while creating the request are reported through ErrRight instead of
    ''' being ignored.
    ''' </summary>
    Friend Sub Ent_PED()
        Try
            FlushDNS()
            Dim req As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.Create("https://www.ng3k.com/Misc/adxod.html"), System.Net.HttpWebRequest)
            Dim res As IAsyncResult = req.BeginGetResponse(AddressOf Ped_ResponseCallback, req)

        Catch ex As Exception
            ErrRight("★　「エントリポイント    ＷＷＷ（station.example）接続」で次のエラーがありました。（テルネット） " & vbCrLf &
                     "    " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern as Club_ResponseCallback, using the Ped_ buffers and the Pedition.List_PED
    ''' list, and continues in Ped_ReadCallback.
    ''' </summary>
    Private Sub Ped_ResponseCallback(ByVal ar_PED As IAsyncResult)
        On Error Resume Next
        Dim req As System.Net.HttpWebRequest = DirectCast(ar_PED.AsyncState, System.Net.HttpWebRequest)
        Dim res As System.Net.HttpWebResponse = DirectCast(req.EndGetResponse(ar_PED), System.Net.HttpWebResponse)
        Dim myStream As System.IO.Stream = res.GetResponseStream()
        ' A fresh accumulator for each response keeps an earlier download out of this one.
        Ped_requestData = New System.IO.MemoryStream()


        'コールサイン読み込み用のArrayバッファ
        Ped_bufferData = New Byte(1024) {}
        ' The clear is marshalled to the UI thread because this callback runs on a worker thread.
        Me.Invoke(New MethodInvoker(Sub() Pedition.List_PED.Items.Clear()))
        'コールサイン読み込み開始
        Dim asyncResult As System.IAsyncResult = myStream.BeginRead(Ped_bufferData, 0, Ped_bufferData.Length, AddressOf Ped_ReadCallback, myStream)
    End Sub
End Class
