' Declares the state for a Windows Forms window: its controls, the text buffers filled from telnet
' and web data, the network and HTTP objects, and the timing settings. No methods live here. Every
' field is at class level, so any method of the class can read or replace it. Fields marked Shared
' are one copy for the whole process, so every Telnet form uses the same locks, HttpClient, Random
' and prevLines array.
Imports System.IO
Imports System.Net.Sockets
Imports System.Net.Http

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Telnet
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls with Handles clauses. Assigning a new
    ''' control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents But_Wonted As Button
    Friend WithEvents Label49 As Label
    Friend WithEvents List_Wonted As ListBox
    Friend WithEvents But_App As Button
    Friend WithEvents But_PedEndCheck As Button
    Friend WithEvents Check_Picup As CheckBox
    Friend WithEvents But_Tel_Help As Button
    Friend WithEvents But_W As Button
    Friend WithEvents But_CandP As Button
    Friend WithEvents Combo_EnyMODE As ComboBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents But_ONOFF As Button
    Friend WithEvents Label32 As Label
    Friend WithEvents Group_Eny As GroupBox
    Friend WithEvents Group_JCluster As GroupBox
    Friend WithEvents Check_V9 As CheckBox
    Friend WithEvents Check_V8 As CheckBox
    Friend WithEvents Check_V7 As CheckBox
    Friend WithEvents Check_V6 As CheckBox
    Friend WithEvents Check_V5 As CheckBox
    Friend WithEvents Check_V4 As CheckBox
    Friend WithEvents Check_V3 As CheckBox
    Friend WithEvents Check_V2 As CheckBox
    Friend WithEvents Check_V1 As CheckBox
    Friend WithEvents But_VoiceHELP As Button
    Friend WithEvents Label54 As Label
    Friend WithEvents Text_TelMsg As TextBox
    Friend WithEvents Timer_Msg As Timer
    Friend WithEvents But_Year As Button
    Friend WithEvents But_Del As Button
    Friend WithEvents Label55 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Check_DispROS As CheckBox
    Friend WithEvents Check_Ped As CheckBox
    Friend WithEvents Combo_Scope As ComboBox
    Friend WithEvents Check_Beacon As CheckBox
    Friend WithEvents Label_NowTime As Label
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Tab_TelNen As TabControl
    ''' <summary>
    ''' The three DataGridViewTextBoxColumn fields below are separate objects, so they can only show
    ''' data once they are added to a grid's Columns collection.
    ''' </summary>
    Friend WithEvents TelNetDataGridView As DataGridView
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents DataGridViewTextBoxColumn58 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As DataGridViewTextBoxColumn
    Friend WithEvents Timer_PEDck As Timer
    Friend WithEvents Button1 As Button

    'TELNET/WEB関連

    Private telIn_Dat As String 'PUSLでもらったテキストデータ格納
    Private telnetSauce_Dat As String
    Private WWW_LineData As String
    Private PD_mode As String
    Private PD_memo As String
    Private PD_pre As String
    Private PD_Dxcc As String
    Private PD_qso As String
    Private PD_frq As String
    Private PD_ped As String
    Private PD_cal As String
    Private PD_calT As String
    Private PD_time As String
    Private PD_time_sakura As String
    Private PD_New As String
    Private JA_DX As String
    Private DubleReport As String   'PUSHダブルチェックように　デイザーコード　追加

    Friend DatCall_C As String 'PUSHの一覧から　コールサイン
    Friend DatDate_C As String 'PUSHの一覧から　時間
    Friend DatCall_P As String 'PUSHの一覧から　日付
    Friend DatCall_P1 As String
    Friend DatCall_P2 As String
    Friend NetMemory As String   'Ped-QSO一覧更新要初期化
    Friend DispMemory As String
    Private Jt_Tim As String    'JT用　日時でソート
    Private Jt_Pre As String    'Jt用　過去取得
    Private Jt_CanQso As String 'JT用　繋がった局
    Private AllTelnetMemory As String

    Private MM As String

    Private setsuzokuSaki As String
    Friend TimerKenRef As Integer

    '20240326　TELNET関連、追加
    ''' <summary>
    ''' A NetworkStream from TcpClient.GetStream rides on that client's socket. Closing or disposing
    ''' the TcpClient also closes the stream, so the stream must not be used after its client is
    ''' closed.
    ''' </summary>
    Friend objStm As NetworkStream
    ''' <summary>
    ''' Holding a second stream reference does not keep the client open. Closing clientSocket ends
    ''' this stream as well.
    ''' </summary>
    Private networkStream As NetworkStream

    ' ロックオブジェクト（排他制御用）
    Private Shared ReadOnly telnetLock As Object
    ''' <summary>
    ''' Being Shared ReadOnly, each lock is one object for the whole process and can never be
    ''' swapped. A SyncLock on it therefore excludes every Telnet form, not just this one.
    ''' </summary>
    Private Shared ReadOnly telnetDelLock As Object
    Private Shared ReadOnly msgLock As Object


    ' 各処理の実行間隔（ミリ秒単位）
    Private Const Interval_TELNET As Integer = 1000        ' 1秒
    ''' <summary>
    ''' Measured in ticks of Interval_TELNET, these intervals are 2, 3 and 5 ticks long.
    ''' </summary>
    Private Const Interval_TelnetDEL As Integer = 2000     ' 2秒
    Private Const Interval_Msg As Integer = 3000           ' 3秒
    Private Const Interval_PEDck As Integer = 5000          ' 5秒

    ' 最終実行時刻の記録

    ' ランタイムフラグ
    Private clientSocket As TcpClient


    '20240116コード
    Private WWW_requestData As MemoryStream         'New 20240116追加
    ''' <summary>
    ''' Array fields declared without a size hold Nothing until an array is assigned.
    ''' </summary>
    Private WWW_bufferData() As Byte                'New

    '2024
    Private Club_requestData As MemoryStream
    Private Club_bufferData() As Byte

    Private Ped_requestData As MemoryStream
    Private Ped_bufferData() As Byte

    ''' <summary>
    ''' Unlike the other locks, this Shared field is not ReadOnly, so its reference can be
    ''' reassigned.
    ''' </summary>
    Private Shared fileLock As Object
    ''' <summary>
    ''' A single Shared HttpClient is reused for all requests from all forms, rather than a new
    ''' connection pool being built for each request.
    ''' </summary>
    Private Shared ReadOnly client As HttpClient
    Private Shared prevLines As String()   ' アプリケーション起動中、保持
    Private Shared ReadOnly pdqsoFileLock As Object
    ''' <summary>
    ''' One Shared Random gives a single number sequence for all forms, instead of each form seeding
    ''' its own generator.
    ''' </summary>
    Private Shared ReadOnly retryRand As Random

    ' 初回監視フラグ

End Class
