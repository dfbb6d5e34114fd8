' Shared state and helper routines used by the program's forms: fixed-size string arrays that hold
' cross-form data, and routines that read and write settings, check characters, clean up callsigns
' and frequencies, look up prefixes and DXCC numbers, store QSL managers, and report errors and
' speak messages. Settings go through the Kankyou table of the open DormeLio form. KanRead puts
' its result in KanReDt, so callers must read KanReDt right after each call. ToulPreKensaku writes
' its result into Dt_QSO(7) and Dt_QSO(8). The error and message routines write to the Main form's
' message box and to text files in JALVOLIN_MainDir.
Imports System.IO

''' <summary>
''' プログラム全体で共有する変数とルーチン。
''' フォームはフィールド初期化子でここの配列を読むので、配列はすべて固定の大きさと初期値を持つ。
''' </summary>
Public Module Module1

#Region " 共有データ "

    ''' <summary>ＱＳＯ１件分の作業域。要素 n は HAMLOG の列 n（0＝インデックス … 32）。</summary>
    Public Dt_QSO() As String = Blank(32)
    ''' <summary>KanRead の読出し結果（環境設定 Kankyou の KanData）。</summary>
    Public KanReDt As String = ""
    ''' <summary>
    ''' 画面の表示状態。"1"＝その画面が開いている。0 と 2 は Tbox のメッセージ表示の可否を決める
    ''' （起動処理が設定する）。5＝Pedition、8＝Telnet、12＝PRINT、13＝MainOption、16＝FT8。
    ''' </summary>
    Public FormOnOff() As String = Blank(19)
    ''' <summary>WAV ファイル名。0＝DxccSoundOnOff の設定値、1～9＝SoundWAV1～9、10～12＝固定音。</summary>
    Public Sound() As String = {"", "CHIMES.WAV", "CHIMES.WAV", "CHIMES.WAV", "CHIMES.WAV", "CHIMES.WAV",
                                "CHIMES.WAV", "CHIMES.WAV", "CHIMES.WAV", "CHIMES.WAV",
                                "Windows Ding.wav", "Windows Notify.wav", "chimes.wav"}
    ''' <summary>プログラムのフォルダー（元の C:\JALVOLIN）。末尾に区切り文字は付けない。</summary>
    Public JALVOLIN_MainDir As String = Application.StartupPath.TrimEnd(Path.DirectorySeparatorChar)
    ''' <summary>フォルダー名の控え。1＝ユーザーの LocalApplicationData（Telnet が設定）。</summary>
    Public JALVOLIN_dir() As String = Blank(9)
    ''' <summary>Work 画面の控え。0＝WAS、1＝LOTW、2＝FT 取込。</summary>
    Public WasMemory() As String = Blank(9)
    ''' <summary>0＝自局コールサイン、1＝ＰＣ識別名（起動時に環境設定から設定される）。</summary>
    Public UsData() As String = Blank(9)
    ''' <summary>画面と印刷で使う日本語フォント。</summary>
    Public FontName As String = "IPAGothic"
    ''' <summary>ＱＳＬ画像のフォルダー。空は未使用。</summary>
    Public QslPath() As String = Blank(9)
    ''' <summary>画面間の受け渡し。</summary>
    Public KyouyuDT() As String = Blank(9)
    ''' <summary>0＝Club Log の対象局リスト（空白区切り、前後に空白）。</summary>
    Public ClubLog() As String = Blank(9)
    ''' <summary>ＤＸペディション局のリスト（空白区切り、前後に空白）。</summary>
    Public ADXO_list As String = ""
    ''' <summary>環境設定 Wanted / Wanted2 / WantedPre（空白区切り、前後に空白）。</summary>
    Public k_Wanted1 As String = ""
    Public k_Wanted2 As String = ""
    Public k_WantedPre As String = ""
    ''' <summary>0＝QRZ.com のパスワード。</summary>
    Public k_qrzPassword() As String = Blank(9)
    ''' <summary>QRZ.com のセッションキー。</summary>
    Public SessionKey As String = ""
    ''' <summary>コールサイン検索（QRZ/HamQTH）の結果。0＝名前、1～3＝住所。</summary>
    Public ReceiveDT() As String = Blank(20)
    ''' <summary>QSL 印刷の行番号。</summary>
    Public rNum As Integer = 0
    ''' <summary>WAS 検索の作業域。0＝周波数、1＝モード、3＝コールサイン。</summary>
    Public WAS_Zone_FREND() As String = Blank(9)
    ''' <summary>FT 取込と WAS 検索ボタンの区別。</summary>
    Public FtInput_JobNo As String = ""
    ''' <summary>Telnet のバンド選択の作業位置。</summary>
    Public JobPosition As String = ""
    ''' <summary>Telnet データ無着信を判定する時間差（分）。</summary>
    Public TelnetJisa As Integer = 10
    ''' <summary>年間ＤＸＣＣの交信表示（" "＝未交信、"･"＝交信済）。</summary>
    Public NenDxcc As String = ""
    ''' <summary>テルネットのメッセージから取り出したＱＳＬマネージャー。</summary>
    Public QslManager As String = ""
    ''' <summary>環境設定の控え。6＝Telnet の RP 表示。</summary>
    Public EnyKanData() As String = Blank(19)
    ''' <summary>メール自動報告の失敗回数（２回以上で送信しない）。</summary>
    Public Err_Count As Integer = 0
    ''' <summary>エラー報告の控え。2＝報告の方法。</summary>
    Public ErrToReport() As String = Blank(9)
    ''' <summary>インデックス用の乱数。</summary>
    Public cRandom As New Random()
    ''' <summary>周波数とモードの判定結果（3＝モード）。</summary>
    Public Frqchk_Frq_Mod() As String = Blank(9)

    ''' <summary>Voice で使う音声合成（最初の Voice で作る）。</summary>
    Private VoiceSynth As Global.System.Speech.Synthesis.SpeechSynthesizer

    ''' <summary>0～n の要素がすべて "" の配列を作る。</summary>
    Private Function Blank(ByVal n As Integer) As String()
        ' Dim a(n) gives n+1 elements, indices 0 to n, so Blank(32) gives the 33 slots for columns
        ' 0–32.
        Dim a(n) As String
        For i As Integer = 0 To n
            ' A new string array holds Nothing, so each slot is set to "" and callers can use
            ' string methods on any element.
            a(i) = ""
        Next
        Return a
    End Function

