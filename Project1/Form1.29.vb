Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Handles wires this method to chk_a5_blu by its name. If the checkbox is renamed or removed
	''' in the designer, this position stops sending commands. CheckedChanged fires on every change
	''' to Checked, whether from a click or from code. Setting a box programmatically, including
	''' during form setup, therefore sends a command to the device too. Setting Checked to the value
	''' it already holds raises no event and sends nothing.
	''' </summary>
	Private Sub chk_a5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_a5_blu.CheckedChanged
        ' Checked is read after the change, so the command always matches what the box now shows:
        ' checked sends "on", cleared sends "off". One change produces exactly one write_data
        ' call.
        If chk_a5_blu.Checked Then
            ' The arguments are row letter, column number, channel and state. The row letter is
            ' uppercase even though the control name is lowercase. The column is an Integer taken
            ' from the number in the name, so chk_a5_blu maps to ("A", 5, "blu", ...).
            Call write_data("A", 5, "blu", "on")
        Else
            ' Only the last argument differs from the "on" branch. When a position or channel is
            ' edited, both branches must be changed together, or on and off go to different
            ' places.
            Call write_data("A", 5, "blu", "off")
        End If

	End Sub
	''' <summary>
	''' The handler reads chk_a6_blu directly rather than casting eventSender. If another control
	''' were added to this Handles list, that control's changes would still send the state of A6 and
	''' target A6.
	''' </summary>
	Private Sub chk_a6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_a6_blu.CheckedChanged
        ' Toggling twice in quick succession calls write_data twice, "on" then "off". Nothing here
        ' merges or skips repeated changes.
        If chk_a6_blu.Checked Then
            ' If write_data sets Checked on any box in this grid, that box's handler runs inside
            ' this call, before this one returns.
            Call write_data("A", 6, "blu", "on")
        Else
            ' The Else arm runs whenever Checked is False after the change. For a CheckBox that
            ' means the Unchecked state alone, so clearing chk_a6_blu by mouse, keyboard or code
            ' is the only way to reach this "off" call.
            Call write_data("A", 6, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Handles works here only because chk_a7_blu is a WithEvents field of Form1. If code later
	''' assigns a different CheckBox to that field, the handler moves to the new control and stops
	''' hearing the old one. Assigning Nothing disconnects it, and no further commands are sent for
	''' A7.
	''' </summary>
	Private Sub chk_a7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_a7_blu.CheckedChanged
        ' Checked is True for CheckState.Checked and also for CheckState.Indeterminate. If
        ' ThreeState is turned on, moving between those two states leaves Checked True, so
        ' CheckedChanged is not raised and no call goes out. Only a change to or from Unchecked
        ' reaches this test.
        If chk_a7_blu.Checked Then
            ' The Call keyword is optional in VB and does not change which arguments are passed.
            ' If write_data is a Function, Call runs it and discards the value it returns, so no
            ' result ever reaches this handler.
            Call write_data("A", 7, "blu", "on")
        Else
            Call write_data("A", 7, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' The handler runs on the form's UI thread while CheckedChanged is being raised. write_data
	''' therefore runs synchronously on that thread as well. Until it returns, the form neither
	''' repaints nor handles the next click or key press.
	''' </summary>
	Private Sub chk_a8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_a8_blu.CheckedChanged
        ' Worked case for A8: a click that clears the box makes Checked False, the test fails, and
        ' the Else arm sends ("A", 8, "blu", "off"). A second click sets Checked True and sends
        ' ("A", 8, "blu", "on").
        If chk_a8_blu.Checked Then
            Call write_data("A", 8, "blu", "on")
        Else
            Call write_data("A", 8, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' No exception is caught here. If write_data throws, the exception leaves the CheckedChanged
	''' event while chk_a9_blu already shows its new state, because Checked is updated before the
	''' event is raised.
	''' </summary>
	Private Sub chk_a9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_a9_blu.CheckedChanged
        If chk_a9_blu.Checked Then
            Call write_data("A", 9, "blu", "on")
        Else
            Call write_data("A", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Column 10 is passed as the Integer 10, the only two-digit column. chk_a10_blu maps to ("A",
	''' 10).
	''' </summary>
	Private Sub chk_a10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_a10_blu.CheckedChanged
        ' The text of the control name plays no part in the value sent at run time. Only the
        ' literals in the two calls decide the position, so both must say 10 for this box to
        ' address column 10.
        If chk_a10_blu.Checked Then
            Call write_data("A", 10, "blu", "on")
        Else
            Call write_data("A", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row B starts a new letter at column 1. chk_b1_blu maps to ("B", 1). Each row runs columns 1
	''' to 10 in order, and the letter advances one step per row.
	''' </summary>
	Private Sub chk_b1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_b1_blu.CheckedChanged
        ' The same rules hold for every handler below. The position is fixed by the literals in
        ' the call, not by the control's place on the form, so moving a checkbox in the layout
        ' does not change which position it switches.
        If chk_b1_blu.Checked Then
            Call write_data("B", 1, "blu", "on")
        Else
            ' Clearing chk_b1_blu sends ("B", 1, "blu", "off") whatever was sent for that position
            ' before. The handler keeps no record of earlier calls and compares against none, so
            ' repeated on/off cycles each produce a fresh call.
            Call write_data("B", 1, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' A focused checkbox also toggles with the space bar. That changes Checked in the same way a
	''' mouse click does, so keyboard use sends one call per press through this same handler.
	''' </summary>
	Private Sub chk_b2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_b2_blu.CheckedChanged
        If chk_b2_blu.Checked Then
            Call write_data("B", 2, "blu", "on")
        Else
            Call write_data("B", 2, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' If AutoCheck is set to False on this box, clicks and key presses no longer change Checked,
	''' so this handler is not raised by the user. Only code that assigns Checked would then send a
	''' command for B3.
	''' </summary>
	Private Sub chk_b3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_b3_blu.CheckedChanged
        If chk_b3_blu.Checked Then
            Call write_data("B", 3, "blu", "on")
        Else
            Call write_data("B", 3, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Setting Enabled to False stops the user from toggling the box, but code that assigns Checked
	''' still raises CheckedChanged. This handler then still runs and sends a command. The same
	''' holds while the box is hidden.
	''' </summary>
	Private Sub chk_b4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_b4_blu.CheckedChanged
        If chk_b4_blu.Checked Then
            Call write_data("B", 4, "blu", "on")
        Else
            Call write_data("B", 4, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row letters can be checked against their row number: Asc("B") is 66 and Asc("A") is 65, so B
	''' is row 66 − 65 + 1 = 2. The handlers never compute this; they pass the letter as a literal.
	''' </summary>
	Private Sub chk_b5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_b5_blu.CheckedChanged
        If chk_b5_blu.Checked Then
            Call write_data("B", 5, "blu", "on")
        Else
            Call write_data("B", 5, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' A data binding on the Checked property counts as a change from code. When the bound source
	''' pushes a value that differs from the current one, this handler runs and sends the matching
	''' "on" or "off" for B6.
	''' </summary>
	Private Sub chk_b6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_b6_blu.CheckedChanged
        If chk_b6_blu.Checked Then
            Call write_data("B", 6, "blu", "on")
        Else
            Call write_data("B", 6, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' If write_data processes pending window messages while it runs, for example through
	''' Application.DoEvents, another click can raise a handler here before this call returns. That
	''' second handler's call then runs nested inside this one.
	''' </summary>
	Private Sub chk_b7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_b7_blu.CheckedChanged
        If chk_b7_blu.Checked Then
            Call write_data("B", 7, "blu", "on")
        Else
            Call write_data("B", 7, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' With Option Explicit On, the control name in this test must refer to a declared member. A
	''' mistyped name fails to compile instead of becoming an implicit Object variable, even though
	''' Option Strict Off relaxes type checks.
	''' </summary>
	Private Sub chk_b8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_b8_blu.CheckedChanged
        If chk_b8_blu.Checked Then
            Call write_data("B", 8, "blu", "on")
        Else
            Call write_data("B", 8, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Within this file each position appears in exactly two calls, both inside its own handler.
	''' Searching for "B", 9 therefore finds this handler's two lines and nothing else, which makes
	''' a quick check after editing.
	''' </summary>
	Private Sub chk_b9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_b9_blu.CheckedChanged
        If chk_b9_blu.Checked Then
            Call write_data("B", 9, "blu", "on")
        Else
            Call write_data("B", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' The last column of row B. chk_b10_blu maps to ("B", 10). The next handler moves to row C at
	''' column 1.
	''' </summary>
	Private Sub chk_b10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_b10_blu.CheckedChanged
        ' Worked sequence for B10: a click checks the box and sends "on"; code then sets Checked
        ' to True again, which raises nothing; a second click clears it and sends "off". Three
        ' actions, two changes, two calls.
        If chk_b10_blu.Checked Then
            Call write_data("B", 10, "blu", "on")
        Else
            Call write_data("B", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row C, column 1. chk_c1_blu maps to ("C", 1). The letter in the call and the letter in the
	''' control name must agree, or this box switches a different row than it is labelled for.
	''' </summary>
	Private Sub chk_c1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_c1_blu.CheckedChanged
        If chk_c1_blu.Checked Then
            Call write_data("C", 1, "blu", "on")
        Else
            Call write_data("C", 1, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Closing or disposing the form does not change Checked, so no handler runs then. A box left
	''' checked when the form closes sends no "off" for C2 on the way out.
	''' </summary>
	Private Sub chk_c2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_c2_blu.CheckedChanged
        If chk_c2_blu.Checked Then
            Call write_data("C", 2, "blu", "on")
        Else
            Call write_data("C", 2, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' C is row 3: Asc("C") is 67, and 67 − 65 + 1 = 3. Each handler for this row passes "C" in
	''' both of its branches.
	''' </summary>
	Private Sub chk_c3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_c3_blu.CheckedChanged
        If chk_c3_blu.Checked Then
            Call write_data("C", 3, "blu", "on")
        Else
            Call write_data("C", 3, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Code that clears every box in turn calls write_data once for each box whose state actually
	''' changes. If three boxes are checked, clearing all of them sends exactly three "off" calls,
	''' and boxes already clear send none.
	''' </summary>
	Private Sub chk_c4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_c4_blu.CheckedChanged
        If chk_c4_blu.Checked Then
            Call write_data("C", 4, "blu", "on")
        Else
            Call write_data("C", 4, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Clicking the caption beside the square also toggles a CheckBox, since the text lies inside
	''' the control's bounds. That raises this event exactly as clicking the square does.
	''' </summary>
	Private Sub chk_c5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_c5_blu.CheckedChanged
        If chk_c5_blu.Checked Then
            Call write_data("C", 5, "blu", "on")
        Else
            Call write_data("C", 5, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' If the Handles clause is deleted, the method still compiles but nothing calls it. C6 then
	''' stops sending without any build error, so the clause must be kept whenever the signature
	''' line is edited.
	''' </summary>
	Private Sub chk_c6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_c6_blu.CheckedChanged
        If chk_c6_blu.Checked Then
            Call write_data("C", 6, "blu", "on")
        Else
            Call write_data("C", 6, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' All four arguments are literals. Even if write_data takes some parameters ByRef, a literal
	''' is passed as a temporary, so nothing write_data assigns can alter the values used for C7 on
	''' the next change.
	''' </summary>
	Private Sub chk_c7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_c7_blu.CheckedChanged
        If chk_c7_blu.Checked Then
            Call write_data("C", 7, "blu", "on")
        Else
            Call write_data("C", 7, "blu", "off")
        End If
	End Sub
	Private Sub chk_c8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_c8_blu.CheckedChanged
        If chk_c8_blu.Checked Then
            Call write_data("C", 8, "blu", "on")
        Else
            Call write_data("C", 8, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Worked case for C9 with ThreeState on: a click from Unchecked to Checked sends "on"; the
	''' next click to Indeterminate raises nothing; the third, back to Unchecked, makes Checked
	''' False and sends "off". Two calls for three clicks.
	''' </summary>
	Private Sub chk_c9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_c9_blu.CheckedChanged
        If chk_c9_blu.Checked Then
            Call write_data("C", 9, "blu", "on")
        Else
            Call write_data("C", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_c10_blu maps to ("C", 10). Column 10 closes each row before the letter advances.
	''' </summary>
	Private Sub chk_c10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_c10_blu.CheckedChanged
        If chk_c10_blu.Checked Then
            Call write_data("C", 10, "blu", "on")
        Else
            Call write_data("C", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row D, column 1. chk_d1_blu maps to ("D", 1). Every handler passes the channel literally as
	''' "blu", so this grid only ever addresses that channel.
	''' </summary>
	Private Sub chk_d1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_d1_blu.CheckedChanged
        ' D is row 4: Asc("D") is 68, and 68 − 65 + 1 = 4. D1 starts that row, and its columns run
        ' upward from 1 in the handlers that follow.
        If chk_d1_blu.Checked Then
            Call write_data("D", 1, "blu", "on")
        Else
            Call write_data("D", 1, "blu", "off")
        End If
	End Sub
	Private Sub chk_d2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_d2_blu.CheckedChanged
        ' VB identifiers ignore case, so chk_D2_blu and chk_d2_blu name the same control. String
        ' literals do not: "d" and "D" are different values, so the row letter in the call must
        ' stay uppercase to match the other handlers.
        If chk_d2_blu.Checked Then
            Call write_data("D", 2, "blu", "on")
        Else
            Call write_data("D", 2, "blu", "off")
        End If
	End Sub
	Private Sub chk_d3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_d3_blu.CheckedChanged
        If chk_d3_blu.Checked Then
            Call write_data("D", 3, "blu", "on")
        Else
            Call write_data("D", 3, "blu", "off")
        End If
	End Sub
	Private Sub chk_d4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_d4_blu.CheckedChanged
        If chk_d4_blu.Checked Then
            Call write_data("D", 4, "blu", "on")
        Else
            Call write_data("D", 4, "blu", "off")
        End If
	End Sub
	Private Sub chk_d5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_d5_blu.CheckedChanged
        If chk_d5_blu.Checked Then
            Call write_data("D", 5, "blu", "on")
        Else
            Call write_data("D", 5, "blu", "off")
        End If
	End Sub
	Private Sub chk_d6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_d6_blu.CheckedChanged
        If chk_d6_blu.Checked Then
            Call write_data("D", 6, "blu", "on")
        Else
            Call write_data("D", 6, "blu", "off")
        End If
	End Sub
	Private Sub chk_d7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_d7_blu.CheckedChanged
        If chk_d7_blu.Checked Then
            Call write_data("D", 7, "blu", "on")
        Else
            Call write_data("D", 7, "blu", "off")
        End If
	End Sub
	Private Sub chk_d8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_d8_blu.CheckedChanged
        ' Checked is read once, in this test. Whichever branch is chosen, write_data is called
        ' exactly once and the handler then returns, since no code follows the If.
        If chk_d8_blu.Checked Then
            Call write_data("D", 8, "blu", "on")
        Else
            Call write_data("D", 8, "blu", "off")
        End If
	End Sub
	Private Sub chk_d9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_d9_blu.CheckedChanged
        If chk_d9_blu.Checked Then
            Call write_data("D", 9, "blu", "on")
        Else
            Call write_data("D", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_d10_blu maps to ("D", 10).
	''' </summary>
	Private Sub chk_d10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_d10_blu.CheckedChanged
        If chk_d10_blu.Checked Then
            Call write_data("D", 10, "blu", "on")
        Else
            Call write_data("D", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row E, column 1. chk_e1_blu maps to ("E", 1). The state strings are exactly "on" and "off"
	''' in lowercase. Any other spelling would be passed through to write_data unchanged.
	''' </summary>
	Private Sub chk_e1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_e1_blu.CheckedChanged
        ' E is row 5: Asc("E") is 69, and 69 − 65 + 1 = 5.
        If chk_e1_blu.Checked Then
            Call write_data("E", 1, "blu", "on")
        Else
            Call write_data("E", 1, "blu", "off")
        End If
	End Sub
	Private Sub chk_e2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_e2_blu.CheckedChanged
        ' Neither parameter is read, so calling chk_e2_blu_CheckedChanged(Nothing, Nothing) from
        ' code also works. It sends the box's current state without changing the box and without
        ' raising any event.
        If chk_e2_blu.Checked Then
            Call write_data("E", 2, "blu", "on")
        Else
            Call write_data("E", 2, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Being Private does not affect event wiring, because Handles connects the method from inside
	''' the class. It only stops other classes from calling this handler directly.
	''' </summary>
	Private Sub chk_e3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_e3_blu.CheckedChanged
        If chk_e3_blu.Checked Then
            Call write_data("E", 3, "blu", "on")
        Else
            Call write_data("E", 3, "blu", "off")
        End If
	End Sub
	Private Sub chk_e4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_e4_blu.CheckedChanged
        If chk_e4_blu.Checked Then
            Call write_data("E", 4, "blu", "on")
        Else
            Call write_data("E", 4, "blu", "off")
        End If
	End Sub
	Private Sub chk_e5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_e5_blu.CheckedChanged
        If chk_e5_blu.Checked Then
            Call write_data("E", 5, "blu", "on")
        Else
            Call write_data("E", 5, "blu", "off")
        End If
	End Sub
	Private Sub chk_e6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_e6_blu.CheckedChanged
        ' If ThreeState is on and code sets CheckState straight from Unchecked to Indeterminate,
        ' Checked becomes True. CheckedChanged is raised and this handler sends "on", the same as
        ' a normal check.
        If chk_e6_blu.Checked Then
            Call write_data("E", 6, "blu", "on")
        Else
            Call write_data("E", 6, "blu", "off")
        End If
	End Sub
	Private Sub chk_e7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_e7_blu.CheckedChanged
        If chk_e7_blu.Checked Then
            Call write_data("E", 7, "blu", "on")
        Else
            Call write_data("E", 7, "blu", "off")
        End If
	End Sub
	Private Sub chk_e8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_e8_blu.CheckedChanged
        If chk_e8_blu.Checked Then
            Call write_data("E", 8, "blu", "on")
        Else
            Call write_data("E", 8, "blu", "off")
        End If
	End Sub
	Private Sub chk_e9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_e9_blu.CheckedChanged
        If chk_e9_blu.Checked Then
            Call write_data("E", 9, "blu", "on")
        Else
            Call write_data("E", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_e10_blu maps to ("E", 10).
	''' </summary>
	Private Sub chk_e10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_e10_blu.CheckedChanged
        If chk_e10_blu.Checked Then
            Call write_data("E", 10, "blu", "on")
        Else
            Call write_data("E", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row F, column 1. chk_f1_blu maps to ("F", 1). Copying a handler to add a position means
	''' changing the Handles target, the Checked read and both calls. Missing any one of them sends
	''' the wrong position or state.
	''' </summary>
	Private Sub chk_f1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_f1_blu.CheckedChanged
        ' F is row 6: Asc("F") is 70, and 70 − 65 + 1 = 6.
        If chk_f1_blu.Checked Then
            Call write_data("F", 1, "blu", "on")
        Else
            Call write_data("F", 1, "blu", "off")
        End If
	End Sub
	Private Sub chk_f2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_f2_blu.CheckedChanged
        If chk_f2_blu.Checked Then
            Call write_data("F", 2, "blu", "on")
        Else
            Call write_data("F", 2, "blu", "off")
        End If
	End Sub
	Private Sub chk_f3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_f3_blu.CheckedChanged
        ' Arguments are positional, so their order must match write_data's own parameters. If the
        ' column parameter is numeric, passing "on" in that place would still compile under Option
        ' Strict Off and fail only at run time, when the string cannot be converted.
        If chk_f3_blu.Checked Then
            Call write_data("F", 3, "blu", "on")
        Else
            Call write_data("F", 3, "blu", "off")
        End If
	End Sub
	Private Sub chk_f4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_f4_blu.CheckedChanged
        If chk_f4_blu.Checked Then
            Call write_data("F", 4, "blu", "on")
        Else
            Call write_data("F", 4, "blu", "off")
        End If
	End Sub
	Private Sub chk_f5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_f5_blu.CheckedChanged
        If chk_f5_blu.Checked Then
            Call write_data("F", 5, "blu", "on")
        Else
            Call write_data("F", 5, "blu", "off")
        End If
	End Sub
	Private Sub chk_f6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_f6_blu.CheckedChanged
        If chk_f6_blu.Checked Then
            Call write_data("F", 6, "blu", "on")
        Else
            Call write_data("F", 6, "blu", "off")
        End If
	End Sub
	Private Sub chk_f7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_f7_blu.CheckedChanged
        If chk_f7_blu.Checked Then
            Call write_data("F", 7, "blu", "on")
        Else
            Call write_data("F", 7, "blu", "off")
        End If
	End Sub
	Private Sub chk_f8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_f8_blu.CheckedChanged
        If chk_f8_blu.Checked Then
            Call write_data("F", 8, "blu", "on")
        Else
            Call write_data("F", 8, "blu", "off")
        End If
	End Sub
	Private Sub chk_f9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_f9_blu.CheckedChanged
        If chk_f9_blu.Checked Then
            Call write_data("F", 9, "blu", "on")
        Else
            Call write_data("F", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_f10_blu maps to ("F", 10).
	''' </summary>
	Private Sub chk_f10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_f10_blu.CheckedChanged
        If chk_f10_blu.Checked Then
            Call write_data("F", 10, "blu", "on")
        Else
            Call write_data("F", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row G, column 1. chk_g1_blu maps to ("G", 1). Under Option Strict Off the column literal is
	''' not checked against write_data's parameter type at compile time.
	''' </summary>
	Private Sub chk_g1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_g1_blu.CheckedChanged
        ' G is row 7: Asc("G") is 71, and 71 − 65 + 1 = 7.
        If chk_g1_blu.Checked Then
            Call write_data("G", 1, "blu", "on")
        Else
            Call write_data("G", 1, "blu", "off")
        End If
	End Sub
	Private Sub chk_g2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_g2_blu.CheckedChanged
        ' Assigning CheckState instead of Checked also raises CheckedChanged whenever the move is
        ' to or from Unchecked. Code that sets CheckState for G2 therefore sends a command in the
        ' same way.
        If chk_g2_blu.Checked Then
            Call write_data("G", 2, "blu", "on")
        Else
            Call write_data("G", 2, "blu", "off")
        End If
	End Sub
	Private Sub chk_g3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_g3_blu.CheckedChanged
        ' With Appearance set to Button the box is drawn as a toggle button, but Checked and
        ' CheckedChanged behave the same. A press still reaches this handler and sends one call.
        If chk_g3_blu.Checked Then
            Call write_data("G", 3, "blu", "on")
        Else
            Call write_data("G", 3, "blu", "off")
        End If
	End Sub
	Private Sub chk_g4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_g4_blu.CheckedChanged
        ' The parameter names can be changed freely. VB's relaxed delegate rules would also accept
        ' this method with no parameters at all, since neither one is used in the body.
        If chk_g4_blu.Checked Then
            Call write_data("G", 4, "blu", "on")
        Else
            Call write_data("G", 4, "blu", "off")
        End If
	End Sub
	Private Sub chk_g5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_g5_blu.CheckedChanged
        If chk_g5_blu.Checked Then
            Call write_data("G", 5, "blu", "on")
        Else
            Call write_data("G", 5, "blu", "off")
        End If
	End Sub
	Private Sub chk_g6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_g6_blu.CheckedChanged
        If chk_g6_blu.Checked Then
            Call write_data("G", 6, "blu", "on")
        Else
            Call write_data("G", 6, "blu", "off")
        End If
	End Sub
	Private Sub chk_g7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_g7_blu.CheckedChanged
        If chk_g7_blu.Checked Then
            Call write_data("G", 7, "blu", "on")
        Else
            Call write_data("G", 7, "blu", "off")
        End If
	End Sub
	Private Sub chk_g8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_g8_blu.CheckedChanged
        If chk_g8_blu.Checked Then
            Call write_data("G", 8, "blu", "on")
        Else
            Call write_data("G", 8, "blu", "off")
        End If
	End Sub
	Private Sub chk_g9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_g9_blu.CheckedChanged
        If chk_g9_blu.Checked Then
            Call write_data("G", 9, "blu", "on")
        Else
            Call write_data("G", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_g10_blu maps to ("G", 10).
	''' </summary>
	Private Sub chk_g10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_g10_blu.CheckedChanged
        If chk_g10_blu.Checked Then
            Call write_data("G", 10, "blu", "on")
        Else
            Call write_data("G", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row H, column 1. chk_h1_blu maps to ("H", 1). As in every row, the handler sends only this
	''' one position. Checking several boxes sends one command each, in the order the changes
	''' happen.
	''' </summary>
	Private Sub chk_h1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_h1_blu.CheckedChanged
        ' H is row 8: Asc("H") is 72, and 72 − 65 + 1 = 8.
        If chk_h1_blu.Checked Then
            Call write_data("H", 1, "blu", "on")
        Else
            Call write_data("H", 1, "blu", "off")
        End If
	End Sub
	Private Sub chk_h2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_h2_blu.CheckedChanged
        If chk_h2_blu.Checked Then
            Call write_data("H", 2, "blu", "on")
        Else
            Call write_data("H", 2, "blu", "off")
        End If
	End Sub
	Private Sub chk_h3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_h3_blu.CheckedChanged
        ' When write_data is slow, further clicks wait in the window message queue. Each is
        ' handled only after the previous handler returns, so in the absence of message pumping
        ' the calls run one after another, never side by side.
        If chk_h3_blu.Checked Then
            Call write_data("H", 3, "blu", "on")
        Else
            Call write_data("H", 3, "blu", "off")
        End If
	End Sub
	Private Sub chk_h4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_h4_blu.CheckedChanged
        If chk_h4_blu.Checked Then
            Call write_data("H", 4, "blu", "on")
        Else
            Call write_data("H", 4, "blu", "off")
        End If
	End Sub
	Private Sub chk_h5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_h5_blu.CheckedChanged
        If chk_h5_blu.Checked Then
            Call write_data("H", 5, "blu", "on")
        Else
            Call write_data("H", 5, "blu", "off")
        End If
	End Sub
	Private Sub chk_h6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_h6_blu.CheckedChanged
        If chk_h6_blu.Checked Then
            Call write_data("H", 6, "blu", "on")
        Else
            Call write_data("H", 6, "blu", "off")
        End If
	End Sub
	Private Sub chk_h7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_h7_blu.CheckedChanged
        If chk_h7_blu.Checked Then
            Call write_data("H", 7, "blu", "on")
        Else
            Call write_data("H", 7, "blu", "off")
        End If
	End Sub
	Private Sub chk_h8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_h8_blu.CheckedChanged
        If chk_h8_blu.Checked Then
            Call write_data("H", 8, "blu", "on")
        Else
            Call write_data("H", 8, "blu", "off")
        End If
	End Sub
	Private Sub chk_h9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_h9_blu.CheckedChanged
        If chk_h9_blu.Checked Then
            Call write_data("H", 9, "blu", "on")
        Else
            Call write_data("H", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_h10_blu maps to ("H", 10).
	''' </summary>
	Private Sub chk_h10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_h10_blu.CheckedChanged
        If chk_h10_blu.Checked Then
            Call write_data("H", 10, "blu", "on")
        Else
            Call write_data("H", 10, "blu", "off")
        End If
	End Sub
	Private Sub chk_i1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_i1_blu.CheckedChanged
        If chk_i1_blu.Checked Then
            Call write_data("I", 1, "blu", "on")
        Else
            Call write_data("I", 1, "blu", "off")
        End If
	End Sub
	Private Sub chk_i2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_i2_blu.CheckedChanged
        If chk_i2_blu.Checked Then
            Call write_data("I", 2, "blu", "on")
        Else
            Call write_data("I", 2, "blu", "off")
        End If
	End Sub
	Private Sub chk_i3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_i3_blu.CheckedChanged
        If chk_i3_blu.Checked Then
            Call write_data("I", 3, "blu", "on")
        Else
            Call write_data("I", 3, "blu", "off")
        End If
	End Sub
	Private Sub chk_i4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_i4_blu.CheckedChanged
        If chk_i4_blu.Checked Then
            Call write_data("I", 4, "blu", "on")
        Else
            Call write_data("I", 4, "blu", "off")
        End If
	End Sub
	Private Sub chk_i5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_i5_blu.CheckedChanged
        If chk_i5_blu.Checked Then
            Call write_data("I", 5, "blu", "on")
        Else
            Call write_data("I", 5, "blu", "off")
        End If
	End Sub
	Private Sub chk_i6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_i6_blu.CheckedChanged
        If chk_i6_blu.Checked Then
            Call write_data("I", 6, "blu", "on")
        Else
            Call write_data("I", 6, "blu", "off")
        End If
	End Sub
	Private Sub chk_i7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_i7_blu.CheckedChanged
        If chk_i7_blu.Checked Then
            Call write_data("I", 7, "blu", "on")
        Else
            Call write_data("I", 7, "blu", "off")
        End If
	End Sub
	Private Sub chk_i8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_i8_blu.CheckedChanged
        If chk_i8_blu.Checked Then
            Call write_data("I", 8, "blu", "on")
        Else
            Call write_data("I", 8, "blu", "off")
        End If
	End Sub
	Private Sub chk_i9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_i9_blu.CheckedChanged
        If chk_i9_blu.Checked Then
            Call write_data("I", 9, "blu", "on")
        Else
            Call write_data("I", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_i10_blu maps to ("I", 10).
	''' </summary>
	Private Sub chk_i10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_i10_blu.CheckedChanged
        If chk_i10_blu.Checked Then
            Call write_data("I", 10, "blu", "on")
        Else
            Call write_data("I", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row J, column 1. chk_j1_blu maps to ("J", 1). Row letters follow the alphabet without gaps,
	''' so J is the tenth row.
	''' </summary>
	Private Sub chk_j1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_j1_blu.CheckedChanged
        If chk_j1_blu.Checked Then
            Call write_data("J", 1, "blu", "on")
        Else
            Call write_data("J", 1, "blu", "off")
        End If
	End Sub
	Private Sub chk_j2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_j2_blu.CheckedChanged
        ' The event carries plain EventArgs, which has no Cancel property. Once Checked has
        ' changed, nothing can stop this call; reverting requires changing Checked back, which
        ' raises the event again.
        If chk_j2_blu.Checked Then
            Call write_data("J", 2, "blu", "on")
        Else
            Call write_data("J", 2, "blu", "off")
        End If
	End Sub
	Private Sub chk_j3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_j3_blu.CheckedChanged
        If chk_j3_blu.Checked Then
            Call write_data("J", 3, "blu", "on")
        Else
            Call write_data("J", 3, "blu", "off")
        End If
	End Sub
	Private Sub chk_j4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_j4_blu.CheckedChanged
        If chk_j4_blu.Checked Then
            Call write_data("J", 4, "blu", "on")
        Else
            Call write_data("J", 4, "blu", "off")
        End If
	End Sub
	Private Sub chk_j5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_j5_blu.CheckedChanged
        If chk_j5_blu.Checked Then
            Call write_data("J", 5, "blu", "on")
        Else
            Call write_data("J", 5, "blu", "off")
        End If
	End Sub
	Private Sub chk_j6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_j6_blu.CheckedChanged
        If chk_j6_blu.Checked Then
            Call write_data("J", 6, "blu", "on")
        Else
            Call write_data("J", 6, "blu", "off")
        End If
	End Sub
	Private Sub chk_j7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_j7_blu.CheckedChanged
        If chk_j7_blu.Checked Then
            Call write_data("J", 7, "blu", "on")
        Else
            Call write_data("J", 7, "blu", "off")
        End If
	End Sub
	Private Sub chk_j8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_j8_blu.CheckedChanged
        If chk_j8_blu.Checked Then
            Call write_data("J", 8, "blu", "on")
        Else
            Call write_data("J", 8, "blu", "off")
        End If
	End Sub
	Private Sub chk_j9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_j9_blu.CheckedChanged
        If chk_j9_blu.Checked Then
            Call write_data("J", 9, "blu", "on")
        Else
            Call write_data("J", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_j10_blu maps to ("J", 10).
	''' </summary>
	Private Sub chk_j10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_j10_blu.CheckedChanged
        If chk_j10_blu.Checked Then
            Call write_data("J", 10, "blu", "on")
        Else
            Call write_data("J", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row K, column 1. chk_k1_blu maps to ("K", 1). The form keeps no separate record of the
	''' grid's state. The checkboxes themselves are the only copy on this side.
	''' </summary>
	Private Sub chk_k1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_k1_blu.CheckedChanged
        ' K is row 11: Asc("K") is 75, and 75 − 65 + 1 = 11.
        If chk_k1_blu.Checked Then
            Call write_data("K", 1, "blu", "on")
        Else
            Call write_data("K", 1, "blu", "off")
        End If
	End Sub
	Private Sub chk_k2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_k2_blu.CheckedChanged
        ' Undoing a change to K2 means setting Checked to its earlier value. That raises this
        ' event again and sends the opposite state, so an undo always costs one more call.
        If chk_k2_blu.Checked Then
            Call write_data("K", 2, "blu", "on")
        Else
            Call write_data("K", 2, "blu", "off")
        End If
	End Sub
	Private Sub chk_k3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_k3_blu.CheckedChanged
        ' Calls happen only through these handlers and only on changes. A form whose boxes start
        ' clear and are never touched makes no write_data calls from this grid.
        If chk_k3_blu.Checked Then
            Call write_data("K", 3, "blu", "on")
        Else
            Call write_data("K", 3, "blu", "off")
        End If
	End Sub
	Private Sub chk_k4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_k4_blu.CheckedChanged
        If chk_k4_blu.Checked Then
            Call write_data("K", 4, "blu", "on")
        Else
            Call write_data("K", 4, "blu", "off")
        End If
	End Sub
	Private Sub chk_k5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_k5_blu.CheckedChanged
        If chk_k5_blu.Checked Then
            Call write_data("K", 5, "blu", "on")
        Else
            Call write_data("K", 5, "blu", "off")
        End If
	End Sub
	Private Sub chk_k6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_k6_blu.CheckedChanged
        If chk_k6_blu.Checked Then
            Call write_data("K", 6, "blu", "on")
        Else
            Call write_data("K", 6, "blu", "off")
        End If
	End Sub
	Private Sub chk_k7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_k7_blu.CheckedChanged
        If chk_k7_blu.Checked Then
            Call write_data("K", 7, "blu", "on")
        Else
            Call write_data("K", 7, "blu", "off")
        End If
	End Sub
	Private Sub chk_k8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_k8_blu.CheckedChanged
        If chk_k8_blu.Checked Then
            Call write_data("K", 8, "blu", "on")
        Else
            Call write_data("K", 8, "blu", "off")
        End If
	End Sub
	Private Sub chk_k9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_k9_blu.CheckedChanged
        If chk_k9_blu.Checked Then
            Call write_data("K", 9, "blu", "on")
        Else
            Call write_data("K", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_k10_blu maps to ("K", 10).
	''' </summary>
	Private Sub chk_k10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_k10_blu.CheckedChanged
        If chk_k10_blu.Checked Then
            Call write_data("K", 10, "blu", "on")
        Else
            Call write_data("K", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row L, column 1. chk_l1_blu maps to ("L", 1). The lowercase l in the control name is easy to
	''' misread as the digit 1, so check the call's letter when editing.
	''' </summary>
	Private Sub chk_l1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_l1_blu.CheckedChanged
        ' L is row 12: Asc("L") is 76, and 76 − 65 + 1 = 12.
        If chk_l1_blu.Checked Then
            Call write_data("L", 1, "blu", "on")
        Else
            Call write_data("L", 1, "blu", "off")
        End If
	End Sub
	Private Sub chk_l2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_l2_blu.CheckedChanged
        If chk_l2_blu.Checked Then
            Call write_data("L", 2, "blu", "on")
        Else
            Call write_data("L", 2, "blu", "off")
        End If
	End Sub
	Private Sub chk_l3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_l3_blu.CheckedChanged
        ' The caption the user sees comes from the control's Text and plays no part here.
        ' Relabelling the box on the form does not change the position it sends.
        If chk_l3_blu.Checked Then
            Call write_data("L", 3, "blu", "on")
        Else
            Call write_data("L", 3, "blu", "off")
        End If
	End Sub
	Private Sub chk_l4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_l4_blu.CheckedChanged
        If chk_l4_blu.Checked Then
            Call write_data("L", 4, "blu", "on")
        Else
            Call write_data("L", 4, "blu", "off")
        End If
	End Sub
	Private Sub chk_l5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_l5_blu.CheckedChanged
        If chk_l5_blu.Checked Then
            Call write_data("L", 5, "blu", "on")
        Else
            Call write_data("L", 5, "blu", "off")
        End If
	End Sub
	Private Sub chk_l6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_l6_blu.CheckedChanged
        If chk_l6_blu.Checked Then
            Call write_data("L", 6, "blu", "on")
        Else
            Call write_data("L", 6, "blu", "off")
        End If
	End Sub
	Private Sub chk_l7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_l7_blu.CheckedChanged
        If chk_l7_blu.Checked Then
            Call write_data("L", 7, "blu", "on")
        Else
            Call write_data("L", 7, "blu", "off")
        End If
	End Sub
	Private Sub chk_l8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_l8_blu.CheckedChanged
        If chk_l8_blu.Checked Then
            Call write_data("L", 8, "blu", "on")
        Else
            Call write_data("L", 8, "blu", "off")
        End If
	End Sub
	Private Sub chk_l9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_l9_blu.CheckedChanged
        If chk_l9_blu.Checked Then
            Call write_data("L", 9, "blu", "on")
        Else
            Call write_data("L", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_l10_blu maps to ("L", 10).
	''' </summary>
	Private Sub chk_l10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_l10_blu.CheckedChanged
        If chk_l10_blu.Checked Then
            Call write_data("L", 10, "blu", "on")
        Else
            Call write_data("L", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row M, column 1. chk_m1_blu maps to ("M", 1). No handler here checks the outcome of
	''' write_data. The box stays in its new state whatever the call does.
	''' </summary>
	Private Sub chk_m1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_m1_blu.CheckedChanged
        ' M is row 13: Asc("M") is 77, and 77 − 65 + 1 = 13.
        If chk_m1_blu.Checked Then
            Call write_data("M", 1, "blu", "on")
        Else
            Call write_data("M", 1, "blu", "off")
        End If
	End Sub
	Private Sub chk_m2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_m2_blu.CheckedChanged
        ' Checking all ten boxes of row M one after another sends ten calls, ("M", 1) through
        ' ("M", 10), each with "on", in the order the boxes were checked.
        If chk_m2_blu.Checked Then
            Call write_data("M", 2, "blu", "on")
        Else
            Call write_data("M", 2, "blu", "off")
        End If
	End Sub
	Private Sub chk_m3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_m3_blu.CheckedChanged
        If chk_m3_blu.Checked Then
            Call write_data("M", 3, "blu", "on")
        Else
            Call write_data("M", 3, "blu", "off")
        End If
	End Sub
	Private Sub chk_m4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_m4_blu.CheckedChanged
        If chk_m4_blu.Checked Then
            Call write_data("M", 4, "blu", "on")
        Else
            Call write_data("M", 4, "blu", "off")
        End If
	End Sub
	Private Sub chk_m5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_m5_blu.CheckedChanged
        If chk_m5_blu.Checked Then
            Call write_data("M", 5, "blu", "on")
        Else
            Call write_data("M", 5, "blu", "off")
        End If
	End Sub
	Private Sub chk_m6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_m6_blu.CheckedChanged
        If chk_m6_blu.Checked Then
            Call write_data("M", 6, "blu", "on")
        Else
            Call write_data("M", 6, "blu", "off")
        End If
	End Sub
	Private Sub chk_m7_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_m7_blu.CheckedChanged
        If chk_m7_blu.Checked Then
            Call write_data("M", 7, "blu", "on")
        Else
            Call write_data("M", 7, "blu", "off")
        End If
	End Sub
	Private Sub chk_m8_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_m8_blu.CheckedChanged
        If chk_m8_blu.Checked Then
            Call write_data("M", 8, "blu", "on")
        Else
            Call write_data("M", 8, "blu", "off")
        End If
	End Sub
	Private Sub chk_m9_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_m9_blu.CheckedChanged
        If chk_m9_blu.Checked Then
            Call write_data("M", 9, "blu", "on")
        Else
            Call write_data("M", 9, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_m10_blu maps to ("M", 10).
	''' </summary>
	Private Sub chk_m10_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_m10_blu.CheckedChanged
        If chk_m10_blu.Checked Then
            Call write_data("M", 10, "blu", "on")
        Else
            Call write_data("M", 10, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' Row N, column 1. chk_n1_blu maps to ("N", 1). The same pattern continues: uppercase row
	''' letter, Integer column, "blu", then "on" or "off".
	''' </summary>
	Private Sub chk_n1_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_n1_blu.CheckedChanged
        ' N is row 14: Asc("N") is 78, and 78 − 65 + 1 = 14.
        If chk_n1_blu.Checked Then
            Call write_data("N", 1, "blu", "on")
        Else
            Call write_data("N", 1, "blu", "off")
        End If
	End Sub
	Private Sub chk_n2_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_n2_blu.CheckedChanged
        ' The handler looks at no other box. Checking N2 while N1 is already checked sends only
        ' ("N", 2, "blu", "on"), and N1 is not sent again.
        If chk_n2_blu.Checked Then
            Call write_data("N", 2, "blu", "on")
        Else
            Call write_data("N", 2, "blu", "off")
        End If
	End Sub
	Private Sub chk_n3_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_n3_blu.CheckedChanged
        If chk_n3_blu.Checked Then
            Call write_data("N", 3, "blu", "on")
        Else
            Call write_data("N", 3, "blu", "off")
        End If
	End Sub
	Private Sub chk_n4_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_n4_blu.CheckedChanged
        If chk_n4_blu.Checked Then
            Call write_data("N", 4, "blu", "on")
        Else
            Call write_data("N", 4, "blu", "off")
        End If
	End Sub
	Private Sub chk_n5_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_n5_blu.CheckedChanged
        If chk_n5_blu.Checked Then
            Call write_data("N", 5, "blu", "on")
        Else
            Call write_data("N", 5, "blu", "off")
        End If
	End Sub
	''' <summary>
	''' chk_n6_blu maps to ("N", 6). As with every box, setting it from code sends the command just
	''' as a click does.
	''' </summary>
	Private Sub chk_n6_blu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk_n6_blu.CheckedChanged
        ' Worked case for N6: with the box clear, code sets Checked to True, CheckedChanged fires,
        ' the test passes and ("N", 6, "blu", "on") is sent. Setting True a second time sends
        ' nothing.
        If chk_n6_blu.Checked Then
            Call write_data("N", 6, "blu", "on")
        Else
            Call write_data("N", 6, "blu", "off")
        End If
	End Sub
End Class
