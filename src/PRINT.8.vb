' Appends the text box contents as one Shift-JIS line to ATENA.TXT in the main directory,
' optionally joining lines with commas and moving a ###-#### number to the front, and clears the
' date and calendar fields.
Imports System.IO
Imports System.Text.RegularExpressions
Partial Friend Class PRINT
    Inherits System.Windows.Forms.Form

    Private Sub But_Txt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Txt.Click
        Try
            Dim strFilePath As String = JALVOLIN_MainDir + "\ATENA.TXT"
            Dim s1 As String = Text_DX.Text
            If Check_Form.Checked = True Then
                ' Existing commas are stripped first so the line breaks become the only field
                ' separators.
                s1 = Replace(s1, ",", "")
                s1 = Replace(s1, Chr(13) + Chr(10), ",")
            End If

            If Check_TelNo.Checked = True Then
                Const Target As String = "[0-9]{3}-[0-9]{4}"
                Dim r As Regex = New Regex(Target, RegexOptions.IgnoreCase)
                Dim m As Match = r.Match(s1)
                ' Without a match this is empty, so the output starts with a bare comma.
                Dim u As String = m.Value.ToString
                ' Every match is removed, although only the first is put back at the front.
                s1 = Regex.Replace(s1, "[0-9]{3}-[0-9]{4}", "")
                s1 = u + "," + s1
            End If

            ' The True argument appends to the file rather than overwriting it.
            Using cSW As System.IO.StreamWriter = New System.IO.StreamWriter(strFilePath, True, System.Text.Encoding.GetEncoding("shift_jis"))
                cSW.WriteLine(s1)
            End Using

            Call Voice("出力完了")
        Catch ex As Exception
            Call ErrRight("★　「PRINT-宛名ﾃｷｽﾄ作成」で次のエラーがありました。 " + vbNewLine + "    " + ex.Message)
        End Try
    End Sub

    Private Sub But_Cls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Cls.Click
        DateTimeP_Start.Text = ""
        DateTimeP_End.Text = ""
        Text_CalPre.Text = ""
    End Sub
End Class
