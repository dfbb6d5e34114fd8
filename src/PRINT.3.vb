' Sets up and tears down the print form in step with the main log grid. On load it restores the
' paper choice, window position and option checkboxes from the settings grid and copies the call
' sign and manager from Main. It then hides grid columns 21–23, shows column 26, loads the print
' date and form settings, and counts the records and the lines of QSLprint.TXT. Closing runs
' Main's escape handler, clears the form's open flag, reverses the column visibility and hides the
' form.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.FileIO
Imports System.IO


Partial Friend Class PRINT
    Inherits System.Windows.Forms.Form

    Friend Sub PRINT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            KanRead("PrintForm")
            ' KanReDt holds the value the preceding KanRead call fetched; any other value leaves
            ' both radio buttons as they are.
            If KanReDt = "裏面白紙" Then
                Radio_Form1.Checked = True
                Voice("裏面白紙印刷実施")
            ElseIf KanReDt = "フリースタイル" Then
                Radio_Form2.Checked = True
                Voice("フリースタイル印刷実施。フォーマットを確認してください。")
            Else
                Voice("最初に用紙を選択してください")
            End If
            Voice("数字の順番に実施して下さい")

            Me.StartPosition = FormStartPosition.Manual
            ' Find returns the row index whose Koumoku matches, and column 2 of that row holds the
            ' stored value.
            Dim ROW As Integer = DormeLio.KankyouBindingSource.Find("Koumoku", "PRINT_X")
            Dim X = CInt(DormeLio.KankyouDataGridView.Item(2, ROW).Value)
            ROW = DormeLio.KankyouBindingSource.Find("Koumoku", "PRINT_Y")
            Dim Y = CInt(DormeLio.KankyouDataGridView.Item(2, ROW).Value)
            Me.Location = New Point(X, Y)

            ROW = DormeLio.KankyouBindingSource.Find("Koumoku", "AllCardOption")
            Dim SW = DormeLio.KankyouDataGridView.Item(2, ROW).Value.ToString

            ' Each character of AllCardOption drives one checkbox by position. For example,
            ' "101000" checks the first and third boxes. A string shorter than six characters
            ' makes Mid return "" for the missing positions, so those boxes end up unchecked.
            If Mid(SW, 1, 1) = "1" Then : Check_qslTdel.Checked = True : Else : Check_qslTdel.Checked = False : End If
            If Mid(SW, 2, 1) = "1" Then : Check_portable.Checked = True : Else : Check_portable.Checked = False : End If
            If Mid(SW, 3, 1) = "1" Then : Check_DTend.Checked = True : Else : Check_DTend.Checked = False : End If
            If Mid(SW, 4, 1) = "1" Then : Check_JstGmt.Checked = True : Else : Check_JstGmt.Checked = False : End If
            If Mid(SW, 5, 1) = "1" Then : Check_TAKAO.Checked = True : Else : Check_TAKAO.Checked = False : End If
            If Mid(SW, 6, 1) = "1" Then : Check_KETA.Checked = True : Else : Check_KETA.Checked = False : End If

            k_Ant = DormeLio.KankyouBindingSource.Find("Koumoku", "Daihyou_ANT").ToString
            Text_CAL.Text = Main.Text_CAL.Text
            Text_Manager.Text = Main.Text_Manager.Text

            ' These columns stay hidden only while this form is open; FormClosing reverses the
            ' same four columns.
            Main.HAMLOGDataGridView.Columns(21).Visible = False 'QSL（受信日)
            Main.HAMLOGDataGridView.Columns(22).Visible = False 'QSL（送信数）
            Main.HAMLOGDataGridView.Columns(23).Visible = False 'Memo
            Main.HAMLOGDataGridView.Columns(26).Visible = True 'ＴEL
            Me.Height = 450

            DateTimeP_Start.Format = DateTimePickerFormat.Custom
            DateTimeP_End.Format = DateTimePickerFormat.Custom
            DateTimeP_Start.CustomFormat = "yyyy/MM/dd HH:mm"
            DateTimeP_End.CustomFormat = "yyyy/MM/dd HH:mm"

            KanRead("Print_Date")
            DateTimeP_Start.Text = KanReDt
            KanReadPrint()
            SetPrintForm()

            ' This runs after the AllCardOption flags, so a found Takao font file checks the box
            ' even when its flag is "0".
            If File.Exists("C:\WINDOWS\Fonts\TAKAOGOTHIC_0.TTF") = True _
            Or File.Exists("C:\WINDOWS\Fonts\TAKAOGOTHIC.TTF") = True Then
                Check_TAKAO.Checked = True
            End If

            Voice("データチェックチュウ")
            Label_DtNumber.Text = Main.HAMLOGBindingSource.Count.ToString

            ' Slot 12 is set to "1" here and cleared to "" on closing.
            FormOnOff(12) = "1"
            ' This is a string comparison, so only a count text of "0" (or empty) is less than
            ' "1"; "10" is not.
            If Label_DtNumber.Text < "1" Then
                Main.MainAllNull_Click("LOG")
            End If

            ' The file is read last, so a missing file does not skip the setup above.
            Dim sr = My.Computer.FileSystem.OpenTextFileReader(JALVOLIN_MainDir & "\QSLprint.TXT")
            Dim ret = sr.ReadToEnd.Split(vbCr)
            ' Splitting on CR leaves one more element than there are terminated lines. For
            ' example, 10 lines give UBound 10, and 10 - 3 = 7 is shown.
            Dim MAI As Integer = UBound(ret) - 3
            Label_QSLmaisu.Text = "QSLprint.TXT = " & MAI   '枚数チェック

        Catch ex As Exception
            ' A missing QSLprint.TXT is told apart from other errors only by its path appearing in
            ' the exception message.
            If InStr(ex.Message, JALVOLIN_MainDir & "\QSLprint.TXT") < 1 Then
                ErrRight("★　ＰＲＩＮＴ「ＦＯＲＭ　ロード」で次のエラーがありました。 " & vbCrLf &
                         "    " & ex.Message)
            Else
                Tbox.Msg1("[ C:\JALVOLIN\QSLprint.TXT ] が作成されていません。" & vbCrLf & "「③ ソート」を実施すると作成されます。")
            End If
        End Try
    End Sub

    Friend Sub PRINT_FormClosing(sender As Object, e As EventArgs) Handles Me.FormClosing
        Try
            Main.But_MainESC_Click(Nothing, Nothing)
            FormOnOff(12) = ""
            Main.HAMLOGDataGridView.Columns(26).Visible = False 'TEL
            Main.HAMLOGDataGridView.Columns(21).Visible = True 'QSL・
            Main.HAMLOGDataGridView.Columns(22).Visible = True
            Main.HAMLOGDataGridView.Columns(23).Visible = True 'Memo
            Me.Height = 450
            Me.Hide() ' メニューに戻る
        Catch ex As Exception
            ErrRight("★　「PRINT-印刷画面 終了処理・画面クローズ」で次のエラーがありました。 " & vbCrLf &
                         "    " & ex.Message)
            Me.Hide() ' メニューに戻る
        End Try
    End Sub

    Private Sub SetPrintForm()
        Try
            ' Wrapping the call gives failures from the read step their own message instead of the
            ' load handler's.
            But_Read_Click(Nothing, Nothing)
        Catch ex As Exception
            ErrRight("★　「PRINT-QSLFORM1.TXTの呼び出し設定」で次のエラーがありました。 " & vbCrLf &
                         "    " & ex.Message)
        End Try
    End Sub

End Class
