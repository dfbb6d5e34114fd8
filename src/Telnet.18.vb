''' テルネット画面：マウス通過のヘルプ（Text_TelMsgData）、中ボタン・XButton2 のヘルプ（Tbox.Msg1）、
''' オプション（チェック・コンボ・テキスト）の変更を環境設定へ登録（TimerStart が読むキー・書式）
Partial Friend Class Telnet
    Inherits System.Windows.Forms.Form

#Region "ヘルプ表示（マウス通過・中ボタン）"

    ' マウス通過で色を変えたコントロールの元の色
    Private HelpIro As New Dictionary(Of Control, Color)

    ''' <summary>
    ''' ヘルプ文：コントロールのツールチップ、無い場合はコントロール名から
    ''' </summary>
    Friend Function HelpText(ByVal c As Control) As String
        ' A non-empty tooltip always wins over the fixed texts below. Len of an empty result is 0,
        ' so controls without a tooltip fall through to the name lookup.
        If Len(ToolTip1.GetToolTip(c)) > 0 Then Return ToolTip1.GetToolTip(c)
        Select Case c.Name
            ' All ten band buttons share one text that includes their own caption.
            Case "But_06", "But_10", "But_12", "But_15", "But_160", "But_17", "But_20", "But_30", "But_40", "But_80"
                Return "★　［" & c.Text & "］ＭＨｚ帯のスポットを抽出表示" & vbCrLf & "　　（バンド同期 ✅ の場合はバンドスコープも同じバンドを表示）"
            Case "But_C" : Return "★　クラブログ登録局［Ｃ］のスポットを抽出表示"
            Case "But_P" : Return "★　ペディション局［Ｐ］のスポットを抽出表示"
            Case "But_Pall" : Return "★　クラブログ・ペディション・ウォンテット局［ＣＰＷ］のスポットを抽出表示"
            Case "But_CPJ_New" : Return "★　ＣＰＷ局のうちＪＡからのレポートを抽出表示"
            Case "But_CPJ_New1" : Return "★　ＣＰＷ局のうち局星取表でその「バンド・モード」が未交信のものを抽出表示"
            Case "But_CLS" : Return "★　メッセージ欄を「MSG.TXT」へ書き出してクリア" & vbCrLf & "　　（進むボタン⇒詳細説明表示）"
            Case "But_DxbNew" : Return "★　ＤＸＣＣ（穴埋含む）ニューのスポットを抽出表示"
            Case "But_DxmNew" : Return "★　ＤＸＣＣ バンド・モード ニューのスポットを抽出表示"
            ' Mid from position 3 drops the first two characters of the caption, so a caption
            ' "ab5" would show "5".
            Case "But_FRQ1", "But_FRQ5" : Return "★　メイン画面の周波数の［" & Mid(c.Text, 3) & "］ｋＨｚのスポットを抽出表示"
            Case "But_PRE" : Return "★　メイン画面のプリフィックスのスポットを抽出表示"
            Case "But_MordChange" : Return "★　選択したスポット（コール・周波数）のモードを変更"
            Case "Check_Band" : Return "バンド同期" & vbCrLf & "　✅＝バンドボタンの抽出時にバンドスコープも同じバンドを表示" & vbCrLf & "　□＝同期しない"
            Case "Check_List" : Return "ＩＯＴＡニュー（未交信のＩＯＴＡ）のスポットを抽出表示"
            Case "Combo_OverTime" : Return "バンドスコープ：スポットの経過時間（分）"
            ' Reads the two labels at the moment of hovering, so the help shows the range that
            ' Option_Changed last wrote into them.
            Case "Label_StokTIme", "Label_Tani" : Return "バンドスコープの表示範囲（" & Label_StokTIme.Text & " " & Label_Tani.Text & "）" & vbCrLf & "　オプションの件数・分で設定（✅＝件数、□＝分）"
            Case "List_Scope" : Return "バンドスコープ：受信したスポットをバンド別に表示"
            Case "Text_Indication" : Return "テルネット取込データ（抽出結果）の表示"
        End Select
        ' Any other control shows its own Text, which is empty for a control with no caption and
        ' no tooltip.
        Return c.Text
    End Function

    Private Sub Help_MouseEnter(sender As Object, e As EventArgs) Handles But_06.MouseEnter, But_10.MouseEnter, But_12.MouseEnter, But_15.MouseEnter, But_160.MouseEnter, But_17.MouseEnter, But_20.MouseEnter, But_30.MouseEnter, _
            But_40.MouseEnter, But_80.MouseEnter, But_C.MouseEnter, But_CAL.MouseEnter, But_CLS.MouseEnter, But_CPJ_New.MouseEnter, But_CPJ_New1.MouseEnter, But_CW.MouseEnter, _
            But_CalIN.MouseEnter, But_DxbNew.MouseEnter, But_DxmNew.MouseEnter, But_FRQ1.MouseEnter, But_FRQ5.MouseEnter, But_FT8option.MouseEnter, But_FT8tourokuCHK.MouseEnter, But_IoTA.MouseEnter, _
            But_JA.MouseEnter, But_JAbNew.MouseEnter, But_JAcNew.MouseEnter, But_JAlocal.MouseEnter, But_MordChange.MouseEnter, But_MordNew.MouseEnter, But_Option.MouseEnter, But_P.MouseEnter, _
            But_PRE.MouseEnter, But_PSK.MouseEnter, But_Pall.MouseEnter, But_RTTY.MouseEnter, But_SSB.MouseEnter, But_TX.MouseEnter, But_TelRefresh.MouseEnter, But_WWken.MouseEnter, _
            Butt_FH.MouseEnter, Butt_Ft.MouseEnter, Chec_Lotw.MouseEnter, Chec_Stop.MouseEnter, Check_06.MouseEnter, Check_10.MouseEnter, Check_12.MouseEnter, Check_15.MouseEnter, _
            Check_16.MouseEnter, Check_17.MouseEnter, Check_20.MouseEnter, Check_30.MouseEnter, Check_40.MouseEnter, Check_80.MouseEnter, Check_Band.MouseEnter, Check_Cursor.MouseEnter, _
            Check_List.MouseEnter, Check_Memo.MouseEnter, Check_QSOdel.MouseEnter, Check_Scope.MouseEnter, Check_Voice.MouseEnter, Combo_Band.MouseEnter, Combo_Count.MouseEnter, Combo_DEL.MouseEnter, _
            Combo_DxJa.MouseEnter, Combo_OverTime.MouseEnter, Group_BandScope.MouseEnter, Label_Ped.MouseEnter, Label_StokTIme.MouseEnter, Label_Tani.MouseEnter, List_Scope.MouseEnter, Radio_06.MouseEnter, _
            Radio_10.MouseEnter, Radio_12.MouseEnter, Radio_15.MouseEnter, Radio_16.MouseEnter, Radio_17.MouseEnter, Radio_20.MouseEnter, Radio_30.MouseEnter, Radio_40.MouseEnter, _
            Radio_80.MouseEnter, Radio_All.MouseEnter, Text_Indication.MouseEnter, Text_KEN.MouseEnter
        Dim c As Control = CType(sender, Control)
        ' Only buttons, check boxes, radio buttons and labels are recoloured. Other controls, such
        ' as combos and lists, just get the help text.
        If TypeOf c Is ButtonBase OrElse TypeOf c Is Label Then
            ' The entry is never removed, so only the colour seen at the first enter is recorded.
            ' A second enter cannot store DeepPink as the original, and later restores always go
            ' back to that first colour.
            If Not HelpIro.ContainsKey(c) Then HelpIro(c) = c.BackColor
            c.BackColor = Color.DeepPink
        End If
        Dim Dt As String = HelpText(c)
        ' The last argument grows by 15 for each line. A help text with one line break splits on
        ' vbLf into two pieces, giving 15 * 3 = 45.
        Text_TelMsgData(Dt, 50000, 15 * (Split(Dt, vbLf).Length + 1))
    End Sub

    Private Sub Help_MouseLeave(sender As Object, e As EventArgs) Handles But_06.MouseLeave, But_10.MouseLeave, But_12.MouseLeave, But_15.MouseLeave, But_160.MouseLeave, But_17.MouseLeave, But_20.MouseLeave, But_30.MouseLeave, _
            But_40.MouseLeave, But_80.MouseLeave, But_C.MouseLeave, But_CAL.MouseLeave, But_CLS.MouseLeave, But_CPJ_New.MouseLeave, But_CPJ_New1.MouseLeave, But_CW.MouseLeave, _
            But_CalIN.MouseLeave, But_DxbNew.MouseLeave, But_DxmNew.MouseLeave, But_FRQ1.MouseLeave, But_FRQ5.MouseLeave, But_FT8option.MouseLeave, But_FT8tourokuCHK.MouseLeave, But_IoTA.MouseLeave, _
            But_JA.MouseLeave, But_JAbNew.MouseLeave, But_JAcNew.MouseLeave, But_JAlocal.MouseLeave, But_MordChange.MouseLeave, But_MordNew.MouseLeave, But_Option.MouseLeave, But_P.MouseLeave, _
            But_PRE.MouseLeave, But_PSK.MouseLeave, But_Pall.MouseLeave, But_RTTY.MouseLeave, But_SSB.MouseLeave, But_TX.MouseLeave, But_TelRefresh.MouseLeave, But_WWken.MouseLeave, _
            Butt_FH.MouseLeave, Butt_Ft.MouseLeave, Chec_Lotw.MouseLeave, Chec_Stop.MouseLeave, Check_06.MouseLeave, Check_10.MouseLeave, Check_12.MouseLeave, Check_15.MouseLeave, _
            Check_16.MouseLeave, Check_17.MouseLeave, Check_20.MouseLeave, Check_30.MouseLeave, Check_40.MouseLeave, Check_80.MouseLeave, Check_Band.MouseLeave, Check_Cursor.MouseLeave, _
            Check_List.MouseLeave, Check_QSOdel.MouseLeave, Check_Scope.MouseLeave, Check_Voice.MouseLeave, Combo_Band.MouseLeave, Combo_Count.MouseLeave, Combo_DEL.MouseLeave, Combo_DxJa.MouseLeave, _
            Label_Ped.MouseLeave, Label_StokTIme.MouseLeave, List_Scope.MouseLeave, Radio_06.MouseLeave, Radio_10.MouseLeave, Radio_12.MouseLeave, Radio_15.MouseLeave, Radio_16.MouseLeave, _
            Radio_17.MouseLeave, Radio_20.MouseLeave, Radio_30.MouseLeave, Radio_40.MouseLeave, Radio_80.MouseLeave, Radio_All.MouseLeave, Text_Indication.MouseLeave, Text_KEN.MouseLeave, _
            Check_Memo.MouseLeave, Group_BandScope.MouseLeave, Label_Tani.MouseLeave, Combo_OverTime.MouseLeave
        Dim c As Control = CType(sender, Control)
        ' Controls never recoloured have no entry and keep their colour; the help message is
        ' cleared for all of them.
        If HelpIro.ContainsKey(c) Then c.BackColor = HelpIro(c)
        Text_TelMsgData("", 1, 0)
    End Sub

    ' 画面・メッセージ欄への通過で一時メッセージを消す
    Private Sub Telnet_MouseEnter(sender As Object, e As EventArgs) Handles MyBase.MouseEnter, Text_TelnetMSG.MouseEnter
        Text_TelMsgData("", 1, 0)
    End Sub

    Private Sub Help_MouseDown(sender As Object, e As MouseEventArgs) Handles But_06.MouseDown, But_10.MouseDown, But_12.MouseDown, But_15.MouseDown, But_160.MouseDown, But_17.MouseDown, But_20.MouseDown, But_30.MouseDown, _
            But_40.MouseDown, But_80.MouseDown, But_C.MouseDown, But_CAL.MouseDown, But_Cread.MouseDown, But_MemoCulb.MouseDown, But_MemoPed.MouseDown, But_MemoWon.MouseDown, _
            But_Option.MouseDown, But_P.MouseDown, But_PRE.MouseDown, But_Pread.MouseDown, But_TX.MouseDown, But_TelRefresh.MouseDown, Chec_Stop.MouseDown, Check_06.MouseDown, _
            Check_10.MouseDown, Check_12.MouseDown, Check_15.MouseDown, Check_16.MouseDown, Check_17.MouseDown, Check_20.MouseDown, Check_30.MouseDown, Check_40.MouseDown, _
            Check_80.MouseDown, Check_Band.MouseDown, Check_Cursor.MouseDown, Check_DispCW.MouseDown, Check_DispFT8.MouseDown, Check_DispJT65.MouseDown, Check_DispPSK.MouseDown, Check_DispRTTY.MouseDown, _
            Check_DispSSB.MouseDown, Check_Scope.MouseDown, Combo_FONT.MouseDown, Combo_Filter.MouseDown, Group_BandScope.MouseDown, List_Scope.MouseDown, Radio_AllMode.MouseDown, Radio_CW.MouseDown, _
            Radio_FT8.MouseDown, Radio_JT.MouseDown, Radio_PSK.MouseDown, Radio_RTTY.MouseDown, Radio_SSB.MouseDown, Text_Indication.MouseDown
        ' Only the middle and XButton2 buttons add help, so left and right clicks go on to the
        ' controls' normal handlers. The leading vbCrLf starts the help on a new line of Msg1.
        If e.Button = MouseButtons.Middle OrElse e.Button = MouseButtons.XButton2 Then Tbox.Msg1(vbCrLf & HelpText(CType(sender, Control)))
    End Sub

#End Region

#Region "オプション設定の登録"

    ''' <summary>
    ''' オプションの変更を TimerStart が読む環境設定（同じキー・書式）へ登録し、バンドスコープを更新。
    ''' FormOnOff(8) が空の間（TimerStart の設定中）は登録しない。
    ''' </summary>
    Private Sub Option_Changed(sender As Object, e As EventArgs) Handles Chec_DispReverse.CheckedChanged, Chec_Lotw.CheckedChanged, Chec_NenkanOto.CheckedChanged, Chec_NenkanOtoJA.CheckedChanged, Chec_RP.CheckedChanged, Check_06.CheckedChanged, _
            Check_10.CheckedChanged, Check_12.CheckedChanged, Check_15.CheckedChanged, Check_16.CheckedChanged, Check_17.CheckedChanged, Check_20.CheckedChanged, _
            Check_30.CheckedChanged, Check_40.CheckedChanged, Check_80.CheckedChanged, Check_Band.CheckedChanged, Check_Bold.CheckedChanged, Check_Cursor.CheckedChanged, _
            Check_Disp4to6.CheckedChanged, Check_DispCW.CheckedChanged, Check_DispFT8.CheckedChanged, Check_DispJT65.CheckedChanged, Check_DispPSK.CheckedChanged, Check_DispRTTY.CheckedChanged, _
            Check_DispSSB.CheckedChanged, Check_Dxcc_VoiceOFF.CheckedChanged, Check_EntFt8.CheckedChanged, Check_JaApp.CheckedChanged, Check_Manager.CheckedChanged, Check_QsoJoukyou.CheckedChanged, _
            Check_Scope.CheckedChanged, Check_TimOnOff.CheckedChanged, Check_Voice.CheckedChanged, Check_YearNew.CheckedChanged, Combo_FONT.SelectedIndexChanged, Combo_Filter.SelectedIndexChanged, _
            Combot_Hyoujisu.SelectedIndexChanged, Text_Hyoujisu.TextChanged, Check_FT_Henkan.Click, Check_FtStart.Click
        ' Without this guard, every value set on these controls before FormOnOff(8) is filled
        ' would raise the handler. The value would be written back, and ScopeAdd would run each
        ' time.
        If Len(FormOnOff(8)) < 1 Then Exit Sub
        Dim c As Control = CType(sender, Control)
        ' Combos and the text box always get "0" here. Their own cases below ignore OnOff, so it
        ' is used only by check boxes in Case Else and by Chec_RP.
        Dim OnOff As String = If(TypeOf c Is CheckBox AndAlso CType(c, CheckBox).Checked, "1", "0")
        Try
            Select Case c.Name
                Case "Check_16", "Check_80", "Check_40", "Check_30", "Check_20", "Check_17", "Check_15", "Check_12", "Check_10", "Check_06"
                    Dim Jijoh As String = ""
                    ' The string always holds ten characters in the order 160 m down to 6 m. With
                    ' only 80 and 20 checked it is "0100100000".
                    For Each b As CheckBox In {Check_16, Check_80, Check_40, Check_30, Check_20, Check_17, Check_15, Check_12, Check_10, Check_06}
                        Jijoh &= If(b.Checked, "1", "0")
                    Next
                    KanEdit(Jijoh, "BS_NotInFrq", "1", "")
                Case "Check_TimOnOff", "Text_Hyoujisu", "Combot_Hyoujisu"
                    ' Both the count and the minutes are stored whichever mode is active. With the
                    ' box checked, Text_Hyoujisu "100" and the combo "30", the value is
                    ' "1,100:30".
                    KanEdit(If(Check_TimOnOff.Checked, "1", "0") & "," & Text_Hyoujisu.Text & ":" & Combot_Hyoujisu.Text, "HoryuAuto", "1", "")
                    ' The labels show the active limit and its unit, and HelpText quotes them for
                    ' Label_StokTIme and Label_Tani.
                    Label_StokTIme.Text = If(Check_TimOnOff.Checked, Text_Hyoujisu.Text, Combot_Hyoujisu.Text)
                    Label_Tani.Text = If(Check_TimOnOff.Checked, "件", "分")
                Case "Check_Dxcc_VoiceOFF"
                    ' The box is inverted: checked means the DXCC voice is off, so Sound(0) and
                    ' the stored value become "0".
                    Sound(0) = If(Check_Dxcc_VoiceOFF.Checked, "0", "1")
                    KanEdit(Sound(0), "DxccSoundOnOff", "1", "")
                Case "Combo_Filter"
                    ' The text must match the full-width items exactly. "±１" stores 1, "±５" stores
                    ' 2, and any other text stores 0.
                    KanEdit(If(Combo_Filter.Text = "±１", "1", If(Combo_Filter.Text = "±５", "2", "0")), "BS_AFTER", "1", "")
                Case "Combo_FONT"
                    ' Val of a non-numeric entry gives 0, and a Font of size 0 raises
                    ' ArgumentException. The Catch then reports it, and KanEdit and ScopeAdd are
                    ' skipped.
                    List_Scope.Font = New Font(List_Scope.Font.FontFamily, CSng(Val(Combo_FONT.Text)))
                    KanEdit(Combo_FONT.Text, "TEL_Band_Font", "1", "")
                Case "Chec_RP"
                    ' Chec_RP only updates the value held in memory and calls no KanEdit.
                    EnyKanData(6) = OnOff
                Case "Check_Cursor", "Check_Scope", "Check_EntFt8"
                    ' 表示の切替のみ（環境設定なし）
                Case Else
                    ' Keys holds pairs of control name and setting key, and IndexOf + 1 picks the
                    ' key. "Check_Voice" is at index 24, so "PeditionNewVoice" at 25 is written.
                    ' Any control routed to Case Else needs a pair here.
                    Dim Keys() As String = {"Check_Band", "BandoDouki", "Check_Bold", "Ft8_Bold", "Check_Disp4to6", "Tel_4to6Mhz",
                        "Check_DispCW", "Tel_NoCW", "Check_DispFT8", "Tel_NoFT8", "Check_DispJT65", "Tel_NoJT65", "Check_DispPSK", "Tel_NoPSK",
                        "Check_DispRTTY", "Tel_NoRTTY", "Check_DispSSB", "Tel_NoSSB", "Check_JaApp", "Tel_JaAdd", "Check_Manager", "Tel_Manager",
                        "Check_QsoJoukyou", "QSOjyouhou", "Check_Voice", "PeditionNewVoice", "Check_YearNew", "Tel_YearNew",
                        "Chec_DispReverse", "Ft8_DispReverse", "Chec_Lotw", "Ft8_Lotw", "Chec_NenkanOto", "NenkanOto",
                        "Chec_NenkanOtoJA", "NenkanOtoJA", "Check_FT_Henkan", "FT_Henkan", "Check_FtStart", "Ft8_FtStart"}
                    KanEdit(OnOff, Keys(Array.IndexOf(Keys, c.Name) + 1), "1", "")
            End Select
            ' Runs after every successful change, including the three display-only ones, so the
            ' band scope reflects the new options at once.
            ScopeAdd()
        Catch ex As Exception
            ' The exception is reported with the control name and not rethrown, so the form keeps
            ' running.
            ErrRight("★　「テルネット　オプション設定の登録」で次のエラーがありました。 [" & c.Name & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>ＦＴ　オプション画面（GroupOption）の表示・非表示</summary>
    Private Sub But_FT8option_Click(sender As Object, e As EventArgs) Handles But_FT8option.Click
        GroupOption.Visible = Not GroupOption.Visible
        ' BringToFront only when showing, so the panel is drawn above controls it overlaps.
        If GroupOption.Visible Then GroupOption.BringToFront()
    End Sub

    ''' <summary>ＷＷＷ取込：ＤＸスケープから取り込む（But_WWken の MouseDown ヘルプの説明どおり）</summary>
    Private Sub But_WWken_Click(sender As Object, e As EventArgs) Handles But_WWken.Click
        Dxscape_In()
    End Sub

    ''' <summary>
    ''' 表示欄のクリック：クリックした行（FastCopyMemory の固定幅：15 桁目から周波数、25 モード、30 コール）を
    ''' メイン画面のワーク欄へ入れて検索する。
    ''' </summary>
    Private Sub Text_Indication_Click(sender As Object, e As EventArgs) Handles Text_Indication.Click
        Dim s As String = Text_Indication.Text
        ' InStrRev returns the last line feed at or before the caret, and +1 gives the line start;
        ' on the first line it returns 0, so st is 1. Math.Max keeps the start at least 1, because
        ' InStrRev rejects 0.
        Dim st As Integer = InStrRev(s, vbLf, Math.Max(Text_Indication.SelectionStart, 1)) + 1
        ' The appended vbCr ends the last line when it has no CR. For "AB" & vbCrLf & "CD" with
        ' the caret in CD, st is 5 and the CR is found at 7, giving "CD".
        Dim ln As String = Mid(s, st, InStr(st, s & vbCr, vbCr) - st)
        Dim frq As String = Trim(Mid(ln, 15, 9))
        ' Lines with an empty call field, or whose frequency fails IsAllDigit2 once its dots are
        ' removed, leave the main window untouched.
        If Len(Trim(Mid(ln, 30, 13))) < 1 OrElse Not IsAllDigit2(Replace(frq, ".", "")) Then Exit Sub
        ' Runs before the three fields are filled, so its clearing cannot wipe the values set
        ' next.
        Main.Junbi_Work_CLS()
        Main.Text_CAL.Text = Trim(Mid(ln, 30, 13))
        Main.Text_FRQ.Text = frq
        Main.Text_Mode.Text = Trim(Mid(ln, 25, 5))
        ' Searches with the call, frequency and mode just copied from the clicked line.
        Main.CallKensaku()
    End Sub

End Class
