''' <summary>
''' CW のキーパッド：JALVOLIN_MainDir の KEYPAD.TXT（1行に1つの送信文）を一覧に表示します。
''' Telnet は画面を開いている時に CW の局を選ぶと ReadList() で一覧を読み直します。
''' 画面位置は環境設定 KEY_X / KEY_Y（オプション画面の位置設定で登録）です。
''' </summary>
Public Class KeyPad

    Private Sub KeyPad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KanRead("KEY_X") : Dim X As Integer = Val(KanReDt)
        KanRead("KEY_Y") : Me.Location = New Point(X, Val(KanReDt))
        ReadList()
    End Sub

    ''' <summary>KEYPAD.TXT を読み直し、タイトルに現在のコールサイン（メイン画面）を表示します。</summary>
    Friend Sub ReadList()
        List_Key.Items.Clear()
        Dim F As String = JALVOLIN_MainDir & "\KEYPAD.TXT"
        If System.IO.File.Exists(F) Then List_Key.Items.AddRange(System.IO.File.ReadAllLines(F))
        Me.Text = "キーパッド（CW）　" & Main.Text_CAL.Text
    End Sub

End Class
