' Stand-in for a mail server on this machine: an SMTP sink listening on 127.0.0.1 only. It accepts
' every message (and any login), delivers nothing, and writes each message out as it arrived, its
' envelope lines (MAIL FROM, RCPT TO) first, to a file mail_<time>.eml in its folder, with a line on
' its output. Start: SmtpSink.exe [port] [folder], by default 2525 and the current folder.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Module SmtpSink

    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 2525)
        Dim folder As String = If(args.Length > 1, args(1), Environment.CurrentDirectory)
        Start(port, folder)
        Console.WriteLine("SMTP sink on 127.0.0.1:" & port & ", writing messages to " & Path.GetFullPath(folder))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Listens on 127.0.0.1 at the port and serves the connections on a background thread
    ''' until the returned listener is stopped.</summary>
    Public Function Start(ByVal port As Integer, ByVal folder As String) As TcpListener
        Directory.CreateDirectory(folder)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              Do
                                                  Serve(listener.AcceptTcpClient(), folder)
                                              Loop
                                          Catch ex As SocketException
                                              ' The listener was stopped.
                                          Catch ex As ObjectDisposedException
                                          End Try
                                      End Sub)
        t.IsBackground = True
        t.Start()
        Return listener
    End Function

    Private Sub Serve(ByVal client As TcpClient, ByVal folder As String)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.UTF8)
            Dim writer As New StreamWriter(stream, New UTF8Encoding(False))
            writer.NewLine = vbCrLf
            writer.AutoFlush = True
            Dim envelope As New StringBuilder()
            writer.WriteLine("220 localhost SMTP sink")
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing Then Exit Do
                Dim words() As String = line.Split(" "c)
                Select Case words(0).ToUpperInvariant()
                    Case "EHLO"
                        writer.WriteLine("250-localhost")
                        writer.WriteLine("250 AUTH LOGIN PLAIN")
                    Case "AUTH"
                        ' LOGIN asks for the name and the password unless given on the line; PLAIN
                        ' asks once unless given. Any answer is accepted.
                        Dim asks As Integer = If(words.Length > 2, 0, 1)
                        If words.Length > 1 AndAlso words(1).ToUpperInvariant() = "LOGIN" Then asks = Math.Max(0, 4 - words.Length)
                        For i As Integer = 1 To asks
                            writer.WriteLine("334 ")
                            reader.ReadLine()
                        Next
                        writer.WriteLine("235 accepted")
                    Case "MAIL", "RCPT"
                        envelope.AppendLine(line)
                        writer.WriteLine("250 OK")
                    Case "DATA"
                        writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                        Dim message As New StringBuilder(envelope.ToString())
                        message.AppendLine()
                        Do
                            Dim d As String = reader.ReadLine()
                            If d Is Nothing OrElse d = "." Then Exit Do
                            message.AppendLine(If(d.StartsWith(".."), d.Substring(1), d))
                        Loop
                        Dim file As String = Path.Combine(folder, "mail_" & DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff") & ".eml")
                        IO.File.WriteAllText(file, message.ToString())
                        Console.WriteLine("Message written to " & file & ": " & envelope.ToString().Replace(vbCrLf, " ").Replace(vbLf, " "))
                        envelope.Clear()
                        writer.WriteLine("250 OK message accepted")
                    Case "QUIT"
                        writer.WriteLine("221 Bye")
                        Exit Do
                    Case Else
                        writer.WriteLine("250 OK")
                End Select
            Loop
        End Using
    End Sub

End Module
