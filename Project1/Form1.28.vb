' Switches off the form's grid of blue and yellow indicators when the form loads, and turns
' changes to the first four blue check boxes of row A into write_data calls. On load, stop_reading
' is reset and every indicator in rows a through p, positions 1 to 10, is switched off in both
' colour sets, 320 in all; pending window messages are then processed. Each check box handler maps
' its own control to a fixed row letter, position and colour. It passes "on" or "off" depending
' only on the box's Checked state when the event fires.
Imports System.ServiceProcess
Imports System.Timers
Imports System.Math

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form is loaded, before it is first shown. Every blue and yellow indicator ends
    ''' up off whatever Value the designer gave it. Later code that lights an indicator therefore
    ''' starts from a known all-off state rather than from designer defaults.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' stop_reading is set to False on every load, before any indicator is changed.
        stop_reading = False
        ' Blue set, row a, positions 1 through 10. The rows below follow the same pattern for the
        ' lowercase letters a to p, so the blue set is 16 rows of 10, or 160 indicators. An
        ' indicator missing from this block and from the yellow block keeps its designer Value
        ' after load.
        led_a1_blu.Value = False
        led_a2_blu.Value = False
        led_a3_blu.Value = False
        led_a4_blu.Value = False
        led_a5_blu.Value = False
        led_a6_blu.Value = False
        led_a7_blu.Value = False
        led_a8_blu.Value = False
        led_a9_blu.Value = False
        led_a10_blu.Value = False

        led_b1_blu.Value = False
        led_b2_blu.Value = False
        led_b3_blu.Value = False
        led_b4_blu.Value = False
        led_b5_blu.Value = False
        led_b6_blu.Value = False
        led_b7_blu.Value = False
        led_b8_blu.Value = False
        led_b9_blu.Value = False
        led_b10_blu.Value = False

        led_c1_blu.Value = False
        led_c2_blu.Value = False
        led_c3_blu.Value = False
        led_c4_blu.Value = False
        led_c5_blu.Value = False
        led_c6_blu.Value = False
        led_c7_blu.Value = False
        led_c8_blu.Value = False
        led_c9_blu.Value = False
        led_c10_blu.Value = False

        led_d1_blu.Value = False
        led_d2_blu.Value = False
        led_d3_blu.Value = False
        led_d4_blu.Value = False
        led_d5_blu.Value = False
        led_d6_blu.Value = False
        led_d7_blu.Value = False
        led_d8_blu.Value = False
        led_d9_blu.Value = False
        led_d10_blu.Value = False

        led_e1_blu.Value = False
        led_e2_blu.Value = False
        led_e3_blu.Value = False
        led_e4_blu.Value = False
        led_e5_blu.Value = False
        led_e6_blu.Value = False
        led_e7_blu.Value = False
        led_e8_blu.Value = False
        led_e9_blu.Value = False
        led_e10_blu.Value = False

        led_f1_blu.Value = False
        led_f2_blu.Value = False
        led_f3_blu.Value = False
        led_f4_blu.Value = False
        led_f5_blu.Value = False
        led_f6_blu.Value = False
        led_f7_blu.Value = False
        led_f8_blu.Value = False
        led_f9_blu.Value = False
        led_f10_blu.Value = False

        led_g1_blu.Value = False
        led_g2_blu.Value = False
        led_g3_blu.Value = False
        led_g4_blu.Value = False
        led_g5_blu.Value = False
        led_g6_blu.Value = False
        led_g7_blu.Value = False
        led_g8_blu.Value = False
        led_g9_blu.Value = False
        led_g10_blu.Value = False

        led_h1_blu.Value = False
        led_h2_blu.Value = False
        led_h3_blu.Value = False
        led_h4_blu.Value = False
        led_h5_blu.Value = False
        led_h6_blu.Value = False
        led_h7_blu.Value = False
        led_h8_blu.Value = False
        led_h9_blu.Value = False
        led_h10_blu.Value = False

        led_i1_blu.Value = False
        led_i2_blu.Value = False
        led_i3_blu.Value = False
        led_i4_blu.Value = False
        led_i5_blu.Value = False
        led_i6_blu.Value = False
        led_i7_blu.Value = False
        led_i8_blu.Value = False
        led_i9_blu.Value = False
        led_i10_blu.Value = False

        led_j1_blu.Value = False
        led_j2_blu.Value = False
        led_j3_blu.Value = False
        led_j4_blu.Value = False
        led_j5_blu.Value = False
        led_j6_blu.Value = False
        led_j7_blu.Value = False
        led_j8_blu.Value = False
        led_j9_blu.Value = False
        led_j10_blu.Value = False

        led_k1_blu.Value = False
        led_k2_blu.Value = False
        led_k3_blu.Value = False
        led_k4_blu.Value = False
        led_k5_blu.Value = False
        led_k6_blu.Value = False
        led_k7_blu.Value = False
        led_k8_blu.Value = False
        led_k9_blu.Value = False
        led_k10_blu.Value = False

        led_l1_blu.Value = False
        led_l2_blu.Value = False
        led_l3_blu.Value = False
        led_l4_blu.Value = False
        led_l5_blu.Value = False
        led_l6_blu.Value = False
        led_l7_blu.Value = False
        led_l8_blu.Value = False
        led_l9_blu.Value = False
        led_l10_blu.Value = False

        led_m1_blu.Value = False
        led_m2_blu.Value = False
        led_m3_blu.Value = False
        led_m4_blu.Value = False
        led_m5_blu.Value = False
        led_m6_blu.Value = False
        led_m7_blu.Value = False
        led_m8_blu.Value = False
        led_m9_blu.Value = False
        led_m10_blu.Value = False

        led_n1_blu.Value = False
        led_n2_blu.Value = False
        led_n3_blu.Value = False
        led_n4_blu.Value = False
        led_n5_blu.Value = False
        led_n6_blu.Value = False
        led_n7_blu.Value = False
        led_n8_blu.Value = False
        led_n9_blu.Value = False
        led_n10_blu.Value = False

        led_o1_blu.Value = False
        led_o2_blu.Value = False
        led_o3_blu.Value = False
        led_o4_blu.Value = False
        led_o5_blu.Value = False
        led_o6_blu.Value = False
        led_o7_blu.Value = False
        led_o8_blu.Value = False
        led_o9_blu.Value = False
        led_o10_blu.Value = False

        ' Row p is the last blue row. The yellow block that follows repeats the same 16 by 10
        ' layout.
        led_p1_blu.Value = False
        led_p2_blu.Value = False
        led_p3_blu.Value = False
        led_p4_blu.Value = False
        led_p5_blu.Value = False
        led_p6_blu.Value = False
        led_p7_blu.Value = False
        led_p8_blu.Value = False
        led_p9_blu.Value = False
        led_p10_blu.Value = False

        ' Yellow set, row a. The yellow block mirrors the blue one position for position, another
        ' 160 indicators, so once both blocks have run, 320 Value properties are False. Blue and
        ' yellow indicators at the same row and position are separate controls, each cleared by
        ' its own line.
        led_a1_yel.Value = False
        led_a2_yel.Value = False
        led_a3_yel.Value = False
        led_a4_yel.Value = False
        led_a5_yel.Value = False
        led_a6_yel.Value = False
        led_a7_yel.Value = False
        led_a8_yel.Value = False
        led_a9_yel.Value = False
        led_a10_yel.Value = False

        led_b1_yel.Value = False
        led_b2_yel.Value = False
        led_b3_yel.Value = False
        led_b4_yel.Value = False
        led_b5_yel.Value = False
        led_b6_yel.Value = False
        led_b7_yel.Value = False
        led_b8_yel.Value = False
        led_b9_yel.Value = False
        led_b10_yel.Value = False

        led_c1_yel.Value = False
        led_c2_yel.Value = False
        led_c3_yel.Value = False
        led_c4_yel.Value = False
        led_c5_yel.Value = False
        led_c6_yel.Value = False
        led_c7_yel.Value = False
        led_c8_yel.Value = False
        led_c9_yel.Value = False
        led_c10_yel.Value = False

        led_d1_yel.Value = False
        led_d2_yel.Value = False
        led_d3_yel.Value = False
        led_d4_yel.Value = False
        led_d5_yel.Value = False
        led_d6_yel.Value = False
        led_d7_yel.Value = False
        led_d8_yel.Value = False
        led_d9_yel.Value = False
        led_d10_yel.Value = False

        led_e1_yel.Value = False
        led_e2_yel.Value = False
        led_e3_yel.Value = False
        led_e4_yel.Value = False
        led_e5_yel.Value = False
        led_e6_yel.Value = False
        led_e7_yel.Value = False
        led_e8_yel.Value = False
        led_e9_yel.Value = False
        led_e10_yel.Value = False

        led_f1_yel.Value = False
        led_f2_yel.Value = False
        led_f3_yel.Value = False
        led_f4_yel.Value = False
        led_f5_yel.Value = False
        led_f6_yel.Value = False
        led_f7_yel.Value = False
        led_f8_yel.Value = False
        led_f9_yel.Value = False
        led_f10_yel.Value = False

        led_g1_yel.Value = False
        led_g2_yel.Value = False
        led_g3_yel.Value = False
        led_g4_yel.Value = False
        led_g5_yel.Value = False
        led_g6_yel.Value = False
        led_g7_yel.Value = False
        led_g8_yel.Value = False
        led_g9_yel.Value = False
        led_g10_yel.Value = False

        led_h1_yel.Value = False
        led_h2_yel.Value = False
        led_h3_yel.Value = False
        led_h4_yel.Value = False
        led_h5_yel.Value = False
        led_h6_yel.Value = False
        led_h7_yel.Value = False
        led_h8_yel.Value = False
        led_h9_yel.Value = False
        led_h10_yel.Value = False

        led_i1_yel.Value = False
        led_i2_yel.Value = False
        led_i3_yel.Value = False
        led_i4_yel.Value = False
        led_i5_yel.Value = False
        led_i6_yel.Value = False
        led_i7_yel.Value = False
        led_i8_yel.Value = False
        led_i9_yel.Value = False
        led_i10_yel.Value = False

        led_j1_yel.Value = False
        led_j2_yel.Value = False
        led_j3_yel.Value = False
        led_j4_yel.Value = False
        led_j5_yel.Value = False
        led_j6_yel.Value = False
        led_j7_yel.Value = False
        led_j8_yel.Value = False
        led_j9_yel.Value = False
        led_j10_yel.Value = False

        led_k1_yel.Value = False
        led_k2_yel.Value = False
        led_k3_yel.Value = False
        led_k4_yel.Value = False
        led_k5_yel.Value = False
        led_k6_yel.Value = False
        led_k7_yel.Value = False
        led_k8_yel.Value = False
        led_k9_yel.Value = False
        led_k10_yel.Value = False

        led_l1_yel.Value = False
        led_l2_yel.Value = False
        led_l3_yel.Value = False
        led_l4_yel.Value = False
        led_l5_yel.Value = False
        led_l6_yel.Value = False
        led_l7_yel.Value = False
        led_l8_yel.Value = False
        led_l9_yel.Value = False
        led_l10_yel.Value = False

        led_m1_yel.Value = False
        led_m2_yel.Value = False
        led_m3_yel.Value = False
        led_m4_yel.Value = False
        led_m5_yel.Value = False
        led_m6_yel.Value = False
        led_m7_yel.Value = False
        led_m8_yel.Value = False
        led_m9_yel.Value = False
        led_m10_yel.Value = False

        led_n1_yel.Value = False
        led_n2_yel.Value = False
        led_n3_yel.Value = False
        led_n4_yel.Value = False
        led_n5_yel.Value = False
        led_n6_yel.Value = False
        led_n7_yel.Value = False
        led_n8_yel.Value = False
        led_n9_yel.Value = False
        led_n10_yel.Value = False

        led_o1_yel.Value = False
        led_o2_yel.Value = False
        led_o3_yel.Value = False
        led_o4_yel.Value = False
        led_o5_yel.Value = False
        led_o6_yel.Value = False
        led_o7_yel.Value = False
        led_o8_yel.Value = False
        led_o9_yel.Value = False
        led_o10_yel.Value = False

        led_p1_yel.Value = False
        led_p2_yel.Value = False
        led_p3_yel.Value = False
        led_p4_yel.Value = False
        led_p5_yel.Value = False
        led_p6_yel.Value = False
        led_p7_yel.Value = False
        led_p8_yel.Value = False
        led_p9_yel.Value = False
        led_p10_yel.Value = False

        ' Processes pending window messages so the cleared indicators can repaint before the load
        ' handler returns. DoEvents can also dispatch other queued events, such as clicks or check
        ' box changes. Those handlers may run here, after stop_reading and all indicators have
        ' been reset.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Fires each time chk_a1_blu.Checked changes, whether the user clicks the box or code sets
    ''' Checked, so setting the box from code also produces a write_data call. Assigning Checked the
    ''' value it already has raises no event and sends nothing.
    ''' </summary>
    Private Sub chk_a1_blu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_a1_blu.CheckedChanged
        ' Only two outcomes exist: True sends "on" and anything else falls to the Else branch and
        ' sends "off". For example, ticking the box calls write_data("A", 1, "blu", "on"), and
        ' clearing it calls write_data("A", 1, "blu", "off").
        If chk_a1_blu.Checked = True Then
            ' The arguments are row letter, position, colour and requested state. The row letter
            ' is passed in uppercase even though the control name uses lowercase. The colour is
            ' passed as the short string "blu", matching the suffix of the control name.
            write_data("A", 1, "blu", "on")
        Else
            write_data("A", 1, "blu", "off")
        End If
    End Sub

    ''' <summary>
    ''' Same mapping as the position 1 handler, with position 2: ticking sends write_data("A", 2,
    ''' "blu", "on") and clearing sends "off". The position is hard-coded in three places: the
    ''' Handles clause, the control that is tested, and both write_data calls. Reusing this handler
    ''' for another box means changing all three together.
    ''' </summary>
    Private Sub chk_a2_blu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_a2_blu.CheckedChanged
        If chk_a2_blu.Checked = True Then
            write_data("A", 2, "blu", "on")
        Else
            write_data("A", 2, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' Position 3 of row A, blue. Because each box has its own handler, each call carries exactly
    ''' one position. Toggling boxes 1 and 3 produces two separate write_data calls, one per box, in
    ''' the order the changes happen.
    ''' </summary>
    Private Sub chk_a3_blu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_a3_blu.CheckedChanged
        If chk_a3_blu.Checked = True Then
            write_data("A", 3, "blu", "on")
        Else
            write_data("A", 3, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' Position 4 of row A, blue. As in the other handlers, any state other than checked is
    ''' reported as "off". The handler sends one call per change without looking at what was sent
    ''' before.
    ''' </summary>
    Private Sub chk_a4_blu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_a4_blu.CheckedChanged
        If chk_a4_blu.Checked = True Then
            write_data("A", 4, "blu", "on")
        Else
            write_data("A", 4, "blu", "off")
        End If
    End Sub

End Class
