' Runs the main logging window. It loads the HAMLOG, HAMCAN, HAMXC and IOTA tables, finds
' stations, adds and edits log rows from the work fields, exports ADIF, and opens the other
' windows, including Telnet. A search flows from the callsign box through CallKensaku: it filters
' HAMLOGBindingSource and locates the DXCC row with KensakuHAMCAN. Junbi2 copies a log row into
' the fields, and WorkToRow and SetCol copy the fields back into a row. Every change is saved with
' MainAllDbUpdate, which commits pending edits on all four binding sources before
' TableAdapterManager.UpdateAll. Status lines go to MainMsg, newest first, and exceptions go to
' ErrRight; Main_KeyDown maps the function keys onto these same routines.
Imports System.IO
Imports System.Text

Partial Friend Class Main
    Inherits System.Windows.Forms.Form

    ' 登録（Touroku）で最後に作ったＱＳＯｎｏ
    Private LastQSOno As String = ""
    ' PedDt で最後に表示したペディション局
    Private LastPedCall As String = ""

#Region " ロード・終了 "

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '画面位置（Tbox も同じキーを使う）
        Try
            ' CInt throws on a blank or non-numeric setting; the Catch then puts the window at
            ' 10,10.
            KanRead("MAIN_X") : Dim mx As Integer = CInt(KanReDt)
            KanRead("MAIN_Y") : Dim yy As Integer = CInt(KanReDt)
            Me.Location = New Point(mx, yy)
        Catch ex As Exception
            Me.Location = New Point(10, 10)
        End Try

        'ＤＢデータの読込　アクティブログ、ＤＸＣＣリスト、学習リスト、ＩＯＴＡ
        Try
            ' Each table is filled in its own Try, so one failed load does not stop the others;
            ' the form still opens with whatever did load.
            Me.HAMLOGTableAdapter.Fill(Me.JALVOLINDataSet.HAMLOG)
        Catch ex As Exception
            ErrRight("★　「メインロード　HAMLOG 読込」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        Try
            Me.HAMCANTableAdapter.Fill(Me.JALVOLINDataSet.HAMCAN)
        Catch ex As Exception
            ErrRight("★　「メインロード　HAMCAN 読込」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        Try
            Me.HAMXCTableAdapter.Fill(Me.JALVOLINDataSet.HAMXC)
        Catch ex As Exception
            ErrRight("★　「メインロード　HAMXC 読込」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        Try
            Me.IOTATableAdapter.Fill(Me.JALVOLINDataSet.IOTA)
        Catch ex As Exception
            ErrRight("★　「メインロード　IOTA 読込」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        ' Sorts newest first and moves to the top row; with an empty log only the sort is set.
        MainDateSort()

        'テルネット接続先（テルネットのロードより前に設定する）
        Try
            Combo_telnet.Items.Clear()
            KanRead("Tel_SetHP")
            Dim hp As String = Trim(KanReDt)
            ' Only a saved value that contains a colon is offered as a list item; the two fixed
            ' entries always follow it.
            If InStr(hp, ":") > 0 Then Combo_telnet.Items.Add(hp)
            Combo_telnet.Items.Add("非接続")
            Combo_telnet.Items.Add("非表示")
            ' Text is set to the saved value even without a colon, so the box can show text that
            ' is not in its list.
            Combo_telnet.Text = hp
        Catch ex As Exception
            ErrRight("★　「メインロード　テルネット接続先」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try

        'メッセージ画面（Tbox）を表示可とする
        FormOnOff(2) = "1"
        ' The count is taken through HAMLOGBindingSource, so it counts the rows the source
        ' currently exposes.
        MainMsg("☆　ログ " & HAMLOGBindingSource.Count & " 件　" & Format(Now, "yyyy/MM/dd HH:mm"))
    End Sub

    ''' <summary>
    ''' メインが表示されてからテルネットを起動する（テルネットのロードはメインを最前面に戻す）
    ''' </summary>
    Private Sub Main_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            Telnet.Show()
        Catch ex As Exception
            ErrRight("★　「テルネット起動」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        ' Activate and Focus run even when Telnet.Show failed, so typing starts in the callsign
        ' box.
        Me.Activate()
        Text_CAL.Focus()
    End Sub

    ''' <summary>
    ''' メインを閉じると保存してテルネットを閉じ、開始画面（DormeLio）に戻る
    ''' </summary>
    Private Sub Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Saving comes first; a failed save is only reported by MainAllDbUpdate, and closing still
        ' goes on.
        MainAllDbUpdate("メイン終了")
        ' Stopped before Telnet is closed, so a pending tick cannot reopen it during shutdown.
        Timer_TelCheck.Enabled = False
        Try
            For Each f As Form In Application.OpenForms
                ' Exit For stops right after Close, since closing a form changes the OpenForms
                ' collection that is being walked.
                If TypeOf f Is Telnet Then f.Close() : Exit For
            Next
        Catch ex As Exception
            ErrRight("★　「メイン終了　テルネット終了」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

#End Region

#Region " テルネット "

    ''' <summary>
    ''' テルネット再起動：テルネットが閉じた後 Timer_TelCheck を有効にすると開き直す
    ''' </summary>
    Private Sub Timer_TelCheck_Tick(sender As Object, e As EventArgs) Handles Timer_TelCheck.Tick
        ' The timer is disabled at the start of each tick, so one enable produces one Telnet.Show
        ' and not one per interval.
        Timer_TelCheck.Enabled = False
        Try
            Telnet.Show()
            MainMsg("☆　テルネットを再起動しました。　" & Format(Now, "yyyy/MM/dd HH:mm"))
        Catch ex As Exception
            ErrRight("★　「テルネット再起動」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 接続先を選ぶと Tel_SetHP に保存し、テルネットを閉じて再起動する
    ''' </summary>
    Private Sub Combo_telnet_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Combo_telnet.SelectionChangeCommitted
        Try
            ' The chosen entry, including the fixed entries, is saved as the new setting
            ' unchanged.
            Dim hp As String = Combo_telnet.SelectedItem.ToString
            Combo_telnet.Text = hp
            KanEdit(hp, "Tel_SetHP", "1", "")
            For Each f As Form In Application.OpenForms
                If TypeOf f Is Telnet Then f.Close() : Exit For
            Next
            ' Telnet is reopened by the timer tick rather than here, so Show runs on a later turn
            ' of the message loop after the close.
            Timer_TelCheck.Enabled = True
        Catch ex As Exception
            ErrRight("★　「テルネット接続先変更」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_Telnet_Click(sender As Object, e As EventArgs) Handles But_Telnet.Click
        Telnet.Show()
        ' Show followed by Activate brings the window to the front even when it is already open.
        Telnet.Activate()
    End Sub

#End Region

#Region " 検索 "

    ''' <summary>
    ''' コールサイン検索：Text_CAL の局の交信をログから抽出し、プリフィックス・国名を
    ''' 学習リスト（HAMXC）、ＤＸＣＣリスト（HAMCAN）から求めてワーク欄に表示する。
    ''' Text_CAL が日時（yyyy/MM/dd HH:mm）の場合はその日時の交信を抽出する。
    ''' </summary>
    Friend Sub CallKensaku()
        ' cal is trimmed and upper-cased once; the date branch uses this copy, and Text_CAL keeps
        ' its typed text until the callsign branch writes cal back.
        Dim cal As String = UCase(Trim(Text_CAL.Text))
        'ＦＴ８画面の強制入力モード（KyouyuDT(1)="1"）は一回限り：Text_CAL をそのまま検索し、ここで解除する
        If KyouyuDT(1) = "1" Then KyouyuDT(1) = ""
        Try
            If Len(cal) < 1 Then
                MainMsg("★　コールサインが入力されていません。")
                Exit Sub
            End If

            '日時検索
            If System.Text.RegularExpressions.Regex.IsMatch(cal, "^\d{2,4}/\d{1,2}/\d{1,2}") Then
                HAMLOGBindingSource.RemoveFilter()
                ' Quotes are doubled for the filter expression, and the trailing * makes a prefix
                ' match, so a bare date selects every contact of that day.
                HAMLOGBindingSource.Filter = "DateTime LIKE '" & Replace(cal, "'", "''") & "*'"
                ' An empty result removes the filter again, so the log is not left showing no
                ' rows.
                If HAMLOGBindingSource.Count < 1 Then
                    HAMLOGBindingSource.RemoveFilter()
                    MainMsg("★　日時［" & cal & "］の交信はありません。")
                    Exit Sub
                End If
                HAMLOGBindingSource.Sort = "DateTime DESC"
                HAMLOGBindingSource.Position = 0
                ' Junbi2 replaces Text_CAL with the callsign of the newest matching row, so
                ' KensakuHAMCAN looks up that station and not the date. SetWork False keeps the
                ' PRE and QTH that Junbi2 copied from the log.
                Junbi2()
                KensakuHAMCAN(UCase(Trim(Text_CAL.Text)), False)
                MainMsg("☆　日時［" & cal & "］の交信 " & HAMLOGBindingSource.Count & " 件　" & Text_CAL.Text)
                Exit Sub
            End If

            Text_CAL.Text = cal
            'ログから該当局を抽出（新しい順）
            HAMLOGBindingSource.RemoveFilter()
            ' Exact callsign match over the whole log, with quotes doubled for the filter
            ' expression.
            HAMLOGBindingSource.Filter = "Callsign = '" & Replace(cal, "'", "''") & "'"
            HAMLOGBindingSource.Sort = "DateTime DESC"
            Dim kensu As Integer = HAMLOGBindingSource.Count
            If kensu > 0 Then
                HAMLOGBindingSource.Position = 0
                Dim drv As DataRowView = CType(HAMLOGBindingSource.Current, DataRowView)
                ' Manager and GL are copied from the newest contact only when non-blank, so blank
                ' history does not erase what is already in those fields.
                If Len(Trim(ColStr(drv, "Manager"))) > 0 Then Text_Manager.Text = Trim(ColStr(drv, "Manager"))
                If Len(Trim(ColStr(drv, "GL"))) > 0 Then Text_GL.Text = Trim(ColStr(drv, "GL"))
            End If

            ' The DXCC lookup runs whether or not the station is in the log; its result adds the
            ' prefix and QTH to the new-station message and triggers the warning below.
            Dim hit As Boolean = KensakuHAMCAN(cal, True)

            If kensu > 0 Then
                ' Current is still the newest contact, because KensakuHAMCAN moves only
                ' HAMCANBindingSource.
                Dim drv As DataRowView = CType(HAMLOGBindingSource.Current, DataRowView)
                MainMsg("☆　" & cal & "　交信済 " & kensu & " 件　最終 " & Trim(ColStr(drv, "DateTime")) & " " & Trim(ColStr(drv, "FRQ")) & " " & Trim(ColStr(drv, "Mode")))
            Else
                MainMsg("☆　" & cal & " はニュー局です（交信記録なし）。" & If(hit, "　" & Text_PRE.Text & " " & Text_QTH.Text, ""))
            End If
            ' Both lines can appear: a new station without a DXCC match gets the new-station line
            ' and then this warning.
            If Not hit Then
                MainMsg("★　" & cal & " のプリフィックスがＤＸＣＣリストにありません。")
            End If
        Catch ex As Exception
            ErrRight("★　「コールサイン検索」で次のエラーがありました。  CAL=[" & cal & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' コールサインのプリフィックス・ＤＸＣＣ番号を Module1.ToulPreKensaku（学習リスト HAMXC、
    ''' ＤＸＣＣリスト HAMCAN）で求め、HAMCAN をその行に位置付ける。SetWork が True のとき
    ''' ワーク欄へ書き込む。見つからなければ False。
    ''' </summary>
    Private Function KensakuHAMCAN(cal As String, SetWork As Boolean) As Boolean
        ' An empty callsign returns False without touching any field.
        If Len(cal) < 1 Then Return False
        ' The filter is removed so that Find searches the whole DXCC list and not a subset left
        ' over from earlier.
        HAMCANBindingSource.RemoveFilter()
        'Dt_QSO(7)/(8) は取込処理の作業域でもあるので、検索の前後で元に戻す
        Dim sv7 As String = Dt_QSO(7), sv8 As String = Dt_QSO(8)
        Dim pre As String, dxno As String
        ' ToulPreKensaku returns its result through Dt_QSO(7) and Dt_QSO(8). The Finally restores
        ' both even when it throws, and the exception still reaches the caller.
        Try
            ToulPreKensaku(cal)
            pre = Trim(Dt_QSO(7)) : dxno = Trim(Dt_QSO(8))
        Finally
            Dt_QSO(7) = sv7 : Dt_QSO(8) = sv8
        End Try

        Dim pos As Integer = -1
        ' The prefix is tried first; a prefix of "???" is skipped like an empty one, so the lookup
        ' falls through to the DXCCno search.
        If Len(pre) > 0 AndAlso pre <> "???" Then pos = HAMCANBindingSource.Find("PRE", pre)
        If pos < 0 AndAlso Len(dxno) > 0 Then pos = HAMCANBindingSource.Find("DXCCno", dxno)

        ' When nothing matches, the work fields and Label_GL are cleared only when SetWork is
        ' True.
        If pos < 0 Then
            If SetWork Then
                Text_PRE.Text = "" : Text_DXno.Text = "" : Text_QTH.Text = "" : Text_ZONE.Text = "" : Label_GL.Text = ""
            End If
            Return False
        End If

        HAMCANBindingSource.Position = pos
        ' Label_GL is set even when SetWork is False, so the date branch of CallKensaku still
        ' shows the GL of the DXCC row.
        Label_GL.Text = Trim(ColStr(CType(HAMCANBindingSource(pos), DataRowView), "GL"))
        If SetWork Then
            Dim cr As DataRowView = CType(HAMCANBindingSource(pos), DataRowView)
            ' A usable looked-up prefix is kept even when the row was found by DXCCno, so the
            ' field can show a prefix that is not in the list; otherwise the list's PRE is used.
            Text_PRE.Text = If(Len(pre) > 0 AndAlso pre <> "???", pre, Trim(ColStr(cr, "PRE")))
            Text_DXno.Text = Trim(ColStr(cr, "DXCCno"))
            Text_QTH.Text = Trim(ColStr(cr, "CAN"))
            Text_ZONE.Text = Trim(ColStr(cr, "ZONE"))
        End If
        Return True
    End Function

    ''' <summary>
    ''' 選択中のログ（HAMLOG のカレント行）をワーク欄へ取り込む
    ''' </summary>
    Friend Sub Junbi2()
        Try
            ' When there is no row or no current row, the fields are left as they are.
            If HAMLOGBindingSource.Count < 1 OrElse HAMLOGBindingSource.Current Is Nothing Then Exit Sub
            Dim drv As DataRowView = CType(HAMLOGBindingSource.Current, DataRowView)
            ' Every field is overwritten, blank values included, so the fields always mirror the
            ' selected row.
            Text_CAL.Text = Trim(ColStr(drv, "Callsign"))
            Text_Mode.Text = Trim(ColStr(drv, "Mode"))
            Text_FRQ.Text = Trim(ColStr(drv, "FRQ"))
            Text_PRE.Text = Trim(ColStr(drv, "PRE"))
            Text_DXno.Text = Trim(ColStr(drv, "DXCCno"))
            Text_QTH.Text = Trim(ColStr(drv, "QTH"))
            Text_Manager.Text = Trim(ColStr(drv, "Manager"))
            Text_P.Text = Trim(ColStr(drv, "P"))
            Text_ZONE.Text = Trim(ColStr(drv, "ZONE"))
            Text_IOTA.Text = Trim(ColStr(drv, "IOTA"))
            Text_MEMO1.Text = Trim(ColStr(drv, "MEMO1"))
            Text_MEMO2.Text = Trim(ColStr(drv, "MEMO2"))
            Text_GL.Text = Trim(ColStr(drv, "GL"))
        Catch ex As Exception
            ErrRight("★　「準備２（ログからワークへ）」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Friend Sub But_junbi2_Click(sender As Object, e As EventArgs) Handles But_junbi2.Click
        Junbi2()
        Text_CAL.Focus()
    End Sub

    ''' <summary>
    ''' Parameterless overload used by the F2 key in Main_KeyDown.
    ''' </summary>
    Friend Sub But_junbi2_Click()
        But_junbi2_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 部分クリアー：検索局と検索結果の欄を消し、ログの抽出を解除する（モード・周波数・メモは残す）
    ''' </summary>
    Friend Sub KensakuJunbi1()
        Text_CAL.Text = ""
        Text_PRE.Text = ""
        Text_DXno.Text = ""
        Text_QTH.Text = ""
        Text_ZONE.Text = ""
        Text_GL.Text = ""
        Label_GL.Text = ""
        Text_Manager.Text = ""
        Text_IOTA.Text = ""
        ' Only the log filter is removed here; the HAMCAN filter stays, unlike But_MainESC_Click.
        HAMLOGBindingSource.RemoveFilter()
    End Sub

    ''' <summary>
    ''' ワーク欄のクリアー（コールサイン欄 Text_CAL は残す）
    ''' </summary>
    Friend Sub Junbi_Work_CLS()
        ' Text_CAL is kept, so F3 can clear the fields and then search for the same callsign.
        Text_Mode.Text = ""
        Text_FRQ.Text = ""
        Text_PRE.Text = ""
        Text_DXno.Text = ""
        Text_QTH.Text = ""
        Text_ZONE.Text = ""
        Text_GL.Text = ""
        Label_GL.Text = ""
        Text_Manager.Text = ""
        Text_P.Text = ""
        Text_IOTA.Text = ""
        Text_MEMO1.Text = ""
        Text_MEMO2.Text = ""
    End Sub

    ''' <summary>
    ''' ログを日時の新しい順に並べ、先頭（最新）に位置付ける
    ''' </summary>
    Friend Sub MainDateSort()
        Try
            HAMLOGBindingSource.Sort = "DateTime DESC"
            ' MoveFirst is called only when there are rows; an empty source is left as it is.
            If HAMLOGBindingSource.Count > 0 Then HAMLOGBindingSource.MoveFirst()
        Catch ex As Exception
            ErrRight("★　「ログ日時ソート」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_Kensaku_Click(sender As Object, e As EventArgs) Handles But_Kensaku.Click
        CallKensaku()
        Text_CAL.Focus()
    End Sub

    ''' <summary>
    ''' ＩＯＴＡ番号（例 AS-200）をＩＯＴＡリストで検索して位置付け、結果をメッセージ欄へ
    ''' </summary>
    Friend Sub IotaKensaku(IotaNo As String)
        Try
            ' The number is upper-cased and trimmed before an exact Find on IOTAno, so lower-case
            ' input still finds its entry.
            Dim ref As String = UCase(Trim(IotaNo))
            If Len(ref) < 1 Then Exit Sub
            ' The filter is removed so that Find covers the whole IOTA list.
            IOTABindingSource.RemoveFilter()
            Dim i As Integer = IOTABindingSource.Find("IOTAno", ref)
            If i < 0 Then
                MainMsg("★　ＩＯＴＡ［" & ref & "］はＩＯＴＡリストにありません。")
                Exit Sub
            End If
            IOTABindingSource.Position = i
            Dim r As DataRowView = CType(IOTABindingSource(i), DataRowView)
            ' A blank CAL is reported as no contact; otherwise its text is shown as the status.
            Dim st As String = Trim(ColStr(r, "CAL"))
            MainMsg("☆　ＩＯＴＡ［" & ref & "］" & Trim(ColStr(r, "CAN")) & "　" & If(Len(st) < 1, "未交信", "交信状況 " & st))
        Catch ex As Exception
            ErrRight("★　「ＩＯＴＡ検索」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ＷＡＳ検索：ＬＯＴＷから MSG.TXT へ取り込んだＵＳＡのデータをワーク画面のＬＯＴＷ欄へ表示する
    ''' </summary>
    Friend Sub WAS_Kensaku(Caller As String)
        Try
            Dim f As String = Path.Combine(JALVOLIN_MainDir, "MSG.TXT")
            If Not File.Exists(f) Then
                MainMsg("★　［" & f & "］がありません。（" & Caller & "）")
                Exit Sub
            End If
            ' The whole file is read at once, stored in WasMemory(1) and also shown in Work's LOTW
            ' box.
            Dim txt As String = File.ReadAllText(f, Encoding.GetEncoding("shift_jis"))
            WasMemory(1) = txt
            Work.Text_LOTW.Text = txt
            Radio_WAS.Checked = True
            ' Radio_WAS selects the WAS view, and BringToFront raises its group above the others
            ' that share that place.
            Group_WAS.BringToFront()
        Catch ex As Exception
            ErrRight("★　「ＷＡＳ検索」（" & Caller & "）で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ペディション局リストの行（テルネットの PedStationBindingSource の位置）の交信状況を
    ''' ペディション画面のバンド・モード欄（T19C … T50P）と QSO 数に表示する
    ''' </summary>
    Friend Sub PedDt(PedRow As Integer)
        Try
            ' Rows out of range, including -1 from an empty list, end here without changing the
            ' display.
            If PedRow < 0 OrElse PedRow >= Telnet.PedStationBindingSource.Count Then Exit Sub
            Dim r As DataRowView = CType(Telnet.PedStationBindingSource(PedRow), DataRowView)
            Dim qso As Integer = 0
            For Each c As DataColumn In r.Row.Table.Columns
                ' Only columns named with digits followed by CW, SSB, RTTY or PSK are read; for
                ' example, a column named 14SSB is shown in the box T14S, and 7RTTY in T7R.
                Dim m As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(c.ColumnName, "^(\d+)(CW|SSB|RTTY|PSK)$")
                If Not m.Success Then Continue For
                Dim v As String = ColStr(r, c.ColumnName)
                ' Find also searches child controls (True). A missing box is skipped, but the cell
                ' still counts toward qso.
                Dim box() As Control = Pedition.Controls.Find("T" & m.Groups(1).Value & Mid(m.Groups(2).Value, 1, 1), True)
                If box.Length > 0 Then box(0).Text = Trim(v)
                ' qso counts the non-blank band-mode cells, not individual contacts.
                If Len(Trim(v)) > 0 Then qso += 1
            Next
            Pedition.Label_QSO.Text = qso.ToString
            Dim pc As String = Trim(ColStr(r, "PDcallL"))
            If pc <> LastPedCall Then
                LastPedCall = pc
                MainMsg("☆　ペディション［" & pc & "］交信済バンド・モード " & qso)
            End If
        Catch ex As Exception
            ErrRight("★　「ペディションデータ表示」で次のエラーがありました。  Row=[" & PedRow & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

#End Region

#Region " 登録・上書・クリアー "

    ''' <summary>
    ''' 登録：ワーク欄の内容をログ（HAMLOG）の新しい行として一意の QSOno で追加し、ＤＢへ保存する。
    ''' 日時は現在の UTC。
    ''' </summary>
    Friend Sub Touroku()
        ' The callsign is trimmed and upper-cased before any check.
        Dim cal As String = UCase(Trim(Text_CAL.Text))
        Try
            If Len(cal) < 1 Then
                MainMsg("★　コールサインが入力されていませんので登録できません。")
                Voice("コールサインがありません")
                Exit Sub
            End If
            ' The row is refused when the callsign box holds a date, using the same pattern
            ' CallKensaku uses for its date search.
            If System.Text.RegularExpressions.Regex.IsMatch(cal, "^\d{2,4}/\d{1,2}/\d{1,2}") Then
                MainMsg("★　コールサイン欄が日時のため登録できません。")
                Exit Sub
            End If
            Text_CAL.Text = cal
            ' The DXCC lookup fills the fields only when PRE is blank, so a prefix already in the
            ' fields is not replaced.
            If Len(Trim(Text_PRE.Text)) < 1 Then KensakuHAMCAN(cal, True)

            Dim tbl As DataTable = JALVOLINDataSet.HAMLOG
            Dim r As DataRow = tbl.NewRow()
            For Each c As DataColumn In tbl.Columns
                ' Every column starts as a single space, and columns that WorkToRow and the key
                ' lines do not set keep that value.
                r(c) = " "
            Next
            ' A single UTC time feeds both the key and DateTime, so the two always agree.
            Dim utc As Date = Now.ToUniversalTime
            Dim QsoNo As String
            Dim n As Integer = 1
            Do
                ' The key is the UTC second followed by the counter right-aligned in 3 characters.
                ' If the key ending in "  1" already exists, "  2" is tried next, so several adds
                ' in the same second still get distinct keys.
                QsoNo = Format(utc, "yy/MM/dd HH:mm:ss") & RSet(n.ToString, 3)
                ' Select searches all rows of the table, not just the filtered view.
                If tbl.Select("QSOno = '" & QsoNo & "'").Length < 1 Then Exit Do
                n += 1
            Loop
            SetCol(r, "QSOno", QsoNo)
            SetCol(r, "DateTime", Format(utc, "yyyy/MM/dd HH:mm"))
            WorkToRow(r)
            ' The row is added to the table before saving, so UpdateAll inserts it.
            ' MainAllDbUpdate reports its own errors and returns normally, so the steps after it
            ' also run when the save has failed.
            tbl.Rows.Add(r)
            MainAllDbUpdate("登録")
            LastQSOno = QsoNo

            '登録した局の交信を表示し、登録行に位置付ける
            HAMLOGBindingSource.RemoveFilter()
            ' The view is filtered to this callsign and then searched by key, so the new row
            ' becomes the current row.
            HAMLOGBindingSource.Filter = "Callsign = '" & Replace(cal, "'", "''") & "'"
            HAMLOGBindingSource.Sort = "DateTime DESC"
            Dim p As Integer = HAMLOGBindingSource.Find("QSOno", QsoNo)
            ' When the key is not found (p = -1), the position is left where it was.
            If p > -1 Then HAMLOGBindingSource.Position = p
            MainMsg("☆　登録しました。　" & cal & "　" & Format(utc, "yyyy/MM/dd HH:mm") & "　" & Trim(Text_FRQ.Text) & "　" & Trim(Text_Mode.Text))
            Voice("登録しました")
        Catch ex As Exception
            ErrRight("★　「登録」で次のエラーがありました。  CAL=[" & cal & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_Touroku_Click(sender As Object, e As EventArgs) Handles But_Touroku.Click
        Touroku()
        Text_CAL.Focus()
    End Sub

    ''' <summary>
    ''' 上書：選択中のログ（HAMLOG のカレント行）をワーク欄の内容で書き換え、ＤＢへ保存する
    ''' </summary>
    Friend Sub But_Overwrite_Click(sender As Object, e As EventArgs) Handles But_Overwrite.Click
        Try
            If Len(Trim(Text_CAL.Text)) < 1 Then
                MainMsg("★　コールサインが入力されていませんので上書きできません。")
                Exit Sub
            End If
            If HAMLOGBindingSource.Count < 1 OrElse HAMLOGBindingSource.Current Is Nothing Then
                MainMsg("★　上書きするログが選択されていません。")
                Exit Sub
            End If
            Dim drv As DataRowView = CType(HAMLOGBindingSource.Current, DataRowView)
            ' The key is read only for the message. WorkToRow writes neither QSOno nor DateTime,
            ' so both keep their values.
            Dim qso As String = Trim(ColStr(drv, "QSOno"))
            ' BeginEdit and EndEdit group all the column writes into one edit of the row.
            drv.BeginEdit()
            WorkToRow(drv.Row)
            drv.EndEdit()
            MainAllDbUpdate("上書")
            MainMsg("☆　上書きしました。　" & UCase(Trim(Text_CAL.Text)) & "　[" & qso & "]")
        Catch ex As Exception
            ErrRight("★　「上書」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' クリアー：ワーク欄とコールサイン欄を消し、ログの抽出を解除する
    ''' </summary>
    Friend Sub But_CLS_Click(sender As Object, e As EventArgs) Handles But_CLS.Click
        Text_CAL.Text = ""
        Junbi_Work_CLS()
        Text_OldPRE_Gakusyu.Text = ""
        Label_NewPre.Text = ""
        Label_NewDxccNo.Text = ""
        ' Removes both filters and re-sorts, exactly as the Esc key does.
        But_MainESC_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 全表示（Esc）：ログとＤＸＣＣリストの抽出を解除し、日時順に戻す
    ''' </summary>
    Friend Sub But_MainESC_Click(sender As Object, e As EventArgs) Handles But_MainESC.Click
        Try
            HAMLOGBindingSource.RemoveFilter()
            HAMCANBindingSource.RemoveFilter()
            MainDateSort()
            Text_CAL.Focus()
        Catch ex As Exception
            ErrRight("★　「メイン　全表示」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' 再読込：保存してから、ログ・ＤＸＣＣ・学習・ＩＯＴＡをＤＢから読み直す
    ''' </summary>
    Friend Sub But_RESD_Click(sender As Object, e As EventArgs) Handles But_RESD.Click
        Try
            ' Saving comes first, so unsaved edits are written to the database before Fill
            ' replaces the table contents.
            MainAllDbUpdate("再読込")
            Me.HAMLOGTableAdapter.Fill(Me.JALVOLINDataSet.HAMLOG)
            Me.HAMCANTableAdapter.Fill(Me.JALVOLINDataSet.HAMCAN)
            Me.HAMXCTableAdapter.Fill(Me.JALVOLINDataSet.HAMXC)
            Me.IOTATableAdapter.Fill(Me.JALVOLINDataSet.IOTA)
            MainDateSort()
            ' The current callsign is searched again, so the view returns to that station after
            ' the reload.
            If Len(Trim(Text_CAL.Text)) > 0 Then CallKensaku()
            MainMsg("☆　データベースを読み直しました。　ログ " & JALVOLINDataSet.HAMLOG.Rows.Count & " 件")
        Catch ex As Exception
            ErrRight("★　「再読込」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' コールサインをクリップボードへコピーする
    ''' </summary>
    Friend Sub But_CALcopy_Click(sender As Object, e As EventArgs) Handles But_CALcopy.Click
        Try
            If Len(Trim(Text_CAL.Text)) < 1 Then Exit Sub
            ' The trimmed text is copied, not the box's raw contents.
            Clipboard.SetText(Trim(Text_CAL.Text))
            MainMsg("☆　［" & Trim(Text_CAL.Text) & "］をクリップボードへコピーしました。")
        Catch ex As Exception
            ErrRight("★　「コールサインコピー」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ＱＳＬ受領：選択中のログの QSLR 欄を "R" にして保存する
    ''' </summary>
    Friend Sub But_Qsl_R_Click(sender As Object, e As EventArgs) Handles But_Qsl_R.Click
        Try
            If HAMLOGBindingSource.Count < 1 OrElse HAMLOGBindingSource.Current Is Nothing Then
                MainMsg("★　ＱＳＬ受領にするログが選択されていません。")
                Exit Sub
            End If
            Dim drv As DataRowView = CType(HAMLOGBindingSource.Current, DataRowView)
            drv.BeginEdit()
            ' Only the QSLR column changes; the other columns of the row are untouched.
            drv("QSLR") = "R"
            drv.EndEdit()
            MainAllDbUpdate("ＱＳＬ受領")
            MainMsg("☆　ＱＳＬ受領にしました。　" & Trim(ColStr(drv, "Callsign")) & "　" & Trim(ColStr(drv, "DateTime")))
        Catch ex As Exception
            ErrRight("★　「ＱＳＬ受領」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ワーク欄を HAMLOG の行へ書き込む（列の長さに切り、空欄は " "）
    ''' </summary>
    Private Sub WorkToRow(r As DataRow)
        ' Callsign and Mode are upper-cased; the other fields are stored as typed, apart from the
        ' trimming done in SetCol.
        SetCol(r, "Callsign", UCase(Text_CAL.Text))
        SetCol(r, "Mode", UCase(Text_Mode.Text))
        SetCol(r, "FRQ", Text_FRQ.Text)
        SetCol(r, "PRE", Text_PRE.Text)
        SetCol(r, "DXCCno", Text_DXno.Text)
        SetCol(r, "QTH", Text_QTH.Text)
        SetCol(r, "Manager", Text_Manager.Text)
        SetCol(r, "P", Text_P.Text)
        SetCol(r, "ZONE", Text_ZONE.Text)
        SetCol(r, "IOTA", Text_IOTA.Text)
        SetCol(r, "MEMO1", Text_MEMO1.Text)
        SetCol(r, "MEMO2", Text_MEMO2.Text)
        SetCol(r, "GL", Text_GL.Text)
    End Sub

    Private Sub SetCol(r As DataRow, Col As String, Value As String)
        Dim v As String = Trim(Value)
        Dim mx As Integer = r.Table.Columns(Col).MaxLength
        ' MaxLength is -1 for a column with no limit, so mx > 0 skips the cut. With a limit of 6,
        ' "ABCDEFGH" is stored as "ABCDEF".
        If mx > 0 AndAlso Len(v) > mx Then v = Mid(v, 1, mx)
        ' A blank value is stored as one space, so no column is left empty by this path.
        If Len(v) < 1 Then v = " "
        r(Col) = v
    End Sub

    Private Function ColStr(r As DataRowView, Col As String) As String
        Dim o As Object = r(Col)
        ' Nothing and DBNull both become an empty string, so callers can Trim and Len the result
        ' without further checks.
        If o Is Nothing OrElse IsDBNull(o) Then Return ""
        Return o.ToString
    End Function

#End Region

#Region " データベース "

    ''' <summary>
    ''' 全てのデータベースの更新：編集を確定し、TableAdapterManager でＤＢへ書き込む
    ''' </summary>
    Friend Sub MainAllDbUpdate(Caller As String)
        Try
            ' Validate runs first, so a value still being typed in the focused control is
            ' committed before EndEdit.
            Me.Validate()
            HAMLOGBindingSource.EndEdit()
            HAMCANBindingSource.EndEdit()
            HAMXCBindingSource.EndEdit()
            IOTABindingSource.EndEdit()
            ' UpdateAll writes the inserts, edits and deletes of all the tables in one call. An
            ' exception does not reach the caller; it is reported in both the message box and
            ' ErrRight.
            TableAdapterManager.UpdateAll(JALVOLINDataSet)
        Catch ex As Exception
            MainMsg("★　データベース更新エラー（" & Caller & "）")
            ErrRight("★　「データベース更新（" & Caller & "）」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ヌル補正：対象（"LOG" 大小文字を問わない）の空欄（Null・空文字）を " " にして保存する
    ''' </summary>
    Friend Sub MainAllNull_Click(Target As String)
        Try
            Dim tbl As DataTable
            ' Only LOG is accepted, in any letter case and with surrounding spaces trimmed.
            Select Case UCase(Trim(Target))
                Case "LOG"
                    tbl = JALVOLINDataSet.HAMLOG
                Case Else
                    MainMsg("★　ヌル補正の対象［" & Target & "］がありません。")
                    Exit Sub
            End Select
            Dim kensu As Integer = 0
            For Each r As DataRow In tbl.Rows
                ' Deleted rows are skipped because reading their values throws.
                If r.RowState = DataRowState.Deleted Then Continue For
                For Each c As DataColumn In tbl.Columns
                    ' Both DBNull and an empty string count, and each changed cell adds 1 to
                    ' kensu.
                    If IsDBNull(r(c)) OrElse r(c).ToString = "" Then
                        r(c) = " "
                        kensu += 1
                    End If
                Next
            Next
            ' The table is saved only when at least one cell changed.
            If kensu > 0 Then MainAllDbUpdate("ヌル補正")
            ' Rows.Count includes rows that are marked deleted but not yet saved.
            MainMsg("☆　ヌル補正（" & Target & "）" & kensu & " 箇所　ログ " & tbl.Rows.Count & " 件")
        Catch ex As Exception
            ErrRight("★　「ヌル補正（" & Target & "）」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ＡＤＩＦ出力：ログを JALVOLIN_MainDir の［Job.ADI］へ書き出す。
    ''' 「期間で絞込み」がチェックされていれば表示中（抽出中）のログのみ。Radio_ADIF5 は基本５項目のみ。
    ''' </summary>
    Friend Sub ADIF_Export(Job As String)
        Dim f As String = Path.Combine(JALVOLIN_MainDir, Job & ".ADI")
        ' The current filter is kept so it can be restored after exporting the whole log.
        Dim oldFilter As String = HAMLOGBindingSource.Filter
        Try
            ' Unchecked exports the whole log; checked exports the view exactly as it is filtered
            ' now.
            If Check_Siborikomi.Checked = False Then HAMLOGBindingSource.RemoveFilter()
            Dim sb As New StringBuilder
            sb.Append("JALVOLIN ADIF Export " & Format(Now, "yyyy/MM/dd HH:mm") & vbCrLf)
            ' The text before <EOH> is the ADIF header; a header line must precede the first tag.
            sb.Append(Adi("ADIF_VER", "3.1.0") & Adi("PROGRAMID", "JALVOLIN") & "<EOH>" & vbCrLf)
            Dim kensu As Integer = 0
            For i As Integer = 0 To HAMLOGBindingSource.Count - 1
                Dim r As DataRowView = CType(HAMLOGBindingSource(i), DataRowView)
                Dim cal As String = Trim(ColStr(r, "Callsign"))
                Dim dt As String = Trim(ColStr(r, "DateTime"))
                ' Rows without a callsign, or with a DateTime shorter than the 16 characters of
                ' yyyy/MM/dd HH:mm, are skipped and not counted.
                If Len(cal) < 1 OrElse Len(dt) < 16 Then Continue For
                Dim frq As String = Trim(ColStr(r, "FRQ"))
                sb.Append(Adi("CALL", cal))
                ' From a DateTime of the form yyyy/MM/dd HH:mm, characters 1 to 10 without the
                ' slashes give yyyyMMdd, and characters 12 to 16 without the colon give HHmm.
                sb.Append(Adi("QSO_DATE", Replace(Mid(dt, 1, 10), "/", "")))
                sb.Append(Adi("TIME_ON", Replace(Mid(dt, 12, 5), ":", "")))
                ' Band returns "" for a frequency that cannot be parsed or is outside every band,
                ' and Adi then leaves the field out.
                sb.Append(Adi("BAND", Band(frq)))
                sb.Append(Adi("FREQ", frq))
                sb.Append(Adi("MODE", Trim(ColStr(r, "Mode"))))
                If Radio_ADIF5.Checked = False Then
                    sb.Append(Adi("RST_SENT", Trim(ColStr(r, "HRS"))))
                    sb.Append(Adi("RST_RCVD", Trim(ColStr(r, "MRS"))))
                    sb.Append(Adi("DXCC", Trim(ColStr(r, "DXCCno"))))
                    sb.Append(Adi("CQZ", Trim(ColStr(r, "ZONE"))))
                    sb.Append(Adi("GRIDSQUARE", Trim(ColStr(r, "GL"))))
                    sb.Append(Adi("IOTA", Trim(ColStr(r, "IOTA"))))
                    sb.Append(Adi("QSL_VIA", Trim(ColStr(r, "Manager"))))
                    ' Only R becomes Y; any other value leaves the field out of the record.
                    sb.Append(Adi("QSL_RCVD", If(Trim(ColStr(r, "QSLR")) = "R", "Y", "")))
                End If
                sb.Append("<EOR>" & vbCrLf)
                kensu += 1
            Next
            ' UTF8Encoding(False) writes the file without a byte-order mark.
            File.WriteAllText(f, sb.ToString, New UTF8Encoding(False))
            MainMsg("☆　ＡＤＩＦ［" & f & "］へ " & kensu & " 件出力しました。")
        Catch ex As Exception
            ErrRight("★　「ＡＤＩＦ出力（" & Job & "）」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        Finally
            ' The filter is restored only when it was removed and was not empty; in the checked
            ' mode the view was never changed.
            If Check_Siborikomi.Checked = False AndAlso Len(oldFilter) > 0 Then HAMLOGBindingSource.Filter = oldFilter
        End Try
    End Sub

    Private Function Adi(Tag As String, Value As String) As String
        ' An empty value produces no field at all.
        If Len(Value) < 1 Then Return ""
        ' The length is the Len of the value; for example, Adi("CALL", "ABC") returns "<CALL:3>ABC
        ' ".
        Return "<" & Tag & ":" & Len(Value) & ">" & Value & " "
    End Function

    ''' <summary>
    ''' 周波数（MHz）からＡＤＩＦのバンド名
    ''' </summary>
    Private Function Band(Frq As String) As String
        Dim f As Double
        ' Parsing uses the invariant culture, so a dot is the decimal separator whatever the
        ' system locale; for example, "14.074" gives 20m.
        If Not Double.TryParse(Frq, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, f) Then Return ""
        ' Each range includes both of its ends; a frequency between bands falls through and
        ' returns "".
        Select Case f
            Case 1.8 To 2.0 : Return "160m"
            Case 3.5 To 4.0 : Return "80m"
            Case 5.06 To 5.45 : Return "60m"
            Case 7.0 To 7.3 : Return "40m"
            Case 10.1 To 10.15 : Return "30m"
            Case 14.0 To 14.35 : Return "20m"
            Case 18.068 To 18.168 : Return "17m"
            Case 21.0 To 21.45 : Return "15m"
            Case 24.89 To 24.99 : Return "12m"
            Case 28.0 To 29.7 : Return "10m"
            Case 50.0 To 54.0 : Return "6m"
            Case 144.0 To 148.0 : Return "2m"
            Case 430.0 To 440.0 : Return "70cm"
        End Select
        Return ""
    End Function

    Private Sub But_ADIF_Click(sender As Object, e As EventArgs) Handles But_ADIF.Click
        ADIF_Export("JALVOLIN")
    End Sub

#End Region

#Region " 他画面の起動 "

    ''' <summary>
    ''' 環境設定画面（開始画面 DormeLio の環境設定）を開く
    ''' </summary>
    Friend Sub But_Kankyou_Click(sender As Object, e As EventArgs) Handles But_Kankyou.Click
        ' Hands off to the settings handler of the start window.
        DormeLio.But_Kankyou_Click(Nothing, Nothing)
    End Sub

    Friend Sub But_Option_Click(sender As Object, e As EventArgs) Handles But_Option.Click
        Try
            MainOption.Show()
            MainOption.Activate()
        Catch ex As Exception
            ErrRight("★　「メインオプション起動」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_DXCC_Click(sender As Object, e As EventArgs) Handles But_DXCC.Click
        ' Show followed by Activate reuses the form's default instance and brings it to the front
        ' when it is already open.
        DXCC_Count.Show()
        DXCC_Count.Activate()
    End Sub

    Private Sub But_PRINT_Click(sender As Object, e As EventArgs) Handles But_PRINT.Click
        PRINT.Show()
        PRINT.Activate()
    End Sub

    Private Sub But_Pedition_Click(sender As Object, e As EventArgs) Handles But_Pedition.Click
        Pedition.Show()
        Pedition.Activate()
    End Sub

    Private Sub But_QSLcard_Click(sender As Object, e As EventArgs) Handles But_QSLcard.Click
        QSL_card.Show()
        QSL_card.Activate()
    End Sub

    Private Sub But_Work_Click(sender As Object, e As EventArgs) Handles But_Work.Click
        Work.Show()
        Work.Activate()
    End Sub

    ''' <summary>
    ''' ＧＬ地図：開いている間はボタンが「閉じる」になり、地図の終了で「GL地図」に戻る
    ''' </summary>
    Private Sub But_MAP1_Click(sender As Object, e As EventArgs) Handles But_MAP1.Click
        ' The button text serves as the open or closed state; any text other than "GL地図" closes
        ' the map.
        If But_MAP1.Text = "GL地図" Then
            But_MAP1.Text = "GL地図 閉"
            GLMAP.Show()
            GLMAP.Activate()
        Else
            GLMAP.Close()
        End If
    End Sub

#End Region

#Region " キー操作 "

    ''' <summary>
    ''' ファンクションキー（テルネット画面のキー操作と同じ割り当て）
    ''' </summary>
    Private Sub Main_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.Escape
                    But_MainESC_Click(Nothing, Nothing)
                Case Keys.F1
                    KensakuJunbi1()
                    MainDateSort()
                    Text_CAL.Focus()
                Case Keys.F2
                    But_junbi2_Click()
                    MainDateSort()
                    Text_CAL.Focus()
                Case Keys.F3
                    ' F3 and F4 do nothing until the callsign box holds at least 3 characters.
                    If Len(Trim(Text_CAL.Text)) < 3 Then Exit Sub
                    Junbi_Work_CLS()
                    CallKensaku()
                    Text_CAL.Focus()
                Case Keys.F4
                    If Len(Trim(Text_CAL.Text)) < 3 Then Exit Sub
                    ' Searches, copies the newest matching contact into the fields, then searches
                    ' again, so the DXCC fields follow the callsign that was copied.
                    CallKensaku()
                    Junbi2()
                    CallKensaku()
                    Text_CAL.Focus()
                Case Keys.F5
                    But_RESD_Click(Nothing, Nothing)
                Case Keys.F6
                    But_CALcopy_Click(Nothing, Nothing)
                Case Keys.F7
                    But_CLS_Click(Nothing, Nothing)
                Case Keys.F8
                    Touroku()
                    Text_CAL.Focus()
                Case Keys.F9
                    But_Overwrite_Click(Nothing, Nothing)
                    Text_CAL.Focus()
                Case Keys.F10
                    But_Qsl_R_Click(Nothing, Nothing)
                    Text_CAL.Focus()
                Case Keys.F12
                    MainAllDbUpdate("Keys.F12")
                    MainMsg("☆　全てのデータベースをマスターデータベースと同期させました。")
                Case Keys.Enter
                    ' Enter triggers a search only from the callsign box; in any other control the
                    ' key is left to that control.
                    If Me.ActiveControl Is Text_CAL Then
                        CallKensaku()
                    Else
                        Exit Sub
                    End If
                Case Else
                    Exit Sub
            End Select
            ' Handled keys are swallowed so they do not reach the focused control; unhandled keys
            ' have already left through Exit Sub.
            e.Handled = True
            e.SuppressKeyPress = True
        Catch ex As Exception
            ErrRight("★　「メイン　キーダウン」で次のエラーがありました。  e.KeyCode=[" & e.KeyCode & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' メッセージ欄（新しいものを先頭に）
    ''' </summary>
    Private Sub MainMsg(Msg As String)
        Dim t As String = Msg & vbCrLf & Text_mainMSG.Text
        ' Only the newest 20000 characters are kept, so the oldest lines at the end are cut off.
        If Len(t) > 20000 Then t = Mid(t, 1, 20000)
        Text_mainMSG.Text = t
    End Sub

#End Region

End Class
