' Cycles a marker letter for each cell of the callsign shown on this form. Each click on one of
' the small text controls steps its text through "T", "R" and a single space, copies that text
' into a fixed column of Telnet.PedStationDataGridView, and calls Telnet.TelnetAllDbUpdate with a
' key string. Every handler keeps the same order: find the row whose PdcallL matches
' Label_Callsign.Text, change the control's text, write the grid cell, then call the update. The
' row lookup, the grid and the update routine all belong to the Telnet object, so a click works
' only while that object's binding source holds the shown callsign. Failures are caught per click
' and reported through both Tbox.Msg1 and ErrRight.
Imports System.Net.Sockets
Partial Public Class Pedition
    Inherits System.Windows.Forms.Form


    '2023.01.11　ペディションTが機能していないのでTを作成

    'T7C_TextClick
    Private Sub T7C_TextClick(sender As Object, e As System.EventArgs) Handles T7C.Click
        ' The row lookup also sits inside the Try, so a callsign that is not found ends in the
        ' message path rather than as an unhandled exception in the click event.
        Try

            Dim i As Integer
            ' BindingSource.Find returns the position of the first row whose PdcallL equals the
            ' label text, or -1 when no row matches. A -1 makes the grid indexer below throw,
            ' which sends the click to the Catch. The position is used directly as a grid row
            ' index, so it is right only while the grid lists rows in the binding source's order.
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T7C.Text)) < 1 Then
                ' Blank or whitespace-only text starts the cycle at "T". Because of Trim, the
                ' single space written by the last branch also counts as blank here.
                T7C.Text = "T"
            ElseIf Trim(T7C.Text) = "T" Then
                ' The comparison is on the trimmed text, so " T" with padding still advances to
                ' "R".
                T7C.Text = "R"
            Else
                ' Any other text, "R" included, becomes one space rather than an empty string.
                ' Traced from empty, the cycle is "T", "R", " ", then back to "T" once Trim turns
                ' the space into blank.
                T7C.Text = " "
            End If
            ' The DataGridView indexer takes the column first and the row second. Each handler in
            ' this file owns one column, from 7 for T7C up to 25 for T21P, so inserting or
            ' reordering grid columns shifts every index here.
            Telnet.PedStationDataGridView(7, i).Value = T7C.Text                         ' データグリッドビュー

            ' This is reached only when the lookup and the cell write succeed; if either throws,
            ' the update is skipped for this click.
            Telnet.TelnetAllDbUpdate("T17C")

        Catch ex As Exception
            ' The control's text has already changed before the grid write, so after a failure the
            ' control can show a letter that neither the grid nor the update received.
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ' The number in this message equals the grid column the handler writes, here 7, which
            ' ties a logged error to its cell.
            ErrRight("★　「ペディションＴＲ切替7」で次のエラーがありました 。 T7C=[" + T7C.Text + "]    " + ex.Message)
        End Try


    End Sub

    '2023.01.11　ペディションTが機能していないのでTを作成
    'T7S_TextClick
    Private Sub T7S_TextClick(sender As Object, e As System.EventArgs) Handles T7S.Click
        Try

            Dim i As Integer
            ' The row is looked up again on every click instead of being kept, so it follows
            ' whichever callsign the label shows at that moment.
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T7S.Text)) < 1 Then
                ' The same three-state step as the other handlers. From "R" the next click gives "
                ' ", and the click after that gives "T".
                T7S.Text = "T"
            ElseIf Trim(T7S.Text) = "T" Then
                T7S.Text = "R"
            Else
                T7S.Text = " "
            End If
            ' Column 8 receives T7S's new text, so after a successful click the control and the
            ' cell hold the same string.
            Telnet.PedStationDataGridView(8, i).Value = T7S.Text                         ' データグリッドビュー

            ' The key string identifies which cell changed. What the update does with it is
            ' decided inside Telnet.
            Telnet.TelnetAllDbUpdate("T7S")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ' The ErrRight line carries T7S's current text, which is already the advanced value if
            ' the failure came after the text change.
            ErrRight("★　「ペディションＴＲ切替8」で次のエラーがありました。 T7S=[" + T7S.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub

    '2023.01.11　ペディションTが機能していないのでTを作成
    'T7R_TextClick
    Private Sub T7R_TextClick(sender As Object, e As System.EventArgs) Handles T7R.Click
        Try

            Dim i As Integer
            ' If two rows share the same PdcallL, Find returns only the first position, so only
            ' that row's cell is written.
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T7R.Text)) < 1 Then
                T7R.Text = "T"
            ElseIf Trim(T7R.Text) = "T" Then
                T7R.Text = "R"
            Else
                T7R.Text = " "
            End If
            ' Column 9 for T7R.
            Telnet.PedStationDataGridView(9, i).Value = T7R.Text                         ' データグリッドビュー

            ' The update runs once per click, so cycling one control through three states causes
            ' three update calls.
            Telnet.TelnetAllDbUpdate("T7R")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替9」で次のエラーがありました。 T7R=[" + T7R.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub

    '2023.01.11　ペディションTが機能していないのでTを作成
    'T7P_TextClick
    Private Sub T7P_TextClick(sender As Object, e As System.EventArgs) Handles T7P.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T7P.Text)) < 1 Then
                T7P.Text = "T"
            ElseIf Trim(T7P.Text) = "T" Then
                T7P.Text = "R"
            Else
                T7P.Text = " "
            End If
            ' Column 10 for T7P, the last of the four 7-group cells.
            Telnet.PedStationDataGridView(10, i).Value = T7P.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T7P")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替10」で次のエラーがありました。 T7P=[" + T7P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub


    '2023.01.11　ペディションTが機能していないのでTを作成
    'T10C_TextClick
    Private Sub T10C_TextClick(sender As Object, e As System.EventArgs) Handles T10C.Click
        Try
            Dim i As Integer
            ' T10C starts the 10-group. Its lookup behaves exactly like the others, and an empty
            ' label text matches only a row whose PdcallL is empty.
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T10C.Text)) < 1 Then
                T10C.Text = "T"
            ElseIf Trim(T10C.Text) = "T" Then
                T10C.Text = "R"
            Else
                T10C.Text = " "
            End If
            ' Column 11 for T10C. The columns run one after another across the groups, so the
            ' 10-group spans 11 to 13.
            Telnet.PedStationDataGridView(11, i).Value = T10C.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T10C")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替11」で次のエラーがありました。 T10C=[" + T10C.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub

    '2023.01.11　ペディションTが機能していないのでTを作成
    'T10R_TextClick
    Private Sub T10R_TextClick(sender As Object, e As System.EventArgs) Handles T10R.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)
            ' ペディションT/R
            If Len(Trim(T10R.Text)) < 1 Then
                T10R.Text = "T"
            ElseIf Trim(T10R.Text) = "T" Then
                T10R.Text = "R"
            Else
                T10R.Text = " "
            End If
            ' Column 12 for T10R.
            Telnet.PedStationDataGridView(12, i).Value = T10R.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T10R")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替12」で次のエラーがありました。 T10R=[" + T10R.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub

    '2023.01.11　ペディションTが機能していないのでTを作成
    'T10P_TextClick
    Private Sub T10P_TextClick(sender As Object, e As System.EventArgs) Handles T10P.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T10P.Text)) < 1 Then
                T10P.Text = "T"
            ElseIf Trim(T10P.Text) = "T" Then
                T10P.Text = "R"
            Else
                T10P.Text = " "
            End If
            ' Column 13 for T10P closes the 10-group, and the 14-group continues at 14.
            Telnet.PedStationDataGridView(13, i).Value = T10P.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T10P")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替13」で次のエラーがありました。 T10P=[" + T10P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub


    '2023.01.11　ペディションTが機能していないのでTを作成
    'T14C_TextClick
    Private Sub T14C_TextClick(sender As Object, e As System.EventArgs) Handles T14C.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T14C.Text)) < 1 Then
                T14C.Text = "T"
            ElseIf Trim(T14C.Text) = "T" Then
                T14C.Text = "R"
            Else
                T14C.Text = " "
            End If
            ' Column 14 for T14C.
            Telnet.PedStationDataGridView(14, i).Value = T14C.Text                         ' データグリッドビュー

            ' Called with the key "T14C" after the cell write.
            Telnet.TelnetAllDbUpdate("T14C")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替14」で次のエラーがありました。 T14C=[" + T14C.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try

    End Sub
    '2023.01.11　ペディションTが機能していないのでTを作成
    'T14S_TextClick
    Private Sub T14S_TextClick(sender As Object, e As System.EventArgs) Handles T14S.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T14S.Text)) < 1 Then
                T14S.Text = "T"
            ElseIf Trim(T14S.Text) = "T" Then
                T14S.Text = "R"
            Else
                T14S.Text = " "
            End If
            ' Column 15 for T14S.
            Telnet.PedStationDataGridView(15, i).Value = T14S.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T14S")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替15」で次のエラーがありました。 T14S=[" + T14S.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub
    '2023.01.11　ペディションTが機能していないのでTを作成
    'T14R_TextClick
    Private Sub T14R_TextClick(sender As Object, e As System.EventArgs) Handles T14R.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T14R.Text)) < 1 Then
                T14R.Text = "T"
            ElseIf Trim(T14R.Text) = "T" Then
                T14R.Text = "R"
            Else
                T14R.Text = " "
            End If
            ' Column 16 for T14R.
            Telnet.PedStationDataGridView(16, i).Value = T14R.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T14R")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ' This ErrRight text carries no control value, only the handler number 16 and the
            ' exception message.
            ErrRight("★　「ペディションＴＲ切替16」で次のエラーがありました " & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub

    '2023.01.11　ペディションTが機能していないのでTを作成
    Private Sub T14P_TextClick(sender As Object, e As System.EventArgs) Handles T14P.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T14P.Text)) < 1 Then
                T14P.Text = "T"
            ElseIf Trim(T14P.Text) = "T" Then
                T14P.Text = "R"
            Else
                T14P.Text = " "
            End If
            ' Column 17 for T14P.
            Telnet.PedStationDataGridView(17, i).Value = T14P.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T14P")
        Catch ex As Exception
            ' T14P's own text appears in its message here, as it does in the Msg1 call of every
            ' handler in this file.
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替17」で次のエラーがありました。 T14P=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub
    '2023.01.11　ペディションTが機能していないのでTを作成
    'T18C_TextClick
    Private Sub T18C_TextClick(sender As Object, e As System.EventArgs) Handles T18C.Click
        Try

            Dim i As Integer
            ' The 18-group starts here. Steps and error handling are the same; only the control,
            ' column and key change.
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T18C.Text)) < 1 Then
                T18C.Text = "T"
            ElseIf Trim(T18C.Text) = "T" Then
                T18C.Text = "R"
            Else
                T18C.Text = " "
            End If
            ' Column 18 for T18C.
            Telnet.PedStationDataGridView(18, i).Value = T18C.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T18C")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替18」で次のエラーがありました。 T18C=[" + T18C.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub
    '2023.01.11　ペディションTが機能していないのでTを作成
    'T18S_TextClick
    Private Sub T18S_TextClick(sender As Object, e As System.EventArgs) Handles T18S.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T18S.Text)) < 1 Then
                T18S.Text = "T"
            ElseIf Trim(T18S.Text) = "T" Then
                T18S.Text = "R"
            Else
                T18S.Text = " "
            End If
            ' Column 19 for T18S.
            Telnet.PedStationDataGridView(19, i).Value = T18S.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T18S")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替19」で次のエラーがありました。 T18S=[" + T18S.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub
    '2023.01.11　ペディションTが機能していないのでTを作成
    'T18R_TextClick
    Private Sub T18R_TextClick(sender As Object, e As System.EventArgs) Handles T18R.Click

        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T18R.Text)) < 1 Then
                T18R.Text = "T"
            ElseIf Trim(T18R.Text) = "T" Then
                T18R.Text = "R"
            Else
                T18R.Text = " "
            End If
            ' Column 20 for T18R.
            Telnet.PedStationDataGridView(20, i).Value = T18R.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T18R")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替20」で次のエラーがありました。 T18R=[" + T18R.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub
    '2023.01.11　ペディションTが機能していないのでTを作成
    'T18P_TextClick
    Private Sub T18P_TextClick(sender As Object, e As System.EventArgs) Handles T18P.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T18P.Text)) < 1 Then
                T18P.Text = "T"
            ElseIf Trim(T18P.Text) = "T" Then
                T18P.Text = "R"
            Else
                T18P.Text = " "
            End If
            ' Column 21 for T18P.
            Telnet.PedStationDataGridView(21, i).Value = T18P.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T18P")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替21」で次のエラーがありました。 T18P=[" + T18P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub
    '2023.01.11　ペディションTが機能していないのでTを作成
    'T21C_TextClick
    Private Sub T21C_TextClick(sender As Object, e As System.EventArgs) Handles T21C.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T21C.Text)) < 1 Then
                T21C.Text = "T"
            ElseIf Trim(T21C.Text) = "T" Then
                T21C.Text = "R"
            Else
                T21C.Text = " "
            End If
            ' Column 22 for T21C starts the last group, which runs to column 25.
            Telnet.PedStationDataGridView(22, i).Value = T21C.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T21C")

        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替22」で次のエラーがありました。 T21C=[" + T21C.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub
    '2023.01.11　ペディションTが機能していないのでTを作成
    'T21S_TextClick
    Private Sub T21S_TextClick(sender As Object, e As System.EventArgs) Handles T21S.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T21S.Text)) < 1 Then
                T21S.Text = "T"
            ElseIf Trim(T21S.Text) = "T" Then
                T21S.Text = "R"
            Else
                T21S.Text = " "
            End If
            ' Column 23 for T21S.
            Telnet.PedStationDataGridView(23, i).Value = T21S.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T21S")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替23」で次のエラーがありました。 T21S=[" + T21S.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub
    '2023.01.11　ペディションTが機能していないのでTを作成
    'T21R_TextClick
    Private Sub T21R_TextClick(sender As Object, e As System.EventArgs) Handles T21R.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T21R.Text)) < 1 Then
                T21R.Text = "T"
            ElseIf Trim(T21R.Text) = "T" Then
                T21R.Text = "R"
            Else
                T21R.Text = " "
            End If
            ' Column 24 for T21R.
            Telnet.PedStationDataGridView(24, i).Value = T21R.Text                         ' データグリッドビュー

            Telnet.TelnetAllDbUpdate("T21R")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替24」で次のエラーがありました。 T21R=[" + T21R.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub
    '2023.01.11　ペディションTが機能していないのでTを作成
    'T21P_TextClick
    Private Sub T21P_TextClick(sender As Object, e As System.EventArgs) Handles T21P.Click
        Try
            Dim i As Integer
            i = Telnet.PedStationBindingSource.Find("PdcallL", Label_Callsign.Text)

            ' ペディションT/R
            If Len(Trim(T21P.Text)) < 1 Then
                T21P.Text = "T"
            ElseIf Trim(T21P.Text) = "T" Then
                T21P.Text = "R"
            Else
                T21P.Text = " "
            End If
            ' Column 25 for T21P is the highest index written by this file, so the grid needs at
            ' least 26 columns for every handler here to succeed.
            Telnet.PedStationDataGridView(25, i).Value = T21P.Text                         ' データグリッドビュー

            ' As in every handler, the update follows the grid write, and the key string names the
            ' control that was clicked.
            Telnet.TelnetAllDbUpdate("T21P")
        Catch ex As Exception
            Tbox.Msg1("★　「ペディション画面の[Ｔ]、[Ｒ]、[ｽﾍﾟｰｽ]切替」で次のエラーがありました。 " & vbCrLf & "再度実施してみてください。" & vbCrLf & _
                      "書換文字=[" + T14P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)

            ErrRight("★　「ペディションＴＲ切替25」で次のエラーがありました。 T21P=[" + T21P.Text + "]" & vbCrLf & _
                      "    " & ex.Message)
        End Try
    End Sub

End Class
