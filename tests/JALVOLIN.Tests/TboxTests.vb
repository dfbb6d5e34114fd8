' Tests the Tbox message window, the Msg notice window and the Web window. Msg1 stays hidden until
' FormOnOff(0) and FormOnOff(2) are set. Msg places its buttons, combo box and text box from
' comma-separated x,y,width,text[,target] parameters, and each control's action closes the window.
' Pbar shows a progress window, and Web checks its arguments before navigating. Shown messages are
' also written into Main's Text_mainMSG, which several asserts read.
Imports System.IO
Imports System.Linq
Imports JALVOLIN.Module1

''' <summary>
''' メッセージ画面（Tbox）、お知らせ画面（Msg）、ウェブ画面（Web）：開始画面が FormOnOff を設定した後に
''' 表示されること、ボタン・コンボ・テキストの配置と行き先、進捗バー。
''' </summary>
<Collection("Program")>
Public Class TboxTests

    Private Shared Function ErrLogLength() As Long
        Dim f = Path.Combine(UseProgramDir(), "ErrLog.TXT")
        ' Returns 0 when ErrLog.TXT is missing, so an unchanged length means no error entry was
        ' written.
        Return If(File.Exists(f), New FileInfo(f).Length, 0)
    End Function

    <Fact>
    Public Sub Msg1AndMsgCK_ShowOnlyOnceTheStartHasSetFormOnOff_SizedToTheText_AndAClickCloses()
        StartProgram()
        Dim keep0 = FormOnOff(0), keep2 = FormOnOff(2)
        FormOnOff(0) = "" : FormOnOff(2) = ""
        Forms.Tbox.Msg1("表示されないメッセージ")
        Assert.False(Forms.Tbox.Visible)
        ' Restores both flags, so the messages below and later tests can show.
        FormOnOff(0) = keep0 : FormOnOff(2) = keep2

        Dim t = Forms.Tbox
        t.Msg1("試験のメッセージ" & vbCrLf & "二行目")
        Assert.True(t.Visible)
        Assert.StartsWith("試験のメッセージ", t.Label.Text)
        ' The window height is sized to the text: no shorter than the label and no taller than
        ' 200.
        Assert.InRange(t.ClientSize.Height, t.Label.Height, 200)
        Assert.StartsWith("Msg1 試験のメッセージ", Forms.Main.Text_mainMSG.Text)
        ClickOn(t.Label)
        Assert.False(t.Visible)

        t = Forms.Tbox
        t.MsgCK("重要なお知らせ")
        Assert.EndsWith("上記は重要メッセージです。この画面の終了は閉じるボタンです。", t.Label.Text)
        t.Close()
    End Sub

    <Fact>
    Public Sub Pbar_ShowsTheProgressBarWindowForTheJob()
        StartProgram()
        Dim t = Forms.Tbox
        t.Pbar("デュープチェック")
        Assert.True(t.Visible)
        Assert.True(t.Enabled)
        Assert.True(t.P_Bar.Visible)
        Assert.StartsWith("デュープチェック　の進捗状況", t.Text)
        t.P_Bar.Maximum = 5
        t.P_Bar.Value = 5
        t.Close()
    End Sub

    <Fact>
    Public Sub Msg_PlacesButtonComboAndTextFromTheirParameters_AndTheirTasksClose()
        StartProgram()
        Dim t = Forms.Tbox
        ' "16,74,184,コピー" means x 16, y 74, width 184 and caption コピー, with "Copy" as its action.
        ' The empty strings leave But2 and the other controls hidden.
        t.Msg("説明の画面", "16,74,184,コピー", "Copy", "", "", "256,74,194,ページ選択,MainMenu", "256,119,210,Main")
        Assert.True(t.But1.Visible)
        Assert.Equal(New Point(16, 74), t.But1.Location)
        Assert.Equal("コピー", t.But1.Text)
        Assert.False(t.But2.Visible)
        Assert.True(t.Combo1.Visible)
        Assert.Equal("ページ選択", t.Combo1.Text)
        ' The MainMenu target fills 20 items, each starting with a two-digit number from 1 to 20.
        Assert.Equal(20, t.Combo1.Items.Count)
        Assert.All(t.Combo1.Items.Cast(Of String)(), Sub(i) Assert.InRange(CInt(Mid(i, 1, 2)), 1, 20))
        Assert.True(t.Text1.Visible)
        Assert.Equal("Main", t.Text1.Text)

        ' コピー：表示中の説明を MSG.TXT へ書いて閉じる
        t.But1.PerformClick()
        Assert.StartsWith("説明の画面", File.ReadAllText(Path.Combine(UseProgramDir(), "MSG.TXT"), Text.Encoding.GetEncoding("shift_jis")))
        Assert.False(t.Visible)

        ' テキスト欄の行き先「Main」はエラーなしで閉じる
        Dim errs = ErrLogLength()
        t = Forms.Tbox
        t.Msg("説明の画面", "", "", "", "", "", "256,119,210,Main")
        ClickOn(t.Text1)
        Assert.False(t.Visible)
        ' The error log length is unchanged, which shows that the Main target closed without
        ' writing an error.
        Assert.Equal(errs, ErrLogLength())
    End Sub

    <Fact>
    Public Sub MsgForm_OpensWithItsIcon_ShowsTheTextNewestFirstInMain_AndClsHidesIt()
        StartProgram()
        Dim m = Forms.Msg
        m.Txt("お知らせ" & vbCrLf & vbCrLf & "二行目")
        Assert.True(m.Visible)
        Assert.NotNull(m.Icon)
        Assert.Equal("お知らせ" & vbCrLf & vbCrLf & "二行目", m.Label.Text)
        ' Main starts with the newest text, and there the blank line between the two lines is
        ' dropped.
        Assert.StartsWith("お知らせ" & vbCrLf & "二行目" & vbCrLf, Forms.Main.Text_mainMSG.Text)
        m.CLS()
        Assert.False(m.Visible)
    End Sub

    <Fact>
    Public Sub Web_ChecksTheAddressBeforeNavigating_OnlyToThisMachineHere()
        StartProgram()
        Dim w = Forms.Web
        w.Show()
        w.x("", "JA1ABC")
        Assert.StartsWith("Msg1 ［ａｄｄｒｅｓｓ］または［コールサイン］が指定されていません", Forms.Main.Text_mainMSG.Text)
        w.x("eqsl", "JA1ABC")
        Assert.StartsWith("Msg1 ｅＱＳＬ．ＣＣへの送信に失敗しました。" & vbCrLf & "コールサイン＝［ JA1ABC ］", Forms.Main.Text_mainMSG.Text)
        Dim before = Forms.Main.Text_mainMSG.Text
        ' The loopback address at port 9 gets past the checks, so no message is added and
        ' Text_mainMSG is unchanged.
        w.x("http://127.0.0.1:9/", "JA1ABC")
        Assert.Equal(before, Forms.Main.Text_mainMSG.Text)
        w.Close()
        Forms.Tbox.Close()
    End Sub

End Class
