' Plots grid locators as circles on a map picture box and reports station or country details
' beside it. Each plotting path first sets the shared fields GLno and Task, and sometimes QSO,
' then calls IchiCheck. IchiCheck converts GLno to pixel coordinates using xx and yy, and Task
' picks the circle's colour and size. The circles are drawn with CreateGraphics, so they are not
' kept across repaints; a Refresh of the picture box therefore works as "clear". JobOnOff is "1"
' while a file-based batch runs, and the other drawing handlers return early while it is set.
Imports System.IO
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Color

Imports System.Text.Encoding

Public Class GLMAP

    ''' <summary>
    ''' Pixels per grid field on each axis: the picture box width and height divided by 18, set in
    ''' Load before any plotting.
    ''' </summary>
    Dim xx As Long, yy As Long
    ''' <summary>
    ''' Pixel centre computed by IchiCheck for the current GLno, before the per-style drawing
    ''' offsets.
    ''' </summary>
    Dim Xc As Long, Yc As Long
    ''' <summary>
    ''' First character of the locator, used to choose between the two longitude mappings.
    ''' </summary>
    Dim Xc1 As String

    ''' <summary>
    ''' Locator being plotted, shared between the callers and IchiCheck. IchiCheck rewrites a
    ''' 4-character value to end in "MM", and callers that show GLno afterwards display that padded
    ''' form.
    ''' </summary>
    Dim GLno As String
    ''' <summary>
    ''' Drawing style code read by IchiCheck: "1" band status colours, "2" large red, "3" small red
    ''' dot, "4" slightly larger red dot, anything else a large yellow circle.
    ''' </summary>
    Dim Task As String
    ''' <summary>
    ''' Per-band status text of the current country row: " " means no QSO, "T" worked, and any other
    ''' value is counted as confirmed.
    ''' </summary>
    Dim QSO As String
    ''' <summary>
    ''' "1" while a file-based batch plot is running, which blocks the clear, band and position
    ''' handlers from redrawing.
    ''' </summary>
    Dim JobOnOff As String

    ''' <summary>
    ''' Only restores the main form's button caption and hides this form, so its state and drawn map
    ''' stay for the next show.
    ''' </summary>
    Friend Sub GLMAP_FormClosing(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosing
        Main.But_MAP1.Text = "GL地図"
        Me.Hide()
    End Sub

    Private Sub GLMAP_Load(ByVal sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Timer_StartMap.Enabled = True
            Me.Text_His_IchiKen.Text = Trim(Main.Text_GL.Text)
            Me.Text_KanList.Text = Trim(Main.Label_GL.Text)
            ' Manual start position is needed for the Location read below to take effect.
            Me.StartPosition = FormStartPosition.Manual
            Dim xNo As Integer
            Dim yNo As Integer
            Dim x As Integer
            Dim y As Integer
            ' The saved window position is looked up by key in the environment table, and column 2
            ' of the matching grid row holds the value. A returned index of 0 or below leaves that
            ' coordinate at 0.
            xNo = DormeLio.KankyouBindingSource.Find("Koumoku", "GLMAP_X")
            If xNo > 0 Then
                x = CInt(DormeLio.KankyouDataGridView(2, xNo).Value)
            Else
                x = 0
            End If
            yNo = DormeLio.KankyouBindingSource.Find("Koumoku", "GLMAP_Y")
            If yNo > 0 Then
                y = CInt(DormeLio.KankyouDataGridView(2, yNo).Value)
            Else
                y = 0
            End If
            Me.Location = New System.Drawing.Point(x, y)
            KeyPreview = True
            ' An 18-field grid across the picture, for example a 900-pixel width gives 50 pixels
            ' per field.
            xx = CLng(GLpictureBox.Width / 18)
            yy = CLng(GLpictureBox.Height / 18)

        Catch ex As Exception
            ErrRight("★　「ＧＬ 開始処理」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        Task = "2"
    End Sub

    ''' <summary>
    ''' One-shot timer that runs the first position plot after Load has finished, then disables
    ''' itself so it does not repeat.
    ''' </summary>
    Private Sub Timer_StartMap_Tick(sender As Object, e As EventArgs) Handles Timer_StartMap.Tick
        But_H_IchiKen_Click(Nothing, Nothing)
        Timer_StartMap.Enabled = False
    End Sub

    ''' <summary>
    ''' Middle or XButton2 shows help text for the button; other buttons fall through to the normal
    ''' Click.
    ''' </summary>
    Private Sub But_GlClear_MouseDown(sender As Object, e As MouseEventArgs) Handles But_GlClear.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg("
表示している地図以外のデータをクリアします。
", "", "", "", "", "", "")
            Case Else
        End Select
    End Sub

    Friend Sub But_GlClear_Click(sender As Object, e As EventArgs) Handles But_GlClear.Click
        If JobOnOff = "1" Then Exit Sub
        ' Refresh repaints the picture box from its image, erasing every circle drawn through
        ' CreateGraphics.
        GLpictureBox.Refresh()
    End Sub

    Private Sub But_DxccList_MouseDown(sender As Object, e As MouseEventArgs) Handles But_DxccList.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg("メイン画面のデータ（抽出済の場合は抽出数）の「ＧＬ」より位置状況を表示します。

　複合検索で検索したデータに基づき表示
　複合検索で検索を実施が要必要
　-----------------------------------------
　ＧＬ記載のもののみ表示
　データ数に基づき時間が必要

　赤色の小さな円で表示

※　この表示は単純に業務日誌登録のＧＬに基づき表示しています。
　　ＧＬに基づく地図の入手が出来ないために一般の地図に表示していますので目安として楽しんでください。
", "", "", "", "", "", "")
            Case Else
        End Select
    End Sub

    Private Sub But_DxccList_Click(sender As Object, e As EventArgs) Handles But_DxccList.Click
        Dim GLFile As String = JALVOLIN_MainDir & "\GL_QSO.TXT"
        Dim jNo As Integer
        Try
            JobOnOff = "1"
            ' Removing the filter makes the batch use every log row rather than only search
            ' results.
            Main.HAMLOGBindingSource.RemoveFilter()
            GLpictureBox.Refresh()
            jNo = Main.HAMLOGBindingSource.Count
            If jNo < 0 Then
                MsgBox("登録するデータがBGALOG内にありません。")
                Exit Sub
            End If
            ' GL_QSO.TXT が無い場合は新規作成（NEW）になります。
            Dim job As String = "NEW"
            ' With an existing file, Yes keeps it unchanged (job "OLD", plot only); No or a
            ' missing file rebuilds it (job "NEW").
            If File.Exists(GLFile) = True Then
                Dim rMsg As DialogResult = MessageBox.Show(
                    "[" & GLFile & "] は既に存在します。
新たに再構築（修正）する場合は、いいえを選択してください。

(( ★　オプション選択　★ ))

●　既に作成済のテータの内容をそのまま表示（スピード優専）
　　　　＝＞　はい（作成後のＧＬは表示されません。）

●　全交信データを基に新規に再作成してから実施（正確）
　　　　＝＞　いいえ
", "作業実施確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If rMsg = DialogResult.Yes Then job = "OLD"
            End If
            If job = "NEW" Then
                ' The file is recreated with a header line so later duplicate checks start from
                ' fresh text.
                File.Delete(GLFile)
                Voice("再構築のため、ファイルを削除しました")
                Using sw =
                New StreamWriter(GLFile, False, GetEncoding("shift_jis"))
                    sw.WriteLine("このファイルは交信データの内、ＮＥＷグリッドのみを登録しその内容を保存するための物です。" & vbCrLf & "このデータを基に交信場所を赤い丸で表示します。" & vbCrLf)
                End Using
            End If
            NewGL_Picup(job)
            JobOnOff = ""
        Catch ex As Exception
            ErrRight("★　「ＱＳＯ　リスト処理」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
            MsgBox("★　「ＱＳＯ　リスト処理」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds or reuses a locator list file, then plots each of its lines. "NEW" and "PIC" append
    ''' unseen locators from the log's column 22 and rewrite the file; "OLD" only reads and plots.
    ''' Any other job value leaves GLFile empty, so the later reads fail and report an error.
    ''' </summary>
    Private Sub NewGL_Picup(ByVal Job As String)
        Dim hNo As Integer
        Dim i1 As Integer
        Dim GLFile As String
        hNo = Main.HAMLOGBindingSource.Count
        If hNo < 0 Then
            Voice("データがありません")
            Exit Sub
        End If
        GLFile = ""
        Try
            ' "PIC" plots with the larger red dots of Task "4"; the other jobs use the tiny dots
            ' of Task "3".
            If Job = "PIC" Then
                Task = "4"
            Else
                Task = "3"
            End If
            If Job = "NEW" OrElse Job = "OLD" Then
                GLFile = JALVOLIN_MainDir & "\GL_QSO.TXT"
            ElseIf Job = "PIC" Then
                GLFile = JALVOLIN_MainDir & "\GL_PIC.TXT"
            End If
            Dim hList As String = ""
            Try
                Using sr =
                New StreamReader(GLFile, GetEncoding("Shift-JIS"))
                    hList = sr.ReadToEnd()
                End Using
            Catch ex2 As Exception
                MsgBox("★　「ＱＳＯ　リストファイル読み込み　処理」で次のエラーがありました。 " & vbCrLf & "    " & ex2.Message)
            End Try
            If Job = "NEW" OrElse Job = "PIC" Then
                For i = 0 To hNo - 1
                    GLno = Trim(Main.HAMLOGDataGridView.Item(22, i).Value.ToString)
                    ' Duplicates are found by substring search, so a locator already contained
                    ' anywhere in the text is skipped. Because the header makes hList non-empty,
                    ' an empty cell gives InStr 1 and is never added.
                    i1 = InStr(hList, GLno)
                    If i1 < 1 Then
                        hList = hList & GLno & vbCrLf
                    End If
                Next
                Using sw =
                New StreamWriter(GLFile, False, GetEncoding("shift_jis"))
                    ' The whole merged text, header included, replaces the file.
                    sw.WriteLine(hList)
                End Using
            End If
        Catch ex As Exception
            ErrRight("★　「★　「ＱＳＯ　リストファイル作成　処理」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
            MsgBox("★　「ＱＳＯ　リストファイル作成　処理」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        Try
            Using sr =
                New StreamReader(GLFile, GetEncoding("Shift-JIS"))
                ' Every non-blank line goes to IchiCheck, including the header lines; IchiCheck
                ' ignores any line whose trimmed length is neither 4 nor 6.
                Do Until sr.Peek < 0
                    Dim brf As String = sr.ReadLine
                    If Trim(brf) <> "" Then
                        GLno = brf
                        IchiCheck()
                    End If
                Loop
            End Using
        Catch ex As Exception
            ErrRight("★　「★　「ＱＳＯ　リスト表示　処理」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
            MsgBox("★　「ＱＳＯ　リスト表示　処理」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        Voice("終了しました")
    End Sub

    ''' <summary>
    ''' Unlike the full-log list, this keeps the main log's current filter, so only the searched
    ''' rows are plotted, and the PIC file is always rebuilt from scratch.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles But_PicDT_Hyouji.Click
        Dim GLFile As String = JALVOLIN_MainDir & "\GL_PIC.TXT"
        Dim jNo As Integer
        Try
            JobOnOff = "1"
            GLpictureBox.Refresh()
            jNo = Main.HAMLOGBindingSource.Count
            If jNo < 0 Then
                MsgBox("登録するデータがBGALOG内にありません。")
                Exit Sub
            End If
            Using sw =
                New StreamWriter(GLFile, False, GetEncoding("shift_jis"))
                sw.WriteLine("このファイルは検索したデータの内、新しいグリッドのみを登録しその内容を保存するための物です。" & vbCrLf & "このデータを基に交信場所を赤い丸で表示します。" & vbCrLf & "        ")
            End Using
            NewGL_Picup("PIC")
            JobOnOff = ""
        Catch ex As Exception
            ErrRight("★　「ＱＳＯ　リスト処理-PIC」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
            MsgBox("★　「ＱＳＯ　リスト処理-PIC」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
        Task = ""
    End Sub

    Private Sub Combo_Band_MouseDown(sender As Object, e As MouseEventArgs) Handles Combo_Band.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg("表示する内容（バンド・モード、等）を選択します。

条件「ＭＩＸ～６ｍ」を選択

★　未更新リストが下のテキストボックスに表示され、交信済のカントリーリストのＧＬの位置が地図上に次のカラーで表示されます。

　次の色で表示
　赤色　＝　コンファーム済
　黄色　＝　ＱＳＯ済
　青色　＝　未更新

※　ＧＬでの計算位置を中心としている為左上に少しずれています。
", "", "", "", "", "", "")
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Plots every country row for the chosen band, coloured by its status, and lists the unworked
    ''' countries in Text_NoQSO.
    ''' </summary>
    Private Sub Combo_Band_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Band.SelectedIndexChanged
        Try
            If JobOnOff = "1" Then Exit Sub
            GLpictureBox.Refresh()
            ' The country list is unfiltered so all rows are checked.
            Main.HAMCANBindingSource.RemoveFilter()
            Task = "1"
            Dim Ccount As Integer = Main.HAMCANBindingSource.Count - 1
            Dim Mcount As Integer = 0
            Dim MQso As Integer = 0
            Dim MQsl As Integer = 0
            ' The first two characters of the combo text give the band column. For example "01…"
            ' selects grid column 1 + 8 = 9. A non-numeric prefix throws and goes to the catch.
            Dim fqNo As Integer = CInt(Mid(Combo_Band.Text, 1, 2)) + 8
            '*******************************************************************
            Tbox.P_Bar.Maximum = Ccount
            Tbox.Pbar("周波数選択")
            Text_NoQSO.Text = ""
            '*******************************************************************
            If Ccount >= 0 Then
                For i = 0 To Ccount
                    Tbox.P_Bar.Value = i
                    GLno = Main.HAMCANDataGridView(4, i).Value.ToString
                    QSO = Main.HAMCANDataGridView(fqNo, i).Value.ToString
                    ' Rows are used only when their locator has at least 4 characters and their
                    ' prefix has no "･".
                    If Len(GLno) >= 4 And
                       InStr(Main.HAMCANDataGridView(0, i).Value.ToString, "･") < 1 And
                       InStr(Main.HAMCANDataGridView(0, i).Value.ToString, "･") < 1 Then
                        ' A single space counts as unworked, listed with the prefix padded to 12
                        ' and the country to 40 characters. "T" counts as worked, and any other
                        ' value counts as confirmed.
                        If QSO = " " Then
                            Mcount = Mcount + 1
                            If Mcount = 1 Then
                                Text_NoQSO.Text = LSet(Main.HAMCANDataGridView(0, i).Value.ToString, 12) & " " &
                                LSet(Main.HAMCANDataGridView(3, i).Value.ToString, 40)
                            Else
                                Text_NoQSO.Text = Text_NoQSO.Text & vbCrLf &
                                LSet(Main.HAMCANDataGridView(0, i).Value.ToString, 12) & " " &
                                LSet(Main.HAMCANDataGridView(3, i).Value.ToString, 40)
                            End If
                        Else
                            If QSO = "T" Then
                                MQso = MQso + 1
                            Else
                                MQsl = MQsl + 1
                            End If
                        End If
                        ' With Task "1", IchiCheck draws red for "R", yellow for "T" and blue for
                        ' anything else.
                        IchiCheck()
                    End If
                Next
            End If
            Tbox.P_Bar.Value = 0
            ' Mid from character 3 drops the two-digit column prefix, leaving the band name for
            ' the summary.
            Text_MSG.Text = Mid(Combo_Band.Text, 3) & " の未交信：ブルー= " & Mcount & " 件、交信済 = " & MQso + MQsl & " 件（ 内訳：黄色：未回収 = " & MQso & "  赤：回収済 = " & MQsl & " ）（現存ｶﾝﾄﾘｰでGL登録局が対象）"
            Task = ""
            Tbox.Close()
        Catch ex As Exception
            Tbox.Msg1("★　「ＧＬＭＡＰ　周波数選択」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_H_IchiKen_MouseDown(sender As Object, e As MouseEventArgs) Handles But_H_IchiKen.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg("
右のテキストボックス「相手局、ＤＸＣＣリスト」のＧＬ位置を表示

　赤色の円　＝　「相手のＧＬ位置」が記入されている場合は、ピンクのテキストに表示されての円で表示
　黄色の円　＝　「ＤＸＣＣリストでのＧＬ位置」が黄色のテキストに表示され、黄色の円で表示
", "", "", "", "", "", "")
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Plots two positions: first the current country row's list locator as a yellow circle (Task
    ''' ""), then, if one is entered, the station's own locator as a red circle (Task "2"), which
    ''' replaces the message text. With no current row, the exception is reported through ErrRight.
    ''' </summary>
    Friend Sub But_H_IchiKen_Click(sender As Object, e As EventArgs) Handles But_H_IchiKen.Click
        If JobOnOff = "1" Then Exit Sub
        Dim hRow As Integer
        GLpictureBox.Refresh()
        Try
            Task = ""
            Text_MSG.Text = ""
            hRow = Main.HAMCANDataGridView.CurrentRow.Index
            If hRow < 0 Then Exit Sub
            Text_KanList.Text = Main.HAMCANDataGridView(4, hRow).Value.ToString
            If hRow < 0 Then Exit Sub
            GLno = Text_KanList.Text
            If CStr(Trim(Main.Text_CAL.Text)).Length > 0 Then Text_MSG.Text = "Call＝" & Main.Text_CAL.Text
            Text_MSG.Text = Text_MSG.Text & "　Prefix＝" & Main.HAMCANDataGridView(0, hRow).Value.ToString
            Text_MSG.Text = Text_MSG.Text & "　Country＝" & Main.HAMCANDataGridView(3, hRow).Value.ToString
            Text_MSG.Text = Text_MSG.Text & "　ゾーン＝" & Main.HAMCANDataGridView(2, hRow).Value.ToString
            Text_MSG.Text = Text_MSG.Text & "　距離＝" & Main.HAMCANDataGridView(6, hRow).Value.ToString
            Text_MSG.Text = Text_MSG.Text & "㎞　方向＝" & Main.HAMCANDataGridView(7, hRow).Value.ToString & "(LP:" & Main.HAMCANDataGridView(8, hRow).Value.ToString & ")"
            ' After this call GLno holds the padded form, so a 4-character list value appears with
            ' "MM" in the message.
            IchiCheck()
            Text_MSG.Text = Text_MSG.Text & "　ＧＬ＝" & GLno & "（DXCCﾘｽﾄ検索で表示)"
            Task = "2"
            GLno = Text_His_IchiKen.Text
            If Len(GLno) > 0 Then
                Text_MSG.Text = "Call＝" & Main.Text_CAL.Text
                Text_MSG.Text = Text_MSG.Text & "　Prefix＝" & Main.Text_PRE.Text
                Text_MSG.Text = Text_MSG.Text & "　Country＝" & Main.Text_QTH.Text
                Text_MSG.Text = Text_MSG.Text & "　ゾーン＝" & Main.Text_ZONE.Text
                Text_MSG.Text = Text_MSG.Text & "　ＧＬ番号＝" & Main.Text_GL.Text
                IchiCheck()
                Text_MSG.Text = Text_MSG.Text & "（相手局位置検索で表示)"
            End If
        Catch ex As Exception
            ErrRight("★　「相手位置検索　ボタン(中央) 」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Converts GLno to a pixel point and draws one circle in the style chosen by Task. Locators
    ''' whose trimmed length is neither 4 nor 6 are ignored. On Error Resume Next makes any failing
    ''' step continue with the next statement instead of raising.
    ''' </summary>
    Private Sub IchiCheck()
        On Error Resume Next
        Dim g As Graphics = GLpictureBox.CreateGraphics
        Xc = 0 : Yc = 0
        If Len(Trim(GLno)) = 4 Then
            ' A 4-character square is given "MM" so it is treated as the middle subsquare.
            GLno = Mid(Trim(GLno), 1, 4) & "MM"
        ElseIf Len(Trim(GLno)) <> 6 Then
            Exit Sub
        End If
        Xc1 = Mid(GLno, 1, 1)
        ' Fields H to R map to columns 0 to 10 (Asc - 72). Other letters take Asc - 53, for
        ' example "A" gives 12, and are shifted 80 pixels left. Lowercase letters fall into this
        ' second branch.
        If Xc1 >= "H" And Xc1 <= "R" Then
            Xc = Asc(Mid(GLno, 1, 1)) - 72
            Xc *= xx
        Else
            Xc = Asc(Mid(GLno, 1, 1)) - 53
            Xc = (Xc * xx) - 80
        End If
        ' The square digit adds tenths of a field and the fifth letter adds hundredths. Example
        ' with xx = 50 for "PM95MM": P gives 8 × 50 = 400, then 9 adds 45 and M adds 6, so Xc =
        ' 451.
        Xc = CLng(Xc + (0.1 * Val(Mid(GLno, 3, 1)) * xx))
        Xc = CLng(Xc + (0.01 * Val(Asc(Mid(GLno, 5, 1)) - 65) * xx))
        ' Rows count down from "S" (83). Continuing "PM95MM" with yy = 50: M gives 6 × 50 = 300,
        ' then 5 subtracts 25 and M subtracts 0.25, and CLng rounds 274.75 to Yc = 275.
        Yc = (83 - Asc(Mid(GLno, 2, 1))) * yy
        Yc = CLng(Yc - (0.1 * Val(Mid(GLno, 4, 1)) * yy))
        If Len(GLno) > 4 Then
            Yc = CLng(Yc - (0.0004166666666666667 * (Val(Asc(Mid(GLno, 6, 1))) - 65) * yy))
        End If
        If Task = "1" Then
            If QSO = "R" Then
                Dim p As Pen = New Pen(Color.Red, 4)
                ' Each style draws its circle up and left of the computed point, with its own
                ' fixed offset.
                g.DrawEllipse(p, Xc - 50, Yc - 20, 15, 15)
            Else
                If QSO = "T" Then
                    Dim p As Pen = New Pen(Color.Yellow, 4)
                    g.DrawEllipse(p, Xc - 50, Yc - 20, 15, 15)
                Else
                    Dim p As Pen = New Pen(Color.Blue, 4)
                    g.DrawEllipse(p, Xc - 50, Yc - 20, 15, 15)
                End If
            End If
        Else
            If Task = "2" Then
                Dim p As Pen = New Pen(Color.Red, 4)
                g.DrawEllipse(p, Xc - 40, Yc - 15, 34, 34)
            Else
                If Task = "3" Then
                    Dim p As Pen = New Pen(Color.Red, 4)
                    g.DrawEllipse(p, Xc - 28, Yc - 5, 2, 2)
                Else
                    If Task = "4" Then
                        Dim p As Pen = New Pen(Color.Red, 5)
                        g.DrawEllipse(p, Xc - 28, Yc - 5, 3, 3)
                    Else
                        Dim p As Pen = New Pen(Color.Yellow, 4)
                        g.DrawEllipse(p, Xc - 50, Yc - 20, 40, 40)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Text_NoQSO_Click(sender As Object, e As EventArgs) Handles Text_NoQSO.Click
        ' Clicking toggles the list between a 20-pixel line and a 300-pixel panel; the 50-pixel
        ' threshold decides which state it is in.
        If Text_NoQSO.Height < 50 Then
            Text_NoQSO.Height = 300
        Else
            Text_NoQSO.Height = 20
        End If
    End Sub

    Private Sub But_Manual_MouseDown(sender As Object, e As MouseEventArgs) Handles But_Manual.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg("
インターネット経由で使用中のブラウザによりマニアルが表示されます。

マニアルは、サポートサーバーに接続して最新のものが表示されます。
各自で保存する必要はありません。
", "", "", "", "", "", "")
            Case Else
        End Select
    End Sub

    Private Sub But_Manual_Click(sender As Object, e As EventArgs) Handles But_Manual.Click
        Try
            ' The manual address is handed to Process.Start as a file name so the system can open
            ' it with its associated viewer.
            Using p As New Process
                p.StartInfo.FileName = "https://manual.example/docs/地図マニアル.pdf"
                p.Start()
            End Using
        Catch ex As Exception
            ErrRight("★　「ＧＬ地図　マニアル表示」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub Text_MSG_MouseDown(sender As Object, e As MouseEventArgs) Handles Text_MSG.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg("
関連情報表示欄

検索したカントリーの情報を表示します。
表示例
　Prefix＝P2　Country＝PAPUA NEW GUINEA　ゾーン＝OC-28　距離＝4995㎞　方向＝160(LP:340)　ＧＬ＝QI30MM（DXCCﾘｽﾄ検索で表示)", "", "", "", "", "", "")
            Case Else
        End Select
    End Sub


    Private Sub Text_NoQSO_MouseDown(sender As Object, e As MouseEventArgs) Handles Text_NoQSO.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg("
ＤＸＣＣリスト検索で選択した内容の未交信のリスト表示

　上の「ＤＸＣＣ検索」で選択した未更新リストを表示します。

　クリックで画面が拡大・縮小します。（ドグルスイッチ）
", "", "", "", "", "", "")
            Case Else
        End Select
    End Sub


    Private Sub Text_His_IchiKen_MouseDown(sender As Object, e As MouseEventArgs) Handles Text_His_IchiKen.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg("位置情報「○」表示

相手位置のグリッド情報は赤色で表示
ＤＸＣＣリスト情報での表示は黄色", "", "", "", "", "", "")
            Case Else
        End Select
    End Sub

    Private Sub Text_KanList_MouseDown(sender As Object, e As MouseEventArgs) Handles Text_KanList.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg("ＤＸＣＣリストのロケーション（ＧＬ）登録

相手位置のグリッド情報は赤色で表示
ＤＸＣＣリスト情報での表示は黄色", "", "", "", "", "", "")
            Case Else
        End Select
        ' Any mouse button reaches this copy. The clipboard is cleared first, so an empty box
        ' leaves the clipboard empty.
        My.Computer.Clipboard.Clear()
        If Text_KanList.Text <> "" Then My.Computer.Clipboard.SetText(Text_KanList.Text)
        Voice("クリップイン")
    End Sub

    ''' <summary>
    ''' Help for the map itself; clicking on the map does not plot anything.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles GLpictureBox.MouseDown
        Select Case e.Button
            Case MouseButtons.Middle, MouseButtons.XButton2
                Tbox.Msg("地図内に交信状況を表示

　カントリー別交信状況を次の色で表示
　赤色　＝　コンファーム済
　黄色　＝　ＱＳＯ済
　青色　＝　未更新

※　位置表示についてはイメージ
　　ＧＬから逆に位置を計算して位置を決定していること、
　　また、ＧＬ用の正しい無料地図が手にいらないため、
　　左上に少しずれてしまいます。
", "", "", "", "", "", "")
            Case Else
        End Select
    End Sub
End Class
