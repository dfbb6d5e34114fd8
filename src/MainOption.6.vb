' Two button handlers walk every row of Main's HAMLOG grid and check the report values in columns
' 5 and 6 against the mode in column 3. The correcting handler writes its fixes into the grid and
' then calls Main.MainAllDbUpdate. The checking handler works out similar proposals but only lists
' them. Per row, the rules run in a fixed order (character cleanup, digital-mode digits, SSB, then
' CW/RTTY), so a later rule overwrites an earlier result. Both handlers show a fixed-width report
' in Text_OptionMSG and overwrite MSG.TXT under JALVOLIN_MainDir with the same text.
Imports System.Media
Imports System.Data.OleDb
Imports System.IO
Imports System.Text
Imports System.Threading.Thread
Imports System.Net.Http
Imports Microsoft.VisualBasic.FileIO

Partial Class MainOption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Corrects columns 5 and 6 in place, row by row. Each rule that fires writes straight to the
    ''' grid cell, so the last matching rule decides the stored value. All tests read the original
    ''' text captured at the top of the row, not the value an earlier rule just wrote.
    ''' </summary>
    Private Sub But_RSThosei_Click(sender As Object, e As EventArgs) Handles But_RSThosei.Click
        Text_OptionMSG.Text = ""
        Dim Mstr As String
        Dim OptionMsg As String = ""

        Try
            Voice("作業を開始しました")
            ' Clearing the filter makes the binding source count, and so the loop bound, cover
            ' every record. The grid is then read by the same row indexes.
            Main.HAMLOGBindingSource.RemoveFilter()

            ' This is the last index, not a count: with zero rows it is -1 and the loop body never
            ' runs.
            Dim Nrec As Integer = Main.HAMLOGBindingSource.Count - 1
            Dim lcall, fcall As String
            Dim maxnum As String
            Dim hrst2 As String
            Dim maxstr, maxstr2 As String
            Dim mode As String
            Tbox.Pbar("ＲＳＴチェック")
            ' The bar's maximum is the last row index, so it is full on the final row; it is reset
            ' to 0 after the loop.
            Tbox.P_Bar.Maximum = Nrec
            For I = 0 To Nrec
                Tbox.P_Bar.Value = I
                ' A cell whose Value is Nothing throws here, which jumps to the Catch and skips
                ' all remaining rows.
                lcall = Main.HAMLOGDataGridView.Item(1, I).Value.ToString
                fcall = Main.HAMLOGDataGridView.Item(2, I).Value.ToString
                mode = Main.HAMLOGDataGridView.Item(3, I).Value.ToString

                maxnum = Main.HAMLOGDataGridView.Item(5, I).Value.ToString
                maxstr = Main.HAMLOGDataGridView.Item(6, I).Value.ToString
                Mstr = ""
                hrst2 = ""
                maxstr2 = ""

                ''まずはデータの修正を行う
                If InStr(maxnum, " ") > 0 OrElse InStr(maxnum, "--") > 0 OrElse InStr(maxnum, "++") > 0 _
                    OrElse InStr(maxnum, ".") > 0 _
                    OrElse InStr(maxnum, "*") > 0 OrElse InStr(maxnum, "=") > 0 Then
                    ' Cleanup for column 5 drops spaces, dots and asterisks, collapses doubled
                    ' signs and turns '=' into '-'; e.g. ' 5 9.' becomes '59'. Each Replace makes
                    ' a single pass, so '---' becomes '--'.
                    hrst2 = maxnum
                    hrst2 = Replace$(hrst2, " ", "")
                    hrst2 = Replace$(hrst2, "--", "-")
                    hrst2 = Replace$(hrst2, "++", "+")
                    hrst2 = Replace$(hrst2, ".", "")
                    hrst2 = Replace$(hrst2, "*", "")
                    hrst2 = Replace$(hrst2, "=", "-")
                    Main.HAMLOGDataGridView.Item(5, I).Value = hrst2
                End If

                If InStr(maxstr, " ") > 0 OrElse InStr(maxstr, "--") > 0 OrElse InStr(maxstr, "++") > 0 _
                    OrElse InStr(maxstr, ".") > 0 _
                    OrElse InStr(maxstr, "*") > 0 OrElse InStr(maxstr, "=") > 0 Then
                    ' Same cleanup for column 6, except that '=' is removed instead of turned into
                    ' '-': '=10' becomes '10' here but '-10' in column 5.
                    maxstr2 = maxstr
                    maxstr2 = Replace$(maxstr2, " ", "")
                    maxstr2 = Replace$(maxstr2, "--", "-")
                    maxstr2 = Replace$(maxstr2, "++", "+")
                    maxstr2 = Replace$(maxstr2, ".", "")
                    maxstr2 = Replace$(maxstr2, "*", "")
                    maxstr2 = Replace$(maxstr2, "=", "")
                    Main.HAMLOGDataGridView.Item(6, I).Value = maxstr2
                End If

                ''桁数がおかしい場合
                If Mid$(mode, 1, 2) = "FT" OrElse Mid$(mode, 1, 2) = "JT" OrElse Mid$(mode, 1, 2) = "Q6" Then
                    ' Applies to any mode whose first two characters are FT, JT or Q6. A leading
                    ' digit is compared as a one-character string: 3 to 9 gives '+00', and 0 to 2
                    ' gets a '-' prefix. For example, '15' becomes '-15', '59' becomes '+00' and
                    ' '123' becomes '-123'.
                    If Mid$(maxnum, 1, 1) <= "9" And Mid$(maxnum, 1, 1) >= "0" Then
                        If Mid$(maxnum, 1, 1) < "0" Or Mid$(maxnum, 1, 1) > "2" Then
                            hrst2 = "+00"
                        Else
                            hrst2 = "-" & maxnum
                        End If
                        Main.HAMLOGDataGridView.Item(5, I).Value = hrst2
                    End If
                    ' A two-character value without a sign follows the same digit rule. A signed
                    ' one gets a zero inserted, e.g. '-5' becomes '-05' and '+3' becomes '+03'.
                    ' Anything shorter than two characters, including an empty cell, becomes
                    ' '+00'.
                    If Len(maxnum) = 2 Then
                        If Mid$(maxnum, 1, 1) <> "+" AndAlso Mid$(maxnum, 1, 1) <> "-" Then
                            If Mid$(maxnum, 1, 1) < "0" Or Mid$(maxnum, 1, 1) > "2" Then
                                hrst2 = "+00"
                            Else
                                hrst2 = "-" & maxnum
                            End If
                        Else
                            hrst2 = Mid$(maxnum, 1, 1) & "0" & Mid$(maxnum, 2, 1)
                        End If
                        Main.HAMLOGDataGridView.Item(5, I).Value = hrst2
                    ElseIf Len(maxnum) < 2 Then
                        hrst2 = "+00"
                        Main.HAMLOGDataGridView.Item(5, I).Value = hrst2
                    End If

                    ' Column 6 gets the same digital-mode rules as column 5.
                    If Mid$(maxstr, 1, 1) <= "9" And Mid$(maxstr, 1, 1) >= "0" Then
                        If Mid$(maxstr, 1, 1) < "0" Or Mid$(maxstr, 1, 1) > "2" Then
                            maxstr2 = "+00"
                        Else
                            maxstr2 = "-" & maxstr
                        End If
                        Main.HAMLOGDataGridView.Item(6, I).Value = maxstr2
                    End If
                    If Len(maxstr) = 2 Then
                        If Mid$(maxstr, 1, 1) <> "+" AndAlso Mid$(maxstr, 1, 1) <> "-" Then
                            If Mid$(maxstr, 1, 1) < "0" Or Mid$(maxstr, 1, 1) > "2" Then
                                maxstr2 = "+00"
                            Else
                                maxstr2 = "-" & maxstr
                            End If
                        Else
                            maxstr2 = Mid$(maxstr, 1, 1) & "0" & Mid$(maxstr, 2, 1)
                        End If
                        Main.HAMLOGDataGridView.Item(6, I).Value = maxstr2
                    ElseIf Len(maxstr) < 2 Then
                        maxstr2 = "+00"
                        Main.HAMLOGDataGridView.Item(6, I).Value = maxstr2
                    End If
                End If

                ' SSB, CW and RTTY are exact, case-sensitive matches. SSB wants exactly two
                ' characters that IsAllDigit accepts, and CW or RTTY want exactly three; anything
                ' else gets the default, e.g. SSB '5 9' becomes '59' and CW '59' becomes '599'.
                If mode = "SSB" Then
                    If Len(maxnum) < 2 OrElse Len(maxnum) > 2 OrElse IsAllDigit(maxnum) = False Then
                        hrst2 = "59"
                        Main.HAMLOGDataGridView.Item(5, I).Value = hrst2
                    End If
                    If Len(maxstr) < 2 OrElse Len(maxstr) > 2 OrElse IsAllDigit(maxstr) = False Then
                        maxstr2 = "59"
                        Main.HAMLOGDataGridView.Item(6, I).Value = maxstr2
                    End If
                End If
                If mode = "CW" OrElse mode = "RTTY" Then
                    If Len(maxnum) < 3 OrElse Len(maxnum) > 3 OrElse IsAllDigit(maxnum) = False Then
                        hrst2 = "599"
                        Main.HAMLOGDataGridView.Item(5, I).Value = hrst2
                    End If
                    If Len(maxstr) < 3 OrElse Len(maxstr) > 3 OrElse IsAllDigit(maxstr) = False Then
                        maxstr2 = "599"
                        Main.HAMLOGDataGridView.Item(6, I).Value = maxstr2
                    End If
                End If

                ' hrst2 and maxstr2 are non-empty only when some rule fired, so they work as
                ' change flags. Each report line pairs the original value with its final
                ' replacement, and LSet pads or cuts each field to a fixed width so it lines up
                ' under the header.
                If Len(hrst2) > 0 AndAlso Len(maxstr2) > 0 Then
                    Mstr = LSet(maxnum, 4) & " -> " & LSet(hrst2, 10) & LSet(maxstr, 4) & " -> " & LSet(maxstr2, 5)
                    OptionMsg &= Mstr & LSet(mode, 6) & LSet(lcall, 14) & LSet(fcall, 16) & vbCrLf
                ElseIf Len(hrst2) > 0 Then
                    Mstr = LSet(maxnum, 4) & " -> " & LSet(hrst2, 10) & " ----------- "
                    OptionMsg &= Mstr & LSet(mode, 6) & LSet(lcall, 14) & LSet(fcall, 16) & vbCrLf
                ElseIf Len(maxstr2) > 0 Then
                    Mstr = " -----------      " & LSet(maxstr, 4) & " -> " & LSet(maxstr2, 5)
                    OptionMsg &= Mstr & LSet(mode, 6) & LSet(lcall, 14) & LSet(fcall, 16) & vbCrLf
                End If
            Next
            Tbox.P_Bar.Value = 0
        Catch ex As Exception
            Tbox.Msg1("★　「ＲＳＴ自動修正-1」で次のエラーがありました。 " & vbCrLf & ex.Message)
            ErrRight("★　「ＲＳＴ自動修正-1」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        ' This sits outside the Try, so it is called even when a row threw and only part of the
        ' grid was corrected.
        Main.MainAllDbUpdate("ＲＳＴ自動補正－２")
        ' Any report line is far longer than five characters, so this is a test for at least one
        ' changed row.
        If Len(OptionMsg) > 5 Then
            Text_OptionMSG.Text = "次の通りＲＳＴを修正しました。(MSG.TXT)にも出力しています。" & vbCrLf & vbCrLf &
                        "モード優先で修正しています。" & vbCrLf &
                        "修正を行うには下の修正項目をクリックしてください。" & vbCrLf &
                        "メイン画面に交信日時で抽出されますので必要に応じて修正してください。" & vbCrLf & vbCrLf &
                        "HRST--------------MRST---------MODE--CALLSIGN------DATE------------" & vbCrLf & OptionMsg
            ' Append is False, so MSG.TXT is overwritten with exactly the on-screen text, encoded
            ' as Shift_JIS for the Japanese wording.
            Dim pathstr As String = JALVOLIN_MainDir & "\MSG.TXT"
            Using sw As New StreamWriter(pathstr, False, Encoding.GetEncoding("shift_jis"))
                sw.WriteLine(Text_OptionMSG.Text)
            End Using
        Else
            Text_OptionMSG.Text = "自動修正はありませんでした。" & vbCrLf & vbCrLf &
                        "再度チェックボタンでチェックしてエラーがある場合は手作業で修正してください。" & vbCrLf &
                        "チェックし表示された項目をクリックしてメイン画面で直接修正してください。"
        End If
        Main.HAMLOGBindingSource.RemoveFilter()
        Beep()
        Voice("終了しました")
        ' This is reached on both the success and error paths, so the progress window always
        ' closes.
        Tbox.Close()
    End Sub

    ''' <summary>
    ''' The read-only counterpart: it builds proposals with mostly the same rules but never writes
    ''' to the grid or calls the database update. Its cleanup trigger and its digital-mode rule
    ''' differ from the correcting handler, as noted below.
    ''' </summary>
    Private Sub But_Rst_Click(sender As Object, e As EventArgs) Handles But_Rst.Click
        Text_OptionMSG.Text = ""
        Dim Mstr As String
        Dim OptionMsg As String = ""
        Try
            Voice("作業を開始しました")
            Main.HAMLOGBindingSource.RemoveFilter()
            Dim Nrec As Integer = Main.HAMLOGBindingSource.Count - 1
            Dim lcall, fcall As String
            Dim maxnum As String
            Dim hrst2 As String
            Dim maxstr, maxstr2 As String
            Dim mode As String
            Tbox.Pbar("ＲＳＴチェック")
            Tbox.P_Bar.Maximum = Nrec
            For I = 0 To Nrec
                Tbox.P_Bar.Value = I
                lcall = Main.HAMLOGDataGridView.Item(1, I).Value.ToString
                fcall = Main.HAMLOGDataGridView.Item(2, I).Value.ToString
                mode = Main.HAMLOGDataGridView.Item(3, I).Value.ToString

                maxnum = Main.HAMLOGDataGridView.Item(5, I).Value.ToString
                maxstr = Main.HAMLOGDataGridView.Item(6, I).Value.ToString
                Mstr = ""
                hrst2 = ""
                maxstr2 = ""

                ''まずはデータの修正を行う
                If InStr(maxnum, " ") > 0 OrElse InStr(maxnum, ".") > 0 _
                                OrElse InStr(maxnum, "*") > 0 OrElse InStr(maxnum, "=") > 0 _
                                OrElse StrCount(maxnum, "+") > 1 OrElse StrCount(maxnum, "-") > 1 Then
                    ' Cleanup also triggers when StrCount reports more than one '+' or more than
                    ' one '-', not only adjacent pairs. The replacements still only collapse
                    ' adjacent doubles, so '-5-' is listed unchanged; the on-screen text leaves
                    ' such rows for manual fixing.
                    hrst2 = maxnum
                    hrst2 = Replace$(hrst2, " ", "")
                    hrst2 = Replace$(hrst2, "--", "-")
                    hrst2 = Replace$(hrst2, "++", "+")
                    hrst2 = Replace$(hrst2, ".", "")
                    hrst2 = Replace$(hrst2, "*", "")
                    hrst2 = Replace$(hrst2, "=", "-")
                End If
                If InStr(maxstr, " ") > 0 OrElse InStr(maxstr, ".") > 0 _
                            OrElse InStr(maxstr, "*") > 0 OrElse InStr(maxstr, "=") > 0 _
                                OrElse StrCount(maxstr, "+") > 1 OrElse StrCount(maxstr, "-") > 1 Then
                    ' Column 6 uses the same trigger and, unlike the correcting handler, also
                    ' turns '=' into '-'.
                    maxstr2 = maxstr
                    maxstr2 = Replace$(maxstr2, " ", "")
                    maxstr2 = Replace$(maxstr2, "--", "-")
                    maxstr2 = Replace$(maxstr2, "++", "+")
                    maxstr2 = Replace$(maxstr2, ".", "")
                    maxstr2 = Replace$(maxstr2, "*", "")
                    maxstr2 = Replace$(maxstr2, "=", "-")
                End If

                ''桁数がおかしい場合
                If Mid$(mode, 1, 2) = "FT" OrElse Mid$(mode, 1, 2) = "JT" OrElse Mid$(mode, 1, 2) = "Q6" Then
                    ' Any leading digit first proposes '+00' outright. The two-character rule that
                    ' follows overrides this for two-character values, so '15' still becomes
                    ' '-15'. '123' stays '+00' here, whereas the correcting handler writes '-123'.
                    If Mid$(maxnum, 1, 1) <= "9" And Mid$(maxnum, 1, 1) >= "0" Then
                        hrst2 = "+00"
                    End If
                    If Len(maxnum) = 2 Then
                        If Mid$(maxnum, 1, 1) <> "+" AndAlso Mid$(maxnum, 1, 1) <> "-" Then
                            If Mid$(maxnum, 1, 1) < "0" Or Mid$(maxnum, 1, 1) > "2" Then
                                hrst2 = "+00"
                            Else
                                hrst2 = "-" & maxnum
                            End If
                        Else
                            hrst2 = Mid$(maxnum, 1, 1) & "0" & Mid$(maxnum, 2, 1)
                        End If
                    ElseIf Len(maxnum) < 2 Then
                        hrst2 = "+00"
                    End If

                    ' Column 6 follows the same digital-mode sequence as column 5 in this handler.
                    If Mid$(maxstr, 1, 1) <= "9" And Mid$(maxstr, 1, 1) >= "0" Then
                        maxstr2 = "+00"
                    End If
                    If Len(maxstr) = 2 Then
                        If Mid$(maxstr, 1, 1) <> "+" AndAlso Mid$(maxstr, 1, 1) <> "-" Then
                            If Mid$(maxstr, 1, 1) < "0" Or Mid$(maxstr, 1, 1) > "2" Then
                                maxstr2 = "+00"
                            Else
                                maxstr2 = "-" & maxstr
                            End If
                        Else
                            maxstr2 = Mid$(maxstr, 1, 1) & "0" & Mid$(maxstr, 2, 1)
                        End If
                    ElseIf Len(maxstr) < 2 Then
                        maxstr2 = "+00"
                    End If
                End If

                ' The SSB and CW/RTTY rules match the correcting handler; they only overwrite the
                ' proposal variables, and nothing reaches the grid.
                If mode = "SSB" Then
                    If Len(maxnum) < 2 OrElse Len(maxnum) > 2 OrElse IsAllDigit(maxnum) = False Then
                        hrst2 = "59"
                    End If
                    If Len(maxstr) < 2 OrElse Len(maxstr) > 2 OrElse IsAllDigit(maxstr) = False Then
                        maxstr2 = "59"
                    End If
                End If
                If mode = "CW" OrElse mode = "RTTY" Then
                    If Len(maxnum) < 3 OrElse Len(maxnum) > 3 OrElse IsAllDigit(maxnum) = False Then
                        hrst2 = "599"
                    End If
                    If Len(maxstr) < 3 OrElse Len(maxstr) > 3 OrElse IsAllDigit(maxstr) = False Then
                        maxstr2 = "599"
                    End If
                End If

                ' Same line layout as the correcting handler, so this listing shows what each row
                ' would be proposed to become.
                If Len(hrst2) > 0 AndAlso Len(maxstr2) > 0 Then
                    Mstr = LSet(maxnum, 4) & " -> " & LSet(hrst2, 10) & LSet(maxstr, 4) & " -> " & LSet(maxstr2, 5)
                    OptionMsg &= Mstr & LSet(mode, 6) & LSet(lcall, 14) & LSet(fcall, 16) & vbCrLf
                ElseIf Len(hrst2) > 0 Then
                    Mstr = LSet(maxnum, 4) & " -> " & LSet(hrst2, 10) & " ----------- "
                    OptionMsg &= Mstr & LSet(mode, 6) & LSet(lcall, 14) & LSet(fcall, 16) & vbCrLf
                ElseIf Len(maxstr2) > 0 Then
                    Mstr = " -----------      " & LSet(maxstr, 4) & " -> " & LSet(maxstr2, 5)
                    OptionMsg &= Mstr & LSet(mode, 6) & LSet(lcall, 14) & LSet(fcall, 16) & vbCrLf
                End If
            Next
            Tbox.P_Bar.Value = 0
        Catch ex As Exception
            Tbox.Msg1("★　「ＲＳＴ自動修正-1」で次のエラーがありました。 " & vbCrLf & ex.Message)
            ErrRight("★　「ＲＳＴ自動修正-1」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        ' The output goes to the same MSG.TXT path, so running a check replaces the report from an
        ' earlier correction run.
        If Len(OptionMsg) > 5 Then
            Text_OptionMSG.Text = "次の通りモードとＲＳＴが不一致のデータを抽出しました。(MSG.TXT)にも出力しています。" & vbCrLf & vbCrLf &
                        "モード優先でチェックしています。" & vbCrLf &
                        "ＲＳＴ優先の場合は事前にチェックをして修正してください。" & vbCrLf &
                        "［+、-］記号が２個ある場合は手作業で修正してください。" & vbCrLf &
                        "モード優先でＯＫの場合は右のボタンで一括修正できます。" & vbCrLf &
                        "修正を行うには下の修正したい行をクリックしてください。" & vbCrLf &
                        "メイン画面に交信日時で抽出されますので必要に応じて修正してください。" & vbCrLf & vbCrLf &
                        "HRST--------------MRST---------MODE--CALLSIGN------DATE------------" & vbCrLf & OptionMsg
            Dim pathstr As String = JALVOLIN_MainDir & "\MSG.TXT"
            Using sw As New StreamWriter(pathstr, False, Encoding.GetEncoding("shift_jis"))
                sw.WriteLine(Text_OptionMSG.Text)
            End Using
        Else
            Text_OptionMSG.Text = "不正チェックでは問題がありませんでした。" & vbCrLf & vbCrLf &
                        "[ｽﾍﾟｰｽ][.][*][=][--][++]の混入[+、-]がそれぞれ２個以上のもの、" & vbCrLf &
                        "モードに対するＲＳＴの桁が不自然なものについてチェックしました。" & vbCrLf & vbCrLf &
                        "念のため右の自動補正ボタンでも確認してください。"
        End If
        Main.HAMLOGBindingSource.RemoveFilter()
        Beep()
        Voice("終了しました")
        Tbox.Close()
    End Sub

End Class
