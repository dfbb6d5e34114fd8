Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class DXCC_Count
    Inherits Form

    ''' <summary>
    ''' 集計カウンターの初期化。GouKei と But_Count_Click は += で足し込むだけなので、集計の前に
    ''' すべての Private カウンター（モード別・バンド別・バンド×モード別・合計・削除/有効件数）を 0 にする。
    ''' </summary>
    Private Sub GoukeiSyoki()
        DMix = 0 : DSsb = 0 : DCw = 0 : DRtty = 0
        D16 = 0 : D80 = 0 : D40 = 0 : D30 = 0 : D20 = 0 : D17 = 0 : D15 = 0 : D12 = 0 : D10 = 0 : D06 = 0
        Dc19 = 0 : Ds19 = 0 : Dr19 = 0 : Dc80 = 0 : Ds80 = 0 : Dr80 = 0 : Dc40 = 0 : Ds40 = 0 : Dr40 = 0
        Dc30 = 0 : Dr30 = 0 : Dc20 = 0 : Ds20 = 0 : Dr20 = 0 : Dc17 = 0 : Ds17 = 0 : Dr17 = 0
        Dc15 = 0 : Ds15 = 0 : Dr15 = 0 : Dc12 = 0 : Ds12 = 0 : Dr12 = 0 : Dc10 = 0 : Ds10 = 0 : Dr10 = 0
        Dc06 = 0 : Ds06 = 0 : Dr06 = 0
        T1 = 0 : T2 = 0 : T3 = 0
        Al1 = 0 : Al2 = 0 : Al3 = 0
    End Sub

    ''' <summary>
    ''' グラフ表示：カウンターからバンド別（1.9～50MHz）の CW / SSB / デジ の積み上げ棒グラフを Chart1 に描く。
    ''' タイトルは TitlesName。30m は SSB のカウンターが無いので 0。
    ''' </summary>
    Private Sub SERIES1()
        Dim Bands() As String = {"1.9", "3.5", "7", "10", "14", "18", "21", "24", "28", "50"}
        Dim Cw() As Integer = {Dc19, Dc80, Dc40, Dc30, Dc20, Dc17, Dc15, Dc12, Dc10, Dc06}
        Dim Ssb() As Integer = {Ds19, Ds80, Ds40, 0, Ds20, Ds17, Ds15, Ds12, Ds10, Ds06}
        Dim Dg() As Integer = {Dr19, Dr80, Dr40, Dr30, Dr20, Dr17, Dr15, Dr12, Dr10, Dr06}

        If Chart1.ChartAreas.Count = 0 Then Chart1.ChartAreas.Add(New ChartArea("ChartArea1"))
        Chart1.Series.Clear()
        Chart1.Titles.Clear()
        Chart1.Titles.Add(TitlesName)
        If Chart1.Legends.Count = 0 Then Chart1.Legends.Add(New Legend("Legend1"))

        For Each S In {New With {.Name = "CW", .Dt = Cw}, New With {.Name = "SSB", .Dt = Ssb}, New With {.Name = "デジ", .Dt = Dg}}
            Dim Sr As Series = Chart1.Series.Add(S.Name)
            Sr.ChartType = SeriesChartType.StackedColumn
            Sr.IsValueShownAsLabel = True
            For i As Integer = 0 To Bands.Length - 1
                Sr.Points.AddXY(Bands(i), S.Dt(i))
            Next
        Next
        Chart1.ChartAreas(0).AxisX.Interval = 1
        Chart1.ChartAreas(0).AxisX.Title = "MHz"
    End Sub

End Class
