' Implements the option form's maintenance commands over the log dataset held by Main: checks,
' bulk corrections, list rebuilds, exports, deletions and award listings. Most commands walk
' LogRows, change DataRow values in place, then save once with Main.MainAllDbUpdate and report
' through Kekka, whose lines Gyou builds. Checks hand a predicate to Chk, and one-column rewrites
' hand a function to Hosei, so many buttons are one-liners. The JCC and expedition commands
' instead fill this form's own JALVOLINDataSet tables through table adapters and write them back
' with those adapters. Initialisation, rebuild, time-conversion and deletion commands ask Kakunin
' first, and the DXCC rebuild copies the database file before changing anything.
Imports System.IO
Imports System.Text.RegularExpressions

Partial Public Class MainOption
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " 共通 "

    ''' <summary>ログ（HAMLOG）の削除されていない全行を日時順に返す（メイン画面の抽出に関係なく全件）。</summary>
    Private Function LogRows() As DataRow()
        ' An empty filter selects every row, sorted by the DateTime column, and Select leaves out
        ' rows already marked deleted. Every command that keeps "the first" row per key walks this
        ' order, so the kept row is the one that sorts first by DateTime.
        Return Main.JALVOLINDataSet.HAMLOG.Select("", "DateTime")
    End Function

    ''' <summary>結果の１行：「[値] [コール] 日時」。行をクリックするとメイン画面に抽出される形。</summary>
    Private Function Gyou(Atai As String, r As DataRow) As String
        ' LSet pads or cuts to a fixed width, so the value field is always 12 characters and the
        ' callsign field 17, putting the date at character 30; e.g. Atai "599" gives "[599]" plus
        ' seven spaces. A value over 10 characters loses its closing bracket.
        Return LSet("[" & Atai & "]", 12) & LSet("[" & Trim(r("Callsign").ToString) & "]", 17) & r("DateTime").ToString
    End Function

    ''' <summary>チェック・補正の結果をメッセージ欄へ（６行目から結果の行）。</summary>
    Private Sub Kekka(Title As String, List As String)
        ' Each list entry starts with vbCrLf, so after the title, a blank line and the two
        ' instruction lines, line five is blank and results begin on line six. Only an empty list
        ' shows the no-error text.
        Text_OptionMSG.Text = If(Len(List) > 0, Title & vbCrLf & vbCrLf & "修正したい行の［先頭から約４０バイト以内］の間をクリックしてください。" & vbCrLf &
                                 "対象のデータがメイン画面に表示されます。" & vbCrLf & List, "エラーはありませんでした。")
    End Sub

    ''' <summary>列 Col の値が Bad に当たる行の一覧。</summary>
    Private Function Chk(Col As String, Bad As Func(Of String, Boolean)) As String
        Dim s As String = ""
        For Each r As DataRow In LogRows()
            ' Both the test and the shown value use the column's ToString, so a DBNull field is
            ' tested and listed as an empty string.
            If Bad(r(Col).ToString) Then s &= vbCrLf & Gyou(r(Col).ToString, r)
        Next
        ' Returns "" when no row fails, which Kekka treats as no errors.
        Return s
    End Function

    ''' <summary>列 Col の値を Naosi で書き換え、変わった行を一覧にしてログを保存する。</summary>
    Private Sub Hosei(Title As String, Cols() As String, Naosi As Func(Of String, String))
        Dim s As String = ""
        For Each r As DataRow In LogRows()
            For Each c As String In Cols
                ' Every listed column of every row goes through Naosi; only a changed value is
                ' written back, and its entry shows the old value in Gyou's first field and the
                ' new one after 修正.
                Dim v As String = r(c).ToString, v2 As String = Naosi(v)
                If v2 <> v Then r(c) = v2 : s &= vbCrLf & Gyou(v, r) & " 修正 [" & v2 & "]"
            Next
        Next
        ' The database is written once at the end and only when at least one value changed; Kekka
        ' runs either way so the user always sees a result.
        If Len(s) > 0 Then Main.MainAllDbUpdate(Title)
        Kekka("次の通り修正しました。（" & Title & "）", s)
    End Sub

    Private Function Kakunin(Job As String) As Boolean
        ' Returns True only for Yes; every caller leaves before touching data otherwise.
        Return MessageBox.Show("「" & Job & "」を実施しますか？" & vbCrLf & "事前にバックアップを取ってください。", "実施確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes
    End Function

    ''' <summary>表 Tbl の列 C1～C2 を " " にする（データ初期化：ＱＳＯ分のみ、基本部分は残す）。</summary>
    Private Sub Shokika(Tbl As DataTable, C1 As Integer, C2 As Integer)
        ' Columns are addressed by position, so C1..C2 inclusive depend on the table's column
        ' order; every current row gets a single space, not an empty value.
        For Each r As DataRow In Tbl.Select()
            For c As Integer = C1 To C2
                r(c) = " "
            Next
        Next
    End Sub

    ''' <summary>コールサインとして使えなければ True（Module1.NG_Call）。</summary>
    Friend Shared Function CallNG(CallSign As String) As Boolean
        ' The name is trimmed before NG_Call sees it, and the verdict is read back from w after
        ' the call: only when w has become "NgCall" is the callsign rejected.
        Dim w As String = Trim(CallSign)
        NG_Call(w)
        Return w = "NgCall"
    End Function

    ''' <summary>日時が「yyyy/MM/dd HH:mm」の正しい日時なら True。</summary>
    Friend Shared Function HizukeOK(Dt As String) As Boolean
        ' The format must match exactly in the invariant culture, so one-digit months, days or
        ' hours, added seconds, or surrounding spaces all fail; unlike JstToUtc nothing is trimmed
        ' first.
        Return Date.TryParseExact(Dt, "yyyy/MM/dd HH:mm", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Nothing)
    End Function

    ''' <summary>ＪＳＴの日時を９時間戻す（ＵＴＣ）。正しい日時でなければ ""。</summary>
    Friend Shared Function JstToUtc(Dt As String) As String
        Dim d As Date
        ' Trimming happens here, so a value HizukeOK rejects only for spaces still converts.
        If Not Date.TryParseExact(Trim(Dt), "yyyy/MM/dd HH:mm", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return ""
        ' Date arithmetic carries across day, month and year; e.g. 05:00 on the first of a month
        ' becomes 20:00 on the last day of the previous month.
        Return d.AddHours(-9).ToString("yyyy/MM/dd HH:mm", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>使えるモード：CW、FM、AM、FAX と SS*、PS*、RT*、RO*、JT*、OL*、FT*（ＦＴ８取込のモード）。</summary>
    Friend Shared Function ModeOK(Mode As String) As Boolean
        Dim m As String = UCase(Trim(Mode))
        ' The four listed modes must match whole; any other passes on its first two letters alone,
        ' e.g. "SSB", "RTTY" and "PSK31" pass while "USB" fails, and a one-letter mode never
        ' passes.
        Return {"CW", "FM", "AM", "FAX"}.Contains(m) OrElse (Len(m) > 1 AndAlso {"SS", "PS", "RT", "RO", "JT", "OL", "FT"}.Contains(Mid(m, 1, 2)))
    End Function

    ''' <summary>ＧＬ（４桁か６桁）の中心の緯度・経度。ＧＬでなければ False。</summary>
    Friend Shared Function GlIchi(GL As String, ByRef Lat As Double, ByRef Lon As Double) As Boolean
        Dim g As String = UCase(Trim(GL))
        ' After upper-casing, only a 4-character square or a 6-character subsquare is accepted,
        ' with field letters A–R and subsquare letters A–X.
        If Not Regex.IsMatch(g, "^[A-R]{2}\d\d([A-X]{2})?$") Then Return False
        ' Field letters step 20° of longitude and 10° of latitude from -180/-90, the digits add 2°
        ' or 1°, and +1/+0.5 moves to the square's centre; e.g. "PM95": P is 15, so Lon =
        ' 300-180+18+1 = 139, and M is 12, so Lat = 120-90+5+0.5 = 35.5.
        Lon = (Asc(g(0)) - 65) * 20 - 180 + Val(g(2)) * 2 + 1
        Lat = (Asc(g(1)) - 65) * 10 - 90 + Val(g(3)) + 0.5
        ' Six characters move the point from the square's centre to the subsquare's: each letter
        ' step is 5' of longitude and 2.5' of latitude, less half the square. E.g. "PM95AA" gives
        ' Lon 139+0.5*5/60-1 ≈ 138.04 and Lat 35.5+0.5*2.5/60-0.5 ≈ 35.02.
        If Len(g) = 6 Then Lon += (Asc(g(4)) - 65 + 0.5) * 5 / 60 - 1 : Lat += (Asc(g(5)) - 65 + 0.5) * 2.5 / 60 - 0.5
        Return True
    End Function

    Private Function DbFile() As String
        ' The backup commands copy this path directly, so they copy the file as it is on disk, not
        ' dataset changes still unsaved.
        Return JALVOLIN_MainDir & "\JALVOLIN.sqlite"
    End Function

