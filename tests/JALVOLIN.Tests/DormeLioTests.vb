' Drives the DormeLio settings screen by calling its event handlers directly, then checks the
' Kankyou binding source and the database. The first test narrows the list with a key search and
' then a category, and expects the refresh button to restore the full count. The second test edits
' a grid cell and saves it, reads the table back through a fresh adapter, and then restores the
' old value with KanEdit.
Imports JALVOLIN.JALVOLINDataSetTableAdapters

<Collection("Program")>
Public Class DormeLioTests

    Private ReadOnly Property D As JALVOLIN.DormeLio
        Get
            Return Forms.DormeLio
        End Get
    End Property

    <Fact>
    Public Sub SettingsScreen_SearchesAKey_FiltersByCategory_AndRefreshes()
        StartProgram()
        D.But_Kankyou_Click(Nothing, Nothing)
        Assert.True(D.Group_Kankyou.Visible)
        ' The unfiltered count is the baseline: each filtered count must fall strictly between 1
        ' and all-1, and the refresh must return to it.
        Dim all = D.KankyouBindingSource.Count

        ' A key containing a quote must match nothing rather than fail; zero rows are expected.
        D.Text_KanKen.Text = "Tel_'"
        D.Text_KanKen_KeyDown(D.Text_KanKen, New KeyEventArgs(Keys.Enter))
        Assert.Equal(0, D.KankyouBindingSource.Count)
        D.Text_KanKen.Text = "Tel_"
        D.Text_KanKen_KeyDown(D.Text_KanKen, New KeyEventArgs(Keys.Enter))
        Assert.InRange(D.KankyouBindingSource.Count, 1, all - 1)
        For Each r As DataRowView In D.KankyouBindingSource
            Assert.Contains("TEL_", UCase(CStr(r("Koumoku"))))
        Next

        ' Selecting the category is expected to filter on the Yobi column without an Enter key
        ' press.
        D.Combo_Bunrui.SelectedItem = "ﾕｰｻﾞ"
        Assert.InRange(D.KankyouBindingSource.Count, 1, all - 1)
        For Each r As DataRowView In D.KankyouBindingSource
            Assert.Equal("ﾕｰｻﾞ", r("Yobi"))
        Next

        D.But_KankyouRefresh_Click(Nothing, Nothing)
        Assert.Equal(all, D.KankyouBindingSource.Count)
        D.But_KankyouEnd_Click(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub SettingsScreen_SavesAnEditedCallsign_ThatTheStartScreenShows()
        StartProgram()
        D.But_Kankyou_Click(Nothing, Nothing)
        Dim r = D.KankyouBindingSource.Find("Koumoku", "Callsign")
        ' Column 2 holds the value; the old value is kept because the edit reaches the database
        ' and the last line writes it back.
        Dim old = CStr(D.KankyouDataGridView.Item(2, r).Value)
        D.KankyouDataGridView.Item(2, r).Value = "JA9TST"
        D.But_KankyouEnd_Click(Nothing, Nothing)
        Assert.False(D.Group_Kankyou.Visible)
        Assert.Equal("JA9TST", D.Label_Callsign.Text)

        Dim back As New JALVOLIN.JALVOLINDataSet
        Call New KankyouTableAdapter().Fill(back.Kankyou)
        Assert.Equal("JA9TST", back.Kankyou.Select("Koumoku = 'Callsign'")(0)("KanData"))
        JALVOLIN.Module1.KanEdit(old, "Callsign", "1", "")
    End Sub

End Class
