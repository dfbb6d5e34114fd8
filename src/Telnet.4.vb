' Loads the telnet window's saved settings at start-up and applies them to its controls, its sound
' table and its timers. Each setting is requested by key through KanRead, and its value is then
' taken from KanReDt. Most reads sit in their own Try block, so one bad entry falls back to a
' default without stopping the rest. Failure texts are collected in a local buffer and reported
' together once all reads finish. Some settings trigger actions rather than just setting controls:
' the telnet link is opened or the form is hidden, the digital window may be started, and a
' missing schedule entry is written back with KanEdit.
Partial Friend Class Telnet
    Inherits System.Windows.Forms.Form

#Region "環境設定からのテルネット関係読込"
    Private Sub TimerStart()

        ' Collects one message per failed setting so they can all be reported together at the end;
        ' it stays empty when every read succeeds.
        Dim Eraa As String = ""
        '########################################################### WAV組込　初期立上時のみ
        For i As Integer = 1 To 9
            Sound(i) = "CHIMES.WAV"
        Next
        '########################################################### WAV CHIMES.WAV
        Try
            ' Shows the current four-digit year, for example 2 digits of century plus year as
            ' produced by the "yyyy" format.
            NumericUpDown_Nen.Text = Format(Now, "yyyy").ToString

            KanRead("DxccSoundOnOff")
            ' Slot 0 holds the raw DxccSoundOnOff value, not a file name. The same key is read
            ' again further down to set the DXCC voice checkbox.
            Sound(0) = KanReDt


            '############################################################################
            KanRead("SoundWAV1")
            ' A stored value must be longer than one character to replace the default. An empty or
            ' single-character entry keeps "CHIMES.WAV".
            If Len(KanReDt) > 1 Then
                Sound(1) = KanReDt
            End If
            KanRead("SoundWAV2")
            If Len(KanReDt) > 1 Then
                Sound(2) = KanReDt
            End If
            KanRead("SoundWAV3")
            If Len(KanReDt) > 1 Then
                Sound(3) = KanReDt
            End If
            KanRead("SoundWAV4")
            If Len(KanReDt) > 1 Then
                Sound(4) = KanReDt
            End If
            KanRead("SoundWAV5")
            If Len(KanReDt) > 1 Then
                Sound(5) = KanReDt
            End If
            KanRead("SoundWAV6")
            If Len(KanReDt) > 1 Then
                Sound(6) = KanReDt
            End If
            KanRead("SoundWAV7")
            If Len(KanReDt) > 1 Then
                Sound(7) = KanReDt
            End If
            KanRead("SoundWAV8")
            If Len(KanReDt) > 1 Then
                Sound(8) = KanReDt
            End If
            KanRead("SoundWAV9")
            If Len(KanReDt) > 1 Then
                Sound(9) = KanReDt
            End If

            ' Slots 10 to 12 are fixed file names and cannot be changed from the settings.
            Sound(10) = "Windows Ding.wav"
            Sound(11) = "Windows Notify.wav"
            Sound(12) = "chimes.wav"


        Catch ex As Exception
            Eraa = Eraa & "環境設定の「 Sound 」 関係でエラーが発生しました　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try

        Try
            ' Slot 1 of JALVOLIN_dir is filled with the per-user local application data folder.
            JALVOLIN_dir(1) = CStr(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 ユーザーフォルダー把握 」でエラーが発生しました　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try
        '##############################################  追加＝JA	DXCC＝LIST
        Try
            KanRead("Tel_JaAdd")
            ' Checkboxes that are set only on "1" keep their designer state for any other value.
            ' Only an exception forces the fallback shown in the Catch.
            If KanReDt = "1" Then Check_JaApp.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Tel_JaAdd 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Check_JaApp.Checked = True
        End Try

        List_Scope.ColumnWidth = 245

        '##############################################  Scope範囲　 ALL or Multi or JJ1
        Try
            KanRead("TEL_Multi")
            ' Whatever text is stored is shown as is. "Multi" is used only when the read throws,
            ' not when the value is empty.
            Combo_Scope.Text = KanReDt
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 TEL_Multi 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Combo_Scope.Text = "Multi"
        End Try
        '##############################################
        Try
            KanRead("QSOjyouhou")
            If KanReDt = "1" Then Check_QsoJoukyou.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 QSOjyouhou 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Check_QsoJoukyou.Checked = True
        End Try
        '##############################################
        Try
            KanRead("HoryuAuto")
            ' The value is expected as flag, comma, count, colon, minutes. For example, "1,15:48"
            ' gives a count of "15" (Mid from position 3, length 5-3=2) and minutes of "48"
            ' (everything after the colon at position 5).
            If InStr(KanReDt, ",") > 0 AndAlso InStr(KanReDt, ":") > 0 Then
                ' The count is taken from position 3, which assumes a one-character flag. If the
                ' colon is at position 1 or 2, the length is negative, Mid throws, and the Catch
                ' below rewrites the setting.
                Text_Hyoujisu.Text = Mid(KanReDt, 3, InStr(KanReDt, ":") - 3)
                Combot_Hyoujisu.Text = Mid(KanReDt, InStr(KanReDt, ":") + 1)
                ' A leading "0" means time-based holding: the label shows the minutes ("0,15:48"
                ' shows 48 分). Any other first character shows the count instead ("1,15:48" shows
                ' 15 件).
                If Mid(Trim(KanReDt), 1, 1) = "0" Then
                    Check_TimOnOff.Checked = False
                    Label_StokTIme.Text = Combot_Hyoujisu.Text
                    Label_Tani.Text = "分"
                Else
                    Check_TimOnOff.Checked = True
                    Label_StokTIme.Text = Text_Hyoujisu.Text
                    Label_Tani.Text = "件"
                End If

            Else
                ' When the value lacks a comma or a colon, a default entry is built from the
                ' controls' current texts and saved under HoryuAuto before the controls are
                ' changed.
                KanEdit("1," & Text_Hyoujisu.Text & ":" & Combot_Hyoujisu.Text, "HoryuAuto", "1", "")
                Check_TimOnOff.Checked = True
                Text_Hyoujisu.Text = "15"
                Text_Hyoujisu.Text = "48"
            End If
        Catch ex As Exception
            ' This path adds nothing to the error buffer, so a bad HoryuAuto value is rewritten
            ' without being reported.
            KanEdit("1," & Text_Hyoujisu.Text & ":" & Combot_Hyoujisu.Text, "HoryuAuto", "1", "")
            Check_TimOnOff.Checked = True
            Text_Hyoujisu.Text = "48"
        End Try
        '##############################################
        Try
            KanRead("BS_AFTER")
            ' "1" selects ±1 and "2" selects ±5. Any other value, including an empty one, selects
            ' CAL.
            If KanReDt = "1" Then
                Combo_Filter.Text = "±１"
            ElseIf KanReDt = "2" Then
                Combo_Filter.Text = "±５"
            Else
                Combo_Filter.Text = "CAL"
            End If
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 BS_AFTER 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Combo_Filter.Text = "±１"
        End Try

        '##############################################
        Try
            KanRead("BS_NotInFrq")
            ' Ten positional flags, one per band checkbox in the order shown. For example,
            ' "1010000000" checks Check_16 and Check_40. Mid past the end returns an empty string,
            ' so a shorter value leaves the remaining boxes unchanged.
            Dim Jijoh As String = KanReDt


            If Mid(Jijoh, 1, 1) = "1" Then Check_16.Checked = True
            If Mid(Jijoh, 2, 1) = "1" Then Check_80.Checked = True
            If Mid(Jijoh, 3, 1) = "1" Then Check_40.Checked = True
            If Mid(Jijoh, 4, 1) = "1" Then Check_30.Checked = True
            If Mid(Jijoh, 5, 1) = "1" Then Check_20.Checked = True
            If Mid(Jijoh, 6, 1) = "1" Then Check_17.Checked = True
            If Mid(Jijoh, 7, 1) = "1" Then Check_15.Checked = True
            If Mid(Jijoh, 8, 1) = "1" Then Check_12.Checked = True
            If Mid(Jijoh, 9, 1) = "1" Then Check_10.Checked = True
            If Mid(Jijoh, 10, 1) = "1" Then Check_06.Checked = True

        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 BS_NotInFrq 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try

        '##############################################
        Try
            ' A failure here goes straight to ErrRight instead of the buffer, so it does not
            ' appear in the start-up summary shown to the user.
            Wanted()
        Catch ex As Exception
            ErrRight("★　「遅延起動ウォンテットを再読込」で次のエラーがありました。 　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message)
        End Try
        '##############################################
        Try
            KanRead("Voice")
            ' Nine positional flags map to Check_V1 through Check_V9, read in the same way as the
            ' band flags above.
            If Mid(KanReDt, 1, 1) = "1" Then Check_V1.Checked = True
            If Mid(KanReDt, 2, 1) = "1" Then Check_V2.Checked = True
            If Mid(KanReDt, 3, 1) = "1" Then Check_V3.Checked = True
            If Mid(KanReDt, 4, 1) = "1" Then Check_V4.Checked = True
            If Mid(KanReDt, 5, 1) = "1" Then Check_V5.Checked = True
            If Mid(KanReDt, 6, 1) = "1" Then Check_V6.Checked = True
            If Mid(KanReDt, 7, 1) = "1" Then Check_V7.Checked = True
            If Mid(KanReDt, 8, 1) = "1" Then Check_V8.Checked = True
            If Mid(KanReDt, 9, 1) = "1" Then Check_V9.Checked = True
            '######################################################################################################################## DXCC国名オン・オフ
            KanRead("DxccSoundOnOff")
            ' Only "0" turns DXCC voice off. Any other value leaves the checkbox as designed.
            If KanReDt = "0" Then
                Check_Dxcc_VoiceOFF.Checked = True
            End If
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Voice 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            ' These defaults are applied on top of any boxes that were already checked before the
            ' exception occurred.
            Check_V1.Checked = True   ' P
            Check_V2.Checked = True  ' PU
            Check_V3.Checked = True   ' Q
            Check_V4.Checked = True 'v
            Check_V6.Checked = True  '／
            Check_V8.Checked = True 'didi

        End Try
        '############################################################## 自動削除時間
        Try
            KanRead("Tel_Deleat_Time")
            ' A value containing "時間", or an empty one (= Nothing also matches ""), is replaced in
            ' the settings by "200 件". Combo_DEL itself is not changed on this path.
            If InStr(KanReDt, "時間") > 0 OrElse KanReDt = Nothing Then
                KanEdit("200 件", "Tel_Deleat_Time", "1", "")
            Else
                Combo_DEL.Text = KanReDt
            End If
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Tel_Deleat_Time 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Combo_DEL.Text = "200 件"
        End Try
        '############################################################## 
        Try
            KanRead("FT8_PreDisp")
            ' Unlike the "1"-only checkboxes, this one is set explicitly both ways, so the stored
            ' value always decides its state.
            If KanReDt = "1" Then
                Check_Pre_Ft.Checked = True
            Else
                Check_Pre_Ft.Checked = False
            End If
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 FT8_PreDisp 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Check_Pre_Ft.Checked = True
        End Try

        '############################################################## 
        Try
            KanRead("FT8_HyujiMojisu")
            ' The stored text is copied unchecked. The fallback "6" applies only when the read
            ' throws.
            Text_HyujiMojisu.Text = KanReDt
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 FT8_PreDisp 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Text_HyujiMojisu.Text = "6"
        End Try
        '############################################################## 
        Try
            KanRead("Ft8_FontPoint")
            Text_FontPoint.Text = KanReDt
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "ＦＴオプション画面フォント設定」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try

        Try
            KanRead("Ft8_FtStart")
            ' Enabling FT start also runs the digital-window button handler immediately, with
            ' Nothing for sender and arguments, and then clears FT8's display text box.
            If KanReDt = "1" Then
                Check_FtStart.Checked = True
                But_DigtalNew_Click(Nothing, Nothing)
                FT8.Text_DispData.Text = ""
            End If
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "ＦＴオプション画面フォント設定」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try

        '############################################################## 
        Try
            KanRead("PeditionNewVoice")
            ' Set both ways, like FT8_PreDisp, so a stored "0" clears a box checked in the
            ' designer.
            If KanReDt = "1" Then
                Check_Voice.Checked = True
            Else
                Check_Voice.Checked = False
            End If

        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 PeditionNewVoice 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Check_Voice.Checked = True
        End Try
        '############################################################## 
        Try
            KanRead("Ft8_Lotw")
            If KanReDt = "1" Then Chec_Lotw.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 ＦＴ８、ＬＯＴＷ 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Check_Voice.Checked = True
        End Try
        '############################################################## 
        Try
            KanRead("Ft8_Bold")
            If KanReDt = "1" Then Check_Bold.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 ＦＴ８、太字 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Check_Voice.Checked = True
        End Try
        '############################################################## 
        Try
            KanRead("Ft8_DispReverse")
            If KanReDt = "1" Then Chec_DispReverse.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 ＦＴ８、バックカラー反転 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Check_Voice.Checked = True
        End Try
        '############################################################## テルネットからマネジャー登録
        Try
            KanRead("Tel_Manager")
            If KanReDt = "1" Then Check_Manager.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 テルネットからのマネジャ取込 」設定でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Check_Voice.Checked = True
        End Try
        '############################################################## 
        Try
            KanRead("Tel_YearNew")
            If KanReDt = "1" Then Check_YearNew.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 テルネット年間ニュー表示 」設定でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Check_Voice.Checked = True
        End Try
        '############################################################## 
        CheckPeditionCount()
        '############################################################## 
        Try
            KanRead("NenkanOto")
            If KanReDt = "1" Then Chec_NenkanOto.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 NenkanOto 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try
        '############################################################## 
        Try
            KanRead("NenkanOtoJA")
            If KanReDt = "1" Then Chec_NenkanOtoJA.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 NenkanOtoJA 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try
        '############################################################## NoSSB
        Try
            ' Each of the following mode and band display filters is a separate "1"-only checkbox
            ' with its own Try, so one bad entry does not affect the others.
            KanRead("Tel_NoSSB")
            If KanReDt = "1" Then Check_DispSSB.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Tel_NoSSB 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try
        Try
            KanRead("Tel_NoCW")
            If KanReDt = "1" Then Check_DispCW.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Tel_NoCW 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try
        Try
            KanRead("Tel_NoRTTY")
            If KanReDt = "1" Then Check_DispRTTY.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Tel_NoRTTY 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try
        Try
            KanRead("Tel_NoPSK")
            If KanReDt = "1" Then Check_DispPSK.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Tel_NoPSK 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try
        Try
            KanRead("Tel_NoJT65")
            If KanReDt = "1" Then Check_DispJT65.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Tel_NoJT65 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try
        Try
            KanRead("Tel_NoFT8")
            If KanReDt = "1" Then Check_DispFT8.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Tel_NoFT8 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try
        Try
            KanRead("Tel_4to6Mhz")
            If KanReDt = "1" Then Check_Disp4to6.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Check_Disp4to6 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try

        Try
            KanRead("Tel_RosEtc")
            If KanReDt = "1" Then Check_DispROS.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Tel_RosEtc 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try
        Try
            '##################################### BEACON
            KanRead("NoBeacon")
            If KanReDt = "1" Then Check_Beacon.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 NoBeacon 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try
        Try
            KanRead("BandoDouki")
            If KanReDt = "1" Then Check_Band.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 BandoDouki 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try

        Try
            KanRead("Tel_SetHP")
            ' "非表示", or any value shorter than four characters after trimming, hides the form and
            ' stops the delete timer instead of connecting. For example, an empty host string
            ' hides the window.
            If KanReDt = "非表示" OrElse Len(Trim(KanReDt)) < 4 Then
                Timer_TelnetDEL.Enabled = False
                Me.Visible = False
            Else
                ' The connection attempt happens inside this Try, so a connection exception is
                ' recorded in the buffer like a settings error.
                Combo_telnet_OPEN()     'テルネット立上げ
            End If

        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 遅延起動、テルネット接続先設定 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            ' If the exception message mentions a .COM or .ORG host, a hint is added that the
            ' remote host may be down and that another destination should be tried.
            If InStr(ex.Message, ".COM") > 0 OrElse InStr(ex.Message, ".ORG") > 0 Then
                Eraa = Eraa & vbCrLf & "テルネットの接続先がダウンしている可能性があります。" & vbCrLf & "接続先変更等を試みてください。" & vbCrLf
            End If
        End Try
        Try

            KanRead("Tel_Pedition_UP")
            ' This setting is applied to a checkbox on the Pedition form rather than on this one.
            If KanReDt = "1" Then Pedition.Check_Up.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 Tel_Pedition_UP 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Pedition.Check_Up.Checked = True
        End Try
        '############################################################## 
        Try
            KanRead("Tel_Pedition")
            If KanReDt = "1" Then Check_Ped.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 50000571 ⇒ Tel_Pedition 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
            Check_Ped.Checked = True
        End Try
        Try
            KanRead("FT_Henkan")
            If KanReDt = "1" Then Check_FT_Henkan.Checked = True
        Catch ex As Exception
            Eraa = Eraa & vbCrLf & "環境設定の「 FT_Henkan 」でエラーが発生しました。　環境読出しＤＴ=[" & KanReDt & "]" & vbCrLf & "    " & ex.Message
        End Try


        ' Every buffered message is far longer than two characters, so any single failure triggers
        ' both the log entry and the on-screen summary.
        If Len(Eraa) > 2 Then
            ErrRight("★　「遅延起動での、エラー内容」  KanReDt=[" & KanReDt & "]" & vbCrLf & "    " & Eraa & vbCrLf & Now.ToString)
            ' The user-facing summary lists the failed items. It explains that defaults were used
            ' and that an item repeating on every start points to a bad stored value.
            Tbox.Msg1(vbCrLf & "★　次の項目が起動時に環境設定から読み込めなかったために標準値で起動しました。" & vbCrLf &
                "　　同一の項目が毎回表示される場合は環境設定への登録が正しくないと考えられます。" & vbCrLf &
                "　　その項目を環境設定から探して、データを修正してください。" & vbCrLf & vbCrLf &
                "次の項目がエラーとなったことから規定値で起動されました。" & vbCrLf &
                Eraa)
        End If


        ' These final steps run after all settings are applied, whether or not any of them failed.
        ScopeAdd()
        FormOnOff(8) = "1"
        Timer_PEDck.Enabled = True
        ' The timer is enabled first and then given a 60000 ms interval, so it fires once a
        ' minute.
        Timer_PEDck.Interval = 60000
    End Sub
#End Region

End Class
