''' ペディション画面：リスト切替（クラブログ・ペディション・ウォンテット）、局の選択（星取表示・メイン画面検索）、
''' 星取表の [Ｔ]・[Ｒ] 切替（T7C_TextClick と同じ）、フォント・最前面、ヘルプ表示
Partial Public Class Pedition
    Inherits System.Windows.Forms.Form

    ' 局星取表（pedStation）の列の順の星取ボックス（列0＝コールサイン）
    Private Shared ReadOnly T_Col() As String = {"", "T19C", "T19P", "T35C", "T35S", "T35R", "T35P", "T7C", "T7S", "T7R", "T7P", "T10C", "T10R", "T10P",
        "T14C", "T14S", "T14R", "T14P", "T18C", "T18S", "T18R", "T18P", "T21C", "T21S", "T21R", "T21P",
        "T24C", "T24S", "T24R", "T24P", "T28C", "T28S", "T28R", "T28P", "T50C", "T50S", "T50R", "T50P"}

    ' マウス通過で色を変えたコントロールの元の色
    Private HelpIro As New Dictionary(Of Control, Color)

#Region "リスト切替・局の選択"

    ''' <summary>
    ''' 表示リストの切替：CLUB（クラブログ）⇒ PED（ペディション）⇒ WANT（ウォンテット）の順
    ''' </summary>
    Private Sub But_CPW_Click(sender As Object, e As EventArgs) Handles But_CPW.Click
        PedList(If(But_CPW.Text = "CLUB", "PED", If(But_CPW.Text = "PED", "WANT", "CLUB")))
    End Sub

    ''' <summary>
    ''' 表示中のリストをメモリー（ClubLog、ADXO_list、環境設定 Wanted・Wanted2）から読み直す
    ''' </summary>
    Private Sub But_Club_Click(sender As Object, e As EventArgs) Handles But_Club.Click
        PedList(But_CPW.Text)
    End Sub

    Friend Sub PedList(ByVal Job As String)
        Try
            But_CPW.Text = Job
            But_Club.Text = Mid(Job, 1, 1)
            ListClub.Visible = (Job = "CLUB")
            List_PED.Visible = (Job = "PED")
            List_Pwonted.Visible = (Job = "WANT")
            If Job = "CLUB" Then Club()
            If Job = "PED" Then aa()
            If Job = "WANT" Then
                Wanted()
                List_Pwonted.Items.Clear()
                For Each w As String In Split(Trim(k_Wanted1 & " " & k_Wanted2), " ")
                    If Len(w) > 0 AndAlso Not List_Pwonted.Items.Contains(w) Then List_Pwonted.Items.Add(w)
                Next
            End If
            Label_Count.Text = If(Job = "CLUB", ListClub, If(Job = "PED", List_PED, List_Pwonted)).Items.Count.ToString
        Catch ex As Exception
            ErrRight("★　「ペディション画面　リスト切替」で次のエラーがありました。 [" & Job & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' リストの局をクリック：星取表示（DxPdCount、Main.PedDt）とメイン画面での検索。中ボタンはヘルプ
    ''' </summary>
    Private Sub List_MouseDown(sender As Object, e As MouseEventArgs) Handles ListClub.MouseDown, List_PED.MouseDown, List_Pwonted.MouseDown
        Dim L As ListBox = CType(sender, ListBox)
        If e.Button = MouseButtons.Middle OrElse e.Button = MouseButtons.XButton2 Then
            Tbox.Msg1(vbCrLf & PedHelp(L))
            Exit Sub
        End If
        Dim n As Integer = L.IndexFromPoint(e.Location)
        If n < 0 Then Exit Sub
        L.SelectedIndex = n
        PedSelect(Trim(L.Items(n).ToString))
    End Sub

    Friend Sub PedSelect(ByVal CallDt As String)
        Try
            Label_Callsign.Text = CallDt
            DxPdCount(CallDt)
            Dim v As Integer = Telnet.PedStationBindingSource.Find("PdcallL", CallDt)
            If v > -1 Then
                Main.PedDt(v)
            Else
                ' 局星取表に無い局は星取を空白で表示
                For i As Integer = 1 To T_Col.Length - 1
                    Controls.Find(T_Col(i), True)(0).Text = ""
                Next
                Label_QSO.Text = "0"
            End If
            Main.Text_CAL.Text = CallDt
            Main.CallKensaku()
        Catch ex As Exception
            ErrRight("★　「ペディション画面　局の選択」で次のエラーがありました。 [" & CallDt & "]" & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Private Sub Label_Callsign_Click(sender As Object, e As EventArgs) Handles Label_Callsign.Click
        If Len(Trim(Label_Callsign.Text)) < 1 OrElse Label_Callsign.Text = "ｺｰﾙｻｲﾝ" Then Exit Sub
        Main.Text_CAL.Text = Trim(Label_Callsign.Text)
        Main.CallKensaku()
    End Sub

#End Region

#Region "星取表の [Ｔ]・[Ｒ]・[ｽﾍﾟｰｽ] 切替（T7C_TextClick と同じ）"

    Private Sub T_TextClick(sender As Object, e As EventArgs) Handles T19C.Click, T19P.Click, T24C.Click, T24P.Click, T24R.Click, T24S.Click, T28C.Click, T28P.Click, _
            T28R.Click, T28S.Click, T35C.Click, T35P.Click, T35R.Click, T35S.Click, T50C.Click, T50P.Click, _
            T50R.Click, T50S.Click
        Dim T As TextBox = CType(sender, TextBox)
        Try
            Dim i As Integer = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)
            If Len(Trim(T.Text)) < 1 Then
                T.Text = "T"
            ElseIf Trim(T.Text) = "T" Then
                T.Text = "R"
            Else
                T.Text = " "
            End If
            Telnet.PedStationDataGridView(Array.IndexOf(T_Col, T.Name), i).Value = T.Text
            Telnet.TelnetAllDbUpdate(T.Name)
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf &
                      "書換文字=[" + T.Text + "]" & vbCrLf & "    " & ex.Message)
            ErrRight("★　「ペディションＴＲ切替」で次のエラーがありました。 " & T.Name & "=[" + T.Text + "]    " + ex.Message)
        End Try
    End Sub

#End Region

#Region "フォント・最前面"

    Private Sub Check_Font_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Font.CheckedChanged
        For Each L As ListBox In {ListClub, List_PED, List_Pwonted}
            L.Font = New Font(L.Font.FontFamily, If(Check_Font.Checked, 14, 12))
        Next
    End Sub

    ''' <summary>
    ''' 最前面表示の切替。環境設定 Tel_Pedition_UP は値が変わった時のみ登録（起動時の設定では登録しない）
    ''' </summary>
    Private Sub Check_Up_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Up.CheckedChanged
        TopMost = Check_Up.Checked
        KanRead("Tel_Pedition_UP")
        If KanReDt <> If(Check_Up.Checked, "1", "0") Then KanEdit(If(Check_Up.Checked, "1", "0"), "Tel_Pedition_UP", "1", "")
    End Sub

#End Region

#Region "ヘルプ表示（マウス通過・中ボタン）"

    Private Function PedHelp(ByVal c As Control) As String
        If Len(ToolTip1.GetToolTip(c)) > 0 Then Return ToolTip1.GetToolTip(c)
        If c.Name = "Label_Count" Then Return "表示中のリストの局数"
        Return "［" & Label_Callsign.Text & "］との交信済「バンド・モード」の数（星取表の記入数）"
    End Function

    Private Sub Help_MouseEnter(sender As Object, e As EventArgs) Handles But_CPW.MouseEnter, But_Club.MouseEnter, Check_Font.MouseEnter, Check_Up.MouseEnter, Label28.MouseEnter, Label_Callsign.MouseEnter, Label_Count.MouseEnter, Label_QSO.MouseEnter, _
            ListClub.MouseEnter, List_PED.MouseEnter, List_Pwonted.MouseEnter
        Dim c As Control = CType(sender, Control)
        If TypeOf c Is ButtonBase OrElse TypeOf c Is Label Then
            If Not HelpIro.ContainsKey(c) Then HelpIro(c) = c.BackColor
            c.BackColor = Color.DeepPink
        End If
        Dim Dt As String = PedHelp(c)
        Telnet.Text_TelMsgData(Dt, 10000, 15 * (Split(Dt, vbLf).Length + 1))
    End Sub

    Private Sub Help_MouseLeave(sender As Object, e As EventArgs) Handles But_CPW.MouseLeave, But_Club.MouseLeave, Check_Font.MouseLeave, Check_Up.MouseLeave, Label_Callsign.MouseLeave, Label_Count.MouseLeave, Label_QSO.MouseLeave, ListClub.MouseLeave, _
            List_PED.MouseLeave, List_Pwonted.MouseLeave, Label28.MouseLeave
        Dim c As Control = CType(sender, Control)
        If HelpIro.ContainsKey(c) Then c.BackColor = HelpIro(c)
        Telnet.Text_TelMsgData("", 1, 0)
    End Sub

    Private Sub Help_MouseDown(sender As Object, e As MouseEventArgs) Handles But_CPW.MouseDown, But_Club.MouseDown, Check_Up.MouseDown, Label57.MouseDown, Label_Callsign.MouseDown, Label_Count.MouseDown, Label_Csetuzoku.MouseDown, MyBase.MouseDown, _
            T10C.MouseDown, T10P.MouseDown, T10R.MouseDown, T14C.MouseDown, T14P.MouseDown, T14R.MouseDown, T14S.MouseDown, T18C.MouseDown, _
            T18P.MouseDown, T18R.MouseDown, T18S.MouseDown, T19C.MouseDown, T19P.MouseDown, T21C.MouseDown, T21P.MouseDown, T21R.MouseDown, _
            T21S.MouseDown, T24C.MouseDown, T24P.MouseDown, T24R.MouseDown, T24S.MouseDown, T28C.MouseDown, T28P.MouseDown, T28R.MouseDown, _
            T28S.MouseDown, T35C.MouseDown, T35P.MouseDown, T35R.MouseDown, T35S.MouseDown, T50C.MouseDown, T50P.MouseDown, T50R.MouseDown, _
            T50S.MouseDown, T7C.MouseDown, T7P.MouseDown, T7R.MouseDown, T7S.MouseDown
        If e.Button = MouseButtons.Middle OrElse e.Button = MouseButtons.XButton2 Then Tbox.Msg1(vbCrLf & PedHelp(CType(sender, Control)))
    End Sub

#End Region

End Class
