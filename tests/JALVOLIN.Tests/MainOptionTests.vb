' Opens the option window from the main form and drives its buttons by name through Click. Results
' are checked in the window's message box and in the database through Saved. AddQso appends one
' row and saves at once, so each handler under test sees stored data. The tests cover invalid-data
' listing and repair, confirmed deletion, ADIF and WSJT-X import, saved screen positions, data
' clearing, the JST-to-UTC shift, and the static rule functions.
Imports System.IO
Imports JALVOLIN.JALVOLINDataSetTableAdapters

''' <summary>
''' オプション画面（MainOption）：メイン画面の「オプション」から開き、各ボタンの処理を通す。
''' </summary>
<Collection("Program")>
Public Class MainOptionTests

    ''' <summary>
    ''' Random.Next(80000) gives 0–79999, so No starts between 10000 and 89999; AddQso increments it
    ''' before each use, so the first argument of NewQso differs from run to run.
    ''' </summary>
    Private Shared No As Integer = 10000 + New Random().Next(80000)

    ''' <summary>メイン画面の「オプション」で開いたオプション画面。</summary>
    Private Shared Function Opt() As JALVOLIN.MainOption
        StartProgram()
        Forms.Main.But_Option_Click(Nothing, Nothing)
        Return Forms.MainOption
    End Function

    ''' <summary>ボタンのクリック（Name_Click）を呼ぶ。</summary>
    Private Shared Sub Click(Name As String)
        Handler(Forms.MainOption, Name & "_Click")
    End Sub

    ''' <summary>ログに１件加えて保存する（空欄は " "）。</summary>
    Private Shared Function AddQso(Cal As String, Dt As String, Mode As String, Frq As String, Optional GL As String = "PM95", Optional Hrs As String = "599") As DataRow
        No += 1
        Dim r = NewQso("24/05/01 10:00 " & No, Cal, Dt, Mode, Frq)
        ' Fixing PRE and DXCCno to JA and 339 gives every added row the same known entity.
        r("GL") = GL : r("HRS") = Hrs : r("MRS") = Hrs : r("PRE") = "JA" : r("DXCCno") = "339"
        Forms.Main.MainAllDbUpdate("test")
        Return r
    End Function

    ''' <summary>データベースに保存されているその局の交信。</summary>
    Private Shared Function Saved(Cal As String) As DataRow()
        Return SavedLog().Select("Callsign = '" & Cal & "'")
    End Function

    <Fact>
    Public Sub Open_FromMain_ShowsTheTabsOnTheInvalidDataPage()
        ' Closing the first window resets FormOnOff(13) to empty; opening again sets it to "1" and
        ' lands on the last of the 15 tabs.
        Opt().Close()
        Assert.Equal("", JALVOLIN.Module1.FormOnOff(13))
        Dim o = Opt()
        Assert.True(o.Visible)
        Assert.Equal(15, o.Tab_Option.TabPages.Count)
        Assert.Equal(14, o.Tab_Option.SelectedIndex)
        Assert.Contains("不正データチェック", o.Text_OptionMSG.Text)
        Assert.Equal("1", JALVOLIN.Module1.FormOnOff(13))
        Assert.True(o.Tab_Option.TabPages(14).Controls.Contains(o.But_Call))
        o.Tab_Option.SelectedIndex = 1
        Assert.Equal("Callsign", o.Text_F1.Text)
        Assert.NotEqual("", o.Text_W1.Text)
    End Sub

    <Fact>
    Public Sub InvalidDataChecks_ListOnlyTheBadRows()
        Dim o = Opt()
        AddQso("JA1OPT", "2024/05/01 10:00", "CW", "7.012")
        AddQso("JA1 OP", "2024/05/01 11:00", "SSB", "14.200")
        AddQso("JA2OPT", "2024/13/01 12:00", "FT8", "14.074")
        AddQso("JA3OPT", "2024/05/01 13:00", "XYZ", "21.010")
        ' PM9 has only three characters, so the GL check must list it while PM95 stays out.
        AddQso("JA4OPT", "2024/05/01 14:00", "CW", "14.025", "PM9")
        Click("But_Call")
        Assert.Contains("[JA1 OP]", o.Text_OptionMSG.Text)
        Assert.DoesNotContain("[JA1OPT]", o.Text_OptionMSG.Text)
        Click("But_Date")
        Assert.Contains("[JA2OPT]         2024/13/01 12:00", o.Text_OptionMSG.Text)
        Assert.DoesNotContain("[JA1OPT]", o.Text_OptionMSG.Text)
        Click("But_Mode")
        Assert.Contains("[XYZ]", o.Text_OptionMSG.Text)
        Assert.DoesNotContain("[JA2OPT]", o.Text_OptionMSG.Text)
        ' ＧＬ：正しいＧＬ（PM95）は一覧に出ない
        o.Check_AutoDEL.Checked = False
        Click("But_GL")
        Assert.Contains("[PM9]", o.Text_OptionMSG.Text)
        Assert.DoesNotContain("[PM95]", o.Text_OptionMSG.Text)
    End Sub

    <Fact>
    Public Sub InvalidDataFixes_AreSaved()
        Dim o = Opt()
        ' Two spaces in the date, a frequency without a dot and an RST with a space must each be
        ' repaired: 14025 becomes 14.025 and "5 9" becomes 599.
        AddQso("JA5OPT", "2024/05/01  10:00", "CW", "14025", "PM9", "5 9")
        AddQso("JA6OPT", "2024/05/01 10:00", "CW", "7025")
        AddQso("JA7OPT", "2024/05/01 10:00", "FM", "144")
        Click("But_FRQhosei")
        Click("But_RSThosei")
        Click("But_DateSPdel")
        o.Check_AutoDEL.Checked = True
        Click("But_GL")
        Dim r = Saved("JA5OPT")(0)
        Assert.Equal("14.025", r("FRQ"))
        Assert.Equal("599", r("HRS"))
        Assert.Equal("2024/05/01 10:00", r("DateTime"))
        Assert.Equal(" ", r("GL"))
        Assert.Equal("7.025", Saved("JA6OPT")(0)("FRQ"))
        ' The 144 MHz value becomes "144." rather than gaining three decimals like the HF values.
        Assert.Equal("144.", Saved("JA7OPT")(0)("FRQ"))
    End Sub

    <Fact>
    Public Sub BadCallDeleteAndDupeDelete_RemoveOnlyThoseRows_NoKeepsThem()
        Dim o = Opt()
        AddQso("JA8OPT", "2024/05/02 10:00", "CW", "7.012")
        AddQso("JA8OPT", "2024/05/02 10:00", "CW", "7.012")
        AddQso("8-OPT", "2024/05/02 11:00", "CW", "7.012")
        o.Check_Sentaku.Checked = False
        ' Answer supplies the reply to the confirmation box: No must keep the bad callsign stored,
        ' Yes must remove it.
        Using Answer(DialogResult.No)
            Click("But_Call_Del")
        End Using
        Assert.Single(Saved("8-OPT"))
        Using Answer(DialogResult.Yes)
            Click("But_Call_Del")
            ' The two JA8OPT rows are identical, so the dupe delete must keep exactly one.
            Click("But_Dupe_Delete")
        End Using
        Assert.Empty(Saved("8-OPT"))
        Assert.Single(Saved("JA8OPT"))
    End Sub

    <Fact>
    Public Sub AdifImport_FileSelectAndImport_AddsQsos_MalformedRecordGoesToInportErr()
        Dim o = Opt()
        Dim dir = JALVOLIN.Module1.JALVOLIN_MainDir
        File.Delete(Path.Combine(dir, "InportErr.TXT"))
        ' Text before <EOH> is skipped and tags match in either case. The fourth record spans two
        ' lines. The third has no date, so it goes to InportErr.TXT instead of the log.
        File.WriteAllText(Path.Combine(dir, "OPT.ADI"), "test" & vbCrLf & "<ADIF_VER:5>3.1.0 <EOH>" & vbCrLf &
            "<CALL:6>JA3ADI <QSO_DATE:8>20240601 <TIME_ON:4>0102 <BAND:3>20m <FREQ:7>14.0745 <MODE:3>FT8 <RST_SENT:3>-10 <RST_RCVD:3>-05 <GRIDSQUARE:4>PM74 <EOR>" & vbCrLf &
            "<call:6>W1ADIF <qso_date:8>20240602 <time_on:6>123456 <band:3>40m <freq:5>7.025 <mode:2>CW <dxcc:3>291 <EOR>" & vbCrLf &
            "<CALL:6>HL2ADI <TIME_ON:4>0300 <MODE:3>SSB <EOR>" & vbCrLf &
            "<CALL:6>BV3ADI <QSO_DATE:8>20240603" & vbCrLf & "<TIME_ON:4>0400 <BAND:3>15m <MODE:3>SSB <EOR>" & vbCrLf)
        o.List_Inport.SelectedItem = "その他ＡＤＩＦ"
        o.Text_File.Text = "OPT.ADI"
        Using Answer(DialogResult.Yes)
            Click("But_FileOpen")
        End Using
        Dim a = Saved("JA3ADI")(0)
        Assert.Equal("2024/06/01 01:02", a("DateTime"))
        Assert.Equal("FT8", a("Mode"))
        ' FREQ 14.0745 is stored with a second dot after the kHz part, the same form FrqClick
        ' produces for 14.0255.
        Assert.Equal("14.074.5", a("FRQ"))
        Assert.Equal("-10", a("HRS"))
        Assert.Equal("PM74", a("GL"))
        Dim w = Saved("W1ADIF")(0)
        ' TIME_ON 123456 keeps only hours and minutes.
        Assert.Equal("2024/06/02 12:34", w("DateTime"))
        Assert.Equal("7.025", w("FRQ"))
        Assert.Equal("291", w("DXCCno"))
        ' 複数行にまたがる交信：周波数が無ければバンド（15m ⇒ 21.）
        Assert.Equal("21.", Saved("BV3ADI")(0)("FRQ"))
        Assert.Empty(Saved("HL2ADI"))
        ' The error file is read back as Shift_JIS.
        Assert.Contains("HL2ADI", File.ReadAllText(Path.Combine(dir, "InportErr.TXT"), System.Text.Encoding.GetEncoding("shift_jis")))
    End Sub

    <Fact>
    Public Sub WsjtxLogImport_AddsQsos_WithTheEndTimeAndFrequencyToHundredHz()
        Dim o = Opt()
        ' Records end with LF only and use lower-case tags.
        File.WriteAllText(Path.Combine(JALVOLIN.Module1.JALVOLIN_MainDir, "wsjtx_log.adi"),
            "<call:6>JA4WSJ <gridsquare:4>PM64 <mode:3>FT8 <rst_sent:3>-08 <rst_rcvd:3>-11 <qso_date:8>20240701 <time_on:6>101500 <qso_date_off:8>20240701 <time_off:6>101600 <band:3>20m <freq:9>14.076123 <eor>" & vbLf &
            "<call:5>K1WSJ <gridsquare:4>FN42 <mode:3>FT8 <submode:3>FT4 <rst_sent:3>-15 <rst_rcvd:3>-20 <qso_date:8>20240701 <time_on:6>102000 <qso_date_off:8>20240701 <time_off:6>102100 <band:3>40m <freq:8>7.074512 <eor>" & vbLf)
        o.Text_PAT.Text = "wsjtx_log.adi"
        Click("But_PAT")
        Using Answer(DialogResult.OK)
            Click("But_Inport")
        End Using
        Dim j = Saved("JA4WSJ")(0)
        ' DateTime comes from time_off (10:16), not time_on (10:15); 14.076123 MHz is cut to
        ' hundreds of hertz as 14.076.1.
        Assert.Equal("2024/07/01 10:16", j("DateTime"))
        Assert.Equal("14.076.1", j("FRQ"))
        Assert.Equal("-08", j("HRS"))
        Assert.Equal("PM64", j("GL"))
        ' The submode FT4 replaces the mode FT8.
        Assert.Equal("FT4", Saved("K1WSJ")(0)("Mode"))
    End Sub

    <Fact>
    Public Sub ScreenPositions_AreSaved_AndUsedAtTheFormsNextStart_HiddenFormSavesNothing()
        Dim o = Opt()
        JALVOLIN.Module1.KanEdit("300", "KEY_X", "1", "")
        Click("But_KeypadLocation")
        ' With the keypad hidden, the button only asks for it to be shown and saves nothing.
        Assert.Contains("表示してから", o.Text_OptionMSG.Text)
        Forms.KeyPad.Show()
        Forms.KeyPad.Location = New Point(110, 130)
        Click("But_KeypadLocation")
        Forms.KeyPad.Close()
        ' Closing and reopening shows that the saved point is applied when the form starts.
        Forms.KeyPad.Show()
        Assert.Equal(New Point(110, 130), Forms.KeyPad.Location)
        Forms.KeyPad.Close()
        Forms.Main.Location = New Point(5, 7)
        Click("But_MainLocation")
        ' KanRead leaves its result in KanReDt.
        JALVOLIN.Module1.KanRead("MAIN_Y")
        Assert.Equal("7", JALVOLIN.Module1.KanReDt)
    End Sub

    <Fact>
    Public Sub DataInitialisation_ClearsTheQsoPartsOnly()
        Dim o = Opt()
        Dim can = Forms.Main.JALVOLINDataSet.HAMCAN.Rows.Find("HL")
        ' QSO marks, a callsign cell and an IOTA row with a callsign are saved first, so the clear
        ' buttons have QSO data to remove, while name columns such as CAN must survive.
        can("MIX") = "R" : can("C_20") = "HL1AA"
        Forms.Main.JALVOLINDataSet.IOTA.AddIOTARow("AS-007", "JAPAN", "JA1IOT", "339", "JA", " ", " ", " ", " ")
        Forms.Main.MainAllDbUpdate("test")
        AddQso("JA9OPT", "2024/05/03 10:00", "CW", "7.012")
        Using Answer(DialogResult.Yes)
            Click("But_CanDel")
            Click("But_IotaDel")
            Click("But_QsoDel")
        End Using
        Dim back As New JALVOLIN.JALVOLINDataSet
        Call New HAMCANTableAdapter().Fill(back.HAMCAN)
        Call New IOTATableAdapter().Fill(back.IOTA)
        Dim hl = back.HAMCAN.Rows.Find("HL")
        Assert.Equal(" ", hl("MIX")) : Assert.Equal(" ", hl("C_20"))
        Assert.Equal("REPUBLIC OF KOREA", hl("CAN"))
        Assert.Equal(" ", back.IOTA.Rows.Find("AS-007")("CAL"))
        Assert.Equal("JAPAN", back.IOTA.Rows.Find("AS-007")("CAN"))
        Assert.Empty(Saved("JA9OPT"))
        ' Besides the stored rows, the in-memory HAMLOG table must end up empty.
        Assert.Equal(0, Forms.Main.JALVOLINDataSet.HAMLOG.Count)
    End Sub

    <Fact>
    Public Sub JstToUtc_MovesValidDatesInThePeriodBackNineHours()
        Dim o = Opt()
        ' Subtracting nine hours from 08:00 crosses midnight and the month end, giving 2024/04/30
        ' 23:00; an invalid date, or a date without a time, gives an empty string.
        Assert.Equal("2024/04/30 23:00", JALVOLIN.MainOption.JstToUtc("2024/05/01 08:00"))
        Assert.Equal("", JALVOLIN.MainOption.JstToUtc("2024/13/01 08:00"))
        Assert.Equal("", JALVOLIN.MainOption.JstToUtc("2024/05/01"))
        AddQso("JA1JST", "2024/06/10 08:30", "CW", "7.012")
        AddQso("JA2JST", "2024/06/20 08:30", "CW", "7.012")
        ' Start and end are the same day, so only the 2024/06/10 QSO moves and the 06/20 one keeps
        ' its time.
        o.Text_DateStart.Text = "2024/06/10" : o.Text_DateEnd.Text = "2024/06/10"
        Using Answer(DialogResult.Yes)
            Click("Butt_JstToUtc")
        End Using
        Assert.Equal("2024/06/09 23:30", Saved("JA1JST")(0)("DateTime"))
        Assert.Equal("2024/06/20 08:30", Saved("JA2JST")(0)("DateTime"))
    End Sub

    <Fact>
    Public Sub Rules_Mode_Date_Call_Locator()
        Assert.True(JALVOLIN.MainOption.ModeOK("FT8"))
        Assert.True(JALVOLIN.MainOption.ModeOK("ssb"))
        Assert.True(JALVOLIN.MainOption.ModeOK("RTTY"))
        Assert.False(JALVOLIN.MainOption.ModeOK("XYZ"))
        Assert.False(JALVOLIN.MainOption.ModeOK(" "))
        Assert.True(JALVOLIN.MainOption.HizukeOK("2024/02/29 23:59"))
        ' 2023 is not a leap year, so 29 February fails; two spaces before the time also fail.
        Assert.False(JALVOLIN.MainOption.HizukeOK("2023/02/29 23:59"))
        Assert.False(JALVOLIN.MainOption.HizukeOK("2024/05/01  10:00"))
        Assert.True(JALVOLIN.MainOption.CallNG("JA1 AB"))
        ' A slash alone does not make a call bad, but a space does.
        Assert.False(JALVOLIN.MainOption.CallNG("JD1/JA1ABC"))
        Dim la, lo As Double
        ' GlIchi returns the position through its ByRef arguments: PM95 gives longitude 120+18+1 =
        ' 139 and latitude 30+5+0.5 = 35.5, which is the centre of the square.
        Assert.True(JALVOLIN.MainOption.GlIchi("PM95", la, lo))
        Assert.Equal(35.5, la) : Assert.Equal(139, lo)
        Assert.False(JALVOLIN.MainOption.GlIchi("PM9", la, lo))
    End Sub

    <Fact>
    Public Sub BeamInput_ComputesDistanceAndHeadingFromTheOwnLocator()
        Dim o = Opt()
        Dim hl = Forms.Main.JALVOLINDataSet.HAMCAN.Rows.Find("HL")
        ' KM and Beam are zeroed so the asserts see values the button wrote; LP is the short-path
        ' heading turned 180 degrees, 285 − 180 = 105.
        hl("KM") = "0" : hl("Beam") = "0"
        Click("But_Beem_Input")
        Assert.Equal("1095", hl("KM"))
        Assert.Equal("285", hl("Beam"))
        Assert.Equal("105", hl("LP"))
    End Sub

End Class
