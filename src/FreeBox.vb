' Handles a small entry form. The register button cleans the typed text, stores it upper-cased in
' k_WantedPre or k_Wanted1 depending on Label_Job, and passes it with the job name to KanEdit
' before closing. RemoveDuplicateWords is a separate helper that keeps the first occurrence of
' each space-separated word.
Imports System.Text.RegularExpressions
Public Class FreeBox
    Private Sub But_Touroku_Click(sender As Object, e As EventArgs) Handles But_Touroku.Click
        Try
            ' 記号を除去
            Text_Data.Text = Regex.Replace(Text_Data.Text, "[^a-zA-Z0-9\s]", "")

            ' The appended space counts toward the length check below, so "abc1" followed by CRLF
            ' ends as "abc1 " with length 5.
            Text_Data.Text = Replace(Text_Data.Text, vbCrLf, "") & " "

            ' Len counts characters, and the form stays open when the text is too long.
            If Len(Text_Data.Text) > 255 Then
                MsgBox("データが２５５バイトを超えていますので中止しました。")
                Exit Sub
            End If

            If Label_Job.Text = "WantedPre" Then
                ' The stored value is upper-cased and is taken before the double-space collapse
                ' below, so it can differ from the text KanEdit receives.
                k_WantedPre = UCase(Text_Data.Text)

            ElseIf Label_Job.Text = "Wanted" Then
                k_Wanted1 = UCase(Text_Data.Text)

            Else
                MsgBox("JOBエラーです。")
            End If

            Text_Data.Text = Replace(Text_Data.Text, "  ", " ")

            'ModuleのKanEdit

            KanEdit(Text_Data.Text, Label_Job.Text, "1", "")

            Me.Close()

        Catch ex As Exception
            MsgBox("登録ボタンクリック中にエラーが発生しました: " & ex.Message)
        End Try
    End Sub
    Private Sub But_Exit_Click(sender As Object, e As EventArgs) Handles But_Exit.Click
        Me.Close()
    End Sub
    Private Function RemoveDuplicateWords(input As String) As String
        ' スペースで分割して単語の配列を取得
        Dim words As String() = input.Split(" "c)

        Try
            ' 重複を除去するために HashSet を使用
            Dim uniqueWords As New HashSet(Of String)()
            ' The HashSet answers the seen-before test while the list keeps first-seen order, so
            ' "b a b" gives "b a"; repeated empty strings from adjacent spaces also shrink to one.
            Dim tmp As New List(Of String)()

            For Each word As String In words
                If Not uniqueWords.Contains(word) Then
                    uniqueWords.Add(word)
                    tmp.Add(word)
                End If
            Next

            ' 重複を除去した単語を結合して返す
            Return String.Join(" ", tmp)

        Catch ex As Exception
            MsgBox("RemoveDuplicateWords関数中にエラーが発生しました: " & ex.Message)
            Return input ' エラー時は元の文字列を返す
        End Try
    End Function
End Class
