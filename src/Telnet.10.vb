' Builds a fixed-width text copy of the telnet spot grid and filters it when the mode buttons on
' the Telnet form are clicked. FastCopyMemory turns each grid row whose prefix is found in the
' DXCC table into one line of AllTelnetMemory and shows the lines in Text_Indication. Txt_Find
' then keeps only the lines whose fixed character slices equal the requested values.
' Check_Siborikomi is shared state: when it is checked, a search filters the lines already shown
' instead of the full memory. Each mode button clears the box after its search, so narrowing lasts
' for one click.
Imports System.IO


Partial Friend Class Telnet
    Inherits System.Windows.Forms.Form

#Region "  Definition Get Value "

#End Region

    ''' <summary>
    ''' Each memory line has 12 characters of time, 2 for column 1, 9 right-aligned for column 2 and
    ''' a space, so the mode column starts at character 25; CW compares two characters there.
    ''' Txt_Find must run before the box is cleared because it reads the box to pick its source.
    ''' Txt_Find also plays the notify sound itself.
    ''' </summary>
    Private Sub But_CW_Click(sender As Object, e As EventArgs) Handles But_CW.Click
        Txt_Find("CW", 25, 2, "", 0, 0, "", 0, 0)

        If Check_Siborikomi.Checked = True Then
            Check_Siborikomi.Checked = False
            Check_Siborikomi.BackColor = Color.Cyan
        End If
    End Sub

    ''' <summary>
    ''' SSB compares three characters at position 25, and the mode column is 5 wide, so "SSB"
    ''' matches only when the rest of that column is blank.
    ''' </summary>
    Private Sub But_SSB_Click(sender As Object, e As EventArgs) Handles But_SSB.Click
        Txt_Find("SSB", 25, 3, "", 0, 0, "", 0, 0)

        If My.Computer.FileSystem.FileExists("c:\windows\media\" & (Sound(10))) Then My.Computer.Audio.Play("c:\windows\media\" & (Sound(10)), AudioPlayMode.Background)

        If Check_Siborikomi.Checked = True Then
            Check_Siborikomi.Checked = False
            Check_Siborikomi.BackColor = Color.Cyan
        End If
    End Sub

    Private Sub But_RTTY_Click(sender As Object, e As EventArgs) Handles But_RTTY.Click
        Txt_Find("RTTY", 25, 4, "", 0, 0, "", 0, 0)

        If My.Computer.FileSystem.FileExists("c:\windows\media\" & (Sound(10))) Then My.Computer.Audio.Play("c:\windows\media\" & (Sound(10)), AudioPlayMode.Background)

        If Check_Siborikomi.Checked = True Then
            Check_Siborikomi.Checked = False
            Check_Siborikomi.BackColor = Color.Cyan
        End If
    End Sub

    ''' <summary>
    ''' Only the first three characters are compared, so any mode beginning with PSK matches.
    ''' </summary>
    Private Sub But_PSK_Click(sender As Object, e As EventArgs) Handles But_PSK.Click
        Txt_Find("PSK", 25, 3, "", 0, 0, "", 0, 0)

        If My.Computer.FileSystem.FileExists("c:\windows\media\" & (Sound(10))) Then My.Computer.Audio.Play("c:\windows\media\" & (Sound(10)), AudioPlayMode.Background)

        If Check_Siborikomi.Checked = True Then
            Check_Siborikomi.Checked = False
            Check_Siborikomi.BackColor = Color.Cyan
        End If
    End Sub

    ''' <summary>
    ''' Two characters are compared, so any mode beginning with FT (for example FT8) matches.
    ''' </summary>
    Private Sub Butt_Ft_Click(sender As Object, e As EventArgs) Handles Butt_Ft.Click
        Txt_Find("FT", 25, 2, "", 0, 0, "", 0, 0)

        If My.Computer.FileSystem.FileExists("c:\windows\media\" & (Sound(10))) Then My.Computer.Audio.Play("c:\windows\media\" & (Sound(10)), AudioPlayMode.Background)

        If Check_Siborikomi.Checked = True Then
            Check_Siborikomi.Checked = False
            Check_Siborikomi.BackColor = Color.Cyan
        End If
    End Sub

    ''' <summary>
    ''' Position 43, width 32, is the span that FastCopyMemory fills from grid column 5. This search
    ''' goes through Txt_Find_OR, and its errors are logged with the current call-button text.
    ''' </summary>
    Private Sub Butt_DIG_Click(sender As Object, e As EventArgs) Handles Butt_FH.Click
        Try
            Txt_Find_OR(Trim("F/H"), 43, 32, "", 0, 0, "", 0, 0)

        Catch ex As Exception
            ErrRight("★　「ワーク欄コール検索 3-2」で次のエラーがありました (TELNET) PdcallL=" & (But_CAL.Text) & vbCrLf & "    " & (ex.Message))
        End Try

        If My.Computer.FileSystem.FileExists("c:\windows\media\" & (Sound(10))) Then My.Computer.Audio.Play("c:\windows\media\" & (Sound(10)), AudioPlayMode.Background)

        If Check_Siborikomi.Checked = True Then
            Check_Siborikomi.Checked = False
            Check_Siborikomi.BackColor = Color.Cyan
        End If
    End Sub

    ''' <summary>
    ''' Only the middle button or XButton2 shows help. Other buttons fall through, and a left click
    ''' still reaches the normal handlers.
    ''' </summary>
    Private Sub But_WEB_MouseDown(sender As Object, e As MouseEventArgs) Handles But_WWken.MouseDown
        Select Case (e.Button)
            Case MouseButtons.Middle, MouseButtons.XButton2      ' マウスの真ん中ボタンが押された場合
                Tbox.Msg1(vbCrLf &
"ＤＸスケープよりＷＷＷ経由で取り込みます。" & vbCrLf & vbCrLf &
"★　取り込み中に重複してクリックしないでください。" & vbCrLf & "　　重複してクリックを行うと重複したデータが取り込まれます。" & vbCrLf & vbCrLf &
"★　ネットワーク画面開始時に自動的に稼働させるには、環境設定の「FastNWin」を「1」に設定してください。" & vbCrLf & "　　ただし、相手サーバーがダウンしている場合は問題を生じます。" & vbCrLf & "　　テルネット画面起動時に不安定な場合は、自動設定を避けてください。" & vbCrLf & vbCrLf &
"★　ＪＡ選択状態で「ＷＷＷ取込(JA)」と表示されている場合はＤＸスケープよりＪＡ分のみを取得します。" & vbCrLf & vbCrLf &
"（２５or５００データ）" & vbCrLf)
        End Select
    End Sub

    Private Sub But_CLS_MouseDown(sender As Object, e As MouseEventArgs) Handles But_CLS.MouseDown
        Select Case (e.Button)
            Case MouseButtons.Middle, MouseButtons.XButton2      ' マウスの真ん中ボタンが押された場合
                Tbox.Msg1(vbCrLf &
"「テキスト内容の「MSG.TXT」へ書き出しとクリアー」" & vbCrLf & vbCrLf &
"右のメッセージ欄のデータを「MSG.TXT」へ書き出し現在のテキスト表示をクリアします。" & vbCrLf &
"表示内容を確認したり、ＢＧＡＬＯＧの状況報告を行うなどの場合に利用してください。" & vbCrLf &
"ブルー背景の一時メッセージが表示されていた場合にここへ🖱が通過で一時メッセージをクリアします。" & vbCrLf & vbCrLf &
"「MSG.TXT」は上書きとなります。" & vbCrLf)
        End Select
    End Sub

    ''' <summary>
    ''' Saves the message pane to MSG.TXT in the main directory, then empties it and shrinks it to
    ''' 50 pixels.
    ''' </summary>
    Private Sub But_CLS_Click(sender As Object, e As EventArgs) Handles But_CLS.Click
        Dim PU As String = JALVOLIN_MainDir & "\MSG.TXT"

        Try
            ' If the pane is empty or only whitespace, nothing is written, so an existing MSG.TXT
            ' keeps its old content.
            If Len(Trim(Text_TelnetMSG.Text)) < 1 Then
                Voice("保存するデータが有りませんので中止しました。")
                Exit Sub
            End If

            Dim OutData = Text_TelnetMSG.Text
            ' Append is False, so the file is overwritten, and it is written as Shift_JIS. If the
            ' write throws, the clearing below is skipped and the pane keeps its text.
            Using writer = New StreamWriter(PU, False, System.Text.Encoding.GetEncoding("shift_jis"))
                writer.WriteLine(OutData)
            End Using

            Text_TelnetMSG.Text = ""
            Text_TelnetMSG.Height = 50
            Voice("クリアしました")

            Text_TelMsgData("削除した内容は「MSG.Text」へ出力しています。", Interval_PEDck, 55)

        Catch ex As Exception
            ErrRight("★　「メッセージ欄削除」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds AllTelnetMemory from the grid and shows it. It does nothing while the main telnet
    ''' combo shows the not-connected choice.
    ''' </summary>
    Private Sub FastCopyMemory()
        Dim i As Integer
        Dim j As Integer

        If Main.Combo_telnet.Text = "非接続" Then Exit Sub

        Try
            TelnetOvertimeDEL()

            ' Sorting by addTime descending puts the newest spot first in the memory text.
            TelNetBindingSource.Sort = ("addTime DESC")
        Catch ex As Exception
            ErrRight("★　「２時間以前のデータ削除」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try

        AllTelnetMemory = ""

        ' The filter is removed so the row count and loop cover every row, not just the last
        ' filtered view.
        TelNetBindingSource.RemoveFilter()

        j = TelNetDataGridView.Rows.Count - 1                               ' カレントデータ数

        If j < 0 OrElse TelNetDataGridView.Rows.Count < 1 Then Exit Sub

        Dim OutData As String = Nothing
        Dim PrefixData As String = Nothing
        Dim dxKEN As Integer = 0

        Try
            For i = 0 To j

                If TelNetDataGridView.CurrentCell.Value Is Nothing Then
                    Continue For
                End If

                ' Fixed layout, 1-based: time 1-12, col1 13-14, col2 right-aligned 15-23, space
                ' 24, mode 25-29, col4 30-42, col5 43-74, col6 75-78, marker 79, prefix 80-88,
                ' col8 89-108, col9 109-119, col10 120-122. The button handlers' positions depend
                ' on these widths.
                OutData = LSet(Mid(TelNetDataGridView.Item(0, i).Value.ToString, 4, 11), 12)

                OutData &= LSet(TelNetDataGridView.Item(1, i).Value.ToString, 2)
                OutData &= RSet(TelNetDataGridView.Item(2, i).Value.ToString, 9) & " "
                OutData &= LSet(TelNetDataGridView.Item(3, i).Value.ToString, 5)
                OutData &= LSet(TelNetDataGridView.Item(4, i).Value.ToString, 13)
                OutData &= LSet(TelNetDataGridView.Item(5, i).Value.ToString, 32)
                OutData &= LSet(TelNetDataGridView.Item(6, i).Value.ToString, 4)
                PrefixData = TelNetDataGridView.Item(7, i).Value.ToString

                ' The filter is cleared before each Find, so the prefix is searched across the
                ' whole DXCC table.
                NenHamCanBindingSource.RemoveFilter()                              ' ＤＸＣＣ取得
                dxKEN = NenHamCanBindingSource.Find("PRE", Trim(PrefixData))

                ' A row whose trimmed prefix is not found in the DXCC table is left out of the
                ' memory text entirely.
                If dxKEN > -1 Then
                    NenDxcc = NenHamCanDataGridView.Item(2, dxKEN).Value.ToString
                    ' The marker is "･" when column 2 of the DXCC row holds a single space, and a
                    ' blank otherwise.
                    If NenDxcc = " " Then
                        NenDxcc = "･"
                    Else
                        NenDxcc = " "
                    End If
                    OutData &= NenDxcc & LSet(PrefixData, 9)                               ' ＤＸＣＣ国番号（プリフィックス）
                    OutData &= LSet(TelNetDataGridView.Item(8, i).Value.ToString, 20)      ' ＤＸ河川名
                    OutData &= LSet(TelNetDataGridView.Item(9, i).Value.ToString, 11)      ' ＤＸ市区
                    OutData &= LSet(TelNetDataGridView.Item(10, i).Value.ToString, 3)      ' ＤＸ都道府県
                    AllTelnetMemory &= OutData & vbCrLf
                End If

            Next

            Text_Indication.Text = AllTelnetMemory


        Catch ex As Exception
            ErrRight("★　「起動時の取込済テルネットデータをメモリーへ　ｃｏｐｙ」で次のエラーがありました。" & vbCrLf &
                     "OutDataAll=[" & OutData & "]" & vbCrLf &
                     "i=[" & j & "]  j=[" & i & "]  " &
                     "Prefix=[" & PrefixData & "] " &
                     "dxKEN=[" & dxKEN & "]" & vbCrLf &
                     "    " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fills Text_Indication with the lines whose slices match. Each Dn1 is the wanted value, Dn2
    ''' its 1-based start, and Dn3 its length. Unused groups are passed as an empty string with
    ''' zeros, and the first non-empty group among D31, D21 and D11 decides how many slices must all
    ''' match.
    ''' </summary>
    Private Sub Txt_Find(D11 As String, D12 As Integer, D13 As Integer,
                         D21 As String, D22 As Integer, D23 As Integer,
                         D31 As String, D32 As Integer, D33 As Integer)
        Dim DatIn As String = ""
        Dim DatOut As String = ""
        Dim Basyo1 As String = ""
        Dim Basyo2 As String = ""
        Dim Basyo3 As String = ""

        Try
            ' When not narrowing, the display is reset to the full memory before searching.
            If Not Check_Siborikomi.Checked Then Text_Indication.Text = AllTelnetMemory

            ' The source is the text now displayed when narrowing, otherwise the full memory, so
            ' repeated narrowed searches combine as an AND.
            Dim checkddd As String
            If Check_Siborikomi.Checked = True Then
                checkddd = Text_Indication.Text
            Else
                checkddd = AllTelnetMemory
            End If

            Using schedulereader As New StringReader(checkddd)
                While schedulereader.Peek() > -1
                    DatIn = schedulereader.ReadLine()

                    ' Lines of 100 characters or fewer are skipped. A full memory line is 122
                    ' characters long, so blank or cut lines never match.
                    If Len(DatIn) > 100 Then                                                    ' １００文字に満たない場合はエラー
                        Try
                            ' In the three-slice mode, the slices are trimmed and all three must
                            ' equal their values. A line whose three slices are all blank is
                            ' skipped, even if every value is empty.
                            If Len(Trim(D31)) > 0 Then
                                Basyo1 = Trim(Mid(DatIn, D12, D13))
                                Basyo2 = Trim(Mid(DatIn, D22, D23))
                                Basyo3 = Trim(Mid(DatIn, D32, D33))
                                If Len(Basyo1) > 0 OrElse Len(Basyo2) > 0 OrElse Len(Basyo3) > 0 Then
                                    If D11 = Basyo1 AndAlso D31 = Basyo3 AndAlso D21 = Basyo2 Then
                                        If Len(DatOut) < 1 Then
                                            DatOut = DatIn
                                        Else
                                            DatOut &= vbCrLf & DatIn
                                        End If
                                    End If
                                End If
                            ElseIf Len(Trim(D21)) > 0 Then
                                Basyo1 = Trim(Mid(DatIn, D12, D13))
                                Basyo2 = Trim(Mid(DatIn, D22, D23))
                                If Len(Basyo1) > 0 OrElse Len(Basyo2) > 0 Then
                                    If D11 = Basyo1 AndAlso D21 = Basyo2 Then
                                        If Len(DatOut) < 1 Then
                                            DatOut = DatIn
                                        Else
                                            DatOut &= vbCrLf & DatIn
                                        End If
                                    End If
                                End If
                            ElseIf Len(Trim(D11)) > 0 Then
                                ' The single-slice mode does not trim. Mid("...CW   ...", 25, 2)
                                ' gives "CW", so the length passed must equal the length of the
                                ' wanted text.
                                Basyo1 = Mid(DatIn, D12, D13)
                                If Len(Basyo1) > 0 Then
                                    If D11 = Basyo1 Then
                                        If Len(DatOut) < 1 Then
                                            DatOut = DatIn
                                        Else
                                            DatOut &= vbCrLf & DatIn
                                        End If
                                    End If
                                End If
                            End If

                        Catch ex As Exception
                            ErrRight("★　「各ボタン検索（定形-1-1）」で次のエラーがありました (TELNET)" & DormeLio.Label_upDate.Text & "  " & Now.ToString & vbCrLf &
                          "    " & ex.Message() & vbCrLf &
                          "    " &
                        "D11=[" & D11 & "]  " & "D12=[" & D12 & "]  " & "D13=[" & D13 & "]" & "      " &
                        "D21=[" & D21 & "]  " & "D22=[" & D22 & "]  " & "D23=[" & D23 & "]" & "      " &
                        "D31=[" & D31 & "]  " & "D32=[" & D32 & "]  " & "D33=[" & D33 & "]" & "      " &
                        "DatIn=[" & DatIn & "]" & "    " &
                        "Basyo1=[" & Basyo1 & "]" & "    " &
                        "Basyo2=[" & Basyo2 & "]" & "    " &
                        "Basyo3=[" & Basyo3 & "]")
                        End Try
                    End If
                End While
            End Using
            ' When nothing matches, the display becomes empty, and a narrowed search that follows
            ' will then find nothing. The caret moves to the start so the first match is visible.
            Text_Indication.Text = DatOut
            Text_Indication.Select(0, 0)

        Catch ex As Exception
            ErrRight("★　「各ボタン検索（定形-1-3）」で次のエラーがありました (TELNET)" & DormeLio.Label_upDate.Text & "  " & Now.ToString & vbCrLf &
                          "    " & ex.Message() & vbCrLf &
                          "    " &
                        "D11=[" & D11 & "]  " & "D12=[" & D12 & "]  " & "D13=[" & D13 & "]" & "      " &
                        "D21=[" & D21 & "]  " & "D22=[" & D22 & "]  " & "D23=[" & D23 & "]" & "      " &
                        "D31=[" & D31 & "]  " & "D32=[" & D32 & "]  " & "D33=[" & D33 & "]" & "      " &
                        "DatIn=[" & DatIn & "]" & "    " &
                        "Basyo1=[" & Basyo1 & "]" & "    " &
                        "Basyo2=[" & Basyo2 & "]" & "    " &
                        "Basyo3=[" & Basyo3 & "]")
        End Try

        ' Reset after every search, even when it failed, along with the notify sound below.
        TimerKenRef = 0                                             ' Wait表示のリセット

        If My.Computer.FileSystem.FileExists("c:\windows\media\" & (Sound(10))) Then My.Computer.Audio.Play("c:\windows\media\" & (Sound(10)), AudioPlayMode.Background)


    End Sub

End Class
