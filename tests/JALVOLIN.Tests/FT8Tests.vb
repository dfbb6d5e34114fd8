' Checks the FT8 screen by invoking its handlers by name through Handler, after F makes sure the
' window is shown. The RR73 search reads an ALL.TXT written into the program directory. It takes
' the file path from the Telnet form's combo box and the station filter from But_CalDel's text.
' Clicking the decode display copies a callsign or grid to the main form. The wanted-prefix button
' passes editing to FreeBox, and the result ends up both in the WantedPre setting and in
' k_WantedPre.
Imports System.IO

''' <summary>
''' ＦＴ８画面：表示のクリックでメイン画面へ、ALL.TXT の RR73 検索、ウォンテットの登録（FreeBox）。
''' </summary>
<Collection("Program")>
Public Class FT8Tests

    ''' <summary>ＦＴ８画面を開く。</summary>
    Private Shared Function F() As JALVOLIN.FT8
        OpenTelnet()
        If Not Forms.FT8.Visible Then Forms.FT8.Show()
        ' DoEvents lets the newly shown form handle pending window messages before handlers are
        ' called.
        Application.DoEvents()
        Return Forms.FT8
    End Function

    <Fact>
    Public Sub Rr73Search_ListsTheMatchingLinesOfAllTxt_NewestFirst()
        Dim ft = F()
        Dim all = Path.Combine(UseProgramDir(), "ALL.TXT")
        File.WriteAllLines(all, {"240101_000000  14.074 Rx FT8    -10  0.1 1500 CQ VK9XX QH30",
                                 "240101_000015  14.074 Rx FT8    -08  0.1 1500 JA1ABC VK9XX R-08",
                                 "240101_000030  14.074 Rx FT8    -09  0.1 1500 JA1ABC VK9XX RR73",
                                 "240101_000045  14.074 Rx FT8    -12  0.1 1800 K1ABC ZL2XX RR73"})
        Forms.Telnet.Combo_KenFile.Text = all
        ' With this text instead of a callsign, lines from any station are listed, and CQ lines
        ' are left out.
        ft.But_CalDel.Text = "検索局"
        Handler(ft, "But_cal_chk_Click")
        Dim shown = ft.Text_HelpBox.Text
        Assert.Contains("ZL2XX RR73", shown)
        Assert.Contains("VK9XX R-08", shown)
        Assert.DoesNotContain("CQ VK9XX", shown)
        ' Newest first: the 00:00:45 line must come before the 00:00:30 line.
        Assert.True(shown.IndexOf("ZL2XX") < shown.IndexOf("VK9XX RR73"))

        ' 局を指定するとその局の行のみ
        ft.But_CalDel.Text = "VK9XX"
        Handler(ft, "But_cal_chk_Click")
        Assert.DoesNotContain("ZL2XX", ft.Text_HelpBox.Text)
        Assert.Contains("VK9XX RR73", ft.Text_HelpBox.Text)
    End Sub

    <Fact>
    Public Sub Rr73Search_WithoutTheFile_SaysWhereToSetIt()
        Dim ft = F()
        JALVOLIN.Module1.FormOnOff(0) = "1"
        Forms.Telnet.Combo_KenFile.Text = Path.Combine(UseProgramDir(), "NONE_ALL.TXT")
        Handler(ft, "But_cal_chk_Click")
        Assert.Contains("見つかりませんでした", Forms.Tbox.Label.Text)
        Forms.Tbox.Hide()
    End Sub

    <Fact>
    Public Sub ClickOnTheDecodeDisplay_CopiesTheCallOrTheGridToMain()
        Dim ft = F()
        ft.Text_DispData.Text = "=== Time = 45 : 00 ===" & vbCrLf & "CQ JA1XYZ PM95                      " & vbCrLf
        ' The caret picks the word: the first line plus CRLF takes 24 characters, so position 30
        ' falls inside JA1XYZ (27–32) and 36 inside PM95 (34–37).
        ft.Text_DispData.SelectionStart = 30 : ft.Text_DispData.SelectionLength = 0
        Handler(ft, "Text_DispData_Click")
        Assert.Equal("JA1XYZ", Forms.Main.Text_CAL.Text)

        ft.Text_DispData.SelectionStart = 36 : ft.Text_DispData.SelectionLength = 0
        Handler(ft, "Text_DispData_Click")
        Assert.Equal("PM95", Forms.Main.Text_GL.Text)
        ' 強制入力の印は検索が受け取って消す（残るとオプション画面の Load が wsjtx.log を読みに行く）
        Assert.Equal("", JALVOLIN.Module1.KyouyuDT(1))
        ' クリックが残すグリッドの抽出を戻す
        Forms.Main.HAMLOGBindingSource.RemoveFilter()
    End Sub

    <Fact>
    Public Sub WantedPrefixes_AreSavedThroughFreeBox_WithoutSymbols_ExitSavesNothing()
        Dim ft = F()
        Handler(ft, "But_WantedPre_Click")
        Dim fb = Forms.FreeBox
        Assert.True(fb.Visible)
        Assert.Equal("WantedPre", fb.Label_Job.Text)
        ' Commas and the exclamation mark are dropped, letters are upper-cased, and each prefix is
        ' followed by one space, giving "VK9 3Y0 P5 ".
        fb.Text_Data.Text = "VK9, 3Y0! p5"
        fb.But_Touroku.PerformClick()
        Assert.Equal("VK9 3Y0 P5 ", UCase(Kan("WantedPre")))
        Assert.Equal("VK9 3Y0 P5 ", JALVOLIN.Module1.k_WantedPre)
        Assert.True(fb.IsDisposed OrElse Not fb.Visible)

        Handler(ft, "But_WantedPre_Click")
        Dim fb2 = Forms.FreeBox
        fb2.Text_Data.Text = "ZZ"
        ' Exit must keep the earlier value, so ZZ never reaches the setting.
        ClickOn(fb2.But_Exit)
        Assert.Equal("VK9 3Y0 P5 ", UCase(Kan("WantedPre")))
        Assert.True(fb2.IsDisposed OrElse Not fb2.Visible)
    End Sub

End Class
