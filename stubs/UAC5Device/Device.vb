' A plain stand-in for the UAC5 controller, a device that is not rebuilt here. It listens on TCP at
' 127.0.0.1 (port from the command line, 8000 when none), takes text lines ended by CR, prints each
' one, answers writes, "run command" and "exit" with "ok", and answers a read with six value fields
' and "ok": what a write stored, zeros before the first write.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Device
    ' How many words name the value that a "read" or "write" addresses, by its first word.
    Private ReadOnly key_words As New Dictionary(Of String, Integer) From {
        {"date", 1}, {"time", 1}, {"ethernet", 2}, {"startup", 2}, {"timetrigger", 2},
        {"inputmask", 2}, {"script", 3}, {"sequence", 3}}

    Private ReadOnly store As New Dictionary(Of String, String())

    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8000)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("UAC5 stand-in listening on 127.0.0.1:" & port)
        While True
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    serve(client.GetStream())
                Catch ex As Exception
                    Console.WriteLine("link lost: " & ex.Message)
                End Try
            End Using
        End While
    End Sub

    ''' <summary>
    ''' Answers line by line until the program sends "exit" or closes the link. An empty line gets
    ''' no answer.
    ''' </summary>
    Private Sub serve(ByVal stream As NetworkStream)
        Dim line As New StringBuilder
        Dim next_byte As Integer = stream.ReadByte()
        While next_byte >= 0
            If next_byte <> 13 Then
                line.Append(ChrW(next_byte))
            ElseIf line.Length > 0 Then
                Dim text As String = line.ToString()
                line.Clear()
                Console.WriteLine(text)
                Dim reply() As Byte = Encoding.ASCII.GetBytes(answer(text) & vbCr)
                stream.Write(reply, 0, reply.Length)
                If text = "exit" Then Return
            End If
            next_byte = stream.ReadByte()
        End While
    End Sub

    Private Function answer(ByVal text As String) As String
        Dim words() As String = text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        If text = "exit" Or text.StartsWith("run command ") Then Return "ok"
        If text = "read version" Then Return "2 0 1 5 0 3 ok"
        If text = "read ethernet mac" Then Return "0 4 163 85 197 10 ok"
        If words.Length < 2 OrElse Not key_words.ContainsKey(words(1)) Then Return "error"

        Dim key_length As Integer = key_words(words(1))
        If words.Length < 1 + key_length Then Return "error"
        Dim key As String = String.Join(" ", words, 1, key_length)
        If words(0) = "write" Then
            Dim values() As String = {"0", "0", "0", "0", "0", "0"}
            For i As Integer = 0 To Math.Min(words.Length - 1 - key_length, 6) - 1
                values(i) = words(1 + key_length + i)
            Next
            store(key) = values
            Return "ok"
        ElseIf words(0) = "read" And words.Length = 1 + key_length Then
            If store.ContainsKey(key) Then Return String.Join(" ", store(key)) & " ok"
            Return "0 0 0 0 0 0 ok"
        End If
        Return "error"
    End Function
End Module
