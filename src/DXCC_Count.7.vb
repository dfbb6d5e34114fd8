' Turns the tally counters into a stacked bar chart that is drawn by hand. GoukeiSyoki zeroes
' every counter before a tally adds into them. SERIES1 then copies the per-band CW, SSB and
' digital counters into GrafDt and invalidates Chart1, so the drawing itself happens later in
' Chart1_Paint. The paint handler scales all bars to the largest band total and draws the title,
' band labels with their totals, a baseline and a three-entry legend. Until SERIES1 has run once,
' GrafDt is Nothing and nothing is painted.
Partial Public Class DXCC_Count
    Inherits Form

    ''' <summary>グラフの値（バンド別 CW / SSB / デジ）。SERIES1 が設定し Chart1_Paint が描く。Nothing の間は描かない。</summary>
    Private GrafDt(,) As Integer

    ''' <summary>
    ''' 集計カウンターの初期化。GouKei と But_Count_Click は += で足し込むだけなので、集計の前に
    ''' すべての Private カウンター（モード別・バンド別・バンド×モード別・合計・削除/有効件数）を 0 にする。
    ''' </summary>
    Private Sub GoukeiSyoki()
        ' Mode totals come first, then band totals, then the band-by-mode counters; a counter left
        ' out here would carry the previous tally into the next one.
        DMix = 0 : DSsb = 0 : DCw = 0 : DRtty = 0
        D16 = 0 : D80 = 0 : D40 = 0 : D30 = 0 : D20 = 0 : D17 = 0 : D15 = 0 : D12 = 0 : D10 = 0 : D06 = 0
        Dc19 = 0 : Ds19 = 0 : Dr19 = 0 : Dc80 = 0 : Ds80 = 0 : Dr80 = 0 : Dc40 = 0 : Ds40 = 0 : Dr40 = 0
        ' The 30m line has no Ds30, because there is no SSB counter for that band.
        Dc30 = 0 : Dr30 = 0 : Dc20 = 0 : Ds20 = 0 : Dr20 = 0 : Dc17 = 0 : Ds17 = 0 : Dr17 = 0
        Dc15 = 0 : Ds15 = 0 : Dr15 = 0 : Dc12 = 0 : Ds12 = 0 : Dr12 = 0 : Dc10 = 0 : Ds10 = 0 : Dr10 = 0
        Dc06 = 0 : Ds06 = 0 : Dr06 = 0
        T1 = 0 : T2 = 0 : T3 = 0
        Al1 = 0 : Al2 = 0 : Al3 = 0
    End Sub

    ''' <summary>
    ''' グラフ表示：カウンターからバンド別（1.9～50MHz）の CW / SSB / デジ の積み上げ棒グラフを Chart1 に描く
    ''' （タイトルは TitlesName。30m は SSB のカウンターが無いので 0）。
    ''' Mono の Chart は ChartAreas / Series / Titles に追加できない（NotImplementedException）ため、
    ''' Chart1 の Paint で直接描画する。
    ''' </summary>
    Private Sub SERIES1()
        ' Rows are modes (0 CW, 1 SSB, 2 digital) and columns are bands, in the same order as the
        ' Bands labels in Chart1_Paint. The array is rebuilt on each call, so later counter
        ' changes show only after another SERIES1.
        GrafDt = {{Dc19, Dc80, Dc40, Dc30, Dc20, Dc17, Dc15, Dc12, Dc10, Dc06},
                  {Ds19, Ds80, Ds40, 0, Ds20, Ds17, Ds15, Ds12, Ds10, Ds06},
                  {Dr19, Dr80, Dr40, Dr30, Dr20, Dr17, Dr15, Dr12, Dr10, Dr06}}
        ' Invalidate only queues a repaint; Chart1_Paint does the drawing.
        Chart1.Invalidate()
    End Sub

    Private Sub Chart1_Paint(sender As Object, e As PaintEventArgs) Handles Chart1.Paint
        If GrafDt Is Nothing Then Exit Sub
        Dim Bands() As String = {"1.9", "3.5", "7", "10", "14", "18", "21", "24", "28", "50"}
        Dim Names() As String = {"CW", "SSB", "デジ"}
        Dim Br() As Brush = {Brushes.RoyalBlue, Brushes.OrangeRed, Brushes.SeaGreen}
        Dim g As Graphics = e.Graphics
        Dim Fnt As Font = Chart1.Font
        g.Clear(Color.White)
        g.DrawString(TitlesName, Fnt, Brushes.Black, 4, 4)
        ' Starting at 1 keeps the bar-height division below away from zero when every band is
        ' empty; all heights are then 0 and no bar is filled.
        Dim MaxV As Integer = 1
        For b As Integer = 0 To 9
            MaxV = Math.Max(MaxV, GrafDt(0, b) + GrafDt(1, b) + GrafDt(2, b))
        Next
        Dim Top As Integer = 24, Bottom As Integer = Chart1.Height - 20
        ' 80 pixels are kept on the right for the legend; for example, a chart 880 pixels wide
        ' gives W = 80 per band.
        Dim W As Single = (Chart1.Width - 80) / 10.0!
        For b As Integer = 0 To 9
            Dim y As Single = Bottom
            For s As Integer = 0 To 2
                ' Example: with MaxV 40, a plot height (Bottom - Top) of 200 and 10 CW contacts, h
                ' = 10 * 200 / 40 = 50 pixels.
                Dim h As Single = GrafDt(s, b) * (Bottom - Top) / MaxV
                ' y moves up by each segment, so SSB is stacked on CW and digital on SSB.
                y -= h
                ' Each bar is 70% of its slot, centred by a 15% left margin.
                If h > 0 Then g.FillRectangle(Br(s), 10 + b * W + W * 0.15!, y, W * 0.7!, h)
            Next
            g.DrawString(Bands(b) & "(" & (GrafDt(0, b) + GrafDt(1, b) + GrafDt(2, b)) & ")", Fnt, Brushes.Black, 10 + b * W, Bottom + 2)
        Next
        g.DrawLine(Pens.Black, 8, Bottom, Chart1.Width - 70, Bottom)
        For s As Integer = 0 To 2
            ' Legend squares are 18 pixels apart, one per mode, in the brush order used for the
            ' bars.
            g.FillRectangle(Br(s), Chart1.Width - 64, Top + s * 18, 12, 12)
            g.DrawString(Names(s), Fnt, Brushes.Black, Chart1.Width - 48, Top + s * 18)
        Next
    End Sub

End Class
