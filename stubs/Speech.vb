' ＊＊＊ 音声合成の代替（スタンドイン） ＊＊＊
' This is a stand-in for System.Speech.Synthesis.SpeechSynthesizer, which Mono does not have.
' Module1.Voice speaks through it. It hands the text to Debian's espeak-ng (`espeak-ng -v ja "text"`,
' no window) when /usr/bin/espeak-ng exists, and does nothing otherwise.
Namespace Global.System.Speech.Synthesis

    Public Class SpeechSynthesizer
        Implements Global.System.IDisposable

        Private Const Espeak As String = "/usr/bin/espeak-ng"

        ''' <summary>読み上げが終わるまで待つ</summary>
        Public Sub Speak(textToSpeak As String)
            Dim p As Global.System.Diagnostics.Process = Start(textToSpeak)
            If p IsNot Nothing Then p.WaitForExit() : p.Dispose()
        End Sub

        ''' <summary>読み上げを始めてすぐ戻る</summary>
        Public Sub SpeakAsync(textToSpeak As String)
            Dim p As Global.System.Diagnostics.Process = Start(textToSpeak)
            If p IsNot Nothing Then p.Dispose()
        End Sub

        Private Function Start(textToSpeak As String) As Global.System.Diagnostics.Process
            If String.IsNullOrEmpty(textToSpeak) OrElse Not Global.System.IO.File.Exists(Espeak) Then Return Nothing
            Dim psi As New Global.System.Diagnostics.ProcessStartInfo(Espeak)
            psi.Arguments = "-v ja """ & textToSpeak.Replace("""", " ") & """"
            psi.UseShellExecute = False
            psi.CreateNoWindow = True
            Return Global.System.Diagnostics.Process.Start(psi)
        End Function

        Public Sub Dispose() Implements Global.System.IDisposable.Dispose
        End Sub
    End Class

End Namespace
