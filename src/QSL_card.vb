' Lets the user browse scanned QSL card images kept as JPG files under a configured photo drive,
' finding them by callsign, DXCC number, IOTA reference or JCC number. On load, the folder paths
' go into QslPath, and FilInputDXCC reads every file name once to fill the four combo boxes.
' Fil_Kensaku runs each search: it lists the matching names in List_Kanren and shows a card
' through JpgInput. Every search handler sets Butt_KenDT.Text before it calls Fil_Kensaku, because
' the last branch there matches on that text. Size and position are kept as "a,b" strings between
' sessions, and Rotate turns the shown card.
Imports System.Text.RegularExpressions

Public Class QSL_card
    '--------------------------------------------------------------------------------------
    Private AllCallDt As String = ""                               'コンボボックスに設定するデータを作成
    Private AllDxccDt As String = ""                               'コンボボックスに設定するデータを作成
    Private AllIotaDt As String = ""                               'コンボボックスに設定するデータを作成
    Private AllJccDt As String = ""                                'コンボボックスに設定するデータを作成
    '--------------------------------------------------------------------------------------
    Private Sub QSLCARD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' 環境設定 PhotoDrive（例 "C:\"）から：(0)ドライブ、(1)カード「QSLCARD\」、(2)「QSLCARD\TEMP\」、(3)ＪＣＣ「QSLCARD\JCC\」（無ければ(1)）。
            ' 作成されていないフォルダーは Nothing のまま（下の案内になります）。ファイル名との比較は大文字で行います。
            KanRead("PhotoDrive")
            Dim Sep As String = IO.Path.DirectorySeparatorChar
            QslPath(0) = Trim(KanReDt)
            If QslPath(0) <> "" AndAlso Not QslPath(0).EndsWith(Sep) Then QslPath(0) &= Sep
            QslPath(1) = If(QslPath(0) <> "" AndAlso IO.Directory.Exists(QslPath(0) & "QSLCARD"), QslPath(0) & "QSLCARD" & Sep, Nothing)
            QslPath(2) = If(QslPath(1) <> "" AndAlso IO.Directory.Exists(QslPath(1) & "TEMP"), QslPath(1) & "TEMP" & Sep, Nothing)
            QslPath(3) = If(QslPath(1) <> "" AndAlso IO.Directory.Exists(QslPath(1) & "JCC"), QslPath(1) & "JCC" & Sep, QslPath(1))
            If QslPath(0) = Nothing Then Tbox.Msg1("Photoを未使用に設定されています。" & vbCrLf & "使用する場合は環境設定の「02040070 PhotoDrive」を設定してください。" & vbCrLf & "表示される画像のマニアルを確認ください。")
            ' With no QSLCARD folder the form loads no list and sets no size or position, and it
            ' does not run the first search.
            If QslPath(1) = Nothing Then
                Tbox.Msg1("Ｐｈｏｔｏドライブのフォルダーが作成されていませんのでＱＳＬカード表示を中止します。" & vbCrLf &
                          "環境変更後に再起動が必要です。" & vbCrLf &
                          "作成方法が不明な場合はHELPDESK迄お知らせください。")
                Beep()
                Exit Sub
            End If
            ' FilInputDXCC must run after QslPath(1) is set, because it reads that folder.
            FilInputDXCC()
            '
            Dim i As Integer = 0
            Dim xx As Integer = 0
            Dim yy As Integer = 0
            Dim DD As String = ""
            Me.StartPosition = FormStartPosition.Manual
            ' 以下フォームの位置と大きさ
            i = DormeLio.KankyouBindingSource.Find("Koumoku", "PICTURELOC")
            If i > 0 Then
                DD = DormeLio.KankyouDataGridView(2, i).Value.ToString
                xx = Mid(DD, 1, InStr(DD, ",") - 1)
                yy = Mid(DD, InStr(DD, ",") + 1)
            Else
                xx = 0
                yy = 0
            End If
            Me.Location = New System.Drawing.Point(xx, yy)
            ' PICTURESIZE is parsed the same way as "width,height". When it is missing, the form
            ' falls back to 650 by 470.
            i = DormeLio.KankyouBindingSource.Find("Koumoku", "PICTURESIZE")
            If i > 0 Then
                DD = DormeLio.KankyouDataGridView(2, i).Value.ToString
                Me.Width = Mid(DD, 1, InStr(DD, ",") - 1)
                Me.Height = Mid(DD, InStr(DD, ",") + 1)
            Else
                Me.Width = 650
                Me.Height = 470
            End If
            ' The first search uses whatever text Butt_KenDT already holds.
            Fil_Kensaku(Butt_KenDT.Text)
        Catch ex As Exception
            MsgBox("画面設定中に次のエラーが有りました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        End Try
        Beep()
    End Sub

    ''' <summary>
    ''' The size and position are saved in the same "a,b" format that Load parses. The F2 key also
    ''' calls this method directly before it hides the form.
    ''' </summary>
    Private Sub QSLCARD_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing

        KanEdit(Me.Width & "," & Me.Height, "PICTURESIZE", "1", "")
        KanEdit(Me.Location.X & "," & Me.Location.Y, "PICTURELOC", "1", "")
        PictureBox_CARD.Image = Nothing
    End Sub
    '--------------------------------------------------------------------------------------
    Friend Sub FilInputDXCC()
        ' Under Resume Next, a failing statement is skipped and the loop goes on, so a bad file
        ' name cannot stop the combos from filling.
        On Error Resume Next
        Dim FilStr As String
        Dim FileList() As String
        Dim DXCC_JCC_IOTA As String

        FileList = System.IO.Directory.GetFiles(QslPath(1), "*.jpg")
        '-----------------------------------------------------------------------------------
        List_Kanren.Items.Clear()
        Dim x As Integer
        If QslPath(1) = Nothing Then
            Me.Text = "ＱＳＬカード表示画面（ＤＸＣＣ・ＩＯＴＡ）　　マウス[進むボタン]＝ＨＥＬＰ" & "  ★　QSLCARD フォルダー未作成　★"
        Else
            ' Trace for "X:\QSLCARD\JA1ABC 123F.jpg": upper-casing gives the full path in
            ' capitals; stripping the folder and ".JPG" leaves "JA1ABC 123F"; underscores become
            ' "/"; then a trailing space is added, giving "JA1ABC 123F ". x counts every JPG file
            ' seen.
            For Each FilStr In FileList
                x += 1
                DXCC_JCC_IOTA = UCase(FilStr)
                DXCC_JCC_IOTA = Replace(DXCC_JCC_IOTA, UCase(QslPath(1)), "")
                DXCC_JCC_IOTA = Replace(DXCC_JCC_IOTA, ".JPG", "")
                DXCC_JCC_IOTA = Trim(Replace(DXCC_JCC_IOTA, "_", "/")) & " "
                DXCC_JCC_IOTA = Trim(Replace(DXCC_JCC_IOTA, "_", "/")) & " "
                ' The callsign is the text before the first space. The trailing space added above
                ' makes sure InStr finds a space even when the name has only one word.
                Dim xStr As String = Trim(Mid(DXCC_JCC_IOTA, 1, InStr(DXCC_JCC_IOTA, " ") - 1))
                If InStr(AllCallDt, xStr) < 1 Then
                    ComboCallsign.Items.Add(xStr)
                    AllCallDt += xStr & vbCrLf
                End If
                ' The DXCC form is a space, three digits and F. " 123F" gives "123".
                If Regex.IsMatch(DXCC_JCC_IOTA, " \d\d\dF") Then
                    Dim resultAraware As MatchCollection = Regex.Matches(DXCC_JCC_IOTA, " \d\d\dF")
                    For Each ra As System.Text.RegularExpressions.Match In resultAraware
                        xStr = Mid(Trim(ra.Value), 1, 3)
                        If InStr(AllDxccDt, xStr) < 1 Then
                            ComboDxcc.Items.Add(xStr)
                            AllDxccDt += xStr & vbCrLf
                        End If
                    Next
                End If
                ' The IOTA form with no hyphen before F, such as " AS-007F". The second pattern
                ' leaves F out, so each match trims to the six characters "AS-007".
                If Regex.IsMatch(DXCC_JCC_IOTA, " [A-Z]{2}-\d\d\dF") Then
                    Dim resultAraware As MatchCollection = Regex.Matches(DXCC_JCC_IOTA, " [A-Z]{2}-\d\d\d")
                    For Each ra As System.Text.RegularExpressions.Match In resultAraware
                        xStr = Mid(Trim(ra.Value), 1, 6)
                        If InStr(AllIotaDt, xStr) < 1 Then
                            ComboIota.Items.Add(xStr)
                            AllIotaDt += xStr & vbCrLf
                        End If
                    Next
                End If
                ' The IOTA form with a hyphen before F, such as " AS-007-F". It yields the same
                ' six-character reference as the branch above.
                If Regex.IsMatch(DXCC_JCC_IOTA, " [A-Z]{2}-\d\d\d-F") Then
                    Dim resultAraware As MatchCollection = Regex.Matches(DXCC_JCC_IOTA, " [A-Z]{2}-\d\d\d")
                    For Each ra As System.Text.RegularExpressions.Match In resultAraware
                        xStr = Mid(Trim(ra.Value), 1, 6)
                        If InStr(AllIotaDt, xStr) < 1 Then
                            ComboIota.Items.Add(xStr)
                            AllIotaDt += xStr & vbCrLf
                        End If
                    Next
                End If
                ' The JCC form is a space, four to six digits, then "-F". For " 100110-F",
                ' trimming gives "100110-F", InStr finds "-F" at 7, and Mid keeps the first 6
                ' characters, "100110".
                If Regex.IsMatch(DXCC_JCC_IOTA, " [0-9]{4,6}-F") Then
                    Dim resultAraware As MatchCollection = Regex.Matches(DXCC_JCC_IOTA, " [0-9]{4,6}-F")
                    For Each ra As System.Text.RegularExpressions.Match In resultAraware
                        xStr = Mid(Trim(ra.Value), 1, InStr(Trim(ra.Value), "-F") - 1)
                        If InStr(AllJccDt, xStr) < 1 Then
                            AllJccDt += xStr & vbCrLf
                            ComboJcc.Items.Add(xStr)
                        End If
                    Next
                End If
            Next
        End If
        ' List_Kanren was cleared at the start of this method, so this count is the list size
        ' after the clear. Labe_Count shows the number of JPG files read.
        Label_KENSU.Text = List_Kanren.Items.Count
        Labe_Count.Text = Format(x, "###,###")
    End Sub
    '--------------------------------------------------------------------------------------
    Private Sub ComboDxcc_MouseDown(sender As Object, e As MouseEventArgs) Handles ComboDxcc.MouseDown
        ' The back (XButton2) or middle mouse button only shows help. Any other button falls
        ' through and searches with the current DXCC text.
        Select Case e.Button
            Case Windows.Forms.MouseButtons.XButton2, Windows.Forms.MouseButtons.Middle
                Tbox.Msg("" & vbCrLf &
                         "ＤＸＣＣ番号により管理します。" & vbCrLf &
                         "" & vbCrLf &
                         "１文字以上の入力後の上下矢印で直近の画面を表示します。" & vbCrLf &
                         "" & vbCrLf &
                         "例" & vbCrLf &
                         "　「0」入力⇒００１へ移動します。" & vbCrLf &
                         "　「1」入力⇒１００へ移動します。" & vbCrLf &
                         "　「2」入力⇒２００へ移動します。" & vbCrLf &
                         "" & vbCrLf &
                         "コンボボックス上でスクロールボタンスクロールにより画像を変更表示できます。" & vbCrLf &
                         "" & vbCrLf &
                         "マニアル　Ｐ-２" & vbCrLf, "", "", "", "", "", "")
                Exit Sub
        End Select
        List_Kanren.Items.Clear()
        Try
            Butt_KenDT.Text = ComboDxcc.Text
            ' "123" becomes " 123F", the exact form that Fil_Kensaku's DXCC branch needs: leading
            ' space, three digits, F.
            Dim xStr As String = " " & ComboDxcc.Text & "F"
            Fil_Kensaku(xStr)
            Label_KENSU.Text = List_Kanren.Items.Count
        Catch ex As Exception
            MsgBox("「C\QSLCARD」内のファイルファイル検索中に次のエラーが有りました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        End Try
    End Sub
    '--------------------------------------------------------------------------------------
    '--------------------------------------------------------------------------------------
    Private Sub ComboCallsign_MouseDown(sender As Object, e As MouseEventArgs) Handles ComboCallsign.MouseDown
        Select Case e.Button
            Case Windows.Forms.MouseButtons.XButton2, Windows.Forms.MouseButtons.Middle
                Tbox.Msg("" & vbCrLf &
                          "コールサインを選択します。" & vbCrLf &
                          "" & vbCrLf &
                          "１文字以上の入力後の上下矢印で直近の画面を表示します。" & vbCrLf &
                          "" & vbCrLf &
                          "例" & vbCrLf &
                          "　「1」入力⇒１から始まるコールサインの先頭へ移動します。" & vbCrLf &
                          "　「A」入力⇒Aから始まるコールサインの先頭へ移動します。" & vbCrLf &
                          "　「J」入力⇒Ｊから始まるコールサインの先頭へ移動します。" & vbCrLf &
                          "" & vbCrLf &
                          "コンボボックス上でスクロールボタンスクロールにより画像を変更表示できます。" & vbCrLf &
                          "マニアル　Ｐ-２" & vbCrLf, "", "", "", "", "", "")
                Exit Sub
        End Select
        List_Kanren.Items.Clear()
        Try
            Butt_KenDT.Text = ComboCallsign.Text
            ' A callsign key matches none of the number patterns in Fil_Kensaku, so the search
            ' falls to the last branch. That branch matches on Butt_KenDT.Text, which was set on
            ' the line above.
            Dim xStr As String = ComboCallsign.Text & "-F"
            Fil_Kensaku(xStr)
        Catch ex As Exception
            MsgBox("「C\QSLCARD」内のファイルファイル検索中に次のエラーが有りました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub ComboCallsign_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCallsign.SelectedIndexChanged
        Try
            List_Kanren.Items.Clear()
            Butt_KenDT.Text = ComboCallsign.Text
            ' The plain callsign also goes to the last branch of Fil_Kensaku. There it is compared
            ' with each file name after "_" has been turned back into "/".
            Dim xStr As String = ComboCallsign.Text
            Fil_Kensaku(xStr)
        Catch ex As Exception
            MsgBox("「C\QSLCARD」内のファイルファイル検索中に次のエラーが有りました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        End Try
    End Sub
    '--------------------------------------------------------------------------------------
    Private Sub ComboIota_MouseDown(sender As Object, e As MouseEventArgs) Handles ComboIota.MouseDown
        Select Case e.Button
            Case Windows.Forms.MouseButtons.XButton2, Windows.Forms.MouseButtons.Middle
                Tbox.Msg("" & vbCrLf &
                         "ＩＯＴＡ番号により管理します。" & vbCrLf &
                         "" & vbCrLf &
                         "１文字以上の入力後の上下矢印で直近の画面を表示します。" & vbCrLf &
                         "" & vbCrLf &
                         "例" & vbCrLf &
                         "　「A」入力⇒ＡＦ-００１へ移動します。" & vbCrLf &
                         "　「O」入力⇒ＯＣ-００１へ移動します。" & vbCrLf &
                         "　「N」入力⇒ＮＡ-００１へ移動します。" & vbCrLf &
                         "" & vbCrLf &
                         "コンボボックス上でスクロールボタンスクロールにより画像を変更表示できます。" & vbCrLf &
                         "" & vbCrLf &
                         "マニアル　Ｐ-２" & vbCrLf, "", "", "", "", "", "")
                Exit Sub
        End Select

        List_Kanren.Items.Clear()
        Try
            Butt_KenDT.Text = ComboIota.Text
            Dim xStr As String = " " & ComboIota.Text & "F"
            Fil_Kensaku(xStr)
        Catch ex As Exception
            MsgBox("「C\QSLCARD」内のファイルファイル検索中に次のエラーが有りました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub ComboIota_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboIota.SelectedIndexChanged
        Try
            List_Kanren.Items.Clear()
            Butt_KenDT.Text = ComboIota.Text
            ' The bare reference, such as "AS-007", hits the first branch of Fil_Kensaku. That
            ' branch adds the space and the "F" or "-F" itself.
            Dim xStr As String = ComboIota.Text
            Fil_Kensaku(xStr)
            Label_KENSU.Text = List_Kanren.Items.Count
        Catch ex As Exception
            MsgBox("「C\QSLCARD」内のファイルファイル検索中に次のエラーが有りました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub ComboDxcc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDxcc.SelectedIndexChanged
        Try
            List_Kanren.Items.Clear()
            Butt_KenDT.Text = ComboDxcc.Text
            Dim xStr As String = " " & ComboDxcc.Text & "F"
            Fil_Kensaku(xStr)
            Label_KENSU.Text = List_Kanren.Items.Count
        Catch ex As Exception
            MsgBox("「C\QSLCARD」内のファイルファイル検索中に次のエラーが有りました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        End Try
    End Sub
    '--------------------------------------------------------------------------------------
    Private Sub Butt_KenDT_MouseDown(sender As Object, e As MouseEventArgs) Handles Butt_KenDT.MouseDown, ComboJcc.MouseDown
        ' This also handles ComboJcc's mouse down, where it only gives help. Searching by JCC
        ' happens on selection change.
        Select Case e.Button
            Case MouseButtons.XButton2, MouseButtons.Middle
                Tbox.Msg("" & vbCrLf &
                         "メイン画面からの検索時の初期内容がコピーされています。" & vbCrLf &
                         "" & vbCrLf &
                         "クリックするとその内容で再検索され水色のリスト欄に再表示されます。" & vbCrLf &
                         "" & vbCrLf &
                         "リスト欄を選択で２つ以上の画像を確認できます。" & vbCrLf, "", "", "", "", "", "")
                Exit Sub
        End Select
    End Sub
    '--------------------------------------------------------------------------------------
    Private Sub ComboJcc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboJcc.SelectedIndexChanged
        Try
            List_Kanren.Items.Clear()
            Butt_KenDT.Text = ComboJcc.Text
            ' The key built from a JCC number has no hyphen, so it matches none of the first three
            ' patterns in Fil_Kensaku. The search ends in the last branch, which matches on the
            ' Butt_KenDT.Text set above.
            Dim xStr As String = " " & Butt_KenDT.Text & "F"
            Fil_Kensaku(xStr)
            Label_KENSU.Text = List_Kanren.Items.Count
        Catch ex As Exception
            MsgBox("「C\QSLCARD」内のファイルファイル検索中に次のエラーが有りました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        End Try
    End Sub
    '--------------------------------------------------------------------------------------
    Private Sub Butt_KenDT_Click(sender As Object, e As EventArgs) Handles Butt_KenDT.Click
        ' Searches again with the button's own text, which the other handlers leave set to the
        ' last value searched.
        List_Kanren.Items.Clear()
        Fil_Kensaku(Butt_KenDT.Text)
    End Sub

    ''' <summary>
    ''' Picks a branch by the shape of KenData, checked in order: an IOTA reference, then a
    ''' space-led three-digit DXCC with F, then a four-to-six-digit JCC with "-F", else a substring
    ''' match. Matching names, upper case with the folder and ".JPG" removed, go into List_Kanren.
    ''' The caller must clear List_Kanren first, because this method only adds. Its last step
    ''' chooses which card to show from the hit count.
    ''' </summary>
    Friend Sub Fil_Kensaku(KenData As String)
        Dim QslFile As String
        Dim i As Integer
        Try
            ' Both the card folder and its TEMP subfolder must exist before any search runs.
            If QslPath(1) = Nothing OrElse QslPath(2) = Nothing Then
                Voice("画像保存フォルダーが作成されていません")
                Tbox.Msg1("画像保存フォルダーが作成されていません。" & vbCrLf &
                          "環境設定の「02040070 PhotoDrive」にドライブ名（例「C:\」や「D:\」等）を登録してください。" & vbCrLf &
                          "そのドライブに「C:\QSLCARD\TEMP」を作成してください。")
                Exit Sub
            End If
            PictureBox_CARD.Image = Nothing
            If Regex.IsMatch(KenData, "[A-Z]{2}-\d\d\d") Then
                Dim c As String() = System.IO.Directory.GetFiles(QslPath(1), "*.jpg")
                For Each HenData As String In c
                    QslFile = UCase(HenData)
                    QslFile = Replace(QslFile, UCase(QslPath(1)), "")
                    QslFile = Replace(QslFile, ".JPG", "")
                    ' Both IOTA file-name forms are accepted. "AS-007" matches " AS-007F" or "
                    ' AS-007-F".
                    If InStr(QslFile, " " & KenData & "F") > 0 OrElse InStr(QslFile, " " & KenData & "-F") > 0 Then
                        i += 1
                        List_Kanren.Items.Add(QslFile)
                    End If
                Next
            ElseIf Regex.IsMatch(KenData, " [0-9]{3}F") Then
                Dim c As String() = System.IO.Directory.GetFiles(QslPath(1), "*.jpg")
                For Each HenData As String In c
                    QslFile = UCase(HenData)
                    QslFile = Replace(QslFile, UCase(QslPath(1)), "")
                    QslFile = Replace(QslFile, ".JPG", "")
                    If InStr(QslFile, KenData) > 0 Then
                        i += 1
                        List_Kanren.Items.Add(QslFile)
                    End If
                Next
            ElseIf Regex.IsMatch(KenData, "[0-9]{4,6}-F") Then
                ' JCC cards are read from QslPath(3), which is the JCC subfolder when it exists
                ' and otherwise the card folder itself.
                Dim c As String() = System.IO.Directory.GetFiles(QslPath(3), "*.jpg")
                For Each HenData As String In c
                    QslFile = UCase(HenData)
                    QslFile = Replace(QslFile, UCase(QslPath(1)), "")
                    QslFile = Replace(QslFile, ".JPG", "")
                    If InStr(QslFile, " " & KenData) > 0 Then
                        i += 1
                        List_Kanren.Items.Add(QslFile)
                    End If
                Next
            Else
                Dim c As String() = System.IO.Directory.GetFiles(QslPath(1), "*.jpg")
                For Each HenData As String In c
                    QslFile = UCase(HenData)
                    QslFile = Replace(QslFile, UCase(QslPath(1)), "")
                    QslFile = Replace(QslFile, ".JPG", "")
                    ' This branch alone turns "_" back into "/", so a callsign with "/" can match
                    ' its file. It compares with Butt_KenDT.Text, not KenData.
                    QslFile = Trim(Replace(QslFile, "_", "/"))
                    If InStr(QslFile, Butt_KenDT.Text) > 0 Then
                        i += 1
                        List_Kanren.Items.Add(QslFile)
                    End If
                Next
            End If
            Label_KENSU.Text = i
            Label_KENSU.Text = List_Kanren.Items.Count
            i = List_Kanren.Items.Count
            ' Gray means no hit, light yellow means one card, loaded at once, and pink means
            ' several.
            If i = 0 Then
                Label_Color.BackColor = Color.Gray
            ElseIf i = 1 Then
                JpgInput(List_Kanren.Items(0))
                Label_Color.BackColor = Color.LightYellow
            Else
                ' Setting Text selects the matching entry, so the selection handler loads that
                ' card. When the first entry contains "-B", the second entry is selected instead.
                List_Kanren.Text = List_Kanren.Items(0)
                If InStr(List_Kanren.Text, "-B") > 0 Then
                    List_Kanren.Text = List_Kanren.Items(1)
                Else
                    JpgInput(List_Kanren.Items(0))
                End If
                Label_Color.BackColor = Color.Pink
            End If
        Catch ex As Exception
            MsgBox("フォルダー内のファイル検索中に次のエラーが有りました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        End Try
        Beep()
    End Sub

    Private Sub List_Kanren_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles List_Kanren.MouseDown
        Select Case e.Button
            Case Windows.Forms.MouseButtons.XButton2, Windows.Forms.MouseButtons.Middle
                Tbox.Msg("同一ＤＸＣＣ番号、同一ＩＯＴＡ内に有るコールサインを表示します。" & vbCrLf &
                         "" & vbCrLf &
                         "コールサインを選択でそのカードを表示します。" & vbCrLf &
                         "" & vbCrLf &
                         "左に重複局数を表示します。" & vbCrLf &
                         "色グレー色 = ０件、薄い黄色=１件、ピンク色=２件以上の重複有り" & vbCrLf &
                         "" & vbCrLf &
                         "ここをクリックで下の、" & vbCrLf &
                         "コールサイン、ＤＸＣＣ番号、ＩＯＴＡ" & vbCrLf &
                         "が変化した場合は、ここをリフレッシュしてその関連の内容を表示します。", "", "", "", "", "", "")
                Exit Sub
        End Select
    End Sub
    Private Sub List_Kanren_SelectedIndexChanged(sender As Object, e As EventArgs) Handles List_Kanren.SelectedIndexChanged
        Try
            ' The list entry is passed as the file name, so selecting an entry shows that card.
            JpgInput(List_Kanren.Text)
        Catch ex As Exception
            PictureBox_CARD.Image = Nothing
            MsgBox("「" & QslPath(1) & "」" & "内のファイルファイル検索中に次のエラーが有りました。" & vbCrLf & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the file name from a list entry by turning "/" back into "_". A name with a run of
    ''' four to six digits is looked for in the JCC folder QslPath(3), and any other name in
    ''' QslPath(1). GetFiles uses the exact name plus ".jpg", so at most one file normally matches,
    ''' and the first match whose upper-cased path contains the name is shown.
    ''' </summary>
    Friend Sub JpgInput(FilName As String)
        FilName = Replace(FilName, "/", "_")
        If Regex.IsMatch(FilName, "[0-9]{4,6}") Then
            Dim c As String() = System.IO.Directory.GetFiles(QslPath(3), FilName & ".jpg")
            For Each HenData As String In c
                Dim xStr As String = UCase(HenData)
                If InStr(xStr, FilName) > 0 Then
                    PictureBox_CARD.Image = Image.FromFile(HenData)
                    Exit For
                End If
            Next
        Else
            Dim c As String() = System.IO.Directory.GetFiles(QslPath(1), FilName & ".jpg")
            For Each HenData As String In c
                Dim xStr As String = UCase(HenData)
                If InStr(xStr, FilName) > 0 Then
                    PictureBox_CARD.Image = Image.FromFile(HenData)
                    Exit For
                End If
            Next
        End If
        Beep()
    End Sub

    Private Sub List_Kanren_MouseEnter(sender As Object, e As EventArgs) Handles List_Kanren.MouseEnter
        ' The list opens to 330 pixels and turns pink while hovered, then folds back to one
        ' 19-pixel row when the pointer leaves.
        List_Kanren.Height = 330
        List_Kanren.BackColor = Color.Pink
    End Sub

    Private Sub List_Kanren_MouseLeave(sender As Object, e As EventArgs) Handles List_Kanren.MouseLeave
        List_Kanren.Height = 19
        List_Kanren.BackColor = Color.PeachPuff
    End Sub

    Private Sub ComboCallsign_MouseEnter(sender As Object, e As EventArgs) Handles ComboCallsign.MouseEnter
        ComboCallsign.BackColor = Color.Pink
    End Sub

    Private Sub ComboCallsign_MouseLeave(sender As Object, e As EventArgs) Handles ComboCallsign.MouseLeave
        ComboCallsign.BackColor = Color.PeachPuff
    End Sub

    Private Sub ComboDxcc_MouseEnter(sender As Object, e As EventArgs) Handles ComboDxcc.MouseEnter
        ComboDxcc.BackColor = Color.Pink
    End Sub

    Private Sub ComboDxcc_MouseLeave(sender As Object, e As EventArgs) Handles ComboDxcc.MouseLeave
        ComboDxcc.BackColor = Color.PeachPuff
    End Sub

    Private Sub ComboIota_MouseEnter(sender As Object, e As EventArgs) Handles ComboIota.MouseEnter
        ComboIota.BackColor = Color.Pink
    End Sub

    Private Sub ComboIota_MouseLeave(sender As Object, e As EventArgs) Handles ComboIota.MouseLeave
        ComboIota.BackColor = Color.PeachPuff
    End Sub

    Private Sub But_Manual_Click(sender As Object, e As EventArgs) Handles But_Manual.Click
        Try
            ' The manual location is given as the process file name. Any failure to start it is
            ' reported through ErrRight.
            Using p As System.Diagnostics.Process = New System.Diagnostics.Process
                With p
                    .StartInfo.FileName = "https://manual-site.example/docs/QSLカードマニアル.pdf"
                    .Start()
                End With
            End Using
        Catch ex As Exception
            ErrRight("★　「ＱＳＬカード　マニアル表示」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try

    End Sub

    Private Sub QSL_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                'Esc
                Main.Text_CAL.Focus()
            Case Keys.F1
                'F1
                Main.Text_CAL.Focus()
                Main.KensakuJunbi1()
            Case Keys.F2
                'F2
                QSLCARD_FormClosing(Nothing, Nothing)
                Hide()
            Case Keys.F3
                'F3
            Case Keys.F4
                'F4
            Case Keys.F5
                'F5
            Case Keys.F6
                'F6
            Case Keys.F7
                'F7
            Case Keys.F8
                'F8
            Case Keys.F9
                'F9
            Case Keys.F10
                'F10
            Case Keys.F11
                'F11
                Main.Text_CAL.Focus()
            Case Keys.F12
                'F12
            Case Keys.Enter
        End Select
    End Sub


    ''' <summary>
    ''' Cls：表示中のカードと関連リストを消します。
    ''' </summary>
    Private Sub But_Cls_Click(sender As Object, e As EventArgs) Handles But_Cls.Click
        PictureBox_CARD.Image = Nothing
        List_Kanren.Items.Clear()
        Label_KENSU.Text = "0"
    End Sub

    Private Sub But_Hiyoujun_MouseDown(sender As Object, e As MouseEventArgs) Handles But_Hiyoujun.MouseDown
        Select Case e.Button
            Case Windows.Forms.MouseButtons.XButton2, Windows.Forms.MouseButtons.Middle
                Tbox.Msg("大きさを標準に戻します。", "", "", "", "", "", "")
                Exit Sub
        End Select
    End Sub
    Private Sub But_Hiyoujun_Click(sender As Object, e As EventArgs) Handles But_Hiyoujun.Click
        ' The standard size is 720 by 560, which is not the same as the 650 by 470 that Load uses
        ' when no size is saved.
        Me.Width = 720
        Me.Height = 560
    End Sub
    '--------------------------------------------------------------------------------------
    Private Sub But_XYchange_MouseDown(sender As Object, e As MouseEventArgs) Handles But_XYchange.MouseDown
        Select Case e.Button
            Case Windows.Forms.MouseButtons.XButton2, Windows.Forms.MouseButtons.Middle
                Tbox.Msg("画像の縦横比を調整します。" & vbCrLf &
                         "" & vbCrLf &
                         "縦書きの画像の場合に使用すれば大きくなり見やすくなります。", "", "", "", "", "", "")
                Exit Sub
        End Select
    End Sub
    '--------------------------------------------------------------------------------------
    Private Sub But_XYchange_Click(sender As Object, e As EventArgs) Handles But_XYchange.Click
        ' Swaps the form between landscape and portrait with a 90-pixel allowance. 650 wide by 470
        ' high becomes 470 wide by 740 high. Pressing again turns 470 by 740 back into 650 by 470.
        Dim xx As Integer = Me.Height
        Dim yy As Integer = Me.Width
        If Me.Height < Me.Width Then
            Me.Height = yy + 90
            Me.Width = xx
        Else
            Me.Height = yy
            Me.Width = xx - 90
        End If
    End Sub
    '--------------------------------------------------------------------------------------
    Private Sub But_L_MouseDown(sender As Object, e As MouseEventArgs) Handles But_L.MouseDown, But_R.MouseDown
        Select Case e.Button
            Case Windows.Forms.MouseButtons.XButton2, Windows.Forms.MouseButtons.Middle
                Tbox.Msg("左右に画像を回転表示します。" & vbCrLf &
                         "" & vbCrLf &
                         "１クリックで９０度ずつ回転します。", "", "", "", "", "", "")
                Exit Sub
        End Select
    End Sub
    Private Sub But_L_Click(sender As Object, e As EventArgs) Handles But_L.Click
        ' Rotate throws when no card is shown, and this handler has no Catch.
        PictureBox_CARD.Image = Rotate(PictureBox_CARD.Image, -90, System.Drawing.Color.White)
        PictureBox_CARD.Refresh()
    End Sub
    '--------------------------------------------------------------------------------------
    Private Sub But_R_Click(sender As Object, e As EventArgs) Handles But_R.Click
        ' +90 maps to Rotate90FlipNone, which turns the card clockwise. The -90 on the left button
        ' becomes 270, which turns it counterclockwise.
        PictureBox_CARD.Image = Rotate(PictureBox_CARD.Image, +90, System.Drawing.Color.White)
        PictureBox_CARD.Refresh()
    End Sub
    '--------------------------------------------------------------------------------------
    Private Function Rotate(ByVal Source As System.Drawing.Image, _
                   ByVal Degree As Integer, _
                   ByVal BackColor As System.Drawing.Color) As System.Drawing.Image
        ' The source is cloned, so the caller's image is not changed. The result is a new bitmap
        ' on a canvas filled with BackColor.
        If IsNothing(Source) Then
            Throw New NullReferenceException("Sourceに値が設定されていません。")
        End If
        ' Negative angles are mapped into 0 to 360. -90 gives 360 - 90 = 270, and -360 gives 360 -
        ' 0 = 360.
        If Degree < 0 Then
            Degree = 360 - ((-Degree) Mod 360)
        End If
        Dim Ret As System.Drawing.Image = DirectCast(Source.Clone, System.Drawing.Image)
        '90度ずつの回転を行う
        Select Case (Degree \ 90 Mod 4)
            Case 0
                '何もしない
            Case 1
                Ret.RotateFlip(System.Drawing.RotateFlipType.Rotate90FlipNone)
                Degree = (Degree Mod 90)
            Case 2
                Ret.RotateFlip(System.Drawing.RotateFlipType.Rotate180FlipNone)
                Degree = (Degree Mod 90)
            Case 3
                Ret.RotateFlip(System.Drawing.RotateFlipType.Rotate270FlipNone)
                Degree = (Degree Mod 90)
        End Select
        '回転後に画像が欠けないためのオフセットを求める
        Dim offsetX As Single = CSng(Ret.Height * Math.Sin(ToRadian(Degree)))
        'キャンバスサイズを求める
        Dim w As Integer = CInt(Ret.Width * Math.Cos(ToRadian(Degree)) + offsetX)
        Dim h As Integer = CInt(Ret.Height * Math.Cos(ToRadian(Degree)) + Ret.Width * Math.Sin(ToRadian(Degree)))
        'キャンバスサイズの画像を作る
        Dim Canvas As System.Drawing.Bitmap = New Bitmap(w, h)
        Dim g As Graphics = Graphics.FromImage(DirectCast(Canvas, Image))
        Dim mat As Drawing2D.Matrix = New Drawing2D.Matrix
        'キャンバスを指定色で塗りつぶす
        g.FillRectangle(New SolidBrush(BackColor), Canvas.GetBounds(GraphicsUnit.Pixel))
        '回転の中心をオフセット分移動する
        mat.Translate(offsetX, 0)
        '回転する
        mat.Rotate(Degree)
        g.Transform = mat
        '描画する
        g.DrawImage(Ret, New Point(0, 0))
        Return DirectCast(Canvas, Image)
    End Function
    Private Shared Function ToRadian(ByVal Degrees As Double) As Double
        ' Converts degrees to radians, so 90 gives π/2.
        Return (Math.PI / 180 * Degrees)
    End Function 'ToRadian
End Class
