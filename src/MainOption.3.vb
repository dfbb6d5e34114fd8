' Reads an ADIF export line by line and joins the upper-cased lines into one record text until a
' line holding <EOR> closes it; any text before the header's EOH marker is thrown away. Each
' record that names CALL, QSO_DATE and TIME_ON is split into the shared Dt_QSO slots, given
' country data from the HAMCAN table, written as a new row of the main HAMLOG grid and passed to
' DxccChkOP. Other records are logged to InportErr.TXT. Main.MainAllDbUpdate runs after every
' record, and a count and error summary follow the last line.
Imports System.IO

Partial Public Class MainOption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Imports each &lt;EOR&gt;-terminated record of the ADIF file named in Text_File into the main
    ''' log grid, after the user confirms. Records without CALL, QSO_DATE or TIME_ON are counted in
    ''' kensuErr and written to InportErr.TXT under JALVOLIN_MainDir. Records that throw while parsing
    ''' are handled the same way.
    ''' </summary>
    Private Sub LOGadifDATAinput() ''2019/10/20

        ''タイトル　ＱＳＯデータ取込　外部ソフトからのインポート（ＡＤＩＦ仕様）
        '';入力データは、EOR行（QSO単位）でＬＧ交信記録に取り込みます。
        ''[ADIF] http://www.adif.org/

        Dim result As DialogResult = MessageBox.Show("「ＡＤＩＦ(.ADI)」ファイルからのインポートをしますか？" & vbCrLf &
            "すでに取り込み済のデータとの重複（デュープ）に注意してください。" & vbCrLf &
            "重複が発生するとインデックスが同一となりその後、取り込みに失敗の可能性があります。" & vbCrLf &
            "エラーが発生すると［C:\JALVOLIN\InportErr.TXT］が作成されます。", "実施確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Any answer other than Yes leaves the log, the progress box and the error file untouched.
        If result <> DialogResult.Yes Then Exit Sub

        ' The error file is opened in append mode at each write, so entries from earlier imports
        ' stay in it.
        Dim Lot_File As String = JALVOLIN_MainDir & "\InportErr.TXT"

        ' The source path comes from the form's file text box as typed; the existence check below
        ' is the only check made before the file is opened.
        Dim Pass1 As String = Text_File.Text
        Dim inputdata As String = ""
        Dim sBuffer As String
        Dim chk As String
        Dim sendBuffer As String
        Dim ADTime As String
        ' ErrStr gathers the full text of every failed record, one per line, for the closing
        ' dialog; it stays empty when every record imports.
        Dim ErrStr As String = ""

        ' HAMADbcc counts lines read, not records, and drives the progress bar; kensuErr counts
        ' failed records and failed database updates; kensuA counts records that passed the tag
        ' check.
        Dim HAMADbcc As Integer = 0
        Dim kensuErr As Long = 0
        Dim kensuA As Long = 0

        ' The progress box is opened before the file check, so its maximum comes from Label_KenA
        ' and not from the file's own line count.
        Tbox.Pbar("ＱＳＯデータ取込　ＡＤＩＦ取込")
        Tbox.P_Bar.Maximum = Label_KenA

        Cursor = Cursors.WaitCursor ''マウスポインタを　"WaitCursor" にする

        ' A missing file only shows this message; the counters stay at zero and no summary or
        ' error dialog follows.
        If File.Exists(Pass1) = False Then 'ファイル存在確認
            MsgBox(Pass1 & "　が見つかりませんでした。" & vbCrLf & "このファイルを使用するには、ＥＤＸＧホームページ「KANKEI.zip」" &
            "内より取り込んでください。")
        Else
            ' An exception while opening or reading the file ends the loop and is caught with no
            ' message, so control still reaches the closing summary with whatever counts were
            ' reached.
            Try ''ADIFデータを取込
                Dim para As Integer

                ' Shift-JIS decoding keeps Japanese text in NAME, QTH and COMMENT values readable;
                ' the reader is disposed when the loop ends.
                Using sr As StreamReader = New StreamReader(Pass1, System.Text.Encoding.GetEncoding("Shift-JIS")) ' ファイルを開く Shift-JIS
                    While sr.Peek() > 0 ' 最後の行だったら False、まだ続きがあれば True

                        ' A new number is drawn for every line, but only the one drawn on the line
                        ' that carries <EOR> goes into that record's key in Dt_QSO(0).
                        Dim RanNo As Integer = cRandom.Next(10000, 99999)

                        ' The bar shows lines processed so far, one step per line, set before the
                        ' counter moves on.
                        Tbox.P_Bar.Value = HAMADbcc
                        HAMADbcc = HAMADbcc + 1

                        ' Upper-casing the whole line lets every tag search below use fixed
                        ' capitals, but it also upper-cases the values, so names and comments are
                        ' stored in capitals.
                        Dim lineBuffer As String = UCase(sr.ReadLine())
                        ' Lines are joined with no separator, so a value split across two lines is
                        ' read as one run of text.
                        inputdata = inputdata & lineBuffer

                        ' Only a line that contains <EOR> starts parsing; every earlier line of
                        ' the record has only been added to inputdata.
                        If InStr(lineBuffer, "<EOR>") > 0 Then ''<EOR>[改行]存在？
                            Try
                                ' Clears slots 1 through 32 so no value from the previous record
                                ' leaks in; slot 0 is rebuilt below from the date and time.
                                For para = 1 To 32
                                    Dt_QSO(para) = "" '初期化
                                Next
                                Dim Bb As String

                                Bb = ""
                                ' Removing these two malformed DXCC openings keeps the later
                                ' search for "<DXCC:" from locking onto text whose length digits
                                ' cannot be read.
                                inputdata = Replace(inputdata, "<DXCC:<", "")
                                inputdata = Replace(inputdata, "<DXCC: ", "")

                                ' The check is on the tag names only; a record with all three is
                                ' counted in kensuA at once, so if parsing later throws, the same
                                ' record is counted in both kensuA and kensuErr.
                                If InStr(inputdata, "<CALL:") > 0 AndAlso InStr(inputdata, "<QSO_DATE:") > 0 AndAlso InStr(inputdata, "<TIME_ON:") > 0 Then

                                    ''不完全データを回避（5.6.0.91）

                                    kensuA = kensuA + 1 ''取込件数カウンター

                                    If InStr(inputdata, "<CALL:") > 0 AndAlso InStr(inputdata, "<QSO_DATE:") < 1 AndAlso
                                    InStr(inputdata, "<TIME_ON:") < 1 Then '''5.6.0.92 （データ欠如対策２）

                                        If Check_date.Checked = True Then

                                            If InStr(inputdata, "<QSO_DATE:") < 1 Then
                                                inputdata = "<QSO_DATE:8>" & "00000000"
                                            End If
                                            If InStr(inputdata, "<TIME_ON:") < 1 Then
                                                inputdata = "<TIME_ON:4>" & "0000"
                                            End If
                                        End If
                                    End If '5.6.0.92 （データ欠如対策２）

                                    ' Strips the ADIF data-type letter D from headers, so
                                    ' "<QSO_DATE:8:D>" becomes "<QSO_DATE:8>" and the length
                                    ' digits end at ">" as the parsing below expects; no other
                                    ' type letter is removed.
                                    inputdata = Replace(inputdata, ":D>", ">") ''<call:1>D や <QSO_date:1>D など

                                    ' 　入力データ整理
                                    sBuffer = Mid(inputdata, InStr(inputdata, "<QSO_DATE:") + 10, 4) '年月日　入力データ
                                    ' The pattern used for most tags: take a few characters after
                                    ' the colon, keep what precedes ">" as the length, then start
                                    ' reading just past ">". Example "<QSO_DATE:8>20191020": the
                                    ' window is "8>20", the length is 8, and the value is
                                    ' "20191020".
                                    chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                    '
                                    sendBuffer = Mid(inputdata, InStr(inputdata, "<QSO_DATE:") + 11 + Len(chk), chk)
                                    ' Turns the eight ADIF digits into slash form, so "20191020"
                                    ' becomes "2019/10/20".
                                    sendBuffer = Mid(sendBuffer, 1, 4) & "/" & Mid(sendBuffer, 5, 2) & "/" & Mid(sendBuffer, 7, 2)
                                    '
                                    sBuffer = Mid(inputdata, InStr(inputdata, "<TIME_ON:") + 9, 4) '時間 入力データ（、4?,6?）
                                    ' If no ">" falls inside the four-character window, InStr
                                    ' gives 0, Mid is called with length -1 and throws, and the
                                    ' record is logged by the Catch below. A four-character window
                                    ' allows up to three length digits; the three-character
                                    ' windows used for later tags allow only two.
                                    chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                    ' Example "<TIME_ON:6>161708": the window is "6>16", the
                                    ' length is 6, and ADTime becomes "161708".
                                    ADTime = Mid(inputdata, InStr(inputdata, "<TIME_ON:") + 10 + Len(chk), chk) '時間 入力データ
                                    '
                                    '現在、ＢＧアロガー→ＡＤＩＦ変換（ＱＳＯデータの時刻データが 161708 ＝ "6桁"）で書き込まれているため
                                    ADTime = Mid(ADTime, 1, 2) & ":" & Mid(ADTime, 3, 2)
                                    Dt_QSO(2) = sendBuffer & " " & ADTime '日付・時刻は、いずれか存在する

                                    ' Dropping the first two characters removes the century.
                                    ' "2019/10/20 16:17" plus a random 54321 gives "19/10/20 16:17
                                    ' 54321", which is exactly the 20 characters the key column is
                                    ' trimmed to below.
                                    Dt_QSO(0) = Mid(Dt_QSO(2), 3) & " " & RanNo '交信時刻をインデックスとして、一意の番号を与える（ランダム値をいれる）

                                    ' Example "<CALL:5>JA1AB": the window is "5>JA", the length is
                                    ' 5, and the call is "JA1AB".
                                    sBuffer = Mid(inputdata, InStr(inputdata, "<CALL:") + 6, 4) '相手局　入力データ（4?,6?）
                                    chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                    Dt_QSO(1) = Mid(inputdata, InStr(inputdata, "<CALL:") + 7 + Len(chk), chk) 'call

                                    ' With no MODE tag, slot 3 stays empty until the blank filler
                                    ' below turns it into one space. The DXCC tally at the end
                                    ' then skips the record, since it needs a mode longer than one
                                    ' character.
                                    If InStr(inputdata, "<MODE:") > 0 Then
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<MODE:") + 6, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(3) = Mid(inputdata, InStr(inputdata, "<MODE:") + 7 + Len(chk), chk)
                                    End If

                                    ' Bb keeps a frequency prefix taken from the band text, used
                                    ' when FREQ is missing, has no decimal point or is "0.000".
                                    If InStr(inputdata, "<BAND:") > 0 Then ''BAND data基準　<BAND:3>144
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<BAND:") + 6, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Bb = Mid(inputdata, InStr(inputdata, "<BAND:") + 7 + Len(chk), chk)
                                        ' The first two characters of the upper-cased band decide
                                        ' the prefix: "160M" gives "16", "6M" stays "6M" and
                                        ' "70CM" gives "70". 160 m and 80 m take their text from
                                        ' form boxes, and any band not listed keeps its raw ADIF
                                        ' text in Bb.
                                        Select Case Mid(Bb, 1, 2)
                                            Case "16"
                                                Bb = Text_160m.Text
                                            Case "80"
                                                Bb = Text_80m.Text
                                            Case "40"
                                                Bb = "7."
                                            Case "30"
                                                Bb = "10."
                                            Case "20"
                                                Bb = "14."
                                            Case "17"
                                                Bb = "18."
                                            Case "15" '
                                                Bb = "21."
                                            Case "12"
                                                Bb = "24."
                                            Case "10"
                                                Bb = "28."
                                            Case "6M"
                                                Bb = "50."
                                            Case "2M"
                                                Bb = "144."
                                            Case "70"
                                                Bb = "430."
                                        End Select
                                    End If

                                    '    " <FREQ:8>144.2501"
                                    If InStr(inputdata, "<FREQ:") > 0 Then ''FREQ data基準　<FREQ:4>1416 （数値のみ）
                                        ' FREQ values are read by their declared length, so
                                        ' "<FREQ:8>144.2501" gives "144.2501".
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<FREQ:") + 6, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(4) = Mid(inputdata, InStr(inputdata, "<FREQ:") + 7 + Len(chk), chk) '周波数計算

                                        ' A frequency with no decimal point is replaced by the
                                        ' band prefix whenever a band was read. Otherwise FrqClick
                                        ' gets the frequency, the band prefix and the mode,
                                        ' provided the StrCount test on "." passes.
                                        If Len(Bb) > 0 And InStr(Dt_QSO(4), ".") < 1 Then '①band()データがあり、②FRQE()データUMU時、BandをFreqへコピー
                                            Dt_QSO(4) = Bb
                                        ElseIf StrCount(Dt_QSO(4), ".") < 2 Then
                                            FrqClick(Dt_QSO(4), Bb, Dt_QSO(3)) ''（5.7.0.56.2）
                                        End If
                                        ' A frequency of "0.000" is treated as no frequency and
                                        ' falls back to the band prefix, which may itself be
                                        ' empty.
                                        If Dt_QSO(4) = "0.000" Then
                                            Dt_QSO(4) = Bb
                                        End If
                                    Else
                                        ' Slot 4 was cleared at the start of the record, so
                                        ' without a FREQ tag the band prefix is used whenever one
                                        ' was found.
                                        If Len(Dt_QSO(4)) < 2 AndAlso Len(Bb) > 0 Then Dt_QSO(4) = Bb ''（5.7.0.56.5）
                                    End If

                                    If InStr(inputdata, "<RST_SENT:") > 0 Then 'rstS
                                        ' Signal reports use a three-character window, so their
                                        ' length can have at most two digits.
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<RST_SENT:") + 10, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(5) = Mid(inputdata, InStr(inputdata, "<RST_SENT:") + 11 + Len(chk), chk)
                                    End If
                                    If InStr(inputdata, "<RST_RCVD:") > 0 Then 'rstR
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<RST_RCVD:") + 10, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(6) = Mid(inputdata, InStr(inputdata, "<RST_RCVD:") + 11 + Len(chk), chk)
                                    End If
                                    '
                                    '
                                    If InStr(inputdata, "<DXCC:") > 0 Then '国コード1（3桁）
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<DXCC:") + 6, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(8) = Mid(inputdata, InStr(inputdata, "<DXCC:") + 7 + Len(chk), chk)

                                        ' Pads a numeric code to the three digits the HAMCAN
                                        ' lookup expects, so "1" becomes "001" and "45" becomes
                                        ' "045".
                                        If Len(Dt_QSO(8)) = 1 Then Dt_QSO(8) = "00" & Dt_QSO(8)
                                        If Len(Dt_QSO(8)) = 2 Then Dt_QSO(8) = "0" & Dt_QSO(8)

                                    ElseIf InStr(inputdata, "<DXCCNO:") > 0 Then
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<DXCCNO:") + 8, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(8) = Mid(inputdata, InStr(inputdata, "<DXCCNO:") + 9 + Len(chk), chk)

                                        If Len(Dt_QSO(8)) = 1 Then Dt_QSO(8) = "00" & Dt_QSO(8)
                                        If Len(Dt_QSO(8)) = 2 Then Dt_QSO(8) = "0" & Dt_QSO(8)
                                    Else
                                        '国コード2（ADIFにはない）プリフィックスから取得
                                        ToulPreKensaku(Trim(Dt_QSO(1))) 'プリフィックス検索
                                    End If

                                    ' The padding runs again here so that slot 8 is three digits
                                    ' whichever branch above ran.
                                    If Len(Dt_QSO(8)) = 1 Then Dt_QSO(8) = "00" & Dt_QSO(8)
                                    If Len(Dt_QSO(8)) = 2 Then Dt_QSO(8) = "0" & Dt_QSO(8)

                                    ' The table is searched by its DXCCno column. The position
                                    ' found is used directly as the HAMCAN grid row index, and -1
                                    ' means no match.
                                    Dim findex As Integer = Main.HAMCANBindingSource.Find(
                        "DXCCno", Dt_QSO(8))
                                    ' With no match, the country, the QTH-area slot and slot 13
                                    ' get "???" so they are never blank; the COUNTRY tag below can
                                    ' still replace slot 7.
                                    If findex < 0 Then
                                        Dt_QSO(7) = "???"
                                        Dt_QSO(10) = "???"
                                        Dt_QSO(13) = "???"
                                    Else
                                        ' Grid column 0 goes to slot 7 (country), column 3 to slot
                                        ' 10 and column 2 to slot 13.
                                        Dt_QSO(7) = Main.HAMCANDataGridView(0, findex).Value().ToString
                                        Dt_QSO(10) = Main.HAMCANDataGridView(3, findex).Value().ToString
                                        Dt_QSO(13) = Main.HAMCANDataGridView(2, findex).Value().ToString
                                    End If

                                    ' The file's COUNTRY value fills slot 7 when the lookup left
                                    ' it blank or "???". Otherwise it replaces the table's value
                                    ' only when it differs from the slot 10 text taken from the
                                    ' table.
                                    If InStr(inputdata, "<COUNTRY:") > 0 Then 'COUNTRY
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<COUNTRY:") + 9, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        If Len(Trim(Dt_QSO(7))) < 1 Or Trim(Dt_QSO(7)) = "???" Then
                                            Dt_QSO(7) = Mid(inputdata, InStr(inputdata, "<COUNTRY:") + 10 + Len(chk), chk)
                                        Else
                                            If Trim(Mid(inputdata, InStr(inputdata, "<COUNTRY:") + 10 + Len(chk), chk)) <> Dt_QSO(10) Then
                                                Dt_QSO(7) = Trim(Mid(inputdata, InStr(inputdata, "<COUNTRY:") + 10 + Len(chk), chk))
                                            End If
                                        End If
                                    End If

                                    ' QTH is read from just past ">" up to the next "<", ignoring
                                    ' the declared length, and it overwrites the slot 10 text set
                                    ' from HAMCAN.
                                    If InStr(inputdata, "<QTH:") > 0 Then 'QTH 5.7.0.41.7.1
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<QTH:") + 5, 4)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(10) = Mid(inputdata, InStr(inputdata, "<QTH:") + 6 + Len(chk))
                                        ' A next "<" always exists because the record text
                                        ' includes the <EOR> tag, so InStr here does not return 0
                                        ' for a field written before that tag.
                                        Dt_QSO(10) = Mid(Dt_QSO(10), 1, InStr(Dt_QSO(10), "<") - 1)
                                    End If


                                    If InStr(inputdata, "<NAME:") > 0 Then 'NAME
                                        ' NAME, EQSL, COMMENT, NOTES, PHOTO, HIDOU and MIDOU are
                                        ' all read up to the next "<" rather than by length, so
                                        ' their values can be of any length and may contain ">".
                                        Dim sBuf As String = Mid(inputdata, InStr(inputdata, "<NAME:") + 6) ''　5.7.0.41.4.3.2
                                        sBuf = Mid(sBuf, InStr(sBuf, ">") + 1)
                                        sBuf = Mid(sBuf, 1, InStr(sBuf, "<") - 1)
                                        Dt_QSO(9) = sBuf
                                        ' Names longer than 30 characters are cut to 29, the same
                                        ' limit applied again just before the grid write.
                                        If Len(Dt_QSO(9)) > 30 Then
                                            Dt_QSO(9) = Mid(Dt_QSO(9), 1, 29)
                                        End If
                                    Else
                                        ' A single space, not an empty string, marks "no name" so
                                        ' that the cell never receives an empty value.
                                        Dt_QSO(9) = " " '初期化（5.7.0.42.1）
                                    End If

                                    If InStr(inputdata, "<QSL_VIA:") > 0 Then 'QSL_VIA
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<QSL_VIA:") + 9, 4)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(11) = Mid(inputdata, InStr(inputdata, "<QSL_VIA:") + 10 + Len(chk), chk)
                                    Else
                                        Dt_QSO(11) = " " ''５．０から追加
                                    End If

                                    If InStr(inputdata, "<PED:") > 0 Then 'PED
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<PED:") + 5, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(12) = Mid(inputdata, InStr(inputdata, "<PED:") + 6 + Len(chk), chk)
                                    Else
                                        Dt_QSO(12) = " " ''５．０から追加
                                    End If

                                    ''５．０から(QSL_SENT,QSL_RCVD,LOTW,eQSL)
                                    If InStr(inputdata, "<QSL_SENT:") > 0 Then 'QSL_SENT
                                        ' How QSL_SENT is read depends on the import source
                                        ' selected in List_Inport. "JALVOLIN" and "旧_JALVOLIN" copy
                                        ' the value as it is. Any other source sets "T" only for
                                        ' "<QSL_SENT:1>Y" and leaves the field empty otherwise.
                                        If Trim(List_Inport.SelectedItem) = "JALVOLIN" Then ''５．０から追加
                                            sBuffer = Mid(inputdata, InStr(inputdata, "<QSL_SENT:") + 10, 3)
                                            chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                            Dt_QSO(14) = Mid(inputdata, InStr(inputdata, "<QSL_SENT:") + 11 + Len(chk), chk)
                                        ElseIf Trim(List_Inport.SelectedItem) = "旧_JALVOLIN" Then ''５．０から追加
                                            sBuffer = Mid(inputdata, InStr(inputdata, "<QSL_SENT:") + 10, 3)
                                            chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                            Dt_QSO(14) = Mid(inputdata, InStr(inputdata, "<QSL_SENT:") + 11 + Len(chk), chk)
                                        Else
                                            If InStr(inputdata, "<QSL_SENT:1>Y") > 0 Then
                                                Dt_QSO(14) = "T"
                                            End If
                                        End If
                                    End If

                                    ' RCVD is copied as it is only for "JALVOLIN"; "旧_JALVOLIN"
                                    ' goes through the generic branch here, unlike with QSL_SENT.
                                    If InStr(inputdata, "<QSL_RCVD:") > 0 Then 'QSL_RCVD
                                        If Trim(List_Inport.SelectedItem) = "JALVOLIN" Then ''５．０から追加
                                            sBuffer = Mid(inputdata, InStr(inputdata, "<QSL_RCVD:") + 10, 3)
                                            chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                            Dt_QSO(15) = Mid(inputdata, InStr(inputdata, "<QSL_RCVD:") + 11 + Len(chk), chk)
                                        Else

                                            ' LoTW downloads put the result in slot 16, the LoTW
                                            ' slot, not in the paper-QSL slot 15: a "Y" gives "R"
                                            ' and any other value gives "L".
                                            If Trim(List_Inport.SelectedItem) = "LOTW(Download)" Then ''５．０から追加
                                                sBuffer = Mid(inputdata, InStr(inputdata, "<QSL_RCVD:") + 10, 3)
                                                chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                                Dim QSL_Data As String = Mid(inputdata, InStr(inputdata, "<QSL_RCVD:") + 11 + Len(chk), chk)

                                                If QSL_Data = "Y" Then
                                                    QSL_Data = "R"
                                                Else
                                                    QSL_Data = "L"
                                                End If

                                                Dt_QSO(16) = QSL_Data
                                            Else
                                                ' For other sources only an exact "<QSL_RCVD:1>Y"
                                                ' marks the card as received ("R"); any other value
                                                ' leaves slot 15 empty.
                                                If InStr(inputdata, "<QSL_RCVD:1>Y") > 0 Then
                                                    Dt_QSO(15) = "R"
                                                End If
                                            End If
                                        End If
                                    End If

                                    ' Slot 16 is set in order: LOTW_QSL_RCVD Y gives "R"; failing
                                    ' that, an LOTW_R value is copied, or LOTW_QSL_SENT Y gives
                                    ' "L". A later LOTW tag overwrites all of these.
                                    If InStr(inputdata, "<LOTW_QSL_RCVD:1>Y") > 0 Then
                                        Dt_QSO(16) = "R"
                                    ElseIf InStr(inputdata, "<LOTW_QSL_") > 0 Or InStr(inputdata, "<LOTW_R:") > 0 Then
                                        Dim LOTW_Set As String = ""
                                        If InStr(inputdata, "<LOTW_R:") > 0 Then
                                            sBuffer = Mid(inputdata, InStr(inputdata, "<LOTW_R:") + 8, 3)
                                            chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                            Dt_QSO(16) = Mid(inputdata, InStr(inputdata, "<LOTW_R:") + 9 + Len(chk), chk)
                                        Else
                                            If InStr(inputdata, "<LOTW_QSL_RCVD:1>Y") > 0 Then
                                                Dt_QSO(16) = "R"
                                            ElseIf InStr(inputdata, "<LOTW_QSL_SENT:1>Y") > 0 Then
                                                Dt_QSO(16) = "L"
                                            End If
                                        End If
                                    End If


                                    ' A record's own LOTW value takes priority because it is read
                                    ' last and overwrites anything the earlier LoTW tags put in
                                    ' slot 16.
                                    If InStr(inputdata, "<LOTW:") > 0 Then 'LOTW
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<LOTW:") + 6, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(16) = Mid(inputdata, InStr(inputdata, "<LOTW:") + 7 + Len(chk), chk)
                                    End If

                                    If InStr(inputdata, "<EQSL:") > 0 Then 'EQSL
                                        ' The EQSL value is taken up to the next "<"; it is
                                        ' trimmed to one character before the grid write.
                                        Dim s_Buf As String = Mid(inputdata, InStr(inputdata, "<EQSL:") + 6)
                                        s_Buf = Mid(s_Buf, InStr(s_Buf, ">") + 1)
                                        s_Buf = Mid(s_Buf, 1, InStr(s_Buf, "<") - 1)
                                        Dt_QSO(17) = s_Buf
                                    ElseIf InStr(inputdata, " eQSL:1>Y") > 0 Then
                                        Dt_QSO(17) = "E"
                                    Else
                                        Dt_QSO(17) = " " ''　５．０から追加 'クリアー
                                    End If

                                    ' Comments are read to the next "<" and, after the trims
                                    ' below, keep at most 229 characters.
                                    If InStr(inputdata, "<COMMENT:") > 0 Then 'コメント
                                        Dim sB_Buf As String = Mid(inputdata, InStr(inputdata, "<COMMENT:") + 9)
                                        sB_Buf = Mid(sB_Buf, InStr(sB_Buf, ">") + 1)
                                        sB_Buf = Mid(sB_Buf, 1, InStr(sB_Buf, "<") - 1)
                                        Dt_QSO(18) = sB_Buf
                                    Else
                                        Dt_QSO(18) = " " ''５．０から追加
                                    End If

                                    ' NOTES, DISTANCE and QSO_NUMBER all go into slot 19, joined
                                    ' with " / " once slot 19 holds more than one character.
                                    If InStr(inputdata, "<NOTES:") > 0 Then 'NOTES
                                        Dim Notes_Buf As String = Mid(inputdata, InStr(inputdata, "<NOTES:") + 7)
                                        Notes_Buf = Mid(Notes_Buf, InStr(Notes_Buf, ">") + 1)
                                        Notes_Buf = Mid(Notes_Buf, 1, InStr(Notes_Buf, "<") - 1)
                                        If Len(Trim(Dt_QSO(19))) > 1 Then
                                            Dt_QSO(19) = Dt_QSO(19) & " / " & Notes_Buf
                                        Else
                                            Dt_QSO(19) = Notes_Buf
                                        End If
                                    End If

                                    If InStr(inputdata, "<DISTANCE:") > 0 Then ''<DISTANCE>
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<DISTANCE:") + 10, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        If Len(Trim(Dt_QSO(19))) > 1 Then ''<DISTANCE>
                                            ' DISTANCE is stored with a "<DISTANCE>" label in
                                            ' front. Notes "ABC" with "<DISTANCE:4>1234" give "ABC
                                            ' / <DISTANCE>1234".
                                            Dt_QSO(19) = Dt_QSO(19) & " / " & "<DISTANCE>" & Mid(inputdata, InStr(inputdata, "<DISTANCE:") + 11 + Len(chk), chk)
                                        Else
                                            Dt_QSO(19) = "<DISTANCE>" & Mid(inputdata, InStr(inputdata, "<DISTANCE:") + 11 + Len(chk), chk)
                                        End If
                                    End If

                                    ''Sample：<QSO_NUMBER:4>0001
                                    If InStr(inputdata, "QSO_NUMBER:") > 0 Then ''<QSO_NUMBER>
                                        ' The search leaves out the leading "<", so the offsets
                                        ' are one smaller than for the other tags.
                                        ' "<QSO_NUMBER:4>0001" gives "<QSO_NUMBER>0001" in slot
                                        ' 19.
                                        sBuffer = Mid(inputdata, InStr(inputdata, "QSO_NUMBER:") + 11, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        If Len(Trim(Dt_QSO(19))) > 1 Then ''<QSO_NUMBER>
                                            Dt_QSO(19) = Dt_QSO(19) & " / " & "<QSO_NUMBER>" & Mid(inputdata, InStr(inputdata, "QSO_NUMBER:") + 12 + Len(chk), chk)
                                        Else
                                            Dt_QSO(19) = "<QSO_NUMBER>" & Mid(inputdata, InStr(inputdata, "QSO_NUMBER:") + 12 + Len(chk), chk)
                                        End If
                                    End If

                                    If InStr(inputdata, "<IOTA:") > 0 Then 'IOTRef
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<IOTA:") + 6, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(20) = Mid(inputdata, InStr(inputdata, "<IOTA:") + 7 + Len(chk), chk)
                                    End If

                                    If InStr(inputdata, "<JCC:") > 0 Then 'JCC
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<JCC:") + 5, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(21) = Mid(inputdata, InStr(inputdata, "<JCC:") + 6 + Len(chk), chk)
                                    End If

                                    'Gridlocator
                                    If InStr(inputdata, "<GRIDSQUARE:") > 0 Then
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<GRIDSQUARE:") + 12, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(22) = Mid(inputdata, InStr(inputdata, "<GRIDSQUARE:") + 13 + Len(chk), chk)
                                    End If

                                    If InStr(inputdata, "<GL:") > 0 Then
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<GL:") + 4, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(22) = Mid(inputdata, InStr(inputdata, "<GL:") + 5 + Len(chk), chk)
                                    End If

                                    ' PHOTO, HIDOU and MIDOU are read to the next "<" and trimmed
                                    ' below to 10, 30 and 20 characters.
                                    If InStr(inputdata, "<PHOTO:") > 0 Then 'PHOTO
                                        Dim sBuf As String = Mid(inputdata, InStr(inputdata, "<PHOTO:") + 7)
                                        sBuf = Mid(sBuf, InStr(sBuf, ">") + 1)
                                        sBuf = Mid(sBuf, 1, InStr(sBuf, "<") - 1)
                                        Dt_QSO(23) = sBuf
                                    End If

                                    If InStr(inputdata, "<HIDOU:") > 0 Then 'Remarks

                                        Dim sBuf As String = Mid(inputdata, InStr(inputdata, "<HIDOU:") + 7)
                                        sBuf = Mid(sBuf, InStr(sBuf, ">") + 1)
                                        sBuf = Mid(sBuf, 1, InStr(sBuf, "<") - 1)
                                        Dt_QSO(24) = sBuf
                                    End If

                                    If InStr(inputdata, "<MIDOU:") > 0 Then 'Remarks
                                        Dim sBuf As String = Mid(inputdata, InStr(inputdata, "<MIDOU:") + 7)
                                        sBuf = Mid(sBuf, InStr(sBuf, ">") + 1)
                                        sBuf = Mid(sBuf, 1, InStr(sBuf, "<") - 1)
                                        Dt_QSO(25) = sBuf
                                    End If

                                    If InStr(inputdata, "<PRESORT:") > 0 Then 'Remarks
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<PRESORT:") + 9, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(26) = Mid(inputdata, InStr(inputdata, "<PRESORT:") + 10 + Len(chk), chk)
                                    End If

                                    If InStr(inputdata, "<RIG:") > 0 Then 'Remarks
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<RIG:") + 5, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(27) = Mid(inputdata, InStr(inputdata, "<RIG:") + 6 + Len(chk), chk)
                                    End If

                                    If InStr(inputdata, "<TX_PWR:") > 0 Then 'Remarks
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<TX_PWR:") + 8, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(28) = Mid(inputdata, InStr(inputdata, "<TX_PWR:") + 9 + Len(chk), chk)
                                    End If

                                    If InStr(inputdata, "<INP:") > 0 Then 'Remarks
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<INP:") + 5, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(28) = Mid(inputdata, InStr(inputdata, "<INP:") + 6 + Len(chk), chk)
                                    End If

                                    If InStr(inputdata, "<POWER:") > 0 Then 'Remarks
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<POWER:") + 7, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(28) = Mid(inputdata, InStr(inputdata, "<POWER:") + 8 + Len(chk), chk)
                                    Else
                                        Dt_QSO(28) = " "
                                    End If


                                    If InStr(inputdata, "<TX_PWR:") > 0 Then 'Remarks
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<TX_PWR:") + 8, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(28) = Mid(inputdata, InStr(inputdata, "<TX_PWR:") + 9 + Len(chk), chk)
                                    Else
                                        Dt_QSO(28) = " "
                                    End If


                                    ' SINSEI uses the length-based reading with a three-character
                                    ' window, like the other short fields.
                                    If InStr(inputdata, "<SINSEI:") > 0 Then 'Remarksチェック
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<SINSEI:") + 8, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(29) = Mid(inputdata, InStr(inputdata, "<SINSEI:") + 9 + Len(chk), chk)
                                    End If

                                    If InStr(inputdata, "<YOBI1:") > 0 Then 'Remarks"
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<YOBI1:") + 7, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(30) = Mid(inputdata, InStr(inputdata, "<YOBI1:") + 8 + Len(chk), chk)
                                    End If

                                    If InStr(inputdata, "<YOBI2:") > 0 Then 'Remarks"
                                        sBuffer = Mid(inputdata, InStr(inputdata, "<YOBI2:") + 7, 3)
                                        chk = Mid(sBuffer, 1, InStr(sBuffer, ">") - 1)
                                        Dt_QSO(30) = Mid(inputdata, InStr(inputdata, "<YOBI2:") + 8 + Len(chk), chk)
                                    End If

                                    ' AddNew followed by MoveLast makes the new row the current
                                    ' one, so CurrentRow below gives the grid row that all 32
                                    ' cells are written to.
                                    Main.HAMLOGBindingSource.AddNew()

                                    Main.HAMLOGBindingSource.MoveLast()

                                    ' The loop counter para is reused here as the grid row index;
                                    ' the clearing loop that used it has already finished for this
                                    ' record.
                                    para = Main.HAMLOGDataGridView.CurrentRow.Index

                                    ' Each slot is cut to its column width. LSet pads or cuts to
                                    ' exactly n characters and Trim then removes the padding, so a
                                    ' 25-character call keeps its first 20 characters and a short
                                    ' one is left as it is.
                                    If Len(Trim(Dt_QSO(0))) > 20 Then Dt_QSO(0) = Trim(LSet(Dt_QSO(0), 20)) '5.7.0.41.4.6
                                    If Len(Trim(Dt_QSO(1))) > 20 Then Dt_QSO(1) = Trim(LSet(Dt_QSO(1), 20))
                                    If Len(Trim(Dt_QSO(2))) > 20 Then Dt_QSO(2) = Trim(LSet(Dt_QSO(2), 20))
                                    If Len(Trim(Dt_QSO(3))) > 6 Then Dt_QSO(3) = Trim(LSet(Dt_QSO(3), 6))
                                    If Len(Trim(Dt_QSO(4))) > 10 Then Dt_QSO(4) = Trim(LSet(Dt_QSO(4), 10))

                                    If Len(Trim(Dt_QSO(5))) > 4 Then Dt_QSO(5) = Trim(LSet(Dt_QSO(5), 4))
                                    If Len(Trim(Dt_QSO(6))) > 4 Then Dt_QSO(6) = Trim(LSet(Dt_QSO(6), 4))
                                    If Len(Trim(Dt_QSO(7))) > 15 Then Dt_QSO(7) = Trim(LSet(Dt_QSO(7), 15))
                                    If Len(Trim(Dt_QSO(8))) > 3 Then Dt_QSO(8) = Trim(LSet(Dt_QSO(8), 3))
                                    ' Names are cut on their untrimmed length to 29 characters, so
                                    ' the 30-character test on the next line never finds a longer
                                    ' value.
                                    If Len(Dt_QSO(9)) > 30 Then Dt_QSO(9) = Mid(Dt_QSO(9), 1, 29)
                                    If Len(Trim(Dt_QSO(9))) > 30 Then Dt_QSO(9) = Trim(LSet(Dt_QSO(9), 30))
                                    If Len(Dt_QSO(10)) > 60 Then Dt_QSO(10) = Mid(Dt_QSO(10), 1, 59)
                                    If Len(Trim(Dt_QSO(10))) > 60 Then Dt_QSO(10) = Trim(LSet(Dt_QSO(10), 60))
                                    If Len(Trim(Dt_QSO(11))) > 15 Then Dt_QSO(11) = Trim(LSet(Dt_QSO(11), 15))
                                    If Len(Trim(Dt_QSO(12))) > 1 Then Dt_QSO(12) = Trim(LSet(Dt_QSO(12), 1))
                                    If Len(Trim(Dt_QSO(13))) > 5 Then Dt_QSO(13) = Trim(LSet(Dt_QSO(13), 5))
                                    If Len(Trim(Dt_QSO(14))) > 5 Then Dt_QSO(14) = Trim(LSet(Dt_QSO(14), 5))
                                    If Len(Trim(Dt_QSO(15))) > 5 Then Dt_QSO(15) = Trim(LSet(Dt_QSO(15), 5))
                                    If Len(Trim(Dt_QSO(16))) > 15 Then Dt_QSO(16) = Trim(LSet(Dt_QSO(16), 15))
                                    If Len(Trim(Dt_QSO(17))) > 1 Then Dt_QSO(17) = Trim(LSet(Dt_QSO(17), 1))
                                    If Len(Trim(Dt_QSO(18))) > 240 Then Dt_QSO(18) = Trim(LSet(Dt_QSO(18), 240))
                                    If Len(Trim(Dt_QSO(19))) > 240 Then Dt_QSO(19) = Trim(LSet(Dt_QSO(19), 240))
                                    If Len(Trim(Dt_QSO(20))) > 6 Then Dt_QSO(20) = Trim(LSet(Dt_QSO(20), 6))
                                    If Len(Trim(Dt_QSO(21))) > 15 Then Dt_QSO(21) = Trim(LSet(Dt_QSO(21), 15))
                                    If Len(Trim(Dt_QSO(22))) > 6 Then Dt_QSO(22) = Trim(LSet(Dt_QSO(22), 6))
                                    If Len(Trim(Dt_QSO(23))) > 10 Then Dt_QSO(23) = Trim(LSet(Dt_QSO(23), 10))
                                    If Len(Trim(Dt_QSO(24))) > 30 Then Dt_QSO(24) = Trim(LSet(Dt_QSO(24), 30))
                                    If Len(Trim(Dt_QSO(25))) > 20 Then Dt_QSO(25) = Trim(LSet(Dt_QSO(25), 20))
                                    If Len(Trim(Dt_QSO(26))) > 20 Then Dt_QSO(26) = Trim(LSet(Dt_QSO(26), 20))
                                    If Len(Trim(Dt_QSO(27))) > 20 Then Dt_QSO(27) = Trim(LSet(Dt_QSO(27), 20))
                                    If Len(Trim(Dt_QSO(28))) > 10 Then Dt_QSO(28) = Trim(LSet(Dt_QSO(28), 10)) ''5.7.0.46
                                    If Len(Trim(Dt_QSO(29))) > 20 Then Dt_QSO(29) = Trim(LSet(Dt_QSO(29), 20))
                                    If Len(Trim(Dt_QSO(30))) > 20 Then Dt_QSO(30) = Trim(LSet(Dt_QSO(30), 20))
                                    If Len(Trim(Dt_QSO(31))) > 20 Then Dt_QSO(31) = Trim(LSet(Dt_QSO(31), 20))

                                    ''5.7.0.46 Space(ヌル)対策
                                    If Len(Trim(Dt_QSO(0))) < 1 Then Dt_QSO(0) = " "
                                    If Len(Trim(Dt_QSO(1))) < 1 Then Dt_QSO(1) = " "
                                    If Len(Trim(Dt_QSO(2))) < 1 Then Dt_QSO(2) = " "
                                    If Len(Trim(Dt_QSO(3))) < 1 Then Dt_QSO(3) = " "
                                    If Len(Trim(Dt_QSO(4))) < 1 Then Dt_QSO(4) = " "
                                    If Len(Trim(Dt_QSO(5))) < 1 Then Dt_QSO(5) = " "
                                    If Len(Trim(Dt_QSO(6))) < 1 Then Dt_QSO(6) = " "
                                    If Len(Trim(Dt_QSO(7))) < 1 Then Dt_QSO(7) = " "
                                    If Len(Trim(Dt_QSO(8))) < 1 Then Dt_QSO(8) = " "
                                    If Len(Trim(Dt_QSO(9))) < 1 Then Dt_QSO(9) = " "
                                    If Len(Trim(Dt_QSO(10))) < 1 Then Dt_QSO(10) = " "
                                    If Len(Trim(Dt_QSO(11))) < 1 Then Dt_QSO(11) = " "
                                    If Len(Trim(Dt_QSO(12))) < 1 Then Dt_QSO(12) = " "
                                    If Len(Trim(Dt_QSO(13))) < 1 Then Dt_QSO(13) = " "
                                    If Len(Trim(Dt_QSO(14))) < 1 Then Dt_QSO(14) = " "
                                    If Len(Trim(Dt_QSO(15))) < 1 Then Dt_QSO(15) = " "
                                    If Len(Trim(Dt_QSO(16))) < 1 Then Dt_QSO(16) = " "
                                    If Len(Trim(Dt_QSO(17))) < 1 Then Dt_QSO(17) = " "
                                    If Len(Trim(Dt_QSO(18))) < 1 Then Dt_QSO(18) = " "
                                    If Len(Trim(Dt_QSO(19))) < 1 Then Dt_QSO(19) = " "
                                    If Len(Trim(Dt_QSO(20))) < 1 Then Dt_QSO(20) = " "
                                    If Len(Trim(Dt_QSO(21))) < 1 Then Dt_QSO(21) = " "
                                    If Len(Trim(Dt_QSO(22))) < 1 Then Dt_QSO(22) = " "
                                    If Len(Trim(Dt_QSO(23))) < 1 Then Dt_QSO(23) = " "
                                    If Len(Trim(Dt_QSO(24))) < 1 Then Dt_QSO(24) = " "
                                    If Len(Trim(Dt_QSO(25))) < 1 Then Dt_QSO(25) = " "
                                    If Len(Trim(Dt_QSO(26))) < 1 Then Dt_QSO(26) = " "
                                    If Len(Trim(Dt_QSO(27))) < 1 Then Dt_QSO(27) = " "
                                    If Len(Trim(Dt_QSO(28))) < 1 Then Dt_QSO(28) = " "
                                    If Len(Trim(Dt_QSO(29))) < 1 Then Dt_QSO(29) = " "
                                    If Len(Trim(Dt_QSO(30))) < 1 Then Dt_QSO(30) = " "
                                    If Len(Trim(Dt_QSO(31))) < 1 Then Dt_QSO(31) = " "

                                    ' The cells are written in slot order 0 to 31, so the slot
                                    ' numbers match the HAMLOG column positions one to one.
                                    Main.HAMLOGDataGridView(0, para).Value() = Dt_QSO(0)
                                    Main.HAMLOGDataGridView(1, para).Value() = Dt_QSO(1)
                                    Main.HAMLOGDataGridView(2, para).Value() = Dt_QSO(2)
                                    Main.HAMLOGDataGridView(3, para).Value() = Dt_QSO(3)
                                    Main.HAMLOGDataGridView(4, para).Value() = Dt_QSO(4)

                                    Main.HAMLOGDataGridView(5, para).Value() = Dt_QSO(5)
                                    Main.HAMLOGDataGridView(6, para).Value() = Dt_QSO(6)
                                    Main.HAMLOGDataGridView(7, para).Value() = Dt_QSO(7)
                                    Main.HAMLOGDataGridView(8, para).Value() = Dt_QSO(8)


                                    ' Repeats the name and QTH-area limits right before the cells
                                    ' are written, applied to the values after the blank filling.
                                    If Len(Dt_QSO(9)) > 30 Then Dt_QSO(9) = Mid(Dt_QSO(9), 1, 29)
                                    Main.HAMLOGDataGridView(9, para).Value() = Dt_QSO(9)

                                    If Len(Dt_QSO(10)) > 60 Then Dt_QSO(10) = Mid(Dt_QSO(10), 1, 59)
                                    Main.HAMLOGDataGridView(10, para).Value() = Dt_QSO(10)

                                    Main.HAMLOGDataGridView(11, para).Value() = Dt_QSO(11)
                                    Main.HAMLOGDataGridView(12, para).Value() = Dt_QSO(12)
                                    Main.HAMLOGDataGridView(13, para).Value() = Dt_QSO(13)
                                    Main.HAMLOGDataGridView(14, para).Value() = Dt_QSO(14)
                                    Main.HAMLOGDataGridView(15, para).Value() = Dt_QSO(15)
                                    Main.HAMLOGDataGridView(16, para).Value() = Dt_QSO(16)
                                    Main.HAMLOGDataGridView(17, para).Value() = Dt_QSO(17)


                                    ' Comment and notes keep at most 229 characters here, tighter
                                    ' than the 240 applied above, so 229 is the limit that holds.
                                    If Len(Dt_QSO(18)) > 230 Then Dt_QSO(18) = Mid(Dt_QSO(18), 1, 229)
                                    Main.HAMLOGDataGridView(18, para).Value() = Dt_QSO(18)

                                    '５．０から
                                    If Len(Dt_QSO(19)) > 230 Then Dt_QSO(19) = Mid(Dt_QSO(19), 1, 229)
                                    Main.HAMLOGDataGridView(19, para).Value() = Dt_QSO(19)

                                    Main.HAMLOGDataGridView(20, para).Value() = Dt_QSO(20)
                                    Main.HAMLOGDataGridView(21, para).Value() = Dt_QSO(21)
                                    Main.HAMLOGDataGridView(22, para).Value() = Dt_QSO(22)
                                    Main.HAMLOGDataGridView(23, para).Value() = Dt_QSO(23)
                                    Main.HAMLOGDataGridView(24, para).Value() = Dt_QSO(24)

                                    Main.HAMLOGDataGridView(25, para).Value() = Dt_QSO(25)
                                    Main.HAMLOGDataGridView(26, para).Value() = Dt_QSO(26)
                                    Main.HAMLOGDataGridView(27, para).Value() = Dt_QSO(27)


                                    Main.HAMLOGDataGridView(28, para).Value() = Dt_QSO(28)
                                    Main.HAMLOGDataGridView(29, para).Value() = Dt_QSO(29)
                                    Main.HAMLOGDataGridView(30, para).Value() = Dt_QSO(30)
                                    Main.HAMLOGDataGridView(31, para).Value() = Dt_QSO(31)


                                    ' The tally runs only for a three-digit country code, a mode
                                    ' longer than one character and a frequency containing ".". A
                                    ' failed lookup or a record with no mode or frequency is
                                    ' imported without it.
                                    If Len(Dt_QSO(8)) = 3 AndAlso Len(Dt_QSO(3)) > 1 AndAlso InStr(Dt_QSO(4), ".") > 0 Then
                                        ''DXCC集計計算
                                        Dim JCheck As String = "T"

                                        ' "R" is passed when the card or LoTW shows the QSO as
                                        ' received, and "T" otherwise.
                                        If Dt_QSO(15) = "R" OrElse Dt_QSO(16) = "R" Then
                                            JCheck = "R"
                                        End If
                                        DxccChkOP(Dt_QSO(8), Dt_QSO(3), Dt_QSO(4), JCheck, Dt_QSO(1)) 'Code, Band, Freq, R,J
                                    End If
                                Else
                                    ' A record without CALL, QSO_DATE or TIME_ON is not imported.
                                    ' Its whole text goes to ErrStr, but only the line that closed
                                    ' it, the <EOR> line, is written to the error file.
                                    ErrStr = ErrStr & inputdata & vbCrLf '出力文字列
                                    kensuErr = kensuErr + 1 '不完全件数カウント

                                    Using sw As New StreamWriter(Lot_File, True, System.Text.Encoding.GetEncoding("shift_jis"))
                                        sw.WriteLine("Call or Date or Tim,無 : " & kensuErr & " : " & lineBuffer & vbCrLf)
                                    End Using

                                End If

                                ' Clears the joined text after either the import or the rejected
                                ' branch, so the next record starts empty.
                                inputdata = ""
                            Catch ex As Exception
                                ' Any exception while parsing, trimming or writing the row ends up
                                ' here. The grid row may already have been added by then, and the
                                ' record is counted as an error.
                                ErrStr = ErrStr & inputdata & vbCrLf '出力文字列
                                Using sw As New StreamWriter(Lot_File, True, System.Text.Encoding.GetEncoding("shift_jis"))
                                    sw.WriteLine("エラー内容 : " & lineBuffer & vbCrLf & ex.Message & vbCrLf)
                                End Using
                                kensuErr = kensuErr + 1
                            End Try

                            Try
                                ' The database update runs after every <EOR> record, even a
                                ' rejected or failed one. Its failure is logged and counted
                                ' separately, so one record can add two to kensuErr.
                                Main.MainAllDbUpdate("メインオプション、ＱＳＯデータ取込：「ＡＤＩＦインポートでのデータベースへバインド」")
                            Catch ty As Exception
                                Using sw As New StreamWriter(Lot_File, True, System.Text.Encoding.GetEncoding("shift_jis"))
                                    sw.WriteLine("メインオプション、ＱＳＯデータ取込：「ＡＤＩＦインポートでのデータベースへバインド」でエラーがありました。")
                                End Using
                                ErrStr = ErrStr & inputdata & vbCrLf '出力文字列
                                kensuErr = kensuErr + 1
                            End Try

                        ElseIf InStr(lineBuffer, "EOH") > 0 Then ''<EOH>でクリヤ
                            ' Text read before the header's EOH marker is discarded, so header
                            ' fields such as the program name never reach the first record.
                            inputdata = ""
                        End If

                    End While
                End Using
            Catch ex As Exception
            End Try

            ' Closing the progress box happens only on the path where the file existed.
            Voice("終了しました")
            Tbox.P_Bar.Value = 0
            Tbox.Close()
            ''「以下、データ取り込み状況」

            MessageBox.Show(kensuA & " 件のデータを取込処理しました。", "終了通知")

            ' The error dialog and the ErrRight report appear only when at least one record text
            ' was collected, and they show the full text of each failed record.
            If Len(ErrStr) > 1 Then

                MsgBox("★　ＡＤＩＦ ＱＳＯデータ取込エラー" & vbCrLf &
                "（同一データの重複取り込みがあるとインデックスの重複によりエラーとなる可能性があります。）" & vbCrLf &
                "理由、インデックスは唯一無二である必要があります。" & vbCrLf &
                "　［インデックスのは取り込み日時（１６桁）］　+　［-］　+　［３桁の適宜な数字］　＝　２０桁ですが、" & vbCrLf &
                "　この数値が同一となる可能性が発生します。" & vbCrLf & vbCrLf &
                "（下記のエラー状況はレポート済です。）" & vbCrLf &
                "[InportErr.TXT] を確認してください。" & vbCrLf &
                "エラーの内容 = " & ErrStr)

                ' ErrRight receives the same failed-record text shown in the dialog above.
                ErrRight("★　「外部ソフトからのインポート」で次のエラーがありました。 " & vbCrLf & vbCrLf & ErrStr)
            End If

        End If

    End Sub


End Class
