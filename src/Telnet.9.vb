' Filters the telnet spot data on the Telnet form by band, by frequency around the work-field
' value, by bracket and dash markers, and by IOTA reference, and shows help text when a button
' gets a middle or XButton2 press. Band and marker buttons pass a search string and fixed numeric
' arguments to Txt_Find or Txt_Find_OR. When Check_Band is on, a band button also checks the
' matching band radio and runs that radio's MouseDown handler. The IOTA button reads
' AllTelnetMemory line by line itself, normalises a reference taken from a fixed column slice, can
' check it against Main's IOTA list, and writes the kept lines to Text_Indication. Most searches
' then switch Check_Siborikomi off, several play the sound file named by Sound(10), and errors are
' reported through ErrRight with the action's name.
Partial Class Telnet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Band search for the 40 m button, which passes " 7." as the search text. The band handlers
    ''' below follow the same pattern with a different search text, radio and handler.
    ''' </summary>
    Private Sub But_40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_40.Click
        Try
            Txt_Find(" 7.", 16, 3, "", 0, 0, "", 0, 0)
            ' When Check_Band is on, the band radio is checked and its MouseDown handler is called
            ' directly with a made-up single left click at (0,0) and a Nothing sender. Setting
            ' Checked in code raises CheckedChanged but never MouseDown, so that handler would not
            ' run otherwise.
            If Check_Band.Checked = True Then
                Radio_40.Checked = True
                Dim EE As MouseEventArgs = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 1)
                Call Radio_40_MouseDown(Nothing, EE)
            End If
            ' After the search Check_Siborikomi is turned off and painted cyan so it does not stay
            ' on into the next search. The mode-button help text below says that when it is on, a
            ' search narrows the current filtered display.
            If Check_Siborikomi.Checked = True Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            ErrRight("★　「４０ｍ抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_80.Click
        Try
            Txt_Find(" 3.", 16, 3, "", 0, 0, "", 0, 0)
            If Check_Band.Checked = True Then
                Radio_80.Checked = True
                Dim EE As MouseEventArgs = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 1)
                Call Radio_80_MouseDown(Nothing, EE)
            End If
            If Check_Siborikomi.Checked = True Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
            ' The sound plays only if the file named by Sound(10) exists in the Windows media
            ' folder, and Background mode returns at once. Because this line is inside the Try, it
            ' is skipped when the search throws.
            If My.Computer.FileSystem.FileExists("c:\windows\media\" & Sound(10)) Then My.Computer.Audio.Play("c:\windows\media\" & Sound(10), AudioPlayMode.Background)
        Catch ex As Exception
            ErrRight("★　「８０ｍ抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Although its name says 10, this handler is wired to But_30.Click, searches "10.", and drives
    ''' Radio_30 and Radio_30_MouseDown.
    ''' </summary>
    Private Sub But_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_30.Click
        Try
            Txt_Find("10.", 16, 3, "", 0, 0, "", 0, 0)
            If Check_Band.Checked = True Then
                Radio_30.Checked = True
                Dim EE As MouseEventArgs = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 1)
                Call Radio_30_MouseDown(Nothing, EE)
            End If
            If Check_Siborikomi.Checked = True Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            ErrRight("★　「３０ｍ抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_20.Click
        Try
            Txt_Find("14.", 16, 3, "", 0, 0, "", 0, 0)
            If Check_Band.Checked = True Then
                Radio_20.Checked = True
                Dim EE As MouseEventArgs = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 1)
                Call Radio_20_MouseDown(Nothing, EE)
            End If
            If Check_Siborikomi.Checked = True Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
            If My.Computer.FileSystem.FileExists("c:\windows\media\" & Sound(10)) Then My.Computer.Audio.Play("c:\windows\media\" & Sound(10), AudioPlayMode.Background)
        Catch ex As Exception
            ErrRight("★　「２０ｍ抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_17.Click
        Try
            Txt_Find("18.", 16, 3, "", 0, 0, "", 0, 0)
            If Check_Band.Checked = True Then
                Radio_17.Checked = True
                Dim EE As MouseEventArgs = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 1)
                Call Radio_17_MouseDown(Nothing, EE)
            End If
            If Check_Siborikomi.Checked = True Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            ErrRight("★　「１７ｍ抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_15.Click
        Try
            Txt_Find("21.", 16, 3, "", 0, 0, "", 0, 0)
            If Check_Band.Checked = True Then
                Radio_15.Checked = True
                Dim EE As MouseEventArgs = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 1)
                Call Radio_15_MouseDown(Nothing, EE)
            End If
            If Check_Siborikomi.Checked = True Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
            If My.Computer.FileSystem.FileExists("c:\windows\media\" & Sound(10)) Then My.Computer.Audio.Play("c:\windows\media\" & Sound(10), AudioPlayMode.Background)
        Catch ex As Exception
            ErrRight("★　「１５ｍ抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_12.Click
        Try
            Txt_Find("24.", 16, 3, "", 0, 0, "", 0, 0)
            If Check_Band.Checked = True Then
                Radio_12.Checked = True
                Dim EE As MouseEventArgs = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 1)
                Call Radio_12_MouseDown(Nothing, EE)
            End If
            If Check_Siborikomi.Checked = True Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            ErrRight("★　「１２ｍ抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Although named But_28, this handler is wired to But_10.Click, searches "28.", and drives
    ''' Radio_10.
    ''' </summary>
    Private Sub But_28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_10.Click
        Try
            Txt_Find("28.", 16, 3, "", 0, 0, "", 0, 0)
            If Check_Band.Checked = True Then
                Radio_10.Checked = True
                Dim EE As MouseEventArgs = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 1)
                Call Radio_10_MouseDown(Nothing, EE)
            End If
            If Check_Siborikomi.Checked = True Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            ErrRight("★　「１０ｍ抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_06_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_06.Click
        Try
            ' Unlike the other bands, this call passes the single character "5" with 1 as the
            ' third argument, not a three-character text with 3.
            Txt_Find("5", 16, 1, "", 0, 0, "", 0, 0)
            If Check_Band.Checked = True Then
                Radio_06.Checked = True
                Dim EE As MouseEventArgs = New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 1)
                Call Radio_06_MouseDown(Nothing, EE)
            End If
            If Check_Siborikomi.Checked = True Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            ErrRight("★　「６ｍ抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_DxbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_DxbNew.Click
        Try
            ' The sound call below is outside the Try, so it plays even when Txt_Find_OR throws.
            Txt_Find_OR("[", 89, 29, "", 0, 0, "", 0, 0)
        Catch ex As Exception
            ErrRight("★　「部分ニュー」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
        If My.Computer.FileSystem.FileExists("c:\windows\media\" & Sound(10)) Then My.Computer.Audio.Play("c:\windows\media\" & Sound(10), AudioPlayMode.Background)
    End Sub
    Private Sub But_DxmNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_DxmNew.Click
        Try
            ' Same as the handler above, but with "[=" as the search text.
            Txt_Find_OR("[=", 89, 29, "", 0, 0, "", 0, 0)
        Catch ex As Exception
            ErrRight("★　「モードニュー抽出」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
        If My.Computer.FileSystem.FileExists("c:\windows\media\" & Sound(10)) Then My.Computer.Audio.Play("c:\windows\media\" & Sound(10), AudioPlayMode.Background)
    End Sub

    Private Sub But_IoTA_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles But_IoTA.MouseDown
        ' A middle or XButton2 press shows help through Tbox.Msg1. Any other button does nothing
        ' here, so a left press still goes on to the Click handler.
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg1(vbNewLine + "★　ＩｏＴＡ検索状態の場合にＩｏＴＡ情報が登録されている局を抽出します。" & vbNewLine & vbNewLine +
                "　　メモ欄に「ＡＳ－２００」等のＩＯＴＡデータのある局を抽出" & vbNewLine +
                "　　右のチェックボタンのオプションを合わせて設定" & vbNewLine & vbNewLine +
                "★　JARL 記念局検索状態の場合" & vbNewLine +
                "　　８＊＊＊の局を抽出" & vbNewLine & vbNewLine +
                "※　右のＱＳＯ済削除オプション有り" & vbNewLine +
                "　　ＩＯＴＡではＩＯＴＡニューのみ抽出オプションが有ります。" & vbNewLine)
        End Select
    End Sub

    ''' <summary>
    ''' Help for Check_List, which decides whether But_IoTA_Click checks each reference against
    ''' Main's IOTA list.
    ''' </summary>
    Private Sub Check_List_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Check_List.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg1("「ＩＯＴＡ検索」時の絞込みを設定します。" + vbNewLine + vbNewLine + "ＩＯＴＡリストとのチェックを行い次のオプションを実施します。" + vbNewLine + vbNewLine +
                          "　✅　＝　ＩＯＴＡリストでコンファーム済である場合は表示しない（未回収「T」は表示）" + vbNewLine + vbNewLine +
                          "　□　＝　全て抽出" + vbNewLine + vbNewLine + "　マニアル　（ＩＯＴＡ局のみを検索） P-15参照")
        End Select
    End Sub

    ''' <summary>
    ''' Builds Text_Indication straight from AllTelnetMemory instead of calling Txt_Find. Each line
    ''' is upper-cased, and the 30 characters from column 43 are searched for a continent code. That
    ''' code is rewritten into the form XX-nnn, and the line is kept only if the result passes the
    ''' checks below. Kept lines are joined with vbNewLine.
    ''' </summary>
    Private Sub But_IoTA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_IoTA.Click
        Try
            Dim sRec As String
            Dim Memory1 As String = ""
            Dim sCount As Integer = 0
            Text_Indication.Text = ""
            ' StringReader reads the in-memory text, and Peek returns -1 only at its end, so every
            ' line is visited, blank ones included.
            Using s As New System.IO.StringReader(AllTelnetMemory) 'データのストリームをテキストリーダーに代入指定
                Do While s.Peek() > -1  '読めるデータが時はループ
                    sRec = UCase(s.ReadLine())
                    Dim W1 As String = Mid(sRec, 43, 30)
                    ' These nested checks send the line to JumpE unless the slice contains at
                    ' least one of the seven continent codes somewhere.
                    If InStr(W1, "AS") <= 0 Then
                        If InStr(W1, "AF") <= 0 Then
                            If InStr(W1, "OC") <= 0 Then
                                If InStr(W1, "EU") <= 0 Then
                                    If InStr(W1, "NA") <= 0 Then
                                        If InStr(W1, "SA") <= 0 Then
                                            If InStr(W1, "AN") <= 0 Then GoTo JumpE
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' Each hit cuts W1 to 6 characters starting at that code. Later lines search
                    ' inside the already cut W1, so a later code that still fits inside it takes
                    ' over. Example: a slice "   AS 123" becomes "AS 123".
                    If InStr(W1, "AS") > 0 Then W1 = Mid(W1, InStr(W1, "AS"), 6)
                    If InStr(W1, "AF") > 0 Then W1 = Mid(W1, InStr(W1, "AF"), 6)
                    If InStr(W1, "OC") > 0 Then W1 = Mid(W1, InStr(W1, "OC"), 6)
                    If InStr(W1, "EU") > 0 Then W1 = Mid(W1, InStr(W1, "EU"), 6)
                    If InStr(W1, "NA") > 0 Then W1 = Mid(W1, InStr(W1, "NA"), 6)
                    If InStr(W1, "SA") > 0 Then W1 = Mid(W1, InStr(W1, "SA"), 6)
                    If InStr(W1, "AN") > 0 Then W1 = Mid(W1, InStr(W1, "AN"), 6)
                    ' When the third character is not a dash, one is inserted after the two
                    ' letters and every space is removed. So "AS 123" becomes "AS- 123" and then
                    ' "AS-123", and "AS123" becomes "AS-123". Text already in the form "AS-123" is
                    ' left untouched.
                    If Mid(W1, 3, 1) <> "-" Then
                        W1 = Mid(W1, 1, 2) & "-" & Mid(W1, 3)
                        W1 = Replace(W1, " ", "")
                    End If
                    ' Anchors again on the code followed by a dash and cuts to 6 characters, which
                    ' drops anything after the three-character number.
                    If InStr(W1, "AS-") > 0 Then W1 = Mid(W1, InStr(W1, "AS-"), 6)
                    If InStr(W1, "AF-") > 0 Then W1 = Mid(W1, InStr(W1, "AF-"), 6)
                    If InStr(W1, "OC-") > 0 Then W1 = Mid(W1, InStr(W1, "OC-"), 6)
                    If InStr(W1, "EU-") > 0 Then W1 = Mid(W1, InStr(W1, "EU-"), 6)
                    If InStr(W1, "NA-") > 0 Then W1 = Mid(W1, InStr(W1, "NA-"), 6)
                    If InStr(W1, "SA-") > 0 Then W1 = Mid(W1, InStr(W1, "SA-"), 6)
                    If InStr(W1, "AN-") > 0 Then W1 = Mid(W1, InStr(W1, "AN-"), 6)
                    ' A reference is accepted only when the three characters after the dash are
                    ' all digits and the trimmed text is exactly 6 long. "AS-123" passes, while
                    ' "AS-12" or "AS-1A2" are skipped.
                    If IsAllDigit(Mid(W1, 4, 3)) = True Then
                        If Len(Trim(W1)) = 6 Then
                            ' With Check_List on, Find must locate the reference in the IOTAno
                            ' column of Main.IOTABindingSource, so references not in the list are
                            ' dropped. The returned row index is used to read column 2 of
                            ' Main.IOTADataGridView. The line is kept only when that cell's text
                            ' is shorter than 2 characters, either empty or a single character
                            ' such as the "T" named in the Check_List help.
                            If Check_List.Checked = True Then
                                Dim ww1 = Main.IOTABindingSource.Find("IOTAno", W1)
                                If ww1 >= 0 Then
                                    Dim W2 As String = Main.IOTADataGridView.Item(2, ww1).Value.ToString
                                    If Len(W2) < 2 Then
                                        If Len(Memory1) < 1 Then
                                            Memory1 = sRec
                                        Else
                                            Memory1 = Memory1 + vbNewLine + sRec
                                        End If
                                    End If
                                End If
                            Else
                                ' Without the list check every accepted line is kept, and LSet
                                ' pads it with spaces (or cuts it) to exactly 122 characters.
                                ' Lines kept by the list check above are not padded.
                                If Len(Memory1) < 1 Then
                                    Memory1 = LSet(sRec, 122)
                                Else
                                    Memory1 = Memory1 + vbNewLine + LSet(sRec, 122)
                                End If
                            End If
                        End If
                    End If
JumpE:
                    sCount = sCount + 1
                Loop
            End Using
            ' Both branches put the result in Text_Indication. Only when Check_QSOdel is off is
            ' the filter on HAMLOGBindingSource removed first and the caret moved to the start.
            If Check_QSOdel.Checked = True Then
                Text_Indication.Text = Memory1
            Else
                HAMLOGBindingSource.RemoveFilter()
                Text_Indication.Text = Memory1
                Text_Indication.Select(0, 0)
            End If
        Catch ex As Exception
            ErrRight("★　「ＩＯＴＡ抽出、ＪＡＲＬ特別局抽出-2」で次のエラーがありました (TELNET)" & vbCrLf & "    " & ex.Message)
        End Try
        ' TimerKenRef is reset after the scan, as the frequency searches also do. This runs even
        ' after an error, since it is outside the Try.
        TimerKenRef = 0
        If My.Computer.FileSystem.FileExists("c:\windows\media\" & Sound(10)) Then My.Computer.Audio.Play("c:\windows\media\" & Sound(10), AudioPlayMode.Background)
    End Sub

    Private Sub But_FRQ1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles But_FRQ5.MouseDown,
                                                                                                                   But_FRQ1.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg1("一致周波数検索" + vbNewLine + vbNewLine +
                          "ワーク欄の周波数により検索" + vbNewLine + vbNewLine +
                          "検索範囲は上下「±１」Or「±５」Ｋｈｚ範囲の同一周波数のみを検索します。" + vbNewLine + vbNewLine +
                          "★　使用例" + vbNewLine +
                          "　　（無線機からの局名表示）" + vbNewLine +
                          "　　パイルで相手が不明な場合等にその周波数の局名を特定する場合に便利です。" + vbNewLine + vbNewLine +
                          "★　その他の使用例" + vbNewLine +
                          "　　オプションでコールサインを選択して入る場合" + vbNewLine + vbNewLine +
                          "　１　バンドスコープで希望の局を選択" + vbNewLine +
                          "　　　抽出画面に該当の局の一覧が表示されますがスプリット処理が行われていません。" + vbNewLine + vbNewLine +
                          "　２　表示数が少ない場合は、その中を選択してスプリット処理をします。" + vbNewLine + vbNewLine +
                          "　３　表示数が多くいろいろな周波数が有る場合にこの「±１」をクリックすると選択が容易になります。" + vbNewLine + vbNewLine +
                          "　マニアル　（リグの周波数から運用局名判別、その局の情報収集） P-15参照")
        End Select
    End Sub
    ''' <summary>
    ''' Reads the frequency from Main.Text_FRQ, strips its dots, adds and subtracts 10 from the
    ''' resulting integer, and puts both values back in the dotted layout before passing them to
    ''' Txt_Find_OR. Example: "7.025.5" gives 70255, then 70265 and 70245, rebuilt as "7.026.5" and
    ''' "7.024.5".
    ''' </summary>
    Friend Sub But_FRQ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_FRQ1.Click
        Dim u As String = Trim(Main.Text_FRQ.Text)
        ' An empty field is announced through Voice and the handler returns before the Try, so no
        ' search runs and no sound plays.
        If Len(Trim(u)) < 1 Then
            Call Voice("★　ワーク欄に周波数が記載されていません。")
            Exit Sub
        End If
        Try
            ' CInt throws when the text without dots is not a whole number, and the Catch reports
            ' that through ErrRight.
            Dim nUP As String = (CInt(Replace(u, ".", ""))) + 10
            Dim nDOWN As String = (CInt(Replace(u, ".", ""))) - 10
            ' The layout is chosen by the length of nUP and applied to both values. Each gets one
            ' or two leading digits, a dot, three digits, a dot, and then the character at
            ' position 5 or 6 of the original text. Example: "14.025.5" gives 140255, then
            ' "14.026.5" and "14.024.5". For any other length the bare digit strings are passed
            ' unchanged.
            If Len(nUP) = 5 Then
                nUP = Mid(nUP, 1, 1) + "." + Mid(nUP, 2, 3) + "." + Mid(u, 5, 1)
                nDOWN = Mid(nDOWN, 1, 1) + "." + Mid(nDOWN, 2, 3) + "." + Mid(u, 5, 1)
            ElseIf Len(nUP) = 6 Then
                nUP = Mid(nUP, 1, 2) + "." + Mid(nUP, 3, 3) + "." + Mid(u, 6, 1)
                nDOWN = Mid(nDOWN, 1, 2) + "." + Mid(nDOWN, 3, 3) + "." + Mid(u, 6, 1)
            End If
            Txt_Find_OR(nUP, 16, 8, nDOWN, 16, 8, "", 0, 0)
            ' After the search the binding source moves to its first row and TimerKenRef is reset.
            TelNetBindingSource.MoveFirst()
            TimerKenRef = 0
            If Check_Siborikomi.Checked = True Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            Call ErrRight("★　「周波数1K」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
        ' This sits outside the Try, so the sound also plays after a failed conversion or search.
        If My.Computer.FileSystem.FileExists("c:\windows\media\" & Sound(10)) Then My.Computer.Audio.Play("c:\windows\media\" & Sound(10), AudioPlayMode.Background)
    End Sub
    ''' <summary>
    ''' Same steps as But_FRQ1_Click, but shifted by 50. So "7.025.5" gives 70305 and 70205, rebuilt
    ''' as "7.030.5" and "7.020.5".
    ''' </summary>
    Friend Sub But_FRQ5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_FRQ5.Click
        Dim u As String = Trim(Main.Text_FRQ.Text)
        If Len(Trim(u)) < 1 Then
            Call Voice("★　ワーク欄に周波数が記載されていません。")
            Exit Sub
        End If
        Try
            Dim nUP As String = (CInt(Replace(u, ".", ""))) + 50
            Dim nDOWN As String = (CInt(Replace(u, ".", ""))) - 50
            If Len(nUP) = 5 Then
                nUP = Mid(nUP, 1, 1) + "." + Mid(nUP, 2, 3) + "." + Mid(u, 5, 1)
                nDOWN = Mid(nDOWN, 1, 1) + "." + Mid(nDOWN, 2, 3) + "." + Mid(u, 5, 1)
            ElseIf Len(nUP) = 6 Then
                nUP = Mid(nUP, 1, 2) + "." + Mid(nUP, 3, 3) + "." + Mid(u, 6, 1)
                nDOWN = Mid(nDOWN, 1, 2) + "." + Mid(nDOWN, 3, 3) + "." + Mid(u, 6, 1)
            End If
            Txt_Find_OR(nUP, 16, 8, nDOWN, 16, 8, "", 0, 0)
            TelNetBindingSource.MoveFirst()
            TimerKenRef = 0
            If Check_Siborikomi.Checked = True Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            Call ErrRight("★　「周波数5K」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
        If My.Computer.FileSystem.FileExists("c:\windows\media\" & Sound(10)) Then My.Computer.Audio.Play("c:\windows\media\" & Sound(10), AudioPlayMode.Background)

    End Sub

    ''' <summary>
    ''' A click with text selected copies it to the clipboard. Otherwise the click toggles the box
    ''' height: any height under 100 becomes 300, and anything else becomes 50. When growing, the
    ''' box is brought to the front so it covers the controls next to it.
    ''' </summary>
    Private Sub Text_TelnetMSG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_TelnetMSG.Click
        If Text_TelnetMSG.SelectionLength > 0 Then
            Text_TelnetMSG.Copy()
            Call Voice("選択範囲をコピーしました")
        Else
            If Text_TelnetMSG.Height < 100 Then
                Text_TelnetMSG.BringToFront()
                Text_TelnetMSG.Height = 300
            Else
                Text_TelnetMSG.Height = 50
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clearing the selection when the pointer leaves means the next click resizes the box instead
    ''' of copying an old selection.
    ''' </summary>
    Private Sub Text_TelnetMSG_MouseLeave(sender As Object, e As EventArgs) Handles Text_TelnetMSG.MouseLeave
        Text_TelnetMSG.Select(0, 0)
    End Sub

    ''' <summary>
    ''' Same "[" search as But_DxbNew_Click, plus "JA" with 120 and 2 as the second search term.
    ''' </summary>
    Private Sub But_JAbNew_Click(sender As Object, e As EventArgs) Handles But_JAbNew.Click
        Txt_Find_OR("[", 89, 29, "JA", 120, 2, "", 0, 0)
    End Sub

    Private Sub But_MordNew_Click(sender As Object, e As EventArgs) Handles But_MordNew.Click
        ' Searches "-" with the same numbers as the "[" search, and the same "JA" second term.
        Txt_Find_OR("-", 89, 29, "JA", 120, 2, "", 0, 0)
    End Sub

    Private Sub But_JAcNew_Click(sender As Object, e As EventArgs) Handles But_JAcNew.Click
        ' Uses "M]" starting from 87 rather than 89, with the same "JA" second term.
        Txt_Find_OR("M]", 87, 29, "JA", 120, 2, "", 0, 0)
    End Sub
    Private Sub But_CW_MouseDown(sender As Object, e As MouseEventArgs) Handles But_PSK.MouseDown, But_RTTY.MouseDown, But_SSB.MouseDown, But_CW.MouseDown
        ' One help text serves all four mode buttons and is shown only for a middle or XButton2
        ' press.
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg1(vbNewLine + "「モード」別のデータを表示します。" + vbNewLine + vbNewLine +
                          "「絞込検索」チェックｏｎ・ｏｆｆにより次の絞り込みを行います。" + vbNewLine +
                          "　　✅　＝　現在の表示内容（フィルター画面の状態）から更に絞り込みます。" + vbNewLine +
                          "　　□　＝　テルネット取込全体（下のｄｂグリッド欄）から絞り込みます。" + vbNewLine)
        End Select
    End Sub
End Class
