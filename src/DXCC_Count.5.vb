' Counts, for each row of the main form's grid, how many of fourteen status columns hold the mark
' chosen by this form's radio buttons. The counts are grouped by a two-letter continent code and
' shown in a grid of text boxes on this form. ZoneSouGouKei does the whole job in one pass. It
' picks the mark, walks every row of Main's grid into a local counter array, then copies each
' counter into the text box whose name encodes its continent index and slot. Finally it writes
' column totals into the row-8 boxes and per-continent and overall percentages into labels.
' Nothing is kept between calls, so each call rebuilds every figure from the grid's current
' contents.
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class DXCC_Count
    Inherits Form

#Region "世界カバレージカウント"


    ''' <summary>
    ''' Takes no arguments and returns nothing; every result goes into this form's text boxes and
    ''' labels. It reads Main.HAMCANBindingSource for the row count and Main.HAMCANDataGridView for
    ''' the cell values, and it ends with a beep once all controls are filled.
    ''' </summary>
    Private Sub ZoneSouGouKei()
        ' S1 is the mark every status cell is compared against. The radio buttons are tested in
        ' the order R, T, SP, so the first checked one decides between "R", "T" and a single
        ' space. If none is checked, S1 keeps the value it was declared with.
        Dim S1 As String = ""
        If Radio_R.Checked = True Then
            S1 = "R"
        ElseIf Radio_T.Checked = True Then
            S1 = "T"
        ElseIf Radio_SP.Checked = True Then
            S1 = " "
        End If

        ' The loop bound is the binding source's count minus one, so an empty source gives -1 and
        ' the loop body never runs. The loop then reads the grid by the same indices, so the grid
        ' must show the binding source's rows in the same number and order.
        Dim N_Line As Integer = Main.HAMCANBindingSource.Count - 1
        ' COUNTALL(continent, slot) is 8 by 16, because VB array bounds are inclusive. The first
        ' index follows the Select order AN, AF, AS, EU, NA, OC, SA as 0 to 6. Slot k counts cells
        ' of grid column k + 9 that equal S1, so column 9 lands in slot 0 and column 23 in slot
        ' 14. Slot 15 counts every non-deleted row of that continent, whatever its marks.
        Dim COUNTALL(7, 15) As Integer
        Dim H As Integer
        Dim V As Integer
        ' Every counter is set to zero at the start of each call, so repeated calls never add onto
        ' earlier results.
        For H = 0 To 7
            For V = 0 To 15
                COUNTALL(H, V) = 0
            Next
        Next

        ' One pass over all rows; each row either is skipped or adds to exactly one continent's
        ' counters.
        For i As Integer = 0 To N_Line

            Dim S2 As String = Main.HAMCANDataGridView.Item(9, i).Value.ToString
            ' 削除以外がチェックされている場合
            If Mid$(Main.HAMCANDataGridView(0, i).Value.ToString, 1, 1) <> "･" Then

                ' A row whose column 0 text starts with "･" never reaches this Select, so it
                ' counts nowhere, not even in the continent total. For other rows, only the first
                ' two characters of column 2 pick the continent, so any text beginning "EU" falls
                ' in the EU case. A prefix matching none of the seven codes falls through the
                ' Select and the row is left out of every count and total.
                Select Case Mid$(Main.HAMCANDataGridView(2, i).Value.ToString, 1, 2)
                    ' Each of the fourteen status columns is tested on its own, so one row can
                    ' raise several slots at once. For example, a non-deleted AN row whose columns
                    ' 9, 10 and 18 equal S1 adds one to slots 0, 1 and 9, plus the unconditional
                    ' one to slot 15.
                    Case "AN"
                        '北極圏セル
                        If Main.HAMCANDataGridView.Item(9, i).Value.ToString = S1 Then
                            ' Slot 0 counts column 9. It is the numerator of this continent's
                            ' percentage label further down, with slot 15 as the denominator.
                            COUNTALL(0, 0) += 1
                        End If
                        ' Columns 10, 11 and 12 go to slots 1, 2 and 3, keeping the rule slot =
                        ' column - 9.
                        If Main.HAMCANDataGridView.Item(10, i).Value.ToString = S1 Then
                            '北
                            COUNTALL(0, 1) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(11, i).Value.ToString = S1 Then
                            '東
                            COUNTALL(0, 2) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(12, i).Value.ToString = S1 Then
                            '南
                            COUNTALL(0, 3) += 1
                        End If

                        ' The tests jump from column 12 to column 14, so slot 4 is never raised in
                        ' any case and stays at zero; no text box is filled from it below.
                        If Main.HAMCANDataGridView.Item(14, i).Value.ToString = S1 Then
                            '北東
                            COUNTALL(0, 5) += 1
                        End If
                        ' Column 15 to slot 6, following the same column-minus-nine rule as every
                        ' other test here.
                        If Main.HAMCANDataGridView.Item(15, i).Value.ToString = S1 Then
                            '北西
                            COUNTALL(0, 6) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(16, i).Value.ToString = S1 Then
                            '南西
                            COUNTALL(0, 7) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(17, i).Value.ToString = S1 Then
                            '南東
                            COUNTALL(0, 8) += 1
                        End If

                        ' Columns 18 through 23 fill slots 9 through 14 in order. The per-column
                        ' tests in this case and the six that follow differ only in the literal
                        ' first index.
                        If Main.HAMCANDataGridView.Item(18, i).Value.ToString = S1 Then
                            'JA
                            COUNTALL(0, 9) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(19, i).Value.ToString = S1 Then
                            'KH6
                            COUNTALL(0, 10) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(20, i).Value.ToString = S1 Then
                            'KL7
                            COUNTALL(0, 11) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(21, i).Value.ToString = S1 Then
                            'VK9
                            COUNTALL(0, 12) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(22, i).Value.ToString = S1 Then
                            'ZL
                            COUNTALL(0, 13) += 1
                        End If
                        ' This is the last status column. The continent total that follows is
                        ' raised for every row reaching this case, whether or not any column
                        ' matched.
                        If Main.HAMCANDataGridView.Item(23, i).Value.ToString = S1 Then
                            'ZS
                            COUNTALL(0, 14) += 1
                        End If
                        '大陸合計
                        COUNTALL(0, 15) += 1

                    ' AF uses first index 1, with the same fourteen tests as AN. Each case writes
                    ' its row index as a literal, so a change to the column layout must be
                    ' repeated in all seven cases.
                    Case "AF"
                        ' Column 9 match for AF into slot 0, the numerator for Label_AF.
                        If Main.HAMCANDataGridView.Item(9, i).Value.ToString = S1 Then
                            COUNTALL(1, 0) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(10, i).Value.ToString = S1 Then
                            '北
                            COUNTALL(1, 1) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(11, i).Value.ToString = S1 Then
                            '東
                            COUNTALL(1, 2) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(12, i).Value.ToString = S1 Then
                            '南
                            COUNTALL(1, 3) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(14, i).Value.ToString = S1 Then
                            '北東
                            COUNTALL(1, 5) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(15, i).Value.ToString = S1 Then
                            '北西
                            COUNTALL(1, 6) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(16, i).Value.ToString = S1 Then
                            '南西
                            COUNTALL(1, 7) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(17, i).Value.ToString = S1 Then
                            '南東
                            COUNTALL(1, 8) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(18, i).Value.ToString = S1 Then
                            'JA
                            COUNTALL(1, 9) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(19, i).Value.ToString = S1 Then
                            'KH6
                            COUNTALL(1, 10) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(20, i).Value.ToString = S1 Then
                            'KL7
                            COUNTALL(1, 11) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(21, i).Value.ToString = S1 Then
                            'VK9
                            COUNTALL(1, 12) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(22, i).Value.ToString = S1 Then
                            'ZL
                            COUNTALL(1, 13) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(23, i).Value.ToString = S1 Then
                            'ZS
                            COUNTALL(1, 14) += 1
                        End If
                        '大陸合計
                        COUNTALL(1, 15) += 1

                    ' AS uses first index 2; same column-to-slot mapping as the other cases.
                    Case "AS"
                        ' Column 9 match for AS into slot 0, the numerator for Label_AS.
                        If Main.HAMCANDataGridView.Item(9, i).Value.ToString = S1 Then
                            COUNTALL(2, 0) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(10, i).Value.ToString = S1 Then
                            '北
                            COUNTALL(2, 1) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(11, i).Value.ToString = S1 Then
                            '東
                            COUNTALL(2, 2) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(12, i).Value.ToString = S1 Then
                            '南
                            COUNTALL(2, 3) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(14, i).Value.ToString = S1 Then
                            '北東
                            COUNTALL(2, 5) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(15, i).Value.ToString = S1 Then
                            '北西
                            COUNTALL(2, 6) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(16, i).Value.ToString = S1 Then
                            '南西
                            COUNTALL(2, 7) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(17, i).Value.ToString = S1 Then
                            '南東
                            COUNTALL(2, 8) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(18, i).Value.ToString = S1 Then
                            'JA
                            COUNTALL(2, 9) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(19, i).Value.ToString = S1 Then
                            'KH6
                            COUNTALL(2, 10) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(20, i).Value.ToString = S1 Then
                            'KL7
                            COUNTALL(2, 11) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(21, i).Value.ToString = S1 Then
                            'VK9
                            COUNTALL(2, 12) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(22, i).Value.ToString = S1 Then
                            'ZL
                            COUNTALL(2, 13) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(23, i).Value.ToString = S1 Then
                            'ZS
                            COUNTALL(2, 14) += 1
                        End If
                        '大陸合計
                        COUNTALL(2, 15) += 1

                    ' EU uses first index 3; same column-to-slot mapping as the other cases.
                    Case "EU"
                        ' Column 9 match for EU into slot 0, the numerator for Label_EU.
                        If Main.HAMCANDataGridView.Item(9, i).Value.ToString = S1 Then
                            COUNTALL(3, 0) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(10, i).Value.ToString = S1 Then
                            '北
                            COUNTALL(3, 1) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(11, i).Value.ToString = S1 Then
                            '東
                            COUNTALL(3, 2) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(12, i).Value.ToString = S1 Then
                            '南
                            COUNTALL(3, 3) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(14, i).Value.ToString = S1 Then
                            '北東
                            COUNTALL(3, 5) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(15, i).Value.ToString = S1 Then
                            '北西
                            COUNTALL(3, 6) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(16, i).Value.ToString = S1 Then
                            '南西
                            COUNTALL(3, 7) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(17, i).Value.ToString = S1 Then
                            '南東
                            COUNTALL(3, 8) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(18, i).Value.ToString = S1 Then
                            'JA
                            COUNTALL(3, 9) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(19, i).Value.ToString = S1 Then
                            'KH6
                            COUNTALL(3, 10) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(20, i).Value.ToString = S1 Then
                            'KL7
                            COUNTALL(3, 11) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(21, i).Value.ToString = S1 Then
                            'VK9
                            COUNTALL(3, 12) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(22, i).Value.ToString = S1 Then
                            'ZL
                            COUNTALL(3, 13) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(23, i).Value.ToString = S1 Then
                            'ZS
                            COUNTALL(3, 14) += 1
                        End If
                        '大陸合計
                        COUNTALL(3, 15) += 1

                    ' NA uses first index 4; same column-to-slot mapping as the other cases.
                    Case "NA"
                        ' Column 9 match for NA into slot 0, the numerator for Label_NA.
                        If Main.HAMCANDataGridView.Item(9, i).Value.ToString = S1 Then
                            COUNTALL(4, 0) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(10, i).Value.ToString = S1 Then
                            '北
                            COUNTALL(4, 1) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(11, i).Value.ToString = S1 Then
                            '東
                            COUNTALL(4, 2) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(12, i).Value.ToString = S1 Then
                            '南
                            COUNTALL(4, 3) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(14, i).Value.ToString = S1 Then
                            '北東
                            COUNTALL(4, 5) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(15, i).Value.ToString = S1 Then
                            '北西
                            COUNTALL(4, 6) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(16, i).Value.ToString = S1 Then
                            '南西
                            COUNTALL(4, 7) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(17, i).Value.ToString = S1 Then
                            '南東
                            COUNTALL(4, 8) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(18, i).Value.ToString = S1 Then
                            'JA
                            COUNTALL(4, 9) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(19, i).Value.ToString = S1 Then
                            'KH6
                            COUNTALL(4, 10) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(20, i).Value.ToString = S1 Then
                            'KL7
                            COUNTALL(4, 11) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(21, i).Value.ToString = S1 Then
                            'VK9
                            COUNTALL(4, 12) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(22, i).Value.ToString = S1 Then
                            'ZL
                            COUNTALL(4, 13) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(23, i).Value.ToString = S1 Then
                            'ZS
                            COUNTALL(4, 14) += 1
                        End If
                        '大陸合計
                        COUNTALL(4, 15) += 1

                    ' OC uses first index 5; same column-to-slot mapping as the other cases.
                    Case "OC"
                        ' Column 9 match for OC into slot 0, the numerator for Label_OC.
                        If Main.HAMCANDataGridView.Item(9, i).Value.ToString = S1 Then
                            COUNTALL(5, 0) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(10, i).Value.ToString = S1 Then
                            '北
                            COUNTALL(5, 1) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(11, i).Value.ToString = S1 Then
                            '東
                            COUNTALL(5, 2) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(12, i).Value.ToString = S1 Then
                            '南
                            COUNTALL(5, 3) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(14, i).Value.ToString = S1 Then
                            '北東
                            COUNTALL(5, 5) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(15, i).Value.ToString = S1 Then
                            '北西
                            COUNTALL(5, 6) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(16, i).Value.ToString = S1 Then
                            '南西
                            COUNTALL(5, 7) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(17, i).Value.ToString = S1 Then
                            '南東
                            COUNTALL(5, 8) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(18, i).Value.ToString = S1 Then
                            'JA
                            COUNTALL(5, 9) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(19, i).Value.ToString = S1 Then
                            'KH6
                            COUNTALL(5, 10) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(20, i).Value.ToString = S1 Then
                            'KL7
                            COUNTALL(5, 11) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(21, i).Value.ToString = S1 Then
                            'VK9
                            COUNTALL(5, 12) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(22, i).Value.ToString = S1 Then
                            'ZL
                            COUNTALL(5, 13) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(23, i).Value.ToString = S1 Then
                            'ZS
                            COUNTALL(5, 14) += 1
                        End If
                        '大陸合計
                        COUNTALL(5, 15) += 1

                    ' SA uses first index 6, the last of the seven codes. Any other prefix is not
                    ' counted at all.
                    Case "SA"
                        ' Column 9 match for SA into slot 0, the numerator for Label_SA.
                        If Main.HAMCANDataGridView.Item(9, i).Value.ToString = S1 Then
                            COUNTALL(6, 0) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(10, i).Value.ToString = S1 Then
                            '北
                            COUNTALL(6, 1) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(11, i).Value.ToString = S1 Then
                            '東
                            COUNTALL(6, 2) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(12, i).Value.ToString = S1 Then
                            '南
                            COUNTALL(6, 3) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(14, i).Value.ToString = S1 Then
                            '北東
                            COUNTALL(6, 5) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(15, i).Value.ToString = S1 Then
                            '北西
                            COUNTALL(6, 6) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(16, i).Value.ToString = S1 Then
                            '南西
                            COUNTALL(6, 7) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(17, i).Value.ToString = S1 Then
                            '南東
                            COUNTALL(6, 8) += 1
                        End If

                        If Main.HAMCANDataGridView.Item(18, i).Value.ToString = S1 Then
                            'JA
                            COUNTALL(6, 9) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(19, i).Value.ToString = S1 Then
                            'KH6
                            COUNTALL(6, 10) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(20, i).Value.ToString = S1 Then
                            'KL7
                            COUNTALL(6, 11) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(21, i).Value.ToString = S1 Then
                            'VK9
                            COUNTALL(6, 12) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(22, i).Value.ToString = S1 Then
                            'ZL
                            COUNTALL(6, 13) += 1
                        End If
                        If Main.HAMCANDataGridView.Item(23, i).Value.ToString = S1 Then
                            'ZS
                            COUNTALL(6, 14) += 1
                        End If
                        '大陸合計
                        COUNTALL(6, 15) += 1

                End Select

            Else
                ' 削除がチェックされている場合、何もしない
            End If

        Next

        ' Each Integer counter is assigned straight to a Text property and turned into its decimal
        ' string by VB's implicit conversion. The control name Text_XYY encodes first index X and
        ' slot YY, so Text_000 shows COUNTALL(0, 0) and Text_015 shows the AN row total.
        Text_000.Text = COUNTALL(0, 0)
        Text_001.Text = COUNTALL(0, 1)
        Text_002.Text = COUNTALL(0, 2)
        Text_003.Text = COUNTALL(0, 3)

        ' There is no Text_004 assignment, matching slot 4 having no source column; the same gap
        ' repeats in every continent row and in the totals row.
        Text_005.Text = COUNTALL(0, 5)
        Text_006.Text = COUNTALL(0, 6)
        Text_007.Text = COUNTALL(0, 7)
        Text_008.Text = COUNTALL(0, 8)
        Text_009.Text = COUNTALL(0, 9)
        Text_010.Text = COUNTALL(0, 10)
        Text_011.Text = COUNTALL(0, 11)
        Text_012.Text = COUNTALL(0, 12)
        Text_013.Text = COUNTALL(0, 13)
        Text_014.Text = COUNTALL(0, 14)
        Text_015.Text = COUNTALL(0, 15)

        ' AF counters go into the controls prefixed 1, in the same slot order as the AN row above.
        Text_100.Text = COUNTALL(1, 0)
        Text_101.Text = COUNTALL(1, 1)
        Text_102.Text = COUNTALL(1, 2)
        Text_103.Text = COUNTALL(1, 3)

        Text_105.Text = COUNTALL(1, 5)
        Text_106.Text = COUNTALL(1, 6)
        Text_107.Text = COUNTALL(1, 7)
        Text_108.Text = COUNTALL(1, 8)
        Text_109.Text = COUNTALL(1, 9)
        Text_110.Text = COUNTALL(1, 10)
        Text_111.Text = COUNTALL(1, 11)
        Text_112.Text = COUNTALL(1, 12)
        Text_113.Text = COUNTALL(1, 13)
        Text_114.Text = COUNTALL(1, 14)
        Text_115.Text = COUNTALL(1, 15)

        ' AS counters go into the controls prefixed 2.
        Text_200.Text = COUNTALL(2, 0)
        Text_201.Text = COUNTALL(2, 1)
        Text_202.Text = COUNTALL(2, 2)
        Text_203.Text = COUNTALL(2, 3)

        Text_205.Text = COUNTALL(2, 5)
        Text_206.Text = COUNTALL(2, 6)
        Text_207.Text = COUNTALL(2, 7)
        Text_208.Text = COUNTALL(2, 8)
        Text_209.Text = COUNTALL(2, 9)
        Text_210.Text = COUNTALL(2, 10)
        Text_211.Text = COUNTALL(2, 11)
        Text_212.Text = COUNTALL(2, 12)
        Text_213.Text = COUNTALL(2, 13)
        Text_214.Text = COUNTALL(2, 14)
        Text_215.Text = COUNTALL(2, 15)

        ' EU counters go into the controls prefixed 3.
        Text_300.Text = COUNTALL(3, 0)
        Text_301.Text = COUNTALL(3, 1)
        Text_302.Text = COUNTALL(3, 2)
        Text_303.Text = COUNTALL(3, 3)

        Text_305.Text = COUNTALL(3, 5)
        Text_306.Text = COUNTALL(3, 6)
        Text_307.Text = COUNTALL(3, 7)
        Text_308.Text = COUNTALL(3, 8)
        Text_309.Text = COUNTALL(3, 9)
        ' Text310 and Text314 have no underscore, unlike their neighbours, but still follow first
        ' index 3 and slots 10 and 14. Renaming either control means changing these lines as well.
        Text310.Text = COUNTALL(3, 10)
        Text_311.Text = COUNTALL(3, 11)
        Text_312.Text = COUNTALL(3, 12)
        Text_313.Text = COUNTALL(3, 13)
        Text314.Text = COUNTALL(3, 14)
        Text_315.Text = COUNTALL(3, 15)

        ' NA counters go into the controls prefixed 4.
        Text_400.Text = COUNTALL(4, 0)
        Text_401.Text = COUNTALL(4, 1)
        Text_402.Text = COUNTALL(4, 2)
        Text_403.Text = COUNTALL(4, 3)

        Text_405.Text = COUNTALL(4, 5)
        Text_406.Text = COUNTALL(4, 6)
        Text_407.Text = COUNTALL(4, 7)
        Text_408.Text = COUNTALL(4, 8)
        Text_409.Text = COUNTALL(4, 9)
        Text_410.Text = COUNTALL(4, 10)
        Text_411.Text = COUNTALL(4, 11)
        Text_412.Text = COUNTALL(4, 12)
        Text_413.Text = COUNTALL(4, 13)
        ' Text414 also has no underscore and shows NA slot 14.
        Text414.Text = COUNTALL(4, 14)
        Text_415.Text = COUNTALL(4, 15)

        ' OC counters go into the controls prefixed 5.
        Text_500.Text = COUNTALL(5, 0)
        Text_501.Text = COUNTALL(5, 1)
        Text_502.Text = COUNTALL(5, 2)
        Text_503.Text = COUNTALL(5, 3)

        Text_505.Text = COUNTALL(5, 5)
        Text_506.Text = COUNTALL(5, 6)
        Text_507.Text = COUNTALL(5, 7)
        Text_508.Text = COUNTALL(5, 8)
        Text_509.Text = COUNTALL(5, 9)
        ' Text510 and, below, Text514 have no underscore; they show OC slots 10 and 14.
        Text510.Text = COUNTALL(5, 10)
        Text_511.Text = COUNTALL(5, 11)
        Text_512.Text = COUNTALL(5, 12)
        Text_513.Text = COUNTALL(5, 13)
        Text514.Text = COUNTALL(5, 14)
        Text_515.Text = COUNTALL(5, 15)

        ' SA counters go into the controls prefixed 6. No control row 7 is filled, and row 8 holds
        ' the totals.
        Text_600.Text = COUNTALL(6, 0)
        Text_601.Text = COUNTALL(6, 1)
        Text_602.Text = COUNTALL(6, 2)
        Text_603.Text = COUNTALL(6, 3)

        Text_605.Text = COUNTALL(6, 5)
        Text_606.Text = COUNTALL(6, 6)
        Text_607.Text = COUNTALL(6, 7)
        Text_608.Text = COUNTALL(6, 8)
        Text_609.Text = COUNTALL(6, 9)
        Text_610.Text = COUNTALL(6, 10)
        Text_611.Text = COUNTALL(6, 11)
        Text_612.Text = COUNTALL(6, 12)
        Text_613.Text = COUNTALL(6, 13)
        Text_614.Text = COUNTALL(6, 14)
        Text_615.Text = COUNTALL(6, 15)

        ' Kei1 to Kei4 sum slots 0 to 3 over the seven continents, one number above their slot.
        ' Kei5 to Kei15 sum slots 5 to 15, with name and slot numbers matching.
        Dim Kei1 As Integer = COUNTALL(0, 0) + COUNTALL(1, 0) + COUNTALL(2, 0) + COUNTALL(3, 0) + COUNTALL(4, 0) + COUNTALL(5, 0) + COUNTALL(6, 0)
        Dim Kei2 As Integer = COUNTALL(0, 1) + COUNTALL(1, 1) + COUNTALL(2, 1) + COUNTALL(3, 1) + COUNTALL(4, 1) + COUNTALL(5, 1) + COUNTALL(6, 1)
        Dim Kei3 As Integer = COUNTALL(0, 2) + COUNTALL(1, 2) + COUNTALL(2, 2) + COUNTALL(3, 2) + COUNTALL(4, 2) + COUNTALL(5, 2) + COUNTALL(6, 2)
        Dim Kei4 As Integer = COUNTALL(0, 3) + COUNTALL(1, 3) + COUNTALL(2, 3) + COUNTALL(3, 3) + COUNTALL(4, 3) + COUNTALL(5, 3) + COUNTALL(6, 3)

        Dim Kei5 As Integer = COUNTALL(0, 5) + COUNTALL(1, 5) + COUNTALL(2, 5) + COUNTALL(3, 5) + COUNTALL(4, 5) + COUNTALL(5, 5) + COUNTALL(6, 5)
        Dim Kei6 As Integer = COUNTALL(0, 6) + COUNTALL(1, 6) + COUNTALL(2, 6) + COUNTALL(3, 6) + COUNTALL(4, 6) + COUNTALL(5, 6) + COUNTALL(6, 6)
        Dim Kei7 As Integer = COUNTALL(0, 7) + COUNTALL(1, 7) + COUNTALL(2, 7) + COUNTALL(3, 7) + COUNTALL(4, 7) + COUNTALL(5, 7) + COUNTALL(6, 7)

        ' Kei8 sums slot 8 over all continents, the figure for column 17.
        Dim Kei8 As Integer = COUNTALL(0, 8) + COUNTALL(1, 8) + COUNTALL(2, 8) + COUNTALL(3, 8) + COUNTALL(4, 8) + COUNTALL(5, 8) + COUNTALL(6, 8)
        Dim Kei9 As Integer = COUNTALL(0, 9) + COUNTALL(1, 9) + COUNTALL(2, 9) + COUNTALL(3, 9) + COUNTALL(4, 9) + COUNTALL(5, 9) + COUNTALL(6, 9)
        Dim Kei10 As Integer = COUNTALL(0, 10) + COUNTALL(1, 10) + COUNTALL(2, 10) + COUNTALL(3, 10) + COUNTALL(4, 10) + COUNTALL(5, 10) + COUNTALL(6, 10)

        Dim Kei11 As Integer = COUNTALL(0, 11) + COUNTALL(1, 11) + COUNTALL(2, 11) + COUNTALL(3, 11) + COUNTALL(4, 11) + COUNTALL(5, 11) + COUNTALL(6, 11)
        Dim Kei12 As Integer = COUNTALL(0, 12) + COUNTALL(1, 12) + COUNTALL(2, 12) + COUNTALL(3, 12) + COUNTALL(4, 12) + COUNTALL(5, 12) + COUNTALL(6, 12)
        Dim Kei13 As Integer = COUNTALL(0, 13) + COUNTALL(1, 13) + COUNTALL(2, 13) + COUNTALL(3, 13) + COUNTALL(4, 13) + COUNTALL(5, 13) + COUNTALL(6, 13)

        ' Kei14 sums slot 14, the figure for column 23.
        Dim Kei14 As Integer = COUNTALL(0, 14) + COUNTALL(1, 14) + COUNTALL(2, 14) + COUNTALL(3, 14) + COUNTALL(4, 14) + COUNTALL(5, 14) + COUNTALL(6, 14)
        ' Kei15 is the number of non-deleted rows carrying one of the seven codes. For example, 2
        ' AN rows and 5 EU rows with no others give Kei15 = 7.
        Dim Kei15 As Integer = COUNTALL(0, 15) + COUNTALL(1, 15) + COUNTALL(2, 15) + COUNTALL(3, 15) + COUNTALL(4, 15) + COUNTALL(5, 15) + COUNTALL(6, 15)

        ' Totals go into row 8 of the control grid, in the same slot order as the continent rows.
        ' Kei1 goes into Text_800 and Kei15 into Text_815.
        Text_800.Text = Kei1
        Text_801.Text = Kei2
        Text_802.Text = Kei3
        Text_803.Text = Kei4
        Text_805.Text = Kei5
        Text_806.Text = Kei6
        Text_807.Text = Kei7
        Text_808.Text = Kei8
        Text_809.Text = Kei9
        Text_810.Text = Kei10
        Text_811.Text = Kei11
        Text_812.Text = Kei12
        Text_813.Text = Kei13
        Text_814.Text = Kei14
        Text_815.Text = Kei15

        ' Dividing two Integers with / gives a Double ratio of column-9 matches to all non-deleted
        ' rows of the continent. The "%" in the format multiplies by 100, and "00.0" pads to two
        ' integer digits with one decimal, keeping the literal leading space. For example, 3 of 12
        ' rows gives 0.25, shown as " 25.0 %", and 1 of 40 gives 0.025, shown as " 02.5 %".
        Label_AN.Text = Format(COUNTALL(0, 0) / COUNTALL(0, 15), " 00.0 %")
        Label_AF.Text = Format(COUNTALL(1, 0) / COUNTALL(1, 15), " 00.0 %")
        Label_AS.Text = Format(COUNTALL(2, 0) / COUNTALL(2, 15), " 00.0 %")
        Label_EU.Text = Format(COUNTALL(3, 0) / COUNTALL(3, 15), " 00.0 %")
        Label_NA.Text = Format(COUNTALL(4, 0) / COUNTALL(4, 15), " 00.0 %")
        Label_OC.Text = Format(COUNTALL(5, 0) / COUNTALL(5, 15), " 00.0 %")
        Label_SA.Text = Format(COUNTALL(6, 0) / COUNTALL(6, 15), " 00.0 %")

        ' The overall rate reads the totals back from Text_800 and Text_815 with CInt rather than
        ' using Kei1 and Kei15. It therefore depends on those boxes having been filled just above.
        ' For example, Kei1 = 30 and Kei15 = 120 give " 25.0 %".
        Label_AL.Text = Format(CInt(Text_800.Text) / CInt(Text_815.Text), " 00.0 %")

        ' The beep gives an audible sign that the recount and every control update have finished.
        Beep()

    End Sub


#End Region

End Class
