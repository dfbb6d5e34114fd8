' Gives code in this namespace the SQLite connection string for JALVOLIN.sqlite in
' JALVOLIN_MainDir; when that file is missing, it first builds it by running the JALVOLIN.sql
' script beside it.
Namespace JALVOLINDataSetTableAdapters

    ' データベース（JALVOLIN.sqlite）の接続文字列。ファイルが無ければ JALVOLIN.sql から作る。
    Friend Module JALVOLINDb

        Friend Function ConnectionString() As String
            Dim DbFile As String = System.IO.Path.Combine(Module1.JALVOLIN_MainDir, "JALVOLIN.sqlite")
            ' The script runs only when the file does not exist; an existing file is used as it
            ' is.
            If Not System.IO.File.Exists(DbFile) Then
                Dim Sql As String = System.IO.File.ReadAllText(System.IO.Path.Combine(Module1.JALVOLIN_MainDir, "JALVOLIN.sql"), System.Text.Encoding.UTF8)
                Using Cn As New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & DbFile)
                    Cn.Open()
                    ' The whole script text is run as one command inside one transaction, which is
                    ' committed only after ExecuteNonQuery returns.
                    Using Tr As Global.Mono.Data.Sqlite.SqliteTransaction = Cn.BeginTransaction(), Cmd As New Global.Mono.Data.Sqlite.SqliteCommand(Sql, Cn, Tr)
                        Cmd.ExecuteNonQuery()
                        Tr.Commit()
                    End Using
                End Using
            End If
            ' Both paths return the same string, so callers cannot tell whether the file was just
            ' built.
            Return "Data Source=" & DbFile
        End Function

    End Module

End Namespace
