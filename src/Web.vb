''' <summary>
''' Opens an address in the embedded WebBrowser1 for eQSL registration and reports problems through
''' Tbox.Msg1; Callsign appears only in the failure message.
''' </summary>
Public Class Web
    Friend Sub x(Address As String, Callsign As String)
        Try
            If String.IsNullOrEmpty(Address) Then
                Tbox.Msg1("［ａｄｄｒｅｓｓ］または［コールサイン］が指定されていませんので送信を中止しました。")
                Exit Sub
            End If

            ' New Uri throws UriFormatException for a malformed address, which the handler below
            ' reports in two messages; other exceptions are not caught here.
            WebBrowser1.Navigate(New Uri(Address))

        Catch ex As UriFormatException
            ' エラーハンドリング
            Tbox.Msg1("ｅＱＳＬ　自動登録でエラーが発生しました。" & vbCrLf &
                  "ｅＱＳＬへのログインパスワード等が正しいかチェックしてください。" & vbCrLf &
                  "環境設定チェック場所 : 34000630   eQSLpassword ｅＱＳＬへのログインパスワード設定" & vbCrLf &
                  ex.Message & vbCrLf &
                  "（メモリ リソース不測の場合は、ＰＣの再起動が必要です。）" & vbCrLf & vbCrLf &
                  "「eqsl.cc」へ送信する内容=" & vbCrLf &
                  Address & vbCrLf & ex.Message)

            Tbox.Msg1("ｅＱＳＬ．ＣＣへの送信に失敗しました。" & vbCrLf &
                  "コールサイン＝［ " & Callsign & " ］")
        End Try
    End Sub


End Class
