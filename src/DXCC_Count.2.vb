' Tallies rows of the main window's log grid and writes the counts into this form's text boxes.
' GouKei first calls GoukeiSyoki, then walks every row once and increments class-level counters
' that both methods share. It splits rows by whether their first column starts with a middle-dot
' character. It counts filled cells in a fixed set of grid columns, using QsoTR to choose the
' test. At the end it copies every counter and several row and column sums into the Text_ boxes,
' so the counters must hold this pass's results before the display block runs.
Partial Class DXCC_Count
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes every count from scratch on each call by rereading the whole grid. No counter is
    ''' read before the loop finishes, so the display always reflects one complete pass over the
    ''' rows.
    ''' </summary>
    Private Sub GouKei()
        '***** GRID 計算 2021/08/22 Ver 3.15 ********
        Dim MAXr As Integer   '全データ
        Dim Icount As Integer   '計算 リモ

        ' Uses the binding source count minus one as the last row index. With zero records MAXr is
        ' -1, the For loop body never runs, and the display shows whatever GoukeiSyoki left in the
        ' counters. Rows are read from the grid by the same index, so the grid must expose at
        ' least that many rows.
        MAXr = Main.HAMCANBindingSource.Count - 1

        ' Runs before any counter is incremented. Every counter below is a shared field, not a
        ' local, and only += is applied to it here.
        GoukeiSyoki()
        'DXCC表示　追加 2021.12.23
        For Icount = 0 To MAXr
            ' Looks only at the first character of column 0 and accepts both the half-width "･"
            ' and the full-width "・" dot. Each row lands in exactly one of Al1 or Al2. For
            ' example, "・JA1" adds to Al1 and "JA1" adds to Al2.
            If Mid(Main.HAMCANDataGridView.Item(0, Icount).Value.ToString, 1, 1) = "･" Or Mid(Main.HAMCANDataGridView.Item(0, Icount).Value.ToString, 1, 1) = "・" Then
                Al1 += 1
            Else
                Al2 += 1
            End If
            ' QsoTR selects the cell test. "2" or "3" counts any cell that is non-blank after
            ' trimming. Every other value counts a cell only when it is exactly "R" in the mode
            ' and band columns, or at least three characters long in the per-mode band columns.
            If QsoTR = "2" Or QsoTR = "3" Then
                ' Inside this branch QsoTR is already "2" or "3", so the "0" test can never match.
                ' Dotted rows are skipped only when QsoTR is "2". With "3", dotted rows are
                ' counted like any other row.
                If (QsoTR = "0" Or QsoTR = "2") And (Mid(Main.HAMCANDataGridView.Item(0, Icount).Value.ToString, 1, 1) = "･" Or Mid(Main.HAMCANDataGridView.Item(0, Icount).Value.ToString, 1, 1) = "・") Then
                Else
                    ' Trim(x) > "" is true for any string with at least one non-space character. A
                    ' cell holding " X " counts and a cell holding "   " does not.
                    If Trim(Main.HAMCANDataGridView.Item(9, Icount).Value.ToString) > "" Then
                        DMix += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(10, Icount).Value.ToString) > "" Then
                        DSsb += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(11, Icount).Value.ToString) > "" Then
                        DCw += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(12, Icount).Value.ToString) > "" Then
                        DRtty += 1
                    End If
                    ' Column 13 is not read. The band counters start at column 14 and run through
                    ' column 23.
                    If Trim(Main.HAMCANDataGridView.Item(14, Icount).Value.ToString) > "" Then
                        D16 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(15, Icount).Value.ToString) > "" Then
                        D80 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(16, Icount).Value.ToString) > "" Then
                        D40 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(17, Icount).Value.ToString) > "" Then
                        D30 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(18, Icount).Value.ToString) > "" Then
                        D20 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(19, Icount).Value.ToString) > "" Then
                        D17 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(20, Icount).Value.ToString) > "" Then
                        D15 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(21, Icount).Value.ToString) > "" Then
                        D12 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(22, Icount).Value.ToString) > "" Then
                        D10 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(23, Icount).Value.ToString) > "" Then
                        D06 += 1
                    End If

                    ' Column 54 is read between 25 and 26. It feeds Ds19, so Dc19, Ds19 and Dr19
                    ' come from columns 25, 54 and 26.
                    If Trim(Main.HAMCANDataGridView.Item(25, Icount).Value.ToString) > "" Then
                        Dc19 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(54, Icount).Value.ToString) > "" Then
                        Ds19 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(26, Icount).Value.ToString) > "" Then
                        Dr19 += 1
                    End If

                    If Trim(Main.HAMCANDataGridView.Item(27, Icount).Value.ToString) > "" Then
                        Dc80 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(28, Icount).Value.ToString) > "" Then
                        Ds80 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(29, Icount).Value.ToString) > "" Then
                        Dr80 += 1
                    End If

                    If Trim(Main.HAMCANDataGridView.Item(30, Icount).Value.ToString) > "" Then
                        Dc40 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(31, Icount).Value.ToString) > "" Then
                        Ds40 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(32, Icount).Value.ToString) > "" Then
                        Dr40 += 1
                    End If

                    ' The 30 group has only two counters, Dc30 from column 33 and Dr30 from column
                    ' 34. Every later group starts two columns further on than it would with three
                    ' counters per group.
                    If Trim(Main.HAMCANDataGridView.Item(33, Icount).Value.ToString) > "" Then
                        Dc30 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(34, Icount).Value.ToString) > "" Then
                        Dr30 += 1
                    End If

                    If Trim(Main.HAMCANDataGridView.Item(35, Icount).Value.ToString) > "" Then
                        Dc20 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(36, Icount).Value.ToString) > "" Then
                        Ds20 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(37, Icount).Value.ToString) > "" Then
                        Dr20 += 1
                    End If

                    If Trim(Main.HAMCANDataGridView.Item(38, Icount).Value.ToString) > "" Then
                        Dc17 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(39, Icount).Value.ToString) > "" Then
                        Ds17 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(40, Icount).Value.ToString) > "" Then
                        Dr17 += 1
                    End If

                    If Trim(Main.HAMCANDataGridView.Item(41, Icount).Value.ToString) > "" Then
                        Dc15 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(42, Icount).Value.ToString) > "" Then
                        Ds15 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(43, Icount).Value.ToString) > "" Then
                        Dr15 += 1
                    End If

                    If Trim(Main.HAMCANDataGridView.Item(44, Icount).Value.ToString) > "" Then
                        Dc12 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(45, Icount).Value.ToString) > "" Then
                        Ds12 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(46, Icount).Value.ToString) > "" Then
                        Dr12 += 1
                    End If

                    If Trim(Main.HAMCANDataGridView.Item(47, Icount).Value.ToString) > "" Then
                        Dc10 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(48, Icount).Value.ToString) > "" Then
                        Ds10 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(49, Icount).Value.ToString) > "" Then
                        Dr10 += 1
                    End If

                    ' Column 50 is skipped. The 06 group reads columns 51 to 53.
                    If Trim(Main.HAMCANDataGridView.Item(51, Icount).Value.ToString) > "" Then
                        Dc06 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(52, Icount).Value.ToString) > "" Then
                        Ds06 += 1
                    End If
                    If Trim(Main.HAMCANDataGridView.Item(53, Icount).Value.ToString) > "" Then
                        Dr06 += 1
                    End If
                End If
            Else

                ' In this branch QsoTR is anything except "2" or "3", so the "2" test can never
                ' match. Dotted rows are skipped only when QsoTR is "0". For any other value, such
                ' as "1", dotted rows are still counted.
                If (QsoTR = "0" Or QsoTR = "2") And (Mid(Main.HAMCANDataGridView.Item(0, Icount).Value.ToString, 1, 1) = "･" Or Mid(Main.HAMCANDataGridView.Item(0, Icount).Value.ToString, 1, 1) = "・") Then
                Else
                    ' An exact, case-sensitive match on "R" with no trimming. "R" counts, while
                    ' "r", " R" or "RR" do not.
                    If Main.HAMCANDataGridView.Item(9, Icount).Value.ToString = "R" Then
                        DMix += 1
                    End If
                    If Main.HAMCANDataGridView.Item(10, Icount).Value.ToString = "R" Then
                        DSsb += 1
                    End If
                    If Main.HAMCANDataGridView.Item(11, Icount).Value.ToString = "R" Then
                        DCw += 1
                    End If
                    If Main.HAMCANDataGridView.Item(12, Icount).Value.ToString = "R" Then
                        DRtty += 1
                    End If
                    If Main.HAMCANDataGridView.Item(14, Icount).Value.ToString = "R" Then
                        D16 += 1
                    End If
                    If Main.HAMCANDataGridView.Item(15, Icount).Value.ToString = "R" Then
                        D80 += 1
                    End If
                    If Main.HAMCANDataGridView.Item(16, Icount).Value.ToString = "R" Then
                        D40 += 1
                    End If
                    If Main.HAMCANDataGridView.Item(17, Icount).Value.ToString = "R" Then
                        D30 += 1
                    End If
                    If Main.HAMCANDataGridView.Item(18, Icount).Value.ToString = "R" Then
                        D20 += 1
                    End If
                    If Main.HAMCANDataGridView.Item(19, Icount).Value.ToString = "R" Then
                        D17 += 1
                    End If
                    If Main.HAMCANDataGridView.Item(20, Icount).Value.ToString = "R" Then
                        D15 += 1
                    End If
                    If Main.HAMCANDataGridView.Item(21, Icount).Value.ToString = "R" Then
                        D12 += 1
                    End If
                    If Main.HAMCANDataGridView.Item(22, Icount).Value.ToString = "R" Then
                        D10 += 1
                    End If
                    If Main.HAMCANDataGridView.Item(23, Icount).Value.ToString = "R" Then
                        D06 += 1
                    End If

                    ' Trims and then requires more than two characters. For example, "ABC" counts,
                    ' "AB" does not, and "  AB  " trims to two characters and does not count.
                    If Len(Trim(Main.HAMCANDataGridView.Item(25, Icount).Value.ToString)) > 2 Then
                        Dc19 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(54, Icount).Value.ToString)) > 2 Then
                        Ds19 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(26, Icount).Value.ToString)) > 2 Then
                        Dr19 += 1
                    End If

                    If Len(Trim(Main.HAMCANDataGridView.Item(27, Icount).Value.ToString)) > 2 Then
                        Dc80 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(28, Icount).Value.ToString)) > 2 Then
                        Ds80 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(29, Icount).Value.ToString)) > 2 Then
                        Dr80 += 1
                    End If

                    If Len(Trim(Main.HAMCANDataGridView.Item(30, Icount).Value.ToString)) > 2 Then
                        Dc40 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(31, Icount).Value.ToString)) > 2 Then
                        Ds40 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(32, Icount).Value.ToString)) > 2 Then
                        Dr40 += 1
                    End If

                    If Len(Trim(Main.HAMCANDataGridView.Item(33, Icount).Value.ToString)) > 2 Then
                        Dc30 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(34, Icount).Value.ToString)) > 2 Then
                        Dr30 += 1
                    End If

                    If Len(Trim(Main.HAMCANDataGridView.Item(35, Icount).Value.ToString)) > 2 Then
                        Dc20 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(36, Icount).Value.ToString)) > 2 Then
                        Ds20 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(37, Icount).Value.ToString)) > 2 Then
                        Dr20 += 1
                    End If

                    If Len(Trim(Main.HAMCANDataGridView.Item(38, Icount).Value.ToString)) > 2 Then
                        Dc17 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(39, Icount).Value.ToString)) > 2 Then
                        Ds17 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(40, Icount).Value.ToString)) > 2 Then
                        Dr17 += 1
                    End If

                    If Len(Trim(Main.HAMCANDataGridView.Item(41, Icount).Value.ToString)) > 2 Then
                        Dc15 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(42, Icount).Value.ToString)) > 2 Then
                        Ds15 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(43, Icount).Value.ToString)) > 2 Then
                        Dr15 += 1
                    End If

                    If Len(Trim(Main.HAMCANDataGridView.Item(44, Icount).Value.ToString)) > 2 Then
                        Dc12 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(45, Icount).Value.ToString)) > 2 Then
                        Ds12 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(46, Icount).Value.ToString)) > 2 Then
                        Dr12 += 1
                    End If

                    If Len(Trim(Main.HAMCANDataGridView.Item(47, Icount).Value.ToString)) > 2 Then
                        Dc10 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(48, Icount).Value.ToString)) > 2 Then
                        Ds10 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(49, Icount).Value.ToString)) > 2 Then
                        Dr10 += 1
                    End If

                    If Len(Trim(Main.HAMCANDataGridView.Item(51, Icount).Value.ToString)) > 2 Then
                        Dc06 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(52, Icount).Value.ToString)) > 2 Then
                        Ds06 += 1
                    End If
                    If Len(Trim(Main.HAMCANDataGridView.Item(53, Icount).Value.ToString)) > 2 Then
                        Dr06 += 1
                    End If
                End If
            End If
        Next
        ' Al3 is the total row count, since each row adds to exactly one of Al1 or Al2. With 10
        ' dotted rows and 90 others it shows 100.
        Al3 = Al1 + Al2
        Text_Delete.Text = Al1.ToString
        ' Al2 and Al3 are assigned without ToString and rely on Visual Basic's implicit
        ' number-to-string conversion. The result is the same text the other lines produce
        ' explicitly.
        Text_On.Text = Al2
        Text_All.Text = Al3
        Text_1M.Text = DMix.ToString
        Text_1C.Text = DCw.ToString
        Text_1S.Text = DSsb.ToString
        Text_1R.Text = DRtty.ToString
        ' The mode and band counters go to the boxes numbered 2xx. The per-mode band counters go
        ' to three rows of boxes: Dc to the 3xx boxes, Ds to the 4xx boxes and Dr to the 5xx
        ' boxes. The last two digits are shared across these rows, such as 19, 35, 70 and 10, so
        ' boxes with the same suffix form one column on the form.
        Text_219.Text = D16.ToString
        Text_235.Text = D80.ToString
        Text_240.Text = D40.ToString
        Text_230.Text = D30.ToString
        Text_220.Text = D20.ToString
        Text_218.Text = D17.ToString
        Text_221.Text = D15.ToString
        Text_224.Text = D12.ToString
        Text_228.Text = D10.ToString
        Text_250.Text = D06.ToString
        Text_319.Text = Dc19.ToString
        Text_335.Text = Dc80.ToString
        Text_370.Text = Dc40.ToString
        Text_310.Text = Dc30.ToString
        Text_314.Text = Dc20.ToString
        Text_318.Text = Dc17.ToString
        Text_321.Text = Dc15.ToString
        Text_324.Text = Dc12.ToString
        Text_328.Text = Dc10.ToString
        Text_350.Text = Dc06.ToString
        Text_419.Text = Ds19.ToString
        Text_435.Text = Ds80.ToString
        Text_470.Text = Ds40.ToString
        ' No Ds30 counter exists, so there is no Text_410 assignment. The 4xx row has nine boxes
        ' while the 3xx and 5xx rows have ten.
        Text_414.Text = Ds20.ToString
        Text_418.Text = Ds17.ToString
        Text_421.Text = Ds15.ToString
        Text_424.Text = Ds12.ToString
        Text_428.Text = Ds10.ToString
        Text_450.Text = Ds06.ToString
        Text_519.Text = Dr19.ToString
        Text_535.Text = Dr80.ToString
        Text_570.Text = Dr40.ToString
        Text_510.Text = Dr30.ToString
        Text_514.Text = Dr20.ToString
        Text_518.Text = Dr17.ToString
        Text_521.Text = Dr15.ToString
        Text_524.Text = Dr12.ToString
        Text_528.Text = Dr10.ToString
        Text_550.Text = Dr06.ToString
        ' Row totals per counter family. T1 and T3 each add ten counters, but T2 adds nine because
        ' there is no Ds30. With Dc19=2, Dc20=3 and the rest zero, T1 is 5.
        T1 = Dc19 + Dc80 + Dc40 + Dc30 + Dc20 + Dc17 + Dc15 + Dc12 + Dc10 + Dc06
        T2 = Ds19 + Ds80 + Ds40 + Ds20 + Ds17 + Ds15 + Ds12 + Ds10 + Ds06
        T3 = Dr19 + Dr80 + Dr40 + Dr30 + Dr20 + Dr17 + Dr15 + Dr12 + Dr10 + Dr06
        Text_3T.Text = T1.ToString
        Text_4T.Text = T2.ToString
        Text_5T.Text = T3.ToString
        ' Grand total of the three per-mode rows. It equals the sum of all the 7xx column boxes
        ' below, because each counter appears in exactly one of them.
        Text_7T.Text = (T1 + T2 + T3).ToString
        ' Column totals across the three families for one suffix. For example, Dc20=3, Ds20=2 and
        ' Dr20=1 make Text_714 show 6.
        Text_719.Text = (Dc19 + Ds19 + Dr19).ToString
        Text_735.Text = (Dc80 + Ds80 + Dr80).ToString
        ' Adds only two counters because the 30 group has no Ds counter.
        Text_710.Text = (Dc30 + Dr30).ToString
        Text_770.Text = (Dc40 + Ds40 + Dr40).ToString
        Text_714.Text = (Dc20 + Ds20 + Dr20).ToString
        Text_718.Text = (Dc17 + Ds17 + Dr17).ToString
        Text_721.Text = (Dc15 + Ds15 + Dr15).ToString
        Text_724.Text = (Dc12 + Ds12 + Dr12).ToString
        Text_728.Text = (Dc10 + Ds10 + Dr10).ToString
        Text_750.Text = (Dc06 + Ds06 + Dr06).ToString
        ' Sums the ten band counters from columns 14 to 23. The mode counters DMix, DSsb, DCw and
        ' DRtty are left out, so Text_2T does not include the 1x boxes.
        Text_2T.Text = (D16 + D80 + D40 + D30 + D20 + D17 + D15 + D12 + D10 + D06).ToString
    End Sub
End Class
