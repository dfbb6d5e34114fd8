Imports System.ComponentModel
Imports System.Net.Mail

Partial Friend Class DormeLio
    Inherits System.Windows.Forms.Form

#Region " Mail AutoTransmission "

    Friend Sub Mail_Transmission(ByVal body As String, ByVal Heder As String)
        ErrToReport(2) = "メール自動送信"
        ' With two or more recorded failures the call returns before any client or message is
        ' built.
        If Err_Count > 1 Then Exit Sub
        Dim sSc As New SmtpClient
        Dim mlHenj As New MailMessage

        Try
            'メール認証サーバー越え，TLS有りSMTPサーバー（ポートは587）

            sSc.Credentials = New System.Net.NetworkCredential("<SMTP_USER>", "<SMTP_PASSWORD>")
            ' Port 587 with EnableSsl makes SmtpClient upgrade the plain connection through
            ' STARTTLS.
            sSc.Port = 587
            sSc.Host = "smtp.sgr.e-catv.ne.jp"
            sSc.EnableSsl = True

            Call KanRead("email")
            Dim tx05 = Trim(KanReDt)

            ' An empty or malformed stored email makes MailAddress throw, which ends in the Catch
            ' and counts as a failure.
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
            sSc.Send(mlHenj)
            ' Played only after Send returns without throwing; Background mode does not wait for
            ' the sound.
            My.Computer.Audio.Play("C:\Windows\Media\Windows Background.wav", AudioPlayMode.Background)

        Catch ex As Exception
            ' Every exception is swallowed, so the caller never sees an error; only the counter
            ' records it.
            Err_Count += 1
        End Try

    End Sub

    Private Sub Mail_SendCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        ' e.UserState must be the MailMessage handed to SendAsync, since it is disposed below.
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
