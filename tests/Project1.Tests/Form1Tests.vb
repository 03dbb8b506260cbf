''' <summary>
''' Tests Form1 by working its controls as a user would, then checking its lamps, status text and
''' stored answers against the lines printed on the serial line, each in the form "command -&gt;
''' answer". Every test builds its own form and line and disposes both. Shown makes the form visible
''' and handles the messages already waiting. LitLamps and Stored read the results: the lit lamps by
''' name, and the private answer array through reflection. Clicks that run loops or raise dialogs
''' are driven from Windows Forms timers, whose Tick runs while the click is still in progress.
''' </summary>
Public Class Form1Tests
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function LitLamps(ByVal form As Form1) As String()
        ' Sorting by name makes the result independent of control order, so it compares equal to
        ' an alphabetical expected array.
        Return form.Controls.OfType(Of Led)().Where(Function(lamp) lamp.Value).Select(Function(lamp) lamp.Name).OrderBy(Function(name) name).ToArray()
    End Function

    ''' <summary>Form1's data_array, where the panel's answers are stored.</summary>
    Private Shared Function Stored(ByVal form As Form1) As Short()
        ' If the field is renamed, GetField returns Nothing and GetValue throws a
        ' NullReferenceException rather than failing an assertion.
        Return CType(GetType(Form1).GetField("data_array", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), Short())
    End Function

    <Fact>
    Public Sub Start_OpensTheWindowWithAllLampsOff()
        Using form As New Form1()
            Dim lamps = form.Controls.OfType(Of Led)().ToList()
            ' Every lamp is lit before the form is shown, so an empty result proves that showing
            ' the form switches them off.
            lamps.ForEach(Sub(lamp) lamp.Value = True)
            form.Show()
            Application.DoEvents()
            Assert.Equal("58-00965-232 v1.0", form.Text)
            ' Sixteen modules times ten channels times two colours gives 320.
            Assert.Equal(320, lamps.Count)
            Assert.Empty(LitLamps(form))
        End Using
    End Sub

    <Fact>
    Public Sub CheckBox_SwitchesItsLampOnThenOff()
        Using line As New PanelLine(True), form = Shown()
            form.chk_c5_yel.Checked = True
            Assert.Equal("WRITE SUCCESSFUL", form.status.Text)
            form.chk_c5_yel.Checked = False
            Assert.Equal("WRITE SUCCESSFUL", form.status.Text)
            ' Box c5 yellow becomes module C, channel 5 - 1 = 4, colour Y. Each change is sent
            ' twice, so two changes print four lines.
            Assert.Equal({"SC4Y1S0000 -> OKOKOKOKOK", "SC4Y1S0000 -> OKOKOKOKOK", "SC4Y0S0000 -> OKOKOKOKOK", "SC4Y0S0000 -> OKOKOKOKOK"}, line.Printed)
            ' Both answers to a write go to slots 0-9; the read banks' slots past them stay as they were.
            Assert.All(Stored(form).Skip(10), Sub(slot) Assert.Equal(0S, slot))
        End Using
    End Sub

    <Fact>
    Public Sub ReadOnce_LightsTheLampsSetOnThePanelInAllFourBanks()
        Using line As New PanelLine(True), form = Shown()
            ' One box falls in each bank: C blue in bank 1, K blue in bank 2 (module K is 8 + 2,
            ' bit 2 of channel 1's byte), A yellow in bank 3 and P yellow in bank 4.
            For Each box In {form.chk_c5_blu, form.chk_k2_blu, form.chk_a10_yel, form.chk_p1_yel}
                box.Checked = True
            Next
            form.read_panel_once.PerformClick()
            Assert.Equal({"led_a10_yel", "led_c5_blu", "led_k2_blu", "led_p1_yel"}, LitLamps(form))
            ' Each bank's second answer goes to that bank's own slots, so nothing lands past bank 4.
            Assert.Equal(0S, Stored(form)(40))
        End Using
    End Sub

    <Fact>
    Public Sub ReadContinuous_ReadsUntilTheSecondClick()
        ' The continuous-read click only returns once reading stops, so the stopping click can
        ' come only from the timer's Tick.
        Using line As New PanelLine(True), form = Shown(), stopper As New Timer With {.Interval = 50}
            form.chk_b3_blu.Checked = True
            Dim captionWhileReading As String = Nothing
            ' Clicks again once the second pass over the four banks has begun.
            AddHandler stopper.Tick, Sub()
                                         ' Each bank's V command is printed twice, so one pass
                                         ' over four banks prints 8 lines. A ninth line means the
                                         ' second pass has begun.
                                         If line.Printed.Where(Function(printed) printed.StartsWith("V")).Count() > 8 Then
                                             stopper.Stop()
                                             captionWhileReading = form.read_panel_continuous.Text
                                             form.read_panel_continuous.PerformClick()
                                         End If
                                     End Sub
            stopper.Start()
            form.read_panel_continuous.PerformClick()
            Assert.Equal("Stop Continuous Read", captionWhileReading)
            Assert.Equal("Read PMC Continuous", form.read_panel_continuous.Text)
            Assert.Equal({"led_b3_blu"}, LitLamps(form))
        End Using
    End Sub

    <Fact>
    Public Sub ClearAll_UnchecksEveryBoxAndSwitchesItsLampOff()
        Using line As New PanelLine(True), form = Shown()
            For Each box In {form.chk_a1_blu, form.chk_p10_blu, form.chk_h6_yel}
                box.Checked = True
            Next
            ' Only the lines printed after the boxes were ticked are compared, so the clear's own
            ' writes are checked alone.
            Dim before = line.Printed.Count
            form.Clear_Checkboxes.PerformClick()
            Assert.DoesNotContain(form.Controls.OfType(Of CheckBox)(), Function(box) box.Checked)
            ' Writes follow the boxes' order, each twice. Box p10 becomes channel 10 - 1 = 9.
            Assert.Equal({"SA0B0S0000", "SA0B0S0000", "SP9B0S0000", "SP9B0S0000", "SH5Y0S0000", "SH5Y0S0000"}, line.Printed.Skip(before).Select(Function(printed) printed.Replace(" -> OKOKOKOKOK", "")))
        End Using
    End Sub

    <Fact>
    Public Sub CheckForPorts_ChecksTheComPortsThatOpen()
        Using line As New PanelLine(False), form = Shown()
            form.btnCheckForPorts.PerformClick()
            ' With this line set-up, only the first of the four listed ports is expected to be
            ' checked.
            Assert.Equal({True, False, False, False}, Enumerable.Range(0, 4).Select(Function(item) form.clstPorts.GetItemChecked(item)))
        End Using
    End Sub

    <Fact>
    Public Sub SendString_SendsTheTextAsTyped()
        Using line As New PanelLine(True), form = Shown(), dismisser As New Timer With {.Interval = 100}
            form.Manual_Input.Text = "SC4Y1S0000"
            form.Send_String.PerformClick()
            Assert.Equal({"SC4Y1S0000 -> OKOKOKOKOK"}, line.Printed)
            ' A line that takes no byte: the send fails after the port opened, and the port is closed again.
            File.Delete("COM1")
            ' Writes to /dev/full fail, so Rs232.Write throws its IOException after Open has
            ' succeeded.
            Process.Start(New ProcessStartInfo("ln", "-s /dev/full COM1") With {.UseShellExecute = False}).WaitForExit()
            ' Closes every other open form, such as a dialog raised by the failed send, so the
            ' click can return.
            AddHandler dismisser.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(open) open IsNot form).ToList().ForEach(Sub(box) box.Close())
            dismisser.Start()
            form.Send_String.PerformClick()
            ' Lists this process's open descriptors. If /dev/full is missing from that list, the
            ' port's handle was closed.
            Dim held = Process.Start(New ProcessStartInfo("ls", "-l /proc/" & Process.GetCurrentProcess().Id & "/fd") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
            Assert.DoesNotContain("/dev/full", held)
        End Using
    End Sub

    <Fact>
    Public Sub Answers_OnlyTheAnswerThatCameIsShown()
        ' The test plays the panel itself by opening its end of the line, so it can choose each
        ' answer.
        Using line As New PanelLine(False), form = Shown(), panel As New FileStream("PANEL", FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim answer As Byte() = Nothing
            ' Replies with the current answer to every command. When the line goes away the read
            ' throws, and the empty Catch lets the thread end quietly.
            Dim answering As New Threading.Thread(Sub()
                                                      Dim command(255) As Byte
                                                      Try
                                                          While panel.Read(command, 0, command.Length) > 0
                                                              panel.Write(answer, 0, answer.Length)
                                                          End While
                                                      Catch ended As Exception
                                                      End Try
                                                  End Sub) With {.IsBackground = True}
            answering.Start()
            ' A short "OKOK" and an empty answer both give COMMUNICATION ERROR. A correct answer
            ' after each one shows that the status recovers.
            For Each expected In {("EEEEEEEEEE", "WRITE ERROR"), ("BEBEBEBEBE", "BLUE LOOP NOT ENABLED"), ("YEYEYEYEYE", "YELLOW LOOP NOT ENABLED"), ("OKOK", "COMMUNICATION ERROR"), ("OKOKOKOKOK", "WRITE SUCCESSFUL"), ("", "COMMUNICATION ERROR"), ("OKOKOKOKOK", "WRITE SUCCESSFUL")}
                answer = Text.Encoding.ASCII.GetBytes(expected.Item1)
                ' Flipping the box on each pass makes sure every pass sends a write.
                form.chk_d2_blu.Checked = Not form.chk_d2_blu.Checked
                Assert.Equal(expected.Item2, form.status.Text)
            Next
            ' A read that gets no answer lights no lamp from the write's stored answer.
            answer = {}
            form.read_panel_once.PerformClick()
            Assert.Empty(LitLamps(form))
        End Using
    End Sub
End Class
