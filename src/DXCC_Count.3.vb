' Part of the DXCC_Count form that tallies one log entry into the DXCC table held by Main.
' CountDxccChk receives one entry's call, mode, frequency, DXCC number and QSL code, plus that
' entry's row index j in HAMLOGDataGridView. It finds the DXCC row in HAMCANDataGridView through
' HAMCANBindingSource, then writes the QSL code into a first-entry column, a mode column, a band
' column and a band-plus-mode column. Entries with no matching DXCC row are reported by prepending
' a line to Text_DxccMsg instead. All state lives in Main's grids, so repeated calls for one DXCC
' number overwrite earlier codes, except columns 9, 50 and 58, which are set only while column 9
' is still a single space.
Partial Public Class DXCC_Count
    Inherits Form

    Private Sub CountDxccChk(ByVal Ken_CAL As String, ByVal Ken_MODE As String, ByVal Ken_FRQ As String, ByVal Ken_DXCCno As String, ByVal Ken_QSL As String, j As Integer)

        ' Find returns -1 when no row has this DXCCno. Otherwise K is used directly as the row
        ' index of HAMCANDataGridView, so the binding source and the grid must list rows in the
        ' same order.
        Dim K As Integer = Main.HAMCANBindingSource.Find("DXCCno", Ken_DXCCno)
        If K < 0 Then
            ' "---" and calls containing "/MM" are dropped silently. Any other unknown number is
            ' reported.
            If Ken_DXCCno = "---" Then Exit Sub
            If InStr(Ken_CAL, "/MM") > 0 Then Exit Sub           ' //MM
            ' The new line goes before the existing text, so the latest problem appears at the top
            ' of the message box.
            Text_DxccMsg.Text = "要チェック: DXCCno?：" & (Ken_CAL & " " & Ken_MODE & " " & Ken_FRQ & " " & Ken_DXCCno) & vbCrLf & Text_DxccMsg.Text
        Else

            ' Rows whose first cell starts with a middle-dot character, in either the half-width
            ' or the full-width form, are never updated.
            If Mid(Main.HAMCANDataGridView.Item(0, K).Value.ToString, 1, 1) = "･" Or Mid(Main.HAMCANDataGridView.Item(0, K).Value.ToString, 1, 1) = "・" Then Exit Sub

            ' This is a string comparison, so an empty or blank mode or frequency ends the call
            ' before anything is written.
            If Trim(Ken_MODE) <= " " Then Exit Sub
            If Trim(Ken_FRQ) <= " " Then Exit Sub                               '20201008 ADD
            ' Frequencies whose first three characters are 144 or 145, or fall between 431 and 436
            ' by string order (for example "432.100"), are skipped.
            If Mid(Ken_FRQ, 1, 3) <> "144" And Mid(Ken_FRQ, 1, 3) <> "145" Then
                If Mid(Ken_FRQ, 1, 3) >= "431" And Mid(Ken_FRQ, 1, 3) <= "436" Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If

            '最初のシリアルはQSLカードコードを書く
            Dim J_BY, J_CH, J_DO, J_DP As String
            ' A single space in column 9 marks a DXCC row not yet filled. Only the first
            ' qualifying entry writes its QSL code here and, if the checkboxes are ticked, copies
            ' columns 1 and 2 of log row j.
            If Main.HAMCANDataGridView.Item(9, K).Value.ToString = " " Then
                Main.HAMCANDataGridView.Item(9, K).Value = Ken_QSL

                J_BY = Main.HAMLOGDataGridView.Item(1, j).Value.ToString
                J_CH = Main.HAMLOGDataGridView.Item(2, j).Value.ToString
                J_DO = Main.HAMLOGDataGridView.Item(3, j).Value.ToString
                J_DP = Main.HAMLOGDataGridView.Item(4, j).Value.ToString

                If ChecCalOut.Checked Then Main.HAMCANDataGridView.Item(50, K).Value = J_BY      'DXCC WEB用
                If ChecDateOut.Checked Then Main.HAMCANDataGridView.Item(58, K).Value = J_CH     '日付(出)

            End If

            ' The first two characters of the untrimmed mode choose the column: SS or AM goes to
            ' 10, CW to 11, and the listed digital prefixes to 12. Other modes, such as FM, write
            ' no mode column.
            Select Case Mid(Ken_MODE, 1, 2)
                Case "SS", "AM"
                    Main.HAMCANDataGridView.Item(10, K).Value = Ken_QSL        'SSB
                Case "CW"
                    Main.HAMCANDataGridView.Item(11, K).Value = Ken_QSL        'CW
                Case "RT", "PS", "RO", "JT", "OL", "FT", "MF"
                    Main.HAMCANDataGridView.Item(12, K).Value = Ken_QSL        'デジ
            End Select

            ' Bands are matched by comparing the first three characters as strings. For example,
            ' "14.074" gives "14." and writes column 18, while "3.525" gives "3.5", which lies
            ' within "3.0" to "3.9" and writes column 15. Frequencies outside these ranges leave
            ' every band column untouched.
            Select Case Mid(Ken_FRQ, 1, 3)
                Case "1.8" To "1.9" : Main.HAMCANDataGridView.Item(14, K).Value = Ken_QSL
                Case "3.0" To "3.9" : Main.HAMCANDataGridView.Item(15, K).Value = Ken_QSL
                Case "7.0" To "7.2" : Main.HAMCANDataGridView.Item(16, K).Value = Ken_QSL
                Case "10." : Main.HAMCANDataGridView.Item(17, K).Value = Ken_QSL
                Case "14." : Main.HAMCANDataGridView.Item(18, K).Value = Ken_QSL
                Case "18." : Main.HAMCANDataGridView.Item(19, K).Value = Ken_QSL
                Case "21." : Main.HAMCANDataGridView.Item(20, K).Value = Ken_QSL
                Case "24." : Main.HAMCANDataGridView.Item(21, K).Value = Ken_QSL
                Case "28." To "29." : Main.HAMCANDataGridView.Item(22, K).Value = Ken_QSL
                Case "50." To "54." : Main.HAMCANDataGridView.Item(23, K).Value = Ken_QSL
            End Select

            ' The band ranges here are not the same as above. "3.0" to "3.4" fill column 15 but no
            ' band-plus-mode column, because this block starts at "3.5".
            Select Case Mid(Ken_FRQ, 1, 3)
                ' On 1.8 and 10 there is no phone column, so SS and AM entries on those bands set
                ' only the mode and band columns.
                Case "1.8" To "1.9" : Select Case Mid(Trim(Ken_MODE), 1, 2)
                        Case "CW" : Main.HAMCANDataGridView.Item(25, K).Value = Ken_QSL                        'D
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Main.HAMCANDataGridView.Item(26, K).Value = Ken_QSL
                    End Select
                Case "3.5" To "3.9" : Select Case Mid(Trim(Ken_MODE), 1, 2)
                        Case "AM", "SS" : Main.HAMCANDataGridView.Item(28, K).Value = Ken_QSL
                        Case "CW" : Main.HAMCANDataGridView.Item(27, K).Value = Ken_QSL
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Main.HAMCANDataGridView.Item(29, K).Value = Ken_QSL
                    End Select
                Case "7.0" To "7.2" : Select Case Mid(Trim(Ken_MODE), 1, 2)
                        Case "AM", "SS" : Main.HAMCANDataGridView.Item(31, K).Value = Ken_QSL
                        Case "CW" : Main.HAMCANDataGridView.Item(30, K).Value = Ken_QSL
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Main.HAMCANDataGridView.Item(32, K).Value = Ken_QSL
                    End Select
                Case "10." : Select Case Mid(Trim(Ken_MODE), 1, 2)
                        Case "CW" : Main.HAMCANDataGridView.Item(33, K).Value = Ken_QSL
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Main.HAMCANDataGridView.Item(34, K).Value = Ken_QSL
                    End Select
                Case "14." : Select Case Mid(Trim(Ken_MODE), 1, 2)
                        Case "CW" : Main.HAMCANDataGridView.Item(35, K).Value = Ken_QSL
                        Case "AM", "SS" : Main.HAMCANDataGridView.Item(36, K).Value = Ken_QSL
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Main.HAMCANDataGridView.Item(37, K).Value = Ken_QSL
                    End Select
                Case "18." : Select Case Mid(Trim(Ken_MODE), 1, 2)
                        Case "CW" : Main.HAMCANDataGridView.Item(38, K).Value = Ken_QSL
                        Case "AM", "SS" : Main.HAMCANDataGridView.Item(39, K).Value = Ken_QSL
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Main.HAMCANDataGridView.Item(40, K).Value = Ken_QSL
                    End Select
                Case "21." : Select Case Mid(Trim(Ken_MODE), 1, 2)
                        Case "CW" : Main.HAMCANDataGridView.Item(41, K).Value = Ken_QSL
                        Case "AM", "SS" : Main.HAMCANDataGridView.Item(42, K).Value = Ken_QSL
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Main.HAMCANDataGridView.Item(43, K).Value = Ken_QSL
                    End Select
                Case "24." : Select Case Mid(Trim(Ken_MODE), 1, 2)
                        Case "CW" : Main.HAMCANDataGridView.Item(44, K).Value = Ken_QSL
                        Case "AM", "SS" : Main.HAMCANDataGridView.Item(45, K).Value = Ken_QSL
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Main.HAMCANDataGridView.Item(46, K).Value = Ken_QSL
                    End Select
                Case "28." To "29." : Select Case Mid(Trim(Ken_MODE), 1, 2)
                        Case "CW" : Main.HAMCANDataGridView.Item(47, K).Value = Ken_QSL
                        ' Only on 28 and 50 does FM count as phone.
                        Case "AM", "SS", "FM" : Main.HAMCANDataGridView.Item(48, K).Value = Ken_QSL
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Main.HAMCANDataGridView.Item(49, K).Value = Ken_QSL
                    End Select
                Case "50." To "54." : Select Case Mid(Trim(Ken_MODE), 1, 2)
                        Case "CW" : Main.HAMCANDataGridView.Item(51, K).Value = Ken_QSL
                        Case "AM", "SS", "FM" : Main.HAMCANDataGridView.Item(52, K).Value = Ken_QSL
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Main.HAMCANDataGridView.Item(53, K).Value = Ken_QSL
                    End Select
            End Select

        End If

    End Sub

End Class
