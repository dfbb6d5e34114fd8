Imports System.IO
Imports System.Linq

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' テスト用のデータフォルダ：プログラムのフォルダから JALVOLIN.sql を写した一時フォルダを
''' JALVOLIN_MainDir にし、そこに新しいデータベースを作らせる。
''' </summary>
Friend Module TestDb

    Friend Function NewMainDir() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "jalvolin-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location), "JALVOLIN.sql"), Path.Combine(dir, "JALVOLIN.sql"))
        JALVOLIN.Module1.JALVOLIN_MainDir = dir
        Return dir
    End Function

    Private programDir As String

    ''' <summary>
    ''' フォームの既定インスタンスは最初の接続を持ち続けるので、フォームを通すテストは一つのフォルダを共有する。
    ''' </summary>
    Friend Function UseProgramDir() As String
        If programDir Is Nothing Then programDir = NewMainDir()
        JALVOLIN.Module1.JALVOLIN_MainDir = programDir
        Return programDir
    End Function

End Module

''' <summary>
''' 利用者と同じ順で起動する：DormeLio を開き、「開始」で Main を開く（DX クラスタには接続しない）。
''' </summary>
Friend Module TestProgram

    Private started As Boolean

    Friend Function Forms() As JALVOLIN.My.MyProject.MyForms
        Return JALVOLIN.My.MyProject.Forms
    End Function

    Friend Sub StartProgram()
        UseProgramDir()
        If started Then Return
        started = True
        PutWindowsSounds()
        JALVOLIN.Module1.KanEdit("非接続", "Tel_SetHP", "1", "")
        Forms.DormeLio.Show()
        Forms.DormeLio.But_Start.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' 効果音 c:\windows\media\... は Mono ではスレッドプールで読まれ、ファイルが無いとその例外がプロセスを
    ''' 止めるので、データフォルダをカレントにして（MONO_IOMAP でそこを指す）短い WAV を置く。
    ''' </summary>
    Private Sub PutWindowsSounds()
        Environment.CurrentDirectory = UseProgramDir()
        Dim media = Path.Combine(Environment.CurrentDirectory, "c:", "windows", "media")
        Directory.CreateDirectory(media)
        Dim a = Text.Encoding.ASCII
        For Each name In JALVOLIN.Module1.Sound.Concat({"Windows Background.wav"}).Where(Function(x) x <> "").Distinct()
            Using bw As New BinaryWriter(File.Create(Path.Combine(media, name.ToLower())))
                bw.Write(a.GetBytes("RIFF")) : bw.Write(36 + 80) : bw.Write(a.GetBytes("WAVEfmt "))
                bw.Write(16) : bw.Write(CShort(1)) : bw.Write(CShort(1)) : bw.Write(8000) : bw.Write(8000)
                bw.Write(CShort(1)) : bw.Write(CShort(8)) : bw.Write(a.GetBytes("data")) : bw.Write(80)
                bw.Write(Enumerable.Repeat(CByte(128), 80).ToArray())
            End Using
        Next
    End Sub

End Module

''' <summary>
''' 全テストの後にフォームを破棄する（Mono は終了時のファイナライザでツールバーの文字欄を壊すため）。
''' </summary>
Public Class ProgramFixture
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class

''' <summary>
''' 画面のイベント（保護メソッド OnXxx）を起こし、Handles でつないだハンドラーを通す。
''' </summary>
Friend Module UiEvents

    Friend Sub Raise(c As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Friend Sub ClickOn(c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Friend Sub Middle(c As Control)
        Raise(c, "OnMouseDown", New MouseEventArgs(MouseButtons.Middle, 1, 1, 1, 0))
    End Sub

    ''' <summary>フォームのハンドラー（非公開も）を名前で呼ぶ。</summary>
    Friend Sub Handler(o As Object, name As String)
        o.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public).Invoke(o, {o, EventArgs.Empty})
    End Sub

    ''' <summary>処理中に出るメッセージボックスに a で答える（Mono の MessageBoxForm）。Using で止める。</summary>
    Friend Function Answer(a As DialogResult) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If f.GetType.Name = "MessageBoxForm" Then f.DialogResult = a
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Friend Function Kan(key As String) As String
        JALVOLIN.Module1.KanRead(key)
        Return JALVOLIN.Module1.KanReDt
    End Function

    ''' <summary>テルネット画面を開く（非接続なので TimerStart は走らない）。</summary>
    Friend Function OpenTelnet() As JALVOLIN.Telnet
        StartProgram()
        Forms.Telnet.Show()
        Application.DoEvents()
        Return Forms.Telnet
    End Function

End Module

''' <summary>
''' 各テストは自分の交信（自分だけのコール・番号）をメイン画面のログに置き、それだけを確かめる。
''' </summary>
Friend Module TestLog

    ''' <summary>メイン画面のログに交信を１件加える（他の欄は " "）。保存は呼ぶ側が MainAllDbUpdate で。</summary>
    Friend Function NewQso(no As String, cal As String, dt As String, mode As String, frq As String) As DataRow
        Dim t = Forms.Main.JALVOLINDataSet.HAMLOG
        Dim r = t.NewRow()
        For Each c As DataColumn In t.Columns : r(c) = " " : Next
        r("QSOno") = no : r("Callsign") = cal : r("DateTime") = dt : r("Mode") = mode : r("FRQ") = frq
        t.Rows.Add(r)
        Return r
    End Function

    ''' <summary>データベースに保存されているログ。</summary>
    Friend Function SavedLog() As JALVOLIN.JALVOLINDataSet.HAMLOGDataTable
        Dim back As New JALVOLIN.JALVOLINDataSet
        Call New JALVOLIN.JALVOLINDataSetTableAdapters.HAMLOGTableAdapter().Fill(back.HAMLOG)
        Return back.HAMLOG
    End Function

End Module