#End Region

#Region " 環境設定（Kankyou）"

    ''' <summary>
    ''' DormeLio の Kankyou 表を返す。空なら読み込む。
    ''' KankyouBindingSource のフィルターに左右されないよう表の行を直接使う。
    ''' </summary>
    Private Function KankyouTable() As JALVOLINDataSet.KankyouDataTable
        ' The table comes from whichever DormeLio Dorme finds, so every settings call works on the
        ' same in-memory dataset.
        Dim tbl As JALVOLINDataSet.KankyouDataTable = Dorme().JALVOLINDataSet.Kankyou
        ' Filled only while empty, so rows already loaded or edited in memory are not reloaded on
        ' later calls.
        If tbl.Rows.Count < 1 Then Dorme().KankyouTableAdapter.Fill(tbl)
        Return tbl
    End Function

    ''' <summary>
    ''' 開いている DormeLio（無ければ既定のインスタンス）。既定のインスタンスはスレッドごとに作られるので、
    ''' 別スレッドから呼ばれても同じ画面を使うため先に OpenForms を見る。
    ''' </summary>
    Private Function Dorme() As DormeLio
        For Each f As Form In Application.OpenForms
            If TypeOf f Is DormeLio Then Return CType(f, DormeLio)
        Next
        ' Only reached when no DormeLio is among the open forms.
        Return DormeLio
    End Function

    ''' <summary>
    ''' Returns the first live row whose Koumoku matches after trimming both sides and ignoring
    ''' case, or Nothing when none matches.
    ''' </summary>
    Private Function KankyouRowOf(ByVal tbl As JALVOLINDataSet.KankyouDataTable, ByVal Koumoku As String) As JALVOLINDataSet.KankyouRow
        For Each r As JALVOLINDataSet.KankyouRow In tbl.Rows
            ' Reading a column of a deleted row throws, so such rows are skipped before Koumoku is
            ' touched.
            If r.RowState = DataRowState.Deleted OrElse r.RowState = DataRowState.Detached Then Continue For
            ' The typed Koumoku property throws on a null value, so null rows are skipped first.
            If r.IsKoumokuNull() Then Continue For
            If String.Equals(Trim(r.Koumoku), Trim(Koumoku), StringComparison.OrdinalIgnoreCase) Then Return r
        Next
        Return Nothing
    End Function

    ''' <summary>環境設定の項目 Koumoku の値を KanReDt に入れる。項目が無いときは ""。</summary>
    Public Sub KanRead(ByVal Koumoku As String)
        ' Cleared first, so a missing key or a null KanData gives "" and never the value from the
        ' previous call.
        KanReDt = ""
        Dim r As JALVOLINDataSet.KankyouRow = KankyouRowOf(KankyouTable(), Koumoku)
        If r IsNot Nothing AndAlso Not r.IsKanDataNull() Then KanReDt = r.KanData
    End Sub

    ''' <summary>
    ''' 環境設定の項目 Koumoku に KanDt を書き込み、データベースへ保存する。項目が無ければ行を追加する。
    ''' Kanri="1"＝画面位置などプログラムが自動で保存する値（通知なし）。
    ''' Kakunin="1"＝利用者が入力して登録した値（登録したことを音声で知らせる）。
    ''' </summary>
    Public Sub KanEdit(ByVal KanDt As String, ByVal Koumoku As String, ByVal Kanri As String, ByVal Kakunin As String)
        Dim tbl As JALVOLINDataSet.KankyouDataTable = KankyouTable()
        Dim r As JALVOLINDataSet.KankyouRow = KankyouRowOf(tbl, Koumoku)
        ' A null value is stored as "", so KanData is never written as null from here.
        If KanDt Is Nothing Then KanDt = ""
        If r Is Nothing Then
            ' 新しい並び番号は既存の最大値＋10（8桁）
            Dim maxNo As Long = 0
            For Each x As JALVOLINDataSet.KankyouRow In tbl.Rows
                If x.RowState = DataRowState.Deleted Then Continue For
                Dim n As Long
                ' SortNo values that are not whole numbers are skipped and do not affect the
                ' maximum.
                If Long.TryParse(x.SortNo, n) AndAlso n > maxNo Then maxNo = n
            Next
            ' The new row gets SortNo, the key, the value and two empty strings for the remaining
            ' columns.
            tbl.AddKankyouRow((maxNo + 10).ToString("00000000"), Koumoku, KanDt, "", "")
        Else
            r.KanData = KanDt
        End If
        ' The adapter's Update writes every pending change in the table, including changes made
        ' elsewhere before this call.
        Dorme().KankyouTableAdapter.Update(tbl)
        ' Speech happens only when Kakunin is exactly "1".
        If Kakunin = "1" Then Voice("環境設定に登録しました")
    End Sub

    ''' <summary>環境設定 Wanted、Wanted2、WantedPre を k_Wanted1、k_Wanted2、k_WantedPre に読み込む。</summary>
    Public Sub Wanted()
        ' KanRead overwrites KanReDt on each call, so each value is copied before the next read.
        KanRead("Wanted")
        ' Example: a stored "ja1 w1" becomes " JA1 W1 ". The spaces at both ends let a search for
        ' a space-wrapped entry match only whole words.
        k_Wanted1 = " " & UCase(Trim(KanReDt)) & " "
        KanRead("Wanted2")
        k_Wanted2 = " " & UCase(Trim(KanReDt)) & " "
        KanRead("WantedPre")
        k_WantedPre = " " & UCase(Trim(KanReDt)) & " "
    End Sub

#End Region

#Region " 文字のチェック "

    ''' <summary>すべて半角数字なら True（"" も True）。</summary>
    Public Function IsAllDigit(ByVal s As String) As Boolean
        ' Nothing counts as all digits, the same as "".
        If s Is Nothing Then Return True
        For Each c As Char In s
            ' Only ASCII 0–9 pass; full-width digits return False.
            If c < "0"c OrElse c > "9"c Then Return False
        Next
        Return True
    End Function

    ''' <summary>１文字以上あり、すべて半角数字なら True（"" は False）。CInt の前の確認用。</summary>
    Public Function IsAllDigit2(ByVal s As String) As Boolean
        ' Len(Nothing) is 0, so Nothing also returns False here.
        If Len(s) < 1 Then Return False
        Return IsAllDigit(s)
    End Function

    ''' <summary>すべて半角英字か半角数字なら True（"" も True）。</summary>
    Public Function IsAllAlphaOrDigit(ByVal s As String) As Boolean
        If s Is Nothing Then Return True
        For Each c As Char In s
            ' Only ASCII letters and digits pass; full-width or accented characters return False.
            If Not ((c >= "0"c AndAlso c <= "9"c) OrElse (c >= "A"c AndAlso c <= "Z"c) OrElse (c >= "a"c AndAlso c <= "z"c)) Then Return False
        Next
        Return True
    End Function

    ''' <summary>s の中に Moji が何回あるか（重ならない数え方。Moji が "" なら 0）。</summary>
    Public Function StrCount(ByVal s As String, ByVal Moji As String) As Integer
        If Len(s) < 1 OrElse Len(Moji) < 1 Then Return 0
        Dim cnt As Integer = 0
        Dim p As Integer = s.IndexOf(Moji, StringComparison.Ordinal)
        Do While p >= 0
            cnt += 1
            ' The search resumes after the whole match, so matches do not overlap: "aaaa" with
            ' "aa" counts 2, not 3.
            p = s.IndexOf(Moji, p + Moji.Length, StringComparison.Ordinal)
        Loop
        Return cnt
    End Function

#End Region

#Region " コールサインと周波数 "

    ''' <summary>
    ''' コールサインから JCC 等の記号と移動の付加（/P /M /MM /AM /QRP）を除き、コールのみにする。
    ''' 英数字と「/」以外の文字は取り除き、最初の空白の後ろは捨てる。
    ''' </summary>
    Public Sub CalChk(ByRef CallSign As String)
        ' Example: "ja1abc/p 1001" becomes "JA1ABC/P" after uppercasing and cutting at the first
        ' space.
        Dim w As String = UCase(Trim(CallSign))
        If InStr(w, " ") > 0 Then w = Mid(w, 1, InStr(w, " ") - 1)
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In w
            ' Each Char is passed as a one-character string, so only ASCII letters, digits and "/"
            ' are kept.
            If IsAllAlphaOrDigit(c) OrElse c = "/"c Then sb.Append(c)
        Next
        w = sb.ToString
        Dim again As Boolean = True
        ' The pass repeats until nothing is removed, so stacked suffixes all go: "JA1ABC/P/QRP"
        ' gives "JA1ABC/P" and then "JA1ABC".
        Do While again
            again = False
            ' "/AM" comes before "/M", so "X/AM" loses "/AM" and not just "/M", which would leave
            ' "X/A". A digit suffix such as "/7" is not in the list and stays.
            For Each s As String In {"/QRPP", "/QRP", "/MM", "/AM", "/P", "/M", "/"}
                ' The length test keeps at least one character, so a bare "/P" is left as it is.
                If w.EndsWith(s, StringComparison.Ordinal) AndAlso Len(w) > Len(s) Then
                    w = Mid(w, 1, Len(w) - Len(s)) : again = True
                End If
            Next
        Loop
        CallSign = w
    End Sub

    ''' <summary>
    ''' コールサインとして使えないものを "NgCall" に置き換える。
    ''' 3～15文字で、英字と数字をどちらも含み、英数字と「/」だけ（先頭と末尾は「/」以外）であること。
    ''' </summary>
    Public Sub NG_Call(ByRef CallSign As String)
        ' On success CallSign is left as passed in; it is uppercased and trimmed only for the
        ' checks.
        Dim w As String = UCase(Trim(CallSign))
        Dim hasAlpha As Boolean = False, hasDigit As Boolean = False
        For Each c As Char In w
            If c >= "0"c AndAlso c <= "9"c Then
                hasDigit = True
            ElseIf c >= "A"c AndAlso c <= "Z"c Then
                hasAlpha = True
            ElseIf c <> "/"c Then
                ' Any character other than an ASCII letter, digit or "/" rejects the call at once,
                ' before the length tests.
                CallSign = "NgCall" : Exit Sub
            End If
        Next
        ' Example: "7J1" passes; "ABC" fails for lack of a digit; "JA1ABC/" fails on the trailing
        ' "/".
        If Len(w) < 3 OrElse Len(w) > 15 OrElse Not hasAlpha OrElse Not hasDigit _
            OrElse w.StartsWith("/") OrElse w.EndsWith("/") Then
            CallSign = "NgCall"
        End If
    End Sub

    ''' <summary>
    ''' テルネットの周波数（MHz、例 "14.025.0"）を調べる。アマチュアバンドの外なら ":OFF Band"、
    ''' ６ｍより上（ＶＵ帯）なら ":VU FRQ" に置き換える。数値でなければ ":OFF Band"。
    ''' </summary>
    Public Sub NG_Frq(ByRef Frq As String)
        ' FrqMHz returns 0 for empty or unreadable text, so such input ends up as ":OFF Band".
        Dim f As Double = FrqMHz(Frq)
        If f <= 0 Then Frq = ":OFF Band" : Exit Sub
        If f > 54 Then Frq = ":VU FRQ" : Exit Sub
        ' Each row is an inclusive low and high in MHz. The 4.63 row allows that single frequency
        ' only.
        Dim bands(,) As Double = {{0.1357, 0.1378}, {0.472, 0.479}, {1.8, 2.0}, {3.5, 4.0}, {4.63, 4.63},
                                  {5.25, 5.45}, {7.0, 7.3}, {10.1, 10.15}, {14.0, 14.35}, {18.068, 18.168},
                                  {21.0, 21.45}, {24.89, 24.99}, {28.0, 29.7}, {50.0, 54.0}}
        For i As Integer = 0 To bands.GetUpperBound(0)
            ' The small tolerance lets Double values at a band edge, such as 14.35, count as
            ' inside. Example: "14.025.0" is read as 14.025, falls in 14.0–14.35, and Frq is left
            ' unchanged.
            If f >= bands(i, 0) - 0.0000001 AndAlso f <= bands(i, 1) + 0.0000001 Then Exit Sub
        Next
        ' Only reached when no row matched, e.g. "15.0".
        Frq = ":OFF Band"
    End Sub

    ''' <summary>"14.025.0" や "14.0255" を MHz の数値にする（読めなければ 0）。</summary>
    Private Function FrqMHz(ByVal Frq As String) As Double
        Dim w As String = Trim(Frq)
        If Len(w) < 1 Then Return 0
        Dim p As Integer = InStr(w, ".")
        ' The first dot is kept and later dots are dropped: "14.025.0" becomes "14.0250".
        If p > 0 Then w = Mid(w, 1, p) & Replace(Mid(w, p + 1), ".", "")
        For Each c As Char In w
            ' Any other character, including a minus sign, makes the whole value unreadable.
            If Not (IsAllDigit(c) OrElse c = "."c) Then Return 0
        Next
        ' Val always reads "." as the decimal point, whatever the regional settings.
        Return Val(w)
    End Function

    ''' <summary>
    ''' ADIF の周波数（MHz、例 "14.0255"）を HAMLOG の形（MHz.kHz３桁、例 "14.025.5"）にする。
    ''' 小数点以下が３桁以内なら "14.025" の形。kHz で書かれたもの（1000 以上）は MHz に直す。
    ''' 数値として読めないときはバンド（例 "14."）を入れる。モードは形に関係しない。
    ''' </summary>
    Public Sub FrqClick(ByRef Frq As String, ByVal Band As String, ByVal Mode As String)
        Dim w As String = Trim(Frq)
        ' The text must be digits with at most one dot. "14.025.5" has two dots and fails. On
        ' failure the trimmed Band replaces Frq only if Band is not blank; otherwise Frq is left
        ' unchanged.
        If Len(Replace(w, ".", "")) < 1 OrElse Not IsAllDigit(Replace(w, ".", "")) OrElse StrCount(w, ".") > 1 Then
            If Len(Trim(Band)) > 0 Then Frq = Trim(Band)
            Exit Sub
        End If
        Dim f As Decimal = CDec(Val(w))
        ' Values of 1000 or more are taken as kHz: "14025.5" becomes 14.0255.
        If f >= 1000D Then f = f / 1000D
        ' 100Hz 単位まで（それより下は切り捨て）
        Dim u As Long = CLng(Decimal.Floor(f * 10000D))
        Dim mhz As Long = u \ 10000
        Dim khz As Long = (u \ 10) Mod 1000
        Dim hz100 As Long = u Mod 10
        ' Counts the digits written after the dot in the input. "14.0250" has 4, so the result is
        ' "14.025.0" even though hz100 is 0. "14.025" gives "14.025". kHz input such as "14025"
        ' has no dot, so the 100 Hz digit appears only when it is not zero.
        Dim decimals As Integer = If(InStr(w, ".") > 0, Len(w) - InStr(w, "."), 0)
        Frq = mhz.ToString() & "." & khz.ToString("000")
        If decimals > 3 OrElse hz100 > 0 Then Frq &= "." & hz100.ToString()
    End Sub

    ''' <summary>
    ''' コールサインからプリフィックスとＤＸＣＣ番号を求め、Dt_QSO(7)（プリフィックス）と
    ''' Dt_QSO(8)（ＤＸＣＣ番号）に入れる。学習テーブル HAMXC（OldPRE → NWPRE, DXCCno）を先に、
    ''' 見つからなければ HAMCAN のプリフィックス（PRE → DXCCno）を、長い方から１文字ずつ縮めて探す。
    ''' 見つからないときは Dt_QSO(7)="???"、Dt_QSO(8)=""。
    ''' </summary>
    Public Sub ToulPreKensaku(ByVal CallSign As String)
        ' The defaults are set first, so every early exit leaves "???" and "".
        Dt_QSO(7) = "???"
        Dt_QSO(8) = ""
        Dim Call_Wk As String = CallSign
        ' The lookup uses the callsign with portable suffixes removed, so "JA1ABC/P" is looked up
        ' as "JA1ABC".
        CalChk(Call_Wk)
        If Len(Call_Wk) < 1 Then Exit Sub

        ' Both tables belong to Main's dataset and are filled only while empty, so later calls
        ' reuse the loaded rows.
        Dim xc As JALVOLINDataSet.HAMXCDataTable = Main.JALVOLINDataSet.HAMXC
        Dim can As JALVOLINDataSet.HAMCANDataTable = Main.JALVOLINDataSet.HAMCAN
        If xc.Rows.Count < 1 Then Main.HAMXCTableAdapter.Fill(xc)
        If can.Rows.Count < 1 Then Main.HAMCANTableAdapter.Fill(can)

        ' 学習済みのコールそのもの（"-"＋コール、またはコール）
        If PreXC(xc, "-" & Call_Wk) OrElse PreXC(xc, Call_Wk) Then Exit Sub

        ' 「/」の扱いは Telnet の WsjtPre_chk と同じ：後ろが数字だけなら落とし、
        ' それ以外は短い側をプリフィックスとする（同じ長さなら左側＋"/"）
        Dim Pre_Wk As String = Call_Wk
        ' Only the first "/" is considered. Examples: "JA1ABC/7" gives "JA1ABC"; "W1AW/KH6" gives
        ' "KH6"; "7/JA1ABC" gives "7"; "KH6/W1AW" and "AB1/CD2" give "KH6/" and "AB1/".
        If InStr(Pre_Wk, "/") > 0 Then
            Dim A As String = Mid(Pre_Wk, 1, InStr(Pre_Wk, "/") - 1)
            Dim B As String = Mid(Pre_Wk, InStr(Pre_Wk, "/") + 1)
            If IsAllDigit(B) Then
                Pre_Wk = A
            ElseIf Len(A) > Len(B) Then
                Pre_Wk = B
            ElseIf Len(A) < Len(B) AndAlso Len(A) = 1 AndAlso IsAllDigit(A) Then
                Pre_Wk = A
            Else
                Pre_Wk = A & "/"
            End If
        End If

        ' The key is shortened one character at a time, e.g. JA1ABC, JA1AB, JA1A, JA1, JA, J. At
        ' each length HAMXC is tried before HAMCAN, so a longer HAMCAN match wins over a shorter
        ' HAMXC one.
        Do While Len(Pre_Wk) > 0
            If PreXC(xc, Pre_Wk) Then Exit Sub
            If PreCAN(can, Pre_Wk) Then Exit Sub
            Pre_Wk = Mid(Pre_Wk, 1, Len(Pre_Wk) - 1)
        Loop
    End Sub

    ''' <summary>
    ''' Linear scan in which the first matching row wins. OldPRE is trimmed and compared ignoring
    ''' case; the key itself is not trimmed.
    ''' </summary>
    Private Function PreXC(ByVal xc As JALVOLINDataSet.HAMXCDataTable, ByVal key As String) As Boolean
        For Each r As JALVOLINDataSet.HAMXCRow In xc.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            ' Indexing by column name gives "" for a null value instead of throwing, as the typed
            ' property would.
            If String.Equals(Trim(r("OldPRE").ToString), key, StringComparison.OrdinalIgnoreCase) Then
                ' The result is the row's NWPRE, not the key that matched.
                Dt_QSO(7) = If(r.IsNWPRENull(), "", Trim(r.NWPRE))
                Dt_QSO(8) = If(r.IsDXCCnoNull(), "", Trim(r.DXCCno))
                Return True
            End If
        Next
        Return False
    End Function

    Private Function PreCAN(ByVal can As JALVOLINDataSet.HAMCANDataTable, ByVal key As String) As Boolean
        For Each r As JALVOLINDataSet.HAMCANRow In can.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            If String.Equals(Trim(r("PRE").ToString), key, StringComparison.OrdinalIgnoreCase) Then
                ' The stored prefix is the table's PRE, trimmed.
                Dt_QSO(7) = Trim(r.PRE)
                Dt_QSO(8) = If(r.IsDXCCnoNull(), "", Trim(r.DXCCno))
                Return True
            End If
        Next
        Return False
    End Function

#End Region

#Region " ＱＳＬマネージャー "

    ''' <summary>
    ''' メッセージから取り出したマネージャーを整える：最初の語だけにし、英数字と「/」以外を除く。
    ''' コールサインとして使えないもの、または相手局自身のコールなら "" にする。
    ''' </summary>
    Public Sub QSLManager_Check(ByRef Manager As String, ByVal DxCall As String)
        Dim w As String = UCase(Trim(Manager))
        ' Only the first word is kept. Example: "QSL VIA W1AW" keeps "QSL", which has no digit and
        ' is then cleared.
        If InStr(w, " ") > 0 Then w = Mid(w, 1, InStr(w, " ") - 1)
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In w
            If IsAllAlphaOrDigit(c) OrElse c = "/"c Then sb.Append(c)
        Next
        ' Slashes at either end are trimmed: "/W1AW/" becomes "W1AW".
        w = sb.ToString.Trim("/"c)
        Dim chk As String = w
        ' NG_Call overwrites its argument, so it checks a copy and w keeps the cleaned text.
        NG_Call(chk)
        ' A manager equal to the DX station's own call is cleared as well.
        If chk = "NgCall" OrElse w = UCase(Trim(DxCall)) Then w = ""
        Manager = w
    End Sub

    ''' <summary>
    ''' 相手局 DxCall のＱＳＬマネージャーを PK_QSL に登録する（有れば書き換え）。
    ''' DATE_TIME＝登録日時、UP_NAME＝情報を上げた局、FirstDate＝最初の登録日（列の長さに合わせて日付のみ）。
    ''' </summary>
    Public Sub QSLManager_up(ByVal DxCall As String, ByVal Manager As String, ByVal UpCall As String)
        Dim dxc As String = UCase(Trim(DxCall))
        ' Nothing is written when DxCall or Manager is blank.
        If Len(dxc) < 1 OrElse Len(Trim(Manager)) < 1 Then Exit Sub
        ' One timestamp is used for the whole row.
        Dim nowStr As String = Format(Now, "yyyy/MM/dd HH:mm")
        ' A separate adapter loads the whole PK_QSL table on every call and is disposed when the
        ' block ends.
        Using ta As New JALVOLINDataSetTableAdapters.PK_QSLTableAdapter()
            Dim tbl As New JALVOLINDataSet.PK_QSLDataTable()
            ta.Fill(tbl)
            Dim hit As JALVOLINDataSet.PK_QSLRow = Nothing
            For Each r As JALVOLINDataSet.PK_QSLRow In tbl.Rows
                ' The first row whose DX_NAME matches, ignoring case, is the one updated.
                If String.Equals(Trim(r("DX_NAME").ToString), dxc, StringComparison.OrdinalIgnoreCase) Then hit = r : Exit For
            Next
            If hit Is Nothing Then
                ' New rows hold DATE_TIME, DX_NAME cut to 15, Manager, UP_NAME cut to 15, an empty
                ' fifth column and FirstDate as a date only.
                tbl.AddPK_QSLRow(nowStr, Left(dxc, 15), UCase(Trim(Manager)), Left(Trim(UpCall), 15), "", Format(Now, "yyyy/MM/dd"))
            Else
                ' When the stored manager is unchanged nothing is written, so DATE_TIME and
                ' UP_NAME keep their old values.
                If Not hit.IsManagerNull() AndAlso hit.Manager = UCase(Trim(Manager)) Then Exit Sub
                ' On an update FirstDate is left as first recorded.
                hit.Manager = UCase(Trim(Manager))
                hit.DATE_TIME = nowStr
                hit.UP_NAME = Left(Trim(UpCall), 15)
            End If
            ta.Update(tbl)
        End Using
    End Sub

#End Region

#Region " 報告・メッセージ・音声 "

    ''' <summary>エラー記録ファイル（JALVOLIN_MainDir 内）。</summary>
    Private Function ErrLogFile() As String
        ' JALVOLIN_MainDir has no trailing separator, so one is added here.
        Return JALVOLIN_MainDir & "\ErrLog.TXT"
    End Function

    ''' <summary>開いている Main 画面のメッセージ欄の先頭に書く（別スレッドからは Invoke）。</summary>
    Private Sub MainMsg(ByVal Text As String)
        For Each f As Form In Application.OpenForms
            If TypeOf f Is Main Then
                Dim m As Main = CType(f, Main)
                ' New text is put in front, so the newest message is at the top.
                Dim put As Action = Sub() m.Text_mainMSG.Text = Text & vbCrLf & m.Text_mainMSG.Text
                ' BeginInvoke queues the update on the form's thread and returns without waiting.
                If m.InvokeRequired Then m.BeginInvoke(put) Else put()
                ' Only the first open Main form gets the message.
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' エラー情報を報告する：Main のメッセージ欄とエラー記録ファイルに残し、
    ''' DormeLio.Mail_Transmission に渡す。ここで例外は出さない。
    ''' </summary>
    Public Sub ErrRight(ByVal ErrMsg As String)
        ' One timestamp is shared by the screen message and the log line.
        Dim stamp As String = Format(Now, "yyyy/MM/dd HH:mm:ss")
        ' Each output has its own Try, so a failure in one does not stop the others.
        Try
            MainMsg(ErrMsg & "  " & stamp)
        Catch
        End Try
        Try
            ' The line is appended, so the file grows with every report.
            File.AppendAllText(ErrLogFile(), stamp & " " & ErrMsg & vbCrLf, System.Text.Encoding.GetEncoding("shift_jis"))
        Catch
        End Try
        Try
            ' The text is passed with "ErrRight" as the second argument.
            Dorme().Mail_Transmission(ErrMsg, "ErrRight")
        Catch
        End Try
    End Sub

    ''' <summary>例外の詳細（場所と StackTrace）をエラー記録ファイルに書く。</summary>
    Public Sub LogException(ByVal Where As String, ByVal ex As Exception)
        Try
            ' ex.ToString includes the exception type, message and stack trace. Any failure to
            ' write is dropped.
            File.AppendAllText(ErrLogFile(), Format(Now, "yyyy/MM/dd HH:mm:ss") & " [" & Where & "] " & ex.ToString() & vbCrLf,
                               System.Text.Encoding.GetEncoding("shift_jis"))
        Catch
        End Try
    End Sub

    ''' <summary>テキストを JALVOLIN_MainDir の MSG.TXT に書く（上書き、Shift_JIS）。</summary>
    Public Sub MsgTxt(ByVal Text As String)
        ' False overwrites the file. Unlike the logging routines, this one has no Try, so write
        ' errors reach the caller.
        Using sw As New StreamWriter(JALVOLIN_MainDir & "\MSG.TXT", False, System.Text.Encoding.GetEncoding("shift_jis"))
            sw.WriteLine(Text)
        End Using
    End Sub

    ''' <summary>文を音声で読み上げる（終わるのを待たない）。音声が使えなくても何もしない。</summary>
    Public Sub Voice(ByVal VoiceText As String)
        Try
            If Len(Trim(VoiceText)) < 1 Then Exit Sub
            ' The synthesizer is created on the first call with text and reused after that.
            If VoiceSynth Is Nothing Then VoiceSynth = New Global.System.Speech.Synthesis.SpeechSynthesizer()
            ' SpeakAsync queues the text and returns at once. Any exception, e.g. when no speech
            ' engine is available, is dropped.
            VoiceSynth.SpeakAsync(VoiceText)
        Catch
        End Try
    End Sub

