' Calls Module1 routines directly, without form events. It covers settings written with KanEdit
' and read with KanRead, character checks and substring counting, and prefix lookup into Dt_QSO.
' It also covers frequency and callsign normalisation through ByRef arguments, and cleaning and
' storing QSL managers.
Imports JALVOLIN.Module1

<Collection("Program")>
Public Class Module1Tests

    <Fact>
    Public Sub KanEditThenKanRead_RoundTripsThroughTheDatabase_EvenWithAFilterLeft()
        UseProgramDir()
        KanEdit("640,480", "MAIN_XY", "1", "")
        ' A filter left on DormeLio's binding source and a cleared in-memory table must not hide
        ' the key, so KanRead is expected to reach the database.
        JALVOLIN.My.MyProject.Forms.DormeLio.KankyouBindingSource.Filter = "Koumoku = 'Tel_SetHP'"
        JALVOLIN.My.MyProject.Forms.DormeLio.JALVOLINDataSet.Kankyou.Clear()
        KanRead("MAIN_XY")
        Assert.Equal("640,480", KanReDt)
        KanRead("NO_SUCH_KEY")
        ' A missing key gives an empty KanReDt, not the previous value.
        Assert.Equal("", KanReDt)
        JALVOLIN.My.MyProject.Forms.DormeLio.KankyouBindingSource.Filter = ""
    End Sub

    <Fact>
    Public Sub CharacterChecks_EdgeCases()
        ' On empty input IsAllDigit returns True and IsAllDigit2 returns False; full-width digits
        ' fail IsAllDigit.
        Assert.True(IsAllDigit(""))
        Assert.False(IsAllDigit2(""))
        Assert.False(IsAllDigit("１２"))
        Assert.True(IsAllDigit2("0123"))
        Assert.True(IsAllAlphaOrDigit("JA1ABC"))
        Assert.False(IsAllAlphaOrDigit("JA1/ABC"))
        Assert.Equal(2, StrCount("14.025.0", "."))
        ' Matches do not overlap: "aa" counts twice in "aaaa", not three times.
        Assert.Equal(2, StrCount("aaaa", "aa"))
        Assert.Equal(0, StrCount("", "."))
    End Sub

    <Fact>
    Public Sub ToulPreKensaku_FindsSeededPrefix_AndMarksUnknown()
        UseProgramDir()
        ToulPreKensaku("JA1ABC")
        Assert.Equal("JA", Dt_QSO(7))
        Assert.Equal("339", Dt_QSO(8))
        ' The /7 suffix does not stop K from being found.
        ToulPreKensaku("K1ABC/7")
        Assert.Equal("K", Dt_QSO(7))
        ToulPreKensaku("QQ9ZZ")
        Assert.Equal("???", Dt_QSO(7))
        Assert.Equal("", Dt_QSO(8))
    End Sub

    <Fact>
    Public Sub FrequencyRules()
        Dim f = "14.0255"
        FrqClick(f, "14.", "CW")
        ' Digits beyond kHz become a second dot, a short value is padded to three decimals, and
        ' non-numeric text falls back to the band given.
        Assert.Equal("14.025.5", f)
        f = "7.1"
        FrqClick(f, "7.", "CW")
        Assert.Equal("7.100", f)
        f = "abc"
        FrqClick(f, "21.", "CW")
        Assert.Equal("21.", f)
        f = "144.300"
        NG_Frq(f)
        Assert.Equal(":VU FRQ", f)
        f = "14.500.0"
        NG_Frq(f)
        Assert.Equal(":OFF Band", f)
        Dim c = "TEST"
        NG_Call(c)
        Assert.Equal("NgCall", c)
    End Sub

    <Fact>
    Public Sub QslManager_IsCleanedAndStoredOncePerStation()
        UseProgramDir()
        Dim m = "w1mgr, thanks"
        ' Text after the comma is dropped and letters are upper-cased; a manager equal to the
        ' station itself becomes empty.
        QSLManager_Check(m, "VK9XX")
        Assert.Equal("W1MGR", m)
        m = "VK9XX"
        QSLManager_Check(m, "VK9XX")
        Assert.Equal("", m)
        QSLManager_up("VK9XX", "W1MGR", "JA1ABC")
        ' A second manager for the same station replaces the first, leaving one row.
        QSLManager_up("VK9XX", "K2MGR", "JA1ABC")
        Dim t As New JALVOLIN.JALVOLINDataSet.PK_QSLDataTable
        Call New JALVOLIN.JALVOLINDataSetTableAdapters.PK_QSLTableAdapter().Fill(t)
        Dim rows = t.Select("DX_NAME = 'VK9XX'")
        Assert.Single(rows)
        Assert.Equal("K2MGR", rows(0)("Manager"))
    End Sub

End Class
