' Tests the Telnet window's option settings and help hovers, and the Pedition window's station
' lists, chart selection and mark cycling, checking the stored settings, window text and saved
' database rows that each action leaves. TelnetOptionTests changes controls while FormOnOff(8) is
' set so that their handlers store values, then calls the private TimerStart by reflection to show
' that the stored value is read back. PeditionTests feeds page text into the Telnet window through
' Club_ReadCallback or Ped_Parse, then has the Pedition window list the result. PedRow writes
' pedStation through TelnetAllDbUpdate so that later selections and reloads see the marks. Both
' classes belong to the "Program" collection, so xUnit runs them one at a time with the other
' tests that share the program's global forms and arrays.
Imports System.IO
Imports System.Reflection
Imports JALVOLIN.JALVOLINDataSetTableAdapters

''' <summary>
''' テルネット画面のオプション（TimerStart が読む環境設定へ登録）とヘルプ表示。
''' </summary>
<Collection("Program")>
Public Class TelnetOptionTests

    ''' <summary>
    ''' Reaches the Telnet window's non-public instance TimerStart through reflection, so a test can
    ''' rerun the start-up settings load at will. The Nothing argument list suits a parameterless
    ''' method.
    ''' </summary>
    Private Shared Sub TimerStart(t As JALVOLIN.Telnet)
        t.GetType().GetMethod("TimerStart", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, Nothing)
    End Sub

    ''' <summary>
    ''' Traces one setting through a round trip. With FormOnOff(8) = "1", toggling the box stores
    ''' "1". With FormOnOff(8) emptied, unchecking stores nothing. TimerStart then re-checks the box
    ''' from the stored "1" and sets FormOnOff(8) back to "1". After that, unchecking stores "0".
    ''' </summary>
    <Fact>
    Public Sub OptionCheck_WritesItsSetting_AndTheNextStartReadsItBack()
        Dim t = OpenTelnet()
        ' A non-empty FormOnOff(8) is the state in which the option handlers write their setting.
        JALVOLIN.Module1.FormOnOff(8) = "1"
        ' Setting False first makes the following True a real change, so the handler runs even if
        ' an earlier test left the box checked.
        t.Check_Manager.Checked = False
        t.Check_Manager.Checked = True
        Assert.Equal("1", Kan("Tel_Manager"))

        ' 再起動：TimerStart の設定中（FormOnOff(8) が空）は何も登録しない
        JALVOLIN.Module1.FormOnOff(8) = ""
        ' FormOnOff(8) is empty here, so this change must leave the stored value at "1". That
        ' stored value is what TimerStart reads back next.
        t.Check_Manager.Checked = False
        Assert.Equal("1", Kan("Tel_Manager"))
        TimerStart(t)
        Assert.True(t.Check_Manager.Checked)
        Assert.Equal("1", JALVOLIN.Module1.FormOnOff(8))

        t.Check_Manager.Checked = False
        Assert.Equal("0", Kan("Tel_Manager"))
    End Sub

    <Fact>
    Public Sub Options_KeepTheFormatsTimerStartReads()
        Dim t = OpenTelnet()
        JALVOLIN.Module1.FormOnOff(8) = "1"
        ' All ten band boxes are cleared first, so the stored string depends only on the two boxes
        ' set next.
        For Each b In {t.Check_16, t.Check_80, t.Check_40, t.Check_30, t.Check_20, t.Check_17, t.Check_15, t.Check_12, t.Check_10, t.Check_06}
            b.Checked = False
        Next
        t.Check_80.Checked = True
        t.Check_06.Checked = True
        ' The string has one character per box, consistent with the array order above: Check_80 is
        ' second and Check_06 is tenth, which gives "0100000001".
        Assert.Equal("0100000001", Kan("BS_NotInFrq"))

        t.Check_TimOnOff.Checked = False
        t.Text_Hyoujisu.Text = "20"
        t.Combot_Hyoujisu.Text = "30"
        ' HoryuAuto is stored as flag,count:value. With the timer box off the flag is 0, so "20"
        ' and "30" give "0,20:30".
        Assert.Equal("0,20:30", Kan("HoryuAuto"))
        Assert.Equal("分", t.Label_Tani.Text)
        t.Check_TimOnOff.Checked = True
        Assert.Equal("1,20:30", Kan("HoryuAuto"))
        ' Turning the box on changes only the flag, and Label_StokTIme then shows the count 20.
        Assert.Equal("20", t.Label_StokTIme.Text)

        t.Combo_Filter.Text = "±５"
        ' The ±５ filter entry stores "2" and CAL stores "0".
        Assert.Equal("2", Kan("BS_AFTER"))
        t.Combo_Filter.Text = "CAL"
        Assert.Equal("0", Kan("BS_AFTER"))

        ' 国名音声 OFF は逆の値（0＝停止）
        t.Check_Dxcc_VoiceOFF.Checked = True
        Assert.Equal("0", Kan("DxccSoundOnOff"))
        t.Check_Dxcc_VoiceOFF.Checked = False
        Assert.Equal("1", Kan("DxccSoundOnOff"))

        t.Check_DispCW.Checked = True
        Assert.Equal("1", Kan("Tel_NoCW"))
        t.Check_DispCW.Checked = False
        ' Leaves the boxes this test turned on cleared, so later tests in the collection start
        ' with them off.
        t.Check_16.Checked = False : t.Check_80.Checked = False : t.Check_06.Checked = False
    End Sub

    <Fact>
    Public Sub Hover_ShowsTheHelpAndColours_LeaveRestores_MiddleButtonOpensIt()
        Dim t = OpenTelnet()
        Dim before = t.But_TX.BackColor
        ' Entering the button copies its tooltip into Text_TelMsg and paints the button DeepPink.
        ' Leaving must restore the colour captured before the hover.
        Raise(t.But_TX, "OnMouseEnter", EventArgs.Empty)
        Assert.Equal(t.ToolTip1.GetToolTip(t.But_TX), t.Text_TelMsg.Text)
        Assert.Equal(Color.DeepPink, t.But_TX.BackColor)
        Raise(t.But_TX, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(before, t.But_TX.BackColor)

        ' ツールチップの無いバンドボタンは名前から
        Raise(t.But_20, "OnMouseEnter", EventArgs.Empty)
        ' But_20 has no tooltip, so the help text is built from the button text wrapped in ［］
        ' followed by ＭＨｚ帯.
        Assert.Contains("［" & t.But_20.Text & "］ＭＨｚ帯", t.Text_TelMsg.Text)
        Raise(t.But_20, "OnMouseLeave", EventArgs.Empty)

        ' The message window only shows while FormOnOff(0) is set. TboxTests shows Msg1 staying
        ' hidden while it is empty.
        JALVOLIN.Module1.FormOnOff(0) = "1"
        Middle(t.Check_Scope)
        Assert.Contains(t.ToolTip1.GetToolTip(t.Check_Scope), Forms.Tbox.Label.Text)
        ' Hiding Tbox keeps it from carrying over into the next test's assertions.
        Forms.Tbox.Hide()
    End Sub

End Class

''' <summary>
''' ペディション画面：クラブログ・ペディションのページから局を一覧にし、選択・星取の切替をする。
''' </summary>
<Collection("Program")>
Public Class PeditionTests

    ''' <summary>
    ''' Two table rows, each with an /expeditions/ link and two date cells. The listing test expects
    ''' both calls in page order and a count of 2.
    ''' </summary>
    Private Shared ReadOnly ClubPage As String =
        "<html><body>twitter ................................................" &
        "<table><tr><td><a href='/expeditions/VP8PJ'>VP8PJ</a></td><td>2024-01-10</td><td>2024-02-10</td></tr>" &
        "<tr><td><a href='/expeditions/FT8XX'>FT8XX</a></td><td>2024-03-01</td><td>2024-03-20</td></tr></table></body></html>"

    ''' <summary>
    ''' The header row carries no station. The first station's end year lies ahead, so it stays
    ''' listed; the second ended long ago, so it is dropped. The call appears inside a link with
    ''' trailing text in one row and bare in the other.
    ''' </summary>
    Private Shared ReadOnly PedPage As String =
        "<table><tr><th>Start</th><th>End</th></tr>" &
        "<tr><td>2020-01-01</td><td>2099-12-31</td><td>Bouvet</td><td><a href='x'>3Y0J</a> QSL via LA</td></tr>" &
        "<tr><td>2020-01-01</td><td>2020-02-01</td><td>Gone</td><td>ZZ9OLD</td></tr></table>"

    ''' <summary>クラブログのページ文字を Club_ReadCallback の受信終了（0 バイト）の経路で読ませる。</summary>
    Private Shared Sub FeedClubPage(t As JALVOLIN.Telnet, page As String)
        Dim f = BindingFlags.NonPublic Or BindingFlags.Instance
        ' The callback reads the page bytes from this memory stream, which is placed in
        ' Club_requestData.
        t.GetType().GetField("Club_requestData", f).SetValue(t, New MemoryStream(Text.Encoding.ASCII.GetBytes(page)))
        ' New Byte(1024) has an upper bound of 1024, so the receive buffer holds 1025 bytes.
        t.GetType().GetField("Club_bufferData", f).SetValue(t, New Byte(1024) {})
        Dim s As New MemoryStream()
        ' The IAsyncResult comes from reading an empty stream, which completes with zero bytes.
        ' That zero count makes Club_ReadCallback take its end-of-data branch.
        Dim ar = s.BeginRead(New Byte(0) {}, 0, 1, Nothing, s)
        t.GetType().GetMethod("Club_ReadCallback", f).Invoke(t, {ar})
    End Sub

    ''' <summary>
    ''' Returns the shared Pedition window, shown, with Timer1 stopped so no timed refresh changes
    ''' the lists during asserts. DoEvents lets the Show messages run before the caller touches
    ''' controls.
    ''' </summary>
    Private Shared Function P() As JALVOLIN.Pedition
        Dim f = Forms.Pedition
        If Not f.Visible Then f.Show()
        f.Timer1.Enabled = False
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>局星取表に局を置く（DB へ保存）。</summary>
    Private Shared Sub PedRow(t As JALVOLIN.Telnet, cal As String, ParamArray marks() As String)
        Dim tbl = t.JALVOLINDataSet.pedStation
        Dim r = tbl.Rows.Find(cal)
        If r Is Nothing Then
            r = tbl.NewRow()
            r(0) = cal
            ' A new row fills columns 1 to 37 with a blank. A blank means no mark, which is why
            ' the chart test trims before comparing with "".
            For i = 1 To 37 : r(i) = " " : Next
            tbl.Rows.Add(r)
        End If
        ' marks comes as column-name and value pairs: ("19CW","R","14CW","T") sets 19CW to R and
        ' 14CW to T. An odd count fails on marks(i + 1).
        For i = 0 To marks.Length - 1 Step 2
            r(marks(i)) = marks(i + 1)
        Next
        ' Saves to the database, so a fresh Fill in the mark cycling test sees the row.
        t.TelnetAllDbUpdate("test")
    End Sub

    Private Shared Sub ClickItem(l As ListBox, item As String)
        ' An item not in the list gives index -1, and GetItemRectangle then throws.
        Dim rc = l.GetItemRectangle(l.Items.IndexOf(item))
        ' A left MouseDown 2 pixels inside the item's rectangle lets the list's handler pick the
        ' item by position, as a real click would.
        Raise(l, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, rc.X + 2, rc.Y + 2, 0))
    End Sub

    <Fact>
    Public Sub ClubLogPage_ListsItsStations_InThePeditionWindow()
        Dim t = OpenTelnet()
        ' ClubLog(0) is cleared, so the Contains check sees only what this feed wrote. Calls are
        ' stored with a space on each side.
        JALVOLIN.Module1.ClubLog(0) = ""
        FeedClubPage(t, ClubPage)
        Assert.Contains(" VP8PJ ", JALVOLIN.Module1.ClubLog(0))
        Dim f = P()
        f.PedList("CLUB")
        ' Both calls are listed in page order, and Label_Count shows that 2.
        Assert.Equal({"VP8PJ", "FT8XX"}, f.ListClub.Items.Cast(Of String).ToArray())
        Assert.True(f.ListClub.Visible)
        Assert.Equal("2", f.Label_Count.Text)
    End Sub

    <Fact>
    Public Sub DxpeditionPage_ListsTheStationsStillActive()
        Dim t = OpenTelnet()
        t.Ped_Parse(PedPage)
        Dim f = P()
        f.PedList("PED")
        Assert.True(f.List_PED.Visible)
        Assert.False(f.ListClub.Visible)
        ' Only the station whose end date has not passed is listed.
        Assert.Equal({"3Y0J"}, f.List_PED.Items.Cast(Of String).ToArray())
    End Sub

    <Fact>
    Public Sub SelectingAStation_ShowsItsChart_AndSearchesItOnMain()
        Dim t = OpenTelnet()
        t.Ped_Parse(PedPage)
        ' Three columns are marked, so Label_QSO must read 3 after the selection.
        PedRow(t, "3Y0J", "19CW", "R", "14CW", "T", "50PSK", "R")
        Dim f = P()
        f.PedList("PED")
        ClickItem(f.List_PED, "3Y0J")
        Assert.Equal("3Y0J", f.Label_Callsign.Text)
        Assert.Equal("R", f.T19C.Text)
        ' The unmarked 19PSK-style cell holds a blank, hence the Trim.
        Assert.Equal("", Trim(f.T19P.Text))
        Assert.Equal("T", f.T14C.Text)
        Assert.Equal("R", f.T50P.Text)
        Assert.Equal("3", f.Label_QSO.Text)
        Assert.Equal("3Y0J", Forms.Main.Text_CAL.Text)

        ' 局星取表に無い局は空の星取
        f.PedList("WANT")
        ' The list is replaced with a single call that pedStation lacks, so the chart must come up
        ' empty and the count 0.
        f.List_Pwonted.Items.Clear() : f.List_Pwonted.Items.Add("ZZ1NEW")
        ClickItem(f.List_Pwonted, "ZZ1NEW")
        Assert.Equal("", f.T14C.Text)
        Assert.Equal("0", f.Label_QSO.Text)
        Assert.Equal("ZZ1NEW", Forms.Main.Text_CAL.Text)

        ' Clicking the callsign label searches that call on Main again.
        f.Label_Callsign.Text = "3Y0J"
        ClickOn(f.Label_Callsign)
        Assert.Equal("3Y0J", Forms.Main.Text_CAL.Text)
    End Sub

    <Fact>
    Public Sub TBoxClick_CyclesBlankTR_AndSavesTheColumn()
        Dim t = OpenTelnet()
        PedRow(t, "VP8PJ", "24CW", " ", "35PSK", " ")
        Dim f = P()
        f.PedSelect("VP8PJ")
        ' Each click moves a mark from blank to T to R and back to blank. One click on T24C gives
        ' T; two clicks on T35P give R.
        ClickOn(f.T24C)
        Assert.Equal("T", f.T24C.Text)
        ClickOn(f.T35P)
        ClickOn(f.T35P)
        Assert.Equal("R", f.T35P.Text)

        ' A new dataset filled by the table adapter reads the database, not the in-memory table,
        ' which proves each click saved its column.
        Dim back As New JALVOLIN.JALVOLINDataSet
        Call New pedStationTableAdapter().Fill(back.pedStation)
        Dim r = back.pedStation.Rows.Find("VP8PJ")
        Assert.Equal("T", r("24CW"))
        Assert.Equal("R", r("35PSK"))

        ' The third click on T35P wraps from R back to a blank.
        ClickOn(f.T35P)
        Assert.Equal(" ", f.T35P.Text)
    End Sub

    <Fact>
    Public Sub ListButton_CyclesClubPedWanted_AndFontAndTopMostFollowTheChecks()
        StartProgram()
        ' Stores two space-separated calls under the Wanted key. The wanted list is expected to
        ' include the second one.
        JALVOLIN.Module1.KanEdit("JA1WNT K1WNT", "Wanted", "1", "")
        Dim f = P()
        f.PedList("CLUB")
        ' Each click advances the view from CLUB to PED to the wanted list and back to CLUB. The
        ' lists' visibility and the button captions follow each step.
        f.But_CPW.PerformClick()
        Assert.Equal("PED", f.But_CPW.Text)
        Assert.True(f.List_PED.Visible)
        f.But_CPW.PerformClick()
        Assert.Equal("W", f.But_Club.Text)
        Assert.True(f.List_Pwonted.Visible)
        Assert.Contains("K1WNT", f.List_Pwonted.Items.Cast(Of String))
        f.But_CPW.PerformClick()
        Assert.Equal("CLUB", f.But_CPW.Text)

        ' The font check applies to both lists: checked gives 14 points, unchecked gives 12.
        f.Check_Font.Checked = True
        Assert.Equal(14.0F, f.ListClub.Font.Size)
        f.Check_Font.Checked = False
        Assert.Equal(12.0F, f.List_PED.Font.Size)

        ' Check_Up sets TopMost and stores the same state as "1" or "0" under Tel_Pedition_UP.
        f.Check_Up.Checked = True
        Assert.True(f.TopMost)
        Assert.Equal("1", Kan("Tel_Pedition_UP"))
        f.Check_Up.Checked = False
        Assert.False(f.TopMost)
        Assert.Equal("0", Kan("Tel_Pedition_UP"))
    End Sub

    <Fact>
    Public Sub Hover_ShowsHelpThroughTelnet_TBoxMiddleButtonOpensIt()
        Dim t = OpenTelnet()
        Dim f = P()
        Raise(f.Check_Up, "OnMouseEnter", EventArgs.Empty)
        ' Help for a Pedition control appears in the Telnet window's Text_TelMsg, not in the
        ' Pedition window.
        Assert.Equal(f.ToolTip1.GetToolTip(f.Check_Up), t.Text_TelMsg.Text)
        Raise(f.Check_Up, "OnMouseLeave", EventArgs.Empty)
        JALVOLIN.Module1.FormOnOff(0) = "1"
        Middle(f.T50S)
        Assert.Contains(f.ToolTip1.GetToolTip(f.T50S), Forms.Tbox.Label.Text)
        Forms.Tbox.Hide()
    End Sub

End Class
