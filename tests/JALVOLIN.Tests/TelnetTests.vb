' Connects the Telnet window to a loopback TcpListener acting as a DX cluster, then checks spot
' receipt, storage in TelNet, band and mode filtering, click-through to Main, the Bye on close and
' the line parser's rules. The listener, the accepted client, the reader and the connected form
' are Shared. This lets later tests reuse one connection while the same Telnet form stays open.
' Cluster must run before Send. Each test instance switches the thread culture to ja-JP in its
' constructor, and Dispose restores the culture and the 非接続 setting.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

''' <summary>
''' テルネット画面：テストの TcpListener（127.0.0.1）を DX クラスターとして接続し、
''' スポットの受信・登録・抽出・クリック・終了と、受信行の解析規則を確かめる。
''' </summary>
<Collection("Program")>
Public Class TelnetTests
    Implements IDisposable

    ''' <summary>
    ''' Port 0 lets the system choose a free port. That port is then read from LocalEndpoint to
    ''' build the host text.
    ''' </summary>
    Private Shared listener As TcpListener
    Private Shared server As TcpClient
    Private Shared reader As StreamReader
    Private Shared connected As JALVOLIN.Telnet
    ''' <summary>
    ''' The first line the program sends after connecting. The receive test expects it to start with
    ''' UsData(0).
    ''' </summary>
    Private Shared login As String

    ' 取込時刻（addTime "yy/MM/dd HH:mm:ss.fff"）の読み取りは日本の日付書式（yyyy/MM/dd）を前提にするため、
    ' テルネットのテストは日本語カルチャーで動かす（プログラムは LANG=ja_JP.UTF-8 で起動する）。
    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        ' xUnit creates a new instance for each test, so every test runs with ja-JP and Dispose
        ' restores the old culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ja-JP")
    End Sub

    ''' <summary>他のテストがテルネット画面を開いても Load が Web 取込をしないよう、非接続へ戻す。</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = culture
        Forms.Main.Combo_telnet.Text = "非接続"
    End Sub

    Private ReadOnly Property T As JALVOLIN.Telnet
        Get
            Return Forms.Telnet
        End Get
    End Property

    ''' <summary>テルネット画面を開き（Load は非接続のまま）、テストのクラスターへ接続する。閉じた後は新しい画面で接続し直す。</summary>
    Private Sub Cluster()
        StartProgram()
        If listener Is Nothing Then
            listener = New TcpListener(IPAddress.Loopback, 0)
            listener.Start()
        End If
        Dim host = "127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port
        ' When the form that connected is still open and undisposed, only the host text is reset
        ' and TelRefresh runs, with no new connection.
        If connected IsNot Nothing AndAlso connected Is T AndAlso Not connected.IsDisposed Then
            Forms.Main.Combo_telnet.Text = host
            T.TelRefresh()
            Return
        End If
        ' 非接続 is set before Show, so Load does not connect; the host is set only afterwards for
        ' Combo_telnet_OPEN.
        Forms.Main.Combo_telnet.Text = "非接続"
        T.Show()
        Forms.Main.Combo_telnet.Text = host
        T.Combo_telnet_OPEN()
        ' AcceptTcpClient blocks until the form connects. The five-second ReceiveTimeout stops the
        ' later ReadLine calls from hanging forever.
        server = listener.AcceptTcpClient()
        server.ReceiveTimeout = 5000
        reader = New StreamReader(server.GetStream(), Text.Encoding.ASCII)
        login = reader.ReadLine()
        connected = T
    End Sub

    ''' <summary>クラスターとして行を送り、画面の受信タイマー（1 秒毎）が読み終えるまで待つ。</summary>
    Private Sub Send(ParamArray lines() As String)
        ' The lines are joined and ended with CRLF, so the last line is complete too.
        Dim b = Text.Encoding.ASCII.GetBytes(String.Join(vbCrLf, lines) & vbCrLf)
        server.GetStream().Write(b, 0, b.Length)
        ' Pumping messages for 2.5 seconds lets the one-second receive timer fire at least twice.
        Dim until = Now.AddMilliseconds(2500)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>クラスターの行（"DX de " 1-6、送信者 7-16、周波数 17-24、コール 27-39、メッセージ 40-69、時刻 71-75）。</summary>
    Private Shared Function Spot(spotter As String, frq As String, dxCall As String, memo As String, utc As String) As String
        ' A spotter longer than 9 characters or a call longer than 13 is not cut off, so every
        ' later column would shift.
        Return "DX de " & (spotter & ":").PadRight(10) & frq.PadLeft(8) & "  " & dxCall.PadRight(13) & memo.PadRight(30) & " " & utc
    End Function

    Private Function Rows(dxCall As String) As DataRow()
        Return T.JALVOLINDataSet.TelNet.Select("Dx_Call = '" & dxCall & "'")
    End Function

    <Fact>
    Public Sub Receive_ShowsTheSpot_AndStoresItInTelNet()
        Cluster()
        Assert.StartsWith(JALVOLIN.Module1.UsData(0), login)
        Send(Spot("JA1ABC", "14025.0", "VK9XX", "CW UP 2", "1234Z"))
        Assert.Contains("VK9XX", T.Text_Indication.Text)
        Assert.Contains(T.TelNetDataGridView.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(4).Value) = "VK9XX")

        Dim back As New JALVOLIN.JALVOLINDataSet
        Call New JALVOLIN.JALVOLINDataSetTableAdapters.TelNetTableAdapter().Fill(back.TelNet)
        Dim saved = back.TelNet.Select("Dx_Call = 'VK9XX'")
        Assert.Single(saved)
        ' The 14025.0 kHz spot is stored as 14.025.0. The spotter's call is kept in T_call, and
        ' its JA region is kept in Memo.
        Assert.Equal("14.025.0", saved(0)("Frequency"))
        Assert.Equal("CW", saved(0)("Mode"))
        Assert.Equal("CW UP 2", saved(0)("Message"))
        Assert.Equal("1234", saved(0)("UpTime"))
        Assert.Equal("VK", saved(0)("Prefix"))
        Assert.Equal("JA1ABC", saved(0)("T_call"))
        Assert.Equal("JA", saved(0)("Memo"))
        Assert.Equal("TELNET_", saved(0)("Yobi"))
    End Sub

    <Fact>
    Public Sub BandButtonAndModeFilter_NarrowTheList()
        Cluster()
        Send(Spot("JA1ABC", "14023.0", "VK9BA", "", "1301Z"),
             Spot("JA1ABC", "7074.0", "HL1BB", "FT8", "1302Z"),
             Spot("JA1ABC", "14074.0", "HL2BC", "FT8", "1303Z"))
        ' The 20 m button keeps the two 14 MHz spots and drops the 7074.0 spot.
        T.But_20.PerformClick()
        Assert.Contains("VK9BA", T.Text_Indication.Text)
        Assert.Contains("HL2BC", T.Text_Indication.Text)
        Assert.DoesNotContain("HL1BB", T.Text_Indication.Text)
        ' CW then also drops the FT8 spot.
        T.But_CW.PerformClick()
        Assert.Contains("VK9BA", T.Text_Indication.Text)
        Assert.DoesNotContain("HL2BC", T.Text_Indication.Text)
    End Sub

    <Fact>
    Public Sub SpotClick_FillsMainsWorkFields_AndSearchesTheCall()
        Cluster()
        Send(Spot("JA3ZZZ", "3525.0", "P5ABC", "CW", "1238Z"))
        Dim g = T.TelNetDataGridView
        Dim i = g.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(4).Value) = "P5ABC").Index
        g.CurrentCell = g(4, i)
        ' OnCellClick is protected, so it is invoked by reflection on column 4, the call column,
        ' of the spot's row.
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(g, {New DataGridViewCellEventArgs(4, i)})
        Assert.Equal("P5ABC", Forms.Main.Text_CAL.Text)
        Assert.Equal("3.525.0", Forms.Main.Text_FRQ.Text)
        Assert.Equal("CW", Forms.Main.Text_Mode.Text)
        Assert.Equal("P5", Forms.Main.Text_PRE.Text)
        Assert.Equal("344", Forms.Main.Text_DXno.Text)
        Assert.Contains("P5ABC", T.Text_Indication.Text)
        Assert.DoesNotContain("VK9XX", T.Text_Indication.Text)

        ' 表示欄の行をクリックしても同じく取り込んで検索する
        Forms.Main.But_CLS_Click(Nothing, Nothing)
        ' Putting the caret on the call makes the click on the text field pick that line.
        T.Text_Indication.SelectionStart = T.Text_Indication.Text.IndexOf("P5ABC")
        ClickOn(T.Text_Indication)
        Assert.Equal("P5ABC", Forms.Main.Text_CAL.Text)
        Assert.Equal("3.525.0", Forms.Main.Text_FRQ.Text)
        Assert.Equal("344", Forms.Main.Text_DXno.Text)
    End Sub

    <Fact>
    Public Sub Close_SendsByeToTheCluster()
        Cluster()
        T.Close()
        ' Lines are read until Bye. A Nothing here means the stream ended without it.
        Dim got As String = reader.ReadLine()
        Do While got IsNot Nothing AndAlso got <> "Bye"
            got = reader.ReadLine()
        Loop
        Assert.Equal("Bye", got)
        Assert.Equal("", JALVOLIN.Module1.FormOnOff(8))
        ' Nothing from ReadLine means the program closed its end of the connection.
        Assert.Null(reader.ReadLine())
    End Sub

    '==================== 受信行の解析規則 ====================

    <Fact>
    Public Sub Parser_ReadsTheColumns_AndFindsBandAndModeFromTheFrequency()
        Cluster()
        Send(Spot("JH1AAA-#", "21295.0", "HL3AA", "59 tnx", "1401Z"),
             Spot("W1AW", "7074.0", "HL3AB", "", "1402Z"),
             Spot("W1AW", "28074.0", "HL3AC", "RTTY", "1403Z"),
             Spot("W1AW", "144300.0", "HL3AD", "", "1404Z"))
        Dim a = Rows("HL3AA")(0)
        ' Spotter JH1AAA-# is stored without its -# suffix, the message is uppercased, and 21295.0
        ' gives SSB.
        Assert.Equal("21.295.0", a("Frequency"))
        Assert.Equal("SSB", a("Mode"))
        Assert.Equal("59 TNX", a("Message"))
        Assert.Equal("1401", a("UpTime"))
        Assert.Equal("JH1AAA", a("T_call"))
        Assert.Equal("JA", a("Memo"))
        Dim b = Rows("HL3AB")(0)
        Assert.Equal("7.074.0", b("Frequency"))
        Assert.Equal("FT8", b("Mode"))
        Assert.Equal("DX", b("Memo"))
        Assert.Equal("RTTY", Rows("HL3AC")(0)("Mode"))
        ' The 144300.0 spot is not stored; its line is reported with :VU FRQ instead.
        Assert.Empty(Rows("HL3AD"))
        Assert.Contains("HL3AD", T.Text_TelnetMSG.Text.Split({vbCrLf}, StringSplitOptions.None).First(Function(l) l.EndsWith(":VU FRQ")))
    End Sub

    <Fact>
    Public Sub Parser_RejectsMalformedLinesDupesUnknownPrefixesAndBadCalls()
        Cluster()
        Dim twice = Spot("JA1ABC", "18100.0", "HL4AA", "FT8", "1501Z")
        ' One line with no frequency, one spot sent twice, one call with an unknown prefix and one
        ' bad call.
        Send("DX de JA1ABC:  this line is broken and has no frequency", twice, twice,
             Spot("JA1ABC", "14025.0", "3D2AB", "", "1502Z"),
             Spot("JA1ABC", "14025.0", "JA", "", "1503Z"))
        Dim msg = T.Text_TelnetMSG.Text
        Assert.Contains("this line is broken and has no frequency :VU FRQ.", msg)
        Assert.Single(Rows("HL4AA"))
        ' A duplicate is reported as the call left-justified in 13 characters, the frequency
        ' right-justified in 9, then the time and :Dupe.
        Assert.Contains(LSet("HL4AA", 13) & RSet("18.100.0", 9) & " 1501 :Dupe", msg)
        Assert.Empty(Rows("3D2AB"))
        Assert.Contains(":PRE ? (Call=3D2AB", msg)
        Assert.Empty(Rows("JA"))
        Assert.Contains(":NgCall", msg)
    End Sub

    <Fact>
    Public Sub NewCountrySpot_IsMarked_AWorkedCountryIsNot()
        Cluster()
        Send(Spot("JA1ABC", "14025.0", "BV1AA", "", "1601Z"))
        Assert.Contains("[=MIX=]", CStr(Rows("BV1AA")(0)("QSOetc")))
        Assert.Contains(T.Text_Indication.Text.Split({vbCrLf}, StringSplitOptions.None), Function(l) l.Contains("BV1AA") AndAlso l.Contains("･BV"))

        ' ＤＸＣＣ表の MIX 欄が「R」（交信・受領済）の国はニューではない
        Dim f = T.HAMCANBindingSource.Find("DXCCno", "386")
        Dim before = T.HAMCANDataGridView.Item(9, f).Value
        T.HAMCANDataGridView.Item(9, f).Value = "R"
        Try
            Send(Spot("JA1ABC", "14025.0", "BV1AB", "", "1602Z"))
            Assert.DoesNotContain("[=MIX=]", CStr(Rows("BV1AB")(0)("QSOetc")))
        Finally
            T.HAMCANDataGridView.Item(9, f).Value = before
        End Try
    End Sub

End Class
