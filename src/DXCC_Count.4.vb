' Handles two events on the DXCC_Count form. Pressing the middle or second extra mouse button on
' Chart1 passes a help text to Tbox.Msg. A change of Radio_R reruns ZoneSouGouKei, which ZoneCount
' also calls.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Data.DataTable
Imports System.Diagnostics.Process

Partial Public Class DXCC_Count
    Inherits System.Windows.Forms.Form

    Private Sub Chart_MouseDown(sender As Object, e As MouseEventArgs) Handles Chart1.MouseDown

        Select Case e.Button
            ' Only these two buttons react; left and right clicks fall through the Select with no
            ' action.
            Case System.Windows.Forms.MouseButtons.XButton2, MouseButtons.Middle

                ' The text lists the four supported chart conditions and notes that search results
                ' cannot be charted; the trailing empty strings fill Msg's remaining arguments.
                Tbox.Msg(vbCrLf & "選択した条件のグラフを表示します。" & vbCrLf & vbCrLf &
                         "次の４項目のグラフにのみ対応し、検索したデータ等をグラフ化することはできません。" & vbCrLf &
                         "① カード受領分　消滅カントリー除く" & vbCrLf &
                         "② カード受領分　消滅カントリー含む" & vbCrLf &
                         "③ ＱＳＯ済分　　消滅カントリー除く" & vbCrLf &
                         "④ ＱＳＯ済分　　消滅カントリーを含む" & vbCrLf & vbCrLf &
                         "※　検索結果のバンド別のデータ数は表示できますが、グラフ表示は表示は不可", "", "", "", "", "", "")
        End Select

    End Sub
    'ZONE 集計
    Private Sub ZoneCount()

        ZoneSouGouKei()

    End Sub

    Private Sub Radio_R_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_R.CheckedChanged
        ' CheckedChanged fires both on checking and unchecking, so zone totals are recomputed on
        ' either change.
        ZoneSouGouKei()
    End Sub

End Class
