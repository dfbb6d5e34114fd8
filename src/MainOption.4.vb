' Records a status for one DXCC entity in the main form's grid and then saves the whole table.
' DxccChkOP finds the entity's row through Main's binding source and writes the status into four
' kinds of column: an overall column, one mode column, one band column, and one band-and-mode
' column. The band-and-mode column receives either CalDT or the marker "T". The mode is the first
' two characters of dxMod, and the band is the integer part of dxFrq up to and including its
' decimal point. Main's HAMCAN grid and binding source must be loaded before this runs, and the
' save call comes last so it sees every edit.
Imports JALVOLIN.Msgbox
Imports System.Net.Http

Partial Public Class MainOption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' dxKEN is matched against the DXCCno column, dxMod gives the mode, dxFrq is a frequency
    ''' string with a decimal point, dxQslR is the status written, and CalDT is stored in the
    ''' band-and-mode column when dxQslR is "R". In the overall, mode and band columns, a cell that
    ''' already holds "R" after trimming is never overwritten. So an "R" stays put, while any other
    ''' value there is replaced by each new call.
    ''' </summary>
    Private Sub DxccChkOP(ByVal dxKEN As String, ByVal dxMod As String, ByVal dxFrq As String, ByVal dxQslR As String, ByVal CalDT As String)

        Dim DXCCno As Integer   'これが見つけた行数
        ' Find returns the index of the first row whose DXCCno equals dxKEN, or -1 when none does.
        ' That index is then used directly as the grid row, which relies on the grid being bound
        ' to this binding source so both share one row order.
        DXCCno = Main.HAMCANBindingSource.Find("DXCCno", dxKEN)
        ' An unknown entity changes no cell and also skips the save at the end.
        If DXCCno < 0 Then Exit Sub  '該当なしはない

        '
        If Trim(Main.HAMCANDataGridView.Item(9, DXCCno).Value.ToString) <> "R" Then
            ' Column 9 holds the overall status. Every cell read in this method must hold a value,
            ' because ToString is called on it directly; a DBNull cell reads as an empty string,
            ' but a Nothing value would throw.
            Main.HAMCANDataGridView.Item(9, DXCCno).Value = dxQslR
        End If
        '
        Dim aMode As String
        ' Only the first two characters decide the mode, so "SSB" falls under "SS" and "CW-R"
        ' under "CW". Modes outside these lists, such as "FM", update no mode column here.
        Select Case Mid(dxMod, 1, 2)
            Case "SS"
                ' Column 10 is the SS mode column.
                If Trim(Main.HAMCANDataGridView.Item(10, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(10, DXCCno).Value = dxQslR

            Case "CW"
                ' Column 11 is the CW mode column.
                If Trim(Main.HAMCANDataGridView.Item(11, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(11, DXCCno).Value = dxQslR

            ' RT, PS, RO, JT and OL all share column 12, so any of them counts toward the same
            ' mode group.
            Case "RT", "PS", "RO", "JT", "OL"
                If Trim(Main.HAMCANDataGridView.Item(12, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(12, DXCCno).Value = dxQslR

        End Select
        '
        aMode = Trim(dxFrq)
        ' InStr gives the 1-based position of the first "." and Mid keeps everything up to it, so
        ' "14.025" becomes "14." and "7.0" becomes "7.". A frequency without a point gives
        ' position 0 and an empty string, which matches no band. Keeping the dot keeps "1."
        ' distinct from "14." and "18.".
        aMode = Mid(aMode, 1, InStr(aMode, "."))
        '
        Select Case aMode
            ' Band columns run from 14 for "1." up to 23 for "50." to "54.", one column per band
            ' in the order of these cases.
            Case "1."
                If Trim(Main.HAMCANDataGridView.Item(14, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(14, DXCCno).Value = dxQslR
            Case "3."
                If Trim(Main.HAMCANDataGridView.Item(15, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(15, DXCCno).Value = dxQslR
            Case "7."
                If Trim(Main.HAMCANDataGridView.Item(16, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(16, DXCCno).Value = dxQslR
            Case "10."
                If Trim(Main.HAMCANDataGridView.Item(17, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(17, DXCCno).Value = dxQslR
            Case "14."
                If Trim(Main.HAMCANDataGridView.Item(18, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(18, DXCCno).Value = dxQslR
            Case "18."
                If Trim(Main.HAMCANDataGridView.Item(19, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(19, DXCCno).Value = dxQslR
            Case "21."
                If Trim(Main.HAMCANDataGridView.Item(20, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(20, DXCCno).Value = dxQslR
            Case "24."
                If Trim(Main.HAMCANDataGridView.Item(21, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(21, DXCCno).Value = dxQslR
            ' The range is compared as text, not as a number, and both "28." and "29." fall inside
            ' it, so 28.x and 29.x frequencies share column 22.
            Case "28." To "29."             '28.0(　)-29.9(　)
                If Trim(Main.HAMCANDataGridView.Item(22, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(22, DXCCno).Value = dxQslR
            ' Likewise "50." through "54." share column 23. Columns 13 and 24 are not written by
            ' this method.
            Case "50." To "54."             '50.0(　)-54.9(　)
                If Trim(Main.HAMCANDataGridView.Item(23, DXCCno).Value.ToString) <> "R" Then Main.HAMCANDataGridView.Item(23, DXCCno).Value = dxQslR

        End Select
        '
        aMode = Mid(dxFrq, 1, InStr(dxFrq, "."))
        '
        Select Case aMode
            ' This second lookup takes the prefix from dxFrq without Trim. A frequency with
            ' leading spaces, for example, still matches a band above but gives a prefix such as "
            ' 14." here, which matches no case and leaves every band-and-mode column untouched.
            Case "1."
                ' Each band-and-mode cell follows one rule: it is written only when its current
                ' text is shorter than two characters, that is, empty or a single marker such as
                ' "T". It then gets CalDT when dxQslR is "R" and "T" otherwise. A cell holding two
                ' or more characters is never changed, while a "T" can later be replaced by CalDT.
                Select Case Mid(dxMod, 1, 2)
                    Case "CW"
                        ' Example: dxFrq "1.830", dxMod "CW", dxQslR "R" and an empty column 25
                        ' store CalDT. A later call with a status other than "R" finds the length
                        ' is at least two (when CalDT is) and leaves the cell alone.
                        If Len(Main.HAMCANDataGridView.Item(25, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(25, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(25, DXCCno).Value = "T"
                            End If
                        End If

                    ' On this band only, SS shares column 26 with the digital group. Every other
                    ' band that has an SS case gives SS a column of its own.
                    Case "RT", "PS", "RO", "JT", "OL", "SS"
                        If Len(Main.HAMCANDataGridView.Item(26, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(26, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(26, DXCCno).Value = "T"
                            End If
                        End If

                End Select
            ' Band "3." uses column 27 for CW, 28 for SS and 29 for the digital group.
            Case "3."
                Select Case Mid(dxMod, 1, 2)
                    Case "CW"
                        If Len(Main.HAMCANDataGridView.Item(27, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(27, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(27, DXCCno).Value = "T"
                            End If
                        End If
                    Case "SS"
                        If Len(Main.HAMCANDataGridView.Item(28, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(28, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(28, DXCCno).Value = "T"
                            End If
                        End If

                    Case "RT", "PS", "RO", "JT", "OL"
                        If Len(Main.HAMCANDataGridView.Item(29, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(29, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(29, DXCCno).Value = "T"
                            End If
                        End If

                End Select
            ' Band "7." uses columns 30, 31 and 32 in the same CW, SS and digital order.
            Case "7."
                Select Case Mid(dxMod, 1, 2)
                    Case "CW"
                        If Len(Main.HAMCANDataGridView.Item(30, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(30, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(30, DXCCno).Value = "T"
                            End If
                        End If
                    Case "SS"
                        If Len(Main.HAMCANDataGridView.Item(31, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(31, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(31, DXCCno).Value = "T"
                            End If
                        End If
                    Case "RT", "PS", "RO", "JT", "OL"
                        If Len(Main.HAMCANDataGridView.Item(32, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(32, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(32, DXCCno).Value = "T"
                            End If
                        End If

                End Select
            ' Band "10." has no SS case. An SS contact here still updates columns 10 and 17 above
            ' but no band-and-mode column.
            Case "10."
                Select Case Mid(dxMod, 1, 2)
                    Case "CW"
                        If Len(Main.HAMCANDataGridView.Item(33, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(33, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(33, DXCCno).Value = "T"
                            End If
                        End If

                    ' Column 34 takes the digital group on this band, directly after CW in column
                    ' 33.
                    Case "RT", "PS", "RO", "JT", "OL"
                        If Len(Main.HAMCANDataGridView.Item(34, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(34, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(34, DXCCno).Value = "T"
                            End If
                        End If

                End Select
            ' Band "14." uses columns 35, 36 and 37 for CW, SS and the digital group.
            Case "14."
                Select Case Mid(dxMod, 1, 2)
                    Case "CW"
                        If Len(Main.HAMCANDataGridView.Item(35, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(35, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(35, DXCCno).Value = "T"
                            End If
                        End If
                    Case "SS"
                        If Len(Main.HAMCANDataGridView.Item(36, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(36, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(36, DXCCno).Value = "T"
                            End If
                        End If

                    Case "RT", "PS", "RO", "JT", "OL"
                        If Len(Main.HAMCANDataGridView.Item(37, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(37, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(37, DXCCno).Value = "T"
                            End If
                        End If

                End Select
            ' Band "18." uses columns 38, 39 and 40.
            Case "18."
                Select Case Mid(dxMod, 1, 2)
                    Case "CW"
                        If Len(Main.HAMCANDataGridView.Item(38, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(38, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(38, DXCCno).Value = "T"
                            End If
                        End If
                    Case "SS"
                        If Len(Main.HAMCANDataGridView.Item(39, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(39, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(39, DXCCno).Value = "T"
                            End If
                        End If

                    Case "RT", "PS", "RO", "JT", "OL"
                        If Len(Main.HAMCANDataGridView.Item(40, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(40, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(40, DXCCno).Value = "T"
                            End If
                        End If

                End Select
            ' Band "21." uses columns 41, 42 and 43.
            Case "21."
                Select Case Mid(dxMod, 1, 2)
                    Case "CW"
                        If Len(Main.HAMCANDataGridView.Item(41, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(41, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(41, DXCCno).Value = "T"
                            End If
                        End If
                    Case "SS"
                        If Len(Main.HAMCANDataGridView.Item(42, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(42, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(42, DXCCno).Value = "T"
                            End If
                        End If

                    Case "RT", "PS", "RO", "JT", "OL"
                        If Len(Main.HAMCANDataGridView.Item(43, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(43, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(43, DXCCno).Value = "T"
                            End If
                        End If

                End Select
            ' Band "24." uses columns 44, 45 and 46.
            Case "24."
                Select Case Mid(dxMod, 1, 2)
                    Case "CW"
                        If Len(Main.HAMCANDataGridView.Item(44, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(44, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(44, DXCCno).Value = "T"
                            End If
                        End If
                    Case "SS"
                        If Len(Main.HAMCANDataGridView.Item(45, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(45, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(45, DXCCno).Value = "T"
                            End If
                        End If

                    Case "RT", "PS", "RO", "JT", "OL"
                        If Len(Main.HAMCANDataGridView.Item(46, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(46, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(46, DXCCno).Value = "T"
                            End If
                        End If

                End Select
            ' This is the same text range as in the band step above, so 28.x and 29.x frequencies
            ' both land in columns 47 to 49.
            Case "28." To "29."    '28.0 28.99999 までOK
                Select Case Mid(dxMod, 1, 2)
                    Case "CW"
                        If Len(Main.HAMCANDataGridView.Item(47, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(47, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(47, DXCCno).Value = "T"
                            End If
                        End If
                    Case "SS"
                        If Len(Main.HAMCANDataGridView.Item(48, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(48, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(48, DXCCno).Value = "T"
                            End If
                        End If

                    Case "RT", "PS", "RO", "JT", "OL"
                        If Len(Main.HAMCANDataGridView.Item(49, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(49, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(49, DXCCno).Value = "T"
                            End If
                        End If

                End Select
            ' Columns 51 to 54 serve this band, and column 50 is skipped. This is the only band
            ' with an FM case.
            Case "50." To "54."    '50.0 から54.9 までOK
                Select Case Mid(dxMod, 1, 2)
                    Case "CW"
                        If Len(Main.HAMCANDataGridView.Item(51, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(51, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(51, DXCCno).Value = "T"
                            End If
                        End If

                    Case "SS"
                        If Len(Main.HAMCANDataGridView.Item(52, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(52, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(52, DXCCno).Value = "T"
                            End If
                        End If

                    Case "RT", "PS", "RO", "JT", "OL"
                        If Len(Main.HAMCANDataGridView.Item(53, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(53, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(53, DXCCno).Value = "T"
                            End If
                        End If

                    ' FM writes to a band-and-mode column only here. On other bands FM has no
                    ' case, and it has no mode column in the first step either.
                    Case "FM"
                        If Len(Main.HAMCANDataGridView.Item(54, DXCCno).Value.ToString) < 2 Then
                            If dxQslR = "R" Then
                                Main.HAMCANDataGridView.Item(54, DXCCno).Value = CalDT
                            Else
                                Main.HAMCANDataGridView.Item(54, DXCCno).Value = "T"
                            End If
                        End If

                End Select
        End Select

        ' The save runs once after all edits whenever the row was found. It runs even when nothing
        ' changed because every target cell already held "R" or two or more characters.
        Main.MainAllDbUpdate("ＤＸＣＣチェック　ＮＥＷ、バンド・モード ")

    End Sub

End Class
