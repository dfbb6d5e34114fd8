' Tallies logged contacts by mode group and by amateur band, and writes the counts into the form's
' text boxes. Clicking the count button walks every row of Main's HAMLOG binding source. Each row
' is classified by the first two characters of grid column 3 and the first three characters of
' column 4, and Tbox's progress bar advances once per row. The counters are not local; GoukeiSyoki
' runs just before the loop adds to them. Afterwards the totals are summed, the grid scrolls back
' to its top, TitlesName is set, SERIES1 is called and Tbox is closed.
Partial Public Class DXCC_Count
    Inherits System.Windows.Forms.Form

    Private Sub But_Count_Click(sender As Object, e As EventArgs) Handles But_Count.Click
        Dim I As Integer

        Text_PicData.Text = Main.HAMLOGBindingSource.Count.ToString    '.Positionでは０開始の為１少ない
        I = Main.HAMLOGBindingSource.Count - 1  '初期画面時は-1となるため注意
        Text_PicData.Text = I + 1
        If I > 5000 Then
            Dim Q As DialogResult = MessageBox.Show(Text_PicData.Text & " 件の多くのデータがあります。" & vbCrLf &
            "引き続きグラフ処理を実施しますか？" & vbCrLf & vbCrLf,
            "ＤＸＣＣ検索実施確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Q = Windows.Forms.DialogResult.No Then Exit Sub
        End If

        ' The bar runs from 0 to the last row index, matching the J values set in the loop.
        Tbox.P_Bar.Maximum = I
        Tbox.Pbar("ＱＳＯ数　カウント")

        GoukeiSyoki()

        For J As Integer = 0 To I
            Tbox.P_Bar.Value = J
            ' Setting Position moves the binding source's current record, but the values are read
            ' from grid row J by index, so both must list rows in the same order.
            Main.HAMLOGBindingSource.Position = J
            Dim Freq As String = Main.HAMLOGDataGridView.Item(3, J).Value.ToString
            Dim Txt As String = Main.HAMLOGDataGridView.Item(4, J).Value.ToString

            ' DMix counts every row, whatever its mode or band, so it is the grand total shown in
            ' Text_1M and Text_2T.
            DMix += 1
            ' The mode group comes from the untrimmed first two characters: "CW" adds to DCw, and
            ' "FT8" (prefix "FT") adds to DRtty. Any other prefix, FM included, adds to no mode
            ' counter.
            Select Case Mid(Freq, 1, 2)
                Case "SS", "AM"
                    DSsb += 1
                Case "CW"
                    DCw += 1
                Case "RT", "RO", "PS", "MF", "JT", "OL", "FT"
                    DRtty += 1
            End Select
            ' The band is chosen by string comparison of the first three characters, not by
            ' numeric value. "7.025" gives "7.0", which lies inside "7.0" To "7.2". "10.1" gives
            ' "10.", which sorts after "1.9" because "0" is greater than ".", so only its own case
            ' matches.
            Select Case Mid(Txt, 1, 3)
                Case "1.8" To "1.9" : D16 += 1
                Case "3.0" To "3.9" : D80 += 1
                Case "7.0" To "7.2" : D40 += 1
                Case "10." : D30 += 1
                Case "14." : D20 += 1
                Case "18." : D17 += 1
                Case "21." : D15 += 1
                Case "24." : D12 += 1
                Case "28." To "29." : D10 += 1
                Case "50." To "54." : D06 += 1
            End Select
            ' The per-band mode counts repeat the band test but trim the mode text first. The 80 m
            ' case starts at "3.5" rather than "3.0", so a frequency such as "3.2" reaches D80 but
            ' not Dc80, Ds80 or Dr80.
            Select Case Mid(Txt, 1, 3)
                Case "1.8" To "1.9"
                    Select Case Mid(Trim(Freq), 1, 2)
                        Case "CW" : Dc19 += 1
                        Case "SS", "AM" : Ds19 += 1
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Dr19 += 1
                    End Select
                Case "3.5" To "3.9"
                    Select Case Mid(Trim(Freq), 1, 2)
                        Case "CW" : Dc80 += 1
                        Case "SS", "AM" : Ds80 += 1
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Dr80 += 1
                    End Select
                Case "7.0" To "7.2"
                    Select Case Mid(Trim(Freq), 1, 2)
                        Case "CW" : Dc40 += 1
                        Case "SS", "AM" : Ds40 += 1
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Dr40 += 1
                    End Select
                ' This band has no SSB/AM branch, so phone contacts on 10 MHz count in D30 but in
                ' no per-mode counter.
                Case "10."
                    Select Case Mid(Trim(Freq), 1, 2)
                        Case "CW" : Dc30 += 1
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Dr30 += 1
                    End Select
                Case "14."
                    Select Case Mid(Trim(Freq), 1, 2)
                        Case "CW" : Dc20 += 1
                        Case "SS", "AM" : Ds20 += 1
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Dr20 += 1
                    End Select
                Case "18."
                    Select Case Mid(Trim(Freq), 1, 2)
                        Case "CW" : Dc17 += 1
                        Case "SS", "AM" : Ds17 += 1
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Dr17 += 1
                    End Select
                Case "21."
                    Select Case Mid(Trim(Freq), 1, 2)
                        Case "CW" : Dc15 += 1
                        Case "SS", "AM" : Ds15 += 1
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Dr15 += 1
                    End Select
                Case "24."
                    Select Case Mid(Trim(Freq), 1, 2)
                        Case "CW" : Dc12 += 1
                        Case "SS", "AM" : Ds12 += 1
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Dr12 += 1
                    End Select
                ' FM is added to the phone counter only on this band and on 50 MHz.
                Case "28." To "29."
                    Select Case Mid(Trim(Freq), 1, 2)
                        Case "CW" : Dc10 += 1
                        Case "SS", "AM", "FM" : Ds10 += 1
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Dr10 += 1
                    End Select
                Case "50." To "54."
                    Select Case Mid(Trim(Freq), 1, 2)
                        Case "CW" : Dc06 += 1
                        Case "SS", "AM", "FM" : Ds06 += 1
                        Case "RT", "PS", "RO", "JT", "OL", "FT", "MF" : Dr06 += 1
                    End Select
            End Select

        Next

        ' When Check_NotKey is cleared, the mode totals are still computed but are shown as zero.
        If Check_NotKey.Checked = True Then
            Text_1M.Text = DMix
            Text_1C.Text = DCw
            Text_1S.Text = DSsb
            Text_1R.Text = DRtty
        Else
            Text_1M.Text = "0"
            Text_1C.Text = "0"
            Text_1S.Text = "0"
            Text_1R.Text = "0"
        End If

        Text_219.Text = D16
        Text_235.Text = D80
        Text_240.Text = D40
        Text_230.Text = D30
        Text_220.Text = D20
        Text_218.Text = D17
        Text_221.Text = D15
        Text_224.Text = D12
        Text_228.Text = D10
        Text_250.Text = D06
        Text_2T.Text = DMix

        Text_319.Text = Dc19
        Text_335.Text = Dc80
        Text_370.Text = Dc40
        Text_310.Text = Dc30
        Text_314.Text = Dc20
        Text_318.Text = Dc17
        Text_321.Text = Dc15
        Text_324.Text = Dc12
        Text_328.Text = Dc10
        Text_350.Text = Dc06

        Text_419.Text = Ds19
        Text_435.Text = Ds80
        Text_470.Text = Ds40

        Text_414.Text = Ds20
        Text_418.Text = Ds17
        Text_421.Text = Ds15
        Text_424.Text = Ds12
        Text_428.Text = Ds10
        Text_450.Text = Ds06

        Text_519.Text = Dr19
        Text_535.Text = Dr80
        Text_570.Text = Dr40
        Text_510.Text = Dr30
        Text_514.Text = Dr20
        Text_518.Text = Dr17
        Text_521.Text = Dr15
        Text_524.Text = Dr12
        Text_528.Text = Dr10
        Text_550.Text = Dr06

        ' With Check_Print checked, the 50 MHz counts are left out of the three mode totals. T2
        ' has no 10 MHz term in either branch because no such counter is filled.
        If Check_Print.Checked Then
            T1 = Dc19 + Dc80 + Dc40 + Dc30 + Dc20 + Dc17 + Dc15 + Dc12 + Dc10
            T2 = Ds19 + Ds80 + Ds40 + Ds20 + Ds17 + Ds15 + Ds12 + Ds10
            T3 = Dr19 + Dr80 + Dr40 + Dr30 + Dr20 + Dr17 + Dr15 + Dr12 + Dr10
        Else
            T1 = Dc19 + Dc80 + Dc40 + Dc30 + Dc20 + Dc17 + Dc15 + Dc12 + Dc10 + Dc06
            T2 = Ds19 + Ds80 + Ds40 + Ds20 + Ds17 + Ds15 + Ds12 + Ds10 + Ds06
            T3 = Dr19 + Dr80 + Dr40 + Dr30 + Dr20 + Dr17 + Dr15 + Dr12 + Dr10 + Dr06
        End If

        Text_3T.Text = T1
        Text_4T.Text = T2
        Text_5T.Text = T3
        ' Text_7T is the sum of the three mode totals, so it can be lower than DMix when rows
        ' match no mode branch.
        Text_7T.Text = T1 + T2 + T3

        ' Each per-band total adds that band's three mode counters; 10 MHz has only CW and data,
        ' and no 50 MHz total box is filled here.
        Text_719.Text = Dc19 + Ds19 + Dr19
        Text_735.Text = Dc80 + Ds80 + Dr80
        Text_770.Text = Dc40 + Ds40 + Dr40
        Text_710.Text = Dc30 + Dr30
        Text_714.Text = Dc20 + Ds20 + Dr20
        Text_718.Text = Dc17 + Ds17 + Dr17
        Text_721.Text = Dc15 + Ds15 + Dr15
        Text_724.Text = Dc12 + Ds12 + Dr12
        Text_728.Text = Dc10 + Ds10 + Dr10

        ' Scrolls back to the first row after the loop has moved through every position.
        Main.HAMLOGDataGridView.FirstDisplayedScrollingRowIndex = 0
        Tbox.P_Bar.Value = 0
        TitlesName = "⑧　バンド・別モード別、ＱＳＯ数   抽出データ 表示数"
        ' TitlesName is set before SERIES1 is called, and Tbox is closed last, after the bar has
        ' been reset to 0.
        SERIES1()
        Tbox.Close()
    End Sub
End Class
