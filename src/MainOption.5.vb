' Two button handlers on the options form scan every row of the main log grid's frequency column.
' Each judges a value by the text before its first dot, checked against a fixed list of band
' prefixes. One rewrites out-of-band values into a band-prefixed form, passes the edited grid to
' Main.MainAllDbUpdate and saves a report to MSG.TXT; the other only lists suspect rows. Both
' clear the binding source filter first, drive Tbox's progress bar by row index, collect one
' padded report line per flagged row in Text_OptionMSG, and report errors through Tbox.Msg1 and
' ErrRight.
Option Explicit On
Option Strict Off

Partial Public Class MainOption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each frequency that does not already start with a known band prefix is rebuilt from its
    ''' leading digits and written back to column 4; values it cannot map are restored unchanged and
    ''' flagged for manual correction.
    ''' </summary>
    Private Sub But_FRQhosei_Click(sender As Object, e As EventArgs) Handles But_FRQhosei.Click


        '周波数自動補正　V3.20 2022/02/24

        'シフトJIS用

        Text_OptionMSG.Text = ""
        Dim msg2 As String
        Dim outmsg = ""

        Try
            Voice("作業を開始しました")

            ' With the filter still on, the count and the grid row indexes would cover only the
            ' visible rows, so the other rows would be neither checked nor corrected.
            Main.HAMLOGBindingSource.RemoveFilter()

            Dim frq3, frq4, frq5, frq6 As String
            Dim lenn, cnt3 As Integer
            Dim mhz1, puls As String


            ' Grid rows are read by index from 0 to cnt3, which assumes grid row i matches binding
            ' source item i.
            cnt3 = Main.HAMLOGBindingSource.Count - 1

            Tbox.Pbar("周波数自動補正")
            Tbox.P_Bar.Maximum = cnt3
            For i As Integer = 0 To cnt3
                Tbox.P_Bar.Value = i

                frq3 = Main.HAMLOGDataGridView.Item(1, i).Value.ToString 'コール

                frq4 = Main.HAMLOGDataGridView.Item(2, i).Value.ToString   '日付

                frq5 = Main.HAMLOGDataGridView.Item(3, i).Value.ToString   '時刻

                frq6 = Main.HAMLOGDataGridView.Item(4, i).Value.ToString  '周波

                puls = ""
                ' Keeps the text up to and including the first dot, with a leading space added for
                ' the band comparison; "14.074" gives " 14.", while a value without a dot gives a
                ' lone space that matches no band.
                mhz1 = " " + Mid(frq6, 1, InStr(frq6, "."))

                ' The ranges are string comparisons, so " 52." lies between " 50." and " 54.", and
                ' " 145." between " 144." and " 146."; a matching row already has a valid prefix
                ' and is skipped with no report line.
                If mhz1 = " 1." Or
                    mhz1 = " 3." Or
                    mhz1 = " 7." Or
                    mhz1 = " 10." Or
                    mhz1 = " 14." Or
                    mhz1 = " 18." Or
                    mhz1 = " 21." Or
                    mhz1 = " 24." Or
                    mhz1 = " 28." Or
                    mhz1 = " 29." Or
                    (mhz1 >= " 50." And mhz1 < " 54.") Or
                    (mhz1 >= " 144." And mhz1 < " 146.") Or
                   (mhz1 >= " 430." And mhz1 < " 440.") Or
                   (mhz1 >= " 1200." And mhz1 < " 1300.") Or
                    (mhz1 >= " 2400." And mhz1 < " 2450.") Then
                    GoTo NextNo
                End If

                ' From here on, the whole original value is reworked, not just its part before the
                ' dot.
                mhz1 = " " + frq6

                ' Commas are removed and any resulting double dot is collapsed to one, so "7,050"
                ' becomes "7050" before the prefix tests.
                If InStr(mhz1, ",") > 0 Then
                    mhz1 = Replace(mhz1, ",", "")
                    mhz1 = Replace(mhz1, "..", ".")
                End If

                ' More than four characters, counting the leading space, means the digits after
                ' the prefix are kept: "7050" becomes " 7050", matches " 7" and turns into
                ' "7.050".
                If Len(mhz1) > 4 Then

                    If Mid(mhz1, 1, 2) = " 3" Then puls = "3." & Mid(mhz1, 3)

                    If Mid(mhz1, 1, 2) = " 7" Then puls = "7." & Mid(mhz1, 3)

                    If Mid(mhz1, 1, 3) = " 10" Then puls = "10." & Mid(mhz1, 4)

                    If Mid(mhz1, 1, 3) = " 14" Then puls = "14." & Mid(mhz1, 4)

                    If Mid(mhz1, 1, 3) = " 18" Then puls = "18." & Mid(mhz1, 4)

                    If Mid(mhz1, 1, 3) = " 21" Then puls = "21." & Mid(mhz1, 4)

                    If Mid(mhz1, 1, 3) = " 24" Then puls = "24." & Mid(mhz1, 4)

                    If Mid(mhz1, 1, 3) = " 28" Then puls = "28." & Mid(mhz1, 4)

                    ' Prefixes 51 to 53 are all folded into "50." while keeping the rest of the
                    ' digits.
                    If Mid(mhz1, 1, 3) = " 50" Then puls = "50." & Mid(mhz1, 4)

                    If Mid(mhz1, 1, 3) = " 51" Then puls = "50." & Mid(mhz1, 4)

                    If Mid(mhz1, 1, 3) = " 52" Then puls = "50." & Mid(mhz1, 4)

                    If Mid(mhz1, 1, 3) = " 53" Then puls = "50." & Mid(mhz1, 4)

                    ' The bare " 1" test applies only when no longer prefix matched, so "14074"
                    ' stays "14.074" and does not become "1.4074".
                    If Mid(mhz1, 1, 2) = " 1" And puls = "" Then puls = "1." & Mid(mhz1, 3)

                    ' These three patterns set a fixed band prefix and drop the remaining digits.
                    If Mid(mhz1, 1, 4) = " 0.1" Then puls = "145."

                    If Mid(mhz1, 1, 4) = " 0.4" Then puls = "430."

                    If Mid(mhz1, 1, 4) = " 4.5" Then puls = "145."

                    ' This is written even when puls is empty; the check below puts the original
                    ' value back in that case.
                    Main.HAMLOGDataGridView.Item(4, i).Value = puls

                Else
                    ' Values of up to three characters get only a bare band prefix, such as "21"
                    ' becoming "21.".
                    lenn = Len(mhz1)

                    If Mid(mhz1, 1, 2) = " 3" Then puls = "3."

                    If Mid(mhz1, 1, 2) = " 7" Then puls = "7."

                    If Mid(mhz1, 1, 3) = " 10" Then puls = "10."

                    ' " 144" is tested before " 14", and the " 14" test is guarded by an empty
                    ' puls, so "144" becomes "144." and not "14.".
                    If Mid(mhz1, 1, 4) = " 144" Then puls = "144."

                    If Mid(mhz1, 1, 3) = " 14" And puls = "" Then puls = "14."

                    If Mid(mhz1, 1, 3) = " 18" Then puls = "18."

                    If Mid(mhz1, 1, 3) = " 21" Then puls = "21."

                    If Mid(mhz1, 1, 3) = " 24" Then puls = "24."

                    If Mid(mhz1, 1, 3) = " 28" Then puls = "28."

                    If Mid(mhz1, 1, 3) = " 50" Then puls = "50."

                    If Mid(mhz1, 1, 3) = " 51" Then puls = "50."

                    If Mid(mhz1, 1, 3) = " 52" Then puls = "50."

                    If Mid(mhz1, 1, 3) = " 53" Then puls = "50."

                    If Mid(mhz1, 1, 2) = " 1" And puls = "" Then puls = "1."

                    Main.HAMLOGDataGridView.Item(4, i).Value = puls

                End If

                ' Any mapped value has at least two characters ("1."), so a length of one or less
                ' means no prefix matched.
                If Len(puls) > 1 Then
                    ' LSet pads or cuts the bracketed frequency to 12 characters and the call sign
                    ' to 17, so the report columns line up.
                    msg2 = LSet("[" & frq6 & "]", 12) & LSet("[" & frq3 & "]", 17) & frq4 & " 修正 [" & puls & "]"

                Else
                    ' Undoes the empty value written above, leaving the row for manual correction.
                    Main.HAMLOGDataGridView.Item(4, i).Value = frq6
                    msg2 = LSet("[" & frq6 & "]", 12) & LSet("[" & frq3 & "]", 17) & frq4 & " 未修正（★要手修正★）"

                End If

                outmsg = outmsg + vbCrLf + msg2

NextNo:
            Next

        Catch ex As Exception
            Tbox.Msg1("★　「周波数自動補正-1」で次のエラーがありました。 " & vbCrLf & ex.Message)
            ErrRight("★　「周波数自動補正-1」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try

        ' This sits in its own Try, so it still runs when the loop stopped on an error, and its
        ' own failure is reported under a separate label.
        Try
            Main.MainAllDbUpdate("周波数自動補正-２")
            Tbox.P_Bar.Value = 0

        Catch ex As Exception
            Tbox.Msg1("★　「周波数自動補正-2」で次のエラーがありました。 " & vbCrLf & ex.Message)
            ErrRight("★　「周波数自動補正-2」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try


        ' Every report line is well over five characters, so this is true exactly when at least
        ' one row was reported.
        If Len(outmsg) > 5 Then
            Text_OptionMSG.Text = "次の通り修正しました。(MSG.TXT)にも出力しています。" & vbCrLf &
                 "修正結果を目視確認をしてください。" & vbCrLf &
                 "「不要なドット」などを確認して正しくない周波数の場合はその行の局名をクリック" & vbCrLf &
                 "メイン画面で直接修正してください。" & vbCrLf & vbCrLf & outmsg

            ' The full message, header included, overwrites MSG.TXT in Shift_JIS on each run.
            Dim OutMSGtxt As String = JALVOLIN_MainDir + "\" + "MSG.TXT"
            Using Sw As New System.IO.StreamWriter(OutMSGtxt, False, System.Text.Encoding.GetEncoding("shift_jis"))
                Sw.WriteLine(Text_OptionMSG.Text)
            End Using
        Else
            Text_OptionMSG.Text = "修正はありませんでした。"
        End If

        Main.HAMLOGBindingSource.RemoveFilter()

        Beep()
        Voice("終了しました")

        Tbox.Close()

    End Sub

    '周波数チェック V3.00 2022/02/23

    Private Sub ButFrq_Click(sender As Object, e As EventArgs) Handles ButFrq.Click
        'その他　周波数チェックＶＵ検索除外　Ver.2.42 2021/03/18

        Text_OptionMSG.Text = ""
        Dim msg2 As String
        Dim outmsg = ""

        Try
            Voice("作業を開始しました")

            Main.HAMLOGBindingSource.RemoveFilter()
            ' Reloads the HAMLOG table through the table adapter before the scan.
            Main.HAMLOGTableAdapter.Fill(JALVOLINDataSet.HAMLOG)

            Dim cnt3 As Integer
            cnt3 = Main.HAMLOGBindingSource.Count - 1

            Dim hz As String

            Tbox.Pbar("周波数チェック")
            Tbox.P_Bar.Maximum = cnt3


            For i As Integer = 0 To cnt3
                Tbox.P_Bar.Value = i

                ' Uses the same extraction as the correction handler: text up to the first dot
                ' with a leading space, or a lone space when there is no dot.
                hz = " " + Mid(Main.HAMLOGDataGridView.Item(4, i).Value.ToString, 1, InStr(Main.HAMLOGDataGridView.Item(4, i).Value.ToString, "."))

                ' A row is listed at once when it has no dot, or when the part before the dot runs
                ' past four digits, such as "14074." from "14074.0"; these lines are padded to 70
                ' characters.
                If Len(Trim(hz)) > 5 Or InStr(hz, ".") < 1 Then
                    msg2 = LSet(LSet("[" & Main.HAMLOGDataGridView.Item(4, i).Value.ToString & "]", 12) & LSet("[" &
                    Main.HAMLOGDataGridView.Item(1, i).Value.ToString & "]", 17) &
                            Main.HAMLOGDataGridView.Item(2, i).Value.ToString, 70)

                    outmsg = outmsg + vbCrLf + msg2

                Else


                    ' This is the same band list as in the correction handler, and matching rows
                    ' produce no line.
                    If hz = " 1." Or
                       hz = " 3." Or
                       hz = " 7." Or
                       hz = " 10." Or
                       hz = " 14." Or
                       hz = " 18." Or
                       hz = " 21." Or
                       hz = " 24." Or
                       hz = " 28." Or
                       hz = " 29." Or
                       (hz >= " 50." And hz < " 54.") Or
                       (hz >= " 144." And hz < " 146.") Or
                      (hz >= " 430." And hz < " 440.") Or
                      (hz >= " 1200." And hz < " 1300.") Or
                       (hz >= " 2400." And hz < " 2450.") Then
                        GoTo NextNo

                    End If


                    ' Both branches append the same line, so every row reaching this point is
                    ' reported; "5.0", giving " 5.", is one example.
                    If Len(hz) > 3 Then

                        msg2 = LSet("[" & Main.HAMLOGDataGridView.Item(4, i).Value.ToString & "]", 12) &
                            LSet("[" & Main.HAMLOGDataGridView.Item(1, i).Value.ToString & "]", 17) & Main.HAMLOGDataGridView.Item(2, i).Value.ToString

                        outmsg = outmsg + vbCrLf + msg2

                    Else

                        msg2 = LSet("[" & Main.HAMLOGDataGridView.Item(4, i).Value.ToString & "]", 12) &
                            LSet("[" & Main.HAMLOGDataGridView.Item(1, i).Value.ToString & "]", 17) & Main.HAMLOGDataGridView.Item(2, i).Value.ToString

                        outmsg = outmsg + vbCrLf + msg2

                    End If

                End If

NextNo:
            Next
            Tbox.P_Bar.Value = 0

        Catch ex As Exception
            Tbox.Msg1("★　「周波数チェック」で次のエラーがありました。 " & vbCrLf & ex.Message)
            ErrRight("★　「周波数チェック」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try

        ' True when at least one row was listed; unlike the correction handler, this one writes
        ' nothing to MSG.TXT.
        If Len(outmsg) > 5 Then
            Text_OptionMSG.Text = "次の通り不正データが見つかりましたので修正してください。" & vbCrLf &
                    "ＶＵのデータはチェック不足です。" & vbCrLf &
                    "抽出された場合は無視してください。" & vbCrLf & vbCrLf &
                    "修正したい行の［先頭から約４０バイト以内］の間をクリックしてください。" & vbCrLf &
                    "対象のデータがメイン画面に表示されます。" & vbCrLf & outmsg
        Else
            Text_OptionMSG.Text = "エラーはありませんでした。"
        End If

        Beep()
        Voice("終了しました")

        Tbox.Close()

        Exit Sub
    End Sub

End Class
