' Stand-in for the Windows serial-port class Rs232 that Form1 was written against. Port n is the
' file named COMn in the working folder (a line made by socat, see the README), used through
' libc's open, read, write and close. A pseudo-terminal has no DTR or RTS line, so Dtr and Rts
' only keep their values.

Public Class Rs232
    Public Enum DataParity
        Parity_None
    End Enum

    Public Enum DataStopBit
        StopBit_1
    End Enum

    Private Const O_RDWR As Integer = &H2, O_NOCTTY As Integer = &H100, O_NONBLOCK As Integer = &H800
    Private Const TCIFLUSH As Integer = 0

    Private Declare Function OpenFile Lib "libc" Alias "open" (ByVal path As String, ByVal flags As Integer) As Integer
    Private Declare Function ReadFile Lib "libc" Alias "read" (ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    Private Declare Function WriteFile Lib "libc" Alias "write" (ByVal fd As Integer, ByVal buffer As Byte(), ByVal count As IntPtr) As IntPtr
    Private Declare Function CloseFile Lib "libc" Alias "close" (ByVal fd As Integer) As Integer
    Private Declare Function tcflush Lib "libc" (ByVal fd As Integer, ByVal queue As Integer) As Integer

    Private handle As Integer = -1
    Private received As Byte() = New Byte() {}

    Public Property Dtr As Boolean
    Public Property Rts As Boolean

    ''' <summary>The bytes that the last Read took from the line.</summary>
    Public ReadOnly Property InputStream As Byte()
        Get
            Return received
        End Get
    End Property

    ''' <summary>
    ''' Opens COMn. Like a serial port that was just opened, it holds no bytes that came before.
    ''' </summary>
    Public Sub Open(ByVal port As Integer, ByVal baudRate As Integer, ByVal dataBits As Integer, ByVal parity As DataParity, ByVal stopBit As DataStopBit, ByVal bufferSize As Integer)
        handle = OpenFile("COM" & port, O_RDWR Or O_NOCTTY Or O_NONBLOCK)
        If handle = -1 Then Throw New IOException("COM" & port & " can't be opened (errno " & Marshal.GetLastWin32Error() & ")")
        tcflush(handle, TCIFLUSH)
    End Sub

    Public Sub Write(ByVal data As Byte())
        If WriteFile(handle, data, New IntPtr(data.Length)).ToInt32() <> data.Length Then Throw New IOException("Write to the port failed")
    End Sub

    ''' <summary>Reads up to count bytes without waiting; returns how many, or -1 when none is waiting.</summary>
    Public Function Read(ByVal count As Integer) As Integer
        Dim buffer(count - 1) As Byte
        Dim taken As Integer = ReadFile(handle, buffer, New IntPtr(count)).ToInt32()
        If taken <= 0 Then Return -1
        received = buffer
        ReDim Preserve received(taken - 1)
        Return taken
    End Function

    Public Sub Close()
        CloseFile(handle)
        handle = -1
    End Sub
End Class
