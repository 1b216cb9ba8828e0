''' <summary>
''' Stand-in for the protection relay on COM1, a device this machine lacks. socat links it to the
''' pty named COM1: it reads the program's frames on standard input and writes its replies on
''' standard output, doing what the program's code inspects (../shared/relay-protocol.md): a
''' settings telegram with a right checksum is kept and answered with a frame that starts 10h,
''' and after a SETTINGS request the polls are answered with the kept records.
''' </summary>
Module Relay
    ' The kept records by id and group (id * 256 + group), each its low and high byte.
    ReadOnly Kept As New SortedDictionary(Of Integer, Byte())
    ' The frames the next polls answer with.
    ReadOnly Queued As New Queue(Of Byte())
    ReadOnly Output As IO.Stream = Console.OpenStandardOutput()

    Sub Main()
        Dim input = Console.OpenStandardInput()
        Dim chunk(4095) As Byte
        Dim received As New List(Of Byte)
        Do
            Dim n = input.Read(chunk, 0, chunk.Length)
            If n <= 0 Then Exit Do
            received.AddRange(chunk.Take(n))
            Do While TakeFrame(received)
            Loop
        Loop
    End Sub

    ''' <summary>
    ''' Answers the frame at the start of the bytes received and removes it, or removes one byte
    ''' that starts no good frame. Returns False when the frame is not all here yet.
    ''' </summary>
    Function TakeFrame(received As List(Of Byte)) As Boolean
        If received.Count = 0 Then Return False
        If received(0) = &H10 Then
            If received.Count < 5 Then Return False
            If received(4) = &H16 And received(3) = (CInt(received(1)) + received(2)) Mod 256 Then
                AnswerShort(received(1))
                received.RemoveRange(0, 5)
                Return True
            End If
        ElseIf received(0) = &H68 Then
            If received.Count < 4 Then Return False
            Dim length As Integer = received(1)
            If received(2) = length And received(3) = &H68 Then
                If received.Count < length + 6 Then Return False
                If received(length + 5) = &H16 Then
                    Dim data = received.GetRange(4, length).ToArray()
                    If received(length + 4) = data.Sum(Function(b) CInt(b)) Mod 256 Then AnswerLong(data)
                    received.RemoveRange(0, length + 6)
                    Return True
                End If
            End If
        End If
        received.RemoveAt(0)
        Return True
    End Function

    ''' <summary>A poll (function 10) gets the next queued frame; every other short frame E5.</summary>
    Sub AnswerShort(control As Byte)
        If (control And 15) = 10 And Queued.Count > 0 Then
            Send(Queued.Dequeue())
        Else
            Send({&HE5})
        End If
    End Sub

    ''' <summary>
    ''' "SETTINGS" alone asks for the kept records; "SETTINGS" with more lines is a settings
    ''' telegram, whose records (id 00 group low high 0D 0A) are kept. Other frames get E5.
    ''' </summary>
    Sub AnswerLong(data As Byte())
        Dim ascii = System.Text.Encoding.ASCII.GetString(data)
        If data.Length < 14 OrElse ascii.Substring(4, 10) <> "SETTINGS" & vbCrLf Then
            Send({&HE5})
        ElseIf data.Length = 14 Then
            QueueRecords()
            Send({&HE5})
        Else
            ' The records start after the version line that follows "SETTINGS".
            Dim p = ascii.IndexOf(vbCrLf, 14) + 2
            Do While p + 5 <= data.Length
                Kept(data(p) * 256 + data(p + 2)) = {data(p + 3), data(p + 4)}
                p += 7
            Loop
            Send({&H10, 0, 1, 1, &H16})
        End If
    End Sub

    ''' <summary>
    ''' Queues the kept records as frames 68 L L 68 08 01 0A records CS 16 of at most 150 bytes,
    ''' each record id 00 group low high 0D 0A.
    ''' </summary>
    Sub QueueRecords()
        Queued.Clear()
        Dim records = Kept.ToList()
        For first = 0 To records.Count - 1 Step 20
            Dim data As New List(Of Byte) From {8, 1, 10}
            For Each record In records.Skip(first).Take(20)
                data.AddRange({CByte(record.Key \ 256), 0, CByte(record.Key Mod 256), record.Value(0), record.Value(1), 13, 10})
            Next
            Dim frame As New List(Of Byte) From {&H68, CByte(data.Count), CByte(data.Count), &H68}
            frame.AddRange(data)
            frame.Add(CByte(data.Sum(Function(b) CInt(b)) Mod 256))
            frame.Add(&H16)
            Queued.Enqueue(frame.ToArray())
        Next
    End Sub

    ''' <summary>Writes one reply at once, in one write.</summary>
    Sub Send(reply As Byte())
        Output.Write(reply, 0, reply.Length)
        Output.Flush()
    End Sub
End Module
