' Filters the telnet spot text shown on the Telnet form, and wires the hover, help and click
' handlers for the search buttons. Txt_Find_OR does the filtering for the click handlers. It reads
' either the whole captured telnet text or the text already shown, keeps the lines whose
' fixed-column fields match the pattern its arguments select, and writes those lines back into
' Text_Indication. The narrowing checkbox decides which of the two sources a search starts from,
' and the click handlers clear it after they run so the next search starts from the full data
' again. Mouse-enter and mouse-leave handlers swap button colors and show or clear a hint through
' Text_TelMsgData, while middle or XButton2 presses open longer help text.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Data.SqlClient
Imports JALVOLIN.Module1

Partial Class Telnet
    Inherits System.Windows.Forms.Form

#Region "    変数"
    '現在のTelnetデータ

#End Region

#Region "  表示データません検索機能"

    ''' <summary>
    ''' Keeps each captured line whose fields match the pattern chosen by the arguments: each Dn1 is
    ''' a keyword, Dn2 a 1-based start column and Dn3 a length passed to Mid. The ElseIf chain is
    ''' tested top to bottom, and the first branch whose argument test passes sets the match rule
    ''' for every line. So the shape of the arguments, not the line content, picks the branch:
    ''' D11="･", D12=1, D13=138 with D21 empty skips the first two branches and lands in the
    ''' contains-anywhere branch.
    ''' </summary>
    Private Sub Txt_Find_OR(ByVal D11 As String, ByVal D12 As Integer, ByVal D13 As Integer, ByVal D21 As String, ByVal D22 As Integer, ByVal D23 As Integer, ByVal D31 As String, ByVal D32 As Integer, ByVal D33 As Integer)
        '(検索キーワード,検索項目位置,戻り人数,検索キーワード,戻り人数,検索キーワード,戻り人数)
        '検索キーワード_1 OR 検索キーワード_2 or 検索キーワード_3
        '局星NewだけD21="JA"
        'D31="and" or "or" D32="P" D33="W"
        'or Not Not Not or or
        'or or Not or
        'C_W (P)_(W) And (C)
        'C_W Or P And C
        'C_P_W

        Dim DatIn As String = ""
        ' KenHold collects the matching lines joined by CrLf with no trailing break, and Ken
        ' counts them.
        Dim KenHold As String = ""
        Dim Basyo1 As String = ""
        Dim Basyo2 As String = ""
        Dim Basyo3 As String = ""
        Dim Ken As Integer = 0
        Dim LenOrg As Integer = 0
        Try
            Dim IntDanSu As Integer
            Dim DanSS As String
            ' With the narrowing box checked, the search reads what is already displayed, so
            ' repeated searches narrow step by step; unchecked, it starts from the full
            ' AllTelnetMemory text.
            If Check_Siborikomi.Checked Then
                DanSS = Text_Indication.Text
            Else
                DanSS = AllTelnetMemory
            End If

            ' An empty binding source ends the method here, before the color change, timer reset
            ' and sound at the end, and leaves the display untouched.
            IntDanSu = TelNetBindingSource.Count
            If IntDanSu < 1 Then Exit Sub
            Using PPPPP As New StringReader(DanSS)
                While PPPPP.Peek > -1
                    ' Each line is upper-cased before testing, so keywords must be uppercase to
                    ' match it; D31 is compared to literals such as "And" or "PandC" exactly as
                    ' passed.
                    DatIn = UCase(PPPPP.ReadLine)
                    ' Only lines longer than 100 characters after trimming are tested; shorter
                    ' lines are never kept.
                    If Len(Trim(DatIn)) > 100 Then
                        LenOrg = LenOrg + 1
                        ' Requires the keyword inside the first field and the second field,
                        ' untrimmed, to equal "JA" exactly; with D23=2 the two columns must read
                        ' JA, while D23=3 would give "JA " and fail.
                        If (D11 = "[" Or D11 = "-") And D21 = "JA" Then '(検索キーワード,検索項目位置,戻り人数,検索キーワード,戻り人数,検索キーワード,戻り人数)
                            Basyo1 = Mid(DatIn, D12, D13)
                            Basyo2 = Mid(DatIn, D22, D23)
                            If InStr(Basyo1, Trim(D11)) > 0 Then
                                If D21 = Basyo2 Then
                                    If Len(KenHold) < 1 Then
                                        KenHold = DatIn
                                    Else
                                        KenHold = KenHold & vbCrLf & DatIn
                                    End If
                                    Ken = Ken + 1
                                End If
                            End If

                        ElseIf (D11 = "[" Or D11 = "[-" Or D11 = "[=") And Len(D21) < 1 Then
                            Basyo1 = Mid(DatIn, D12, D13)
                            If InStr(Basyo1, Trim(D11)) > 0 Then

                                If Len(KenHold) < 1 Then
                                    KenHold = DatIn
                                Else
                                    KenHold = KenHold & vbCrLf & DatIn
                                End If
                                Ken = Ken + 1
                            End If

                        ElseIf Len(D21) < 1 AndAlso D12 = 1 AndAlso D13 = 138 Then '２番目のキーワードが未入力だったら一項目の検索
                            Basyo1 = Trim(Mid(DatIn, D12, D13))
                            If InStr(Basyo1, D11) > 0 Then
                                If Len(KenHold) < 1 Then
                                    KenHold = DatIn
                                Else
                                    KenHold = KenHold & vbCrLf & DatIn
                                End If
                                Ken = Ken + 1
                            End If

                        ElseIf InStr(D11, ".") > 0 And Len(D31) < 1 Then 'テキストボックス１はJCLかを判断  テキストボックス３が無かったら（OR）
                            Basyo1 = Trim(Mid(DatIn, D12, D13))
                            Basyo2 = Trim(Mid(DatIn, D22, D23))
                            If D11 >= Basyo1 AndAlso D21 <= Basyo2 Then
                                If Len(KenHold) < 1 Then
                                    KenHold = DatIn
                                Else
                                    KenHold = KenHold & vbCrLf & DatIn
                                End If
                                Ken = Ken + 1
                            End If

                        ElseIf D31 = "And" Or D31 = "Or" Then
                            Basyo1 = Trim(Mid(DatIn, D12, D13))
                            Basyo2 = Trim(Mid(DatIn, D22, D23))
                            If D31 = "And" Then
                                If InStr(Basyo1, D11) > 0 AndAlso InStr(Basyo2, D21) > 0 Then
                                    If Len(KenHold) < 1 Then
                                        KenHold = DatIn
                                    Else
                                        KenHold = KenHold & vbCrLf & DatIn
                                    End If
                                    Ken = Ken + 1
                                End If
                            Else
                                If InStr(Basyo1, D11) > 0 OrElse InStr(Basyo2, D21) > 0 Then
                                    If Len(KenHold) < 1 Then
                                        KenHold = DatIn
                                    Else
                                        KenHold = KenHold & vbCrLf & DatIn
                                    End If
                                    Ken = Ken + 1
                                End If
                            End If
                        ElseIf D11 = "C" AndAlso D21 = "P" AndAlso D31 = "W" Then
                            Basyo1 = Trim(Mid(DatIn, D12, D13))
                            Basyo2 = Trim(Mid(DatIn, D22, D23))
                            Basyo3 = Trim(Mid(DatIn, D32, D23))
                            If Not (Trim(D11) <> Trim(Basyo1) AndAlso Trim(D21) <> Trim(Basyo1)) OrElse Trim(D31) = Trim(Basyo1) Then
                                If Len(KenHold) < 1 Then
                                    KenHold = DatIn
                                Else
                                    KenHold = KenHold & vbCrLf & DatIn
                                End If
                                Ken = Ken + 1
                            End If

                        ElseIf D11 = "C" AndAlso D21 = "W" AndAlso D31 = "PandC" Then
                            Basyo1 = Trim(Mid(DatIn, D12, D13))
                            Basyo2 = Trim(Mid(DatIn, D22, D23))
                            If Trim(D11) = Trim(Basyo1) OrElse Trim(D21) = Trim(Basyo1) Then
                                If Len(KenHold) < 1 Then
                                    KenHold = DatIn
                                Else
                                    KenHold = KenHold & vbCrLf & DatIn
                                End If
                                Ken = Ken + 1
                            End If

                        ElseIf D11 = "C" AndAlso D21 = "W" Then
                            Basyo1 = Trim(Mid(DatIn, D12, D13))
                            Basyo2 = Trim(Mid(DatIn, D22, D23))
                            If Trim(D11) = Trim(Basyo1) OrElse Trim(D21) = Trim(Basyo1) Then
                                If Len(KenHold) < 1 Then
                                    KenHold = DatIn
                                Else
                                    KenHold = KenHold & vbCrLf & DatIn
                                End If
                                Ken = Ken + 1
                            End If

                        ElseIf D11 = "DIG" Then
                            Basyo1 = Mid(DatIn, 25, 2)
                            If Not (InStr(Basyo1, "RT") <= 0 AndAlso InStr(Basyo1, "FT") <= 0 AndAlso InStr(Basyo1, "MF") <= 0 AndAlso InStr(Basyo1, "JT") <= 0) OrElse InStr(Basyo1, "PS") > 0 Then
                                If Len(KenHold) < 1 Then
                                    KenHold = DatIn
                                Else
                                    KenHold = KenHold & vbCrLf & DatIn
                                End If
                                Ken = Ken + 1
                            End If

                        ElseIf D11 = "F/H" Then
                            Basyo1 = Mid(DatIn, 43, 32)
                            If Not (InStr(Basyo1, "F/H") <= 0 AndAlso InStr(Basyo1, "MSHV") <= 0 AndAlso InStr(Basyo1, "SUPER") <= 0 AndAlso InStr(Basyo1, "SFH") <= 0 AndAlso InStr(Basyo1, "S/FOX") <= 0 AndAlso InStr(Basyo1, "SFOX") <= 0 AndAlso InStr(Basyo1, " SF/") <= 0 AndAlso InStr(Basyo1, " SF ") <= 0 AndAlso InStr(Basyo1, "S/F ") <= 0) OrElse InStr(Basyo1, " FH ") > 0 Then
                                If Len(KenHold) < 1 Then
                                    KenHold = DatIn
                                Else
                                    KenHold = KenHold & vbCrLf & DatIn
                                End If
                                Ken = Ken + 1
                            End If

                        Else
                            Basyo1 = Mid(DatIn, D12, D13)
                            If Trim(D11) = Trim(Basyo1) Then
                                If Len(KenHold) < 1 Then
                                    KenHold = DatIn
                                Else
                                    KenHold = KenHold & vbCrLf & DatIn
                                End If
                                Ken = Ken + 1
                            End If

                        End If
                    End If
                End While
            End Using

            ' The display is replaced even when nothing matched, so a search with no hits clears
            ' it; then the caret goes to the start and the binding source is rewound.
            Text_Indication.Text = KenHold
            Text_Indication.Select(0, 0)
            TelNetBindingSource.MoveFirst()
        Catch ex As Exception
            ' On a failure the display keeps its old text, and the log entry carries every
            ' argument plus the last line and slices examined. Execution then continues to the
            ' color, timer and sound steps below.
            Call ErrRight("★　「各ボタン検索（定形-2）」で次のエラーがありました (TELNET)" & DormeLio.Label_upDate.Text & "  " & Now.ToString & vbCrLf & "    " & ex.Message & vbCrLf & "    D11=" & D11 & "  D12=" & D12 & "  D13=" & D13 & "  D21=" & D21 & "  D22=" & D22 & "  D23=" & D23 & "    " & "D31=" & D31 & "  D32=" & D32 & "  D33=" & D33 & "  DatIn=[" & DatIn & "]  Basyo1=[" & Basyo1 & "]  Basyo2=[" & Basyo2 & "]    Basyo3=[" & Basyo3 & "]")
        End Try

        ' Reached after success or a caught error, but not after the early exit. The sound plays
        ' in the background only if the named file exists in the Windows media folder.
        Text_Indication.BackColor = Color.PaleTurquoise
        TimerKenRef = 0
        If My.Computer.FileSystem.FileExists("c:\windows\media\" & Sound(10)) Then My.Computer.Audio.Play("c:\windows\media\" & Sound(10), AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Bound to But_DelDupe: only a middle or XButton2 press shows the help; other buttons do
    ''' nothing here.
    ''' </summary>
    Private Sub But_DelQSO_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles But_DelDupe.MouseDown
        Select Case e.Button
            '中回転ボタンを判定する
            Case Windows.Forms.MouseButtons.Middle, Windows.Forms.MouseButtons.XButton2
                Tbox.Msg1(vbCrLf & vbCrLf & "過去の業務日誌を検索し、同一「バンド・モード」で交信済のものを非表示" & vbCrLf & vbCrLf &
                         "現在表示されているフィルター（抽出済）画面から過去全ての交信からＱＳＯ分を非表示とします。" & vbCrLf & vbCrLf &
                         "※　再絞り込みを実施： 過去に同一「周波数・モード」で交信の物を非表示にします。" & vbCrLf &
                         "※　検索のベースはテルネット取込済全データでなく上側の検索画面となります。" & vbCrLf & vbCrLf & vbCrLf &
                         "★　赤枠内のボタンの違い比較" & vbCrLf & " －－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－" & vbCrLf &
                         "｜上｜ 局星New絞込　 ｜ フィルター画面をさらにペディションリストでのＱＳＯ済を除き再絞込表示　　　　　　　　　　　　｜" & vbCrLf &
                         " －－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－" & vbCrLf &
                         "｜中｜ ＣＰＷ星New　 ｜ テルネット取込全データからＣＰＷを取り出しさらにペディションリストＱＳＯ済を除き再絞込表示　｜" & vbCrLf &
                         " －－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－" & vbCrLf &
                         "｜下｜ 過去QSO済除く ｜ フィルター画面から過去にそのバンドモードでＱＳＯ済のを除き再絞込表示　　　　　　　　　　　　｜" & vbCrLf &
                         " －－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－" & vbCrLf & vbCrLf & vbCrLf &
                         "次の様に使い分けます。" & vbCrLf & vbCrLf &
                         "※　ペディション局　⇒　｜中｜ ＣＰＷ星New　　or　　他のボタンを使用後　⇒　　｜上｜ 局星New絞込" & vbCrLf &
                         "　　その他の局　　　⇒　｜下｜ 過去QSO済除く" & vbCrLf & vbCrLf & vbCrLf &
                         "　マニアル　（過去に交信済の局を除く） P-15参照")
                Exit Sub
        End Select
    End Sub

    Private Sub Check_Siborikomi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check_Siborikomi.MouseEnter
        ' Hover highlights the narrowing box and shows its short two-state explanation through
        ' Text_TelMsgData.
        Check_Siborikomi.BackColor = Color.DeepPink
        Call Text_TelMsgData("✅ ＝ 絞り込み検索（現在の検索済の内容から再絞込）、□＝全項目検索（通常検索）" & vbCrLf &
                            "　　　　　　　　　　　　　　　　　　　　　　　（進むボタン⇒詳細説明表示）", 50000, 55)
    End Sub

    Private Sub Check_Siborikomi_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check_Siborikomi.MouseLeave
        ' Cyan is restored only when the box is unchecked, so a checked box keeps its current
        ' color; the empty-message call clears the hint.
        If Not Check_Siborikomi.Checked Then Check_Siborikomi.BackColor = Color.Cyan
        Call Text_TelMsgData("", 1, 0)
    End Sub

    Private Sub Check_Siborikomi_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Check_Siborikomi.MouseDown
        Select Case e.Button
            '中回転ボタンを判定する
            Case Windows.Forms.MouseButtons.Middle, Windows.Forms.MouseButtons.XButton2
                ' Longer help: checked means each search narrows the current result, unchecked
                ' means it searches all captured data.
                Tbox.Msg1(vbCrLf & "絞り込検索" & vbCrLf & vbCrLf &
                    "✅＝絞り込み検索" & vbCrLf &
                    "　　（現在の検索済の内容より再絞込します。）" & vbCrLf & vbCrLf &
                    "□＝全項目検索" & vbCrLf &
                    "　　（テルネットに取込れている全データより検索します。）" & vbCrLf & vbCrLf &
                    "※　ＯＮ・ＯＦＦにより各ボタンの検索が異なります。）" & vbCrLf & vbCrLf &
                    "　　チェックが入っている間絞込みが連続します。" & vbCrLf & vbCrLf &
                    "　　新たに検索する場合は、チェックを外す、もしくは、リフレッシュを行ってから検索を実施してください。" & vbCrLf & vbCrLf)
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' A middle or XButton2 press shows help for narrowing the display against the DXpedition list.
    ''' </summary>
    Private Sub But_DellC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Select Case e.Button
            '中回転ボタンを判定する
            Case Windows.Forms.MouseButtons.Middle, Windows.Forms.MouseButtons.XButton2
                Tbox.Msg1("今回の新規ペディションリストで未交信データのみを「再絞込」します。" & vbCrLf & vbCrLf &
                          "現在表示されているフィルター（抽出済）画面から今回のペディションで交信済を非表示にします。" & vbCrLf & vbCrLf &
                         "※　過去の交信でなく、局星取表と再チェック： 同一「周波数・モード」で交信済を非表示にします。" & vbCrLf &
                         "※　検索のベースはテルネット取込済全データでなく上側の抽出済の画面が対象です。" & vbCrLf & vbCrLf &
                          "全ペディションの内未交信のみを抽出する場合は、下の「CPW 星New」を使用してください。" & vbCrLf & vbCrLf & vbCrLf &
                         "★　赤枠内のボタンの違い比較" & vbCrLf & " －－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－" & vbCrLf &
                         "｜上｜ 局星New絞込　 ｜ フィルター画面をさらにペディションリストでのＱＳＯ済を除き再絞込表示　　　　　　　　　　　　｜" & vbCrLf &
                         " －－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－" & vbCrLf &
                         "｜中｜ ＣＰＷ星New　 ｜ テルネット取込全データからＣＰＷを取り出しさらにペディションリストＱＳＯ済を除き再絞込表示　｜" & vbCrLf &
                         " －－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－" & vbCrLf &
                         "｜下｜ 過去QSO済除く ｜ フィルター画面から過去にそのバンドモードでＱＳＯ済のを除き再絞込表示　　　　　　　　　　　　｜" & vbCrLf &
                         " －－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－" & vbCrLf & vbCrLf & vbCrLf &
                         "次の様に使い分けます。" & vbCrLf & vbCrLf &
                         "※　ペディション局　⇒　｜中｜ ＣＰＷ星New　　or　　他のボタンを使用後　⇒　　｜上｜ 局星New絞込" & vbCrLf &
                         "　　その他の局　　　⇒　｜下｜ 過去QSO済除く" & vbCrLf & vbCrLf &
                         "　マニアル　（フイルターから星取表ＱＳＯ済を除く） P-15参照")

                Exit Sub
        End Select
    End Sub

#End Region

#Region "   年間ニュー検索"
    ''' <summary>
    ''' Hover highlights the button and shows its hint.
    ''' </summary>
    Private Sub But_NenNewPic_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles But_NenNewPic.MouseEnter
        But_NenNewPic.BackColor = Color.DeepPink
        Call Text_TelMsgData("★　年間ニューを抽出表示" & vbCrLf &
                            "　　" & vbCrLf &
                            "　　「年間ニュー」オプション設定にかかわらず検索可能", 50000, 55)
    End Sub
    Private Sub But_NenNewPic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles But_NenNewPic.MouseLeave
        But_NenNewPic.BackColor = Color.Cyan
        Call Text_TelMsgData("", 1, 0)
    End Sub
    ''' <summary>
    ''' Refreshes first, then runs the single-keyword branch of Txt_Find_OR over columns 1 to 138
    ''' for the "･" mark. The narrowing box is cleared only afterwards, so if it was checked the
    ''' search reads Text_Indication as it stands after the refresh.
    ''' </summary>
    Private Sub But_NenNewPic_Click(sender As Object, e As EventArgs) Handles But_NenNewPic.Click
        Call But_TelRefresh_Click(Nothing, Nothing)

        Try
            Txt_Find_OR("･", 1, 138, "", 0, 0, "", 0, 0)
            Text_KEN.BackColor = Color.PaleGreen
            ' Unchecking after the search makes the next button search start from the full
            ' captured data.
            If Check_Siborikomi.Checked Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            Call ErrRight("★　「●」年間New 絞込で次のエラーがありました。" & vbCrLf & "    " & ex.Message)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "   ２. デュープ検索"
    Private Sub But_DelDupe_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles But_DelDupe.MouseEnter
        ' Hover highlights the button and describes removing already-worked band and mode entries.
        But_DelDupe.BackColor = Color.DeepPink
        Call Text_TelMsgData("★　交信済（デュープ）を表示から削除" & vbCrLf &
                            "　　検索（抽出）後の表示データからＱＳＯ済のものを除いて未交信のものを再表示" & vbCrLf &
                            "　　※　(T R)、(/ L)、(   )の様な「バンド・モード」でＱＳＯ済のものを非表示", 50000, 56)
    End Sub
    Private Sub But_DelDupe_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles But_DelDupe.MouseLeave
        But_DelDupe.BackColor = Color.Cyan
        Call Text_TelMsgData("", 1, 0)
    End Sub
    ''' <summary>
    ''' Works only on the lines currently displayed, not on the full captured data.
    ''' </summary>
    Private Sub But_DelDupe_Click(sender As Object, e As EventArgs) Handles But_DelDupe.Click
        Try
            Dim DanStart As String = Text_Indication.Text
            Dim WrkHold As String = ""


            ' Fewer than 10 characters counts as nothing shown: it announces this and stops
            ' without touching the display.
            If Len(DanStart) < 10 Then
                Call Voice("表示データ無し 中止")
                Exit Sub
            End If

            Using PPPPP As New StringReader(DanStart)
                While PPPPP.Peek > -1
                    Dim DanIn As String = PPPPP.ReadLine
                    ' InStr returns 0 when a line has no "(", so such lines stay, as do lines
                    ' whose first "(" is before column 85. A line whose first "(" is at column 92
                    ' gives 92 < 85 false and is dropped. Each kept line gets a trailing CrLf,
                    ' unlike Txt_Find_OR output, and line length is not checked here.
                    If InStr(DanIn, "(") < 85 Then WrkHold = WrkHold & DanIn & vbCrLf
                End While
            End Using

            Text_Indication.Text = WrkHold
            Call Voice("交信済み 非表示")
            ' The narrowing box is cleared here too, so the next search starts from all data.
            If Check_Siborikomi.Checked Then
                Check_Siborikomi.Checked = False
                Check_Siborikomi.BackColor = Color.Cyan
            End If
        Catch ex As Exception
            Call ErrRight("★　「❌」デュープ削除で次のエラーがありました。" & vbCrLf & "    " & ex.Message)
            Exit Sub
        End Try
    End Sub
#End Region

End Class
