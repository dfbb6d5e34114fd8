' ＊＊＊ Excel の代替（スタンドイン） ＊＊＊
' This is a stand-in for Microsoft.Office.Interop.Excel, which cannot exist on Linux/Mono.
' It declares only the members that src/Work.vb (But_NewXLSX_Click) calls, and does the real work
' in plain files: the cells written through Worksheet.Cells are kept in memory and Workbook.SaveAs
' writes them to the given file as CSV text (UTF-8, one line per row, rows 1..last used row).
' Colours (Interior.Color) are kept on the Range but cannot be written into CSV.
Namespace Global.Microsoft.Office.Interop.Excel

    ''' <summary>Excel の代替：ブックの一覧と作業中のシートを持つ</summary>
    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>作業中（最後に追加した）ブックのシートを名前で返す</summary>
        Public ReadOnly Property Worksheets(index As Object) As Worksheet
            Get
                Return Workbooks.Item(Workbooks.Count - 1).Worksheets(index)
            End Get
        End Property

        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Inherits System.Collections.Generic.List(Of Workbook)

        ''' <summary>シート「Sheet1」を持つ新しいブックを追加する</summary>
        Public Overloads Function Add() As Workbook
            Dim wb As New Workbook
            MyBase.Add(wb)
            Return wb
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Sheets As New System.Collections.Generic.List(Of Worksheet) From {New Worksheet("Sheet1")}

        Public ReadOnly Property Worksheets(index As Object) As Worksheet
            Get
                If TypeOf index Is String Then Return Sheets.Find(Function(s) s.Name = CStr(index))
                Return Sheets(CInt(index) - 1)
            End Get
        End Property

        ''' <summary>最初のシートのセルを CSV テキストとしてファイルに書き出す</summary>
        Public Sub SaveAs(Filename As Object)
            System.IO.File.WriteAllText(CStr(Filename), Sheets(0).ToCsv(), System.Text.Encoding.UTF8)
        End Sub
    End Class

    Public Class Worksheet
        Public ReadOnly Name As String
        Private ReadOnly Values As New System.Collections.Generic.Dictionary(Of Long, Object)
        Private MaxRow, MaxCol As Integer

        Public Sub New(sheetName As String)
            Name = sheetName
        End Sub

        ''' <summary>読み出しはそのセルの Range、代入はセルの値を設定</summary>
        Public Property Cells(RowIndex As Integer, ColumnIndex As Integer) As Object
            Get
                Return New Range(RowIndex, ColumnIndex, RowIndex, ColumnIndex)
            End Get
            Set(value As Object)
                Values(CLng(RowIndex) * 100000 + ColumnIndex) = value
                MaxRow = Math.Max(MaxRow, RowIndex)
                MaxCol = Math.Max(MaxCol, ColumnIndex)
            End Set
        End Property

        ''' <summary>2つのセルで囲まれた範囲</summary>
        Public Function Range(Cell1 As Object, Cell2 As Object) As Range
            Dim a As Range = Cell1, b As Range = Cell2
            Return New Range(Math.Min(a.Row, b.Row), Math.Min(a.Column, b.Column), Math.Max(a.Row, b.Row), Math.Max(a.Column, b.Column))
        End Function

        Friend Function ToCsv() As String
            Dim sb As New System.Text.StringBuilder
            For r As Integer = 1 To MaxRow
                For c As Integer = 1 To MaxCol
                    If c > 1 Then sb.Append(",")
                    Dim v As Object = Nothing
                    If Values.TryGetValue(CLng(r) * 100000 + c, v) AndAlso v IsNot Nothing Then
                        Dim s As String = v.ToString()
                        If s.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then s = """" & s.Replace("""", """""") & """"
                        sb.Append(s)
                    End If
                Next
                sb.Append(ControlChars.CrLf)
            Next
            Return sb.ToString()
        End Function
    End Class

    Public Class Range
        Public ReadOnly Row, Column, LastRow, LastColumn As Integer
        Public ReadOnly Interior As New Interior

        Public Sub New(r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer)
            Row = r1 : Column = c1 : LastRow = r2 : LastColumn = c2
        End Sub
    End Class

    Public Class Interior
        Public Property Color As Object
    End Class

End Namespace
