' Part of the Telnet form: it writes a yearly DXCC summary text file from the per-country grid,
' handles the J-Cluster button, and rebuilds the FT8 band marks of the yearly country list from
' the FT8 log records. NenQSO_Print reads grid columns 1 to 15 of the PRE-sorted list, pads them
' into fixed-width lines and overwrites the file in shift_jis. RefreshFT8 runs in stages: it
' blanks column 17 of every list row and saves, marks one band position per FT8 log record, then
' saves again, re-sorts by PRE and calls NenCount. Errors from its stages are gathered into one
' string and reported at the end.
Imports System.IO

Partial Class Telnet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The file name takes its year from PrintYear, the header line uses NumericUpDown_Nen.Text,
    ''' and the status message uses the current year.
    ''' </summary>
    Private Sub NenQSO_Print(ByVal PrintYear As String)
        'NenHamCanBindingSource()に年間ＤＸＣＣリストの各ナンバーによりDXCCテキストファイル作成
        '集計結果を過去年月日ＤＸＣＣフォルダー内の当年のＤＸＣＣテキストを更新して書き出します。
        Dim strPutDXCC As String = ""
        ' A PrintYear of "Y" gives the path JALVOLIN_MainDir\YDXCC.TXT.
        Dim DXCCFolderFile As String = JALVOLIN_MainDir & "\" & PrintYear & "DXCC.TXT"
        ' Counts the rows written to the file, and that count is printed in the header and in the
        ' status message.
        Dim NenKanDXCC_PutCount As Integer
        Dim i As Integer

        Try

            ' The filter is removed and the list sorted by PRE so that grid row i follows the
            ' binding source order, because the loop reads cells by grid row index.
            NenHamCanBindingSource.RemoveFilter()
            NenHamCanBindingSource.Sort = "PRE ASC"
            Dim NcanMax As Integer = NenHamCanBindingSource.Count - 1
            ' With an empty list the method leaves after the message, before the writer is
            ' created, so no file is written.
            If NcanMax < 0 Then
                Text_TelMsgData("年間ＤＸＣＣチェック" & vbCrLf & _
                                "「" & Microsoft.VisualBasic.Mid(Now.ToString, 1, 4) & "DXCC.TXT」への書込みに失敗しました。",
                                Interval_PEDck, 55)
                'テルネットメッセージ
                Exit Sub
            End If

            For i = 0 To NcanMax
                ' Only rows whose column 2 text compares greater than a single space are written;
                ' an empty value is skipped because "" sorts before " ".
                If NenHamCanDataGridView(2, i).Value.ToString > " " Then
                    ' LSet pads or cuts each cell to a fixed width: 11 characters for the prefix,
                    ' four 4-character columns, ":    ", then ten 4-character band columns
                    ' matching the header. For example, "JA" becomes "JA" plus nine spaces. Each
                    ' row starts with vbCrLf, so the text begins on the line after the dashed
                    ' rule.
                    strPutDXCC = strPutDXCC & vbCrLf & _
                            LSet(NenHamCanDataGridView(1, i).Value.ToString, 11) & LSet(NenHamCanDataGridView(2, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(3, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(4, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(5, i).Value.ToString, 4) & ":    " & LSet(NenHamCanDataGridView(6, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(7, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(8, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(9, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(10, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(11, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(12, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(13, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(14, i).Value.ToString, 4) & LSet(NenHamCanDataGridView(15, i).Value.ToString, 4)
                    NenKanDXCC_PutCount += 1
                End If
            Next

        Catch ex As Exception

            ' After an error the loop stops, but the second Try still runs, so the file is written
            ' with the rows gathered so far.
            ErrRight("★　「(NenkanAllData）へ書込み」で次のエラーがありました。  PRE=" & NenHamCanDataGridView(1, NenKanDXCC_PutCount).Value.ToString & vbCrLf & _
                    "    " & ex.Message)

        End Try

        Try
            'ファイルへ書き込み

            Using swr As New System.IO.StreamWriter(DXCCFolderFile, False, System.Text.Encoding.GetEncoding("shift_jis"))
                ' False as the second argument makes the StreamWriter overwrite the file. Its
                ' contents are the count line, notes, column titles, a rule, the gathered rows and
                ' a closing rule.
                swr.WriteLine(" " & NumericUpDown_Nen.Text & " 年合計交信カントリー件数＝ [ " & NenKanDXCC_PutCount & " ] カントリー" & vbCrLf & vbCrLf & _
                              " このファイルは「年間ＤＸ」ボタンをクリックの都度、新規に上書作成されます。" & vbCrLf & _
                              " （単に参考出力であり、BGALOGではメモリー内処理を行っているため未使用です。）" & vbCrLf & vbCrLf & _
                              "ﾌﾟﾘﾌｨｯｸｽ  MIX SSB CW  DIGT :   1.9 3.5 7.  10. 14. 18. 21. 24. 28. 50. " & vbCrLf & _
                              "----------------------------------------------------------------------" & _
                                strPutDXCC & vbCrLf & _
                              "======================================================================")
            End Using

            ' The new message is placed before the old text, so the newest report is shown first.
            Text_TelnetMSG.Text = "☆ 年間ＤＸＣＣファイル [ " & Format(Now, "yyyy").ToString & "DXCC.TXT ] を更新：" & vbCrLf & _
                                  "　　今年のＱＳＯカントリーは、合計 [ " & NenKanDXCC_PutCount & " ] カントリーです。" & vbCrLf & _
                                  Text_TelnetMSG.Text

        Catch ex As Exception
            ErrRight("★　「年DXCC.TXT　ライター設定」で次のエラーがありました。 " & vbCrLf & _
                "    " & ex.Message)
            Exit Sub
        End Try

    End Sub


    Private Sub But_JC_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles But_JC.MouseEnter
        But_JC.BackColor = Color.DeepPink
        Text_TelMsgData("Ｊ－クラスターへ接続します。", 50000, 55)
    End Sub

    Private Sub But_JC_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles But_JC.MouseLeave
        But_JC.BackColor = Color.DarkSeaGreen
        Text_TelMsgData("", 1, 0)
    End Sub
    Private Sub But_JC_Click(sender As Object, e As EventArgs) Handles But_JC.Click
        FlushDNS()
        Using p As New Process()
            p.StartInfo.FileName = "https://www.qrv.jp/"  'J－CLUSTER ホームページへ 
            p.Start()
        End Using
    End Sub
    ''' <summary>
    ''' It must run after the list and the log are loaded, because it reads both grids by row index
    ''' and saves through TelnetAllDbUpdate between stages.
    ''' </summary>
    Friend Sub RefreshFT8()

        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim k As Integer = 0
        Dim strErrMsg As String = ""
        Dim buff As String = ""
        Dim buffFRQ As String = ""
        Dim buffDate As String = ""
        Dim Buffdatetime As String = ""
        Dim BuffDXCCno As String = ""

        Try

            Tbox.Pbar("ＤＸＣＣ（ＦＴ８）初期化")
            Me.Check_EntFt8.Checked = True

            'ＦＴ８リスト
            i = NenHamCanBindingSource.Count - 1
            ' With fewer than two list rows it announces and exits before anything is changed.
            If i < 1 _
            OrElse IsDBNull(NenHamCanBindingSource) = True Then
                Voice("年間ＤＸＣＣリストが初期状態です。下にあるテキストでリスト更新を実施してください")
                Exit Sub
            End If
            ' The maximum is the row count, so Value j stays within 0 to i.
            Tbox.P_Bar.Maximum = i + 1

            Voice("ＦＴ初期化")
            NenHamCanBindingSource.MoveFirst()
            For j = 0 To i
                Tbox.P_Bar.Value = j
                ' Column 17 holds ten characters, one per band from 1.9 to 50, and here every
                ' position is reset to a space.
                NenHamCanDataGridView(17, j).Value = LSet(" ", 10)
            Next
            ' The blanked state is saved before any marks are set.
            TelnetAllDbUpdate("ＤＸＣＣ（ＦＴ８）初期化⇒業務日誌によるリストＦＴ８更新処理-1")
            Tbox.P_Bar.Value = 0
        Catch ex As Exception
            strErrMsg = strErrMsg & "① FT8部分初期化 i=[" & i & "]   j=[" & j & "]" & vbCrLf & vbCrLf & "    " & ex.Message
        End Try
        Try
            '業務日誌からFT８アイテムだけ読み出し

            HAMLOGBindingSource.RemoveFilter()
            ' A Like pattern with no wildcard matches Mode values equal to FT8.
            HAMLOGBindingSource.Filter = "Mode Like 'FT8'"

            i = HAMLOGBindingSource.Count - 1
            ' When there are no FT8 records it exits after column 17 has already been blanked and
            ' saved, without running NenCount or closing Tbox.
            If i < 0 Then
                Voice("ＦＴエイトのデータが有りませんでしたので中止しました")
                Exit Sub
            End If
            Tbox.P_Bar.Maximum = i + 1
            Voice("ＦＴエイト ＱＳＯ登録")
            HAMLOGBindingSource.Sort = "DXCCno,FRQ,Mode,Callsign ASC"
            ' Find returns an index in this sorted view, which is the order the grid shows, so
            ' grid row k is the found country.
            NenHamCanBindingSource.Sort = "DXCCno ASC"

            For j = 0 To i
                buffdatetime = ""
                buffFRQ = ""
                BuffDXCCno = ""
                Dim RT As String = " "
                Try
                    Tbox.P_Bar.Value = j
                    buff = HAMLOGDataGridView(1, j).Value.ToString     'コールサイン
                    buffFRQ = HAMLOGDataGridView(4, j).Value.ToString
                    ' Keeps the text up to and including the first dot, so "14.074" becomes "14.".
                    ' Without a dot InStr gives 0, the result is "", and the missing-item check
                    ' then stops the loop.
                    buffFRQ = Mid(buffFRQ, 1, InStr(buffFRQ, ".", CompareMethod.Binary))
                    BuffDXCCno = HAMLOGDataGridView(8, j).Value.ToString   'ＤＸＣＣ番号
                    buffDate = HAMLOGDataGridView(2, j).Value.ToString     'Date
                    buffdatetime = HAMLOGDataGridView(3, j).Value.ToString  'modeで使用
                    'アイテムの欠落チェック
                    If Len(buff) < 1 _
                    OrElse Len(buffFRQ) < 1 _
                    OrElse Len(BuffDXCCno) < 1 _
                    OrElse Len(buffDate) < 1 _
                    OrElse Len(buffdatetime) < 1 Then

                        ' A record with any empty item shows this notice, adds to strErrMsg and
                        ' ends the loop, so the run finishes on the failure path.
                        Tbox.Msg1("過去の登録データが正しく取得できませんでしたので処理を継続できません。" & vbCrLf & vbCrLf & _
                                  "不正データチェックを実施して正しく修正してから再度この処理を実施してください。" & vbCrLf & _
                                  "正しくＦＴ８リストを構築出来なかったためにファイルが正しく作成できていません。" & vbCrLf & _
                                  "このままの状態で補正を行わないで使用するとその後はエラーの連続、または、正しくＦＴ８管理ができません。" & vbCrLf & vbCrLf & _
                                  "★　不明な場合や連続してエラーが発生する場合はＪＡ５ＢＧＡまで" & vbCrLf & _
                                  "　　「JALVOLIN.ACCDB」をお送り頂くか、「Microsoft Teams」で呼んでください。" & vbCrLf & _
                                  "　　エラー情報はJA5BGAへは未報告です。" & vbCrLf & vbCrLf & _
                                  "エラーとなったデータは次のデータから判断してください。" & vbCrLf & _
                                  "Call=[" & buff & "]  FRQ=[" & buffFRQ & "" & "DXCCno=[" & BuffDXCCno & "]  Date=[" & buffDate & "" & "Mode=[" & buffdatetime & "]")
                        strErrMsg = strErrMsg & vbCrLf & _
                                    "②　Call=[" & buff & "]   Mode=[" & buffdatetime & "]" & _
                                    "  FRQ=[" & buffFRQ & "]  DXCCno=[" & BuffDXCCno & "]" & _
                                    "  Date=[" & buffDate & "]  i=[" & i & "]  j=[" & j & "  k=[" & k & "]"
                        Exit For
                    ElseIf Mid(HAMLOGDataGridView(15, j).Value.ToString, 1, 1) = "R" _
                      OrElse Mid(HAMLOGDataGridView(16, j).Value.ToString, 1, 1) = "R" Then
                        'RST送受自局コードチェック
                        RT = "R"
                    Else
                        'RST送受自局チェックミス
                        RT = "T"

                    End If
                    ' RT is "R" when column 15 or 16 starts with R, and "T" otherwise. Only
                    ' records whose mode is exactly "FT8" are marked.
                    If buff > "" _
                    AndAlso buffFRQ > "" _
                    AndAlso InStr(buffFRQ, ".", CompareMethod.Binary) > 0 _
                    AndAlso buffdatetime = "FT8" _
                    AndAlso RT > "" Then

                        Dim NenFT8No As Integer = 0
                        ' Band prefixes map to positions: "1." to 1, "3." to 2, "7." to 3, up to
                        ' "50." to 10. Any other prefix, such as "144.", leaves 0, and the record
                        ' is skipped.
                        If buffFRQ = "1." Then
                            NenFT8No = 1
                        End If
                        If buffFRQ = "3." Then
                            NenFT8No = 2
                        End If
                        If buffFRQ = "7." Then
                            NenFT8No = 3
                        End If
                        If buffFRQ = "10." Then
                            NenFT8No = 4
                        End If
                        If buffFRQ = "14." Then
                            NenFT8No = 5
                        End If
                        If buffFRQ = "18." Then
                            NenFT8No = 6
                        End If
                        If buffFRQ = "21." Then
                            NenFT8No = 7
                        End If
                        If buffFRQ = "24." Then
                            NenFT8No = 8
                        End If
                        If buffFRQ = "28." Then
                            NenFT8No = 9
                        End If
                        If buffFRQ = "50." Then
                            NenFT8No = 10
                        End If
                        If NenFT8No > 0 AndAlso NenFT8No < 11 Then
                            Dim BfrxFT8 As String = ""
                            Dim BfrbdFT8 As String = ""
                            ' Find gives -1 when the DXCC number is not in the list, and then the
                            ' record is skipped.
                            k = NenHamCanBindingSource.Find("DXCCno", BuffDXCCno)
                            If k > -1 _
                        AndAlso (buffdatetime = "FT8" Or buffdatetime = "FT4") _
                        AndAlso Len(buffFRQ) > 0 Then
                                ' Padding to ten characters makes sure that Mid at any position
                                ' from 1 to 10 finds a character.
                                BfrxFT8 = LSet(NenHamCanDataGridView(17, k).Value.ToString, 10)
                                BfrbdFT8 = Mid(BfrxFT8, NenFT8No, 1)

                                ' An existing R is never replaced. A blank or a T takes the new
                                ' RT.
                                If BfrbdFT8 <> "R" Then
                                    '1.9,3.5,7.,10.,14.,18.,21.,24.,28.,50.のいずれかが過去のデータにない時に交信有り(R)
                                    'データ該当のFT8位置を交信マークする
                                    NenHamCanDataGridView(17, k).Value = LSet(Mid(BfrxFT8, 1, NenFT8No - 1) & RT & Mid(BfrxFT8, NenFT8No + 1), 10)
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception

                    ' An error in one record is appended here, and the loop goes on with the next
                    ' record.
                    strErrMsg = strErrMsg & vbCrLf & _
                                "③　ＦＴ８ バンド別モード別等チェック登録 " & _
                                " Call=[" & buff & "]   Mode=[" & buffdatetime & "]" & _
                                "  FRQ=[" & buffFRQ & "]  DXCCno=[" & BuffDXCCno & "]" & _
                                "  Date=[" & buffDate & "]  i=[" & i & "]  j=[" & j & "  k=[" & k & "]" & _
                                vbCrLf & vbCrLf & "    " & ex.Message
                End Try
            Next
        Catch ex As Exception
            ' This assignment replaces any text gathered earlier instead of appending to it.
            strErrMsg = vbCrLf & _
                        "④　Call=[" & buff & "]  Mode=[" & buffdatetime & "]  FRQ=[" & buffFRQ & "]" & _
                        "  DXCCno=[" & BuffDXCCno & "]" & _
                        " Date=[" & buffDate & "]" & vbCrLf & vbCrLf & "    " & ex.Message
        End Try

        Try
            ' Saves the marks, restores the PRE order that other code reads the grid in, and
            ' recounts through NenCount.
            TelnetAllDbUpdate("ＤＸＣＣ（ＦＴ８）初期化⇒業務日誌によるリストＦＴ８更新処理-2")
            NenHamCanBindingSource.Sort = "PRE ASC"
            NenCount()

            Tbox.P_Bar.Value = 0

        Catch ex As Exception
            strErrMsg = strErrMsg & vbCrLf & _
                        "⑤　[" & buff & "] [" & buffdatetime & "] [" & buffFRQ & "] [" & BuffDXCCno & "] [" & buffDate & "]" & vbCrLf & vbCrLf & "    " & ex.Message
        End Try
        ' Any gathered error text longer than one character selects the failure path, which
        ' prepends the report and leaves Tbox open. Otherwise it announces the end and closes
        ' Tbox.
        If Len(Trim(strErrMsg)) > 1 Then
            Me.Text_TelnetMSG.Text = "「ＤＸＣＣ（ＦＴ８）初期化 ⇒ 業務日誌によるリストＦＴ８更新処理」に失敗しました。" & vbCrLf & _
                                     "テルネット画面の［年間］ボタン、または、" & vbCrLf & _
                                     "テルネットの年間ＤＸＣＣフォルダーの（再構築）ボタンを押して更新してみてください。" & vbCrLf & _
                                     "エラー内容は次の通りです。" & vbCrLf & _
                                     strErrMsg & vbCrLf & Me.Text_TelnetMSG.Text
            ErrRight("★　「ＤＸＣＣ（ＦＴ８）初期化 ⇒ 業務日誌によるリストＦＴ８更新処理」で次のエラーがありました " & vbCrLf & vbCrLf & strErrMsg)
        Else
            Voice("更新終了")
            Tbox.Close()
        End If
    End Sub


End Class
