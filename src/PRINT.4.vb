' Handles the print form's tab switching, loads a callsign and its manager from the main log grid
' or the main screen's work fields, and looks up a station's name and address online for the card
' text. A lookup button uses HamQTH page scraping when the first QRZ password entry is blank, and
' the QRZ XML service otherwise. Each lookup starts an asynchronous request. Its response callback
' starts chained reads into a shared memory stream, and the final read callback decodes the body,
' fills the shared ReceiveDT array and marshals the display onto the UI thread with Invoke. QRZ
' needs a session key first: with none, the request is a login, and the read callback stores the
' returned key and issues the search again.
Partial Friend Class PRINT
    Inherits System.Windows.Forms.Form

    '************** ＨＡＭ．ＱＴＨ用  //  宣言

    '************** ＱＲＺ．ＣＯＭ用  //  宣言   //2016/12/23

    '******************************************************************************************************************************

    Private Sub TabControl1_Selected(sender As Object, e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected

        '******* タブが変更された場合のテーブルアダプターの変更

        Try

            ' Each tab index sets its own form height; tab 2, the transfer record, gets the
            ' tallest form at 761.
            Select Case TabControl1.SelectedIndex

                Case 0 '***** DX->mAIN    印刷用
                    Me.Height = 450


                Case 1 '***** DX->Mail    Ｑ＆Ｒ  //　文字なし

                    Me.Height = 400

                Case 2 ''***** 転送記録

                    Me.Height = 761

                Case 3 '***** おたよりフォーマットに該当するＮＯ

                    Me.Height = 400

                    ' When the main screen's callsign box is empty, the callsign and manager come
                    ' from the current row of the main log grid (columns 1 and 11); otherwise they
                    ' come from the main screen's work fields.
                    If Len(Main.Text_CAL.Text) < 1 Then
                        ' With no current row selected, this access throws and the Catch below
                        ' reports it.
                        Dim i As Integer = Main.HAMLOGDataGridView.CurrentRow.Index '******** 選択中のエントリーを得る

                        '***** CALL 呼出名
                        Me.Text_CAL.Text = Main.HAMLOGDataGridView.Item(1, i).Value.ToString

                        '***** マネージャー
                        Me.Text_Manager.Text = Main.HAMLOGDataGridView.Item(11, i).Value.ToString

                    Else
                        '***** CALL 呼出名    メイン画面の表示かっている局
                        Me.Text_CAL.Text = Main.Text_CAL.Text

                        '***** マネージャー  メイン画面の表示かっている局
                        Me.Text_Manager.Text = Main.Text_Manager.Text

                    End If

                Case 4 '***** 印刷メイン
                    ' The print tab always refreshes the displayed callsign from column 1 of the
                    ' grid's current row.
                    Dim I As Integer = Main.HAMLOGDataGridView.CurrentRow.Index '******** 選択中のエントリーを得る

                    Me.Label_DXcal.Text = Main.HAMLOGDataGridView.Item(1, I).Value.ToString '***** CALL 呼出名

                    ' The format label follows the checked SWL radio button; the free format also
                    ' shows the ComboBox1 text, and with neither checked the label asks the user
                    ' to choose one on the print main tab.
                    If Me.Radio_Form4.Checked Then
                        Me.Label_format.Text = "選択中様式" & vbCrLf & "ＳＷＬ 裏面白紙"
                    ElseIf Me.Radio_Form5.Checked = True Then
                        Me.Label_format.Text = "選択中様式" & vbCrLf & "ＳＷＬフリー" & vbCrLf & "選択中 ⇒ " & Me.ComboBox1.Text
                    Else
                        Me.Label_format.Text = "様式未選択" & vbCrLf & "印刷メインで" & vbCrLf & "★ ＳＷＬのいずれかを要選択 ★"
                    End If

            End Select

        Catch ex As Exception
            ErrRight("★　「PRINT-タブが変更された場合のテーブルアダプターの変更」で次のエラーがありました。 sender=" & sender.ToString & vbNewLine & "    " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Re-reads only the callsign label from the current grid row, as opening the print tab does,
    ''' and leaves the format label alone.
    ''' </summary>
    Private Sub But_Recheck_Click(sender As System.Object, e As System.EventArgs) Handles But_Recheck.Click
        Dim I As Integer = Main.HAMLOGDataGridView.CurrentRow.Index '******** 選択中のエントリーを得る

        Me.Label_DXcal.Text = Main.HAMLOGDataGridView.Item(1, I).Value.ToString '***** CALL 呼出名

    End Sub

    ''' <summary>
    ''' Looks up the callsign box; But_KEN2 does the same with the manager box, so a manager's
    ''' address can be fetched instead of the station's.
    ''' </summary>
    Private Sub But_KEN1_Click() Handles But_KEN1.Click
        '*************** ①  呼出名で検索

        Try

            '***** 内容がから無かった場合の処理
            If Len(Trim(Text_CAL.Text)) < 1 Then
                ' An empty or blank-only box stops here with a message and sends no request.
                Text_MSG.Text = "コールサインが入力されていません。"

                Exit Sub
            End If

            Dim K_call As String = Trim(Text_CAL.Text) '******* 入力されている「 コードサイン 」を代入  //  QTH センターへ検索する「呼出名」

            ' Both result boxes are cleared first because UsQTH appends to Text_MY and the
            ' callbacks later overwrite Text_DX.
            Text_MY.Text = ""
            Text_DX.Text = ""

            '************* データの抽出

            If Len(Trim(k_qrzPassword(0))) < 1 Then
                ' A blank first QRZ password entry selects the HamQTH page; any password selects
                ' the QRZ XML service.
                UsQTH_COM(K_call)

            Else
                PrinQRZ_COM(K_call)
            End If

            ' Runs as soon as the request has been started, not after it completes, so the user's
            ' own QTH appears before the station data.
            UsQTH()

        Catch ex As Exception
            ErrRight("★　「PRINT-ＨＡＭ．ＱＴＨ登録局　印刷」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try

    End Sub

    Private Sub But_KEN2_Click() Handles But_KEN2.Click
        '*************** ②  ＯＰＥＲＡＴＯＲで検索

        Try


            '***** 内容がから無かった場合の処理
            If Len(Trim(Text_Manager.Text)) < 1 Then
                Text_MSG.Text = "マネージャーが入力されていません。"

                Exit Sub
            End If

            ' The manager value is trimmed and then goes through the same slash handling as a
            ' callsign.
            Dim K_call As String = Trim(Text_Manager.Text) '******* 入力されている「 コードサイン 」を代入  //  QTH センターへ検索する「呼出名」

            Text_MY.Text = ""
            Text_DX.Text = ""

            '************* データの抽出

            If Len(Trim(k_qrzPassword(0))) < 1 Then
                UsQTH_COM(K_call)

            Else
                PrinQRZ_COM(K_call)
            End If

            UsQTH()

        Catch ex As Exception
            ErrRight("★　「PRINT- ①　マネージャで検索」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try

    End Sub

    Private Sub But_InWork_Click(sender As System.Object, e As System.EventArgs) Handles But_InWork.Click
        try
            ' Copies the main screen's work fields as they are, including empty values.
            Me.Text_CAL.Text = Main.Text_CAL.Text
            Me.Text_Manager.Text = Main.Text_Manager.Text
        Catch ex As Exception
            ErrRight("★　「PRINT-コール取込み　ワーク欄取込」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try
    End Sub

    Private Sub But_ManagerInDb_Click(sender As System.Object, e As System.EventArgs) Handles But_ManagerInDb.Click
        Try
            ' Columns 1 and 11 of the current row hold the callsign and manager, the same as on
            ' tab 3.
            Dim i As Integer = Main.HAMLOGDataGridView.CurrentRow.Index  '******** 選択中のエントリーを得る

            '***** CALL 呼出名
            Text_CAL.Text = Main.HAMLOGDataGridView.Item(1, i).Value.ToString

            '***** マネージャー
            Text_Manager.Text = Main.HAMLOGDataGridView.Item(11, i).Value.ToString
        Catch ex As Exception
            ErrRight("★　「PRINT-マネージャＤＢ取込み」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try
    End Sub


    Private Sub UsQTH()
        Try

            '******* QTH情報  ＂ＨＡＭ．ＱＴＨ登録局　印刷＂項目を読んでおきます。

            Dim dCourse As Integer = DormeLio.KankyouBindingSource.Find("Koumoku", "QTHdata")
            ' Find returns the position of the settings row whose Koumoku is QTHdata, and that
            ' position is used directly as the row of the settings grid; column 2 holds the text.
            Text_MY.Text = Text_MY.Text & DormeLio.KankyouDataGridView.Item(2, dCourse).Value.ToString
            ' The instructions are put in front, so any message already in Text_MSG stays below
            ' them.
            Text_MSG.Text = "文字列が長い場合は用紙に合わせて２５文字前後で改行を入れて下さい。" & vbNewLine & "修正後は「③　位置情報登録」で登録を実施して下さい。" & vbNewLine & Text_MSG.Text

        Catch ex As Exception
            ErrRight("★　「PRINT-ユーザー住所取込み」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Starts a HamQTH page request for the callsign; the result arrives later through
    ''' UsQTH_ResponseCallback.
    ''' </summary>
    Private Sub UsQTH_COM(CAL As String)
        '***** ＨＡＭ．ＱＴＨ用

        Try

            '##### QTHセンターに接続
            Dim twb As String = CAL
            ' Portable forms are reduced to the base call. With two or more slashes, everything
            ' from the first slash is cut, so "JA1ABC/3/P" becomes "JA1ABC". With one slash the
            ' longer side wins, so "JA1ABC/3" and "W6/JA1ABC" both give "JA1ABC"; when both sides
            ' are the same length, the right side is taken.
            If StrCount(twb, "/") >= 2 Then twb = Mid(twb, 1, InStr(twb, "/") - 1)
            If StrCount(twb, "/") = 1 Then
                Dim tx1 As String = Mid(twb, 1, InStr(twb, "/") - 1)
                Dim tx2 As String = Mid(twb, InStr(twb, "/") + 1)
                If Len(tx1) > Len(tx2) Then 'tx1 がCALL
                    twb = tx1       '送るデータはCALL
                Else
                    twb = tx2       'tx2CALL
                End If
            End If

            ' The callsign is appended to the site path, so the HTML page for that station is
            ' fetched.
            Dim myHttp As String = "http://hamqth.com/" & twb
            Dim HttpRq As System.Net.HttpWebRequest
            ' BeginGetResponse returns at once; the request object reaches the callback only as
            ' its state object.
            HttpRq = System.Net.WebRequest.Create(myHttp)

            'レスポンスの取得を開始する
            Dim ar As IAsyncResult = HttpRq.BeginGetResponse(
                New AsyncCallback(AddressOf UsQTH_ResponseCallback), HttpRq)
        Catch ex As Exception
            ErrRight("★　「PRINT-QTH_COM ＮＷ非同期取込処理」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread when the response arrives; it resets the shared memory stream
    ''' and buffer, then hands the body to UsQTH_ReadCallback.
    ''' </summary>
    Private Sub UsQTH_ResponseCallback(ByVal HamQTH_ar As System.IAsyncResult)
        '***** ＨＡＭ．ＱＴＨ用
        '## 非同期要求が終了した時に呼び出されるコールバックメソッド

        Try

            'BeginGetResponseメソッドに渡された状態オブジェクトを取得
            Dim myHttp As System.Net.HttpWebRequest
            myHttp = DirectCast(HamQTH_ar.AsyncState, System.Net.HttpWebRequest)

            '非同期操作を終了し、レスポンスを取得する
            Dim myResponse As System.Net.HttpWebResponse
            ' EndGetResponse throws for failed requests, including HTTP error statuses, and those
            ' failures land in the Catch.
            myResponse = DirectCast(myHttp.EndGetResponse(HamQTH_ar), System.Net.HttpWebResponse)

            '応答ストリームを取得する
            Dim dataStream As IO.Stream
            ' The stream and buffer are form-level fields because every chained read callback
            ' writes into them.
            dataStream = myResponse.GetResponseStream

            '応答データを受信するためのStreamを取得する
            UsQTH_requestData = New IO.MemoryStream
            'バッファを作成する
            ReDim UsQTH_bufferData(1024)

            '非同期データ読み取りを開始する
            Dim ar As IAsyncResult = dataStream.BeginRead(
                UsQTH_bufferData, 0, UsQTH_bufferData.Length,
                New AsyncCallback(AddressOf UsQTH_ReadCallback),
                dataStream)
        Catch ex As Exception
            ErrRight("★　「PRINT-非同期要求が終了した時に呼び出されるコールバックメソッド    ＨＡＭ．ＱＴＨ登録局　接続」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Called once per completed chunk: a positive size appends the chunk and starts the next read,
    ''' and a zero size means the body is complete and ready to parse.
    ''' </summary>
    Private Sub UsQTH_ReadCallback(ByVal HamQTH_ar As System.IAsyncResult)
        '***** ＨＡＭ．ＱＴＨ用
        Try

            '## 非同期読み込み完了時に呼び出されるコールバックメソッド
            Dim responseReadString As String = ""
            Dim responseRead1 As String = ""
            Dim statusText As String = UCase(Trim(Text_CAL.Text))  'コールサイン
            Dim tx1 As String = ""
            Dim tx2 As String = ""
            Dim i As Integer = 0

            'BeginReadメソッドに渡された状態オブジェクトを取得
            Dim stream_0 As IO.Stream = DirectCast(HamQTH_ar.AsyncState, System.IO.Stream)

            '非同期読み込みを終了し、実際に読み込まれたサイズを取得
            Dim readSize As Integer = stream_0.EndRead(HamQTH_ar)

            'まだ読み込める場合
            If readSize > 0 Then
                'MemoryStreamに読み込んだデータを書き込む
                UsQTH_requestData.Write(UsQTH_bufferData, 0, readSize)
                '非同期データ読み取りを開始する
                Dim ar As IAsyncResult = stream_0.BeginRead(
                    UsQTH_bufferData, 0, UsQTH_bufferData.Length,
                    New AsyncCallback(AddressOf UsQTH_ReadCallback),
                    stream_0)

            Else
                '読み込めない場合

                '******************************************************* 受信データの調整

                '*********** Encoding.GetEncoding(51932)    EUC  //  Encoding.GetEncoding(932)  SJIS
                Dim tmpS As System.Text.Encoding = System.Text.Encoding.GetEncoding(51932)
                ' The body is decoded with code page 51932 and then uppercased, so every marker
                ' below is matched in uppercase and the displayed text is uppercase too.
                responseReadString = tmpS.GetString(UsQTH_requestData.ToArray)
                responseReadString = UCase(responseReadString)

                '********* 検索用サインの整形


                Dim twb As String = statusText
                If StrCount(twb, "/") >= 2 Then twb = Mid(twb, 1, InStr(twb, "/") - 1)
                If StrCount(twb, "/") = 1 Then
                    tx1 = Mid(twb, 1, InStr(twb, "/") - 1)
                    tx2 = Mid(twb, InStr(twb, "/") + 1)
                    If Len(tx1) > Len(tx2) Then 'tx1 がCALL
                        twb = tx1       '送るデータはCALL
                    Else
                        twb = tx2       'tx2CALL
                    End If
                End If
                statusText = twb

                ' HamQTH's not-found text ends the lookup with a message; Invoke is needed because
                ' this code runs off the UI thread.
                If InStr(responseReadString, "CALLSIGN NOT FOUND!") > 0 Then

                    Me.Invoke(New MethodInvoker(AddressOf Txt_NG))

                    Exit Sub
                End If

                ' Clears the shared result slots so values from an earlier lookup don't show; slot
                ' 2 is not filled on this path, so it stays empty in the display.
                For i = 0 To 20 '初期化
                    ReceiveDT(i) = ""
                Next

                '********** データ処理　　★　追加時は変更要
                responseReadString = Mid(responseReadString, InStr(responseReadString, "NAME:</TD><TD>") + 14)
                ' Each field is taken by cutting the text just after its label marker (14, 13 and
                ' 17 characters long) and keeping everything up to the next closing cell tag. The
                ' cuts build on each other, so the labels are found in the order name, QTH,
                ' country; only the name is trimmed.
                ReceiveDT(0) = Trim(Mid(responseReadString, 1, InStr(responseReadString, "</TD>") - 1)) '名前

                responseReadString = Mid(responseReadString, InStr(responseReadString, "QTH:</TD><TD>") + 13)
                ReceiveDT(1) = Mid(responseReadString, 1, InStr(responseReadString, "</TD>") - 1)

                responseReadString = Mid(responseReadString, InStr(responseReadString, "COUNTRY:</TD><TD>") + 17)
                ' Country goes to slot 3, which Txt_Hanyou puts on its own line.
                ReceiveDT(3) = Mid(responseReadString, 1, InStr(responseReadString, "</TD>") - 1)

                '************ 画面に表示
                Me.Invoke(New MethodInvoker(AddressOf Txt_Hanyou))

            End If


        Catch ex As Exception
            ErrRight("★　「非同期読み込み完了時に呼び出されるコールバックメソッド  ＨＡＭ．ＱＴＨ登録局　接続」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread through Invoke and puts the not-found message above any earlier text.
    ''' </summary>
    Private Sub Txt_NG()

        Try

            Text_MSG.Text = "この局「 " & Text_CAL.Text & " 」はＱＴＨ．ＣＯＭで検索できませんでした。" & vbNewLine & Text_MSG.Text

        Catch ex As Exception
            ErrRight("★　「PRINT-Txt_NG() '有効ではないスレッド間の操作」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try
    End Sub

    Private Sub Txt_Hanyou()
        Try

            ' The layout is the name, then the QTH and slot 2 on one line, then the country.
            Text_DX.Text = ReceiveDT(0) & vbNewLine & ReceiveDT(1) & " " & ReceiveDT(2) & vbNewLine & ReceiveDT(3)


        Catch ex As Exception
            ErrRight("★　「PRINT-Txt_Hanyou() '有効ではないスレッド間の操作」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Builds either a QRZ login or a callsign query, depending on whether a session key is already
    ''' held.
    ''' </summary>
    Private Sub PrinQRZ_COM(CAL As String)
        '***** ＱＲＺ．ＣＯＭ用   '//2016/12/23 追加

        Try

            Dim Path As String

            ' Unlike the HamQTH path, the value is trimmed and uppercased before the same slash
            ' reduction.
            Dim twb As String = UCase(Trim(CAL))
            If StrCount(twb, "/") >= 2 Then twb = Mid(twb, 1, InStr(twb, "/") - 1)
            If StrCount(twb, "/") = 1 Then
                Dim tx1 As String = Mid(twb, 1, InStr(twb, "/") - 1)
                Dim tx2 As String = Mid(twb, InStr(twb, "/") + 1)
                If Len(tx1) > Len(tx2) Then 'tx1 がCALL
                    twb = tx1       '送るデータはCALL
                Else
                    twb = tx2       'tx2CALL
                End If
            End If

            ' With no session key, the request is a login using UsData(0) and the first password
            ' entry and carries no callsign. The read callback takes the key from the reply and
            ' calls this method again to run the real search.
            If Len(SessionKey) < 1 Then
                Path = "https://www.qrz.com/xml?username=" & UsData(0) & ";password=" & k_qrzPassword(0)
            Else
                Path = "https://www.qrz.com/xml?s=" & SessionKey & ";callsign=" & twb
            End If

            Dim HttpRq As System.Net.HttpWebRequest
            HttpRq = System.Net.WebRequest.Create(Path)

            'レスポンスの取得を開始する
            Dim ar As IAsyncResult = HttpRq.BeginGetResponse(
                New AsyncCallback(AddressOf Q_ResponseCallback), HttpRq)

        Catch ex As Exception
            ErrRight("★　「PrinQRZ_COM(CAL As String)」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Same shape as UsQTH_ResponseCallback, but it uses its own stream and buffer fields, so the
    ''' two services don't share read state.
    ''' </summary>
    Private Sub Q_ResponseCallback(ByVal ar As System.IAsyncResult)
        '***** ＱＲＺ．ＣＯＭ用   '//2016/12/23 追加

        Try

            'BeginGetResponseメソッドに渡された状態オブジェクトを取得
            Dim myHttp As System.Net.HttpWebRequest
            myHttp = DirectCast(ar.AsyncState, System.Net.HttpWebRequest)

            '非同期操作を終了し、レスポンスを取得する
            Dim myResponse As System.Net.HttpWebResponse
            myResponse = DirectCast(myHttp.EndGetResponse(ar), System.Net.HttpWebResponse)

            '応答ストリームを取得する
            Dim dataStream As IO.Stream
            dataStream = myResponse.GetResponseStream

            '応答データを受信するためのStreamを取得する
            PrinQRZ_requestData = New IO.MemoryStream
            'バッファを作成する
            ReDim PrinQRZ_bufferData(1024)

            '非同期データ読み取りを開始する
            Dim ar1 As IAsyncResult = dataStream.BeginRead(
                PrinQRZ_bufferData, 0, PrinQRZ_bufferData.Length,
                New AsyncCallback(AddressOf PrinQRZ_ReadCallback),
                dataStream)

        Catch ex As Exception
            ErrRight("★　「PRINT-Q_ResponseCallback(ByVal ar As IAsyncResult)」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Collects chunks like UsQTH_ReadCallback; on the final zero-size read it handles the
    ''' not-found and login replies, then extracts the name and address fields.
    ''' </summary>
    Private Sub PrinQRZ_ReadCallback(ByVal ar As System.IAsyncResult)

        '***** ＱＲＺ．ＣＯＭ用   '//2016/12/23 追加
        Try

            '************* 変数の定義

            Dim responseReadString As String = ""
            Dim responseRead1 As String = ""
            Dim key1 As String = ""
            Dim key2 As String = ""
            Dim response() As String = New String(15) {}
            Dim response1 As String = ""
            ' Taken from the callsign box, so after a login the search runs again with the
            ' callsign box even if the lookup began from the manager box.
            Dim statusText As String = UCase(Trim(Text_CAL.Text))
            Dim tx1 As String = ""
            Dim tx2 As String = ""
            Dim i As Integer = 0

            '************* データの加工
            responseRead1 = ""
            'BeginReadメソッドに渡された状態オブジェクトを取得
            Dim stream_0 As IO.Stream = DirectCast(ar.AsyncState, System.IO.Stream)

            '非同期読み込みを終了し、実際に読み込まれたサイズを取得
            Dim readSize As Integer = stream_0.EndRead(ar)

            'まだ読み込める場合
            If readSize > 0 Then
                'MemoryStreamに読み込んだデータを書き込む
                PrinQRZ_requestData.Write(PrinQRZ_bufferData, 0, readSize)
                '非同期データ読み取りを開始する
                Dim ar1 As IAsyncResult = stream_0.BeginRead(
                    PrinQRZ_bufferData, 0, PrinQRZ_bufferData.Length,
                    New AsyncCallback(AddressOf PrinQRZ_ReadCallback),
                    stream_0)
            Else
                '読み込めない場合

                '******************************************************* 受信データの調整

                '*********** Encoding.GetEncoding(51932)    EUC  //  Encoding.GetEncoding(932)  SJIS
                Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(51932)
                responseRead1 = enc.GetString(PrinQRZ_requestData.ToArray)
                responseRead1 = UCase(responseRead1)

                ''*********** エラー処理

                If InStr(responseRead1, "NOT FOUND") > 0 Or Len(SessionKey) < 1 Then

                    If InStr(responseRead1, "NOT FOUND") > 0 Then Me.Invoke(New MethodInvoker(AddressOf CALL_NG))

                    If Len(SessionKey) < 1 Then
                        ' The key is the text between <KEY> and </KEY>, so "<KEY>ABC</KEY>" yields
                        ' "ABC"; because the reply was uppercased, the stored key is uppercase as
                        ' well.
                        SessionKey = Mid(responseRead1, InStr(responseRead1, "<KEY>") + 5)
                        SessionKey = Mid(SessionKey, 1, InStr(SessionKey, "</KEY>") - 1)
                        ' Sends the request again, now with the key, so its reply comes back
                        ' through this callback; the SE_NG notice follows even for the first login
                        ' of a run.
                        PrinQRZ_COM(statusText)
                        Me.Invoke(New MethodInvoker(AddressOf SE_NG))
                        Exit Sub
                    End If

                End If


                ' Clears slots 0 to 16 so that fields missing from this reply stay empty.
                For i = 0 To 16 '初期化
                    ReceiveDT(i) = ""
                Next

                '********** データ処理　　★　追加時は変更要  FNAME NAME ADDR1 ADDR2 STATE ZIP COUNTRY

                Dim Q_code As String = "" '* NAME用変数
                ' Each tag value starts at the open tag's position plus the tag's length, and its
                ' length is the close tag's position minus the open tag's position minus the tag's
                ' length. For example, "<FNAME>" at 10 and "</FNAME>" at 21 give a start of 17 and
                ' a length of 4.
                If InStr(responseRead1, "<FNAME>") > 0 Then
                    ReceiveDT(0) = Mid(responseRead1, InStr(responseRead1, "<FNAME>") + 7, InStr(responseRead1, "</FNAME>") - InStr(responseRead1, "<FNAME>") - 7) & " "
                    Q_code = ReceiveDT(0)
                End If
                If InStr(responseRead1, "<NAME>") > 0 Then
                    ' The last name is appended after the first name with a trailing space, so
                    ' slot 0 reads "FIRST LAST ".
                    ReceiveDT(0) = ReceiveDT(0) & Mid(responseRead1, InStr(responseRead1, "<NAME>") + 6, InStr(responseRead1, "</NAME>") - InStr(responseRead1, "<NAME>") - 6) & " "
                    Q_code = ReceiveDT(0)
                End If
                If InStr(responseRead1, "<ADDR1>") > 0 Then
                    ReceiveDT(1) = Mid(responseRead1, InStr(responseRead1, "<ADDR1>") + 7, InStr(responseRead1, "</ADDR1>") - InStr(responseRead1, "<ADDR1>") - 7) & " "
                    ' An address line shorter than two characters after trimming is treated as
                    ' empty.
                    If Len(Trim(ReceiveDT(1))) < 2 Then ReceiveDT(1) = ""
                Else : ReceiveDT(1) = ""

                End If
                If InStr(responseRead1, "<ADDR2>") > 0 Then
                    ReceiveDT(2) = Mid(responseRead1, InStr(responseRead1, "<ADDR2>") + 7, InStr(responseRead1, "</ADDR2>") - InStr(responseRead1, "<ADDR2>") - 7) & " "
                    If Len(Trim(ReceiveDT(2))) < 2 Then ReceiveDT(2) = ""
                Else : ReceiveDT(2) = ""

                End If

                ' Slot 3 combines state, zip and country; when STATE is absent, the zip and
                ' country are still appended to the empty slot.
                If InStr(responseRead1, "<STATE>") > 0 Then ReceiveDT(3) = Mid(responseRead1, InStr(responseRead1, "<STATE>") + 7, InStr(responseRead1, "</STATE>") - InStr(responseRead1, "<STATE>") - 7) & " "
                If InStr(responseRead1, "<ZIP>") > 0 Then ReceiveDT(3) = ReceiveDT(3) & Mid(responseRead1, InStr(responseRead1, "<ZIP>") + 5, InStr(responseRead1, "</ZIP>") - InStr(responseRead1, "<ZIP>") - 5) & " "
                If InStr(responseRead1, "<COUNTRY>") > 0 Then ReceiveDT(3) = ReceiveDT(3) & Mid(responseRead1, InStr(responseRead1, "<COUNTRY>") + 9, InStr(responseRead1, "</COUNTRY>") - InStr(responseRead1, "<COUNTRY>") - 9)

                ' The display is marshalled to the UI thread.
                Me.Invoke(New MethodInvoker(AddressOf Txt_QRZ))

            End If


        Catch ex As Exception
            ErrRight("★　「PRINT-Q_ReadCallback(ByVal ar As IAsyncResult)」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try

    End Sub

    Private Sub CALL_NG()
        Text_MSG.Text = "ＱＲＺ．ＣＯＭに未登録の局です。" & vbNewLine & Text_MSG.Text
    End Sub

    ''' <summary>
    ''' Shown after every login reply, including the first one.
    ''' </summary>
    Private Sub SE_NG()
        Text_MSG.Text = "時間経過等に伴い「セッション切れ」となっていましたので再接続をしました。" & vbNewLine & Text_MSG.Text
    End Sub

    Private Sub Txt_QRZ()

        '******************************************************************* 画面に表示
        Try

            ' Four lines: the name, both address lines, then state, zip and country; an empty
            ' address slot still leaves a blank line.
            Text_DX.Text = ReceiveDT(0) & vbNewLine & ReceiveDT(1) & vbNewLine & ReceiveDT(2) & vbNewLine & ReceiveDT(3)

        Catch ex As Exception
            ErrRight("★　「PRINT-Txt_QRZ()」で次のエラーがありました。 " & vbNewLine & "    " & ex.Message)
        End Try
    End Sub

End Class
