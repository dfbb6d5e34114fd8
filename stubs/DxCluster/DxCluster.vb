' Stand-in: this is NOT a real DX cluster. It is a small local server for this machine only, so that the
' Telnet window of JALVOLIN can be run and tested without the internet. It listens on 127.0.0.1 at the
' port given on the command line, reads the login line, sends the spot lines of a file (or of its standard
' input) with CRLF in the cluster's "DX de" line layout, then keeps the connection open until the client
' sends "Bye" or closes it. Then it waits for the next client (the program reconnects after a restart).
'
'   mono DxCluster.exe <port> [spotfile] [delay-ms]
'
' Spot file lines:
'   "DX de ..."                              sent as they are (a finished cluster line)
'   "# ..." or an empty line                 skipped
'   "!..."                                   the rest of the line is sent as it is (e.g. a malformed line)
'   spotter  freq(kHz)  dxcall  [comment ...]  [HHMMZ]
'                                            formatted into the cluster layout:
'   columns 1-6 "DX de ", 7-16 spotter + ":", 17-24 frequency (right-aligned), 27-39 DX call,
'   40-69 comment, 71-75 time "HHMMZ" (the current UTC time when none is given).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module DxCluster

    Function Main(ByVal args() As String) As Integer
        If args.Length < 1 OrElse Not IsNumeric(args(0)) Then
            Console.Error.WriteLine("usage: mono DxCluster.exe <port> [spotfile] [delay-ms]")
            Return 2
        End If
        Dim port As Integer = CInt(args(0))
        Dim spotFile As String = If(args.Length > 1, args(1), "")
        Dim delay As Integer = If(args.Length > 2 AndAlso IsNumeric(args(2)), CInt(args(2)), 200)

        ' Standard input is read once, before the first client, so every client gets the same lines.
        Dim stdinLines As List(Of String) = Nothing
        If spotFile = "" OrElse spotFile = "-" Then
            stdinLines = New List(Of String)
            Dim l As String = Console.In.ReadLine()
            Do While l IsNot Nothing
                stdinLines.Add(l)
                l = Console.In.ReadLine()
            Loop
        End If

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("DxCluster stand-in listening on 127.0.0.1:" & port)
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Serve(client, If(stdinLines, ReadSpotFile(spotFile)), delay)
                Catch ex As Exception
                    Console.WriteLine("connection ended: " & ex.Message)
                End Try
            End Using
        Loop
    End Function

    Function ReadSpotFile(ByVal spotFile As String) As List(Of String)
        Return New List(Of String)(File.ReadAllLines(spotFile, Encoding.ASCII))
    End Function

    Sub Serve(ByVal client As TcpClient, ByVal lines As List(Of String), ByVal delay As Integer)
        Dim stream As NetworkStream = client.GetStream()
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Console.WriteLine("client connected")
        Send(stream, "Welcome to the JALVOLIN DX cluster stand-in (127.0.0.1)")
        Dim login As String = reader.ReadLine()
        If login Is Nothing Then Return
        Console.WriteLine("login: " & login)
        Send(stream, "Hello " & login.Trim() & ", this is the stand-in cluster")
        For Each l As String In lines
            Dim spot As String = ClusterLine(l)
            If spot Is Nothing Then Continue For
            Send(stream, spot)
            Console.WriteLine("sent: " & spot)
            If delay > 0 Then Threading.Thread.Sleep(delay)
        Next
        ' Keep the connection open until the client says Bye or closes.
        Do
            Dim got As String = reader.ReadLine()
            If got Is Nothing Then
                Console.WriteLine("client closed the connection")
                Exit Do
            End If
            Console.WriteLine("client: " & got)
            If got.Trim().StartsWith("Bye", StringComparison.OrdinalIgnoreCase) Then
                Send(stream, "73 de stand-in")
                Console.WriteLine("client said Bye")
                Exit Do
            End If
        Loop
    End Sub

    Sub Send(ByVal stream As NetworkStream, ByVal text As String)
        Dim b() As Byte = Encoding.ASCII.GetBytes(text & vbCrLf)
        stream.Write(b, 0, b.Length)
        stream.Flush()
    End Sub

    ''' <summary>A spot-file line as the cluster line to send, or Nothing to skip it.</summary>
    Function ClusterLine(ByVal l As String) As String
        If l Is Nothing Then Return Nothing
        Dim t As String = l.Trim()
        If t = "" OrElse t.StartsWith("#") Then Return Nothing
        If t.StartsWith("!") Then Return l.Substring(l.IndexOf("!"c) + 1)
        If t.StartsWith("DX de ") Then Return l.TrimEnd()
        Dim f() As String = t.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
        If f.Length < 3 Then Return t
        Dim time As String = Date.UtcNow.ToString("HHmm") & "Z"
        Dim last As Integer = f.Length - 1
        If f.Length > 3 AndAlso f(last).Length = 5 AndAlso f(last).EndsWith("Z") AndAlso IsNumeric(f(last).Substring(0, 4)) Then
            time = f(last)
            last -= 1
        End If
        Dim comment As String = If(last >= 3, String.Join(" ", f, 3, last - 2), "")
        Return FormatSpot(f(0), f(1), f(2), comment, time)
    End Function

    Function FormatSpot(ByVal spotter As String, ByVal freq As String, ByVal dxCall As String, ByVal comment As String, ByVal time As String) As String
        Dim sb As New StringBuilder("DX de ")
        sb.Append((spotter & ":").PadRight(10).Substring(0, 10))
        sb.Append(freq.PadLeft(8))
        sb.Append("  ")
        sb.Append(dxCall.PadRight(13).Substring(0, 13))
        sb.Append(comment.PadRight(30).Substring(0, 30))
        sb.Append(" ")
        sb.Append(time)
        Return sb.ToString()
    End Function

End Module
