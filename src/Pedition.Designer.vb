<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Pedition
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents List_PED As System.Windows.Forms.ListBox
    Friend WithEvents But_CPW As System.Windows.Forms.Button
    Friend WithEvents But_Club As System.Windows.Forms.Button
    Friend WithEvents Label_Csetuzoku As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents List_Pwonted As System.Windows.Forms.ListBox
    Friend WithEvents Check_Font As System.Windows.Forms.CheckBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label_QSO As System.Windows.Forms.Label
    Friend WithEvents ListClub As System.Windows.Forms.ListBox
    Friend WithEvents Label_Cal As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents T7C As TextBox
    Friend WithEvents T35C As TextBox
    Friend WithEvents T19C As TextBox
    Friend WithEvents T19P As TextBox
    Friend WithEvents T50P As TextBox
    Friend WithEvents T28P As TextBox
    Friend WithEvents T24P As TextBox
    Friend WithEvents T21P As TextBox
    Friend WithEvents T18P As TextBox
    Friend WithEvents T14P As TextBox
    Friend WithEvents T10P As TextBox
    Friend WithEvents T7P As TextBox
    Friend WithEvents T35P As TextBox
    Friend WithEvents T50R As TextBox
    Friend WithEvents T50S As TextBox
    Friend WithEvents T50C As TextBox
    Friend WithEvents T28R As TextBox
    Friend WithEvents T28S As TextBox
    Friend WithEvents T28C As TextBox
    Friend WithEvents T24R As TextBox
    Friend WithEvents T24S As TextBox
    Friend WithEvents T24C As TextBox
    Friend WithEvents T21R As TextBox
    Friend WithEvents T21S As TextBox
    Friend WithEvents T21C As TextBox
    Friend WithEvents T18R As TextBox
    Friend WithEvents T18S As TextBox
    Friend WithEvents T18C As TextBox
    Friend WithEvents T14R As TextBox
    Friend WithEvents T14S As TextBox
    Friend WithEvents T14C As TextBox
    Friend WithEvents T10R As TextBox
    Friend WithEvents T10C As TextBox
    Friend WithEvents T7R As TextBox
    Friend WithEvents T7S As TextBox
    Friend WithEvents T35R As TextBox
    Friend WithEvents T35S As TextBox
    Friend WithEvents Label57 As Label
    Friend WithEvents Label_Callsign As Label
    Friend WithEvents Check_Up As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label_Count As Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label2 As Label
    Friend WithEvents ToolTip1 As ToolTip
End Class
