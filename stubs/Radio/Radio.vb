' Stand-in for the radio, not part of the program. It sits on its end of the socat cable and answers
' SMP328U04's serial protocol from a 16384-byte image (the file given, else all &HFF), saving the
' image back after a session that wrote. Run: mono Radio.exe <port-path> <image-file>
Imports System.IO

Module Radio
    ReadOnly Image(16383) As Byte
    Dim Rx, Tx As FileStream

    Function ReadByte() As Byte
        Dim b = Rx.ReadByte()
        If b < 0 Then Throw New EndOfStreamException("cable closed")
        Return CByte(b)
    End Function

    Sub Send(data As Byte())
        Tx.Write(data, 0, data.Length)
        Tx.Flush()
    End Sub

    Function Check(data As Byte(), count As Integer) As Byte
        Dim x As Byte = 0
        For i = 0 To count - 1 : x = x Xor data(i) : Next
        Return x
    End Function

    Sub Main(args As String())
        Dim imageFile = args(1)
        If File.Exists(imageFile) Then
            Dim saved = File.ReadAllBytes(imageFile)
            Array.Copy(saved, Image, Math.Min(saved.Length, Image.Length))
        Else
            For i = 0 To Image.Length - 1 : Image(i) = &HFF : Next
        End If
        ' Two streams: one FileStream that both reads and writes drops its read-ahead on a write.
        Rx = New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Tx = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Console.WriteLine("radio: listening on " & args(0))
        Dim again = False
        Do
            If Not again Then
                Do Until ReadByte() = &HA7 : Loop
            End If
            again = Session(imageFile)
        Loop
    End Sub

    ' One session after &HA7. True when a new &HA7 cut it short (the PC started over).
    Function Session(imageFile As String) As Boolean
        Send({&HA2})
        Dim pw(3) As Byte
        Do : pw(0) = ReadByte() : Loop While pw(0) = &HA7 ' the PC's retries of the start byte
        For i = 1 To 3 : pw(i) = ReadByte() : Next
        Dim stored = Image(&HAC) = pw(0) AndAlso Image(&HAD) = pw(1) AndAlso Image(&HAE) = pw(2)
        Dim ok = pw(3) = Check(pw, 3) AndAlso (stored OrElse (pw(0) = &H35 AndAlso pw(1) = &H32 AndAlso pw(2) = &H30))
        Dim reply(17) As Byte
        reply(0) = If(ok, &HA2, &HA1)
        Array.Copy(Image, &H10, reply, 1, 17)
        Send(reply)
        Console.WriteLine("radio: password " & If(ok, "accepted", "refused"))
        If Not ok Then Return False

        Dim written = False
        Do
            Dim cmd = ReadByte()
            If cmd = &HA7 Then Save(written, imageFile) : Return True
            If cmd <> &H55 AndAlso cmd <> &H52 AndAlso cmd <> &H53 Then Continue Do ' skip stray bytes
            Dim head = {cmd, ReadByte(), ReadByte(), ReadByte()}
            Dim addr = head(1) * 256 + head(2), count = CInt(head(3))
            Dim frame(If(cmd = &H52, 4, 4 + count)) As Byte
            Array.Copy(head, frame, 4)
            For i = 4 To frame.Length - 1 : frame(i) = ReadByte() : Next
            Dim good = frame(frame.Length - 1) = Check(frame, frame.Length - 1) AndAlso addr + count <= Image.Length
            Select Case cmd
                Case &H53
                    Save(written, imageFile)
                    Console.WriteLine("radio: session closed")
                    Return False
                Case &H55
                    If good Then Array.Copy(frame, 4, Image, addr, count) : written = True
                    Send({If(good, &HA2, &HA1)})
                Case &H52
                    If good Then
                        Dim answer(4 + count) As Byte
                        answer(0) = &H55 : answer(1) = head(1) : answer(2) = head(2) : answer(3) = head(3)
                        Array.Copy(Image, addr, answer, 4, count)
                        answer(4 + count) = Check(answer, 4 + count)
                        Send(answer)
                    Else
                        Send({&HA1})
                    End If
            End Select
            Console.WriteLine("radio: {0:X2} {1:X4} len {2} {3}", cmd, addr, count, If(good, "ok", "bad"))
        Loop
    End Function

    Sub Save(written As Boolean, imageFile As String)
        If written Then File.WriteAllBytes(imageFile, Image) : Console.WriteLine("radio: image saved")
    End Sub
End Module
