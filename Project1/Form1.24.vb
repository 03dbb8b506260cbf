' Talks to a device over a serial port from a Windows form. Commands go out as text through
' Send_Comm_Port, and tmrReadCommPort collects reply bytes into data_array at a slot set by the
' shared bank and i_read fields. Each command is sent twice, with delay_100ms between the sends.
' That delay pumps window messages until Timer1 sets timer_flag, so bytes keep arriving while it
' waits. DefInstance hands out one shared form and builds a new one once the old one is disposed.
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
    'UPGRADE_NOTE: DefInst je bil nadgrajen v lastnost _DefInst . Kliknite za več podrobnosti.
    Public Shared Property DefInstance() As Form1
        Get
            ' A new form is built when none exists or the last one was disposed;
            ' m_InitializingDefInstance is True only while its constructor runs.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New Form1()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub read_memory(ByVal address As Integer)

        ' Replies for this bank land in slots (address - 1) * 10 onward, so address 3 fills 20 to
        ' 29; Chr(address + Asc("0")) sends 1 to 9 as the digits "1" to "9".
        bank = address
        i_read = 0
        instring = ""
        ' A bank that gets no answer holds nothing from an earlier reply.
        Array.Clear(data_array, (address - 1) * 10, 10)
        'Send Command and read back Data
        Call Send_Comm_Port("V" & Chr(address + Asc("0")) & "000V" & code)
        Call delay_100ms()
        instring = ""
        ' With i_read back at 0, the reply to the second send overwrites the block from its first
        ' slot instead of running past it.
        i_read = 0
        Call Send_Comm_Port("V" & Chr(address + Asc("0")) & "000V" & code)

    End Sub


    ''' <summary>
    ''' Bank 0 sends every reply byte for this write to slots 0 to 9.
    ''' </summary>
    Private Sub write_data(ByVal modulex As String, ByVal channel As Integer, ByVal yel_or_blu As String, ByVal on_or_off As String)
        instring = ""
        i_read = 0
        bank = 0
        ' With no answer the check below finds empty slots, not an earlier reply.
        Array.Clear(data_array, 0, 10)
        ' The channel is sent one lower than given, so channel 1 goes out as "0".
        channel = channel - 1

        ' "blu" selects "B" and any other value selects "Y"; "on" selects "1" and anything else
        ' "0". For example, module "2", channel 3, blue and on sends "S22B1S" followed by code.
        If yel_or_blu = "blu" Then
            If on_or_off = "on" Then
                Call Send_Comm_Port("S" & modulex & CStr(channel) & "B1S" & code)
                Call delay_100ms()
                ' The second reply again starts at slot 0.
                i_read = 0
                Call Send_Comm_Port("S" & modulex & CStr(channel) & "B1S" & code)
            Else
                Call Send_Comm_Port("S" & modulex & CStr(channel) & "B0S" & code)
                Call delay_100ms()
                i_read = 0
                Call Send_Comm_Port("S" & modulex & CStr(channel) & "B0S" & code)
            End If
        Else
            If on_or_off = "on" Then
                Call Send_Comm_Port("S" & modulex & CStr(channel) & "Y1S" & code)
                Call delay_100ms()
                i_read = 0
                Call Send_Comm_Port("S" & modulex & CStr(channel) & "Y1S" & code)
            Else
                Call Send_Comm_Port("S" & modulex & CStr(channel) & "Y0S" & code)
                Call delay_100ms()
                i_read = 0
                Call Send_Comm_Port("S" & modulex & CStr(channel) & "Y0S" & code)
            End If
        End If

        ' The check reads whatever slots 0 to 9 hold at this point; the matched replies are one
        ' two-letter code repeated five times.
        instring = Chr(data_array(0)) & Chr(data_array(1)) & Chr(data_array(2)) & Chr(data_array(3)) & Chr(data_array(4)) & Chr(data_array(5)) & Chr(data_array(6)) & Chr(data_array(7)) & Chr(data_array(8)) & Chr(data_array(9))
        If (instring = "EEEEEEEEEE") Or (timer_flag = 1) Then
            ' As an OLE colour, &HFF is red and 65280 (&HFF00) is green.
            status.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
            status.Text = "WRITE ERROR"
        ElseIf (instring = "BEBEBEBEBE") Or (timer_flag = 1) Then
            status.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
            status.Text = "BLUE LOOP NOT ENABLED"
        ElseIf (instring = "YEYEYEYEYE") Or (timer_flag = 1) Then
            status.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
            status.Text = "YELLOW LOOP NOT ENABLED"
        ElseIf (instring = "OKOKOKOKOK") Then
            status.BackColor = System.Drawing.ColorTranslator.FromOle(65280)
            status.Text = "WRITE SUCCESSFUL"
        Else
            ' Cleared slots read as Chr(0) characters, so a missing reply matches no pattern and
            ' ends here.
            status.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
            status.Text = "COMMUNICATION ERROR"
        End If

        instring = ""

    End Sub


    ''' <summary>
    ''' Banks 1 to 4 are read in order into slots 0 to 39. instring is overwritten after each read,
    ''' so only bank 4's text is left in it.
    ''' </summary>
    Private Sub read_data()

        Call read_memory(1)
        instring = Chr(data_array(0)) & Chr(data_array(1)) & Chr(data_array(2)) & Chr(data_array(3)) & Chr(data_array(4)) & Chr(data_array(5)) & Chr(data_array(6)) & Chr(data_array(7)) & Chr(data_array(8)) & Chr(data_array(9))
        Call read_memory(2)
        instring = Chr(data_array(10)) & Chr(data_array(11)) & Chr(data_array(12)) & Chr(data_array(13)) & Chr(data_array(14)) & Chr(data_array(15)) & Chr(data_array(16)) & Chr(data_array(17)) & Chr(data_array(18)) & Chr(data_array(19))
        Call read_memory(3)
        instring = Chr(data_array(20)) & Chr(data_array(21)) & Chr(data_array(22)) & Chr(data_array(23)) & Chr(data_array(24)) & Chr(data_array(25)) & Chr(data_array(26)) & Chr(data_array(27)) & Chr(data_array(28)) & Chr(data_array(29))
        Call read_memory(4)
        instring = Chr(data_array(30)) & Chr(data_array(31)) & Chr(data_array(32)) & Chr(data_array(33)) & Chr(data_array(34)) & Chr(data_array(35)) & Chr(data_array(36)) & Chr(data_array(37)) & Chr(data_array(38)) & Chr(data_array(39))

    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' Setting the flag ends the wait loop in delay_100ms; the timer stays enabled here.
        timer_flag = True
    End Sub


    Private Sub tmrReadCommPort_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrReadCommPort.Tick

        Try
            ' Read(1) returning -1 ends the loop. For example, bank 3 with i_read 2 stores into
            ' slot 22. Any exception ends this pass quietly, and remaining bytes wait for the next
            ' tick.
            While m_CommPort.Read(1) <> -1

                If bank = 0 Then
                    data_array(i_read) = m_CommPort.InputStream(0)
                    i_read = i_read + 1
                Else
                    data_array(i_read + (bank - 1) * 10) = m_CommPort.InputStream(0)
                    i_read = i_read + 1
                End If
            End While
        Catch ex As Exception

        End Try
    End Sub


    Private Sub delay_100ms()
        Timer1.Interval = 100
        ' The flag is cleared before enabling the timer so that only a tick after this point ends
        ' the wait.
        timer_flag = False
        Timer1.Enabled = True
        Do
            ' DoEvents lets tmrReadCommPort_Tick store reply bytes during the wait; other form
            ' events can run here as well.
            System.Windows.Forms.Application.DoEvents()
        Loop Until timer_flag = True
    End Sub
End Class
