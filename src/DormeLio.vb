' Runs the program's start screen and its settings editor, and sends a report mail. Load fills the
' Kankyou table, then reads the callsign into UsData(0) and the machine name into UsData(1). The
' settings grid is shown in the same window by hiding Group_Kaishi and docking Group_Kankyou. The
' close button reverses this after writing the grid's changes back through the table adapter. The
' mail routine uses the callsign and PC name in UsData together with values read through KanRead,
' and counts its failures in Err_Count.
Imports System.ComponentModel
Imports System.Net.Mail

Partial Friend Class DormeLio
    Inherits System.Windows.Forms.Form

#Region " 開始画面 "

    Private Sub DormeLio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            '環境設定テーブルの読込（他のフォームは KankyouBindingSource / KankyouDataGridView から設定を読む）
            Me.KankyouTableAdapter.Fill(Me.JALVOLINDataSet.Kankyou)

            '開始画面（Group_Kaishi）だけの大きさにする
            Me.ClientSize = New Size(Group_Kaishi.Width + 6, Group_Kaishi.Height + 6)
            ' The form is sized to the start group plus 6 pixels, and the group is placed at 3,3,
            ' leaving a 3-pixel margin on every side; for example, a 300x200 group gives a 306x206
            ' client area.
            Group_Kaishi.Location = New Point(3, 3)

            'ユーザー情報　UsData(0)=コールサイン　UsData(1)=ＰＣ名
            Call KanRead("Callsign")
            ' The KanRead calls run only after the Fill above, so the settings table is loaded
            ' first.
            UsData(0) = Trim(KanReDt)
            UsData(1) = Environment.MachineName
            Label_Callsign.Text = UsData(0)

            'メッセージ画面（Tbox）の表示を許可する
            FormOnOff(0) = "1"
            FormOnOff(2) = "1"
        Catch ex As Exception
            ErrRight("★　「開始画面　起動」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    '開始：ログ画面（Main）を開く。この画面はアプリケーションのメインフォームなので閉じない
    Friend Sub But_Start_Click(sender As Object, e As EventArgs) Handles But_Start.Click
        Try
            Main.Show()
            Main.Activate()
        Catch ex As Exception
            ErrRight("★　「開始ボタン」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    '終了：メインフォームを閉じてプログラムを終える
    Friend Sub But_End_Click(sender As Object, e As EventArgs) Handles But_End.Click
        Me.Close()
    End Sub

#End Region

#Region " 環境設定 "

    '環境設定画面を開く（Main.But_Kankyou_Click からも呼ばれる）
    Friend Sub But_Kankyou_Click(sender As Object, e As EventArgs) Handles But_Kankyou.Click
        Try
            KankyouBindingSource.RemoveFilter()
            Group_Kaishi.Visible = False
            Group_Kankyou.Dock = DockStyle.Fill
            Group_Kankyou.Visible = True
            Me.Show()
            ' Sets the window to the working area of the screen the form is on, filling it without
            ' covering the taskbar.
            Me.Bounds = Screen.FromControl(Me).WorkingArea
            Me.Activate()
            KankyouDataGridView.Focus()
        Catch ex As Exception
            ErrRight("★　「環境設定画面　表示」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    '項目名の検索（Enter で抽出）
    Friend Sub Text_KanKen_KeyDown(sender As Object, e As KeyEventArgs) Handles Text_KanKen.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        ' Stops the Enter key from being passed on to the text box.
        e.SuppressKeyPress = True
        Try
            ' Doubling single quotes keeps the filter expression valid; for example, O'Hara
            ' becomes Koumoku Like '*O''Hara*'. If the box is empty or only spaces, the filter
            ' stays removed and every row is shown.
            Dim Ken As String = Trim(Text_KanKen.Text).Replace("'", "''")
            KankyouBindingSource.RemoveFilter()
            If Len(Ken) > 0 Then
                KankyouBindingSource.Filter = "Koumoku Like '*" & Ken & "*'"
            End If
        Catch ex As Exception
            ErrRight("★　「環境設定　検索」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    '分類（Yobi）で抽出
    Friend Sub Combo_Bunrui_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Bunrui.SelectedIndexChanged
        Try
            ' SelectedIndex is -1 when the selection is cleared, and the current filter is then
            ' kept.
            If Combo_Bunrui.SelectedIndex < 0 Then Exit Sub
            KankyouBindingSource.RemoveFilter()
            ' Only rows whose Yobi exactly equals the chosen item are shown.
            KankyouBindingSource.Filter = "Yobi = '" & Combo_Bunrui.SelectedItem.ToString.Replace("'", "''") & "'"
        Catch ex As Exception
            ErrRight("★　「環境設定　分類抽出」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    'リフレッシュ（Esc）：抽出を解除し、データベースから読み直す
    Friend Sub But_KankyouRefresh_Click(sender As Object, e As EventArgs) Handles But_KankyouRefresh.Click
        Try
            KankyouBindingSource.RemoveFilter()
            Me.KankyouTableAdapter.Fill(Me.JALVOLINDataSet.Kankyou)
        Catch ex As Exception
            ErrRight("★　「環境設定　リフレッシュ」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    Friend Sub DormeLio_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Escape acts only while the settings panel is visible, and then it runs the same refresh
        ' as the button.
        If e.KeyCode = Keys.Escape AndAlso Group_Kankyou.Visible Then
            e.Handled = True
            But_KankyouRefresh_Click(Nothing, Nothing)
        End If
    End Sub

    '終了：修正をデータベースへ書き込み、開始画面へ戻る
    Friend Sub But_KankyouEnd_Click(sender As Object, e As EventArgs) Handles But_KankyouEnd.Click
        Try
            ' Validate and both EndEdit calls commit the cell being edited into the DataTable, so
            ' that Update also writes the last change.
            Me.Validate()
            KankyouDataGridView.EndEdit()
            KankyouBindingSource.EndEdit()
            Me.KankyouTableAdapter.Update(Me.JALVOLINDataSet.Kankyou)
            KankyouBindingSource.RemoveFilter()

            ' The callsign is read again so the start screen shows any edit made in the grid.
            Call KanRead("Callsign")
            UsData(0) = Trim(KanReDt)
            Label_Callsign.Text = UsData(0)

            Group_Kankyou.Visible = False
            ' Undoes the Fill docking set when the panel was opened, before the window shrinks
            ' back to the start-group size.
            Group_Kankyou.Dock = DockStyle.None
            Me.ClientSize = New Size(Group_Kaishi.Width + 6, Group_Kaishi.Height + 6)
            Group_Kaishi.Location = New Point(3, 3)
            Group_Kaishi.Visible = True
        Catch ex As Exception
            ErrRight("★　「環境設定　書き込み」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

#End Region

#Region " Mail AutoTransmission "

    Friend Sub Mail_Transmission(ByVal body As String, ByVal Heder As String)
        ErrToReport(2) = "メール自動送信"
        ' Once Err_Count is greater than 1, the routine returns without sending, so repeated
        ' failures stop further attempts.
        If Err_Count > 1 Then Exit Sub
        Dim sSc As New SmtpClient
        Dim mlHenj As New MailMessage

        Try
            'メール認証サーバー越え，TLS有りSMTPサーバー（ポートは587）

            sSc.Credentials = New System.Net.NetworkCredential("<SMTP_USER>", "<SMTP_PASSWORD>")
            ' Port 587 with EnableSsl makes SmtpClient upgrade the connection with STARTTLS.
            sSc.Port = 587
            sSc.Host = "smtp.sgr.e-catv.ne.jp"
            sSc.EnableSsl = True

            Call KanRead("email")
            Dim tx05 = Trim(KanReDt)

            ' The sender is the "email" setting. An empty or malformed value makes MailAddress
            ' throw, which the Catch below counts as a failure.
            mlHenj.From = New MailAddress(tx05)
            ''送信元メール(一時)
            mlHenj.From = New MailAddress(tx05)
            mlHenj.To.Add("log@logreport.example")
            mlHenj.Subject = "JALVOLIN_Usr(" & Heder & ")"

            Call KanRead("Name_jp")
            Dim tx03 = Trim(KanReDt)

            Call KanRead("Tel")
            Dim tx07 = Trim(KanReDt)

            Call KanRead("KanMente")
            Dim tx30 = Trim(KanReDt)

            Call KanRead("upGakusyu")
            Dim tx31 = Trim(KanReDt)

            Call KanRead("upManager")
            Dim tx32 = Trim(KanReDt)

            Call KanRead("DxccMente")
            Dim tx40 = Trim(KanReDt)

            Call KanRead("JccMente")
            Dim tx41 = Trim(KanReDt)

            Call KanRead("Jarl_up")
            Dim tx64 = Trim(KanReDt)

            ' Appends a block of user and settings values to the caller's text, one per line,
            ' ending with the PC name.
            body = body & ControlChars.CrLf & ControlChars.CrLf &
                       UsData(0) & "   " & tx03 & ControlChars.CrLf &
                       "    NowDate   = " & Now.ToString() & ControlChars.CrLf &
                       "    Mail      = " & tx05 & ControlChars.CrLf &
                       "    Tele      = " & tx07 & ControlChars.CrLf &
                       "    PrgVer  --> " & Label_upDate.Text & ControlChars.CrLf &
                       "    KanMente  = " & tx30 & ControlChars.CrLf &
                       "    upGakusyu = " & tx31 & ControlChars.CrLf &
                       "    upManager = " & tx32 & ControlChars.CrLf &
                       "    upDXCC    = " & tx40 & ControlChars.CrLf &
                       "    upJCC     = " & tx41 & ControlChars.CrLf &
                       "    Jarl_up   = " & tx64 & ControlChars.CrLf &
                       "    PcName    = " & UsData(1)

            mlHenj.Body = body
            ' Send is synchronous, so the form waits until the server answers or the call throws.
            sSc.Send(mlHenj)
            ' The sound is played in the background and only after a successful send.
            My.Computer.Audio.Play("C:\Windows\Media\Windows Background.wav", AudioPlayMode.Background)

        Catch ex As Exception
            ' Failures are only counted, and no message is shown.
            Err_Count += 1
        End Try

    End Sub

    ''' <summary>
    ''' Expects the MailMessage as UserState. It reports a cancellation or an error text through
    ''' Tbox, reports nothing on success, and disposes the message in every case.
    ''' </summary>
    Private Sub Mail_SendCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        Dim mail = CType(e.UserState, MailMessage)
        If e.Cancelled Then
            Tbox.Msg1("メールの送信がキャンセルされました。")
        Else
            If e.Error IsNot Nothing Then
                Tbox.Msg1(e.Error.Message)
                '"メールの送信でエラーが発生しました。"
            End If
        End If
        mail.Dispose()

    End Sub

#End Region

End Class
