' Shows pop-up messages for the rest of the program in one reusable form. Msg, Msg1 and MsgCK put
' text in the label and show the form; Msg also places up to two buttons, a combo box and a text
' box from comma-separated layout strings, and Pbar turns the form into a progress display. Msg
' stores action keys in TaskName1 to TaskName4, and the click handlers later branch on those keys
' to open PDF pages, write MSG.TXT, filter the environment screen, run null-fill steps or send a
' report mail. Msg, Msg1 and MsgCK add each message to the top of Main.Text_mainMSG.
Imports System.Net.Mail
Imports System.IO
Imports System.Text

Public Class Tbox
    ''' <summary>
    ''' Starting window position, used as is when the stored settings are not read over them in
    ''' Load.
    ''' </summary>
    Dim setGamenX As Integer = 10, setGamenY As Integer = 10
    Private Sub Tbox_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '画面位置の取得
        KanRead("MAIN_X") : setGamenX = KanReDt
        KanRead("MAIN_Y") : setGamenY = KanReDt
        Me.Location = New System.Drawing.Point(setGamenX, setGamenY)

    End Sub

    ''' <summary>
    ''' Clears the message and closes the form; any failure is reported through ErrRight instead of
    ''' being raised.
    ''' </summary>
    Friend Sub Label_Click(sender As Object, e As EventArgs) Handles Label.Click
        Try
            Label.Text = ""
            Me.Close()
        Catch ex As Exception
            ErrRight("★　「メッセージ画面　位置登録」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' FormData is the message text. Dt1, Dt3, Dt5 and Dt6 are "x,y,width,text" layout strings for
    ''' But1, But2, Combo1 and Text1, and Dt2 and Dt4 are the action keys for the two buttons. An
    ''' empty layout string hides its control.
    ''' </summary>
    Friend Sub Msg(FormData As String, Dt1 As String, Dt2 As String, Dt3 As String, Dt4 As String, Dt5 As String, Dt6 As String)

        ' Shared visibility gate, repeated in Msg1, MsgCK and Pbar: the form shows when
        ' FormOnOff(0) is "1", or else only when FormOnOff(2) is not blank and Dt_QSO(0) is not
        ' "9".
        If FormOnOff(0) <> "1" Then
            If Len(Trim(FormOnOff(2))) < 1 OrElse Dt_QSO(0) = "9" Then
                Exit Sub
            End If
        End If

        ' The trimmed message needs at least two characters here; Msg1 and MsgCK need three.
        If Len(Trim(FormData)) > 1 Then    'メッセージがある場合
            Me.Show()
        Else
            Exit Sub
        End If

        Me.TopMost = True
        Me.Text = "ＢＧＡＬＯＧ　メッセージボックス(0)　( 説明画面クリックで終了、マウスの「戻るボタン」でMSG.TXTへ書き込み )"
        Label.Font = New Font(FontName, 12)

        Try
            Label.Text = ""
            Label.Text = FormData & vbCrLf
            Me.ClientSize = New Size(10, 10)

            'パラメタ１＝Button１の表示設定　ボタンが必要なし Dt1=0　　あり=Dt1=XXX,XXX,XXX,XXX(X:=数字３桁)
            If Len(Dt1) > 0 Then
                ' Each field is cut off at the next comma and the rest is kept for the next field.
                ' For example, "10,200,120,Copy" gives p1=10, p2=200, p3=120 and the caption
                ' "Copy". A field that is not numeric, or a missing comma, makes CInt or Mid
                ' throw, and the Catch below reports it.
                Dim p1 As Integer = CInt(Mid(Dt1, 1, InStr(Dt1, ",") - 1))
                Dt1 = Mid(Dt1, InStr(Dt1, ",") + 1)
                Dim p2 As Integer = CInt(Mid(Dt1, 1, InStr(Dt1, ",") - 1))
                Dt1 = Mid(Dt1, InStr(Dt1, ",") + 1)
                Dim p3 As Integer = CInt(Mid(Dt1, 1, InStr(Dt1, ",") - 1))
                Dt1 = Mid(Dt1, InStr(Dt1, ",") + 1)
                Dim p4 As String = Mid(Dt1, 1)
                But1.Location = New Point(p1, p2)
                ' Only the width comes from the layout string; the height is always 30.
                But1.Size = New Size(p3, 30)
                But1.Text = p4
                But1.Visible = True
            Else
                But1.Visible = False
            End If
            'パラメタ２＝Button１の行き先　無し=Nothing   あり=o4=XXXXXXXXXXXXXXX  
            If Len(Dt2) > 0 Then
                ' TaskName1 keeps its old value when Dt2 is empty, so a later message can carry
                ' over the previous call's action key.
                TaskName1 = Trim(Dt2)
            End If

            'パラメタ３＝Button2の表示設定　ボタンが必要なし Dt1=0　　あり=Dt1=XXX,XXX,XXX,XXX(X:=数字３桁)
            If Len(Dt3) > 0 Then
                Dim p1 As Integer = CInt(Mid(Dt3, 1, InStr(Dt3, ",") - 1))
                Dt3 = Mid(Dt3, InStr(Dt3, ",") + 1)
                Dim p2 As Integer = CInt(Mid(Dt3, 1, InStr(Dt3, ",") - 1))
                Dt3 = Mid(Dt3, InStr(Dt3, ",") + 1)
                Dim p3 As Integer = CInt(Mid(Dt3, 1, InStr(Dt3, ",") - 1))
                Dt3 = Mid(Dt3, InStr(Dt3, ",") + 1)
                Dim p4 As String = Mid(Dt3, 1)
                But2.Location = New Point(p1, p2)
                But2.Size = New Size(p3, 30)
                But2.Text = p4
                But2.Visible = True
                'パラメタ４＝Button2の行き先　無し=Nothing   あり=o4=XXXXXXXXXXXXXXX  
                If Len(Dt4) > 0 Then
                    ' Unlike Dt2, Dt4 is stored only when But2 is actually shown.
                    TaskName2 = Trim(Dt4)
                End If
            Else
                But2.Visible = False
            End If

            'パラメタ５＝Combo1の表示設定　 ボタンが必要なし Dt1=0　　
            '　　　　　　　　　　　　　　　あり=Dt1=XXX,XXX,XXX,XXX,XXX(X3:=数字３桁+Naiyou)
            If Len(Dt5) > 0 Then
                Dim p1 As Integer = CInt(Mid(Dt5, 1, InStr(Dt5, ",") - 1))
                Dt5 = Mid(Dt5, InStr(Dt5, ",") + 1)
                Dim p2 As Integer = CInt(Mid(Dt5, 1, InStr(Dt5, ",") - 1))
                Dt5 = Mid(Dt5, InStr(Dt5, ",") + 1)
                Dim p3 As Integer = CInt(Mid(Dt5, 1, InStr(Dt5, ",") - 1))
                Dt5 = Mid(Dt5, InStr(Dt5, ",") + 1)
                ' Combo1 takes a fifth field: the fourth field becomes the combo text, and
                ' whatever follows the fourth comma is kept in Dt5 as its action key. For example,
                ' "10,50,200,Pick,MainMenu" sets TaskName3 to "MainMenu".
                Dim p4 As String = Mid(Dt5, 1, InStr(Dt5, ",") - 1)
                Dt5 = Mid(Dt5, InStr(Dt5, ",") + 1)
                Dim p5 As String = Mid(Dt5, 1)
                Combo1.Location = New Point(p1, p2)
                Combo1.Size = New Size(p3, 30)
                Combo1.Text = p4
                'パラメタ５の残り＝Combo1の行き先　無し=Nothing   あり=o4=XXXXXXXXXXXXXXX  
                If Len(Dt5) > 0 Then
                    TaskName3 = Trim(Dt5)
                End If
                Combo1.Visible = True
            Else
                Combo1.Visible = False
            End If

            'パラメタ６＝Text1の表示設定　ボタンが必要なし Dt6=0　　あり=Dt6=XXX,XXX,XXX,XXX(X:=数字３桁)
            If Len(Dt6) > 0 Then
                Dim p1 As Integer = CInt(Mid(Dt6, 1, InStr(Dt6, ",") - 1))
                Dt6 = Mid(Dt6, InStr(Dt6, ",") + 1)
                Dim p2 As Integer = CInt(Mid(Dt6, 1, InStr(Dt6, ",") - 1))
                Dt6 = Mid(Dt6, InStr(Dt6, ",") + 1)
                Dim p3 As Integer = CInt(Mid(Dt6, 1, InStr(Dt6, ",") - 1))
                Dt6 = Mid(Dt6, InStr(Dt6, ",") + 1)
                ' After three fields, the rest is both the text box text and, below, TaskName4, so
                ' both always hold the same string.
                Dim p4 As String = Mid(Dt6, 1)
                Text1.Location = New Point(p1, p2)
                Text1.Size = New Size(p3, 30)
                Text1.Text = p4
                Text1.Visible = True
                'Text1の行き先
                If Len(Dt6) > 0 Then
                    TaskName4 = Trim(Dt6)
                End If
            Else
                Text1.Visible = False
            End If

            ' The newest message goes to the top of the main log box, above the older ones.
            Main.Text_mainMSG.Text = "Msg " & FormData & vbCrLf & Main.Text_mainMSG.Text

        Catch ex As Exception
            ' The error report shows each parameter as it was at the time of the failure; because
            ' the parsing shortens the layout strings, these may be partly consumed.
            ErrRight("★　「ＭＳＧ画面作成」で次のエラーがありました。 " & vbCrLf & "    FormData=[" & FormData & "]" & vbCrLf & "DT1=[" & Dt1 & "]  DT2=[" & Dt2 & "]  DT3=[" & Dt3 & "]  DT4=[" &
                     Dt4 & "]  DT5=[" & Dt5 & "]  DT6=[" & Dt6 & "]" & vbCrLf & vbCrLf & ex.Message)
        End Try

        Me.TopMost = True

    End Sub
    ''' <summary>
    ''' Plain text message with no controls. The window title says the form closes on a click or on
    ''' Enter.
    ''' </summary>
    Friend Sub Msg1(FormData As String)

        Dim ErrMsg As String = FormData

        If FormOnOff(0) <> "1" Then
            If Len(Trim(FormOnOff(2))) < 1 OrElse Dt_QSO(0) = "9" Then
                Exit Sub
            End If
        End If

        If Len(Trim(FormData)) > 2 Then    'メッセージがある場合
            Me.Show()
        Else
            Exit Sub
        End If

        'ボタンを消す
        But1.Visible = False
        But2.Visible = False
        Me.TopMost = True
        Me.Text = "ＢＧＡＬＯＧ　メッセージボックス(1)　( 画面クリック or エンターキーで終了、マウスの「戻るボタン」でMSG.TXTへ書き込み )"
        Label.Font = New Font(FontName, 12)

        Try

            ' When UsData(1) holds this one value, the window is moved to y = -529, above the top
            ' edge of the screen.
            If UsData(1) = "DALRARIA-P11" Then '展示場などのデータ変換用
                Me.Location = New System.Drawing.Point(0, -529)
            End If

            Label.Text = "" : Label.Text = FormData & vbCrLf : Me.ClientSize = New Size(10, 10)
            Label.Text = FormData & vbCrLf
            Me.TopMost = True

            Main.Text_mainMSG.Text = "Msg1 " & FormData & vbCrLf & Main.Text_mainMSG.Text

        Catch ex As Exception
            ErrRight("★　「ＭＳＧ１　テキストを表示」で次のエラーがありました。 ErrMsg=[" & ErrMsg & "]" & vbCrLf & "    " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Important-message variant: a larger font and a fixed notice added under the text. The window
    ''' title asks the user to close it with the close button.
    ''' </summary>
    Friend Sub MsgCK(FormData As String)

        Dim ErrMsg As String = FormData

        If FormOnOff(0) <> "1" Then
            If Len(Trim(FormOnOff(2))) < 1 OrElse Dt_QSO(0) = "9" Then
                Exit Sub
            End If
        End If

        ' Any exception while checking or showing the form ends the call quietly, without an
        ' ErrRight report.
        Try
            If Len(Trim(FormData)) > 2 Then    'メッセージがある場合
                Me.Show()
            Else
                Exit Sub
            End If
        Catch
            Exit Sub
        End Try

        'ボタンを消す
        But1.Visible = False
        But2.Visible = False
        Me.TopMost = True
        Me.Text = "ＢＧＡＬＯＧ　重要メッセージボックス(要チェック)　( 削除ボタンで終了 )"
        Label.Font = New Font(FontName, 14)

        Try
            Label.Text = "" : Label.Text = FormData & vbCrLf : Me.ClientSize = New Size(10, 10)
            Label.Text = FormData & vbCrLf & vbCrLf & "上記は重要メッセージです。この画面の終了は閉じるボタンです。"
            Me.TopMost = True

        Catch ex As Exception
            ErrRight("★　「ＭｓｇＣＫ　テキストを表示」で次のエラーがありました。 ErrMsg=[" & ErrMsg & "]" & vbCrLf & "    " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Action keys saved by Msg and read by the click and selection handlers. They are class
    ''' fields, so each one lasts until a later Msg call replaces it.
    ''' </summary>
    Dim TaskName1 As String = "", TaskName2 As String = "", TaskName3 As String = "", TaskName4 As String = ""

    ''' <summary>
    ''' In this file it is read only through sc?.Host in the mail error text, so when it is Nothing
    ''' that part shows empty.
    ''' </summary>
    Friend sc As SmtpClient

    ''' <summary>
    ''' Turns the form into a progress display: both buttons hidden, P_Bar shown, and the form set
    ''' to 658 by 70. The title shows the Job name.
    ''' </summary>
    Friend Sub Pbar(Job As String)

        ' Resume Next lets the method carry on past any failing statement without a report.
        On Error Resume Next

        ' The form is disabled while its layout changes and enabled again at the end.
        Me.Enabled = False

        If FormOnOff(0) <> "1" Then
            If Len(Trim(FormOnOff(2))) < 1 OrElse Dt_QSO(0) = "9" Then
                Exit Sub
            End If
        End If

        If Len(Trim(Job)) > 1 Then      'プログレスメッセージ表示
            Label.Text = ""
            Me.Show()
        Else
            Exit Sub
        End If

        Me.TopMost = True
        Me.Text = Job & "　の進捗状況を表示しています。この画面が完全に消えると作業終了です。"

        Dim aitati As String = ""

        'ボタンを消す
        But1.Visible = False
        But2.Visible = False
        P_Bar.Visible = True
        Me.Width = 658
        Me.Height = 70

        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' Enter closes the form, as the Msg1 window title says.
    ''' </summary>
    Private Sub MAIN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' The side mouse buttons act on the label: XButton1 passes the current text to MsgTxt and
    ''' leaves the form open, while the middle button and XButton2 replace it with a help text.
    ''' </summary>
    Private Sub Label_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label.MouseDown
        Try
            Select Case e.Button
                Case MouseButtons.XButton1  '説明を消した変数に変換してMSG.TXTへ書込み
                    MsgTxt(Label.Text)
                    Exit Sub

                Case MouseButtons.Middle, MouseButtons.XButton2    'センターボタンで説明
                    ' With all six layout parameters empty, the help message hides every control;
                    ' the TaskName fields keep their earlier values.
                    Me.Msg("" & vbCrLf & "メッセージ画面について" & vbCrLf & vbCrLf & "終了　＝　画面クリック or Enter　or　「Ｘ」閉じるボタン　" & vbCrLf & vbCrLf & "・　センターボタン　　　　 ＝　画面説明表示（現在の表示画面）" & vbCrLf & vbCrLf &
                           "・　位置情報の環境登録" & vbCrLf & "　　この画面クリック、Ｅｎｔｅｒキーでの終了時に自動的に環境へ現在の画面位置(左上の角)を登録します。" & vbCrLf & vbCrLf &
                           "・　フォント　　　　　　　 ＝　定型化しました。", "", "", "", "", "", "")
                    MsgBox("確認しましたらＯＫでこの画面終了後、画面をクリックして終了させてください。")

            End Select
        Catch ex As Exception
            ErrRight("★　「リフレッシュ（チェック　ボタン）  説明」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds and sends a report mail for the given TaskName; TaskMsg is used only by the manager
    ''' reports. When no sender address is stored, it first asks for one and for a server choice and
    ''' saves both in the settings.
    ''' </summary>
    Friend Sub MailGakusyuTouroku(TaskName As String, TaskMsg As String)

        Dim senderMail As String = "", reciepterMail As String = ""
        Dim mailaddres As String = ""
        Dim subject As String = "JALVOLIN　学習登録報告"
        Dim body As String = "", GakusyuNo As String = ""

        Try
            '送受信メールアドレスの確認
            KanRead("email")
            If Len(KanReDt) < 1 Then
                senderMail = Trim(InputBox("送信者のメールアドレスが登録されていません。" & vbCrLf & vbCrLf & "次にメールアドレスを入力してください。" & vbCrLf & vbCrLf & "環境設定の [ 00010090 email ] にメールアドレスを登録します。", "メールアドレス入力"))
                ' A blank or cancelled address input stops the whole report before anything is
                ' saved.
                If Len(Trim(senderMail)) < 1 Then Voice("入力がありませんでしたので中止します") : Exit Sub
                KanEdit(senderMail, "email", "", "1")
                mailaddres = Trim(InputBox("次にメールサーバーを指定してください。" & vbCrLf & vbCrLf & "1=smtp 0=email   1 or 0 の数字を入力してください。" & vbCrLf & vbCrLf & "環境設定の [ 00010110 emailserver ] にメールサーバーを登録します。", "メールサーバー指定"))
                KanEdit(mailaddres, "emailserver", "", "1")
            Else
            End If

            If TaskName = "M_Gakusyu" Then
                GakusyuNo = "学習登録"

                ' All three work fields on the main screen must hold text. If any is empty the
                ' method exits, and the Beep at the end is skipped.
                If Len(Main.Text_CAL.Text) < 1 OrElse (Len(Main.Text_PRE.Text) < 1) Or Len(Main.Text_DXno.Text) < 1 Then
                    MsgBox("全てのデータが正しく入力されていません。" & vbCrLf & "ワーク欄に、コールサイン、プリフィックス、ＤＸＣＣ番号が記載されているか確認してください。")
                    Exit Sub
                End If

                ' The comment is added to the body even when the input box is cancelled; a cancel
                ' only adds an empty string.
                Dim ch As String = InputBox(vbCrLf & "コメントがあれば記載してください。" & vbCrLf & vbCrLf & "記入後(ない場合はそのまま)送信してください。" & vbCrLf & vbCrLf &
                                            "この登録内容については、自動的にＪＡ５ＢＧＡまで報告が行われ「最良の学習検索となるように修正・反映」されます。" & vbCrLf &
                                            "その修正内容は次回のアップデート時に反映されます。" & vbCrLf & vbCrLf &
                                            "※　「コメントの有無」、「キャンセル」にかかわらず自動的にＪＡ５ＢＧＡまで報告が行われます。" & vbCrLf & vbCrLf, "送信時のコメント")
                body = "学習登録報告（M_Gakusyu-1）" & vbCrLf & vbCrLf &
                       "DX Call = [ " & Main.Text_CAL.Text & " ] 　 変換先プリフィックス = [ " & Main.Text_PRE.Text & " ] 　変換先DxccNo = [ " & Main.Text_DXno.Text & " ]" & vbCrLf & vbCrLf & ch

            ElseIf TaskName = "M_Gakusyu-2" Then

                If Len(Main.Text_OldPRE_Gakusyu.Text) < 1 Then
                    MsgBox("全てのデータが正しく入力されていません。" & vbCrLf & "ワーク欄に、コールサイン、プリフィックス、ＤＸＣＣ番号が記載されているか確認してください。")
                    Exit Sub
                End If
                body = "学習登録報告（M_Gakusyu-2）" & vbCrLf & vbCrLf &
                       "DX Call = [ " & Main.Text_OldPRE_Gakusyu.Text & " ] 　 変換先プリフィックス = [ " & Main.Label_NewPre.Text & " ] 　変換先DxccNo = [ " & Main.Label_NewDxccNo.Text & " ]" & vbCrLf
            ElseIf TaskName = "M_Manager" Then
                GakusyuNo = "Manager 変更報告①"
                body = "「Manager 変更報告」①" & vbCrLf & vbCrLf & TaskMsg & vbCrLf
            ElseIf TaskName = "New_Manager" Then
                GakusyuNo = "Manager 新規登録報告"
                body = "「Manager 新規登録報告」" & vbCrLf & vbCrLf & TaskMsg & vbCrLf

            ElseIf TaskName = "S_TOUROKU" Then
                ' For "M_Gakusyu-2" and "S_TOUROKU", GakusyuNo stays empty. A TaskName not listed
                ' here leaves the body empty, and it is still passed on below.
                body = "★★　通常テスト報告"
            End If

            ' The mail is sent unless UsData(0) holds this one value.
            If UsData(0) <> "DALRARIA" Then '初期でPC以外にPCのメールがある。
                DormeLio.Mail_Transmission(body, GakusyuNo)
            End If

        Catch ex As Exception
            ' Shows the settings entries to check, along with the sender, host, subject and body
            ' that were in use.
            MsgBox("★　次のエラーがありました。メール送信" & vbCrLf & vbCrLf & ex.Message & vbCrLf & vbCrLf & "環境設定の" & vbCrLf & "   [ 00010090  email ]　メールアドレス" & vbCrLf &
                                "   [ 00010110  emailserver ]　サーバー" & vbCrLf & "を確認してください。" & vbCrLf & vbCrLf & vbCrLf &
                                "エラー情報（確認用参考出力です）" & vbCrLf & "senderMail=" & senderMail & "  sc.Host=" & sc?.Host & "  subject=" & subject & "  body=" & body)
        End Try
        ' Runs after a send or after a caught error, but not after any of the Exit Sub paths
        ' above.
        Beep()
    End Sub

    ''' <summary>
    ''' Runs the action named by TaskName1. Afterwards the form closes, also after a caught error,
    ''' but not when a branch exits early through Exit Sub.
    ''' </summary>
    Private Sub But1_Click(sender As Object, e As EventArgs) Handles But1.Click

        Try

            Select Case TaskName1

                Case "Copy"
                    ' Overwrites MSG.TXT in the main folder with the label text, in Shift_JIS
                    ' encoding.
                    Dim filePath As String = JALVOLIN_MainDir & "\MSG.TXT"
                    Dim outData As String = Label.Text

                    'StraeamWrwiterオブジェクトを作成する
                    Dim file1 As New System.IO.StreamWriter(filePath, False, System.Text.Encoding.GetEncoding("shift_jis"))

                    'ファイルに書き込む
                    file1.WriteLine(outData)

                    'ファイルを閉じる
                    file1.Close()

                Case "S_Rileki"
                    Using pdf As New Process
                        pdf.StartInfo.FileName = "https://dalraria.net/EDXG-TOP/JALVOLIN/BGALG紹介.pdf"
                        pdf.Start()
                    End Using

                Case "H_Idou"
                    Using l_Process = New Process
                        ' Opens the environment screen first, so that the filter set next on its
                        ' binding source applies to the shown list, limiting it to items whose
                        ' Koumoku contains the key.
                        Main.But_Kankyou_Click(Nothing, Nothing)
                        DormeLio.Text_KanKen.Text = "H_Idou"
                        DormeLio.KankyouBindingSource.RemoveFilter()
                        DormeLio.KankyouBindingSource.Filter = "Koumoku Like '*H_Idou*'"
                    End Using

                Case "M_Idou"
                    Using l_Process = New Process
                        Main.But_Kankyou_Click(Nothing, Nothing)
                        DormeLio.Text_KanKen.Text = "M_Idou"
                        DormeLio.KankyouBindingSource.RemoveFilter()
                        DormeLio.KankyouBindingSource.Filter = "Koumoku Like '*M_Idou*'"
                    End Using

                Case "NullHosei_Main"
                    Main.MainAllNull_Click("Log")

                Case "NullHosei_Tel"
                    ' The log null-fill runs first, then the two telnet steps, then TelRefresh
                    ' copies the log values to the telnet display; this order keeps the display in
                    ' step with the log.
                    Main.MainAllNull_Click("Log")

                    Telnet.Null_PED_Click()      'テルネットに通過点の値を設定
                    Telnet.Null_TEL_Click()      'テルネットに通過点の値を設定
                    Telnet.TelRefresh() 'ログからテルネットへ表示

                Case "M_Gakusyu", "S_TOUROKU"

                    MailGakusyuTouroku(TaskName1, "")

                ' A string range in Case uses text comparison, so any key that sorts between the
                ' bounds matches, not only the numbers 1 to 99.
                Case "　メイン画面基本マニアル　P-1" To "　メイン画面基本マニアル　P-99", "　テルネット画面　P-1" To "　テルネット画面　P-99", "ErrPDF"
                    Dim gopage As String = ""
                    ' The key is split at its first hyphen. For example, a telnet key ending in
                    ' "P-12" gives page "12", and the part before the hyphen picks the telnet PDF.
                    ' An empty page number ends the handler without closing the form.
                    Dim TaskName As String = Mid(TaskName1, 1, InStr(TaskName1, "-") - 1)
                    Dim PageNo As String = Mid(TaskName1, InStr(TaskName1, "-") + 1)
                    If Len(PageNo) < 1 Then Exit Sub
                    If InStr(TaskName, "Main") > 0 Then
                        gopage = "https://dalraria.net/EDXG-TOP/JALVOLIN/メイン画面.pdf#page=" & PageNo
                    ElseIf InStr(TaskName, "テルネット") > 0 Then
                        gopage = "https://dalraria.net/EDXG-TOP/JALVOLIN/テルネット画面.pdf#page=" & PageNo
                    ElseIf InStr(TaskName, "ErrPDF") > 0 Then
                        gopage = "https://dalraria.net/EDXG-TOP/JALVOLIN/エラー対応マニアル.pdf#page=" & PageNo
                    Else
                        gopage = "https://dalraria.net/EDXG-TOP/JALVOLIN/メイン画面.pdf#page=" & PageNo
                    End If
                    Using pdf As New Process
                        pdf.StartInfo.FileName = "C:\Program Files\Internet Explorer\iexplore.exe"
                        pdf.StartInfo.Arguments = gopage
                        Dim rec = pdf.Start()
                        ' Process.Start returns False when no new process was started; in that
                        ' case the main PDF opens as a whole, without a page anchor.
                        If rec = False Then
                            gopage = "https://dalraria.net/EDXG-TOP/JALVOLIN/メイン画面.pdf"
                            Process.Start(gopage)
                        End If
                    End Using

                Case "f1_Assist"
                    Using pro As New Process
                        pro.StartInfo.FileName = "C:\ProgramData\Microsoft\Windows\Start Menu\Programs\Accessories\Quick Assist.lnk"
                        pro.Start()
                    End Using

                Case "TxtCopy"
                    ' Copies the label text from the 82nd character onward into the telnet
                    ' indication box, with a fixed notice on the line above.
                    Telnet.Text_Indication.Text = "マウスで範囲を選択しリバースさせる文字列のコピーのみ可能です。画面はリフレッシュ（自動含）でクリアーされます。" & vbCrLf & Mid(Label.Text, 82)

                Case "不正データチェック"
                    Main.But_Option_Click(Nothing, Nothing)
                Case Else
                    Exit Sub
            End Select

        Catch ex As Exception
            ErrRight("★　「ボタン１押下の処理－1」で次のエラーがありました " & vbCrLf & "    TaskName1=" & TaskName1 & vbCrLf & "    " & ex.Message)
            MsgBox("★　次のエラーがありました。（エラー情報自動報告済）" & vbCrLf & ex.Message)
        End Try

        Me.Close()

    End Sub
    ''' <summary>
    ''' Same dispatch as But1, but for TaskName2: PDF pages or whole PDF documents. The inner Try
    ''' reports launch failures itself, and the form closes after any case except Case Else.
    ''' </summary>
    Private Sub But2_Click(sender As Object, e As EventArgs) Handles But2.Click

        Try
            Select Case TaskName2

                Case "　メイン画面基本マニアル　P-1" To "　メイン画面基本マニアル　P-99", "　テルネット画面　P-1" To "　テルネット画面　P-99"
                    Dim TaskName As String = Mid(TaskName2, 1, InStr(TaskName2, "-") - 1)
                    Dim PageNo As String = Mid(TaskName2, InStr(TaskName2, "-") + 1)
                    If Len(PageNo) < 1 Then Exit Sub
                    Dim pdfPath As String = ""
                    Try
                        If InStr(TaskName, "Main") > 0 Then
                            pdfPath = "https://dalraria.net/EDXG-TOP/JALVOLIN/メイン画面.pdf#page=" & PageNo
                        ElseIf InStr(TaskName, "テルネット") > 0 Then
                            pdfPath = "https://dalraria.net/EDXG-TOP/JALVOLIN/テルネット画面.pdf#page=" & PageNo
                        ElseIf InStr(TaskName, "") > 0 Then
                            pdfPath = "https://dalraria.net/EDXG-TOP/JALVOLIN/メイン画面.pdf#page=" & PageNo
                        Else
                            pdfPath = "https://dalraria.net/EDXG-TOP/JALVOLIN/メイン画面.pdf#page=" & PageNo
                        End If
                        Using pdf As New Process
                            pdf.StartInfo.FileName = "C:\Program Files\Internet Explorer\iexplore.exe"
                            pdf.StartInfo.Arguments = pdfPath
                            Dim rec = pdf.Start()
                            If rec = False Then
                                pdfPath = "https://dalraria.net/EDXG-TOP/JALVOLIN/メイン画面.pdf"
                                Process.Start(pdfPath)
                            End If
                        End Using
                    Catch ex As Exception
                        ErrRight("★　「ボタン２押下の処理－２」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
                        MsgBox("★　次のエラーがありました。（エラー情報自動報告済）" & vbCrLf & ex.Message & vbCrLf & "    pdfPath=" & pdfPath)
                    End Try

                Case "Technic"
                    Dim pdfPath As String = "https://dalraria.net/EDXG-TOP/JALVOLIN/逆引きマニアル.pdf"
                    Using pdf As New Process
                        pdf.StartInfo.FileName = pdfPath
                        pdf.Start()
                    End Using

                Case "FT8"

                    Dim pdfPath As String = "https://dalraria.net/EDXG-TOP/JALVOLIN/FT8-JT65.pdf"
                    Using pdf As New Process
                        pdf.StartInfo.FileName = pdfPath
                        pdf.Start()
                    End Using

                Case Else
                    Exit Sub
            End Select
        Catch ex As Exception
            ' Unlike the But1 handler, this outer catch only shows message boxes and makes no
            ' ErrRight call.
            MsgBox("★　「ボタン２押下の処理－１」で次のエラーがありました " & vbCrLf & vbCrLf & "    TaskName2=" & TaskName2 & "    " & ex.Message)
            MsgBox("★　次のエラーがありました。（エラー情報自動報告済）" & vbCrLf & ex.Message)
        End Try

        Me.Close()
    End Sub


    ''' <summary>
    ''' Opens a PDF page chosen in the combo box. The form stays open afterwards, since this handler
    ''' never calls Close.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo1.SelectedIndexChanged

        Dim GoPage As Integer = 0

        Try

            Select Case TaskName3
                Case "MainMenu" 'メイン画面の場合　{コンボの場合、３番目の値「　メイン画面基本マニアル　P-2」}　、解説の場合、２番目の値」
                Case "TelMenu" 'テルネット画面の場合
                Case Else
                    Exit Sub
            End Select

            If Len(Combo1.Text) > 1 Then
                ' The first two characters are converted to Integer implicitly: "05 ..." gives
                ' page 5, and "3 ..." gives 3. If they are not digits, the conversion throws, and
                ' the outer catch reports GoPage and the combo text.
                GoPage = Mid(Combo1.Text, 1, 2)
            End If
            ' Text shorter than two characters leaves GoPage at 0, so nothing opens.
            If GoPage = 0 Then
                Exit Sub
            End If

            Select Case TaskName3
                Case "MainMenu", "TelMenu"
                    Dim pdfPath As String = ""
                    Dim rec As Boolean = 0
                    Try
                        ' Compares TaskName3 with the text first, then compares that Boolean with
                        ' True, so the result is just the string match.
                        If TaskName3 = "MainMenu" = True Then
                            pdfPath = "https://dalraria.net/EDXG-TOP/JALVOLIN/メイン画面.pdf#page=" & GoPage
                        ElseIf TaskName3 = "TelMenu" = True Then
                            pdfPath = "https://dalraria.net/EDXG-TOP/JALVOLIN/テルネット画面.pdf#page=" & GoPage
                        End If
                        Using pdf As New Process
                            pdf.StartInfo.FileName = "C:\Program Files\Internet Explorer\iexplore.exe"
                            pdf.StartInfo.Arguments = pdfPath
                            rec = pdf.Start()
                            If rec = False Then
                                pdfPath = "https://dalraria.net/EDXG-TOP/JALVOLIN/メイン画面.pdf"
                                Process.Start(pdfPath)
                            End If
                        End Using
                    Catch ex As Exception
                        ErrRight("★　「コンボボックス押下の処理－２」で次のエラーがありました " & vbCrLf & "    " & ex.Message)
                        MsgBox("★　次のエラーがありました。（エラー情報自動報告済）" & vbCrLf & ex.Message & vbCrLf & "    pdfPath=" & pdfPath)
                    End Try
                    Exit Sub
                Case Else
                    Exit Sub
            End Select

        Catch ex As Exception
            ErrRight("★　「コンボボックス押下の処理－１」で次のエラーがありました " & vbCrLf & "    TaskName3=[" & TaskName3 & "]  GoPage=[" & GoPage & "]  Combo1.Text=[" & Combo1.Text & "]" & vbCrLf & "    " & ex.Message)
            MsgBox("★　次のエラーがありました。（エラー情報自動報告済）" & vbCrLf & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Acts only when TaskName4 is exactly "Main"; every other key exits before the form closes.
    ''' </summary>
    Private Sub Text1_Click(sender As Object, e As EventArgs) Handles Text1.Click

        Dim TaskName As String = ""
        Dim PageNo As String = ""

        Try

            Select Case TaskName4
                Case "Main"

                    ' Adding "-" to the end makes sure a hyphen is found, so the split also works
                    ' on keys without one: "Main" gives TaskName "Main" and an empty PageNo.
                    TaskName = Mid(TaskName4, 1, InStr(TaskName4 & "-", "-") - 1)
                    PageNo = Mid(TaskName4, InStr(TaskName4 & "-", "-") + 1)


                Case Else
                    Exit Sub
            End Select

        Catch ex As Exception
            ErrRight("★　「コンボボックス押下の処理－２」で次のエラーがありました " & vbCrLf & vbCrLf & "    TaskName4=" & TaskName4 & "    " & ex.Message)
            MsgBox("★　次のエラーがありました。（エラー情報自動報告済）" & vbCrLf & ex.Message)
        End Try

        Me.Close()

    End Sub

End Class
