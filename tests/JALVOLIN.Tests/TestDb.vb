Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' テスト用のデータフォルダ：プログラムのフォルダから JALVOLIN.sql を写した一時フォルダを
''' JALVOLIN_MainDir にし、そこに新しいデータベースを作らせる。
''' </summary>
Friend Module TestDb

    Friend Function NewMainDir() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "jalvolin-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "JALVOLIN.sql"), Path.Combine(dir, "JALVOLIN.sql"))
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
