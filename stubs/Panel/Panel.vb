' Stand-in for the PMC lamp panel, a device on Form1's serial line. It opens the line given on
' its command line and answers each command (the bytes of one write) from the state of the 320
' lamps that it holds, all off at the start:
'   S<module A-P><channel 0-9><B|Y><1|0>S<code>  switches that lamp and answers OKOKOKOKOK;
'   V<bank 1-4>000V<code>                        answers the bank's ten bytes, byte k channel k,
'                                                bit m module m of the bank's eight (1: blue A-H,
'                                                2: blue I-P, 3: yellow A-H, 4: yellow I-P);
'   anything else                                answers EEEEEEEEEE.
' It prints one line for each command and its answer.

Module Panel
    ' lamps(colour, module, channel): colour 0 is blue and 1 yellow, module 0 to 15 is A to P.
    Private lamps(1, 15, 9) As Boolean

    Sub Main(ByVal args As String())
        Using line As New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim buffer(255) As Byte
            Dim count As Integer = line.Read(buffer, 0, buffer.Length)
            While count > 0
                Dim command As String = Encoding.ASCII.GetString(buffer, 0, count)
                Dim reply As Byte() = Answer(command)
                line.Write(reply, 0, reply.Length)
                line.Flush()
                Console.WriteLine(command & " -> " & If(command Like "V[1-4]000V????", BitConverter.ToString(reply), Encoding.ASCII.GetString(reply)))
                count = line.Read(buffer, 0, buffer.Length)
            End While
        End Using
    End Sub

    Function Answer(ByVal command As String) As Byte()
        If command Like "S[A-P]#[BY][01]S????" Then
            lamps(If(command(3) = "B"c, 0, 1), Asc(command(1)) - Asc("A"c), Asc(command(2)) - Asc("0"c)) = (command(4) = "1"c)
            Return Encoding.ASCII.GetBytes("OKOKOKOKOK")
        End If
        If command Like "V[1-4]000V????" Then
            Dim bank As Integer = Asc(command(1)) - Asc("1"c)
            Dim data(9) As Byte
            For channel As Integer = 0 To 9
                For m As Integer = 0 To 7
                    If lamps(bank \ 2, (bank Mod 2) * 8 + m, channel) Then data(channel) = data(channel) Or CByte(1 << m)
                Next
            Next
            Return data
        End If
        Return Encoding.ASCII.GetBytes("EEEEEEEEEE")
    End Function
End Module
