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

End Module