#End Region

#Region " ネットワーク・リグ "

    ''' <summary>
    ''' ＤＮＳのキャッシュを消す（Windows の ipconfig /flushdns）。
    ''' Windows 以外ではプログラム側にキャッシュが無いので何もしない。
    ''' </summary>
    Public Sub FlushDNS()
        ' Only NT-family Windows runs ipconfig.
        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then Exit Sub
        Try
            ' No window is shown and the shell is not used, so the command runs hidden.
            Dim psi As New ProcessStartInfo("ipconfig", "/flushdns") With {
                .CreateNoWindow = True, .UseShellExecute = False}
            Using p As Process = Process.Start(psi)
                ' Waits at most 5 seconds and then goes on, whether or not ipconfig has finished.
                p.WaitForExit(5000)
            End Using
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' 周波数とモードをリグへ送る。ここにはリグ（CAT 接続）が無いので送らず、
    ''' 送らなかったことを Main のメッセージ欄に書く。
    ''' </summary>
    Public Sub ToRIG(ByVal RowNo As Integer, ByVal Frq As String, ByVal Mode As String, ByVal Yobi As String, ByVal JobName As String)
        Try
            ' Only writes a message: the trimmed frequency and mode and JobName are shown, and any
            ' error is dropped.
            MainMsg("☆　リグ未接続のため周波数・モードは送信していません。 周波数=[" & Trim(Frq) & "] モード=[" & Trim(Mode) & "] (" & JobName & ")")
        Catch
        End Try
    End Sub

#End Region

End Module
