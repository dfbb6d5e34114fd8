' Exercises the DXCC analysis window against a small fixed data set. The constructor adds five
' test entities to the in-memory HAMCAN table and twelve log rows tagged MEMO1 = 'dxcctest'. It
' then filters the main log's binding source to those rows, so the window's buttons work on them.
' Each test presses buttons or changes selections and reads back text boxes, or HAMCAN cells
' through Can. Both seeding steps are guarded by a Select count, so they run only when the rows
' are absent, and Dispose removes the filter for later test classes.
Imports JALVOLIN.JALVOLINDataSetTableAdapters

''' <summary>
''' ＤＸＣＣ分析（DXCC_Count）：メインのログを抽出して（MEMO1 = 'dxcctest' の交信だけ）、画面のボタン・選択で
''' 集計・マーク・カバレージを行う。エンティティはテスト用の Q0A ～ Q0D と消滅の ･Q0E（DXCCno 901 ～ 905）。
''' </summary>
<Collection("Program")>
Public Class DxccCountTests
    Implements IDisposable

    Private ReadOnly Property D As JALVOLIN.DXCC_Count
        Get
            Return Forms.DXCC_Count
        End Get
    End Property

    Private ReadOnly Property M As JALVOLIN.Main
        Get
            Return Forms.Main
        End Get
    End Property

    Public Sub New()
        StartProgram()
        If M.JALVOLINDataSet.HAMCAN.Select("DXCCno = '901'").Length = 0 Then
            ' The entity whose prefix starts with the dot mark is the deleted one; the tests
            ' expect it to be skipped unless a choice includes deleted entities.
            For Each e In {({"Q0A", "901", "EU14"}), ({"Q0B", "902", "NA05"}), ({"Q0C", "903", "OC30"}), ({"Q0D", "904", "AS25"}), ({"･Q0E", "905", "EU15"})}
                Dim r = M.JALVOLINDataSet.HAMCAN.NewRow()
                For Each c As DataColumn In r.Table.Columns
                    ' Every column starts as a single space, because later asserts compare unset
                    ' columns against " ".
                    r(c) = " "
                Next
                r("PRE") = e(0) : r("DXCCno") = e(1) : r("ZONE") = e(2) : r("CAN") = "TEST " & e(0)
                r.Table.Rows.Add(r)
            Next
        End If
        If M.JALVOLINDataSet.HAMLOG.Select("MEMO1 = 'dxcctest'").Length = 0 Then
            Dim n = 0
            ' 呼出符号, 日時, モード, 周波数, DXCCno, QSLR, LoTW_R
            For Each q In {({"Q0A1", "2023/05/01 10:00", "CW", "14.025", "901", "R", " "}),
                           ({"Q0A2", "2024/03/02 11:00", "SSB", "21.250", "901", " ", " "}),
                           ({"Q0A3", "2024/03/05 11:00", "RTTY", "3.520", "901", " ", " "}),
                           ({"Q0B1", "2024/01/03 12:00", "FT8", "14.074", "902", " ", "R"}),
                           ({"Q0B2", "2024/02/04 13:00", "CW", "7.010", "902", " ", " "}),
                           ({"Q0B3", "2024/02/09 13:00", "FT8", "14.076", "902", " ", " "}),
                           ({"Q0C1", "2024/04/05 14:00", "FM", "28.500", "903", " ", " "}),
                           ({"Q0C2", "2024/04/06 14:00", "CW", "3.200", "903", " ", " "}),
                           ({"Q0D1", "2024/08/08 17:00", "SSB", "145.00", "904", "R", " "}),
                           ({"Q0E1", "2024/07/07 16:00", "CW", "14.010", "905", "R", " "}),
                           ({"Q0X1", "2024/09/09 18:00", "CW", "18.100", "999", " ", " "}),
                           ({"Q0A4", "2024/10/10 19:00", "FT8", "50.313", "901", " ", " "})}
                ' The counter makes the first argument of NewQso differ for each row, from DXT-1
                ' to DXT-12.
                n += 1
                Dim r = NewQso("DXT-" & n, q(0), q(1), q(2), q(3))
                ' Q0X1 uses DXCCno 999, which no HAMCAN row holds; Q0D1 is at 145 MHz; Q0E1
                ' belongs to the deleted entity.
                r("DXCCno") = q(4) : r("QSLR") = q(5) : r("LoTW_R") = q(6) : r("MEMO1") = "dxcctest"
            Next
        End If
        M.HAMLOGBindingSource.Filter = "MEMO1 = 'dxcctest'"
        D.Show()
        D.Tab_DXCC.SelectedTab = D.TabPage1   ' ボタンは集計のページにある
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        M.HAMLOGBindingSource.RemoveFilter()
    End Sub

    ''' <summary>ＤＸＣＣリストの行（PRE）の欄の値</summary>
    Private Function Can(pre As String, col As String) As String
        ' Uses the first row with that prefix and throws if there is none, so only seeded prefixes
        ' are passed.
        Return M.JALVOLINDataSet.HAMCAN.Select("PRE = '" & pre & "'")(0)(col).ToString
    End Function

    Private Sub Choose(i As Integer)
        ' Resetting to -1 first makes the next assignment a real change, so the selection handler
        ' also runs when the same index is chosen twice in a row.
        D.ComboBox1.SelectedIndex = -1
        D.ComboBox1.SelectedIndex = i
    End Sub

    <Fact>
    Public Sub DxccButtonOfMain_OpensTheAnalysisWindow_WithTheFourCountingChoices()
        ' Closing the window first means the main form's DXCC button must open it again from
        ' scratch.
        D.Close()
        M.But_DXCC.PerformClick()
        Assert.True(Forms.DXCC_Count.Visible)
        Assert.Equal(4, Forms.DXCC_Count.ComboBox1.Items.Count)
        Assert.StartsWith("①", Forms.DXCC_Count.ComboBox1.Items(0).ToString)
    End Sub

    <Fact>
    Public Sub Marking_WritesRForConfirmedAndTForWorked_SkipsVhfAndDeleted_AndASaveKeepsIt()
        ' Twelve is the count of extracted rows, including the 145 MHz row and the unknown DXCCno.
        D.But_KenDxcc.PerformClick()
        Assert.Equal("12", D.Text_PicData.Text)
        ' Q0A: 14MHz CW 受領、21MHz SSB と 3.5MHz RTTY は交信のみ
        Assert.Equal("R", Can("Q0A", "MIX"))
        Assert.Equal("R", Can("Q0A", "CW"))
        Assert.Equal("T", Can("Q0A", "SSB"))
        ' F20 and F15 are band columns, and the C_, S_ and R_ columns pair a mode with a band; a
        ' confirmed QSO gives R, a worked-only one gives T.
        Assert.Equal("R", Can("Q0A", "F20"))
        Assert.Equal("T", Can("Q0A", "F15"))
        Assert.Equal("R", Can("Q0A", "C_20"))
        Assert.Equal("T", Can("Q0A", "S_15"))
        Assert.Equal("T", Can("Q0A", "R_80"))
        ' Q0B: 14MHz FT8 は LoTW で受領、後の交信（未受領）でも T に戻らない
        Assert.Equal("R", Can("Q0B", "RTTY"))
        Assert.Equal("R", Can("Q0B", "R_20"))
        Assert.Equal("T", Can("Q0B", "C_40"))
        ' Q0C: 28MHz の FM は SSB 欄、3.2MHz はバンドだけ
        Assert.Equal("T", Can("Q0C", "S_10"))
        Assert.Equal("T", Can("Q0C", "F80"))
        Assert.Equal(" ", Can("Q0C", "C_80"))
        ' 145MHz の交信と消滅エンティティはマークしない、リストにない DXCCno は要チェック
        Assert.Equal(" ", Can("Q0D", "MIX"))
        Assert.Equal(" ", Can("･Q0E", "F20"))
        Assert.Contains("要チェック: DXCCno?：Q0X1", D.Text_DxccMsg.Text)

        ' A fresh adapter fill confirms the marks reached the database, not only the in-memory
        ' table.
        M.MainAllDbUpdate("テスト")
        Dim back As New JALVOLIN.JALVOLINDataSet
        Call New HAMCANTableAdapter().Fill(back.HAMCAN)
        Dim saved = back.HAMCAN.Select("PRE = 'Q0A'")(0)
        Assert.Equal("R", saved("F20").ToString)
        Assert.Equal("T", saved("F15").ToString)
    End Sub

    <Fact>
    Public Sub YearButton_MarksOnlyTheQsosOfThatYear()
        ' Only Q0A1 is from 2023, so one row is extracted and only its 20 m band gets a mark.
        D.Numeric_YEAR.Value = 2023
        D.But_Year.PerformClick()
        Assert.Equal("1", D.Text_PicData.Text)
        Assert.Equal("R", Can("Q0A", "F20"))
        Assert.Equal(" ", Can("Q0A", "F15"))
        Assert.Equal(" ", Can("Q0B", "MIX"))
    End Sub

    <Fact>
    Public Sub CountingChoice_FillsModeAndBandTotalsAndDrawsTheChart_ConfirmedAgainstWorked()
        D.But_KenDxcc.PerformClick()
        Choose(2)   ' ③ ＱＳＯ済分　消滅除く
        Assert.Equal({"3", "1", "3", "2"}, {D.Text_1M.Text, D.Text_1S.Text, D.Text_1C.Text, D.Text_1R.Text})
        ' 20 m counts 2 under both ③ and ①, because both 14 MHz QSOs that matter are confirmed:
        ' Q0A1 by card and Q0B1 by LoTW.
        Assert.Equal({"2", "1", "2", "1", "1"}, {D.Text_220.Text, D.Text_221.Text, D.Text_235.Text, D.Text_240.Text, D.Text_228.Text})
        Assert.Equal("1", D.Text_428.Text)
        Choose(0)   ' ① カード受領分　消滅除く
        Assert.Equal({"2", "0", "1", "1"}, {D.Text_1M.Text, D.Text_1S.Text, D.Text_1C.Text, D.Text_1R.Text})
        Assert.Equal({"2", "0"}, {D.Text_220.Text, D.Text_221.Text})

        ' The chart is found by name and handled as a plain Control.
        Dim chart As Control = D.Controls.Find("Chart1", True)(0)   ' （テストは DataVisualization を参照しない）
        Using bmp As New Bitmap(chart.Width, chart.Height)
            Choose(2)
            chart.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
            Dim blue = 0
            ' Every third pixel is sampled; more than 50 RoyalBlue samples counts as bars having
            ' been drawn.
            For x = 0 To bmp.Width - 1 Step 3
                For y = 0 To bmp.Height - 1 Step 3
                    If bmp.GetPixel(x, y).ToArgb = Color.RoyalBlue.ToArgb Then blue += 1
                Next
            Next
            Assert.True(blue > 50)
        End Using
    End Sub

    <Fact>
    Public Sub DeletedEntities_AreCountedOnlyByTheChoicesThatIncludeThem()
        D.But_KenDxcc.PerformClick()
        Dim k = M.HAMCANBindingSource.Find("PRE", "･Q0E")
        ' The marks are written through grid cells by index, so they reach the same HAMCAN row
        ' that the counts read.
        M.HAMCANDataGridView.Item(9, k).Value = "R"
        M.HAMCANDataGridView.Item(18, k).Value = "R"
        Choose(0)
        Dim without = CInt(D.Text_1M.Text)
        Assert.True(CInt(D.Text_Delete.Text) >= 1)
        Choose(1)   ' ② 消滅含む
        ' Including deleted entities adds exactly one to MIX, and 20 m becomes 3: Q0A, Q0B and
        ' ･Q0E.
        Assert.Equal(without + 1, CInt(D.Text_1M.Text))
        Assert.Equal("3", D.Text_220.Text)
    End Sub

    <Fact>
    Public Sub CoverageTab_FillsTheContinentGridForTheChosenMark()
        D.But_KenDxcc.PerformClick()
        ' The coverage grid follows the radio buttons: R counts confirmed marks and T counts
        ' worked ones, so OC rises to 1 under T because Q0C was only worked.
        D.Radio_R.Checked = True
        D.Tab_DXCC.SelectedTab = D.TabPage2
        Assert.Equal("1", D.Text_300.Text)     ' EU の MIX 受領（消滅の ･Q0E は数えない）
        Assert.Equal("1", D.Text_400.Text)     ' NA
        Assert.Equal("0", D.Text_500.Text)     ' OC は交信のみ
        ' The expected OC row count is computed from the table without dot-prefixed rows, so it
        ' does not depend on how many OC entities the list holds.
        Assert.Equal(M.JALVOLINDataSet.HAMCAN.Select("ZONE LIKE 'OC*' AND PRE NOT LIKE '･*'").Length.ToString, D.Text_515.Text)   ' OC の行数
        D.Radio_T.Checked = True
        Assert.Equal("1", D.Text_500.Text)
    End Sub

    <Fact>
    Public Sub CountButton_CountsTheExtraction_BandFromFrequency_ModeGroups_AndSixMetresOption()
        ' Check_Print changes the totals and is window state shared across tests, so it is cleared
        ' here and again at the end.
        D.Check_Print.Checked = False
        D.But_Count.PerformClick()
        Assert.Equal("12", D.Text_2T.Text)                  ' 145MHz も件数には入る
        ' Bands come from frequency: 14 MHz has four rows (14.025, 14.074, 14.076, 14.010), 3.5
        ' MHz has two (3.520, 3.200), and 18, 21, 7, 28 and 50 MHz have one each.
        Assert.Equal({"4", "1", "1", "2", "1", "1", "1"}, {D.Text_220.Text, D.Text_221.Text, D.Text_240.Text, D.Text_235.Text, D.Text_218.Text, D.Text_228.Text, D.Text_250.Text})
        ' CW has five rows (Q0A1, Q0B2, Q0C2, Q0E1, Q0X1) and SSB has two (Q0A2, Q0D1); the last
        ' group has four, made of one RTTY row and three FT8 rows.
        Assert.Equal({"5", "2", "4"}, {D.Text_1C.Text, D.Text_1S.Text, D.Text_1R.Text})   ' FM はどのモードにも入らない
        Assert.Equal({"0", "1"}, {D.Text_335.Text, D.Text_535.Text})   ' 3.2MHz CW はバンド別モードに入らない
        Assert.Equal("1", D.Text_428.Text)                   ' 28MHz FM は SSB 側
        Assert.Equal("4", D.Text_5T.Text)
        D.Check_Print.Checked = True                          ' 合計から 50MHz を除いて数え直す
        Assert.Equal("3", D.Text_5T.Text)
        D.Check_Print.Checked = False
    End Sub

    <Fact>
    Public Sub MiddleButton_ShowsHelp_OtherButtonsDoNot()
        M.Text_mainMSG.Text = ""
        ' A left-button mouse-down must leave the message empty; the middle button, and XButton2
        ' on the combo box, put help text on the main form.
        Raise(D.But_KenDxcc, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Assert.Equal("", M.Text_mainMSG.Text)
        Middle(D.But_KenDxcc)
        Assert.StartsWith("Msg1 抽出データでＤＸＣＣマーク", M.Text_mainMSG.Text)
        Raise(D.ComboBox1, "OnMouseDown", New MouseEventArgs(MouseButtons.XButton2, 1, 1, 1, 0))
        Assert.StartsWith("Msg1 集計条件", M.Text_mainMSG.Text)
        ' Hidden so the help box does not stay open into later tests.
        Forms.Tbox.Hide()
    End Sub

End Class
