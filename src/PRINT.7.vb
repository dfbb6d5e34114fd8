' Prints the QSO record selected in the main log grid onto a postcard-sized sheet, with a separate
' entry point for SWL cards. The SWL button checks that a format, a DX station and an SWL code are
' chosen, then hands over to the current-record print handler. That handler copies cells of the
' current row into the shared Dt_QSO array and row 1 of linePrintDT, then calls Print on
' PrintDocument2 (formats 1, 3, 4) or PrintDocument3 (formats 2, 5). Before printing, each path
' looks for a postcard paper size and may show a print dialog, depending on the PrinterChoice
' setting. Errors in the print handler are caught and shown with a dump of every Dt_QSO entry.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Friend Class PRINT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SWL entry point; it validates the SWL-specific inputs and then reuses the current-record
    ''' print handler rather than printing itself.
    ''' </summary>
    Private Sub But_SWLprint_Click(sender As Object, e As EventArgs) Handles But_SWLprint.Click
        ' Text_SWL must be filled because formats 4 and 5 copy it into Dt_QSO(11) as the CFM text;
        ' a Label_DXcal containing "DX局" is rejected like an empty one.
        If InStr(Label_format.Text, "選択中様式") < 1 OrElse Label_DXcal.Text = "" OrElse Text_SWL.Text = "" OrElse InStr(Label_DXcal.Text, "DX局") > 0 Then
            Tbox.Msg1("［様式、ＤＸ局、ＳＷＬコード］が正しく選択されているかを確認ください。")
            Beep()
            Exit Sub
        End If
        'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
        If Radio_Form4.Checked OrElse Radio_Form5.Checked Then
            '↑　SWL PAPER 側で行う
            'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
            But_PRINT2_Click(Nothing, Nothing)
        Else
            ' Only formats 4 and 5 take the SWL code from Text_SWL, so the other formats are
            ' refused here even though the print handler accepts them.
            Tbox.Msg1("最初に用紙を選択してください。" & vbCrLf & "様式は「ＳＷＬ」の「裏面白紙」or「フリーフォーマット」を選択してください。")
            Beep()
        End If
    End Sub

    ''' <summary>
    ''' Prints only the grid's current row; it may also be called directly with Nothing arguments,
    ''' which it never reads. Any Exit Sub inside the Try leaves without the closing Voice call.
    ''' </summary>
    Private Sub But_PRINT2_Click(sender As Object, e As EventArgs) Handles But_PRINT2.Click '表示中のデータの印刷
        Try
            ' At least one of the five formats must be chosen, because the choice decides which
            ' PrintDocument and dialog are used below.
            If Radio_Form1.Checked = False And Radio_Form2.Checked = False And Radio_Form3.Checked = False And Radio_Form4.Checked = False And Radio_Form5.Checked = False Then
                Voice("最初に用紙を選択してください")
                Exit Sub
            End If
            ' With an empty (for example over-filtered) binding source there is nothing to print,
            ' so the filter is dropped to show the full log again.
            If Main.HAMLOGBindingSource.Count < 1 Then
                Voice("印刷データを選択してください")
                Main.HAMLOGBindingSource.RemoveFilter()
                Exit Sub
            End If
            ' If the grid has no current row, reading Index throws and the Catch block reports it.
            Dim LINENO As Integer = Main.HAMLOGDataGridView.CurrentRow.Index
            'DBのPRINTへ、Column-11 のPを転送
            If Len(Trim(Main.HAMLOGDataGridView.Item(11, LINENO).Value.ToString)) < 1 Then
                ' When column 11 is blank, column 26 ends up as a space followed by the trimmed
                ' callsign from column 1.
                If Len(Trim(Main.HAMLOGDataGridView.Item(11, LINENO).Value.ToString)) > 0 Then
                    Main.HAMLOGDataGridView.Item(26, LINENO).Value = " " & Trim(Main.HAMLOGDataGridView.Item(11, LINENO).Value.ToString)
                Else
                    Main.HAMLOGDataGridView.Item(26, LINENO).Value = " " & Trim(Main.HAMLOGDataGridView.Item(1, LINENO).Value.ToString)
                End If
            End If

            Dim I As Integer
            ' All 33 Dt_QSO slots are reset, so fields that are skipped below because they are too
            ' short stay empty instead of keeping values from an earlier print.
            MaxPRINT = 1
            For I = 0 To 32
                Dt_QSO(I) = ""
            Next

            '＝＝＝＝へたくそだがＱＳＬは後回し＝＝＝＝

            '＝＝＝＝へたくそだがＱＳＬは後回し＝＝＝＝
            If Radio_Form1.Checked = True OrElse Radio_Form3.Checked = True OrElse Radio_Form4.Checked = True Then
                'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
                '以下、SWLパピルス用
                'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
                'プリンターにサイズ設定を行う
                ' ページの用紙サイズを設定
                Dim psa As Printing.PaperKind = PaperKind.JapanesePostcard
                Dim buf As Boolean = False
                ' The loop does not stop at the first hit, so the last matching size in the
                ' printer's list is the one applied.
                For Each size As PaperSize In PrintDocument2.PrinterSettings.PaperSizes
                    ' Mono は はがき（100x148mm = 394x583 / 100インチ）を Kind=Custom で返すため大きさでも判定
                    If size.Kind = psa OrElse (Math.Abs(size.Width - 394) < 2 AndAlso Math.Abs(size.Height - 583) < 2) Then
                        ' The size is set on DefaultPageSettings, so it applies to pages printed
                        ' by PrintDocument2 from now on.
                        PrintDocument2.DefaultPageSettings.PaperSize = size
                        buf = True
                    End If
                Next

                ' BindingSource.Find returns -1 when no PrinterChoice row exists; in that case no
                ' dialog is shown and printing goes on.
                Dim kyRow = DormeLio.KankyouBindingSource.Find("Koumoku", "PrinterChoice") '環境設定のget 
                If kyRow >= 0 Then
                    Dim K0 As String = DormeLio.KankyouDataGridView.Item(2, kyRow).Value.ToString
                    ' Only the value "1" in column 2 of that setting row turns on the print
                    ' dialog; cancelling it ends the method without printing.
                    If K0 = "1" Then
                        'Page Layout Dialog Boxを設定
                        Dim rDL = PrintDialog2.ShowDialog()
                        If rDL = DialogResult.OK Then
                        Else
                            Exit Sub
                        End If
                    End If
                End If

                If buf Then
                    Text_MSG.Text = "はがきサイズにプリンターの設定ができました。" & vbCrLf & Text_MSG.Text
                Else
                    ' In this branch a missing postcard size still lets the user go on, and
                    ' answering No stops before anything is printed.
                    Dim dResult = MessageBox.Show("指定の用紙（はがき）サイズ「JapanesePostcard」に自動設定ができませんでしたがこのまま印刷を行うことが出来ます。" & vbCrLf &
                                   "正しく印刷ができないプリンターの場合は、事前にはがきサイズに設定を行っておいて下さい。" & vbCrLf &
                                   "印刷を行いますか、", "実施確認",
                                   MessageBoxButtons.YesNo,
                                   MessageBoxIcon.Question)
                    If dResult = DialogResult.No Then
                        Exit Sub
                    End If

                End If

                '＝＝ ＝＝ ＝＝
                rNum = 1 '書き込み行番号
                ' Column indexes of the grid match the Dt_QSO indexes used below, e.g. callsign at
                ' 1, date-time at 2, country class at 7.
                Dt_QSO(1) = Main.HAMLOGDataGridView.Item(1, LINENO).Value.ToString 'Callsign
                Dt_QSO(2) = Main.HAMLOGDataGridView.Item(2, LINENO).Value.ToString '日付時間
                Dt_QSO(7) = Main.HAMLOGDataGridView.Item(7, LINENO).Value.ToString '国内海外
                If Dt_QSO(7) = "JA" And Check_JstGmt.Checked = True Then
                    ' For domestic ("JA") records with the JST box checked, the stored time gets 9
                    ' hours added; a stored 15:30 prints as 00:30 of the next day.
                    Dt_QSO(2) = Format(DateAdd(DateInterval.Hour, 9, CDate(Dt_QSO(2))), "yyyy/MM/dd HH:mm")
                End If
                Dt_QSO(3) = Main.HAMLOGDataGridView.Item(3, LINENO).Value.ToString 'MODE
                Dt_QSO(4) = Main.HAMLOGDataGridView.Item(4, LINENO).Value.ToString 'Hz ★差分
                Dt_QSO(5) = Main.HAMLOGDataGridView.Item(5, LINENO).Value.ToString '単位Hz

                '-----2019/01/31-----
                If Radio_Form4.Checked Then
                    'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
                    Dt_QSO(11) = Text_SWL.Text 'CFM
                    'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
                Else
                    ' Outside format 4 the CFM text comes from column 11, but only when it is
                    ' longer than 2 characters; otherwise slot 11 stays empty.
                    If Len(Main.HAMLOGDataGridView.Item(11, LINENO).Value.ToString) > 2 Then
                        Dt_QSO(11) = Main.HAMLOGDataGridView.Item(11, LINENO).Value.ToString 'CFM
                    End If
                End If


                '-----2019/01/30-----start
                If Len(Main.HAMLOGDataGridView.Item(24, LINENO).Value.ToString) > 1 Then
                    ' Columns 24, 25, 27 and 28 are copied only when longer than one character, so
                    ' one-character values print as empty.
                    Dt_QSO(24) = Main.HAMLOGDataGridView.Item(24, LINENO).Value.ToString 'QSLRAD
                End If
                If Len(Main.HAMLOGDataGridView.Item(25, LINENO).Value.ToString) > 1 Then
                    Dt_QSO(25) = Main.HAMLOGDataGridView.Item(25, LINENO).Value.ToString 'QSLLNO
                End If
                If Len(Main.HAMLOGDataGridView.Item(27, LINENO).Value.ToString) > 1 Then
                    Dt_QSO(27) = Main.HAMLOGDataGridView.Item(27, LINENO).Value.ToString 'DXFLG
                End If
                If Len(Main.HAMLOGDataGridView.Item(28, LINENO).Value.ToString) > 1 Then
                    Dt_QSO(28) = Main.HAMLOGDataGridView.Item(28, LINENO).Value.ToString 'DXCAL
                End If

                'DBのPRINTへ、Column-11 のPを転送
                If Len(Trim(Main.HAMLOGDataGridView.Item(11, LINENO).Value.ToString)) < 1 Then
                    ' Slot 26 falls back to the callsign when column 11 is blank, in the same way
                    ' as the grid's column 26 above.
                    Dt_QSO(26) = Main.HAMLOGDataGridView.Item(1, LINENO).Value.ToString
                Else
                    Dt_QSO(26) = Main.HAMLOGDataGridView.Item(11, LINENO).Value.ToString
                End If

                '-----2019/01/30-----end

                linePrintDT(rNum, 0) = Dt_QSO(2) '日付時間
                ' With the digit-trim box on, the frequency is cut at the decimal point; the
                ' prefix up to the dot picks the rule, e.g. "3.525" keeps one decimal as "3.5",
                ' while "7.025" becomes "7." and "14.025" becomes "14.".
                If InStr(Dt_QSO(4), ".") > 0 And Check_KETA.Checked Then
                    Select Case Mid(Dt_QSO(4), 1, InStr(Trim(Dt_QSO(4)), "."))
                        Case "1.", "3."
                            ' The result gets two leading spaces and is padded to 7 characters,
                            ' e.g. "  3.5  ", so every case prints at the same width.
                            Dt_QSO(4) = "  " & Mid(Dt_QSO(4), 1, InStr(Trim(Dt_QSO(4)), ".") + 1)
                            Dt_QSO(4) = LSet(Dt_QSO(4), 7)
                        Case Else
                            Dt_QSO(4) = "  " & Mid(Dt_QSO(4), 1, InStr(Trim(Dt_QSO(4)), "."))
                            Dt_QSO(4) = LSet(Dt_QSO(4), 7)
                    End Select

                End If
                ' Row 1 of linePrintDT holds date-time, frequency, mode and unit; it is filled
                ' before Print so the document's page events see it.
                linePrintDT(rNum, 1) = Dt_QSO(4) '周波数
                linePrintDT(rNum, 2) = Dt_QSO(3) 'MODE
                linePrintDT(rNum, 3) = Dt_QSO(5) '単位

                'TRK用
                PrintDocument2.Print()
                ' New messages are added at the top of Text_MSG, so the latest status is shown
                ' first.
                Text_MSG.Text = "プリンターにデータ転送を終了しました。" & vbCrLf & Text_MSG.Text
                'GENQSL.txt への出力
                If Radio_Form1.Checked = True OrElse Radio_Form2.Checked = True Then GenQsl_T()
                'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
                '以上、SWLパピルス用
                'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
            ElseIf Radio_Form2.Checked = True OrElse Radio_Form5.Checked = True Then
                'プリンターにサイズ設定を行う
                ' ページの用紙サイズを設定
                'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
                '以下、SWLパピルス用
                'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
                Dim psa As Printing.PaperKind = PaperKind.JapanesePostcard
                Dim buf As Boolean = False
                ' Same postcard search as the first branch, but on PrintDocument3; here it runs
                ' before the optional dialog, and a miss only shows a notice and printing
                ' continues.
                For Each size As PaperSize In PrintDocument3.PrinterSettings.PaperSizes
                    If size.Kind = psa OrElse (Math.Abs(size.Width - 394) < 2 AndAlso Math.Abs(size.Height - 583) < 2) Then
                        PrintDocument3.DefaultPageSettings.PaperSize = size
                        buf = True
                    End If
                Next
                If buf Then
                    Text_MSG.Text = "はがきサイズにプリンターの設定ができました。" & vbCrLf & Text_MSG.Text
                Else
                    MessageBox.Show("指定の用紙（はがき）サイズが設定できませんでした。")
                End If

                ' Same PrinterChoice check as above, using PrintDialog3; cancelling ends the
                ' method without printing.
                Dim kyRow = DormeLio.KankyouBindingSource.Find("Koumoku", "PrinterChoice") '環境設定のget 
                If kyRow >= 0 Then
                    Dim K0 As String = DormeLio.KankyouDataGridView.Item(2, kyRow).Value.ToString
                    If K0 = "1" Then
                        'Page Layout Dialog Boxを設定
                        Dim rDL = PrintDialog3.ShowDialog()
                        If rDL = DialogResult.OK Then
                        Else
                            Exit Sub
                        End If
                    End If
                End If

                '＝＝ ＝＝ ＝＝
                rNum = 1 '書き込み行番号
                Dt_QSO(1) = Main.HAMLOGDataGridView.Item(1, LINENO).Value.ToString 'Callsign
                Dt_QSO(2) = Main.HAMLOGDataGridView.Item(2, LINENO).Value.ToString '日付時間
                Dt_QSO(7) = Main.HAMLOGDataGridView.Item(7, LINENO).Value.ToString '国内海外
                If Dt_QSO(7) = "JA" And Check_JstGmt.Checked = True Then
                    Dt_QSO(2) = Format(DateAdd(DateInterval.Hour, 9, CDate(Dt_QSO(2))), "yyyy/MM/dd HH:mm")
                End If
                Dt_QSO(3) = Main.HAMLOGDataGridView.Item(3, LINENO).Value.ToString 'MODE
                Dt_QSO(4) = Main.HAMLOGDataGridView.Item(4, LINENO).Value.ToString 'Hz ★差分
                Dt_QSO(5) = Main.HAMLOGDataGridView.Item(5, LINENO).Value.ToString '単位Hz

                '-----2019/01/31-----
                If Radio_Form5.Checked Then
                    'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
                    Dt_QSO(11) = Text_SWL.Text 'CFM
                    'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
                Else
                    ' As in the first branch, format 5 takes the CFM text from Text_SWL; format 2
                    ' uses column 11 when it is longer than 2 characters.
                    If Len(Main.HAMLOGDataGridView.Item(11, LINENO).Value.ToString) > 2 Then
                        Dt_QSO(11) = Main.HAMLOGDataGridView.Item(11, LINENO).Value.ToString 'CFM
                    End If
                End If

                '-----2019/01/30-----start
                If Len(Main.HAMLOGDataGridView.Item(24, LINENO).Value.ToString) > 1 Then
                    Dt_QSO(24) = Main.HAMLOGDataGridView.Item(24, LINENO).Value.ToString 'QSLRAD
                End If
                If Len(Main.HAMLOGDataGridView.Item(25, LINENO).Value.ToString) > 1 Then
                    Dt_QSO(25) = Main.HAMLOGDataGridView.Item(25, LINENO).Value.ToString 'QSLLNO
                End If
                If Len(Main.HAMLOGDataGridView.Item(27, LINENO).Value.ToString) > 1 Then
                    Dt_QSO(27) = Main.HAMLOGDataGridView.Item(27, LINENO).Value.ToString 'DXFLG
                End If
                If Len(Main.HAMLOGDataGridView.Item(28, LINENO).Value.ToString) > 1 Then
                    Dt_QSO(28) = Main.HAMLOGDataGridView.Item(28, LINENO).Value.ToString 'DXCAL
                End If

                'DBのPRINTへ、Column-11 のPを転送
                If Len(Trim(Main.HAMLOGDataGridView.Item(11, LINENO).Value.ToString)) < 1 Then
                    Dt_QSO(26) = Main.HAMLOGDataGridView.Item(1, LINENO).Value.ToString
                Else
                    Dt_QSO(26) = Main.HAMLOGDataGridView.Item(11, LINENO).Value.ToString
                End If

                '-----2019/01/30-----end

                linePrintDT(rNum, 0) = Dt_QSO(2) '日付時間
                ' Same frequency trimming and 7-character padding as in the first branch.
                If InStr(Dt_QSO(4), ".") > 0 And Check_KETA.Checked Then
                    Select Case Mid(Dt_QSO(4), 1, InStr(Trim(Dt_QSO(4)), "."))
                        Case "1.", "3."
                            Dt_QSO(4) = "  " & Mid(Dt_QSO(4), 1, InStr(Trim(Dt_QSO(4)), ".") + 1)
                            Dt_QSO(4) = LSet(Dt_QSO(4), 7)
                        Case Else
                            Dt_QSO(4) = "  " & Mid(Dt_QSO(4), 1, InStr(Trim(Dt_QSO(4)), "."))
                            Dt_QSO(4) = LSet(Dt_QSO(4), 7)
                    End Select

                End If
                linePrintDT(rNum, 1) = Dt_QSO(4) '周波数
                linePrintDT(rNum, 2) = Dt_QSO(3) 'MODE
                linePrintDT(rNum, 3) = Dt_QSO(5) '単位

                'TRK用
                PrintDocument3.Print()
                ' Format 1 always goes to the first branch, so in this branch only format 2 leads
                ' to the GenQsl_T call below.
                Text_MSG.Text = "プリンターにデータ転送を終了しました。" & vbCrLf & Text_MSG.Text
                'GENQSL.txt への出力
                If Radio_Form1.Checked = True OrElse Radio_Form2.Checked = True Then GenQsl_T()
                'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS
                '以上、SWLパピルス用
                'SSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSSS

            Else
                ' This is reached only when none of the formats is checked, which the early check
                ' already rejects.
                MsgBox("印刷様式が選択されていません。")
            End If


        Catch ex As Exception

            ' Lists every slot as "index=[value]" so the message shows what was read from the row
            ' before the failure.
            Dim wStr As String = ""
            For A As Integer = 0 To 32
                wStr = wStr + vbCrLf & A & "=[" & Dt_QSO(A) & "]"
            Next


            ' If any of the four key fields is a single space, the error is only shown and not
            ' passed to ErrRight; otherwise it is logged through ErrRight and then shown.
            If Dt_QSO(1) = " " OrElse Dt_QSO(2) = " " OrElse Dt_QSO(3) = " " OrElse Dt_QSO(4) = " " Then
                MsgBox("★　「現レコード印刷」で次のエラーがありました。" &
               vbCrLf & "１=コールサイン、２=日時、３=モード、４=周波数、など重要なデータが正しく取得できていません。 " &
               vbCrLf & "現レコードの選択場所が正しいかなどを確認してください。" &
               vbCrLf & "エラー情報と取得データ一覧（エラー情報：未報告）" &
               vbCrLf & "    " & ex.Message &
               vbCrLf & wStr)
            Else
                ' ErrRight gets the same text as the message box, with the dump of every slot, so
                ' the logged entry matches what the user saw.
                ErrRight("★　「現レコード印刷」でのエラー" &
               vbCrLf & "１=コールサイン、２=日時、３=モード、４=周波数、 " &
               vbCrLf & "    " & ex.Message &
               vbCrLf & wStr)
                MsgBox("★　「現レコード印刷」で次のエラーがありました。" &
               vbCrLf & "１=コールサイン、２=日時、３=モード、４=周波数、など重要なデータが正しく取得できていません。 " &
               vbCrLf & "現レコードの選択場所が正しいか確認してください。（エラー報告済）" &
               vbCrLf & "    " & ex.Message &
               vbCrLf & wStr)

            End If

        End Try
        ' Runs after a normal print and after a caught error, but not after an early Exit Sub.
        Voice("終了しました")
    End Sub

End Class
