' Handles the tally form's actions: choosing a condition, changing an option, marking the DXCC
' list from the main window's log, and showing help text. A tally runs GouKei and then SERIES1,
' with the condition index kept in QsoTR and the title in TitlesName; the option handler reads
' TitlesName to decide which tally to repeat. Marking goes through DxccMark, which clears the mark
' cells of the main window's HAMCAN grid and then walks the HAMLOG grid rows shown there in two
' passes. It hands each contact to CountDxccChk and finally reruns the tally. Exceptions from
' tallying and marking are shown through ErrRight and do not leave the handlers.
Partial Public Class DXCC_Count
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' The default year for But_Year_Click is the current local year.
        Numeric_YEAR.Value = Now.Year
    End Sub

    ''' <summary>
    ''' 画面位置は環境設定 BUNSEKI_X / BUNSEKI_Y（オプション画面の位置設定で登録）。未登録なら既定の位置。
    ''' </summary>
    Private Sub DXCC_Count_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' KanRead leaves the stored value in KanReDt, so X must be copied before the second read
        ' overwrites it.
        KanRead("BUNSEKI_X") : Dim X As String = KanReDt
        KanRead("BUNSEKI_Y")
        ' The form moves only when both values are non-blank; Val gives 0 for text that does not
        ' start with a number.
        If Len(Trim(X)) > 0 AndAlso Len(Trim(KanReDt)) > 0 Then Me.Location = New Point(Val(X), Val(KanReDt))
    End Sub

#Region "集計"

    ''' <summary>
    ''' 集計条件（① ～ ④）を選ぶと、その条件でＤＸＣＣリストを集計してグラフを描く。
    ''' QsoTR は選択の番号 "0" ～ "3"（①カード受領・消滅除く ②カード受領・消滅含む ③ＱＳＯ済・消滅除く ④ＱＳＯ済・消滅含む）。
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' A selection of -1 (nothing chosen yet, for example when called from
        ' Option_CheckedChanged) ends here without tallying.
        If ComboBox1.SelectedIndex < 0 Then Exit Sub
        Try
            QsoTR = ComboBox1.SelectedIndex.ToString
            TitlesName = ComboBox1.Text
            ' GouKei must fill the counters before SERIES1 copies them into the chart array; in
            ' the reverse order the chart would show the previous tally.
            GouKei()
            SERIES1()
        Catch ex As Exception
            ErrRight("★　「ＤＸＣＣ集計」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' オプションを変えたら、いま表示している集計（抽出データ集計 or 集計条件）をやり直す。
    ''' </summary>
    Private Sub Option_CheckedChanged(sender As Object, e As EventArgs) Handles Chec_PreOut.CheckedChanged, CheckDxccNo.CheckedChanged, Check_NotBando.CheckedChanged, Check_Print.CheckedChanged
        ' A title whose first character is ⑧ repeats But_Count_Click. Any other title, including
        ' an empty one, repeats the condition tally, which returns at once while no condition is
        ' chosen.
        If Mid(TitlesName, 1, 1) = "⑧" Then
            But_Count_Click(Nothing, Nothing)
        Else
            ComboBox1_SelectedIndexChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' 世界カバレージのページを開いたら大陸別の集計をする。
    ''' </summary>
    Private Sub Tab_DXCC_Selected(sender As Object, e As TabControlEventArgs) Handles Tab_DXCC.Selected
        ' ZoneCount runs on every selection of TabPage2, so the continent counts follow the latest
        ' marks.
        If e.TabPage Is TabPage2 Then ZoneCount()
    End Sub

#End Region

#Region "ＤＸＣＣマーク"

    ''' <summary>
    ''' 抽出データ（メイン画面のログ）の交信でＤＸＣＣリストにマークする。
    ''' </summary>
    Private Sub But_KenDxcc_Click(sender As Object, e As EventArgs) Handles But_KenDxcc.Click
        DxccMark()
    End Sub

    ''' <summary>
    ''' Numeric_YEAR の年の交信をログから抽出して、その交信でＤＸＣＣリストにマークする。
    ''' </summary>
    Private Sub But_Year_Click(sender As Object, e As EventArgs) Handles But_Year.Click
        Main.HAMLOGBindingSource.RemoveFilter()
        ' DateTime is text that begins with the year, so the LIKE prefix keeps only the rows of
        ' that year. The filter stays on the main window's log after marking.
        Main.HAMLOGBindingSource.Filter = "DateTime LIKE '" & CInt(Numeric_YEAR.Value) & "*'"
        DxccMark()
    End Sub

    ''' <summary>
    ''' ＤＸＣＣリストのマーク欄を " "（未交信）に戻し、メイン画面のログに表示中の交信ごとに CountDxccChk でマークする。
    ''' マークは QSLR か LoTW_R が R なら "R"（受領）、それ以外は "T"（交信済）。R が T に上書きされないよう、
    ''' T の交信を先に、R の交信を後に書く（MIX 欄は最初の交信だけが書くので、R の前に " " に戻す）。
    ''' 書いたマークはメイン画面の保存（登録・終了など）でデータベースに残る。
    ''' </summary>
    Private Sub DxccMark()
        Try
            ' Every DXCC row is cleared first, so marks from contacts no longer shown in the log
            ' do not survive.
            For K As Integer = 0 To Main.HAMCANBindingSource.Count - 1
                For C As Integer = 9 To 53
                    ' Columns 9 to 53 are reset to a single space, except 13, 24 and 50, which
                    ' keep their values.
                    If C <> 13 AndAlso C <> 24 AndAlso C <> 50 Then Main.HAMCANDataGridView.Item(C, K).Value = " "
                Next
            Next
            ' MAXr is -1 when the log view is empty; both passes then skip their loops, and only
            ' the clearing and a count of 0 are written.
            Dim MAXr As Integer = Main.HAMLOGBindingSource.Count - 1
            Text_PicData.Text = MAXr + 1
            ' Pass 0 handles T contacts and pass 1 handles R contacts, so an R written later lands
            ' over a T in the same cell.
            For Pass As Integer = 0 To 1
                For J As Integer = 0 To MAXr
                    Dim QSL As String = "T"
                    ' A contact is R when the first character of column 15 or column 16 is R;
                    ' anything else, blank included, stays T.
                    If Mid(Main.HAMLOGDataGridView.Item(15, J).Value.ToString, 1, 1) = "R" OrElse Mid(Main.HAMLOGDataGridView.Item(16, J).Value.ToString, 1, 1) = "R" Then QSL = "R"
                    ' Skips R contacts in pass 0 and T contacts in pass 1.
                    If (QSL = "R") <> (Pass = 1) Then Continue For
                    Dim DXno As String = Trim(Main.HAMLOGDataGridView.Item(8, J).Value.ToString)
                    Dim K As Integer = Main.HAMCANBindingSource.Find("DXCCno", DXno)
                    ' K is -1 for a DXCC number that is not in the list; the blanking is then
                    ' skipped, but the contact is still passed on below.
                    If Pass = 1 AndAlso K >= 0 AndAlso Main.HAMCANDataGridView.Item(9, K).Value.ToString = "T" Then Main.HAMCANDataGridView.Item(9, K).Value = " "
                    CountDxccChk(Main.HAMLOGDataGridView.Item(1, J).Value.ToString, Main.HAMLOGDataGridView.Item(3, J).Value.ToString,
                                 Trim(Main.HAMLOGDataGridView.Item(4, J).Value.ToString), DXno, QSL, J)
                Next
            Next
            ' Commits the pending cell edit into the bound HAMCAN list.
            Main.HAMCANBindingSource.EndEdit()
            Text_DxccMsg.Text = "☆　ＤＸＣＣマーク完了：" & (MAXr + 1) & " 件の交信" & vbCrLf & Text_DxccMsg.Text
            ' Reruns the tally for the chosen condition so the chart reflects the new marks; with
            ' no condition chosen it returns at once.
            ComboBox1_SelectedIndexChanged(Nothing, Nothing)
        Catch ex As Exception
            ErrRight("★　「ＤＸＣＣマーク」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' LoTW のホームページをブラウザで開く。
    ''' </summary>
    Private Sub But_LotwWW_Click(sender As Object, e As EventArgs) Handles But_LotwWW.Click
        Try
            Process.Start("https://lotw.arrl.org/lotwuser/default")
        Catch ex As Exception
            ErrRight("★　「LoTW ホームページ」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

#End Region

#Region "ヘルプ（マウスの中ボタン・戻るボタン）"

    ''' <summary>
    ''' Only the middle button and the back button (XButton2) show help; other buttons pass through
    ''' with no effect here.
    ''' </summary>
    Private Sub Help_MouseDown(sender As Object, e As MouseEventArgs) Handles But_KenDxcc.MouseDown, But_Year.MouseDown, ChecCalOut.MouseDown, ChecDateOut.MouseDown, ChecDateOutJST.MouseDown, ChecMixNew.MouseDown, Chec_PreOut.MouseDown, CheckDxccNo.MouseDown, Check_NotBando.MouseDown, Check_Print.MouseDown, ComboBox1.MouseDown, Numeric_YEAR.MouseDown
        Select Case e.Button
            Case System.Windows.Forms.MouseButtons.Middle, System.Windows.Forms.MouseButtons.XButton2
                Dim Txt As String = ""
                ' Select Case True takes the first branch whose sender test holds; a sender that
                ' is not listed leaves Txt empty.
                Select Case True
                    Case sender Is But_KenDxcc : Txt = "抽出データでＤＸＣＣマーク" & vbCrLf & vbCrLf & "メイン画面に表示（抽出）している交信で、ＤＸＣＣリストのモード・バンド欄にマークします。" & vbCrLf & "　R：カード（LoTW）受領　T：交信済　空白：未交信" & vbCrLf & "マークはメイン画面の保存で残ります。"
                    Case sender Is But_Year : Txt = "その年でＤＸＣＣマーク" & vbCrLf & vbCrLf & "左の年の交信を抽出して、その交信でＤＸＣＣリストにマークします。"
                    Case sender Is Numeric_YEAR : Txt = "年の指定" & vbCrLf & vbCrLf & "［その年でＤＸＣＣマーク］で使う年です。"
                    Case sender Is ChecCalOut : Txt = "最初の交信のコールを書く" & vbCrLf & vbCrLf & "ＤＸＣＣマークで、エンティティの最初の交信のコールサインをリストに書きます。（ＤＸＣＣ WEB 用）"
                    Case sender Is ChecDateOut : Txt = "最初の交信の日付を書く" & vbCrLf & vbCrLf & "ＤＸＣＣマークで、エンティティの最初の交信の日付をリストに書きます。"
                    Case sender Is ChecDateOutJST : Txt = "日付はＪＳＴ" & vbCrLf & vbCrLf & "書き出す日付をＪＳＴとします。"
                    Case sender Is ChecMixNew : Txt = "ＭＩＸニューのみ" & vbCrLf & vbCrLf & "ＭＩＸでニューのエンティティだけを対象にします。"
                    Case sender Is Chec_PreOut : Txt = "プリフィックス出力" & vbCrLf & vbCrLf & "変えると集計をやり直します。"
                    Case sender Is CheckDxccNo : Txt = "ＤＸＣＣ番号出力" & vbCrLf & vbCrLf & "変えると集計をやり直します。"
                    Case sender Is Check_NotBando : Txt = "バンド外を出力しない" & vbCrLf & vbCrLf & "変えると集計をやり直します。"
                    Case sender Is Check_Print : Txt = "合計に６ｍを含めない" & vbCrLf & vbCrLf & "抽出データ集計の CW / SSB / デジ の合計から 50MHz を除きます。変えると集計をやり直します。"
                    Case sender Is ComboBox1 : Txt = "集計条件" & vbCrLf & vbCrLf & "① カード受領分　消滅カントリー除く" & vbCrLf & "② カード受領分　消滅カントリー含む" & vbCrLf & "③ ＱＳＯ済分　　消滅カントリー除く" & vbCrLf & "④ ＱＳＯ済分　　消滅カントリーを含む" & vbCrLf & vbCrLf & "選ぶとＤＸＣＣリストをバンド・モード別に集計してグラフを表示します。"
                End Select
                ' Tbox.Msg1 is called even when Txt is empty.
                Tbox.Msg1(Txt)
        End Select
    End Sub

#End Region

End Class
