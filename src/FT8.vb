' Shows decoded FT8 traffic in a text box and lets the user click a callsign or grid locator in it
' to send that token to the main logging window, with short help and result messages shown in an
' overlay box. Window size, position, font size and sort choice are read through KanRead into the
' shared KanReDt at load, and written back through KanEdit on change or close. FormOnOff(16) is
' set to "1" at the end of FT8_Load and cleared on closing, and handlers that must not act during
' setup return while it is empty. Overlay messages go through Text_MainMsgData, which raises
' Text_HelpBox over the data box and arms Timer_Msg; the timer tick, or leaving a hovered control,
' puts the data box back on top. Other buttons save and clear the display, open an editor for the
' wanted lists, search the month's all-traffic file for closing exchanges, and open chosen log
' files in an external editor.
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Net.Sockets
Partial Friend Class FT8

    Public Property JTDXFunctions As Object

#Region "---FT_データ表示画面 (Load時の処理) -------------------------------------------------"
    '
    ' Load時の処理
    '
    Private Sub FT8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' These defaults only appear in the error text when reading fails; the form's size and
        ' place are set from the stored values below, not from these numbers.
        Dim setGamenX As Integer = 0
        Dim setGamenY As Integer = 0
        Dim setGamenH As Integer = 380
        Dim setGamenW As Integer = 1000
        Dim MsgFont As Integer = 12

        Try
            ''' デコードしたフォント調査・設定
            Call KanRead("FtFont")
            ' KanRead leaves its result in the shared KanReDt, so each value is taken from it at
            ' once, before the next KanRead call.
            MsgFont = KanReDt
            ' The stored size is kept as combo text and turned into the display font with CInt
            ' further down, so a non-numeric stored value throws there and ends in the catch
            ' below.
            Combo_font.Text = KanReDt

            ' Manual start position is needed so that the Location set further down is used
            ' instead of a position chosen by the system.
            Me.StartPosition = FormStartPosition.Manual

            '終了時にどさくさに紛れて非表示にする
            Text_HelpBox.SendToBack()

            ' テレネット（メイン画面）の［Chec_DispReverse］がチェックならば反転表示を行う。
            If Telnet.Chec_DispReverse.Checked = True Then
                ' Follows the reverse-display choice of the main telnet window; the two color
                ' pairs are fixed, not stored settings.
                Text_DispData.ForeColor = System.Drawing.Color.White
                Text_DispData.BackColor = System.Drawing.Color.Black
            Else
                Text_DispData.ForeColor = System.Drawing.Color.Black
                Text_DispData.BackColor = System.Drawing.Color.FloralWhite
            End If

            '
            ' 画面サイズ、場所の設定
            '
            Call KanRead("FtMsgGamn_X")
            setGamenX = KanReDt
            Call KanRead("FtMsgGamn_Y")
            setGamenY = KanReDt
            Call KanRead("FtMsgGamn_HW")
            ' The pair is stored as "height, width" by the closing handler, e.g. "380, 1000": the
            ' text before the comma gives 380 and the text after it gives " 1000", both converted
            ' to Integer implicitly. With no comma InStr returns 0, Mid gets a length of -1 and
            ' throws, and the size is left unset.
            setGamenH = Mid(KanReDt, 1, (InStr(KanReDt, ",") - 1))
            setGamenW = Mid(KanReDt, (InStr(KanReDt, ",") + 1))

            Me.Width = setGamenW
            Me.Height = setGamenH

            Me.Location = New Point(setGamenX, setGamenY)
            ' The display font is always bold, at the size held in the combo box.
            Text_DispData.Font = New Font(FontName, CInt(Combo_font.Text), FontStyle.Bold)
            Text_DispData.Text = "上の「ヘルプ表示」にマウス通過 ⇒ 説明表示" & vbCrLf & "'--------------------------------------------------"

            '
            '   -1  ＊＊＊ FT8 ソート ＊＊＊
            '
            Call KanRead("FtSort")
            ' Only "0" leaves the box unchecked; any other stored value, including an empty one,
            ' checks it. If this changes the box state, its change handler writes the matching
            ' value back.
            If KanReDt = "0" Then
                Check_FtSort.Checked = False
            Else
                Check_FtSort.Checked = True
            End If

        Catch ex As Exception
            ' The current locals are put into the message so that a bad stored value can be seen
            ' from the text.
            Call ErrRight("★　「開始時の処理」で次のエラーがありました。 setGamenX=[" & setGamenX & "]   setGamenY=[" & setGamenY & "]" &
                          "   setGamenH=[" & setGamenH & "]   setGamenW=[" & setGamenW & "]   MsgFont=[" & MsgFont & "]  " & vbCrLf & "    " & ex.Message)
        End Try

        ' Marks the window as open only after setup, even when the try block failed, so Check_Top
        ' and resize events raised while loading are ignored.
        FormOnOff(16) = "1"
        Beep()

    End Sub

#End Region

#Region "---FT (最前面表示の切替) ----------------------------------------------------------------"
    '
    '
    '
    Private Sub Check_Top_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Top.CheckedChanged

        ' Returns while the form is still loading or after it has been closed, when the open flag
        ' is empty.
        If Len(FormOnOff(16)) < 1 Then Return

        If Check_Top.Checked = True Then
            Me.TopMost = True
            ' The arguments are the message, its display time in milliseconds and the help box
            ' height in pixels.
            Text_MainMsgData("トップ表示に設定しました。", 3000, 42)
        Else
            Me.TopMost = False
            Text_MainMsgData("通常表示に設定しました。", 3000, 42)
        End If

        Beep()
    End Sub

#End Region

#Region "---FT (画面終了時の処理) ----------------------------------------------------------------"
    '
    ' FT画面 Closed時の処理
    '
    Friend Sub FT_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing

        Try

            ''' 画面サイズ、場所の記録

            Dim pos As String = Me.Size.Height.ToString & ", " & Me.Size.Width.ToString

            ''' 画面サイズ、場所の記録
            Call KanEdit(Me.Location.X, "FtMsgGamn_X", "1", "")
            Call KanEdit(Me.Location.Y, "FtMsgGamn_Y", "1", "")
            ' Height goes first and width second, joined by a comma and space, which is the order
            ' and format FT8_Load parses back.
            Call KanEdit(pos, "FtMsgGamn_HW", "1", "")

            '
            ' 終了時にボタン表示
            '
            Telnet.But_DigtalNew.Text = "ＦＴ画面"     ' ＦＴ画面の文字表示
            ' Clearing the open flag makes Check_Top and resize events ignored until the next
            ' load.
            FormOnOff(16) = ""

            Me.Hide()

        Catch ex As Exception
            Call ErrRight("★　「ＦＴ　終了時の処理」で次のエラーがありました。" & vbCrLf & "    " & ex.Message)
        End Try

        Beep()

    End Sub
#End Region

#Region "---FT ( 表示データのクリック ) ------------------------------------------------------"

    Private Sub Text_DispData_Click(sender As Object, e As EventArgs) Handles Text_DispData.Click

        FtInput_JobNo = ""

        '
        '   カーソル位置と行頭の位置を取得する。
        '
        Dim CaretPosition As Integer = Text_DispData.SelectionStart + Text_DispData.SelectionLength
        Dim LineNo As Integer = Text_DispData.GetLineFromCharIndex(CaretPosition) + 1
        ' 行頭は文字から求める（Mono の GetLineFromCharIndex は行を１から数えるため）
        Dim LineT As Integer = InStrRev(Mid(Text_DispData.Text, 1, CaretPosition), vbLf)
        ' LineT is the 1-based position of the last line feed before the caret, or 0 on the first
        ' line; read as a 0-based index it is the first character of the caret's line.
        Dim strSel As String = ""
        Dim strKCall As String = ""
        Dim strAll As String = ""

        '
        ' 選択範囲のコールサインを判定する。
        '
        Try
            Dim Dst As String = ""
            If CaretPosition < 20 Then
                Dst = Mid(Text_DispData.Text, 3, CaretPosition + 10)
            Else
                Dst = Mid(Text_DispData.Text, CaretPosition - 20, CaretPosition + 10)
            End If

            Main.Junbi_Work_CLS()    'WorkClear

            ' 選択欄を最初からサーチ
            '
            '   例：FT8 表示 =>   CQ [コールサイン] RG28        -R FK     ( 2)-D-:14.JT65<GL>: 
            '   例　グリッドの場所をクリックすると "RG28        -R" となる。
            '                                ↑選択
            '

            Text_DispData.SelectionStart = LineT
            ' Highlights the first 36 characters of the clicked line, the same window that strSel
            ' is cut from next.
            Text_DispData.SelectionLength = 36

            ' 選択文字でなく本文から取る（Mono はクリック後の２回目の選択で SelectedText が空になる）
            strSel = UCase(Mid(Text_DispData.Text, LineT + 1, 36))
            ' strAll keeps the whole 36-character window for the separator-line test, while strSel
            ' is narrowed down to one token.
            strAll = strSel
            Dim HeadB As String = ""
            Dim WorkStr As String = ""

            '
            ' 左側の抽出
            '
            If (CaretPosition - LineT) < 1 Then
                ' HeadB holds the part of the clicked token left of the caret; a single space
                ' stands for nothing there, e.g. a click on the first character of a word, and the
                ' later Trim removes it.
                HeadB = " "
            ElseIf Mid(strSel, (CaretPosition - LineT), 1) = " " Then
                HeadB = " "
            Else
                HeadB = Trim(Mid(strSel, 1, (CaretPosition - LineT)))
            End If

            '
            '   右側の抽出
            '
            WorkStr = Mid(strSel, (CaretPosition - LineT + 1))
            ' Takes the text from the caret up to the next space; when the token runs to the end
            ' of the 36-character window there is no space, InStr gives 0 and the right part
            ' becomes empty.
            WorkStr = Trim(Mid(WorkStr, 1, (InStr(WorkStr, " "))))

            '
            ' 一応両方とも文字列であるがチェック
            '
            ' "FT CQ [コール1] [コール2] OP40       -R QM " の場合、 [コール1]が先、-R -12のような場合は後ろを選択とする。
            '  = 左と右を判定する
            '        （右を優先）
            '
            If InStr(HeadB, " ") > 0 Then
                ' Keeps only the last word of the left part, the one touching the caret.
                HeadB = Trim(Mid(HeadB, (InStrRev(HeadB, " "))))
            End If

            If InStr(WorkStr, " ") > 0 Then
                WorkStr = Trim(Mid(WorkStr, 1, (InStr(WorkStr, " "))))
            End If

            ' For a line "CQ QQ1ABC AB12" clicked just before "1", the caret is 5 characters into
            ' the line, the left part "CQ QQ" reduces to "QQ", the right part is "1ABC", and
            ' strSel becomes "QQ1ABC".
            strSel = HeadB & WorkStr

            ' "CQ"　似た　そのも" - R   "などを完全にオミット
            strSel = Replace(strSel, "<...>", "")    '画面表示がカットされたもの

            '
            ' 文字列を判定
            '    プリフィックスの場合⇒グリッド取込
            '
            strKCall = " " & strSel & " "
            ' A 4-character token of two letters and two digits, such as "AB12", is taken as a
            ' grid locator; RR73 has the same shape, so it is excluded by name.
            If Len(strSel) = 4 AndAlso
                                     (InStr(strSel, "RR73") < 1) AndAlso
                                     (System.Text.RegularExpressions.Regex.IsMatch(strKCall, " [A-Z]{2}\d\d ")) Then
                Call Main.KensakuJunbi1()     '部分クリアー
                Main.Text_GL.Text = strSel
                ' Filters the main log to records whose GL starts with the locator, e.g. GL LIKE
                ' 'AB12*'. With no hit the filter is removed again so the main list is not left
                ' empty, and the locator is announced as new.
                Main.HAMLOGBindingSource.Filter = "GL LIKE '" & Trim(Main.Text_GL.Text) & "*'"
                If Main.HAMLOGBindingSource.Count < 1 Then
                    Main.HAMLOGBindingSource.RemoveFilter()
                    Text_MainMsgData("[" & strSel & "] はニューグリッドです。", 3000, 22)
                    Call Voice("未登録グリッド")
                Else
                    Text_MainMsgData("[" & strSel & "] をメイン画面（グリッド）へコピーし、検索しました。", 3000, 22)
                    My.Computer.Audio.Play("c:\windows\media\" & JALVOLIN.Sound(10), AudioPlayMode.Background)
                End If
                ' Grid clicks end here; only callsign-like tokens go on to the import step below.
                Return
            End If

            ''' 条件　記号C,<>X だけ取り込むことが出来るように選択は出来るとして、
            ' （1）   >CQ > [ コールサイン ]
            '                ↑こんなときと
            ' （2）   >1   WL  ARI( 1) FA-A： <コールサイン> コールサイン R+01-1 ▼
            '                                ↑こんなときは取り込まない

            If Not (InStr(strSel, " ") <= 0 AndAlso
                                    Len(Trim(strSel)) >= 1 AndAlso
                                    (InStr(strKCall, " CQ ") <= 0) AndAlso
                                    (InStr(strKCall, " DX ") <= 0) AndAlso
                                    (InStr(strKCall, " QR ") <= 0) AndAlso
                                    (InStr(strKCall, " R ") <= 0) AndAlso
                                    (InStr(strKCall, " - ") <= 0) AndAlso
                                    (InStr(strKCall, " -R ") <= 0) AndAlso
                                    (InStr(strAll, "====") <= 0) AndAlso
                                    (InStr(strKCall, " M ") <= 0) AndAlso
                                    (InStr(strKCall, " * ") <= 0) AndAlso
                                    (InStr(strKCall, " ﾚ ") <= 0) AndAlso
                                    (InStr(strKCall, " $ ") <= 0) AndAlso
                                    (InStr(strKCall, " 73 ") <= 0) AndAlso
                                    (InStr(strKCall, " R73 ") <= 0) AndAlso
                                    (InStr(strKCall, " RRR ") <= 0) AndAlso
                                    (Not (System.Text.RegularExpressions.Regex.IsMatch(strSel, "[\+]\d{2}"))) AndAlso
                                    (Not (System.Text.RegularExpressions.Regex.IsMatch(strSel, "[\-]\d{2}")))) OrElse
                System.Text.RegularExpressions.Regex.IsMatch(strSel, "[A-Z]{2}\d\d[ ]") Then

                ' Reached when the token is empty or still holds a space, is a message word such
                ' as CQ, DX, R, 73, R73 or RRR, is one of the one-character marks of the symbol
                ' column, looks like a signed two-digit report such as +05 or -12, or when the
                ' line is a separator containing "====".
                Text_MainMsgData("[" & strSel & "] ： 正しくない場所を選択しています。" & vbCrLf & vbCrLf &
                                "［コールサイン］or［プリフィックス］部分をクリックしてください。", 5000, 62)
                My.Computer.Audio.Play("c:\windows\media\" & JALVOLIN.Sound(10), AudioPlayMode.Background)
                Return
            End If

        Catch ex As Exception
            '
            ' 選択部分が何もないときは、何もしない。
            '
            Text_MainMsgData("正しくない場所を選択しています。" & vbCrLf & vbCrLf & "コールサイン部分をクリックしてください。", 5000, 62)
        End Try

        '
        ' 取り込みと検索
        '
        Try
            ' The flag in KyouyuDT(1) is set before CallKensaku so that the search sees it.
            Main.Text_CAL.Text = strSel      ' 選択取込
            KyouyuDT(1) = "1"             ' グリッドは、強制入力モード
            Main.CallKensaku()            ' コールサイン検索

            ' クリップボードへコピーする
            My.Computer.Clipboard.Clear()
            ' The clipboard is cleared first; SetText throws on an empty string, which ends in the
            ' failure message below.
            My.Computer.Clipboard.SetText(strSel)

            Text_MainMsgData("[" & strSel & "] をメイン画面 & クリックボードへコピーしました。。", 3000, 22)

        Catch ex As Exception
            Text_MainMsgData("コール－サイン取り込みに失敗しました。", 5000, 42)
        End Try

        ' The sound plays whether the import succeeded or failed.
        My.Computer.Audio.Play("c:\windows\media\" & JALVOLIN.Sound(10), AudioPlayMode.Background)

    End Sub

#End Region

#Region "---FT (メッセージ トップ表示) -----------------------------------------------------"

    '
    ' メッセージトップ表示
    '
    Friend Sub Text_MainMsgData(ByVal Dt As String, ByVal Ti As Integer, ByVal Hi As Integer)

        Try
            ' Taken when the text is empty or the height or time is zero; the help box is raised
            ' at 62 px and disabled, and Timer_Msg is not armed on this path.
            If Not (Len(Dt) >= 1 AndAlso Hi <> 0) OrElse Ti = 0 Then
                ' 表示内容・表示行数・表示時間のいずれかが無い場合
                Text_HelpBox.BringToFront()
                Text_HelpBox.Height = 62
                Text_HelpBox.Enabled = False
                Text_HelpBox.Height = 62
                Return
            End If

            '
            ' メッセージデータの取り込みと時間設定ON
            '
            Text_HelpBox.Height = 0
            ' The height is dropped to 0 while the text changes and set to Hi afterwards; e.g.
            ' 3000 and 42 give a 42 px box shown for 3 seconds.
            Text_HelpBox.Text = Dt
            ' Interval is in milliseconds; the tick handler disables the timer again, so each call
            ' gives one timed display.
            Timer_Msg.Enabled = True
            Timer_Msg.Interval = Ti
            Text_HelpBox.Height = Hi
            ' 高さ０の間は前面化が効かない（Mono）ので、高さを戻してから前面へ
            Text_HelpBox.BringToFront()
        Catch ex As Exception
            Text_MainMsgData("トップ表示に設定しました。", 3000, 42)
            Tbox.Msg1("メッセージトップ表示" & vbCrLf & "    " & ex.Message)
        End Try

    End Sub

#Region "---ヘルプ表示時間 (Tickの処理) --------------------------------------------------"
    '
    '　文字消去
    '
    Private Sub Timer_Msg_Tick(sender As Object, e As EventArgs) Handles Timer_Msg.Tick

        ' メッセージを消す
        Text_DispData.BringToFront()      ' データ表部分をTop
        ' Raising the data box is what hides the help box; stopping the timer keeps the tick from
        ' firing again for the same message.
        Timer_Msg.Enabled = False

    End Sub

#End Region

#End Region

#Region "---(画面ヘルプ) ------------------------------------------------------------------------"

#Region "---Ｐ クリア -------------------------------------------------------------"

    Private Sub But_Pcls_MouseEnter(sender As Object, e As EventArgs)
        Text_MainMsgData("左に入力した内容をクリアーします。", 20000, 62)
    End Sub

#End Region

#End Region

#Region "---CLSボタンがクリックされたときの処理"

    Private Sub But_Cls_Click(sender As Object, e As EventArgs) Handles But_Cls.Click
        ' Overwrites MSG.TXT under the main directory with the current display in Shift_JIS before
        ' anything is cleared; leaving Using closes the writer, so the file is complete before the
        ' text box is emptied.
        Using sw As New StreamWriter(JALVOLIN_MainDir & "\MSG.TXT", False, System.Text.Encoding.GetEncoding("shift_jis"))
            ' StreamWriterオブジェクトの作成
            sw.WriteLine(Text_DispData.Text)    ' 書き込む
        End Using

        Text_DispData.Text = ""
        ' The telnet window's DispMemory is emptied along with the display.
        Telnet.DispMemory = ""
    End Sub

#End Region

#Region "---FT ( ＦＴ マニアル ) -----------------------------------------------------"
    Private Sub But_Manial_Click(sender As Object, e As EventArgs) Handles But_Manial.Click

        Call FlushDNS()

        '
        ' URL へ Attach
        '
        Using p As New Process()

            ' Starting a process on a document address hands it to the system's default handler;
            ' Using disposes only the Process object, not the viewer it opens.
            p.StartInfo.FileName = "https://docs.example/ftlog/FT8-JT65.pdf"
            p.Start()

        End Using

    End Sub

#End Region

    Private Sub FT8_SizeChanged(sender As Object, e As EventArgs) Handles Text_DispData.SizeChanged

        ' Ignored until FT8_Load has finished, and again after closing.
        If FormOnOff(16) = "" Then Return

        '
        ' 画面を大きくしてもカーソル行を表示
        '
        Text_DispData.ScrollToCaret()
        Text_DispData.SelectionStart = Text_DispData.Text.Length - Text_DispData.Text.Length

    End Sub

    Private Sub But_CalDel_Click(sender As Object, e As EventArgs) Handles But_CalDel.Click

        '
        ' 検索局を表示する。
        '
        Call Main.KensakuJunbi1()
        ' The caption "検索局" is what But_cal_chk_Click treats as no station filter; any other
        ' caption text is used as the search string there.
        But_CalDel.Text = "検索局"

    End Sub

    Private Sub But_WantedPre_Click(sender As Object, e As EventArgs) Handles But_WantedPre.Click

        FreeBox.Show()
        FreeBox.Text_Msg.Text = "ウォンテットプリフィックスを表示しています。" & vbCrLf &
                                "データを修正してから登録ボタンで登録してください。" & vbCrLf &
                                "中止する場合は、中止ボタンをクリックしてください。" & vbCrLf &
                                "各コールサインの間の区切りは半角のスペースです。" & vbCrLf &
                                "記号等は入れないでください。（255バイトまで記入出来ます。）"
        ' Label_Job carries the job name "WantedPre" alongside the text shown for editing.
        FreeBox.Label_Job.Text = "WantedPre"
        ' One Replace pass turns each pair of spaces into one, so three spaces in a row become
        ' two; the prefix list is upper-cased here, while the callsign list in the next handler is
        ' not.
        FreeBox.Text_Data.Text = UCase(Replace(k_WantedPre, "  ", " "))

    End Sub

    Private Sub But_WantedCal_Click(sender As Object, e As EventArgs) Handles But_WantedCal.Click

        FreeBox.Show()
        FreeBox.Text_Msg.Text = "ウォンテット局を表示しています。" & vbCrLf &
                                "データを修正してから登録ボタンで登録してください。" & vbCrLf &
                                "中止する場合は、中止ボタンをクリックしてください。" & vbCrLf &
                                "各コールサインの間の区切りは半角のスペースです。" & vbCrLf &
                                "記号等は入れないでください。（255バイトまで記入出来ます。）"
        ' Same flow as the prefix button, with the job name "Wanted" and the callsign list
        ' k_Wanted1.
        FreeBox.Label_Job.Text = "Wanted"
        FreeBox.Text_Data.Text = Replace(k_Wanted1, "  ", " ")

    End Sub

    Private Sub But_cal_chk_Click(sender As Object, e As EventArgs) Handles But_cal_chk.Click

        '
        ' FT8 RR73　チェック
        '
        Dim FileName As String = Telnet.Combo_KenFile.Text
        ' This month's file name in the form yyyyMM_All.TXT; every occurrence of it in the
        ' configured path is removed before the existence check, with a case-sensitive match.
        Dim YesDt As String = Format(Now, "yyyyMM") & "_All.TXT"
        FileName = Replace(FileName, YesDt, "")
        '
        ' プロジェクトデータ内のＡＬＬ.TXTを読み込む
        '
        If Not File.Exists(FileName) Then
            Tbox.Msg1(FileName & "　が見つかりませんでした。" & vbCrLf & "テルネットのオプション（FtOpt）内の［検索対象場所］にＪＴＤＸ等のファイルの場所を記入してください。" & vbCrLf &
                "記入例：C:\Users\user\AppData\Local\JTDX\202405_ALL.TXT")
            Return
        End If

        Dim WorkText As String = ""
        Dim WorkDt As String = ""
        Dim words As String()
        Dim CntLine As Integer

        Try
            '
            ' ALL.TXTの内容から該当行を検索して表示する。
            '
            ' バイナリで読み込んでSJISに変換すれば速いらしい（文字化けするので従わない）
            ' Microsoft.VisualBasic.FileIO にも同様のことのようだがエラーになる）
            '
            words = File.ReadAllLines(FileName)
            ' Walks the lines from last to first, so the newest come first and the count limit
            ' keeps the most recent ones.
            For intI As Integer = words.Length - 1 To 0 Step -1

                ' Keeps only lines containing RR73, a standalone 73 or an R- report; all others
                ' are skipped before counting.
                If words(intI).Contains("RR73") OrElse
                    words(intI).Contains(" 73 ") OrElse
                    words(intI).Contains(" R-") Then
                    ' OK
                Else
                    ' ＮＧ
                    Continue For
                End If

                WorkDt = Trim(words(intI)) & vbCrLf

                ' With the caption "検索局" every kept line is used; otherwise the caption text must
                ' appear in the trimmed line.
                If (But_CalDel.Text = "検索局" OrElse
                                (InStr(WorkDt, But_CalDel.Text) > 0)) Then   ' 交信局＝オールクリアー

                    WorkText = WorkText & words(intI) & vbCrLf
                    CntLine += 1

                End If

                ' The test is > 50, so with Chec_Kensuu off the loop stops once 51 lines are
                ' collected; with it on, the whole file is scanned.
                If CntLine > 50 AndAlso Chec_Kensuu.Checked = False Then
                    Exit For
                End If

            Next

            If Len(WorkText) < 1 Then
                ' An empty result is only announced by voice, and no box is shown.
                Call Voice("検索結果は有りません")
            Else
                ' The box height is 18 px per line (the 12 pt font's line, as in the help) plus 12.
                ' For example, 3 lines give 66 px, shown for 30 s.
                Text_MainMsgData(WorkText, 30000, CntLine * 18 + 12)
            End If

        Catch ex As Exception
            MsgBox("ＪＴＤＸの［YYYYMM_ALL.TXT］からの検索に失敗しました。検索文字＝" & But_CalDel.Text & vbCrLf & vbCrLf & "    " & ex.Message)
            Return
        End Try

    End Sub

    Private Sub Check_FtSort_CheckedChanged(sender As Object, e As EventArgs) Handles Check_FtSort.CheckedChanged

        ' ＪＴＤＸ受信ソート
        If Check_FtSort.Checked = False Then
            ' Stores "0" or "1" under FtSort, the key FT8_Load reads to restore the box.
            Call KanEdit("0", "FtSort", "1", "")
        Else
            Call KanEdit("1", "FtSort", "1", "")
        End If

    End Sub

    Private Sub Combo_font_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_font.SelectedIndexChanged

        ' Saves the text as shown; in this form the display font is built from it only in
        ' FT8_Load, through CInt.
        Call KanEdit(Combo_font.Text, "FtFont", "1", "")

    End Sub

    Private Sub But_Kensaku_Click(sender As Object, e As EventArgs) Handles But_Kensaku.Click

        Dim Dst As String = ""

        Try

            ' Each choice maps to a fixed file under the user's local application data folder; the
            ' month log uses the current year and month.
            If Combo_Text.Text = "WSJTX.LOG" Then
                ' ＦＴ8ファイルからの取込
                Telnet.Text_TelnetMSG.Text = "Radio_log1 is created" & vbCrLf & Telnet.Text_TelnetMSG.Text
                Dst = Environment.ExpandEnvironmentVariables("%USERPROFILE%\AppData\Local\JTDX\wsjtx.log")

            ElseIf Combo_Text.Text = "年月_ALL.TXT" Then
                ' ＦＴ8ファイルからの取込
                Dim DtNow As DateTime = DateTime.Now
                Dim yyyymmNow As String = DtNow.ToString("yyyyMM")
                Dst = Environment.ExpandEnvironmentVariables("%USERPROFILE%\AppData\Local\JTDX\" & yyyymmNow & "_ALL.txt")

            ElseIf Combo_Text.Text = "CALL3.TXT" Then

                '
                ' Tools [CALL3.TXT]
                '
                Dst = Environment.ExpandEnvironmentVariables("%USERPROFILE%\AppData\Local\JTDX\CALL3.TXT")

            ElseIf Combo_Text.Text = "LOTW-USER-ACTIVITY.CSV" Then

                '
                ' Tools [LOTW-USER-ACTIVITY.CSV]
                '
                Dst = Environment.ExpandEnvironmentVariables("%USERPROFILE%\AppData\Local\JTDX\lotw-user-activity.csv")

            Else
                MsgBox("コンボボックスの内容を選択してください。")
                Return
            End If

            ' Opening a reader first makes a missing or unreadable file throw here, so the editor
            ' is only started for a file that could be opened; the reader reads nothing and is
            ' closed on leaving Using.
            Using sr As New StreamReader(Dst, System.Text.Encoding.GetEncoding("Shift-JIS"))

                System.Diagnostics.Process.Start("notepad.exe", Dst)

            End Using

        Catch ex As Exception
            ' The path is included so the message shows which file failed.
            MsgBox(Dst & " 表示に失敗しました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        End Try

    End Sub

    Private Sub Label_Help_MouseLeave(sender As Object, e As EventArgs) Handles Label_Help.MouseLeave, Chec_Kensuu.MouseLeave, Check_FtSort.MouseLeave, But_Manial.MouseLeave, But_CalDel.MouseLeave, But_cal_chk.MouseLeave, Combo_Text.MouseLeave, But_Kensaku.MouseLeave, Combo_font.MouseLeave, But_WantedCal.MouseLeave, But_Cls.MouseLeave, Check_Top.MouseLeave, But_WantedPre.MouseLeave, But_WantedCal.MouseLeave


        ' Leaving any control that shows help hides it at once instead of waiting for Timer_Msg.
        Text_DispData.BringToFront()      ' データ表部分をTop
        Timer_Msg.Enabled = False

    End Sub


    Private Sub FT8_MouseEnter(sender As Object, e As EventArgs) Handles Label_Help.MouseEnter, Chec_Kensuu.MouseEnter, Check_FtSort.MouseEnter, But_Manial.MouseEnter, But_CalDel.MouseEnter, But_cal_chk.MouseEnter, Combo_Text.MouseEnter, But_Kensaku.MouseEnter, Combo_font.MouseEnter, But_Cls.MouseEnter, Check_Top.MouseEnter, But_WantedPre.MouseEnter, But_WantedCal.MouseEnter

        Dim Dtt As String = ""
        Dim Ln As Integer

        ' The hovered control's Name picks the help text to show.
        Select Case CType(sender, Control).Name

            Case "But_Kensaku"
                Dtt = "ノートパットで選択したファイルの内容を表示" & vbCrLf &
                      "上のコンボボックスで選択した内容を表示します。" & vbCrLf &
                      "環境へは登録しませんので使用の都度項目を設定してください。"

            Case "Combo_Text"
                Dtt = "表示したいファイルを選択します。" & vbCrLf &
                      "下のボタンでそのファイルを表示してください。" & vbCrLf &
                      "（ノートパットで表示：もし、編集した後は、極力書き込まないようにしてください。）"

            Case "Combo_font"
                Dtt = "デコードしたフォントの大きさを変更します。" & vbCrLf &
                      "　（フォントは「１０～１４」でお使いください。）" & vbCrLf &
                      "　※　設定フォントでゴシック（太字）になります。" & vbCrLf & vbCrLf &
                      "　★★★　フォントの大きさに適応するにはＢＧＡＬＯＧの再起動が必要　★★★"
            Case "Check_Mord"
                Dtt = "［モードの違い］のアナウンスを停止します。" & vbCrLf &
                      "ＯＮ＝音声停止" & vbCrLf &
                      "環境に登録を行いませんので停止したい都度チェックしてください。"

            Case "But_Manial"
                Dtt = "ＦＴ画面のマニアルをＮＷ経由で表示します。" & vbCrLf &
                      "簡易マニアル　⇓" & vbCrLf &
                      "　　［ヘルプ表示］の文字へのマウス通過"

            Case "Check_Top"
                Dtt = "［レ］チェックＯＮで画面を最前面に表示します。" & vbCrLf &
                      "環境へは登録しませんので必要の都度設定してください。"

            Case "Check_FtSort"
                Dtt = "ソート選択" & vbCrLf &
                      "　□＝降順" & vbCrLf &
                      "　レ＝昇順" & vbCrLf & vbCrLf &
                      "※　ＪＴＤＸのソート方法の次の場所の設定と合わせる必要が有ります。" & vbCrLf &
                      "　例：設定 ⇒ 全般 ⇒ 「レ　最新の受信局を上部に表示し下にスクロール」" & vbCrLf & vbCrLf &
                      "※　ＷＳＪＴは現在、この設定が作成中のようで不安定のため非対応です。" & vbCrLf &
                      "　　ＯＦＦで使用してください。"

            Case "Chec_Kensuu"
                Dtt = "チェック表示件数" & vbCrLf &
                      "ＯＦＦ　＝　直近５０件" & vbCrLf &
                      "ＯＮ　　＝　全て"

            Case "But_cal_chk"
                Dtt = "左のボタンによる検索（文字を確認）" & vbCrLf &
                      "    　検索局：全ての［ＲＲ７３］を表示" & vbCrLf &
                      "    　ＤＸ局：その局の［ＲＲ７３］を表示" & vbCrLf & vbCrLf &
                      "    ※　その局が送った相手の周波数が確認できます。" & vbCrLf & vbCrLf &
                      "使用するにあたっての注意事項" & vbCrLf &
                      "　これを利用するには「ＪＴＤＸ等」の設定で、ＡＬＬ．ＴＸＴへの" & vbCrLf &
                      "　レコーディングを［チェックＯＮ］にして表示するように設定して" & vbCrLf &
                      "　おく必要が有ります。"

            Case "But_CalDel"
                Dtt = "表示（メイン画面）の入力準備を実行しクリアします。" & vbCrLf &
                      "表示コールサインは先頭の記号欄に［＊］付きで表示します。"

            Case "But_WantedPre"
                Dtt = "［ウォンテット プリフィックス登録］を表示しています。" & vbCrLf & vbCrLf & k_WantedPre & vbCrLf & vbCrLf &
                      "環境設定に登録しているプリフィックスが表示されています。" & vbCrLf &
                      "ここ［ｳｫﾝﾃｯﾄ Pre］ボタンをクリックで［修正］が実施可能" & vbCrLf &
                      "登録のプリフィックス局が有るとこの画面、テルネット画面に記号付きで表示されます。" & vbCrLf &
                      "（MAX登録容量）: 250 ﾊﾞｲﾄ""［ウォンテット プリフィックス登録］を表示しています。" & vbCrLf & vbCrLf & k_WantedPre & vbCrLf & vbCrLf &
                      "環境設定に登録しているプリフィックスが表示されています。" & vbCrLf &
                      "ここ［ｳｫﾝﾃｯﾄ Pre］ボタンをクリックで［修正］が実施可能" & vbCrLf &
                      "登録のプリフィックス局が有るとこの画面、テルネット画面に記号付きで表示されます。" & vbCrLf &
                      "（MAX登録容量）: 250 ﾊﾞｲﾄ"

            Case "But_WantedCal"
                ' The current wanted lists are inserted when the mouse enters, so the help shows
                ' their present values.
                Dtt = "「ウォンテット コールサイン（環境設定[Wanted]登録局）］" & vbCrLf & k_Wanted1 & vbCrLf & vbCrLf &
                      "環境設定（Wanted2:固定表示：環境設定内で表示してください。）" & vbCrLf & k_Wanted2 & vbCrLf & vbCrLf &
                      "ここ［ｳｫﾝﾃｯﾄ Call］ボタンをクリックで「環境設定[Wanted]の修正画面］が表示されます。" & vbCrLf &
                      "修正後［書込］ボタンにより環境設定の内容を更新します。" & vbCrLf &
                      "登録の局が有るとこの画面、テルネット画面に記号付きで表示されます。" & vbCrLf &
                      "（MAX登録容量：250 ﾊﾞｲﾄ）"

            Case "But_Cls"
                Dtt = "取込済のＦＴ８表示データを削除" & vbCrLf &
                      "・　ＭＳＧ．ＴＸＴに削除前の内容を書き込みます。" & vbCrLf & vbCrLf &
                      "右のチェックボックスにチェック（ＯＮ）があれば、" & vbCrLf &
                      "周波数変更時に自動的にクリアーされます。" & vbCrLf &
                      "クリアーしたくない場合はＯＦＦに設定してください。"

            Case "Label_Help"
                Dtt = "画面ヘルプ（左から）" & vbCrLf &
                      "----- サンプル例 -------------------------------------" & vbCrLf &
                      "     CQ FK8GX RG28        -R FK     ( 2)-D-:14.JT65<GL>: " & vbCrLf &
                      "記号 メッセージ　　　　 年間 PRG    (回)DXCC|ﾊﾞﾝﾄﾍﾞﾂQSO" & vbCrLf &
                      "------------------------------------------------------" & vbCrLf &
                      "         取込時間           周波数" & vbCrLf &
                      "===== Time = 45 : 00 ===== Frq = 14. =======================" & vbCrLf &
                      "記号 左から4バイト（4バイト超えの場合は4バイトまで表示）" & vbCrLf &
                      "C　：　クラブログ登録局" & vbCrLf &
                      "P　：　ペディション登録局" & vbCrLf &
                      "W　：　ウォンテット登録局" & vbCrLf &
                      "<　：　ウォンテット登録局が呼ばれている" & vbCrLf &
                      "#　：　ウォンテットカントリー登録局" & vbCrLf &
                      "M　：　自局のコールサイン表示" & vbCrLf &
                      "-D-：　デュープ（交信済）" & vbCrLf &
                      "*　：　メイン画面コールサイン欄記載局" & vbCrLf &
                      "ﾚ　：　［局 or 登録ﾌﾟﾘﾌｨｯｸｽ］登録" & vbCrLf &
                      "$　：　年間ニューでバンド未交信局" & vbCrLf &
                      "L　：　ＬＯＴＷ登録局(オプション表示)" & vbCrLf &
                      "--------------------------------------------------------" & vbCrLf &
                      "本文　:　CQ FK8GX RG28　：　Message = UDP取込内容" & vbCrLf &
                      "--------------------------------------------------------" & vbCrLf &
                      "（2ﾊﾞｲﾄ左側）＝ オールバンドでの年間ＱＳＯ" & vbCrLf &
                      "-　：　[ｽﾍﾟｰｽ]=全New、[-]=ﾊﾞﾝﾄﾞﾆｭｰ、[Q]=ﾊﾞﾝﾄﾞQso" & vbCrLf &
                      "（2ﾊﾞｲﾄ右側）＝ ＦＴ８ＭＩＸでの年間ＱＳＯ" & vbCrLf &
                      "R　：　FT8でのQSO、Frq,Mode別DXCC:T=Qso,R=Received,Space=New" & vbCrLf &
                      "--------------------------------------------------------" & vbCrLf &
                      "FK ：　カントリー表示、Option（Prefix,Entity,非表示）" & vbCrLf &
                      "--------------------------------------------------------" & vbCrLf &
                      "過去交信状況等(Option)：DXCC" & vbCrLf &
                      "　( 2) = 過去単純QSO回数" & vbCrLf &
                      "　-D- = FT8 & 同一周波数でのデュープ" & vbCrLf &
                      "　-$- = All DXCCﾘｽﾄ New（Frq,Mode）" & vbCrLf &
                      "　　交信内訳 = Frq,Mode<QSLT,QSLR>" & vbCrLf &
                      "　ﾆｭｰ表示 = MIX/MOD/ﾊﾞﾝﾄﾞ/穴埋ﾆｭｰ" & vbCrLf &
                      "--------------------------------------------------------" & vbCrLf &
                      "表示コールサイン等クリック" & vbCrLf &
                      "　コールを［ｸﾘｯｸ］：［コールサイン］をﾒｲﾝの［局］欄へ取込+検索" & vbCrLf &
                      "　ｺｰﾙ、Preを［Ctrl］＋［ｸﾘｯｸ］：　同　［pre、局］欄へ取込のみ" & vbCrLf &
                      "　ＧＬ番号を［ｸﾘｯｸ］：ＧＬ番号取込＆同一ＧＬ（４桁）で検索" & vbCrLf &
                      "--------------------------------------------------------"

        End Select

        ' The box height is 18 px per line with one spare line: text that splits on CRLF into 4
        ' lines gives Ln = 5 and a 90 px box, shown for 5 s.
        Ln = Dtt.Split(New String() {Environment.NewLine}, StringSplitOptions.None).Length + 1
        Text_MainMsgData(Dtt, 5000, 18 * Ln)

    End Sub


End Class