#End Region

#Region " 画面位置 "

    ''' <summary>表示中の画面 F の位置を環境設定 KeyX、KeyY へ登録する（次回の起動時にその位置）。</summary>
    Private Sub GamenIchi(F As Form, KeyX As String, KeyY As String)
        ' A hidden form is refused with a message and nothing is stored.
        If F.Visible = False Then
            Text_OptionMSG.Text = "［" & F.Text & "］を表示してからクリックしてください。"
            Exit Sub
        End If
        ' X and Y are stored by separate KanEdit calls that differ only in their last argument, X
        ' first.
        KanEdit(CStr(F.Location.X), KeyX, "1", "")
        KanEdit(CStr(F.Location.Y), KeyY, "1", "1")
        Text_OptionMSG.Text = "［" & F.Text & "］の位置 " & KeyX & "=" & F.Location.X & "、" & KeyY & "=" & F.Location.Y & " を登録しました。"
    End Sub

    ''' <summary>
    ''' Each location button passes one form and its own pair of setting keys; this form stores its
    ''' own position under OPTION_X/OPTION_Y.
    ''' </summary>
    Private Sub But_MainLocation_Click(sender As Object, e As EventArgs) Handles But_MainLocation.Click
        GamenIchi(Main, "MAIN_X", "MAIN_Y")
    End Sub

    Private Sub But_TelnetLocation_Click(sender As Object, e As EventArgs) Handles But_TelnetLocation.Click
        GamenIchi(Telnet, "TELNET_X", "TELNET_Y")
    End Sub

    Private Sub But_PrintLocation_Click(sender As Object, e As EventArgs) Handles But_PrintLocation.Click
        GamenIchi(PRINT, "PRINT_X", "PRINT_Y")
    End Sub

    Private Sub But_BunsekiLocation_Click(sender As Object, e As EventArgs) Handles But_BunsekiLocation.Click
        GamenIchi(DXCC_Count, "BUNSEKI_X", "BUNSEKI_Y")
    End Sub

    Private Sub But_KeypadLocation_Click(sender As Object, e As EventArgs) Handles But_KeypadLocation.Click
        GamenIchi(KeyPad, "KEY_X", "KEY_Y")
    End Sub

    Private Sub But_GLmap_Click(sender As Object, e As EventArgs) Handles But_GLmap.Click
        GamenIchi(GLMAP, "GLMAP_X", "GLMAP_Y")
    End Sub

    Private Sub But_RtcLocation_Click(sender As Object, e As EventArgs) Handles But_RtcLocation.Click
        GamenIchi(FT8, "FtMsgGamn_X", "FtMsgGamn_Y")
    End Sub

    Private Sub But_Option_Click(sender As Object, e As EventArgs) Handles But_Option.Click
        GamenIchi(Me, "OPTION_X", "OPTION_Y")
    End Sub

    ''' <summary>センターボタン（または進むボタン）で、そのボタンの説明（ツールチップ）を表示する。</summary>
    Private Sub Setsumei_MouseDown(sender As Object, e As MouseEventArgs) Handles But_BunsekiLocation.MouseDown, But_FileOpen.MouseDown,
            But_FileSentaku.MouseDown, But_GLmap.MouseDown, But_KeypadLocation.MouseDown, But_MainLocation.MouseDown, But_Null.MouseDown,
            But_Option.MouseDown, But_PrintLocation.MouseDown, But_QslDx.MouseDown, But_RtcLocation.MouseDown, But_TelnetLocation.MouseDown,
            But_With.MouseDown, Butt_Ped.MouseDown, List_Inport.MouseDown, Text_File.MouseDown
        ' Only the middle and forward (XButton2) buttons show the control's tooltip text through
        ' Tbox.Msg1; other buttons do nothing here.
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg1(vbCrLf & ToolTip1.GetToolTip(sender) & vbCrLf)
        End Select
    End Sub

    ''' <summary>
    ''' Hovering these three controls shows their tooltip text the same way, and leaving closes it
    ''' with Tbox.Close.
    ''' </summary>
    Private Sub Hint_MouseEnter(sender As Object, e As EventArgs) Handles But_Yomiuri.MouseEnter, But_YomiuriMark.MouseEnter, Chec_AllDX.MouseEnter
        Tbox.Msg1(vbCrLf & ToolTip1.GetToolTip(sender) & vbCrLf)
    End Sub

    Private Sub Hint_MouseLeave(sender As Object, e As EventArgs) Handles But_Yomiuri.MouseLeave, But_YomiuriMark.MouseLeave, Chec_AllDX.MouseLeave
        Tbox.Close()
    End Sub

#End Region

