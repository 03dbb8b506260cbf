' Test helper: the serial line that Form1 uses, made by socat in the working folder (COM1 for
' Form1, PANEL for the other end), with the panel stand-in answering on PANEL when asked.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class PanelLine
    Implements IDisposable

    Private ReadOnly socat As Process
    Private ReadOnly panel As Process
    Private ReadOnly lines As New List(Of String)

    Public Sub New(ByVal withPanel As Boolean)
        socat = Process.Start(New ProcessStartInfo("socat", "pty,link=COM1,raw,echo=0 pty,link=PANEL,raw,echo=0") With {.UseShellExecute = False})
        WaitFor(Function() File.Exists("COM1") AndAlso File.Exists("PANEL"))
        If Not withPanel Then Return
        panel = Process.Start(New ProcessStartInfo("mono", "Panel.exe PANEL") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler panel.OutputDataReceived, Sub(sender, e)
                                                 If e.Data IsNot Nothing Then SyncLock lines : lines.Add(e.Data) : End SyncLock
                                             End Sub
        panel.BeginOutputReadLine()
        ' A command sent before the panel reads the line would go unanswered: wait for one answer.
        Dim port As New Rs232
        port.Open(1, 9600, 8, Rs232.DataParity.Parity_None, Rs232.DataStopBit.StopBit_1, 20)
        port.Write(Text.Encoding.ASCII.GetBytes("V1000V0000"))
        WaitFor(Function() Printed.Count > 0)
        port.Close()
        SyncLock lines : lines.Clear() : End SyncLock
    End Sub

    ''' <summary>The lines that the panel printed, one for each command and its answer.</summary>
    Public ReadOnly Property Printed As List(Of String)
        Get
            SyncLock lines
                Return New List(Of String)(lines)
            End SyncLock
        End Get
    End Property

    Public Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim clock = Stopwatch.StartNew()
        While Not condition()
            If clock.Elapsed.TotalSeconds > 10 Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each running In {panel, socat}
            If running IsNot Nothing AndAlso Not running.HasExited Then running.Kill() : running.WaitForExit()
        Next
        File.Delete("COM1")
        File.Delete("PANEL")
    End Sub
End Class
