' Stands in for the company's mail (SMTP) server that "Backup Email to Company" sends to: listens on
' 127.0.0.1, port 2525 or the first argument, and saves each message it gets, as sent, to a folder
' (Mail beside this program, or the second argument) as a .eml file.
Module Mail
    Sub Main(ByVal args() As String)
        Dim Port As Integer = If(args.Length > 0, CInt(args(0)), 2525)
        Dim Folder As String = If(args.Length > 1, args(1), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Mail"))
        IO.Directory.CreateDirectory(Folder)
        Dim Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, Port)
        Listener.Start()
        Console.WriteLine("Mail server on 127.0.0.1:" & Port & ", saving to " & Folder)
        Do
            Try
                Using Client As Net.Sockets.TcpClient = Listener.AcceptTcpClient()
                    Talk(Client.GetStream(), Folder)
                End Using
            Catch ex As Exception
                Console.WriteLine(ex.Message)
            End Try
        Loop
    End Sub

    ' One SMTP session: every command is accepted; DATA's lines, up to the lone ".", are the message.
    Private Sub Talk(ByVal Stream As IO.Stream, ByVal Folder As String)
        Dim Reader As New IO.StreamReader(Stream, Text.Encoding.ASCII)
        Dim Writer As New IO.StreamWriter(Stream, Text.Encoding.ASCII) With {.NewLine = vbCrLf, .AutoFlush = True}
        Writer.WriteLine("220 localhost SMTP")
        Dim Line As String = Reader.ReadLine()
        Do Until Line Is Nothing
            If Line.ToUpper().StartsWith("DATA") Then
                Writer.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                Dim Message As New Text.StringBuilder
                Line = Reader.ReadLine()
                Do Until Line Is Nothing OrElse Line = "."
                    Message.Append(If(Line.StartsWith("."), Line.Substring(1), Line)).Append(vbCrLf)
                    Line = Reader.ReadLine()
                Loop
                Dim File As String = IO.Path.Combine(Folder, Now.ToString("yyyyMMdd-HHmmss-fff") & ".eml")
                IO.File.WriteAllText(File, Message.ToString())
                Console.WriteLine("Saved " & File)
                Writer.WriteLine("250 OK")
            ElseIf Line.ToUpper().StartsWith("QUIT") Then
                Writer.WriteLine("221 Bye")
                Exit Do
            Else
                Writer.WriteLine("250 OK")
            End If
            Line = Reader.ReadLine()
        Loop
    End Sub
End Module
