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
