''' <summary>
''' Pop-up message window placed at the saved MAIN_X/MAIN_Y coordinates. Txt shows a message and
''' prepends it to Main's message log, and clicking the label or calling CLS hides the window.
''' </summary>
Public Class Msg

    Friend Sub Msg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Module1.KanRead("MAIN_X")
        ' KanRead returns its value through KanReDt, so each read is converted before the next
        ' one.
        Dim IX As Integer = CInt(KanReDt)
        Module1.KanRead("MAIN_Y")
        Dim Iy As Integer = CInt(KanReDt)
        Label.AutoSize = True
        Me.Location = New Point(IX, Iy)
        Me.TopMost = True
    End Sub
    Friend Sub Label_Click(sender As Object, e As EventArgs) Handles Label.Click
        Me.Visible = False
    End Sub

    Friend Sub Txt(Dt As String)
        Me.Width = 10
        Me.Height = 10
        Me.Visible = True
        Label.Text = Dt
        Label.AutoSize = True
        Me.AutoSize = True
        Main.Text_mainMSG.Text = Replace(Label.Text, vbCrLf & vbCrLf, vbCrLf) & vbCrLf & Main.Text_mainMSG.Text
        Me.TopMost = True
    End Sub
    Friend Sub CLS()
        Me.Visible = False
    End Sub
End Class
