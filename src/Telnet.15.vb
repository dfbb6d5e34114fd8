' Counts and shows per-column entries of the yearly DXCC grid, and keeps that grid's data usable.
' NenCount reads NenHamCanDataGridView by row index while sorting and unfiltering
' NenHamCanBindingSource, so the grid rows must follow the binding source. When the list is empty
' it builds it first. If the count fails after the first row is read, it hands off to
' NenNewNullCHK, which turns null cells into spaces and writes the table back. A grid data-error
' handler logs problems, and a button rebuilds and prints the list for a chosen year.
Partial Friend Class Telnet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts, across all rows, the cells in columns 2 through 15 that hold real text, then fills
    ''' the labels; counting is skipped entirely while the combo shows the hidden setting.
    ''' </summary>
    Private Sub NenCount()    '年間DXCCの各バンドの個数をカウントする

        If (Main.Combo_telnet.Text = "非表示") Then Exit Sub
        ' ABC and CD keep these marker values until the first row is read, which lets the error
        ' handler tell an early failure from a failure during counting.
        Dim ABC = "DxNo"
        Dim CD = "DxPre"
        Dim i As Integer = 0
        Dim MIX As Integer = 0
        Dim CW As Integer = 0
        Dim SSB As Integer = 0
        Dim Digital As Integer = 0
        Dim A16 As Integer = 0
        Dim A80 As Integer = 0
        Dim A40 As Integer = 0
        Dim A30 As Integer = 0
        Dim a20 As Integer = 0
        Dim A17 As Integer = 0
        Dim A15 As Integer = 0
        Dim A12 As Integer = 0
        Dim A10 As Integer = 0
        Dim A06 As Integer = 0

        Try
            ' The filter is removed so the count covers every row; with no rows, the list is built
            ' and a left click on the new-year button is simulated, and any failure in that build
            ' is ignored.
            NenHamCanBindingSource.RemoveFilter()
            If (NenHamCanBindingSource.Count < 1) Then
                Text_TelMsgData("年間ＤＸＣＣが初期の状態ですので構築します。" & vbCrLf _
                    & "リスト初期化と年間処理作業を進めて終了するまでお待ちください。", 10000, 55)
                NenDxccMente()
                Dim E As New System.Windows.Forms.MouseEventArgs(System.Windows.Forms.MouseButtons.Left, 1, 0, 0, 0)
                But_Nen_New_MouseDown(Nothing, E)
            End If
        Catch ex As Exception
        End Try
        Try
            ' Sorting by PRE and moving to the first row keeps grid row 0 aligned with the first
            ' binding source record.
            NenHamCanBindingSource.Sort = "PRE ASC"
            NenHamCanBindingSource.MoveFirst()
            ABC = NenHamCanDataGridView.Item(0, 0).Value.ToString
            CD = NenHamCanDataGridView.Item(1, 0).Value.ToString
            For i = 0 To (NenHamCanBindingSource.Count - 1)
                ' The string comparison skips empty text and the single space that the null repair
                ' writes, so a row with "x" in column 3 and " " in column 4 adds to CW but not to
                ' SSB.
                If (NenHamCanDataGridView.Item(2, i).Value.ToString > " ") Then MIX = MIX + 1
                If (NenHamCanDataGridView.Item(3, i).Value.ToString > " ") Then CW = CW + 1
                If (NenHamCanDataGridView.Item(4, i).Value.ToString > " ") Then SSB = SSB + 1
                If (NenHamCanDataGridView.Item(5, i).Value.ToString > " ") Then Digital = Digital + 1
                If (NenHamCanDataGridView.Item(6, i).Value.ToString > " ") Then A16 = A16 + 1
                If (NenHamCanDataGridView.Item(7, i).Value.ToString > " ") Then A80 = A80 + 1
                If (NenHamCanDataGridView.Item(8, i).Value.ToString > " ") Then A40 = A40 + 1
                If (NenHamCanDataGridView.Item(9, i).Value.ToString > " ") Then A30 = A30 + 1
                If (NenHamCanDataGridView.Item(10, i).Value.ToString > " ") Then a20 = a20 + 1
                If (NenHamCanDataGridView.Item(11, i).Value.ToString > " ") Then A17 = A17 + 1
                If (NenHamCanDataGridView.Item(12, i).Value.ToString > " ") Then A15 = A15 + 1
                If (NenHamCanDataGridView.Item(13, i).Value.ToString > " ") Then A12 = A12 + 1
                If (NenHamCanDataGridView.Item(14, i).Value.ToString > " ") Then A10 = A10 + 1
                If (NenHamCanDataGridView.Item(15, i).Value.ToString > " ") Then A06 = A06 + 1
            Next
            Label_MIX.Text = MIX.ToString
            Label_CW.Text = CW.ToString
            Label_SSB.Text = SSB.ToString
            Label_Digital.Text = Digital.ToString
            Label_16.Text = A16.ToString
            Label_80.Text = A80.ToString
            Label_40.Text = A40.ToString
            Label_30.Text = A30.ToString
            Label_20.Text = a20.ToString
            Label_17.Text = A17.ToString
            Label_15.Text = A15.ToString
            Label_12.Text = A12.ToString
            Label_10.Text = A10.ToString
            Label_06.Text = A06.ToString
            ' The challenge total adds only the ten band counts, not MIX, CW, SSB or Digital; band
            ' counts of 5 and 3 with the rest at zero give 8.
            Label_Challenge.Text = (A16 + A80 + A40 + A30 + a20 + A17 + A15 + A12 + A10 + A06).ToString
            'サブサブ画面制御
            Tbox.Close()
        Catch ex As Exception
            ' Markers still in place mean the first row could not be read, so only a short message
            ' is shown and no repair is run.
            If (ABC = "DxNo" OrElse CD = "DxPre") Then
                Text_TelMsgData("DxNo　DxPre", Interval_PEDck, 55)
                Exit Sub
            End If
            ' Otherwise the row index reached is logged, and the null repair is run so that blank
            ' cells become spaces that later counts can read.
            ErrRight("★　「年間ＤＸＣＣ更新処理－カウント－２」で次のエラーがありました。 DxccNo=[" & ABC & "]  DxccPre=[" & CD & "]  MIX=[" & Label_MIX.Text & "]  i=[" & i & "]" & vbCrLf & vbCrLf & "    " & ex.Message)
            Voice("ヌルチェック実施中")
            NenNewNullCHK()
        End Try
    End Sub

    ''' <summary>
    ''' Q2 always starts with the context text, so every data error is logged; only a
    ''' ConstraintException marks the row and cell and stops the exception from being thrown.
    ''' </summary>
    Private Sub NenHamCanDataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles NenHamCanDataGridView.DataError
        Dim Q2 As String = "エラー状況 " & e.Context.ToString()
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            Q2 += vbCrLf & "Commit error"
        End If
        If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
            Q2 += vbCrLf & "Cell change"
        End If
        If e.Context = DataGridViewDataErrorContexts.Parsing Then
            Q2 += vbCrLf & "parsing error"
        End If
        If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
            Q2 += vbCrLf & "leave control error"
        End If

        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            e.ThrowException = False
        End If
        If Len(Trim(Q2)) > 0 Then
            ErrRight("★　「DataGridViewDataErrorEventArgs」で次のエラーがありました。 " & vbCrLf & "    " & Q2)
        End If
    End Sub

    ''' <summary>
    ''' Fills null or empty cells in columns 1 to 39 of every row with one space; an empty key in
    ''' column 0 stops the whole repair before the database update.
    ''' </summary>
    Private Sub NenNewNullCHK()    '年間 DXCCのヌルを補正する
        Dim I = 0
        Dim k = 0
        NenHamCanBindingSource.RemoveFilter()
        Dim Max As Integer = NenHamCanBindingSource.Count - 1
        If (Max < 0) Then Exit Sub
        Tbox.Pbar("年間ＤＸＣＣヌル補正処理")
        ' The maximum equals the row count, so setting Value to each index from 0 to Max stays in
        ' range.
        Tbox.P_Bar.Maximum = Max + 1
        Try
            For I = 0 To Max
                Tbox.P_Bar.Value = I
                If (IsDBNull(NenHamCanDataGridView.Item(0, I).Value) OrElse Len(NenHamCanDataGridView.Item(0, I).Value.ToString) < 1) Then
                    Text_TelMsgData("ペディション管理リストへの登録がありませんでした。" & vbCrLf _
                        & vbCrLf & "ペディション管理データヌル補正作業を中止しました。", Interval_PEDck, 55)
                    Exit Sub
                End If
                For k = 1 To 39
                    If (IsDBNull(NenHamCanDataGridView.Item(k, I).Value) OrElse Len(NenHamCanDataGridView.Item(k, I).Value.ToString) < 1) Then
                        NenHamCanDataGridView.Item(k, I).Value = " "
                    End If
                Next
            Next
        Catch ex As Exception
            ErrRight("★　「年間ＤＸＣＣヌル補正処理（スペースへ変換）Null_PED_Click()」で次のエラーがありました " & vbCrLf & "    " & ex.Message & vbCrLf & "    i=" & Max & "    k=" & k)
        End Try
        ' The update is attempted even when the loop above failed partway, so cells already
        ' repaired are still written.
        Try
            'アップデイト処理
            TelnetAllDbUpdate("ペディション管理 データヌル補正（スペースへ変換 -2")
            Text_TelMsgData("☆　" & Max & " 件のベディション管理リストのデータをチェックしました。", Interval_PEDck, 55)
        Catch ex As Exception
            ErrRight("★　「ペディション管理 データヌル補正（スペースへ変換 -2）Null_PED_Click()」で次のエラーがありました (TELNET)" & vbCrLf & "    " & ex.Message & vbCrLf & "    i=" & Max)
        End Try
        Tbox.P_Bar.Value = 0
        Tbox.Close()
    End Sub

    Private Sub But_NenListBuild_Click(sender As System.Object, e As System.EventArgs) Handles But_NenListBuild.Click
        ' The handler does nothing while FormOnOff(8) is empty.
        If Len(FormOnOff(8)) < 1 Then Exit Sub
        Dim result As DialogResult = MessageBox.Show("ここに選択した年の年間ＤＸＣＣリストを作成しますか。？" & vbCrLf & vbCrLf _
                                                    & "結果は、［" & NumericUpDown_Nen.Text & "DXCC.TXT］をご覧ください。" & vbCrLf & vbCrLf _
                                                    & "注意" & vbCrLf _
                                                    & "注意過去の年度を実施終了後は［再度当該年のリスト］を検索してください。",
                                                "実施確認",
                                                MessageBoxButtons.YesNoCancel,
                                                MessageBoxIcon.Question)

        'ＤＸＣＣリストを作成
        If result = DialogResult.Yes Then
        Else
            ' Both No and Cancel end here; only Yes goes on.
            Call Voice("中止しました")
            Exit Sub
        End If
        ' After refreshing, the list for the year in the numeric box is built and then printed, in
        ' that order.
        Call TelRefresh()
        Call NenKan_New(NumericUpDown_Nen.Text)
        Call NenQSO_Print(NumericUpDown_Nen.Text)
    End Sub
End Class
