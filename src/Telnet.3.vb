' Partial Telnet form code that opens the telnet window and starts its data intake. On load it
' fills this form's dataset, including tables loaded through Main's adapters, and copies the rows
' into memory. It then places and sizes the window from stored settings, or from fixed values for
' two UsData(1) identities, and applies fonts. Unless Main is set to "非接続", it loads club and
' station data, deletes timed-out spots and starts the intake. TimerStart runs only after a
' one-second background wait has finished.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Media
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataVisualization.Charting


Partial Friend Class Telnet
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Starts the shared timer with two ticks a second.
    ''' </summary>
    Private Sub InitUnifiedTimer()

        UnifiedTimer.Interval = 500
        UnifiedTimer.Start()

    End Sub

    '------------------------------------------------------------------------
    ' 読込実施場合変更ある場合メイン画面と同じモジュールを入れることが必要
    '------------------------------------------------------------------------
    Friend Sub Main_to_telnet_all()
        ' Fills three tables through this form's adapters and three through Main's adapters, all
        ' into this form's JALVOLINDataSet, so both forms' tables end up in one dataset.
        Me.TelNetTableAdapter.Fill(Me.JALVOLINDataSet.TelNet)                     ' テルネットログ
        Me.NenHamCanTableAdapter.Fill(Me.JALVOLINDataSet.NenHamCan)               ' 年別HAMログ
        Me.PedStationTableAdapter.Fill(Me.JALVOLINDataSet.pedStation)

        Main.HAMLOGTableAdapter.Fill(Me.JALVOLINDataSet.HAMLOG)                   ' アクティブログ
        Main.HAMCANTableAdapter.Fill(Me.JALVOLINDataSet.HAMCAN)                   ' キャンセル（ＤＸ)
        Main.HAMXCTableAdapter.Fill(Me.JALVOLINDataSet.HAMXC)                     ' Xcange

    End Sub
    ''' <summary>
    ''' Same as Main_to_telnet_all except only HAMLOG is loaded through Main, so HAMCAN and HAMXC
    ''' keep whatever they last held.
    ''' </summary>
    Friend Sub Main_to_telnet_log()
        Me.TelNetTableAdapter.Fill(Me.JALVOLINDataSet.TelNet)                     ' テルネットログ
        Me.NenHamCanTableAdapter.Fill(Me.JALVOLINDataSet.NenHamCan)               ' 年別HAMログ
        Me.PedStationTableAdapter.Fill(Me.JALVOLINDataSet.pedStation)

        Main.HAMLOGTableAdapter.Fill(Me.JALVOLINDataSet.HAMLOG)                   ' アクティブログ

    End Sub

    '-------------------------------------------------------------------------------------
    'ロード
    '-------------------------------------------------------------------------------------
    Friend Sub Telnet_Load(sender As Object, e As EventArgs) _
                                                        Handles MyBase.Load

        '-------------------------------------------------------------------------------------
        'ＤＢデータの読込
        '-------------------------------------------------------------------------------------
        Main_to_telnet_all()                     ' テルネットログ
        ' 年間ＤＸＣＣ表が初期（空）の場合は構築する（取込済データのメモリー化と年間Ｎｅｗ判定が参照するため）
        If Me.JALVOLINDataSet.NenHamCan.Rows.Count < 1 Then NenDxccMente()

        Voice("テルネット 開始")

        '-----------------------------------------------------------------------------
        ' メインのデータをテルネットデータへコピー
        '-----------------------------------------------------------------------------
        Try

            ' The count is read after the fill. The memory copy runs only when telnet rows exist;
            ' with zero rows the indication text is cleared instead.
            Dim icnt As Integer = TelNetBindingSource.Count
            If icnt > 0 Then
                FastCopyMemory()                       ' クイックコピー方法

                ' Puts the binding cursor back on the first row after the copy.
                TelNetBindingSource.MoveFirst()

            Else
                Text_Indication.Text = ""

            End If
        Catch ex As Exception
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ErrRight("★　「メイン画面のデータをテルネット画面へコピーでエラー」" & vbCrLf & _
                                        "    " & ex.Message)
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
        End Try

        ' Shows the newest addTime first. The sort is set only after the copy step, so the copy
        ' runs before this ordering is applied.
        TelNetBindingSource.Sort = "addTime desc"

        '-----------------------------------------------------------------------------------------------e
        ' テルネット内のタブカラー設定（上下タブ、前回・確認)
        '-----------------------------------------------------------------------------------------------e
        Me.Tab_Telnet.DrawMode = TabDrawMode.OwnerDrawFixed

        '---------------------------------------------
        ' 位置設定
        '---------------------------------------------
        Dim setGamenX As Integer = 0
        ' These start values are what the error text and message box report for any item not yet
        ' read when an exception occurs. For example, if reading TELNET_Y fails, X already holds
        ' the stored value while Y still shows 543.
        Dim setGamenY As Integer = 543
        Dim setGamenSize As String = ""
        Dim Splitter As Integer

        Try
            ' Manual start position makes Windows use the Location set below rather than its
            ' default placement.
            StartPosition = FormStartPosition.Manual
            StartPosition = FormStartPosition.Manual

            ' 位置設定
            If UsData(1) = "JA9ZZZ-11" Then
                ' Fixed layout for this identity. A negative Y of -525 places the window above the
                ' top edge of the primary screen.
                setGamenX = 115
                setGamenY = -525
                setGamenSize = "1730,530"
                Splitter = 200
            ElseIf UsData(1) = "JA9ZZZ-P11" Then
                setGamenX = 0
                setGamenY = 552
                setGamenSize = "1730,524"
                Splitter = 200

            Else
                '---------------------------------------------
                'KANDATA.MDBの値読込     New

                KanRead("TELNET_X")
                ' KanRead leaves its result in KanReDt, so each value must be read right after its
                ' own KanRead call. CInt throws on non-numeric text, which jumps to the Catch and
                ' skips the remaining reads.
                setGamenX = CInt(KanReDt)
                '---------------------------------------------
                'KANDATA.MDBの値読込     New

                KanRead("TELNET_Y")
                setGamenY = CInt(KanReDt)

                '---------------------------------------------
                'KANDATA.MDBの値読込     New
                KanRead("TELNET_Size")
                setGamenSize = KanReDt

                '---------------------------------------------
                'KANDATA.MDBの値読込     New
                KanRead("TELNET_Splitter")
                Splitter = CInt(KanReDt)

            End If

            Me.Location =
                New Point(setGamenX, setGamenY)
            ' The size is stored as "width,height". With "1730,530", InStr finds the comma at 5,
            ' so width is Mid(...,1,4)="1730" and height is Mid(...,6)="530". A value with no
            ' comma makes the Mid length -1, which throws and is handled by the Catch.
            Me.Width = CInt(Mid(setGamenSize, 1, InStr(setGamenSize, ",") - 1))
            Me.Height = CInt(Mid(setGamenSize, InStr(setGamenSize, ",") + 1))

            ' The splitter distance sets how tall the upper panel is, in pixels.
            SplitContainer1.SplitterDistance = Splitter
            ' The message box is pinned to a fixed spot and does not follow the stored layout.
            Text_TelnetMSG.Location = New Point(556, 0)

        Catch ex As Exception

            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ErrRight("★　「テルネットメイン画面位置」で次のエラーがありました。（メッセージ済補正不要）" & vbCrLf & _
                     "    setGamenX=[" & setGamenX.ToString _
                        & "]  setGamenY=[" & setGamenY.ToString _
                        & "]  setGamenSize=[" & setGamenSize _
                        & "]  Splitter=[" & Splitter.ToString & "]" & vbCrLf & "    " & ex.Message)


            ' Tells the user which values were in effect when the read failed and how to save a
            ' layout of their own.
            MsgBox(vbCrLf & "環境からの読出しに失敗しましたのでテルネット画面を標準で表示しています。" & vbCrLf & _
                            "　画面左位置＝" & setGamenX & vbCrLf & _
                            "　上からの位置＝" & setGamenY & vbCrLf & _
                            "　画面の大きさ＝" & setGamenSize & vbCrLf & _
                            "　スプリッターの位置（上画面の広さ）＝" & Splitter.ToString & vbCrLf & _
                            "独自の位置に表示したい場合は、テルネット画面の位置、大きさ、スプリッターの調整をしたのち次を実施してください。" & vbCrLf & _
                            "メイン画面のオプション　⇒　画面位置設定　⇒　テルネット画面をクリックします。" & vbCrLf & vbCrLf & vbCrLf & _
                            "※　エラー等で正しく登録が出来ない場合は環境設定が古い可能性がありますので最新の「KANKYOU.TXT」を取り込み、" & vbCrLf & _
                            "　　環境設定画面の中で「KANKYOU.TXTで更新」を実施してください。" & vbCrLf & _
                            "　　最新のテキストはＸＹＺホームページよりダウンロードしてください。" & vbCrLf & vbCrLf & vbCrLf & _
                            "    " & ex.Message)

        End Try


        '-------------------------------------------------------------------------------------
        'フォントサイズ設定（Font_Size)         ③
        '-------------------------------------------------------------------------------------
        Try
            ' Every font uses the shared FontName and changes only in size.
            Text_Indication.Font = New Font(FontName, 14)
            TelNetDataGridView.DefaultCellStyle.Font = New Font(FontName, 13)
            ' Mono draws no cell text in a row lower than the font's line, so the rows follow the font.
            TelNetDataGridView.RowTemplate.Height = TelNetDataGridView.DefaultCellStyle.Font.Height + 6
            NenHamCanDataGridView.DefaultCellStyle.Font = New Font(FontName, 10)
            PedStationDataGridView.DefaultCellStyle.Font = New Font(FontName, 10)
            ' The first column is drawn one point larger than the rest of the station grid.
            PedStationDataGridView.Columns(0).DefaultCellStyle.Font = New Font(FontName, 11)

            Text_TelnetMSG.Font = New Font(FontName, 10)

            But_CAL.Font = New Font(FontName, 12)

            ' Only the exact text "1" ticks the box; an empty or any other value clears it.
            If EnyKanData(6) = "1" Then
                Chec_RP.Checked = True
            Else
                Chec_RP.Checked = False
            End If

            ' Same KanRead then KanReDt order as above.
            KanRead("TEL_Band_Font")
            Combo_FONT.Text = KanReDt

            ' Raising both controls over the others in this order leaves Text_Indication on top
            ' where the two overlap.
            Text_TelnetMSG.BringToFront()
            Text_Indication.BringToFront()

        Catch ex As Exception
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ErrRight("★　「テルネットロード③フォント設定」で次のエラーがありました " & vbCrLf & _
                            "    " & ex.Message)
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
        End Try

        ' In the not-connected state, Load ends here. The club and station loads, timeout
        ' deletion, background worker, Timer_TELNET, DXScape intake and the return of focus to
        ' Main are all skipped.
        If Main.Combo_telnet.Text = "非接続" Then
            Exit Sub
        Else
            '-------------------------------------------------------------------------------------
            'クラブログ、ペディションデータ取り込み
            '-------------------------------------------------------------------------------------
            Try
                ' Both loads share one Try, so an exception in Ent_Club also skips Ent_PED.
                Call Ent_Club()
                Call Ent_PED()

            Catch ex As Exception
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
                ErrRight("★　「クラブログ、ペディションデータ取り込み 」で次のエラーがありました " & vbCrLf & _
                                "    " & ex.Message)
                '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            End Try
        End If

        '-------------------------------------------------------------------------------------
        'テルネットを取り込む      ⑥
        '-------------------------------------------------------------------------------------
        Try
            ' ・タイムアウトデータ削除（テルネット）
            TelnetOvertimeDEL()

            '--------------------------------------------------
            ' テルネットのデータを取り込む
            '--------------------------------------------------
            BackgroundWorker1.RunWorkerAsync()                  ' WWWへスタート　/ HAMCAN作成完了後開始
            ' Polling is enabled right after the background worker is started, so it does not wait
            ' for TimerStart.
            Timer_TELNET.Enabled = True

            ' The count is taken after timed-out rows were deleted. Fewer than 50 remaining rows
            ' triggers the DXScape intake: 49 rows pulls spots, while 50 does not.
            Dim Telcnt As Integer = TelNetBindingSource.Count
            If Telcnt > 0 Then
                TelNetBindingSource.MoveFirst()
            End If

            '---------------------------------------------------------
            'ＤＸＳｃａｐｅスポットを取り込む
            '---------------------------------------------------------
            If Telcnt < 50 Then                         ' DXSCAPEスポット取り込み
                Dxscape_In()
            End If


        Catch ex As Exception
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@
            ErrRight("★　「テルネットロード⑥ＷＷＷ起動」で次のエラーがありました " & vbCrLf & _
                       "    Count=" & TelNetBindingSource.Count & "   " & vbCrLf & _
                       "    " & ex.Message)
            '@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@@

        End Try

        '-------------------------------------------------------------------------------------
        '⑦ カレントをテルネットに設定
        '-------------------------------------------------------------------------------------
        Main.Activate()
        ' Hands focus back to Main's Text_CAL, so keyboard input goes to the main form once the
        ' telnet window is up.
        Main.Text_CAL.Focus()

    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so the one-second sleep delays only the completion event and leaves
    ''' the UI free.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) _
                             Handles BackgroundWorker1.DoWork

        System.Threading.Thread.Sleep(New TimeSpan(0, 0, 1))

    End Sub
    ''' <summary>
    ''' Because the worker was started from the UI thread, this completion handler runs back on the
    ''' UI thread. TimerStart therefore runs there about one second after RunWorkerAsync.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) _
                                Handles BackgroundWorker1.RunWorkerCompleted

        ' This is the only place in this code that calls TimerStart, so it always waits for the
        ' worker to finish.
        TimerStart()

    End Sub

End Class
