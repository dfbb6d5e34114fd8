Partial Public Class MainOption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' メイン画面の各項目表示の幅を読込：Text_Wn にメイン画面（HAMLOG 表）の n 列目の幅を、Text_Fn にその項目名を表示します。
    ''' 非表示の列は「0」（このタブの説明のとおり 0 は非表示）。Tab_Option_Selected から Nothing, Nothing で呼ばれます。
    ''' </summary>
    Private Sub But_KanRead_Click(sender As Object, e As EventArgs) Handles But_KanRead.Click
        Try
            ' 添字 + 1 が HAMLOG 表の列番号（Text_W19、Text_W24～28 はありません）
            Dim Tw() As TextBox = {Text_W1, Text_W2, Text_W3, Text_W4, Text_W5, Text_W6, Text_W7, Text_W8, Text_W9, Text_W10,
                                   Text_W11, Text_W12, Text_W13, Text_W14, Text_W15, Text_W16, Text_W17, Text_W18, Nothing, Text_W20,
                                   Text_W21, Text_W22, Text_W23, Nothing, Nothing, Nothing, Nothing, Nothing, Text_W29}
            For I As Integer = 0 To Tw.Length - 1
                ' Grid column 0 is never read, and the Count test skips any box whose column is
                ' beyond a grid with fewer columns.
                If Tw(I) IsNot Nothing AndAlso I + 1 < Main.HAMLOGDataGridView.Columns.Count Then
                    Dim Col As DataGridViewColumn = Main.HAMLOGDataGridView.Columns(I + 1)
                    Tw(I).Text = If(Col.Visible, Col.Width, 0).ToString
                    ' Controls.Find with True searches nested containers such as tab pages; a
                    ' missing Text_F box is simply not filled.
                    Dim Tf() As Control = Me.Controls.Find("Text_F" & (I + 1), True) : If Tf.Length > 0 Then Tf(0).Text = Col.HeaderText
                End If
            Next
        Catch ex As Exception
            ErrRight("★　「メイン画面の項目幅 読込」で次のエラーがありました。 " & vbCrLf & "    " & ex.Message)
        End Try
    End Sub

End Class
