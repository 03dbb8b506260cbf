' Form1 talks to a module over a serial port through the shared m_CommPort object, and keeps a
' grid of check boxes that one handler resets. Both port methods here open m_CommPort, use it and
' close it again before returning, so neither leaves the port open for the other. Sending switches
' tmrReadCommPort on only for the length of one exchange. The button handlers either send through
' Send_Comm_Port, probe COM1 to COM4, or run the read_data, separate_bits, output_leds sequence.
' That sequence runs once, or in a loop that is started and stopped through the shared
' stop_reading flag and the button caption.
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the port, writes data as ASCII bytes, waits for the module, then closes the port. The
    ''' whole exchange takes at least 200 ms and blocks the UI thread, except during the single
    ''' DoEvents call. A failure anywhere in the Try shows one message box and returns instead of
    ''' passing the exception to the caller; this includes opening a port already in use or an
    ''' invalid m_ModemPort.
    ''' </summary>
    Private Sub Send_Comm_Port(ByVal data As String)

        'Send the comm port some data
        Try

            ' The timer is enabled before the port opens, and the Finally block turns it off on
            ' every exit path, so tmrReadCommPort runs only inside this call. A Windows Forms
            ' timer raises Tick through the message loop, so its handler can run only while this
            ' thread pumps messages. Here that means the DoEvents below, while the port is still
            ' open, or the error message box, after the port has been closed.
            tmrReadCommPort.Enabled = True

            'set up the port with the selected characteristics
            m_CommPort.Open(m_ModemPort, baud_rate, 8, Rs232.DataParity.Parity_None, Rs232.DataStopBit.StopBit_1, 20)

            'set the RS-232 control signals
            m_CommPort.Dtr = True
            ' DTR is raised and RTS held low after Open and before Write, so the control lines are
            ' already in this state when the first byte goes out; the same pair is set on every
            ' send.
            m_CommPort.Rts = False 'accepted module to read the data

            'Send the string.
            m_CommPort.Write(System.Text.Encoding.ASCII.GetBytes(data))

            'give the module enough time to respond...
            System.Threading.Thread.Sleep(200) '200 milliseconds.

            ' Pumps pending window messages once, after the 200 ms wait, so a tmrReadCommPort tick
            ' that came due during Sleep is handled now, before Close. Queued clicks and other
            ' event handlers can also run re-entrantly at this point.
            System.Windows.Forms.Application.DoEvents()


            ' On the normal path the port is closed before the timer is disabled. Each call
            ' reopens it from scratch, so values such as m_ModemPort and baud_rate are read afresh
            ' on every send.
            m_CommPort.Close()

            ' Exit Sub still runs the Finally block, so the timer is switched off before control
            ' leaves.
            Exit Sub

        Catch ex As Exception

            ' Close is attempted even when Open was the step that failed, so a port opened before
            ' an exception in Write, the control lines or DoEvents is closed again.
            m_CommPort.Close()
            ' Every kind of failure gives this one message; ex is not used.
            MessageBox.Show("Unable to communicate with module")

            ' As on the success path, Finally still runs after this Exit Sub and disables the
            ' timer.
            Exit Sub

        Finally

            ' Runs on every exit, so tmrReadCommPort is off whenever Send_Comm_Port is not
            ' executing.
            tmrReadCommPort.Enabled = False

        End Try

    End Sub


    ''' <summary>
    ''' Probes COM1 to COM4 and ticks the matching entries of clstPorts. clstPorts needs at least
    ''' four items, because indices up to 3 are used. Each probe opens and closes m_CommPort, so
    ''' this should not run while another exchange holds the port.
    ''' </summary>
    Private Sub btnCheckForPorts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckForPorts.Click

        'Adds available ports to the listbox/
        'Checks boxes showing ports available to communicate with.
        Dim port As Integer


        ' Port numbers 1 to 4 map to list indices 0 to 3; for example, a free COM3 sets item 2
        ' checked.
        For port = 1 To 4
            ' Each iteration is a full open-and-close probe, so the loop makes four separate
            ' attempts with no delay between them.
            If IsPortAvailable(port) Then
                clstPorts.SetItemChecked(port - 1, True)
            Else
                ' Both branches set the state, so a port ticked by an earlier scan is unticked if
                ' it is now busy or absent.
                clstPorts.SetItemChecked(port - 1, False)
            End If
        Next port

    End Sub

    ''' <summary>
    ''' Availability is judged only by whether Open and Close finish without an exception; a port
    ''' held by another program or absent from the machine makes Open throw and gives False. The
    ''' probe uses the same line settings as Send_Comm_Port: baud_rate, 8 data bits, no parity and
    ''' one stop bit. Its last argument is 4096 where Send_Comm_Port passes 20.
    ''' </summary>
    Private Function IsPortAvailable(ByVal ComPort As Integer) As Boolean

        'Checks to see if the port is available for communication
        Try

            'set up the port with the selected characteristics
            m_CommPort.Open(ComPort, baud_rate, 8, Rs232.DataParity.Parity_None, Rs232.DataStopBit.StopBit_1, 4096)

            'Close the port
            m_CommPort.Close()

            ' Assigning to the function name sets the return value; reaching here means both Open
            ' and Close returned normally.
            IsPortAvailable = True

        Catch ex As Exception

            ' Any exception, from either Open or Close, counts as unavailable.
            IsPortAvailable = False

        End Try

    End Function


    ''' <summary>
    ''' Runs one pass of the read sequence in the same order the continuous loop uses; each call
    ''' finishes before the next starts.
    ''' </summary>
    Private Sub read_panel_once_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles read_panel_once.Click

        'read the I/O board

        read_data()
        ' separate_bits runs after read_data and before output_leds on every pass, here and in the
        ' continuous loop.
        separate_bits()
        output_leds()

    End Sub

    ''' <summary>
    ''' Toggles between starting and stopping continuous reading, choosing by the button's current
    ''' caption. The loop runs on the UI thread, so the stopping click is handled only when
    ''' something inside the loop pumps messages, such as a DoEvents call. That second click
    ''' re-enters this handler, takes the Else branch, sets stop_reading and returns. The outer loop
    ''' then ends once its current pass finishes.
    ''' </summary>
    Private Sub read_panel_continuous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles read_panel_continuous.Click

        ' The caption serves as the state flag. This literal must match the text restored in the
        ' Else branch exactly; changing one without the other leaves the button unable to start a
        ' run.
        If read_panel_continuous.Text = "Read PMC Continuous" Then

            ' Cleared before the loop, so a True left by an earlier stop does not end the new run
            ' at once.
            stop_reading = False

            ' The caption changes before the loop starts, so a click that arrives during the loop
            ' takes the Else branch.
            read_panel_continuous.Text = "Stop Continuous Read"

            ' Tested before each pass; if nothing in a pass pumps messages, the flag can never
            ' change and the form stops responding.
            Do Until stop_reading

                ' Same three-step order as read_panel_once_Click.
                read_data()
                separate_bits()
                output_leds()

            Loop

        Else

            ' Only sets the flag; the loop still running in the outer invocation of this handler
            ' sees it at its next test and then returns.
            stop_reading = True

            ' The caption is restored here rather than when the loop exits, so the button already
            ' reads as ready to start while the last pass is still finishing.
            read_panel_continuous.Text = "Read PMC Continuous"

        End If

    End Sub

    ''' <summary>
    ''' Resets 320 check boxes: 16 rows lettered a to p, each with columns 1 to 10, first the blu
    ''' set and then the yel set, 160 in each. Assigning CheckState raises CheckStateChanged and
    ''' CheckedChanged for every box whose state actually changes. Any handlers attached to these
    ''' boxes therefore run once for each box that was ticked.
    ''' </summary>
    Private Sub Clear_Checkboxes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear_Checkboxes.Click

        'Clears the "Checked" activity from all boxes - uncheck

        chk_a1_blu.CheckState = CheckState.Unchecked
        chk_a2_blu.CheckState = CheckState.Unchecked
        chk_a3_blu.CheckState = CheckState.Unchecked
        chk_a4_blu.CheckState = CheckState.Unchecked
        chk_a5_blu.CheckState = CheckState.Unchecked
        chk_a6_blu.CheckState = CheckState.Unchecked
        chk_a7_blu.CheckState = CheckState.Unchecked
        chk_a8_blu.CheckState = CheckState.Unchecked
        chk_a9_blu.CheckState = CheckState.Unchecked
        chk_a10_blu.CheckState = CheckState.Unchecked
        chk_b1_blu.CheckState = CheckState.Unchecked
        chk_b2_blu.CheckState = CheckState.Unchecked
        chk_b3_blu.CheckState = CheckState.Unchecked
        chk_b4_blu.CheckState = CheckState.Unchecked
        chk_b5_blu.CheckState = CheckState.Unchecked
        chk_b6_blu.CheckState = CheckState.Unchecked
        chk_b7_blu.CheckState = CheckState.Unchecked
        chk_b8_blu.CheckState = CheckState.Unchecked
        chk_b9_blu.CheckState = CheckState.Unchecked
        chk_b10_blu.CheckState = CheckState.Unchecked
        chk_c1_blu.CheckState = CheckState.Unchecked
        chk_c2_blu.CheckState = CheckState.Unchecked
        chk_c3_blu.CheckState = CheckState.Unchecked
        chk_c4_blu.CheckState = CheckState.Unchecked
        chk_c5_blu.CheckState = CheckState.Unchecked
        chk_c6_blu.CheckState = CheckState.Unchecked
        chk_c7_blu.CheckState = CheckState.Unchecked
        chk_c8_blu.CheckState = CheckState.Unchecked
        chk_c9_blu.CheckState = CheckState.Unchecked
        chk_c10_blu.CheckState = CheckState.Unchecked
        chk_d1_blu.CheckState = CheckState.Unchecked
        chk_d2_blu.CheckState = CheckState.Unchecked
        chk_d3_blu.CheckState = CheckState.Unchecked
        chk_d4_blu.CheckState = CheckState.Unchecked
        chk_d5_blu.CheckState = CheckState.Unchecked
        chk_d6_blu.CheckState = CheckState.Unchecked
        chk_d7_blu.CheckState = CheckState.Unchecked
        chk_d8_blu.CheckState = CheckState.Unchecked
        chk_d9_blu.CheckState = CheckState.Unchecked
        chk_d10_blu.CheckState = CheckState.Unchecked
        chk_e1_blu.CheckState = CheckState.Unchecked
        chk_e2_blu.CheckState = CheckState.Unchecked
        chk_e3_blu.CheckState = CheckState.Unchecked
        chk_e4_blu.CheckState = CheckState.Unchecked
        chk_e5_blu.CheckState = CheckState.Unchecked
        chk_e6_blu.CheckState = CheckState.Unchecked
        chk_e7_blu.CheckState = CheckState.Unchecked
        chk_e8_blu.CheckState = CheckState.Unchecked
        chk_e9_blu.CheckState = CheckState.Unchecked
        chk_e10_blu.CheckState = CheckState.Unchecked
        chk_f1_blu.CheckState = CheckState.Unchecked
        chk_f2_blu.CheckState = CheckState.Unchecked
        chk_f3_blu.CheckState = CheckState.Unchecked
        chk_f4_blu.CheckState = CheckState.Unchecked
        chk_f5_blu.CheckState = CheckState.Unchecked
        chk_f6_blu.CheckState = CheckState.Unchecked
        chk_f7_blu.CheckState = CheckState.Unchecked
        chk_f8_blu.CheckState = CheckState.Unchecked
        chk_f9_blu.CheckState = CheckState.Unchecked
        chk_f10_blu.CheckState = CheckState.Unchecked
        chk_g1_blu.CheckState = CheckState.Unchecked
        chk_g2_blu.CheckState = CheckState.Unchecked
        chk_g3_blu.CheckState = CheckState.Unchecked
        chk_g4_blu.CheckState = CheckState.Unchecked
        chk_g5_blu.CheckState = CheckState.Unchecked
        chk_g6_blu.CheckState = CheckState.Unchecked
        chk_g7_blu.CheckState = CheckState.Unchecked
        chk_g8_blu.CheckState = CheckState.Unchecked
        chk_g9_blu.CheckState = CheckState.Unchecked
        chk_g10_blu.CheckState = CheckState.Unchecked
        chk_h1_blu.CheckState = CheckState.Unchecked
        chk_h2_blu.CheckState = CheckState.Unchecked
        chk_h3_blu.CheckState = CheckState.Unchecked
        chk_h4_blu.CheckState = CheckState.Unchecked
        chk_h5_blu.CheckState = CheckState.Unchecked
        chk_h6_blu.CheckState = CheckState.Unchecked
        chk_h7_blu.CheckState = CheckState.Unchecked
        chk_h8_blu.CheckState = CheckState.Unchecked
        chk_h9_blu.CheckState = CheckState.Unchecked
        chk_h10_blu.CheckState = CheckState.Unchecked
        chk_i1_blu.CheckState = CheckState.Unchecked
        chk_i2_blu.CheckState = CheckState.Unchecked
        chk_i3_blu.CheckState = CheckState.Unchecked
        chk_i4_blu.CheckState = CheckState.Unchecked
        chk_i5_blu.CheckState = CheckState.Unchecked
        chk_i6_blu.CheckState = CheckState.Unchecked
        chk_i7_blu.CheckState = CheckState.Unchecked
        chk_i8_blu.CheckState = CheckState.Unchecked
        chk_i9_blu.CheckState = CheckState.Unchecked
        chk_i10_blu.CheckState = CheckState.Unchecked
        chk_j1_blu.CheckState = CheckState.Unchecked
        chk_j2_blu.CheckState = CheckState.Unchecked
        chk_j3_blu.CheckState = CheckState.Unchecked
        chk_j4_blu.CheckState = CheckState.Unchecked
        chk_j5_blu.CheckState = CheckState.Unchecked
        chk_j6_blu.CheckState = CheckState.Unchecked
        chk_j7_blu.CheckState = CheckState.Unchecked
        chk_j8_blu.CheckState = CheckState.Unchecked
        chk_j9_blu.CheckState = CheckState.Unchecked
        chk_j10_blu.CheckState = CheckState.Unchecked
        chk_k1_blu.CheckState = CheckState.Unchecked
        chk_k2_blu.CheckState = CheckState.Unchecked
        chk_k3_blu.CheckState = CheckState.Unchecked
        chk_k4_blu.CheckState = CheckState.Unchecked
        chk_k5_blu.CheckState = CheckState.Unchecked
        chk_k6_blu.CheckState = CheckState.Unchecked
        chk_k7_blu.CheckState = CheckState.Unchecked
        chk_k8_blu.CheckState = CheckState.Unchecked
        chk_k9_blu.CheckState = CheckState.Unchecked
        chk_k10_blu.CheckState = CheckState.Unchecked
        chk_l1_blu.CheckState = CheckState.Unchecked
        chk_l2_blu.CheckState = CheckState.Unchecked
        chk_l3_blu.CheckState = CheckState.Unchecked
        chk_l4_blu.CheckState = CheckState.Unchecked
        chk_l5_blu.CheckState = CheckState.Unchecked
        chk_l6_blu.CheckState = CheckState.Unchecked
        chk_l7_blu.CheckState = CheckState.Unchecked
        chk_l8_blu.CheckState = CheckState.Unchecked
        chk_l9_blu.CheckState = CheckState.Unchecked
        chk_l10_blu.CheckState = CheckState.Unchecked
        chk_m1_blu.CheckState = CheckState.Unchecked
        chk_m2_blu.CheckState = CheckState.Unchecked
        chk_m3_blu.CheckState = CheckState.Unchecked
        chk_m4_blu.CheckState = CheckState.Unchecked
        chk_m5_blu.CheckState = CheckState.Unchecked
        chk_m6_blu.CheckState = CheckState.Unchecked
        chk_m7_blu.CheckState = CheckState.Unchecked
        chk_m8_blu.CheckState = CheckState.Unchecked
        chk_m9_blu.CheckState = CheckState.Unchecked
        chk_m10_blu.CheckState = CheckState.Unchecked
        chk_n1_blu.CheckState = CheckState.Unchecked
        chk_n2_blu.CheckState = CheckState.Unchecked
        chk_n3_blu.CheckState = CheckState.Unchecked
        chk_n4_blu.CheckState = CheckState.Unchecked
        chk_n5_blu.CheckState = CheckState.Unchecked
        chk_n6_blu.CheckState = CheckState.Unchecked
        chk_n7_blu.CheckState = CheckState.Unchecked
        chk_n8_blu.CheckState = CheckState.Unchecked
        chk_n9_blu.CheckState = CheckState.Unchecked
        chk_n10_blu.CheckState = CheckState.Unchecked
        chk_o1_blu.CheckState = CheckState.Unchecked
        chk_o2_blu.CheckState = CheckState.Unchecked
        chk_o3_blu.CheckState = CheckState.Unchecked
        chk_o4_blu.CheckState = CheckState.Unchecked
        chk_o5_blu.CheckState = CheckState.Unchecked
        chk_o6_blu.CheckState = CheckState.Unchecked
        chk_o7_blu.CheckState = CheckState.Unchecked
        chk_o8_blu.CheckState = CheckState.Unchecked
        chk_o9_blu.CheckState = CheckState.Unchecked
        chk_o10_blu.CheckState = CheckState.Unchecked
        chk_p1_blu.CheckState = CheckState.Unchecked
        chk_p2_blu.CheckState = CheckState.Unchecked
        chk_p3_blu.CheckState = CheckState.Unchecked
        chk_p4_blu.CheckState = CheckState.Unchecked
        chk_p5_blu.CheckState = CheckState.Unchecked
        chk_p6_blu.CheckState = CheckState.Unchecked
        chk_p7_blu.CheckState = CheckState.Unchecked
        chk_p8_blu.CheckState = CheckState.Unchecked
        chk_p9_blu.CheckState = CheckState.Unchecked
        chk_p10_blu.CheckState = CheckState.Unchecked
        ' The yel set starts here and follows the same a1 to p10 order as the blu set above; a box
        ' added to the form must also be added to this list to be cleared.
        chk_a1_yel.CheckState = CheckState.Unchecked
        chk_a2_yel.CheckState = CheckState.Unchecked
        chk_a3_yel.CheckState = CheckState.Unchecked
        chk_a4_yel.CheckState = CheckState.Unchecked
        chk_a5_yel.CheckState = CheckState.Unchecked
        chk_a6_yel.CheckState = CheckState.Unchecked
        chk_a7_yel.CheckState = CheckState.Unchecked
        chk_a8_yel.CheckState = CheckState.Unchecked
        chk_a9_yel.CheckState = CheckState.Unchecked
        chk_a10_yel.CheckState = CheckState.Unchecked
        chk_b1_yel.CheckState = CheckState.Unchecked
        chk_b2_yel.CheckState = CheckState.Unchecked
        chk_b3_yel.CheckState = CheckState.Unchecked
        chk_b4_yel.CheckState = CheckState.Unchecked
        chk_b5_yel.CheckState = CheckState.Unchecked
        chk_b6_yel.CheckState = CheckState.Unchecked
        chk_b7_yel.CheckState = CheckState.Unchecked
        chk_b8_yel.CheckState = CheckState.Unchecked
        chk_b9_yel.CheckState = CheckState.Unchecked
        chk_b10_yel.CheckState = CheckState.Unchecked
        chk_c1_yel.CheckState = CheckState.Unchecked
        chk_c2_yel.CheckState = CheckState.Unchecked
        chk_c3_yel.CheckState = CheckState.Unchecked
        chk_c4_yel.CheckState = CheckState.Unchecked
        chk_c5_yel.CheckState = CheckState.Unchecked
        chk_c6_yel.CheckState = CheckState.Unchecked
        chk_c7_yel.CheckState = CheckState.Unchecked
        chk_c8_yel.CheckState = CheckState.Unchecked
        chk_c9_yel.CheckState = CheckState.Unchecked
        chk_c10_yel.CheckState = CheckState.Unchecked
        chk_d1_yel.CheckState = CheckState.Unchecked
        chk_d2_yel.CheckState = CheckState.Unchecked
        chk_d3_yel.CheckState = CheckState.Unchecked
        chk_d4_yel.CheckState = CheckState.Unchecked
        chk_d5_yel.CheckState = CheckState.Unchecked
        chk_d6_yel.CheckState = CheckState.Unchecked
        chk_d7_yel.CheckState = CheckState.Unchecked
        chk_d8_yel.CheckState = CheckState.Unchecked
        chk_d9_yel.CheckState = CheckState.Unchecked
        chk_d10_yel.CheckState = CheckState.Unchecked
        chk_e1_yel.CheckState = CheckState.Unchecked
        chk_e2_yel.CheckState = CheckState.Unchecked
        chk_e3_yel.CheckState = CheckState.Unchecked
        chk_e4_yel.CheckState = CheckState.Unchecked
        chk_e5_yel.CheckState = CheckState.Unchecked
        chk_e6_yel.CheckState = CheckState.Unchecked
        chk_e7_yel.CheckState = CheckState.Unchecked
        chk_e8_yel.CheckState = CheckState.Unchecked
        chk_e9_yel.CheckState = CheckState.Unchecked
        chk_e10_yel.CheckState = CheckState.Unchecked
        chk_f1_yel.CheckState = CheckState.Unchecked
        chk_f2_yel.CheckState = CheckState.Unchecked
        chk_f3_yel.CheckState = CheckState.Unchecked
        chk_f4_yel.CheckState = CheckState.Unchecked
        chk_f5_yel.CheckState = CheckState.Unchecked
        chk_f6_yel.CheckState = CheckState.Unchecked
        chk_f7_yel.CheckState = CheckState.Unchecked
        chk_f8_yel.CheckState = CheckState.Unchecked
        chk_f9_yel.CheckState = CheckState.Unchecked
        chk_f10_yel.CheckState = CheckState.Unchecked
        chk_g1_yel.CheckState = CheckState.Unchecked
        chk_g2_yel.CheckState = CheckState.Unchecked
        chk_g3_yel.CheckState = CheckState.Unchecked
        chk_g4_yel.CheckState = CheckState.Unchecked
        chk_g5_yel.CheckState = CheckState.Unchecked
        chk_g6_yel.CheckState = CheckState.Unchecked
        chk_g7_yel.CheckState = CheckState.Unchecked
        chk_g8_yel.CheckState = CheckState.Unchecked
        chk_g9_yel.CheckState = CheckState.Unchecked
        chk_g10_yel.CheckState = CheckState.Unchecked
        chk_h1_yel.CheckState = CheckState.Unchecked
        chk_h2_yel.CheckState = CheckState.Unchecked
        chk_h3_yel.CheckState = CheckState.Unchecked
        chk_h4_yel.CheckState = CheckState.Unchecked
        chk_h5_yel.CheckState = CheckState.Unchecked
        chk_h6_yel.CheckState = CheckState.Unchecked
        chk_h7_yel.CheckState = CheckState.Unchecked
        chk_h8_yel.CheckState = CheckState.Unchecked
        chk_h9_yel.CheckState = CheckState.Unchecked
        chk_h10_yel.CheckState = CheckState.Unchecked
        chk_i1_yel.CheckState = CheckState.Unchecked
        chk_i2_yel.CheckState = CheckState.Unchecked
        chk_i3_yel.CheckState = CheckState.Unchecked
        chk_i4_yel.CheckState = CheckState.Unchecked
        chk_i5_yel.CheckState = CheckState.Unchecked
        chk_i6_yel.CheckState = CheckState.Unchecked
        chk_i7_yel.CheckState = CheckState.Unchecked
        chk_i8_yel.CheckState = CheckState.Unchecked
        chk_i9_yel.CheckState = CheckState.Unchecked
        chk_i10_yel.CheckState = CheckState.Unchecked
        chk_j1_yel.CheckState = CheckState.Unchecked
        chk_j2_yel.CheckState = CheckState.Unchecked
        chk_j3_yel.CheckState = CheckState.Unchecked
        chk_j4_yel.CheckState = CheckState.Unchecked
        chk_j5_yel.CheckState = CheckState.Unchecked
        chk_j6_yel.CheckState = CheckState.Unchecked
        chk_j7_yel.CheckState = CheckState.Unchecked
        chk_j8_yel.CheckState = CheckState.Unchecked
        chk_j9_yel.CheckState = CheckState.Unchecked
        chk_j10_yel.CheckState = CheckState.Unchecked
        chk_k1_yel.CheckState = CheckState.Unchecked
        chk_k2_yel.CheckState = CheckState.Unchecked
        chk_k3_yel.CheckState = CheckState.Unchecked
        chk_k4_yel.CheckState = CheckState.Unchecked
        chk_k5_yel.CheckState = CheckState.Unchecked
        chk_k6_yel.CheckState = CheckState.Unchecked
        chk_k7_yel.CheckState = CheckState.Unchecked
        chk_k8_yel.CheckState = CheckState.Unchecked
        chk_k9_yel.CheckState = CheckState.Unchecked
        chk_k10_yel.CheckState = CheckState.Unchecked
        chk_l1_yel.CheckState = CheckState.Unchecked
        chk_l2_yel.CheckState = CheckState.Unchecked
        chk_l3_yel.CheckState = CheckState.Unchecked
        chk_l4_yel.CheckState = CheckState.Unchecked
        chk_l5_yel.CheckState = CheckState.Unchecked
        chk_l6_yel.CheckState = CheckState.Unchecked
        chk_l7_yel.CheckState = CheckState.Unchecked
        chk_l8_yel.CheckState = CheckState.Unchecked
        chk_l9_yel.CheckState = CheckState.Unchecked
        chk_l10_yel.CheckState = CheckState.Unchecked
        chk_m1_yel.CheckState = CheckState.Unchecked
        chk_m2_yel.CheckState = CheckState.Unchecked
        chk_m3_yel.CheckState = CheckState.Unchecked
        chk_m4_yel.CheckState = CheckState.Unchecked
        chk_m5_yel.CheckState = CheckState.Unchecked
        chk_m6_yel.CheckState = CheckState.Unchecked
        chk_m7_yel.CheckState = CheckState.Unchecked
        chk_m8_yel.CheckState = CheckState.Unchecked
        chk_m9_yel.CheckState = CheckState.Unchecked
        chk_m10_yel.CheckState = CheckState.Unchecked
        chk_n1_yel.CheckState = CheckState.Unchecked
        chk_n2_yel.CheckState = CheckState.Unchecked
        chk_n3_yel.CheckState = CheckState.Unchecked
        chk_n4_yel.CheckState = CheckState.Unchecked
        chk_n5_yel.CheckState = CheckState.Unchecked
        chk_n6_yel.CheckState = CheckState.Unchecked
        chk_n7_yel.CheckState = CheckState.Unchecked
        chk_n8_yel.CheckState = CheckState.Unchecked
        chk_n9_yel.CheckState = CheckState.Unchecked
        chk_n10_yel.CheckState = CheckState.Unchecked
        chk_o1_yel.CheckState = CheckState.Unchecked
        chk_o2_yel.CheckState = CheckState.Unchecked
        chk_o3_yel.CheckState = CheckState.Unchecked
        chk_o4_yel.CheckState = CheckState.Unchecked
        chk_o5_yel.CheckState = CheckState.Unchecked
        chk_o6_yel.CheckState = CheckState.Unchecked
        chk_o7_yel.CheckState = CheckState.Unchecked
        chk_o8_yel.CheckState = CheckState.Unchecked
        chk_o9_yel.CheckState = CheckState.Unchecked
        chk_o10_yel.CheckState = CheckState.Unchecked
        chk_p1_yel.CheckState = CheckState.Unchecked
        chk_p2_yel.CheckState = CheckState.Unchecked
        chk_p3_yel.CheckState = CheckState.Unchecked
        chk_p4_yel.CheckState = CheckState.Unchecked
        chk_p5_yel.CheckState = CheckState.Unchecked
        chk_p6_yel.CheckState = CheckState.Unchecked
        chk_p7_yel.CheckState = CheckState.Unchecked
        chk_p8_yel.CheckState = CheckState.Unchecked
        chk_p9_yel.CheckState = CheckState.Unchecked
        chk_p10_yel.CheckState = CheckState.Unchecked

    End Sub

    ''' <summary>
    ''' Sends the text typed in Manual_Input unchanged, with no terminator appended; for example,
    ''' "AB" goes out as the two bytes 65 and 66. An empty box still opens the port, raises DTR,
    ''' passes an empty byte array to Write and waits the full 200 ms.
    ''' </summary>
    Private Sub Send_String_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Send_String.Click

        ' instring is emptied before each manual send, so it holds "" when this exchange begins.
        instring = ""
        ' Send_Comm_Port encodes the text with Encoding.ASCII, so any character outside 7-bit
        ' ASCII is sent as "?", byte 63.
        Send_Comm_Port(Manual_Input.Text)

    End Sub

End Class
