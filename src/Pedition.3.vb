' Shows one station's record from the Telnet form's PedStation table as a grid of text boxes and a
' total. DxPdCount finds the row whose PdcallL equals the given call and makes it the binding
' source's current item. It then fills that row's blank cells with a space, copies each non-blank
' cell in columns 1 to 37 into its own box, and counts those cells. Errors in each stage go to
' ErrRight with the call and the exception message and are not raised. Two handlers show a usage
' hint in the Telnet message area while the pointer is over any of ten labels, and clear it when
' the pointer leaves.
Option Strict Off
Option Explicit On

Partial Public Class Pedition
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses the index that Find returns as the row index into Telnet.PedStationDataGridView. It
    ''' therefore relies on the grid's rows being in the same order as the binding source's list.
    ''' </summary>
    Friend Sub DxPdCount(ByVal PD_calDt As String)
        ' Counts the non-blank cells among columns 1 to 37, so it ends between 0 and 37.
        Dim QSOcoun As Integer = 0
        ' Starts at 0. If Find throws, the catch below only reports the error, and the later
        ' stages then read and write row 0.
        Dim jj As Integer = 0
        Try
            ' Find returns -1 when no row's PdcallL matches.
            jj = Telnet.PedStationBindingSource.Find("PdcallL", PD_calDt)
            ' A blank call or a missing row leaves every box and label as it was, including
            ' Label_Callsign, because Exit Sub also skips the final assignment.
            If Len(Trim(PD_calDt)) < 1 Or jj < 0 Then Exit Sub
            If IsDBNull(jj) Then Exit Sub
            ' Makes row jj the binding source's current item before its grid cells are read.
            Telnet.PedStationBindingSource.Position = jj
        Catch ex As Exception
            Call ErrRight("★　「ペディション合計数表示：対象局検索」で次のエラーがありました" & _
                          " PD_calDt=[" & PD_calDt & "] " & _
                          " " & vbCrLf & "    " & ex.Message)
        End Try

        Try
            Dim ik As Integer = 0
            ' Walks 38 cells, columns 0 through 37. It writes a single space into each cell that
            ' is DBNull or zero length. Because it writes into the grid cells themselves, the
            ' counting stage reads the padded values.
            Do Until ik > 37
                ' OrElse skips the Len check when the cell is already DBNull.
                If IsDBNull(Telnet.PedStationDataGridView(ik, jj).Value) _
                OrElse Len(Telnet.PedStationDataGridView(ik, jj).Value.ToString) < 1 Then _
                    Telnet.PedStationDataGridView(ik, jj).Value = " "
                ik = ik + 1
            Loop
        Catch ex As Exception
            Call ErrRight("★　「ペディション合計数表示：対象局検索」で次のエラーがありました" & _
                          " PD_calDt=[" & PD_calDt & "] " & _
                          " " & vbCrLf & "    " & ex.Message)
        End Try

        ' Every block below follows one pattern. A cell whose trimmed text is non-empty adds one
        ' to the count, and its untrimmed text goes into its box. A blank cell, including the
        ' padding space, neither counts nor clears its box, so that box keeps whatever it showed
        ' for the previous station. Column 0 is padded but never counted.
        Try
            '1
            If Trim(Telnet.PedStationDataGridView(1, jj).Value.ToString) > "" Then
                ' Example: column 1 holds "T", column 8 holds "R", and every other counted cell is
                ' a space. QSOcoun ends at 2, T19C shows "T" and T7S shows "R".
                QSOcoun = QSOcoun + 1
                T19C.Text = Telnet.PedStationDataGridView(1, jj).Value.ToString
            End If
            ' Columns 1 and 2 feed only a C box and a P box, unlike the four-box groups that
            ' follow. Every later column index depends on this layout.
            If Trim(Telnet.PedStationDataGridView(2, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T19P.Text = Telnet.PedStationDataGridView(2, jj).Value.ToString
            End If

            If Trim(Telnet.PedStationDataGridView(3, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T35C.Text = Telnet.PedStationDataGridView(3, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(4, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T35S.Text = Telnet.PedStationDataGridView(4, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(5, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T35R.Text = Telnet.PedStationDataGridView(5, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(6, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T35P.Text = Telnet.PedStationDataGridView(6, jj).Value.ToString
            End If

            If Trim(Telnet.PedStationDataGridView(7, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T7C.Text = Telnet.PedStationDataGridView(7, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(8, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T7S.Text = Telnet.PedStationDataGridView(8, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(9, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T7R.Text = Telnet.PedStationDataGridView(9, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(10, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T7P.Text = Telnet.PedStationDataGridView(10, jj).Value.ToString
            End If

            ' Columns 11 to 13 feed three boxes with no S box. This is the second place where a
            ' group has fewer than four columns.
            If Trim(Telnet.PedStationDataGridView(11, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T10C.Text = Telnet.PedStationDataGridView(11, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(12, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T10R.Text = Telnet.PedStationDataGridView(12, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(13, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T10P.Text = Telnet.PedStationDataGridView(13, jj).Value.ToString
            End If

            If Trim(Telnet.PedStationDataGridView(14, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T14C.Text = Telnet.PedStationDataGridView(14, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(15, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T14S.Text = Telnet.PedStationDataGridView(15, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(16, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T14R.Text = Telnet.PedStationDataGridView(16, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(17, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T14P.Text = Telnet.PedStationDataGridView(17, jj).Value.ToString
            End If

            If Trim(Telnet.PedStationDataGridView(18, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T18C.Text = Telnet.PedStationDataGridView(18, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(19, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T18S.Text = Telnet.PedStationDataGridView(19, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(20, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T18R.Text = Telnet.PedStationDataGridView(20, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(21, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T18P.Text = Telnet.PedStationDataGridView(21, jj).Value.ToString
            End If

            If Trim(Telnet.PedStationDataGridView(22, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T21C.Text = Telnet.PedStationDataGridView(22, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(23, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T21S.Text = Telnet.PedStationDataGridView(23, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(24, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T21R.Text = Telnet.PedStationDataGridView(24, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(25, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T21P.Text = Telnet.PedStationDataGridView(25, jj).Value.ToString
            End If

            If Trim(Telnet.PedStationDataGridView(26, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T24C.Text = Telnet.PedStationDataGridView(26, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(27, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T24S.Text = Telnet.PedStationDataGridView(27, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(28, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T24R.Text = Telnet.PedStationDataGridView(28, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(29, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T24P.Text = Telnet.PedStationDataGridView(29, jj).Value.ToString
            End If

            If Trim(Telnet.PedStationDataGridView(30, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T28C.Text = Telnet.PedStationDataGridView(30, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(31, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T28S.Text = Telnet.PedStationDataGridView(31, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(32, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T28R.Text = Telnet.PedStationDataGridView(32, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(33, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T28P.Text = Telnet.PedStationDataGridView(33, jj).Value.ToString
            End If

            ' Columns 34 to 37 form the last group. 37 is also the padding loop's bound, so adding
            ' a column means changing both.
            If Trim(Telnet.PedStationDataGridView(34, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T50C.Text = Telnet.PedStationDataGridView(34, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(35, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T50S.Text = Telnet.PedStationDataGridView(35, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(36, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T50R.Text = Telnet.PedStationDataGridView(36, jj).Value.ToString
            End If
            If Trim(Telnet.PedStationDataGridView(37, jj).Value.ToString) > "" Then
                QSOcoun = QSOcoun + 1
                T50P.Text = Telnet.PedStationDataGridView(37, jj).Value.ToString
            End If

            ' Option Strict Off lets the Integer count convert implicitly to the label's text.
            Label_QSO.Text = QSOcoun
        Catch ex As Exception
            Call ErrRight("★　「ペディション合計数表示：合計数カウント」で次のエラーがありました" & _
              " PD_calDt=[" & PD_calDt & "] " & _
              " " & vbCrLf & "    " & ex.Message)
        End Try
        ' Sits outside every Try, so the call is still shown after an error in an earlier stage.
        ' It is trimmed here, although Find received it untrimmed.
        Label_Callsign.Text = Trim(PD_calDt)
    End Sub

    ''' <summary>
    ''' One handler serves MouseEnter for ten labels. It shows a hint saying that each click on a
    ''' table cycles it through space, T, R and back to space, and that the tables work together
    ''' with the per-station records. The values 10000 and 62 are passed to Text_TelMsgData as they
    ''' stand.
    ''' </summary>
    Private Sub Label34_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label24.MouseEnter, Label39.MouseEnter, Label47.MouseEnter, Label45.MouseEnter, Label44.MouseEnter, Label43.MouseEnter, Label42.MouseEnter, Label46.MouseEnter, Label48.MouseEnter, Label34.MouseEnter
        Telnet.Text_TelMsgData("各星取表はペディション局との交信状況を一時的メモとして使用できます。" & vbCrLf & _
                               "表を 🖱 でクリックの都度 ： ［ｽﾍﾟｰｽ］⇒［Ｔ］⇒［Ｒ］⇒［ｽﾍﾟｰｽ］とドグル変化" & vbCrLf & _
                               "ペディション局別星取管理と連動で交信で［Ｔ］（使用例：交信確を認で［Ｒ］に変更）", 10000, 62)
    End Sub

    ''' <summary>
    ''' The matching MouseLeave handler for the same ten labels. It replaces the hint with empty
    ''' text, passing 1 and 0.
    ''' </summary>
    Private Sub Label34_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label24.MouseLeave, Label39.MouseLeave, Label47.MouseLeave, Label45.MouseLeave, Label44.MouseLeave, Label43.MouseLeave, Label42.MouseLeave, Label46.MouseLeave, Label48.MouseLeave, Label34.MouseLeave
        Telnet.Text_TelMsgData("", 1, 0)
    End Sub


End Class
