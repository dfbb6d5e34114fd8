' Tests the QSL print window, the QSL card viewer and the GL map against a five-contact log that
' Seed adds to Main's HAMLOG when it is missing. DrawPage runs a print-page handler by reflection
' into a bitmap, so layouts are compared by their dark pixels. CardController replaces the
' printer: it records the destination, row count and call at each print start, then cancels. The
' bulk steps are checked through QSLprint.TXT (read by Lines), the window's count labels and the
' saved HAMLOG rows. Several tests reset the layout radio buttons, the QSLT marks and Main's
' filter at the end, because these forms and data are shared across the collection.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>
''' ＱＳＬ印刷（PRINT）、ＱＳＬカード表示（QSL_card）、ＧＬ地図（GLMAP）の仕事。印刷はプリンターを使わず、
''' 印刷ページの処理（PrintPage）をビットマップへ描かせるか、印刷を取り消す PrintController で確かめる。
''' </summary>
<Collection("Program")>
Public Class PrintTests

    Private ReadOnly Property P As JALVOLIN.PRINT
        Get
            ' Each access returns the program's shared PRINT form, so every test acts on the same
            ' instance.
            Return Forms.PRINT
        End Get
    End Property

    ''' <summary>2001年1月のこの試験だけのログ（JA は2交信で1枚、マネージャ W9MGR の2局で1枚、発送済の1件）</summary>
    Private Sub Seed()
        StartProgram()
        Dim M = Forms.Main
        If M.JALVOLINDataSet.HAMLOG.Select("QSOno = '20010105100000'").Length = 0 Then   ' 他のテストがログを消していれば作り直す
            ' The last argument is the grid locator. VK9PRT is already marked T, so excluding sent
            ' cards leaves it out. K9PRT and W9PRT/4 share the manager W9MGR, so they share one
            ' card.
            AddQso("20010101100000", "JA9PRT", "2001/01/01 10:00", "CW", "7.012", "599", "JA", " ", " ", "PM95")
            AddQso("20010102100000", "JA9PRT", "2001/01/02 10:00", "SSB", "3.535", "59", "JA", " ", " ", "PM95")
            AddQso("20010103100000", "K9PRT", "2001/01/03 10:00", "FT8", "14.074", "-10", "K", "W9MGR", " ", "EN61")
            AddQso("20010104100000", "W9PRT/4", "2001/01/04 10:00", "CW", "21.020", "599", "K", "W9MGR", " ", "EM73")
            AddQso("20010105100000", "VK9PRT", "2001/01/05 10:00", "CW", "10.105", "599", "VK9X", " ", "T", "OH29")
            ' Saves the five rows, so the SavedLog reload in the bulk test sees them.
            M.MainAllDbUpdate("PrintTests")
        End If
    End Sub

    Private Sub OpenPrint()
        Seed()
        Forms.Main.But_MainESC_Click(Nothing, Nothing)   ' 他の検索が残した抽出を外し、全表示から開く
        ' The window is opened from Main's button, and DoEvents lets its Load run before the
        ' asserts.
        Forms.Main.But_PRINT.PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Sub AddQso(No As String, Cal As String, Dt As String, Mode As String, Frq As String, Rs As String, Pre As String, Mgr As String, QslT As String, GL As String)
        Dim r = NewQso(No, Cal, Dt, Mode, Frq)
        ' HRS and MRS receive the same report value.
        r("HRS") = Rs : r("MRS") = Rs : r("PRE") = Pre : r("Manager") = Mgr : r("QSLT") = QslT : r("GL") = GL
    End Sub

    Private Sub Tab(i As Integer)
        P.TabControl1.SelectedIndex = i
        ' DoEvents lets the tab change finish before the test touches the tab's controls.
        Application.DoEvents()
    End Sub

    ''' <summary>印刷ページの処理を 148x100mm（はがき横、96dpi）のビットマップへ描き、黒・赤の点を返す</summary>
    Private Function DrawPage(Handler As String) As HashSet(Of Point)
        Using bmp As New Bitmap(583, 394), g = Graphics.FromImage(bmp)
            ' A 96 dpi resolution fixes the pixel-to-millimetre factor 25.4 / 96 used by the SWL
            ' position asserts.
            bmp.SetResolution(96, 96)
            g.Clear(Color.White)
            ' The page and margin bounds are both the whole bitmap.
            Dim e As New PrintPageEventArgs(g, New Rectangle(0, 0, 583, 394), New Rectangle(0, 0, 583, 394), New PageSettings())
            ' The handler is non-public, so it is invoked by reflection with P itself as the
            ' sender.
            GetType(JALVOLIN.PRINT).GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(P, {P, e})
            Dim n As New HashSet(Of Point)
            ' Sampling every second pixel in each direction cuts the GetPixel calls to a quarter.
            ' The kept points retain their real coordinates, so the minimum X and Y still convert
            ' to millimetres.
            For x = 0 To bmp.Width - 1 Step 2
                For y = 0 To bmp.Height - 1 Step 2
                    ' A brightness below 0.6 counts as ink. The white background is 1.0.
                    If bmp.GetPixel(x, y).GetBrightness() < 0.6 Then n.Add(New Point(x, y))
                Next
            Next
            Return n
        End Using
    End Function

    ''' <summary>Print() の開始で各カードの送付先と行数を記録し、印刷は取り消す（プリンターが無くても通る）</summary>
    Private Class CardController
        Inherits PrintController
        Friend Pages As New List(Of String)
        Public Overrides Sub OnStartPrint(document As PrintDocument, e As PrintEventArgs)
            ' Each entry is the trimmed Dt_QSO(26), then rNum, then Dt_QSO(1), joined by colons
            ' and read when Print() starts, e.g. "W9MGR:2:K9PRT".
            Pages.Add(Trim(JALVOLIN.Module1.Dt_QSO(26)) & ":" & JALVOLIN.Module1.rNum & ":" & JALVOLIN.Module1.Dt_QSO(1))
            ' Cancelling at the start means nothing reaches a printer and no page events run.
            e.Cancel = True
        End Sub
    End Class

    Private Function Lines() As String()
        ' The file is QSLprint.TXT in the program's main directory. The sort tests expect three
        ' lines ahead of the data rows.
        Return File.ReadAllLines(Path.Combine(JALVOLIN.Module1.JALVOLIN_MainDir, "QSLprint.TXT"))
    End Function

    '---------------------------------------------------------------------------------------------------- PRINT

    <Fact>
    Public Sub Print_OpensFromMain_WithItsFiveTabs_AndTheDataCount()
        OpenPrint()
        Assert.True(P.Visible)
        Assert.Equal(5, P.TabControl1.TabPages.Count)
        Assert.True(IsNumeric(P.Label_DtNumber.Text))
        Tab(4)
        ' Tab 4 shows the call in cell 1 of Main's current grid row.
        Assert.Equal(Forms.Main.HAMLOGDataGridView.CurrentRow.Cells(1).Value.ToString, P.Label_DXcal.Text)
        Tab(0)
    End Sub

    <Fact>
    Public Sub CurrentCard_WhiteAndFreeLayouts_DrawTheCardWithTextInPlace()
        OpenPrint()
        ' All 33 Dt_QSO entries are cleared so that values left by other tests do not draw on the
        ' card.
        For i = 0 To 32 : JALVOLIN.Module1.Dt_QSO(i) = "" : Next
        JALVOLIN.Module1.Dt_QSO(1) = "JA9PRT" : JALVOLIN.Module1.Dt_QSO(26) = "JA9PRT"
        JALVOLIN.Module1.rNum = 1
        ' Row 1 of linePrintDT is filled column by column: date, frequency, mode and report.
        P.linePrintDT(1, 0) = "2001/01/01 10:00" : P.linePrintDT(1, 1) = "7.012" : P.linePrintDT(1, 2) = "CW" : P.linePrintDT(1, 3) = "599"
        P.Radio_Form1.Checked = True
        ' Form1 must draw more dark points than Form3, and Form3 must still draw something.
        Dim white = DrawPage("PrintDocument2_PrintPage").Count
        P.Radio_Form3.Checked = True
        Dim frameOnly = DrawPage("PrintDocument2_PrintPage").Count
        Assert.True(white > frameOnly AndAlso frameOnly > 0, white & " / " & frameOnly)
        ' フリー様式：画面の初期値の直線の太さ 0.5 は数値の確認で止まるため 1 に
        P.Radio_Form2.Checked = True
        For Each t In {P.Text_L2, P.Text_L12, P.Text_L22, P.Text_L32} : t.Text = "1" : Next
        Dim free = DrawPage("PrintDocument3_PrintPage")
        Assert.True(free.Count > 0)
        ' SWL 様式だけが描く "To SWL" は左 27mm・上 5mm から（文字の位置もミリ単位）
        P.Text_SWL.Text = "JA9PRT" : P.Radio_Form5.Checked = True
        Dim swl = DrawPage("PrintDocument3_PrintPage")
        ' Removing every point the Form2 page drew leaves only what Form5 adds. The leftmost and
        ' topmost points are converted with mm = px × 25.4 / 96; for example, px 102 gives 26.99
        ' mm, inside 26 to 30.
        swl.ExceptWith(free)
        Assert.InRange(swl.Min(Function(d) d.X) * 25.4 / 96, 26.0, 30.0)
        Assert.InRange(swl.Min(Function(d) d.Y) * 25.4 / 96, 4.0, 8.0)
        ' Returns to Form1 so later tests start from the same layout.
        P.Radio_Form1.Checked = True
    End Sub

    <Fact>
    Public Sub FreeLayout_SavesAndReloads_AsNameAndValueLines()
        OpenPrint()
        Tab(2)
        P.ComboBox1.Text = "QSLFORM9.TXT"
        P.Text_C1.Text = "33" : P.Text_K5.Text = "MY QTH TEXT"
        ' But_Right writes each field as name:①value, so Text_C1 holding 33 becomes the line
        ' Text_C1:①33.
        P.But_Right.PerformClick()
        Dim f = File.ReadAllLines(Path.Combine(JALVOLIN.Module1.JALVOLIN_MainDir, "QSLFORM9.TXT"))
        Assert.Contains("Text_C1:①33", f)
        Assert.Contains("Text_K5:①MY QTH TEXT", f)
        P.Text_C1.Text = "0" : P.Text_K5.Text = ""
        ' Blanking the fields and then reading proves the values come from the file.
        P.But_Read.PerformClick()
        Assert.Equal("33", P.Text_C1.Text)
        Assert.Equal("MY QTH TEXT", P.Text_K5.Text)
        ' 名前が .TXT でなければ QSLFORM1.TXT
        P.ComboBox1.Text = "保存ファイル名選択"
        P.But_Right.PerformClick()
        Assert.True(File.Exists(Path.Combine(JALVOLIN.Module1.JALVOLIN_MainDir, "QSLFORM1.TXT")))
        Assert.Equal("QSLFORM1.TXT", P.ComboBox1.Text)
        Tab(0)
    End Sub

    <Fact>
    Public Sub BulkSteps_ExtractSortPrintRangeAndMarkSent()
        OpenPrint()
        Tab(0)
        P.Radio_Form1.Checked = True
        P.Check_qslTdel.Checked = True : P.Check_portable.Checked = False
        P.DateTimeP_Start.Value = #1/1/2001# : P.DateTimeP_End.Value = #1/31/2001 11:59:00 PM#
        ' ② 日付指定・発送済を除く：VK9PRT（QSLT=T）は入らない
        P.But_DATE.PerformClick()
        ' Four of the five contacts fall in the date range and are unsent.
        Assert.Equal("4", P.Label_DtNumber.Text)
        ' ③ 昇順ソート：送付先＝マネージャ（無ければコール）、同じ送付先は1枚
        P.But_Sort1.PerformClick()
        Dim L = Lines()
        ' Three header lines come before one line per extracted contact.
        Assert.Equal(3 + 4, L.Length)
        ' A row is card number, destination, call, date, frequency, mode, report and prefix. Both
        ' JA9PRT contacts share card 1, and the two W9MGR contacts share card 2.
        Assert.StartsWith("1,JA9PRT,JA9PRT,2001/01/01 10:00,CW,7.012,599,JA", L(3))
        Assert.StartsWith("1,JA9PRT,JA9PRT,2001/01/02 10:00", L(4))
        Assert.StartsWith("2,W9MGR,K9PRT,", L(5))
        Assert.StartsWith("2,W9MGR,W9PRT/4,", L(6))
        ' Sorting also writes the destination into PREsort with a leading space.
        Assert.Equal(" W9MGR", Forms.Main.JALVOLINDataSet.HAMLOG.Select("Callsign = 'K9PRT'")(0)("PREsort"))
        Assert.Equal("QSLprint.TXT = 4", P.Label_QSLmaisu.Text)
        ' ⑤ カードＮＯ 2～2 のみ：1枚に2行
        Dim pc As New CardController
        P.PrintDocument2.PrintController = pc
        ' A range of 2 to 2 prints card 2 only, and rNum 2 shows that this card carries two rows.
        P.Text_StartNo.Text = "2" : P.TextEndNo.Text = "2"
        P.But_QSLprint.PerformClick()
        Assert.Equal({"W9MGR:2:K9PRT"}, pc.Pages.ToArray)
        P.Text_StartNo.Text = "1" : P.TextEndNo.Text = "9999"
        ' The range 1 to 9999 adds cards 1 and 2. Pages is not cleared between runs, so the first
        ' run's entry stays at the front.
        P.But_QSLprint.PerformClick()
        Assert.Equal({"W9MGR:2:K9PRT", "JA9PRT:2:JA9PRT", "W9MGR:2:K9PRT"}, pc.Pages.ToArray)
        ' ⑦ 発行済：抽出した4件の QSLT を記号にしてＤＢへ
        P.Text_QslT.Text = "G"
        ' Only the four extracted rows get G. VK9PRT keeps its T.
        P.But_QslT.PerformClick()
        Dim back = SavedLog()
        Assert.Equal(4, back.Select("DateTime LIKE '2001/01/*' AND QSLT = 'G'").Length)
        Assert.Equal("T", back.Select("Callsign = 'VK9PRT'")(0)("QSLT"))
        ' 発送済を除くと何も残らない
        P.But_DATE.PerformClick()
        Assert.Equal("0", P.Label_DtNumber.Text)
        ' Sets the four rows back to blank and saves, so the other tests find them unsent again.
        For Each r In Forms.Main.JALVOLINDataSet.HAMLOG.Select("DateTime LIKE '2001/01/*' AND Callsign <> 'VK9PRT'") : r("QSLT") = " " : Next
        Forms.Main.MainAllDbUpdate("PrintTests")
        Forms.Main.But_MainESC_Click(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub Sort_Rules_PortableHomeCall_RowsPerCard_AndSentRowsLeftOut()
        OpenPrint()
        Tab(0)
        P.DateTimeP_Start.Value = #1/1/2001# : P.DateTimeP_End.Value = #1/31/2001 11:59:00 PM#
        ' 発送済も含めて抽出、移動局はホームコールへ（マネージャ無しの VK9PRT は自分）
        P.Check_qslTdel.Checked = False
        P.But_DATE.PerformClick()
        ' With sent cards included, all five contacts are extracted.
        Assert.Equal("5", P.Label_DtNumber.Text)
        P.Check_portable.Checked = True
        P.Radio_Form2.Checked = True
        ' One row per card, so the two JA9PRT contacts go on separate cards 1 and 2.
        Tab(2) : P.Text_Maisuu.Text = "1" : Tab(0)
        ' Sort3 orders by call. Portable calls go to their home call, and manager calls go to the
        ' manager.
        P.But_Sort3.PerformClick()
        Dim L = Lines()
        ' コール順：JA9PRT x2（1行ずつで2枚）、K9PRT、VK9PRT、W9PRT/4
        Assert.Equal({"1,JA9PRT", "2,JA9PRT", "3,W9MGR", "4,VK9PRT", "5,W9MGR"}, L.Skip(3).Select(Function(x) String.Join(",", x.Split(","c).Take(2))).ToArray)
        ' 発送済等を除く：ソートで QSLT が空白以外の交信は入れない
        P.Check_qslTdel.Checked = True
        ' With sent cards excluded, Sort2 leaves out the VK9PRT row, whose QSLT is not blank.
        P.But_Sort2.PerformClick()
        Assert.DoesNotContain(Lines(), Function(x) x.Contains("VK9PRT"))
        ' マネージャ無しの移動局：ホームコール（長い方、/が2つ以上なら最初）
        Dim f = GetType(JALVOLIN.PRINT).GetMethod("QslSaki", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim t = Forms.Main.JALVOLINDataSet.HAMLOG
        ' The row is never added to the table; it only carries the two columns that QslSaki reads.
        Dim r = t.NewRow() : r("Manager") = " "
        For Each c In {"W9PRT/4", "KH6/W9PRT", "W9PRT/4/P"}
            r("Callsign") = c
            ' KH6/W9PRT gives W9PRT because that part (5 characters) is longer than KH6 (3).
            ' W9PRT/4/P has two slashes, so its first part is taken.
            Assert.Equal("W9PRT", f.Invoke(P, {r}))
        Next
        P.Check_portable.Checked = False
        r("Callsign") = "W9PRT/4"
        ' With the portable option off, the call is returned unchanged.
        Assert.Equal("W9PRT/4", f.Invoke(P, {r}))
        P.Radio_Form1.Checked = True
        Forms.Main.But_MainESC_Click(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub Settings_OptionsLayoutAndPaperAreSavedAsLoadReadsThem()
        OpenPrint()
        Tab(0)
        P.Check_qslTdel.Checked = True
        P.Check_portable.Checked = False : P.Check_DTend.Checked = False : P.Check_JstGmt.Checked = False : P.Check_TAKAO.Checked = False : P.Check_KETA.Checked = False
        ClickOn(P.Check_KETA)
        JALVOLIN.Module1.KanRead("AllCardOption")
        ' With only qslTdel and KETA on, the stored value is "100001", consistent with one digit
        ' per box in the order of the line above.
        Assert.Equal("100001", JALVOLIN.Module1.KanReDt)
        P.Radio_Form2.Checked = True
        JALVOLIN.Module1.KanRead("PrintForm")
        ' PrintForm stores the layout name as text.
        Assert.Equal("フリースタイル", JALVOLIN.Module1.KanReDt)
        P.Radio_Form1.Checked = True
        JALVOLIN.Module1.KanRead("PrintForm")
        Assert.Equal("裏面白紙", JALVOLIN.Module1.KanReDt)
        ' 裏面白紙の位置関係：登録 ⇒ 次回の画面で読込
        Tab(1)
        P.TextBox2.Text = "3" : P.TextBox16.Text = "-2"
        ' After registering, the fields are zeroed and KanReadPrint runs, so the asserts prove the
        ' values come back from storage.
        P.But_TOUROKU.PerformClick()
        P.TextBox2.Text = "0" : P.TextBox16.Text = "0"
        GetType(JALVOLIN.PRINT).GetMethod("KanReadPrint", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(P, Nothing)
        Assert.Equal("3", P.TextBox2.Text)
        Assert.Equal("-2", P.TextBox16.Text)
        ' 宛名の位置情報：登録 ⇒ 読込
        Tab(3)
        P.Text_X1.Text = "21" : P.Text_Font2.Text = "9"
        P.But_LOC_UP.PerformClick()
        P.Text_X1.Text = "" : P.Text_Font2.Text = ""
        ' Blanking the fields before loading shows that But_LOC_LOD restores what But_LOC_UP
        ' stored.
        P.But_LOC_LOD.PerformClick()
        Assert.Equal("21", P.Text_X1.Text)
        Assert.Equal("9", P.Text_Font2.Text)
        Tab(0)
    End Sub

    '---------------------------------------------------------------------------------------------------- QSL_card

    <Fact>
    Public Sub QslCard_ShowsTheCardFromPhotoDrive_RotatesAndSavesItsSize()
        StartProgram()
        Dim drive = Path.Combine(JALVOLIN.Module1.JALVOLIN_MainDir, "photo")
        ' The TEMP folder is created under QSLCARD, next to the card image.
        Directory.CreateDirectory(Path.Combine(drive, "QSLCARD", "TEMP"))
        Using bmp As New Bitmap(300, 190)
            Graphics.FromImage(bmp).Clear(Color.Orange)
            ' The image is 300 × 190 pixels, so the rotation is visible as the width changing from
            ' 300 to 190.
            bmp.Save(Path.Combine(drive, "QSLCARD", "JA9PRT 339F.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        ' The PhotoDrive setting points at the photo folder created above.
        JALVOLIN.Module1.KanEdit(drive, "PhotoDrive", "1", "")
        Dim Q = Forms.QSL_card
        Q.Show()
        Application.DoEvents()
        Q.Butt_KenDT.Text = "JA9PRT"
        Q.Butt_KenDT.PerformClick()
        ' The list shows the file name without its .jpg extension.
        Assert.Equal("JA9PRT 339F", Q.List_Kanren.Items(0))
        Assert.NotNull(Q.PictureBox_CARD.Image)
        Assert.Equal(300, Q.PictureBox_CARD.Image.Width)
        Q.But_R.PerformClick()
        Assert.Equal(190, Q.PictureBox_CARD.Image.Width)
        Q.But_Cls.Visible = True
        ' PerformClick does nothing while a button is hidden, hence Visible = True first.
        Q.But_Cls.PerformClick()
        Assert.Null(Q.PictureBox_CARD.Image)
        Q.Width = 700 : Q.Height = 500
        ' Closing stores the window size as "width,height", e.g. "700,500".
        Q.Close()
        JALVOLIN.Module1.KanRead("PICTURESIZE")
        Assert.Equal("700,500", JALVOLIN.Module1.KanReDt)
    End Sub

    '---------------------------------------------------------------------------------------------------- GLMAP

    <Fact>
    Public Sub GlMap_DrawsTheSearchedStation_AndBuildsGlQsoWhenMissing()
        Seed()
        Dim M = Forms.Main
        M.Text_CAL.Text = "JA9PRT"
        ' Searches the call on Main first, so the map opens on that station.
        M.CallKensaku()
        M.Text_GL.Text = "PM95"
        M.But_MAP1.PerformClick()
        Dim G = Forms.GLMAP
        Application.DoEvents()
        G.Text_His_IchiKen.Text = "PM95"
        ' A position search by locator reports the country and ends with the search note.
        G.But_H_IchiKen_Click(Nothing, Nothing)
        Assert.Contains("Country＝JAPAN", G.Text_MSG.Text)
        Assert.EndsWith("（相手局位置検索で表示)", G.Text_MSG.Text)
        ' GL_QSO.TXT が無ければ全交信から作る
        Dim f = Path.Combine(JALVOLIN.Module1.JALVOLIN_MainDir, "GL_QSO.TXT")
        ' Deleting GL_QSO.TXT forces But_DxccList to rebuild it from every contact, so both seeded
        ' locators PM95 and EM73 must appear. The file is read back as Shift_JIS.
        If File.Exists(f) Then File.Delete(f)
        G.But_DxccList.PerformClick()
        Dim t = File.ReadAllText(f, Text.Encoding.GetEncoding("shift_jis"))
        Assert.Contains("PM95", t)
        Assert.Contains("EM73", t)
        ' バンドの状況：ＤＸＣＣリストの未交信リスト
        G.Combo_Band.SelectedIndex = 0
        ' Band index 0 lists the DXCC entities not yet worked.
        Assert.Contains("OGASAWARA", G.Text_NoQSO.Text)
        ' A second click closes the map, and the button caption returns to GL地図.
        M.But_MAP1.PerformClick()
        Assert.Equal("GL地図", M.But_MAP1.Text)
    End Sub

End Class
