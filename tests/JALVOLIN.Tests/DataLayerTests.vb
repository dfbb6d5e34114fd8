' Tests the data layer against a freshly created SQLite database. One test fills every table
' adapter from the seed rows, one inserts and updates a HAMCAN row through positional overloads,
' and one writes added, changed and deleted rows back with TableAdapterManager.UpdateAll. Each
' test first calls NewMainDir. The Collection attribute puts the class in the xUnit collection
' named Program, so its tests do not run in parallel with other classes in that collection.
Imports System.IO
Imports System.Linq
Imports JALVOLIN.JALVOLINDataSetTableAdapters

<Collection("Program")>
Public Class DataLayerTests

    Private Shared Function Call_(ta As Object, name As String, args As Object()) As Integer
        ' Takes the first public method with this name and argument count, so overloads that
        ' differ only in parameter types are not told apart; the boxed result is read as the
        ' affected-row count.
        Dim m = ta.GetType().GetMethods().First(Function(x) x.Name = name AndAlso x.GetParameters().Length = args.Length)
        Return CInt(m.Invoke(ta, args))
    End Function

    <Fact>
    Public Sub FreshDatabase_FillsEveryTableWithTheSeedRows()
        Dim dir = NewMainDir()
        Dim ds As New JALVOLINDataSet
        Call New HAMCANTableAdapter().Fill(ds.HAMCAN)
        Call New HAMJCCTableAdapter().Fill(ds.HAMJCC)
        Call New HAMLOGTableAdapter().Fill(ds.HAMLOG)
        Call New HAMXCTableAdapter().Fill(ds.HAMXC)
        Call New IOTATableAdapter().Fill(ds.IOTA)
        Call New KankyouTableAdapter().Fill(ds.Kankyou)
        Call New NenHamCanTableAdapter().Fill(ds.NenHamCan)
        Call New pedStationTableAdapter().Fill(ds.pedStation)
        Call New PK_QSLTableAdapter().Fill(ds.PK_QSL)
        Call New TelNetTableAdapter().Fill(ds.TelNet)
        Assert.True(File.Exists(Path.Combine(dir, "JALVOLIN.sqlite")))
        Assert.Equal("339", ds.HAMCAN.FindByPRE("ja").DXCCno)
        Assert.Equal("127.0.0.1:7300", ds.Kankyou.Select("Koumoku = 'Tel_SetHP'")(0)("KanData"))
        Assert.Equal(0, ds.HAMLOG.Count)
    End Sub

    <Fact>
    Public Sub HamcanInsertAndPositionalUpdate_ComeBackThroughFill()
        NewMainDir()
        Dim ta As New HAMCANTableAdapter
        ' Bounds 0 to 58 give 59 elements, one per HAMCAN column, and each starts as an empty
        ' string.
        Dim row(58) As Object
        For i = 0 To 58 : row(i) = "" : Next
        row(0) = "ZZ9" : row(1) = "999" : row(3) = "TEST LAND"
        Assert.Equal(1, Call_(ta, "Insert", row))

        ' Clone gives a separate array, so row keeps the original values that Update compares
        ' against.
        Dim changed = CType(row.Clone(), Object())
        changed(3) = "NEW LAND"
        ' 117-argument overload of the first commit: the new values from DXCCno on, then the 59 originals
        Dim args = changed.Skip(1).Concat(row).ToArray()
        Assert.Equal(1, Call_(ta, "Update", args))
        Dim ds As New JALVOLINDataSet
        ta.Fill(ds.HAMCAN)
        ' The row inserted as "ZZ9" is found with "zz9", and "ja" above finds the seed row, so
        ' these lookups pass lowercase keys for uppercase prefixes.
        Assert.Equal("NEW LAND", ds.HAMCAN.FindByPRE("zz9").CAN)
        ' the same originals again are stale now: no row matches
        Assert.Equal(0, Call_(ta, "Update", args))
    End Sub

    <Fact>
    Public Sub UpdateAll_WritesAddedChangedAndDeletedRows_TelNetWithoutKey()
        NewMainDir()
        Dim ds As New JALVOLINDataSet
        Dim mgr As New TableAdapterManager With {
            .HAMCANTableAdapter = New HAMCANTableAdapter, .KankyouTableAdapter = New KankyouTableAdapter,
            .TelNetTableAdapter = New TelNetTableAdapter, .HAMLOGTableAdapter = New HAMLOGTableAdapter}
        mgr.HAMCANTableAdapter.Fill(ds.HAMCAN)
        mgr.KankyouTableAdapter.Fill(ds.Kankyou)
        mgr.TelNetTableAdapter.Fill(ds.TelNet)
        ' Both rows get identical values, so the later delete shows whether one keyless delete
        ' removes one row or both.
        For i = 1 To 2
            Dim t = ds.TelNet.NewTelNetRow()
            t("addTime") = "2026/12/14 10:00:00" : t("Dx_Call") = "VK9XX"
            ds.TelNet.AddTelNetRow(t)
        Next
        ds.Kankyou.Select("Koumoku = 'Tel_SetHP'")(0)("KanData") = "127.0.0.1:7301"
        Dim count = ds.HAMCAN.Count
        ds.HAMCAN.FindByPRE("JA").Delete()
        Assert.True(mgr.UpdateAll(ds) > 0)
        ' A positive count plus no pending changes shows that UpdateAll wrote all three kinds of
        ' change and accepted them in the DataSet.
        Assert.False(ds.HasChanges)

        ds.TelNet(0).Delete()
        mgr.UpdateAll(ds)
        Dim back As New JALVOLINDataSet
        Call New HAMCANTableAdapter().Fill(back.HAMCAN)
        Call New KankyouTableAdapter().Fill(back.Kankyou)
        Call New TelNetTableAdapter().Fill(back.TelNet)
        Assert.Equal(count - 1, back.HAMCAN.Count)
        Assert.Null(back.HAMCAN.FindByPRE("JA"))
        Assert.Equal("127.0.0.1:7301", back.Kankyou.Select("Koumoku = 'Tel_SetHP'")(0)("KanData"))
        ' of two identical spots without a key, one delete removes just one
        Assert.Equal(1, back.TelNet.Count)
    End Sub

End Class