#Region " メイン、コマンド "

    Private Sub But_FuseiDtPicup_Click(sender As Object, e As EventArgs) Handles But_FuseiDtPicup.Click
        ' One expression ORs a blank test per column, e.g. "TRIM(ISNULL(DateTime,'')) = '' OR
        ' TRIM(ISNULL(Mode,'')) = '' ..."; the filter stays on the main screen afterwards.
        Main.HAMLOGBindingSource.Filter = String.Join(" OR ", {"DateTime", "Mode", "FRQ", "PRE", "DXCCno"}.Select(Function(c) "TRIM(ISNULL(" & c & ",'')) = ''"))
        ' Count is read after the filter is set, so it is the number of matching rows.
        Text_OptionMSG.Text = "日付、モード、周波数、プリフィックス、ＤＸＣＣ番号の無いデータ " & Main.HAMLOGBindingSource.Count & " 件をメイン画面に抽出しました。"
    End Sub

    Private Sub But_toPREright_Click(sender As Object, e As EventArgs) Handles But_toPREright.Click
        Dim s As String = ""
        For Each r As DataRow In LogRows()
            Dim Pre As String = Trim(r("PRE").ToString), No As String = Trim(r("DXCCno").ToString)
            ' A row is looked up again when its PRE is blank or one of "-", "?", "???", or when
            ' DXCCno is not exactly three digits; rows with a real prefix and a three-digit number
            ' are left alone.
            If Not ({"", "-", "?", "???"}.Contains(Pre) OrElse Len(No) <> 3 OrElse Not IsAllDigit(No)) Then Continue For
            ToulPreKensaku(r("Callsign").ToString)
            ' The lookup result is read from Dt_QSO(7) for the prefix and Dt_QSO(8) for the
            ' number, and applied only when the number has three characters, so a failed lookup
            ' leaves the row as it was.
            If Len(Dt_QSO(8)) = 3 Then r("PRE") = Dt_QSO(7) : r("DXCCno") = Dt_QSO(8) : s &= vbCrLf & Gyou(Pre & " " & No, r) & " 修正 [" & Dt_QSO(7) & " " & Dt_QSO(8) & "]"
        Next
        If Len(s) > 0 Then Main.MainAllDbUpdate("不正プリフィックス補正")
        Kekka("次の通りプリフィックス、ＤＸＣＣ番号を補正しました。", s)
    End Sub

    Private Sub But_UnUsedTxt_Click(sender As Object, e As EventArgs) Handles But_UnUsedTxt.Click
        Dim s As String = ""
        ' Only the program folder itself is searched, not subfolders; MSG.TXT and INPORTERR.TXT
        ' match by name and any file ending in .TMP matches, all case-insensitively.
        For Each f As String In Directory.GetFiles(JALVOLIN_MainDir).Where(Function(x) {"MSG.TXT", "INPORTERR.TXT"}.Contains(UCase(Path.GetFileName(x))) OrElse UCase(x).EndsWith(".TMP"))
            ' With Check_PRGSource ticked the files are only listed, not deleted.
            If Check_PRGSource.Checked = False Then File.Delete(f)
            s &= vbCrLf & f
        Next
        Text_OptionMSG.Text = If(Check_PRGSource.Checked, "削除対象のファイル（削除していません）", "次のファイルを削除しました。") & vbCrLf & s
    End Sub

    Private Sub But_TextCopy_Click(sender As Object, e As EventArgs) Handles But_TextCopy.Click
        ' A blank name is replaced by MSG.TXT in the box itself, the same file But_TextToAPP_Click
        ' opens.
        If Len(Trim(Text_CopyFileName.Text)) < 1 Then Text_CopyFileName.Text = "MSG.TXT"
        ' Written in Shift_JIS, replacing any existing file of that name.
        File.WriteAllText(JALVOLIN_MainDir & "\" & Trim(Text_CopyFileName.Text), Text_OptionMSG.Text, System.Text.Encoding.GetEncoding("shift_jis"))
        Voice("書き込みました")
    End Sub

    Private Sub But_TextToAPP_Click(sender As Object, e As EventArgs) Handles But_TextToAPP.Click
        Try
            ' A failure to start the file is reported through ErrRight instead of stopping the
            ' form.
            Process.Start(JALVOLIN_MainDir & "\MSG.TXT")
        Catch ex As Exception
            ErrRight("★　「MSG.TXT を開く」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>Text_Wn の幅をメイン画面（HAMLOG 表）の n 列目に適用する（０＝非表示）。</summary>
    Private Sub But_KanApp_Click(sender As Object, e As EventArgs) Handles But_KanApp.Click
        ' Column 0 is skipped, as in But_KanRead_Click; a column without a Text_W box, such as 19
        ' or 24–28, or with text failing IsAllDigit2, is left as it is.
        For i As Integer = 1 To Main.HAMLOGDataGridView.Columns.Count - 1
            Dim t() As Control = Me.Controls.Find("Text_W" & i, True)
            If t.Length < 1 OrElse Not IsAllDigit2(Trim(t(0).Text)) Then Continue For
            ' 0 hides the column and leaves its stored width unchanged; a positive number shows it
            ' at that width.
            Main.HAMLOGDataGridView.Columns(i).Visible = CInt(t(0).Text) > 0
            If CInt(t(0).Text) > 0 Then Main.HAMLOGDataGridView.Columns(i).Width = CInt(t(0).Text)
        Next
        Voice("設定しました")
    End Sub

    Private Sub But_Null_Click(sender As Object, e As EventArgs) Handles But_Null.Click
        Main.MainAllNull_Click("Log")
        ' After Main.MainAllNull_Click("Log") runs, the first line of Main's message box is copied
        ' here as the result.
        Text_OptionMSG.Text = Main.Text_mainMSG.Lines(0)
    End Sub

    Private Sub Combo_Sort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Sort.SelectedIndexChanged
        ' Picking a name only fills Text_Sort, which can still be edited before sorting.
        Text_Sort.Text = Combo_Sort.Text
    End Sub

    Private Sub But_Sort_Click(sender As Object, e As EventArgs) Handles But_Sort.Click
        Dim f As String = JALVOLIN_MainDir & "\" & Trim(Text_Sort.Text)
        If File.Exists(f) = False Then Text_OptionMSG.Text = f & " が見つかりません。" : Exit Sub
        Dim Lines() As String = File.ReadAllLines(f, System.Text.Encoding.GetEncoding("shift_jis"))
        ' Ordinal comparison orders lines by character code, so the result does not depend on the
        ' machine's culture; the file is rewritten in place in Shift_JIS.
        Array.Sort(Lines, StringComparer.Ordinal)
        File.WriteAllLines(f, Lines, System.Text.Encoding.GetEncoding("shift_jis"))
        Text_OptionMSG.Text = f & " をソートしました。" & vbCrLf & vbCrLf & String.Join(vbCrLf, Lines)
    End Sub

    Private Sub But_Session_Click(sender As Object, e As EventArgs) Handles But_Session.Click
        ' Emptying the shared SessionKey is the whole action; nothing else is reset.
        SessionKey = ""
        Text_OptionMSG.Text = "ＱＲＺ．ＣＯＭ のセッションを消去しました。次の検索時に再接続します。"
    End Sub

    Private Sub But_GlDelete_Click(sender As Object, e As EventArgs) Handles But_GlDelete.Click
        ' A GL whose trimmed length is 2, 3 or 5, or that contains "-", becomes " "; other lengths
        ' are kept, e.g. "PM9" is cleared while "PM95" and "PM95AA" stay.
        Hosei("不正ＧＬ番号削除", {"GL"}, Function(g) If({2, 3, 5}.Contains(Len(Trim(g))) OrElse InStr(g, "-") > 0, " ", g))
    End Sub

#End Region

#Region " ＤＸＣＣ、ＩＯＴＡ "

    ''' <summary>① BGADXCCLIST.TXT（1行＝PRE,DXCCno,ZONE,CAN,GL,T_RAG）で基本部分を更新・追加する。Ｔ・Ｒ、コールは変えない。</summary>
    Private Sub But_Mente_Click(sender As Object, e As EventArgs) Handles But_Mente.Click
        Dim f As String = JALVOLIN_MainDir & "\BGADXCCLIST.TXT"
        If File.Exists(f) = False Then Text_OptionMSG.Text = f & " が見つかりません。" : Exit Sub
        Dim tbl As JALVOLINDataSet.HAMCANDataTable = Main.JALVOLINDataSet.HAMCAN, n As Integer = 0
        For Each L As String In File.ReadAllLines(f, System.Text.Encoding.GetEncoding("shift_jis"))
            Dim a() As String = L.Split(","c)
            ' Lines with fewer than six comma fields or an empty first field are skipped; fields
            ' past the sixth are ignored.
            If a.Length < 6 OrElse Len(Trim(a(0))) < 1 Then Continue For
            ' Rows.Find looks the prefix up through the table's primary key.
            Dim r As DataRow = tbl.Rows.Find(Trim(a(0)))
            ' A new row gets " " in every column first, so columns not in the file are never
            ' empty, then its PRE is set before it is added.
            If r Is Nothing Then r = tbl.NewRow() : Shokika2(r) : r("PRE") = Trim(a(0)) : tbl.Rows.Add(r)
            ' File fields 1–5 go to columns 1–5 by position, so the file's field order must match
            ' the table's column order, which is the order But_toTEXTfile_Click writes.
            For c As Integer = 1 To 5
                r(c) = Trim(a(c))
            Next
            ' n counts updated and added rows together.
            n += 1
        Next
        ' The save runs even when no line was usable.
        Main.MainAllDbUpdate("ＤＸＣＣファイルメンテナンス")
        Text_OptionMSG.Text = n & " 件のカントリーを更新しました。"
    End Sub

    ''' <summary>
    ''' Blanks every column of the row by position, the key included, before the caller sets PRE.
    ''' </summary>
    Private Sub Shokika2(r As DataRow)
        For c As Integer = 0 To r.Table.Columns.Count - 1
            r(c) = " "
        Next
    End Sub

    ''' <summary>⑤ ＤＸＣＣリストの基本部分を BGADXCCLIST.TXT へ出力する（①で読める形）。</summary>
    Private Sub But_toTEXTfile_Click(sender As Object, e As EventArgs) Handles But_toTEXTfile.Click
        ' Each line joins the trimmed values of columns 0–5, rows ordered by DXCCno then PRE,
        ' which But_Mente_Click reads back field for field.
        Dim Lines = Main.JALVOLINDataSet.HAMCAN.Select("", "DXCCno, PRE").Select(Function(r) String.Join(",", Enumerable.Range(0, 6).Select(Function(c) Trim(r(c).ToString))))
        File.WriteAllLines(JALVOLIN_MainDir & "\BGADXCCLIST.TXT", Lines, System.Text.Encoding.GetEncoding("shift_jis"))
        ' Lines is a deferred query, so Count runs it a second time to get the number written.
        Text_OptionMSG.Text = "BGADXCCLIST.TXT へ " & Lines.Count & " 件出力しました。"
    End Sub

    ''' <summary>② 消滅登録（先頭「･」）以外の交信済データのプリフィックス、ＤＸＣＣ番号を学習機能で更新する。</summary>
    Private Sub But_Kousin_Click(sender As Object, e As EventArgs) Handles But_Kousin.Click
        Dim s As String = ""
        For Each r As DataRow In LogRows()
            ' Rows whose PRE begins with "･" are skipped before any lookup and keep their values.
            If Mid(Trim(r("PRE").ToString), 1, 1) = "･" Then Continue For
            ToulPreKensaku(r("Callsign").ToString)
            ' Only a three-character number from the lookup is used, and a row changes only when
            ' prefix or number differs, so a second run lists nothing new.
            If Len(Dt_QSO(8)) = 3 AndAlso (Trim(r("PRE").ToString) <> Dt_QSO(7) OrElse Trim(r("DXCCno").ToString) <> Dt_QSO(8)) Then
                ' The report line is built before the overwrite so it shows the old prefix and
                ' number.
                s &= vbCrLf & Gyou(Trim(r("PRE").ToString) & " " & Trim(r("DXCCno").ToString), r) & " 修正 [" & Dt_QSO(7) & " " & Dt_QSO(8) & "]"
                r("PRE") = Dt_QSO(7) : r("DXCCno") = Dt_QSO(8)
            End If
        Next
        If Len(s) > 0 Then Main.MainAllDbUpdate("交信済データのＤＸＣＣ更新")
        Kekka("次の通りＤＸＣＣを更新しました。", s)
    End Sub

    ''' <summary>③ ＤＸＣＣリストのＴ・Ｒ、コールサインを消し、交信済データから作り直す（データベースは先に .BAK へ複写）。</summary>
    Private Sub But_DxccToList_Click(sender As Object, e As EventArgs) Handles But_DxccToList.Click
        If Not Kakunin("ＤＸＣＣリストを一括再構築") Then Exit Sub
        ' The copy is taken from disk before any change and replaces an earlier .BAK.
        File.Copy(DbFile(), DbFile() & ".BAK", True)
        ' Columns 9–55 are blanked first so the rebuild starts from empty and only this log's
        ' contacts fill them again.
        Shokika(Main.JALVOLINDataSet.HAMCAN, 9, 55)
        For Each r As DataRow In LogRows()
            Dim No As String = Trim(r("DXCCno").ToString)
            ' Rows without a three-character DXCCno are skipped; a contact counts as "R" when QSLR
            ' is "R" or LoTW_R begins with "R", otherwise as "T".
            If Len(No) = 3 Then DxccChkOP(No, Trim(r("Mode").ToString), Trim(r("FRQ").ToString),
                If(Trim(r("QSLR").ToString) = "R" OrElse Mid(Trim(r("LoTW_R").ToString), 1, 1) = "R", "R", "T"), Trim(r("Callsign").ToString))
        Next
        Main.MainAllDbUpdate("ＤＸＣＣリスト再構築")
        Text_OptionMSG.Text = "ＤＸＣＣリストを再構築しました。"
    End Sub

    ''' <summary>自局のＧＬ（環境設定 JCCetc の [GL:xxxx]）から各カントリーのＧＬまでの距離（KM）、ビーム方向（Beam）、ロングパス（LP）を計算する。</summary>
    Private Sub But_Beem_Input_Click(sender As Object, e As EventArgs) Handles But_Beem_Input.Click
        KanRead("JCCetc")
        ' KanReDt is searched right after KanRead("JCCetc") for a tag like [GL:PM95]; spaces after
        ' the colon are allowed.
        Dim m As Match = Regex.Match(KanReDt, "\[GL:\s*([A-Za-z0-9]+)\]")
        Dim La1, Lo1, La2, Lo2 As Double
        ' With no tag, or a GL that GlIchi rejects, nothing is computed or saved.
        If Not m.Success OrElse Not GlIchi(m.Groups(1).Value, La1, Lo1) Then Text_OptionMSG.Text = "環境設定 JCCetc に自局のＧＬ（[GL:PM95] の形）がありません。" : Exit Sub
        Dim n As Integer = 0, R As Double = Math.PI / 180
        For Each c As DataRow In Main.JALVOLINDataSet.HAMCAN.Select()
            ' Countries whose GL is not a valid 4- or 6-character locator keep their old KM, Beam
            ' and LP.
            If Not GlIchi(c("GL").ToString, La2, Lo2) Then Continue For
            ' The spherical law of cosines gives the central angle in radians; the argument is
            ' clamped to -1..1 because rounding can push it just outside, where Acos returns NaN.
            ' Times 6371, the mean Earth radius in km, gives the distance.
            Dim d As Double = Math.Acos(Math.Max(-1, Math.Min(1, Math.Sin(La1 * R) * Math.Sin(La2 * R) + Math.Cos(La1 * R) * Math.Cos(La2 * R) * Math.Cos((Lo2 - Lo1) * R))))
            ' Initial great-circle bearing from the home square to the country; Atan2 yields
            ' -180..180 degrees, and adding 360 then Mod 360 brings it to 0..360.
            Dim b As Double = (Math.Atan2(Math.Sin((Lo2 - Lo1) * R) * Math.Cos(La2 * R), Math.Cos(La1 * R) * Math.Sin(La2 * R) - Math.Sin(La1 * R) * Math.Cos(La2 * R) * Math.Cos((Lo2 - Lo1) * R)) / R + 360) Mod 360
            ' CInt rounds, so 359.6 becomes 360, which Mod 360 turns into 0; the long path is the
            ' opposite direction, e.g. Beam 45 gives LP 225.
            c("KM") = CStr(CInt(d * 6371)) : c("Beam") = CStr(CInt(b) Mod 360) : c("LP") = CStr((CInt(b) + 180) Mod 360)
            n += 1
        Next
        Main.MainAllDbUpdate("ビーム方向計算")
        Text_OptionMSG.Text = n & " 件のカントリーの距離、ビーム方向を計算しました。"
    End Sub

    Private Sub But_DxnoToPre_Click(sender As Object, e As EventArgs) Handles But_DxnoToPre.Click
        Dim n As Integer = 0
        For Each r As DataRow In Main.JALVOLINDataSet.IOTA.Select()
            ' Single quotes are doubled so the number can sit in the filter expression; the first
            ' HAMCAN row with that number supplies the prefix, and IOTA rows without a match keep
            ' their PRE.
            Dim c() As DataRow = Main.JALVOLINDataSet.HAMCAN.Select("DXCCno = '" & Replace(Trim(r("DXCCno").ToString), "'", "''") & "'")
            If c.Length > 0 Then r("PRE") = c(0)("PRE") : n += 1
        Next
        Main.MainAllDbUpdate("ＩＯＴＡプリフィックス書き込み")
        Text_OptionMSG.Text = n & " 件のＩＯＴＡにプリフィックスを書き込みました。"
    End Sub

#End Region

#Region " ＪＣＣ "

    ''' <summary>ＪＣＣリスト（HAMJCC）を読み、Text の中に名前（市、郡）があるＪＣＣ番号（長い名前を優先）を返す。無ければ ""。</summary>
    Private Function JccNo(Text As String) As String
        ' Every JCC name found anywhere in Text is a candidate and the longest wins, e.g. if both
        ' "AB" and "ABC" occur, the number of "ABC" is returned; equal lengths keep the earlier
        ' row. This reads this form's HAMJCC, so JccTbl must have filled it first.
        Dim Hit = Me.JALVOLINDataSet.HAMJCC.Select().Where(Function(j) Len(Trim(j("JCCname").ToString)) > 0 AndAlso InStr(Text, Trim(j("JCCname").ToString)) > 0).
            OrderByDescending(Function(j) Len(Trim(j("JCCname").ToString))).FirstOrDefault
        Return If(Hit Is Nothing, "", Trim(Hit("JCCno").ToString))
    End Function

    Private Function JccTbl() As JALVOLINDataSetTableAdapters.HAMJCCTableAdapter
        ' A new adapter fills this form's own HAMJCC table; it is returned so a caller that edits
        ' the table can write it back with Update, while read-only callers ignore it.
        Dim ta As New JALVOLINDataSetTableAdapters.HAMJCCTableAdapter
        ta.Fill(Me.JALVOLINDataSet.HAMJCC)
        Return ta
    End Function

    Private Sub But_QsoToJCC_Click(sender As Object, e As EventArgs) Handles But_QsoToJCC.Click
        Dim ta = JccTbl(), n As Integer = 0
        For Each r As DataRow In LogRows()
            ' The log's JCC value is looked up through HAMJCC's key; unknown numbers are skipped,
            ' and an entry already "R" is never turned back to "T".
            Dim j As DataRow = Me.JALVOLINDataSet.HAMJCC.Rows.Find(Trim(r("JCC").ToString))
            If j Is Nothing OrElse Trim(j("MIX").ToString) = "R" Then Continue For
            ' Only QSLR decides "R" here, not LoTW_R; n counts every write, including an entry set
            ' to "T" again.
            j("MIX") = If(Trim(r("QSLR").ToString) = "R", "R", "T") : n += 1
        Next
        ' The changes live in this form's HAMJCC, so they are saved through the adapter JccTbl
        ' returned.
        ta.Update(Me.JALVOLINDataSet.HAMJCC)
        Text_OptionMSG.Text = n & " 件の交信でＪＣＣリストを更新しました。"
    End Sub

    Private Sub But_QthToJCCno_Click(sender As Object, e As EventArgs) Handles But_QthToJCCno.Click
        JccTbl()
        Dim s As String = ""
        For Each r As DataRow In LogRows()
            ' Only rows with DXCCno "339" and an empty JCC are filled, so numbers already present
            ' are never overwritten.
            If Trim(r("DXCCno").ToString) <> "339" OrElse Len(Trim(r("JCC").ToString)) > 0 Then Continue For
            Dim No As String = JccNo(r("QTH").ToString)
            If Len(No) > 0 Then r("JCC") = No : s &= vbCrLf & Gyou(No, r)
        Next
        If Len(s) > 0 Then Main.MainAllDbUpdate("住所からＪＣＣ番号取得")
        Kekka("次の通りＪＣＣ番号を登録しました。", s)
    End Sub

    Private Sub But_JccToQth_Click(sender As Object, e As EventArgs) Handles But_JccToQth.Click
        JccTbl()
        Dim s As String = ""
        For Each r As DataRow In LogRows()
            Dim j As DataRow = Me.JALVOLINDataSet.HAMJCC.Rows.Find(Trim(r("JCC").ToString))
            ' A QTH that already has text is kept; an empty one gets the JCC list's name for the
            ' row's number.
            If j Is Nothing OrElse Len(Trim(r("QTH").ToString)) > 0 Then Continue For
            r("QTH") = Trim(j("JCCname").ToString) : s &= vbCrLf & Gyou(r("QTH").ToString, r)
        Next
        If Len(s) > 0 Then Main.MainAllDbUpdate("ＪＣＣから市町村名取得")
        Kekka("次の通り住所（市町村名）を登録しました。", s)
    End Sub

    Private Sub But_NoJCC_Click(sender As Object, e As EventArgs) Handles But_NoJCC.Click
        ' A JCC value not made only of letters and digits, judged after trimming, is replaced by "
        ' "; otherwise the stored value is kept untrimmed.
        Hosei("ＪＣＣ番号欄の不正文字削除", {"JCC"}, Function(v) If(IsAllAlphaOrDigit(Trim(v)), v, " "))
    End Sub

    Private Sub But_JCC_Click(sender As Object, e As EventArgs) Handles But_JCC.Click
        JccTbl()
        Dim s As String = ""
        For Each r As DataRow In LogRows()
            Dim v As String = Trim(r("JCC").ToString)
            ' Rows with DXCCno "339" whose JCC is not purely letters and digits are treated as
            ' place names and converted through JccNo; with no matching name the text stays.
            If Trim(r("DXCCno").ToString) <> "339" OrElse IsAllAlphaOrDigit(v) Then Continue For
            Dim No As String = JccNo(v)
            If Len(No) > 0 Then r("JCC") = No : s &= vbCrLf & Gyou(v, r) & " 修正 [" & No & "]"
        Next
        If Len(s) > 0 Then Main.MainAllDbUpdate("ＪＣＣ番号変換")
        Kekka("次の通りＪＣＣ番号に変換しました。", s)
    End Sub

#End Region

#Region " ペディション、ＷＡＳＡ "

    ''' <summary>ペディション局リスト（pedStation）の局との交信を、バンド（19,35,7...50）とモード（CW,SSB,RTTY,PSK）の欄に Ｔ／Ｒ で書き込む。</summary>
    Private Sub But_PED_Click(sender As Object, e As EventArgs) Handles But_PED.Click
        ' The expedition list is loaded into this form's pedStation table and written back with
        ' the same adapter at the end.
        Dim ta As New JALVOLINDataSetTableAdapters.pedStationTableAdapter, tbl = Me.JALVOLINDataSet.pedStation, n As Integer = 0
        ta.Fill(tbl)
        For Each r As DataRow In LogRows()
            ' Log rows are matched to the list by trimmed callsign through the table's key.
            Dim p As DataRow = tbl.Rows.Find(Trim(r("Callsign").ToString))
            If p Is Nothing Then Continue For
            Dim f As String = Trim(r("FRQ").ToString), m As String = UCase(Trim(r("Mode").ToString))
            ' The whole-MHz part of FRQ names the band: "7.025" gives "7", "14.074" gives "14",
            ' and "1.9" and "3.5" become "19" and "35". A FRQ without "." yields an empty band.
            f = Replace(Mid(f, 1, InStr(f, ".")), ".", "") : f = If(f = "1", "19", If(f = "3", "35", f))
            ' CW stays CW, SS* becomes SSB, RT* becomes RTTY, and every other mode falls into PSK.
            Dim Col As String = f & If(m = "CW", "CW", If(Mid(m, 1, 2) = "SS", "SSB", If(Mid(m, 1, 2) = "RT", "RTTY", "PSK")))
            ' Band and mode pairs without a column are skipped, and a cell already "R" stays "R".
            If Not tbl.Columns.Contains(Col) OrElse Trim(p(Col).ToString) = "R" Then Continue For
            p(Col) = If(Trim(r("QSLR").ToString) = "R" OrElse Mid(Trim(r("LoTW_R").ToString), 1, 1) = "R", "R", "T") : n += 1
        Next
        ta.Update(tbl)
        Text_OptionMSG.Text = n & " 件の交信をペディション局リストへ書き込みました。"
    End Sub

    ''' <summary>ＨＦ（30MHz 未満）で交信したＧＬ（４桁）の一覧（ＧＬごとに最初の交信）。Band＝True はバンド別。</summary>
    Private Function WasaGL(Band As Boolean) As SortedDictionary(Of String, String)
        Dim Kekka As New SortedDictionary(Of String, String)
        For Each r As DataRow In LogRows()
            Dim gl As String = UCase(Mid(Trim(r("GL").ToString), 1, 4)), f As String = Trim(r("FRQ").ToString)
            ' Only rows with a valid 4-character GL start and a FRQ above 0 and below 30 count;
            ' Val reads the leading number, so text without one gives 0.
            If Not Regex.IsMatch(gl, "^[A-R]{2}\d\d$") OrElse Val(f) <= 0 OrElse Val(f) >= 30 Then Continue For
            ' With Band the key is FRQ up to and including "." padded to five characters before
            ' the GL, e.g. "14.074" and PM95 give "14.  PM95"; without Band the key is the GL
            ' alone.
            Dim key As String = If(Band, LSet(Mid(f, 1, InStr(f, ".")), 5), "") & gl
            ' LogRows is in DateTime order, so the first row per key is the earliest;
            ' Chec_Hosi_Cal appends that row's callsign and date.
            If Not Kekka.ContainsKey(key) Then Kekka(key) = key & If(Chec_Hosi_Cal.Checked, "  " & LSet(Trim(r("Callsign").ToString), 14) & r("DateTime").ToString, "")
        Next
        ' SortedDictionary returns its values ordered by key, so lists come out by band, then GL.
        Return Kekka
    End Function

    Private Sub But_WasaT_Click(sender As Object, e As EventArgs) Handles But_WasaT.Click
        Dim k = WasaGL(False)
        Text_WASA.Text = k.Count.ToString
        Text_OptionMSG.Text = "ＷＡＳＡ－ＨＦ　交信済ＧＬ　" & k.Count & vbCrLf & vbCrLf & String.Join(vbCrLf, k.Values)
    End Sub

    Private Sub But_GlFrq_Click(sender As Object, e As EventArgs) Handles But_GlFrq.Click
        Dim k = WasaGL(True)
        Text_OptionMSG.Text = "バンド別ＧＬ　" & k.Count & vbCrLf & vbCrLf & String.Join(vbCrLf, k.Values)
    End Sub

    Private Sub But_WasaNewPic_Click(sender As Object, e As EventArgs) Handles But_WasaNewPic.Click
        ' Commas become spaces and the list is wrapped in spaces so a GL matches only as a whole
        ' entry, never inside a longer one.
        Dim Zumi As String = " " & UCase(Replace(Text_WasaRead.Text, ",", " ")) & " "
        Dim k = WasaGL(False).Where(Function(x) InStr(Zumi, " " & x.Key & " ") < 1).Select(Function(x) x.Value).ToList
        Text_WASA.Text = k.Count.ToString
        Text_OptionMSG.Text = "未申請のＧＬ　" & k.Count & vbCrLf & vbCrLf & String.Join(vbCrLf, k)
    End Sub

    Private Sub But_WasaJarl_Click(sender As Object, e As EventArgs) Handles But_WasaJarl.Click
        Dim k = WasaGL(False)
        ' A blank name falls back to WASA.TXT in the program folder; the file is overwritten in
        ' Shift_JIS.
        Dim f As String = JALVOLIN_MainDir & "\" & If(Len(Trim(Text_WasaName.Text)) > 0, Trim(Text_WasaName.Text), "WASA.TXT")
        File.WriteAllLines(f, k.Values, System.Text.Encoding.GetEncoding("shift_jis"))
        Text_OptionMSG.Text = f & " へ " & k.Count & " 件出力しました。" & vbCrLf & vbCrLf & String.Join(vbCrLf, k.Values)
    End Sub

#End Region

#Region " ユーティリティ、データ初期化 "

    Private Sub Butt_JstToUtc_Click(sender As Object, e As EventArgs) Handles Butt_JstToUtc.Click
        If Not Kakunin("ＪＳＴ　⇒　ＧＭＴ　変換") Then Exit Sub
        ' An empty start box makes Kara "", which no date is below, so there is no lower limit;
        ' the end gets "~" appended, and an empty end box leaves just "~", which the test treats
        ' as no upper limit.
        Dim s As String = "", Kara As String = Trim(Text_DateStart.Text), Made As String = Trim(Text_DateEnd.Text) & "~"
        For Each r As DataRow In LogRows()
            Dim d As String = r("DateTime").ToString, u As String = JstToUtc(d)
            ' Rows JstToUtc cannot parse are skipped, as are rows outside the range and, with
            ' Check_JaOnly, rows whose DXCCno is not "339". The range compares stored text; under
            ' binary string comparison "~" sorts after digits and spaces, so every time on the end
            ' date stays inside.
            If Len(u) < 1 OrElse d < Kara OrElse (Made <> "~" AndAlso d > Made) OrElse (Check_JaOnly.Checked AndAlso Trim(r("DXCCno").ToString) <> "339") Then Continue For
            ' The bracketed field keeps the JST value while the row now holds UTC; a second run
            ' over the same range shifts those rows again.
            r("DateTime") = u : s &= vbCrLf & Gyou(d, r)
        Next
        If Len(s) > 0 Then Main.MainAllDbUpdate("ＪＳＴ⇒ＧＭＴ")
        Kekka("次の通りＧＭＴに変換しました。（[ ]内は変換前）", s)
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Lists the port names the system reports, which may be none.
        Dim p() As String = System.IO.Ports.SerialPort.GetPortNames()
        Text_OptionMSG.Text = "有効なコムポート " & p.Length & vbCrLf & vbCrLf & String.Join(vbCrLf, p)
    End Sub

    Private Sub But_QsoDel_Click(sender As Object, e As EventArgs) Handles But_QsoDel.Click
        If Not Kakunin("ＱＳＯデータ初期化") Then Exit Sub
        ' Select() with no arguments returns every current row, so all QSO rows are marked deleted
        ' and the save removes them.
        For Each r As DataRow In Main.JALVOLINDataSet.HAMLOG.Select()
            r.Delete()
        Next
        Main.MainAllDbUpdate("ＱＳＯデータ初期化")
        Text_OptionMSG.Text = "ＱＳＯデータを初期化しました。"
    End Sub

    Private Sub But_CanDel_Click(sender As Object, e As EventArgs) Handles But_CanDel.Click
        If Not Kakunin("ＤＸＣＣリスト初期化") Then Exit Sub
        ' Same column range 9–55 that the DXCC rebuild blanks.
        Shokika(Main.JALVOLINDataSet.HAMCAN, 9, 55)
        Main.MainAllDbUpdate("ＤＸＣＣリスト初期化")
        Text_OptionMSG.Text = "ＤＸＣＣリストのＴ・Ｒ、コールサインを初期化しました。"
    End Sub

    Private Sub But_JccDel_Click(sender As Object, e As EventArgs) Handles But_JccDel.Click
        If Not Kakunin("ＪＣＣデータ初期化") Then Exit Sub
        Dim ta = JccTbl()
        ' Columns 4–21 of this form's HAMJCC are blanked and saved through its adapter.
        Shokika(Me.JALVOLINDataSet.HAMJCC, 4, 21)
        ta.Update(Me.JALVOLINDataSet.HAMJCC)
        Text_OptionMSG.Text = "ＪＣＣデータのＴ・Ｒ、コールサインを初期化しました。"
    End Sub

    Private Sub But_IotaDel_Click(sender As Object, e As EventArgs) Handles But_IotaDel.Click
        If Not Kakunin("ＩＯＴＡデータ初期化") Then Exit Sub
        ' Only column 2 of the IOTA table is blanked.
        Shokika(Main.JALVOLINDataSet.IOTA, 2, 2)
        Main.MainAllDbUpdate("ＩＯＴＡデータ初期化")
        Text_OptionMSG.Text = "ＩＯＴＡデータのコールサインを初期化しました。"
    End Sub

#End Region

#Region " インポート、エクスポート "

    Private Sub List_Inport_SelectedIndexChanged(sender As Object, e As EventArgs) Handles List_Inport.SelectedIndexChanged
        ' The explanation depends on the exact list text: "LOTW(Download)", any entry containing
        ' JALVOLIN, or everything else.
        Text_OptionMSG.Text = "★　取り込むソフト：" & List_Inport.Text & vbCrLf & vbCrLf &
            If(List_Inport.Text = "LOTW(Download)", "QSL_RCVD の Y を LoTW 受領（R）、それ以外を L として取り込みます。",
               If(InStr(List_Inport.Text, "JALVOLIN") > 0, "QSL_SENT、QSL_RCVD をそのまま取り込みます。",
                  "QSL_SENT:1>Y を発送済（T）、QSL_RCVD:1>Y を受領（R）として取り込みます。")) & vbCrLf &
            "②　ファイル選択　⇒　③　取り込み開始　の順に実施してください。"
    End Sub

    Private Sub But_FileSentaku_Click(sender As Object, e As EventArgs) Handles But_FileSentaku.Click
        OpenFileDialog1.InitialDirectory = JALVOLIN_MainDir
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then Text_File.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>Text_File（名前のみならプログラムのフォルダ）のＡＤＩＦを取り込む。進捗バーの最大値に行数を渡す。</summary>
    Private Sub But_FileOpen_Click(sender As Object, e As EventArgs) Handles But_FileOpen.Click
        ' A name without "\" or "/" is taken as relative to the program folder, and the full path
        ' is written back into Text_File.
        If InStr(Text_File.Text, "\") < 1 AndAlso InStr(Text_File.Text, "/") < 1 Then Text_File.Text = JALVOLIN_MainDir & "\" & Trim(Text_File.Text)
        ' Label_KenA receives the file's line count as text, or "0" when the file does not exist,
        ' before LOGadifDATAinput runs.
        Label_KenA = If(File.Exists(Text_File.Text), File.ReadAllLines(Text_File.Text).Length, 0).ToString
        LOGadifDATAinput()
    End Sub

    ''' <summary>② WSJT-X のログ（ＡＤＩＦ、１行１交信）をメッセージ欄へ読み込む（④で取り込み）。</summary>
    Private Sub But_PAT_Click(sender As Object, e As EventArgs) Handles But_PAT.Click
        Dim f As String = Trim(Text_PAT.Text)
        ' Same folder rule as But_FileOpen_Click; the file is read without a stated encoding, and
        ' a missing file leaves only a message.
        If InStr(f, "\") < 1 AndAlso InStr(f, "/") < 1 Then f = JALVOLIN_MainDir & "\" & f
        Text_OptionMSG.Text = If(File.Exists(f), File.ReadAllText(f), f & " が見つかりません。")
    End Sub

    ''' <summary>メイン画面のログを Filter で絞り込んで［Job.ADI］へ出力する（Main.ADIF_Export）。</summary>
    Private Sub FilterExport(Filter As String, Job As String)
        ' Main's Check_Siborikomi is forced on for the export and restored afterwards, so the
        ' user's own setting survives.
        Dim Siborikomi As Boolean = Main.Check_Siborikomi.Checked
        Main.HAMLOGBindingSource.Filter = Filter
        ' The count is taken with the filter applied, before exporting.
        Dim n As Integer = Main.HAMLOGBindingSource.Count
        Main.Check_Siborikomi.Checked = True
        Main.ADIF_Export(Job)
        Main.Check_Siborikomi.Checked = Siborikomi
        ' The filter is always removed at the end, so Main shows all rows afterwards even if a
        ' filter was set before.
        Main.HAMLOGBindingSource.RemoveFilter()
        Text_OptionMSG.Text = JALVOLIN_MainDir & "\" & Job & ".ADI へ " & n & " 件のデータを出力しました。"
    End Sub

    Private Sub But_With_Click(sender As Object, e As EventArgs) Handles But_With.Click
        ' Quotes in the boxes are doubled for the filter expression; an empty end box becomes
        ' "9999", and the upper bound gets "~" appended as in the JST conversion.
        FilterExport("DateTime >= '" & Replace(Trim(Text_Start.Text), "'", "''") & "' AND DateTime <= '" & Replace(If(Len(Trim(Text_END.Text)) > 0, Trim(Text_END.Text), "9999"), "'", "''") & "~'", Trim(TextBox2.Text))
    End Sub

    Private Sub But_QslDx_Click(sender As Object, e As EventArgs) Handles But_QslDx.Click
        ' Selects rows whose QSLR is not "R" and whose DXCCno is not "339", with ISNULL making
        ' null count as empty; the file name is TextBox2's text plus _QSLDX.
        FilterExport("ISNULL(QSLR,'') <> 'R' AND ISNULL(DXCCno,'') <> '339'", Trim(TextBox2.Text) & "_QSLDX")
    End Sub

    Private Sub Butt_Ped_Click(sender As Object, e As EventArgs) Handles Butt_Ped.Click
        ' Rows with any non-blank P value go to a file named with _PED.
        FilterExport("TRIM(ISNULL(P,'')) <> ''", Trim(TextBox2.Text) & "_PED")
    End Sub

#End Region

#Region " 不正データチェック "

    Private Sub But_Call_Click(sender As Object, e As EventArgs) Handles But_Call.Click
        ' CallNG already returns True for a bad callsign, so it is passed as the predicate without
        ' negation.
        Kekka("次の通りコールサインに不正データが見つかりましたので修正してください。", Chk("Callsign", AddressOf CallNG))
    End Sub

    Private Sub But_Date_Click(sender As Object, e As EventArgs) Handles But_Date.Click
        Kekka("次の通り日付に不正データが見つかりましたので修正してください。", Chk("DateTime", Function(d) Not HizukeOK(d)))
    End Sub

    Private Sub But_Mode_Click(sender As Object, e As EventArgs) Handles But_Mode.Click
        Kekka("次の通りモードに不正データが見つかりましたので修正してください。", Chk("Mode", Function(m) Not ModeOK(m)))
    End Sub

    Private Sub But_Index_Click(sender As Object, e As EventArgs) Handles But_Index.Click
        ' The pattern is anchored only at the start, so anything after the minutes is allowed.
        Kekka("次の通りインデックス（yy/MM/dd HH:mm で始まる）に不正データが見つかりました。", Chk("QSOno", Function(q) Not Regex.IsMatch(q, "^\d\d/\d\d/\d\d \d\d:\d\d")))
    End Sub

    Private Sub But_Null_Chk_Click(sender As Object, e As EventArgs) Handles But_Null_Chk.Click
        Dim s As String = ""
        For Each r As DataRow In LogRows()
            ' ToString of DBNull is "", so null and empty-string fields both count; the count goes
            ' in Gyou's first field and the column names follow.
            Dim Cols = r.Table.Columns.Cast(Of DataColumn).Where(Function(c) r(c).ToString = "").Select(Function(c) c.ColumnName).ToList
            If Cols.Count > 0 Then s &= vbCrLf & Gyou(Cols.Count.ToString, r) & " " & String.Join(",", Cols)
        Next
        Kekka("次の通りヌル（未記入）が見つかりました。コマンドの「ヌル補正チェック」で修正できます。", s)
    End Sub

    Private Sub But_DateSPdel_Click(sender As Object, e As EventArgs) Handles But_DateSPdel.Click
        ' Trims both ends and turns each run of whitespace into one space, e.g. two spaces between
        ' date and time become one.
        Hosei("日付の空白削除", {"DateTime"}, Function(d) Regex.Replace(Trim(d), "\s+", " "))
    End Sub

    Private Sub But_Henkan_Click(sender As Object, e As EventArgs) Handles But_Henkan.Click
        ' NFKC normalization turns full-width letters, digits and symbols into their ASCII forms,
        ' e.g. "ＪＡ１" becomes "JA1"; only the listed columns change.
        Hosei("全角⇒半角", {"Callsign", "Mode", "FRQ", "HRS", "MRS", "GL"}, Function(v) v.Normalize(System.Text.NormalizationForm.FormKC))
    End Sub

    ''' <summary>不正なコールサインの行を削除する。「選択中の１件のみ」ならメイン画面で選んでいる行のみ。</summary>
    Private Sub But_Call_Del_Click(sender As Object, e As EventArgs) Handles But_Call_Del.Click
        ' With Check_Sentaku the current row of Main's binding source is taken as is, without a
        ' CallNG test, or nothing when no row is current; otherwise every row failing CallNG.
        Dim Rows As IEnumerable(Of DataRow) = If(Check_Sentaku.Checked, If(Main.HAMLOGBindingSource.Current Is Nothing, {}, {CType(Main.HAMLOGBindingSource.Current, DataRowView).Row}),
                                               LogRows().Where(Function(r) CallNG(r("Callsign").ToString)))
        ' ToList fixes the set before Sakujo deletes, so the deferred Where is not re-run over
        ' rows being deleted.
        Sakujo("不正コール削除", Rows.ToList)
    End Sub

    Private Sub Sakujo(Job As String, Rows As List(Of DataRow))
        ' An empty list never reaches the confirmation or the save.
        If Rows.Count < 1 Then Text_OptionMSG.Text = "削除するデータはありませんでした。" : Exit Sub
        If Not Kakunin(Job & "（" & Rows.Count & " 件）") Then Exit Sub
        ' The report is built before deleting because a deleted DataRow's values can no longer be
        ' read.
        Dim s As String = String.Concat(Rows.Select(Function(r) vbCrLf & Gyou(Trim(r("Mode").ToString), r)))
        ' Main's filter is removed before the rows are deleted and stays removed.
        Main.HAMLOGBindingSource.RemoveFilter()
        Rows.ForEach(Sub(r) r.Delete())
        Main.MainAllDbUpdate(Job)
        Text_OptionMSG.Text = "次のデータを削除しました。（" & Job & "）" & vbCrLf & s
    End Sub

    ''' <summary>重複（コール、日時、モード、周波数が同じ）の２件目以降を削除する。</summary>
    Private Sub But_Dupe_Delete_Click(sender As Object, e As EventArgs) Handles But_Dupe_Delete.Click
        ' Rows are grouped by upper-cased callsign, DateTime, upper-cased mode and FRQ; Skip(1)
        ' keeps the first of each group in LogRows order and deletes the rest, e.g. three equal
        ' rows lose two.
        Sakujo("重複削除", LogRows().GroupBy(Function(r) UCase(Trim(r("Callsign").ToString)) & "|" & Trim(r("DateTime").ToString) & "|" & UCase(Trim(r("Mode").ToString)) & "|" & Trim(r("FRQ").ToString)).SelectMany(Function(g) g.Skip(1)).ToList)
    End Sub

    ''' <summary>重複２（コールと日時が同じ）の２件目以降を削除する。</summary>
    Private Sub Dupe_Delete_2_Click(sender As Object, e As EventArgs) Handles Dupe_Delete_2.Click
        ' Same rule with only callsign and DateTime, so contacts differing only in mode or
        ' frequency also count as duplicates.
        Sakujo("重複削除２", LogRows().GroupBy(Function(r) UCase(Trim(r("Callsign").ToString)) & "|" & Trim(r("DateTime").ToString)).SelectMany(Function(g) g.Skip(1)).ToList)
    End Sub

    Private Sub But_Del_Copy_Click(sender As Object, e As EventArgs) Handles But_Del_Copy.Click
        ' The name carries the current time to the second, so backups only overwrite each other
        ' when made within the same second.
        Dim f As String = JALVOLIN_MainDir & "\JALVOLIN_" & Format(Now, "yyyyMMdd_HHmmss") & ".sqlite"
        File.Copy(DbFile(), f, True)
        Text_OptionMSG.Text = f & " へバックアップしました。"
    End Sub

    Private Sub But_LogHoseiManial_Click(sender As Object, e As EventArgs) Handles But_LogHoseiManial.Click
        ' Shows Text_OpMsg's text through Tbox.Msg1; nothing is changed.
        Tbox.Msg1(Text_OpMsg.Text)
    End Sub

#End Region

#Region " 読売（ＪＡＲＬ） "

    ''' <summary>交信済エンティティの一覧（ＤＸＣＣ番号ごとに最初の交信、「未受領も含む」でなければ受領のみ）を Sort 列の順に作る。</summary>
    Private Sub YomiList(Sort As String)
        Dim Hit As New Dictionary(Of String, DataRow)
        For Each r As DataRow In LogRows()
            Dim No As String = Trim(r("DXCCno").ToString)
            ' An entry needs a three-character DXCCno; once a number has a row, later rows are
            ' ignored, but a row that did not qualify does not block a later received one.
            If Len(No) <> 3 OrElse Hit.ContainsKey(No) Then Continue For
            ' Received means QSLR is "R" or LoTW_R starts with "R"; with Chec_AllDX every contact
            ' qualifies.
            If Chec_AllDX.Checked OrElse Trim(r("QSLR").ToString) = "R" OrElse Mid(Trim(r("LoTW_R").ToString), 1, 1) = "R" Then Hit(No) = r
        Next
        ' Sorting uses the trimmed text of the chosen column, so numbers order as strings, e.g.
        ' zone "14" before "3". Widths PRE 8, DXCCno 5, ZONE 4, Callsign 14 and DateTime 18 put
        ' the callsign at characters 18–31 and the date at 32–49, which But_YomiuriMark_Click
        ' reads back.
        Dim L = Hit.Values.OrderBy(Function(r) Trim(r(Sort).ToString)).Select(Function(r) LSet(Trim(r("PRE").ToString), 8) & LSet(Trim(r("DXCCno").ToString), 5) &
            LSet(Trim(r("ZONE").ToString), 4) & LSet(Trim(r("Callsign").ToString), 14) & LSet(r("DateTime").ToString, 18) & Trim(r("DXsinsei").ToString)).ToArray
        List_YomiuriSort.Items.Clear()
        ' The same lines fill both the list and the text box, whichever Check_YomiTextList shows.
        List_YomiuriSort.Items.AddRange(L)
        Text_Yomiuri.Text = String.Join(vbCrLf, L)
        Text_OptionMSG.Text = "交信済エンティティ　" & L.Length
    End Sub

    Private Sub But_Yomiuri_Click(sender As Object, e As EventArgs) Handles But_Yomiuri.Click
        YomiList("PRE")
    End Sub

    Private Sub But_ZoneSort_Click(sender As Object, e As EventArgs) Handles But_ZoneSort.Click
        YomiList("ZONE")
    End Sub

    Private Sub But_YomiDXcc_Click(sender As Object, e As EventArgs) Handles But_YomiDXcc.Click
        YomiList("DXCCno")
    End Sub

    Private Sub Check_YomiTextList_CheckedChanged(sender As Object, e As EventArgs) Handles Check_YomiTextList.CheckedChanged
        Text_Yomiuri.Visible = Check_YomiTextList.Checked
        List_YomiuriSort.Visible = Not Check_YomiTextList.Checked
    End Sub

    ''' <summary>一覧で選んだ交信（コール、日時）の申請欄（DXsinsei）に「YOMIURI」を書く。</summary>
    Private Sub But_YomiuriMark_Click(sender As Object, e As EventArgs) Handles But_YomiuriMark.Click
        If List_YomiuriSort.SelectedItem Is Nothing Then Text_OptionMSG.Text = "一覧から交信を選んでください。" : Exit Sub
        Dim L As String = List_YomiuriSort.SelectedItem.ToString
        ' Callsign and date are cut back out of the fixed-width line, so these positions must
        ' match YomiList's widths; every log row with that callsign and exact DateTime is marked.
        For Each r As DataRow In LogRows().Where(Function(x) Trim(x("Callsign").ToString) = Trim(Mid(L, 18, 14)) AndAlso x("DateTime").ToString = Trim(Mid(L, 32, 18)))
            r("DXsinsei") = "YOMIURI"
        Next
        Main.MainAllDbUpdate("読売　申請済マーク")
        ' The list is rebuilt in PRE order after saving, whatever order was showing before.
        YomiList("PRE")
    End Sub

    Private Sub But_YomiuriDEL_Click(sender As Object, e As EventArgs) Handles But_YomiuriDEL.Click
        ' Clears only values that are exactly the mark after trimming; other DXsinsei text stays.
        Hosei("読売　申請済マーク消去", {"DXsinsei"}, Function(v) If(Trim(v) = "YOMIURI", " ", v))
    End Sub

    Private Sub But_YomiuriHLP_Click(sender As Object, e As EventArgs) Handles But_YomiuriHLP.Click
        Text_OptionMSG.Text = "★　読売（ＪＡＲＬ関連アワード）" & vbCrLf & vbCrLf &
            "交信済のエンティティ（ＤＸＣＣ番号ごとに最初の交信）をプリフィックス順、ゾーン順、ＤＸＣＣ番号順に一覧にします。" & vbCrLf &
            "「未受領も含む」がチェックされていなければ、ＱＳＬかＬｏＴＷを受領（Ｒ）した交信のみです。" & vbCrLf &
            "一覧で交信を選び「申請済マーク」で申請欄に YOMIURI を書き込みます。「申請済マーク消去」で全て消します。" & vbCrLf &
            "規定書は YOMIURI.TXT、YOMIURI2.TXT（プログラムのフォルダ）を表示します。"
    End Sub

    Private Sub But_YomiuriAwardKiteisyo_Click(sender As Object, e As EventArgs) Handles But_YomiuriAwardKiteisyo.Click
        Kiteisyo("YOMIURI.TXT")
    End Sub

    Private Sub But_KITEI2_Click(sender As Object, e As EventArgs) Handles But_KITEI2.Click
        Kiteisyo("YOMIURI2.TXT")
    End Sub

    Private Sub Kiteisyo(Name As String)
        Dim f As String = JALVOLIN_MainDir & "\" & Name
        ' Read as Shift_JIS from the program folder; a missing file shows its path instead.
        Text_OptionMSG.Text = If(File.Exists(f), File.ReadAllText(f, System.Text.Encoding.GetEncoding("shift_jis")), f & " （規定書）が見つかりません。")
    End Sub

#End Region

End Class
