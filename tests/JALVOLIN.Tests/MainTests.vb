''' <summary>
''' Checks the main form by calling its handlers directly with Nothing arguments. Start-up must load
''' the DXCC list and set DormeLio's callsign label. CallKensaku fills the prefix, DXCC number, QTH
''' and zone. Touroku and the overwrite button store a QSO that a fresh database read must show. A
''' stored DateTime typed into the callsign box must bring the callsign back, and the settings
''' button must open DormeLio's settings group.
''' </summary>
<Collection("Program")>
Public Class MainTests

    Private ReadOnly Property M As JALVOLIN.Main
        Get
            Return Forms.Main
        End Get
    End Property

    <Fact>
    Public Sub Start_OpensMainFromDormeLio_WithTheDxccListLoaded()
        StartProgram()
        Assert.True(M.Visible)
        Assert.True(M.HAMCANBindingSource.Count > 0)
        Assert.True(Forms.DormeLio.Label_Callsign.Text <> "")
    End Sub

    <Fact>
    Public Sub CallSearch_ShowsCountryZoneAndPrefix_UnknownAndEmptyCallsOnlyReport()
        StartProgram()
        M.Text_CAL.Text = "JA1ABC"
        M.CallKensaku()
        Assert.Equal("JA", M.Text_PRE.Text)
        Assert.Equal("339", M.Text_DXno.Text)
        Assert.Equal("JAPAN", M.Text_QTH.Text)
        Assert.Equal("AS-25", M.Text_ZONE.Text)

        M.Text_CAL.Text = "QQ9QQQ"
        M.CallKensaku()
        Assert.Equal("", M.Text_PRE.Text)
        ' An unknown prefix leaves Text_PRE empty and shows a message starting with ★.
        Assert.StartsWith("★", M.Text_mainMSG.Text)

        Dim count = M.JALVOLINDataSet.HAMLOG.Count
        M.Text_CAL.Text = ""
        ' An empty callsign followed by Touroku must not add a row.
        M.CallKensaku()
        M.Touroku()
        Assert.Equal(count, M.JALVOLINDataSet.HAMLOG.Count)
    End Sub

    <Fact>
    Public Sub RegisterOverwriteAndClear_ReachTheDatabase_AndDateTimeSearchFindsTheQso()
        StartProgram()
        ' Clearing first keeps fields left by an earlier test out of this QSO.
        M.But_CLS_Click(Nothing, Nothing)
        M.Text_CAL.Text = "VK9ABC"
        M.Text_FRQ.Text = "14.025"
        M.Text_Mode.Text = "CW"
        M.CallKensaku()
        M.Touroku()
        Dim row = M.JALVOLINDataSet.HAMLOG.Select("Callsign = 'VK9ABC'")
        Assert.Single(row)
        M.Text_MEMO1.Text = "overwritten"
        M.But_Overwrite_Click(Nothing, Nothing)

        Dim saved = SavedLog().Select("Callsign = 'VK9ABC'")
        Assert.Single(saved)
        Assert.Equal("overwritten", saved(0)("MEMO1"))
        Assert.Equal("14.025", saved(0)("FRQ"))

        Dim dt = CStr(saved(0)("DateTime"))
        M.But_CLS_Click(Nothing, Nothing)
        Assert.Equal("", M.Text_CAL.Text)
        Assert.Equal("", M.Text_FRQ.Text)
        M.Text_CAL.Text = dt
        M.CallKensaku()
        Assert.Equal("VK9ABC", M.Text_CAL.Text)
    End Sub

    <Fact>
    Public Sub SettingsButton_OpensTheSettingsScreenOfDormeLio()
        StartProgram()
        M.But_Kankyou_Click(Nothing, Nothing)
        Assert.True(Forms.DormeLio.Group_Kankyou.Visible)
    End Sub

End Class
