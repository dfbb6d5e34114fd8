' Pedition is a form that fills two list boxes: ListClub from the ClubLog(0) text and List_PED
' from ADXO_list. On load it places the form using stored settings and starts Timer1. Each tick,
' while either list is empty, the tick refills the empty list from its source, shows the first
' ListClub entry in Label_Callsign and passes that entry's binding-source row to Main.PedDt. Once
' both lists have items, the timer stops and FormOnOff(5) is set to "1". Load clears FormOnOff(5)
' to "" before this happens.
Partial Public Class Pedition
    Inherits System.Windows.Forms.Form

    Friend Sub CanList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormOnOff(5) = ""

        ' Each KanRead call is followed by reading KanReDt, so each read has to stay next to its
        ' own setting name.
        KanRead("Tel_Pedition_Y")
        Dim W_Y As Integer = CInt(KanReDt)
        KanRead("Tel_Pedition_X")
        Dim W_X As Integer = CInt(KanReDt)

        KanRead("Tel_Pedition_Hi")
        Dim W_Hi As Integer = 524

        ' For this one UsData(1) value, the stored position is overridden with a fixed position.
        If UsData(1) = "JH0ZZZ-P11" Then
            W_X = 20
            W_Y = -1076
        End If
        Location = New Point(W_X, W_Y)
        Height = W_Hi

        KanRead("Tel_Pedition_UP")
        If KanReDt = "1" Then
            Check_Up.Checked = True
            TopMost = True
        End If

        ' All three lists share one location, so they overlap at the same spot.
        ListClub.Location = New Point(6, 263)
        List_Pwonted.Location = New Point(6, 263)
        List_PED.Location = New Point(6, 263)

        'DX画面
        Wanted()
        DxPdCount("")

        Timer1.Enabled = True
        Voice("ネットワーク取込要求")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Try
            ' Polling goes on only while at least one list is empty.
            If ListClub.Items.Count < 1 OrElse List_PED.Items.Count < 1 Then
                ' The club list is filled only while the label still shows its initial text and
                ' ClubLog(0) has non-blank content. Club then adds at least one line, so selecting
                ' index 0 cannot fail here.
                If Label_Callsign.Text = "ｺｰﾙｻｲﾝ" And Len(Trim(ClubLog(0))) > 0 Then
                    Club()
                    ListClub.SetSelected(0, True)
                    Label_Callsign.Text = ListClub.SelectedItem.ToString
                    Label_Count.Text = ListClub.Items.Count.ToString
                    ' Find returns -1 when no row's PdcallL matches the callsign, so PedDt is
                    ' skipped in that case.
                    Dim v As Integer = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)
                    If v > -1 Then
                        Telnet.PedStationBindingSource.Position = v
                        Main.PedDt(v)
                    End If
                End If
                If List_PED.Items.Count < 1 And Len(Trim(ADXO_list)) > 0 Then
                    aa()
                End If

                ' The worker only sleeps for 2 seconds. If it is still busy, RunWorkerAsync throws
                ' InvalidOperationException, which is caught below and stops the timer.
                BackgroundWorker1.RunWorkerAsync()
            Else
                Timer1.Enabled = False
                FormOnOff(5) = "1"
            End If

            If ListClub.Items.Count > 0 Then
                ListClub.SelectedIndex = 0
                Label_Callsign.Text = ListClub.SelectedItem.ToString
                Dim v As Integer = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)
                If v > -1 Then Main.PedDt(v)
            End If

        Catch ex As Exception

            Telnet.Text_TelMsgData(vbCrLf &
                                   "「クラブログ OR ペディション」データが取り込まれていません。" & vbCrLf & vbCrLf &
                                   "「クラブログ OR ペディション」取り込を中止しています。" & vbCrLf &
                                   "再度、テルネットを起動してもこの画面が出る場合は、いずれかのＮＷ取込が出来ない状況となっています。" & vbCrLf &
                                   "相手のＮＷ回復を見計らってテルネットを起動して接続してください。" & vbCrLf, 1000, 44)
            ' After any exception, polling stops and is not restarted in this form.
            Timer1.Enabled = False

        End Try

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Sleeping runs on the worker thread, so the form stays responsive.
        System.Threading.Thread.Sleep(New TimeSpan(0, 0, 2))
    End Sub


    Friend Sub Club()
        Try
            Dim ClubDt As String = ClubLog(0)

            If Len(Trim(ClubDt)) < 1 Then
                Telnet.Text_TelMsgData("☆ クラブログのデータがメモリーに取り込まれていません。", 3000, 44)
                Exit Sub
            End If

            ' The list is cleared before filling, so repeated calls do not add duplicate entries.
            ListClub.Items.Clear()
            Using sr1 As New IO.StringReader(ClubDt)
                While sr1.Peek > -1
                    Dim tmp As String = Trim(sr1.ReadLine)
                    If Len(tmp) > 0 Then
                        ListClub.Items.Add(tmp)
                    End If
                End While
            End Using
            Voice("クラブログ取込完了")
        Catch ex As Exception
            ErrRight("★　「Club()」で次のエラーがありました (Clublog) " & vbCrLf &
                     "    " & ex.Message)
            Tbox.Msg1("★ エラーがありました。" & vbCrLf &
                      "ﾈｯﾄﾜｰｸに接続しているか確認して下さい。" & vbCrLf &
                      ex.Message)
        End Try
    End Sub

    Friend Sub aa()

        Dim PedList As String = ADXO_list

        Try
            If Len(Trim(PedList)) < 1 Then
                Exit Sub
            End If

            ' Spaces become line breaks, so each space-separated or line-separated token becomes
            ' an item. For example, "A B" followed by a line "C" gives three items.
            PedList = Replace(PedList, " ", vbCrLf)

            List_PED.Items.Clear()
            Using sr As New IO.StringReader(PedList)
                While sr.Peek > -1
                    Dim tmp As String = Trim(sr.ReadLine)
                    If Len(tmp) > 0 Then List_PED.Items.Add(tmp)
                End While
            End Using
            Voice("ペディション取込完了")

        Catch ex As Exception
            ErrRight("★　「Pedition()」で次のエラーがありました (ADXO_list) " & vbCrLf &
                     "    " & ex.Message)
            Tbox.Msg1("★ エラーがありました。" & vbCrLf &
                      "ﾈｯﾄﾜｰｸに接続しているか確認して下さい。" & vbCrLf &
                      ex.Message)
        End Try
    End Sub

End Class
