' Adds button handlers to the options form that scan the main form's log grid one column at a
' time, then either list the rows with malformed values or rewrite them. Each scan clears the main
' binding source's filter so that indices 0 to Count-1 reach every row. It walks the grid by row
' index while advancing the shared progress bar on Tbox, and builds a fixed-width report in
' Text_OptionMSG. The check handlers only read. The two correction handlers edit grid cells inside
' the loop and then save through Main.MainAllDbUpdate, while the GL handler saves after each row
' it changes. Once a scan starts, it announces start and end through Voice and closes Tbox at the
' end, even after a caught exception, so the report holds whatever was gathered before a failure.
Partial Public Class MainOption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists Pre-column rows whose value is not plain letters and digits, is not "---", and
    ''' contains neither "/" nor "･". For example, "AB1" is skipped at once, "A-1" is listed, and
    ''' "A/1" is not listed.
    ''' </summary>
    Private Sub But_Pre_Click(sender As Object, e As EventArgs) Handles But_Pre.Click

        Text_OptionMSG.Text = ""
        Dim Dt_08bytes, All_PreData As String
        All_PreData = ""
        '　PRE欄ルールチェック
        Try
            Call Voice("作業を開始しました")
            Main.HAMLOGBindingSource.RemoveFilter()                             '既存のフィルターを取消す
            Main.HAMLOGTableAdapter.Fill(Me.JALVOLINDataSet.HAMLOG)               'フィルター取消し後のHAMLOGを読込
            Dim Dt_Pre As String
            Dim imax As Integer
            ' The loop reads the grid by the same index it counts in the binding source, so it
            ' depends on the grid showing the binding source's rows in full once the filter is
            ' gone.
            imax = Main.HAMLOGBindingSource.Count - 1
            Tbox.Pbar("ＰＲＥチェック")
            Tbox.P_Bar.Maximum = imax
            For i = 0 To imax
                Tbox.P_Bar.Value = i
                Dt_Pre = Main.HAMLOGDataGridView(7, i).Value.ToString           'Pre欄
                ' Comparing the trimmed value with "" is a non-empty test. A blank or
                ' whitespace-only value skips the letter/digit shortcut and reaches the tests
                ' below, where it is listed.
                If Trim(Dt_Pre) > "" Then
                    If IsAllAlphaOrDigit(Dt_Pre) = True Then
                        Continue For
                    End If
                End If
                If Dt_Pre <> "---" Then
                    If InStr(Dt_Pre, "/") < 1 Then
                        If InStr(Dt_Pre, "･") < 1 Then
                            ' Each entry is "[pre]" padded to 10, "[callsign]" padded to 17, then
                            ' the date column, and the whole is cut to 70 characters. LSet also
                            ' truncates, so a callsign longer than 15 characters loses its closing
                            ' bracket.
                            Dt_08bytes = LSet(LSet("[" & Main.HAMLOGDataGridView(7, i).Value.ToString & "]", 10) + LSet("[" & Main.HAMLOGDataGridView(1, i).Value.ToString & "]", 17) + Main.HAMLOGDataGridView(2, i).Value.ToString, 70)
                            All_PreData = All_PreData & vbCrLf & Dt_08bytes
                        End If
                    End If
                End If
            Next i
            Tbox.P_Bar.Value = 0
        Catch ex As Exception
            Tbox.Msg1("★　「ＰＲＥチェック」で次のエラーがありました。 " & vbCrLf & ex.Message)
            ErrRight("★　「ＰＲＥチェック」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        ' Any entry adds vbCrLf plus a 70-character line, so a length above 5 means at least one
        ' row was found.
        If Len(All_PreData) > 5 Then
            Text_OptionMSG.Text = "次の通り不正データが見つかりましたので修正してください。" & vbCrLf & vbCrLf & "修正したい行の［先頭から約４０バイト以内］の間をクリックしてください。" & vbCrLf & "対象のデータがメイン画面に表示されます。" & vbCrLf & All_PreData
        Else
            Text_OptionMSG.Text = "エラーはありませんでした。"
        End If
        Beep()
        Call Voice("終了しました")
        Tbox.Close()

    End Sub

    ''' <summary>
    ''' Lists DXCC-column rows whose value is neither "---" nor all digits. Each entry shows DXCC
    ''' padded to 7, Pre padded to 7 and callsign padded to 17, then the date, cut to 70.
    ''' </summary>
    Private Sub But_DxccNo_Click(sender As Object, e As EventArgs) Handles But_DxccNo.Click

        Text_OptionMSG.Text = ""
        Dim Dt_08bytes, All_DxccData As String
        All_DxccData = ""
        '　ＤＸＣＣ番号欄ルールチェック
        Try
            Call Voice("作業を開始しました")
            Main.HAMLOGBindingSource.RemoveFilter()                             '既存のフィルターを取消す
            Main.HAMLOGTableAdapter.Fill(Me.JALVOLINDataSet.HAMLOG)               'フィルター取消し後のHAMLOGを読込
            Dim Dt_Dxcc As String
            Dim imax As Integer
            imax = Main.HAMLOGBindingSource.Count - 1
            Tbox.Pbar("ＤＸＣＣ番号チェック")
            Tbox.P_Bar.Maximum = imax
            For i = 0 To imax
                Tbox.P_Bar.Value = i
                Dt_Dxcc = Main.HAMLOGDataGridView(8, i).Value.ToString           'ＤＸＣＣ番号欄
                ' For example, "339" and "---" pass, while "33A" goes on to be listed.
                If Dt_Dxcc = "---" Or IsAllDigit(Dt_Dxcc) Then
                    Continue For
                End If
                If Len(Dt_Dxcc) = 3 And IsAllDigit(Dt_Dxcc) = True Then
                Else
                    Dt_08bytes = LSet(LSet("[" & Main.HAMLOGDataGridView(8, i).Value.ToString & "]", 7) + LSet("[" & Main.HAMLOGDataGridView(7, i).Value.ToString & "]", 7) + LSet("[" & Main.HAMLOGDataGridView(1, i).Value.ToString & "]", 17) + Main.HAMLOGDataGridView(2, i).Value.ToString, 70)
                    All_DxccData = All_DxccData & vbCrLf & Dt_08bytes
                End If
            Next i
            Tbox.P_Bar.Value = 0
        Catch ex As Exception
            Tbox.Msg1("★　「ＤＸＣＣ番号チェック」で次のエラーがありました。 " & vbCrLf & ex.Message)
            ErrRight("★　「ＤＸＣＣ番号チェック」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        If Len(All_DxccData) > 5 Then
            Text_OptionMSG.Text = "次の通り不正データが見つかりましたので修正してください。" & vbCrLf & vbCrLf & "修正したい行の［先頭から約４０バイト以内］の間をクリックしてください。" & vbCrLf & "対象のデータがメイン画面に表示されます。" & vbCrLf & All_DxccData
        Else
            Text_OptionMSG.Text = "エラーはありませんでした。"
        End If
        Beep()
        Call Voice("終了しました")
        Tbox.Close()
    End Sub

    ''' <summary>
    ''' Rewrites the QSL_R column for every row whose value is neither " " nor "R". A row is
    ''' rewritten when the text box holds "ALL" or exactly that value, and the checkbox chooses
    ''' between "R" and " ". This handler does not refill the table, so it works on the grid as
    ''' currently loaded.
    ''' </summary>
    Private Sub But_QslrHosei_Click(sender As Object, e As EventArgs) Handles But_QslrHosei.Click
        '   QSL欄の補正

        Text_OptionMSG.Text = ""
        Dim Dt_08bytes, All_PreData As String
        All_PreData = ""

        ' With an empty text box nothing is scanned, and Tbox and Voice are not used.
        If Len(Text_Henkanmae.Text) < 1 Then
            MsgBox("修正前データをテキスト欄に記入してください。")
        Else
            Try
                Call Voice("作業を開始しました")
                Main.HAMLOGBindingSource.RemoveFilter()                             '既存のフィルターを取消す
                '　オリジナルデータ処理
                Dim Dt_Call, Dt_Date, Dt_QslR_Moto, Dt_QslR_Ato As String
                Dim imax As Integer
                imax = Main.HAMLOGBindingSource.Count - 1
                Tbox.Pbar("カード受領欄補正")
                Tbox.P_Bar.Maximum = imax
                For i = 0 To imax
                    Tbox.P_Bar.Value = i
                    Dt_Call = Main.HAMLOGDataGridView(1, i).Value.ToString           'コールサイン
                    Dt_Date = Main.HAMLOGDataGridView(2, i).Value.ToString           '交信日付
                    Dt_QslR_Moto = Main.HAMLOGDataGridView(15, i).Value.ToString     'QSL_R
                    Dt_08bytes = ""
                    ' An empty string is not " ", so empty cells are handled too; with "ALL" they
                    ' become "R" or " ".
                    If Dt_QslR_Moto <> " " And Dt_QslR_Moto <> "R" Then              'すでにR or 空白なら何もしない
                        If Text_Henkanmae.Text = "ALL" Or Dt_QslR_Moto = Text_Henkanmae.Text Then  '変換前＝”ALL”変換前と同じならば変換後へ
                            If Check_QslrHenkanGo.Checked = True Then
                                Dt_QslR_Ato = "R"
                            Else
                                Dt_QslR_Ato = " "
                            End If
                            ' Writing the grid cell edits the bound row, and the change is saved
                            ' later by MainAllDbUpdate.
                            Main.HAMLOGDataGridView(15, i).Value = Dt_QslR_Ato
                        Else
                            ' Rows that do not match are still reported, with the same value on
                            ' both sides of the arrow.
                            Dt_QslR_Ato = Dt_QslR_Moto
                        End If
                        ' With text "J" and the box ticked, a cell "J" yields "[J]" padded to 8,
                        ' "->  [", "R]" padded to 8, "  [", callsign plus "]" padded to 16, then
                        ' the date.
                        Dt_08bytes = LSet("[" & Dt_QslR_Moto & "]", 8) & "->  [" & LSet(Dt_QslR_Ato & "]", 8) & "  [" & LSet(Dt_Call & "]", 16) & Dt_Date
                        All_PreData = All_PreData & vbCrLf & Dt_08bytes
                    End If
                Next i

            Catch ex As Exception
                Tbox.Msg1("★　「カード受領欄補正-1」で次のエラーがありました。 AllPicData=[" & All_PreData & "]" & vbCrLf & ex.Message)
                ErrRight("★　「カード受領欄補正-1」で次のエラーがありました。  AllPicData=[" & All_PreData & "]" & vbCrLf & vbCrLf & ex.Message)
            End Try
            ' The save sits in its own Try, so it runs even when the loop above failed partway,
            ' and rows already changed are written.
            Try
                Call Main.MainAllDbUpdate("カード受領欄補正-2")
                Tbox.P_Bar.Value = 0
            Catch ex As Exception
                Tbox.Msg1("★　「カード受領欄補正-2」で次のエラーがありました。 " & vbCrLf & ex.Message)
                ErrRight("★　「カード受領欄補正-2」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
            End Try
            If Len(All_PreData) > 5 Then
                Text_OptionMSG.Text = "次の通り修正しました。(MSG.TXT)にも出力しています。" & vbCrLf & "出力業をクリックでそのデータがメイン画面に表示されます。" & vbCrLf & "正しく修正されていない場合はメイン画面で直接修正してください。" & vbCrLf & All_PreData
                '「MSG.TXT」へも書き込む
                Using fs As New System.IO.StreamWriter(JALVOLIN_MainDir + "\MSG.TXT", False, System.Text.Encoding.GetEncoding("shift_jis"))
                    fs.WriteLine(Text_OptionMSG.Text)
                End Using
            Else
                Text_OptionMSG.Text = "修正はありませんでした。"
            End If
            Main.HAMLOGBindingSource.RemoveFilter()
            Beep()
            Call Voice("終了しました")
            Tbox.Close()

        End If
    End Sub

    ''' <summary>
    ''' Lists QSL_R values other than " ", "R", "/" and "-". An empty string is listed because it
    ''' differs from " ". Widths are 5 for the value and 17 for the callsign, with the line cut to
    ''' 70.
    ''' </summary>
    Private Sub But_QslR_Click(sender As Object, e As EventArgs) Handles But_QslR.Click
        '   QSL_R欄チェック
        Text_OptionMSG.Text = ""
        Dim Dt_08bytes, All_PreData As String
        All_PreData = ""

        Try
            Call Voice("作業を開始しました")
            Main.HAMLOGBindingSource.RemoveFilter()                             '既存のフィルターを取消す
            Main.HAMLOGTableAdapter.Fill(Me.JALVOLINDataSet.HAMLOG)               'フィルター取消し後のHAMLOGを読込
            Dim Dt_QslR As String
            Dim imax As Integer
            imax = Main.HAMLOGBindingSource.Count - 1
            Tbox.Pbar("カード受領欄チェック")
            Tbox.P_Bar.Maximum = imax
            For i = 0 To imax
                Tbox.P_Bar.Value = i
                Dt_QslR = Main.HAMLOGDataGridView(15, i).Value.ToString           'QSL_R欄
                If Dt_QslR <> " " And Dt_QslR <> "R" And Dt_QslR <> "/" And Dt_QslR <> "-" Then
                    Dt_08bytes = LSet(LSet("[" & Main.HAMLOGDataGridView(15, i).Value.ToString & "]", 5) + LSet("[" & Main.HAMLOGDataGridView(1, i).Value.ToString & "]", 17) + Main.HAMLOGDataGridView(2, i).Value.ToString, 70)
                    All_PreData = All_PreData & vbCrLf & Dt_08bytes
                End If
            Next i
            Tbox.P_Bar.Value = 0
        Catch ex As Exception
            Tbox.Msg1("★　「カード受領欄チェック」で次のエラーがありました。 " & vbCrLf & ex.Message)
            ErrRight("★　「カード受領欄チェック」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        If Len(All_PreData) > 5 Then
            Text_OptionMSG.Text = "次の通り不正データが見つかりましたので修正してください。" & vbCrLf & vbCrLf & "修正したい行の［先頭から約４０バイト以内］の間をクリックしてください。" & vbCrLf & "対象のデータがメイン画面に表示されます。" & vbCrLf & All_PreData
        Else
            Text_OptionMSG.Text = "エラーはありませんでした。"
        End If
        Beep()
        Call Voice("終了しました")
        Tbox.Close()
    End Sub

    ''' <summary>
    ''' Rewrites the LoTW_R column for rows whose first character is not " ", "R" or "L". A value
    ''' beginning with four digits gets "R " prepended. Otherwise the "ALL" or exact-match rule of
    ''' the QSL correction applies, with the LoTW checkbox choosing "R" or " ".
    ''' </summary>
    Private Sub But_LotwrHosei_Click(sender As Object, e As EventArgs) Handles But_LotwrHosei.Click
        '   LoTW欄の補正
        Text_OptionMSG.Text = ""
        Dim Dt_08bytes, All_PreData As String
        All_PreData = ""

        If Len(Text_HenkanmaeLotwr.Text) < 1 Then
            MsgBox("修正前データをテキスト欄に記入してください。")
        Else
            Try
                Call Voice("作業を開始しました")
                Main.HAMLOGBindingSource.RemoveFilter()                             '既存のフィルターを取消す
                '　オリジナルデータ処理
                Dim Dt_Call, Dt_Date, Dt_QslR_Moto, Dt_QslR_Ato As String
                Dim imax As Integer
                imax = Main.HAMLOGBindingSource.Count - 1
                Tbox.Pbar("ＬＯＴＷ受領欄補正")
                Tbox.P_Bar.Maximum = imax
                For i = 0 To imax
                    Tbox.P_Bar.Value = i
                    Dt_Call = Main.HAMLOGDataGridView(1, i).Value.ToString          'コールサイン
                    Dt_Date = Main.HAMLOGDataGridView(2, i).Value.ToString          '交信日付
                    Dt_QslR_Moto = Main.HAMLOGDataGridView(16, i).Value.ToString     'LoTW_R
                    Dt_08bytes = ""
                    ' Mid of an empty string returns "", which matches none of the three, so empty
                    ' cells are processed.
                    If Mid(Dt_QslR_Moto, 1, 1) <> " " And Mid(Dt_QslR_Moto, 1, 1) <> "R" And Mid(Dt_QslR_Moto, 1, 1) <> "L" Then  'すでにR,L or 空白なら何もしない
                        ' This branch ignores the text box. For example, "12345678" becomes "R
                        ' 12345678" (10 characters), while an 11-character digit-led value grows
                        ' to 13 and is cut to 12, losing its last character.
                        If Len(Dt_QslR_Moto) > 4 AndAlso IsAllDigit(Mid(Dt_QslR_Moto, 1, 4)) Then
                            '日付の先頭に「R」を追加
                            Dt_QslR_Ato = "R " & Dt_QslR_Moto
                            If Len(Dt_QslR_Ato) > 12 Then Dt_QslR_Ato = Mid(Dt_QslR_Ato, 1, 12)
                            Main.HAMLOGDataGridView(16, i).Value = Dt_QslR_Ato
                        ElseIf Text_HenkanmaeLotwr.Text = "ALL" Then
                            If Check_LotwrHenkanGo.Checked = True Then
                                Dt_QslR_Ato = "R"
                            Else
                                Dt_QslR_Ato = " "
                            End If
                            Main.HAMLOGDataGridView(16, i).Value = Dt_QslR_Ato
                        ElseIf Dt_QslR_Moto = Text_HenkanmaeLotwr.Text Then
                            If Check_LotwrHenkanGo.Checked = True Then
                                Dt_QslR_Ato = "R"
                            Else
                                Dt_QslR_Ato = " "
                            End If
                            Main.HAMLOGDataGridView(16, i).Value = Dt_QslR_Ato
                        Else
                            Dt_QslR_Ato = Dt_QslR_Moto
                        End If
                        ' Report widths here are 15 for the old value, 14 for the new value and 16
                        ' for the callsign, so longer LoTW values still fit in the columns.
                        Dt_08bytes = LSet(("[" & Dt_QslR_Moto & "]"), 15) & "->  [" & LSet(Dt_QslR_Ato & "]", 14) & "  [" & LSet(Dt_Call & "]", 16) & Dt_Date
                        All_PreData = All_PreData & vbCrLf & Dt_08bytes
                    End If
                Next i

            Catch ex As Exception
                Tbox.Msg1("★　「ＬＯＴＷ受領欄補正-1」で次のエラーがありました。 AllPicData=[" & All_PreData & "]" & vbCrLf & ex.Message)
                ErrRight("★　「ＬＯＴＷ受領欄補正-1」で次のエラーがありました。  AllPicData=[" & All_PreData & "]" & vbCrLf & vbCrLf & ex.Message)
            End Try
            ' As in the QSL correction, the save runs whatever happened in the loop.
            Try
                Call Main.MainAllDbUpdate("ＬＯＴＷ受領欄補正-2")
                Tbox.P_Bar.Value = 0
            Catch ex As Exception
                Tbox.Msg1("★　「ＬＯＴＷ受領欄補正-2」で次のエラーがありました。 " & vbCrLf & ex.Message)
                ErrRight("★　「ＬＯＴＷ受領欄補正-2」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
            End Try
            If Len(All_PreData) > 5 Then
                Text_OptionMSG.Text = "次の通り修正しました。(MSG.TXT)にも出力しています。" & vbCrLf & "出力業をクリックでそのデータがメイン画面に表示されます。" & vbCrLf & "正しく修正されていない場合はメイン画面で直接修正してください。" & vbCrLf & All_PreData
                '「MSG.TXT」へも書き込む
                Using fs As New System.IO.StreamWriter(JALVOLIN_MainDir + "\MSG.TXT", False, System.Text.Encoding.GetEncoding("shift_jis"))
                    fs.WriteLine(Text_OptionMSG.Text)
                End Using
            Else
                Text_OptionMSG.Text = "修正はありませんでした。"
            End If
            Main.HAMLOGBindingSource.RemoveFilter()
            Beep()
            Call Voice("終了しました")
            Tbox.Close()

        End If
    End Sub

    ''' <summary>
    ''' Lists LoTW_R values that are not exactly " " and whose first character is not "R", "L" or
    ''' "/". "R 123" passes, while "X", "" and "  X" are listed, since only a single space counts as
    ''' blank.
    ''' </summary>
    Private Sub But_LotwR_Click(sender As Object, e As EventArgs) Handles But_LotwR.Click
        '   LoTW_R欄チェック
        Text_OptionMSG.Text = ""
        Dim Dt_08bytes, All_PreData As String
        All_PreData = ""

        Try
            Call Voice("作業を開始しました")
            Main.HAMLOGBindingSource.RemoveFilter()                             '既存のフィルターを取消す
            Main.HAMLOGTableAdapter.Fill(Me.JALVOLINDataSet.HAMLOG)               'フィルター取消し後のHAMLOGを読込
            Dim Dt_LotwR As String
            Dim imax As Integer
            imax = Main.HAMLOGBindingSource.Count - 1
            Tbox.Pbar("ＬＯＴＷ受領欄チェック")
            Tbox.P_Bar.Maximum = imax
            For i = 0 To imax
                Tbox.P_Bar.Value = i
                Dt_LotwR = Main.HAMLOGDataGridView(16, i).Value.ToString           'LoTW_R欄
                If Dt_LotwR <> " " And Mid(Dt_LotwR, 1, 1) <> "R" And Mid(Dt_LotwR, 1, 1) <> "L" And Mid(Dt_LotwR, 1, 1) <> "/" Then
                    ' The value is padded to 22, the callsign to 17 and the date to 20, then the
                    ' line is cut to 70.
                    Dt_08bytes = LSet(LSet("[" & Main.HAMLOGDataGridView(16, i).Value.ToString & "]", 22) + LSet("[" & Main.HAMLOGDataGridView(1, i).Value.ToString & "]", 17) + LSet(Main.HAMLOGDataGridView(2, i).Value.ToString, 20), 70)
                    All_PreData = All_PreData & vbCrLf & Dt_08bytes
                End If
            Next i
            Tbox.P_Bar.Value = 0
        Catch ex As Exception
            Tbox.Msg1("★　「ＬＯＴＷ受領欄チェック」で次のエラーがありました。 " & vbCrLf & ex.Message)
            ErrRight("★　「ＬＯＴＷ受領欄チェック」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try

        ' The guidance text differs from the other checks: the user searches by copying the
        ' callsign or date.
        If Len(All_PreData) > 5 Then
            Text_OptionMSG.Text = "次の通り不正データが見つかりましたので修正してください。" & vbCrLf & vbCrLf & "コールサイン又は日付をコピーしてコールサイン欄にコピーして検索してください。" & vbCrLf & "対象のデータが表示されます。" & vbCrLf & All_PreData
        Else
            Text_OptionMSG.Text = "エラーはありませんでした。"
        End If
        Beep()
        Call Voice("終了しました")
        Tbox.Close()
    End Sub

    ''' <summary>
    ''' Checks the GL column against two- or four-pair locator shapes. A "?" is left alone. Any
    ''' other value is blanked when Check_AutoDEL is ticked. Otherwise an empty cell is marked "?"
    ''' and anything else is listed with its row index.
    ''' </summary>
    Private Sub But_GL_Click(sender As Object, e As EventArgs) Handles But_GL.Click

        Dim Dt_08bytes, All_GLData As String
        Dim Dt_Call As String = ""
        Dim Dt_Date As String = ""
        Dim Dt_GL As String = ""
        ' Declared outside the loop so the Catch can report the row index reached.
        Dim i As Integer

        '　GL欄に日付、時間が入っていいるのを削除
        Text_OptionMSG.Text = ""
        All_GLData = ""
        Try
            Call Voice("作業を開始しました")

            Main.HAMLOGBindingSource.RemoveFilter()             'フィルターを解除する

            Dim intmax As Integer
            intmax = Main.HAMLOGBindingSource.Count - 1
            Tbox.Pbar("ＧＬチェック")
            Tbox.P_Bar.Maximum = intmax
            For i = 0 To intmax
                Tbox.P_Bar.Value = i
                Dt_GL = Main.HAMLOGDataGridView(22, i).Value.ToString        'GL の内容
                ' And binds tighter than Or. The inner test is true for a 6-character value of two
                ' capitals, two digits and two letters, a 4-character value of two capitals and two
                ' digits, or a single space; only the other values are handled below.
                If Not (Len(Dt_GL) = 6 And System.Text.RegularExpressions.Regex.IsMatch(Dt_GL, "[A-Z]{2}\d\d[a-zA-Z]{2}") _
                Or Len(Dt_GL) = 4 And (System.Text.RegularExpressions.Regex.IsMatch(Dt_GL, "[A-Z]{2}\d\d")) _
                Or Dt_GL = " ") Then
                    '不正データではなく、（無し）でもない場合
                    If Dt_GL = "?" Then Continue For
                    ' Validate and EndEdit commit the cell edit before UpdateAll saves the whole
                    ' dataset, once for every changed row. The progress bar is reset to 0 here and
                    ' set back to i on the next pass.
                    If Check_AutoDEL.Checked = True Then
                        '自動削除する場合
                        Main.HAMLOGDataGridView(22, i).Value = " "
                        Tbox.P_Bar.Value = 0
                        Me.Validate()
                        Call Main.HAMLOGBindingSource.EndEdit()
                        Call Main.TableAdapterManager.UpdateAll(Main.JALVOLINDataSet)
                    Else
                        ' Marking an empty cell "?" makes later runs skip it through the "?" test
                        ' above.
                        If Dt_GL = "" Then
                            '不正データの場合、(無し)でもない場合は「？」を書き込む
                            Main.HAMLOGDataGridView(22, i).Value = "?"
                            Tbox.P_Bar.Value = 0
                            Me.Validate()
                            Call Main.HAMLOGBindingSource.EndEdit()
                            Call Main.TableAdapterManager.UpdateAll(Main.JALVOLINDataSet)
                        Else
                            '不正データはリストに書く
                            Dt_Call = Main.HAMLOGDataGridView(1, i).Value.ToString
                            Dt_Date = Main.HAMLOGDataGridView(2, i).Value.ToString
                            ' Each entry is "[callsign]" padded to 20 and the date padded to 20,
                            ' then "[gl]" padded to 10 and cut to 50. After that comes " ★ NG  "
                            ' and the grid row index, which is the index the loop used.
                            Dt_08bytes = LSet(LSet("[" & Dt_Call & "]", 20) + LSet(Dt_Date, 20) + LSet("[" & Dt_GL & "]", 10), 50) + " ★ NG  " & i
                            All_GLData = All_GLData & vbCrLf & Dt_08bytes
                        End If
                    End If
                End If
            Next i
        Catch ex As Exception
            ' Only Tbox.Msg1 is called here, with the last callsign, date, GL value and index, so
            ' the failing row can be found.
            Tbox.Msg1("★　「ＧＬ欄チェック」で次のエラーがありました。 " & "Dt_Call=" & Dt_Call & "  Dt_Date=" & Dt_Date & "  Dt_GL=" & Dt_GL & "i=" & i & vbCrLf & ex.Message)
        End Try

        If Len(All_GLData) > 5 Then
            Text_OptionMSG.Text = "次の通りＧＬに不正データが見つかりましたので修正してください。" & vbCrLf & vbCrLf & "修正したい行の［先頭から約４０バイト以内］の間をクリックしてください。" & vbCrLf & "対象のデータがメイン画面に表示されます。" & vbCrLf & All_GLData
        Else
            ' With auto-delete ticked, no row is ever listed, so this message appears whenever the
            ' box is ticked, whether or not any value was blanked.
            If Check_AutoDEL.Checked = True Then
                Text_OptionMSG.Text = "不正データは自動的に削除しました。"
            Else
                Text_OptionMSG.Text = "エラーはありませんでした。"
            End If
        End If
        Beep()
        ' Tbox is closed before the closing announcement here, the reverse of the other handlers.
        Tbox.Close()
        Call Voice("終了しました")
    End Sub
End Class
