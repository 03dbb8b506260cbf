Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System
Imports System.IO.Ports
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Every handler in this form follows one pattern: read its own box, then pass grid letter, row
    ''' number, colour code and "on" or "off" to write_data. The handler tests the control named in
    ''' its Handles clause, not sender, so the letter and number written into both calls are tied to
    ''' that control only by hand. A box copied or renamed without editing both calls records its
    ''' change against a different position. WinForms raises CheckedChanged only when Checked really
    ''' changes, and it does so whether a user clicks or code assigns the property. Setting Checked
    ''' from code therefore also calls write_data for that position.
    ''' </summary>
    Private Sub chk_n7_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_n7_blu.CheckedChanged
        ' Checked is True for both the Checked and the Indeterminate value of CheckState. A box
        ' set up as three-state thus records "on" while indeterminate, and only a fully cleared
        ' box reaches the Else branch.
        If (chk_n7_blu.Checked = True) Then
            ' The arguments run in the order letter, row, colour, state. The letter is upper case
            ' although the control name is lower case, which matches every other call in this
            ' form. The colour is the three-letter code "blu" throughout this block of handlers.
            write_data("N", 7, "blu", "on")
        Else
            ' This call differs from the one above only in its last argument. Each change of the
            ' box therefore makes exactly one write_data call, never both.
            write_data("N", 7, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' The position sent is fixed by the literals "N" and 8, not read from the control's name at
    ''' run time. Renaming chk_n8_blu in code and designer together leaves what it writes unchanged,
    ''' while changing only the literals moves the record to another position.
    ''' </summary>
    Private Sub chk_n8_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_n8_blu.CheckedChanged
        If (chk_n8_blu.Checked = True) Then
            ' Worked case: a user ticks the cleared N 8 box and Checked goes from False to True.
            ' CheckedChanged fires once, the test is True, and this "on" call is the single call
            ' made for that click.
            write_data("N", 8, "blu", "on")
        Else
            write_data("N", 8, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' Comparing a Boolean with True gives the same result as testing Checked alone, and either way
    ''' each change of N 9 goes down exactly one of the two branches.
    ''' </summary>
    Private Sub chk_n9_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_n9_blu.CheckedChanged
        If (chk_n9_blu.Checked = True) Then
            write_data("N", 9, "blu", "on")
        Else
            ' Clearing N 9 after it was ticked reaches this branch. Two clicks on a box that
            ' starts cleared therefore give the calls "on" and then "off", in the order the clicks
            ' happened.
            write_data("N", 9, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' The control name carries "10" and the call passes the number 10, so a two-digit row needs no
    ''' special handling. Rows in each lettered group run from 1 up to 10 in these handlers.
    ''' </summary>
    Private Sub chk_n10_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_n10_blu.CheckedChanged
        ' The parentheses around the comparison are optional in Visual Basic and do not change how
        ' the test is evaluated.
        If (chk_n10_blu.Checked = True) Then
            write_data("N", 10, "blu", "on")
        Else
            ' Row 10 is the highest row passed for any letter in these handlers; the next handler
            ' goes back to row 1 under "O".
            write_data("N", 10, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' The letter changes to "O" here and row numbering starts again at 1. Both calls in a handler
    ''' must carry the same letter and row, because only the state string is meant to differ between
    ''' them.
    ''' </summary>
    Private Sub chk_o1_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_o1_blu.CheckedChanged
        ' Moving the box between the Checked and Indeterminate values of CheckState leaves Checked
        ' True, so CheckedChanged is not raised and neither call runs for O 1.
        If (chk_o1_blu.Checked = True) Then
            write_data("O", 1, "blu", "on")
        Else
            ' Going from Indeterminate straight to Unchecked does change Checked, from True to
            ' False, so that move ends in this "off" call.
            write_data("O", 1, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' Assigning Checked from code runs this handler exactly as a click does. For example,
    ''' chk_o2_blu.Checked = False while the box is ticked sends "off" for O 2.
    ''' </summary>
    Private Sub chk_o2_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_o2_blu.CheckedChanged
        ' Assigning the value Checked already holds raises no event, so setting an already cleared
        ' O 2 box to False again sends nothing at all.
        If (chk_o2_blu.Checked = True) Then
            write_data("O", 2, "blu", "on")
        Else
            write_data("O", 2, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' With AutoCheck set to False a click leaves Checked as it was, no event fires and no call is
    ''' made for O 3. Only code that assigns Checked or CheckState still reaches this handler.
    ''' </summary>
    Private Sub chk_o3_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_o3_blu.CheckedChanged
        If (chk_o3_blu.Checked = True) Then
            write_data("O", 3, "blu", "on")
        Else
            write_data("O", 3, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' A disabled box cannot be clicked, yet assigning its Checked property from code still raises
    ''' CheckedChanged and runs this test for O 4.
    ''' </summary>
    Private Sub chk_o4_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_o4_blu.CheckedChanged
        If (chk_o4_blu.Checked = True) Then
            write_data("O", 4, "blu", "on")
        Else
            ' Pressing Space while the box has focus toggles it like a mouse click, so keyboard
            ' use also reaches this "off" call for O 4.
            write_data("O", 4, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' Option Strict Off lets the literal 5 convert implicitly if write_data declares its row
    ''' parameter with another numeric type, so such a mismatch would compile without a cast in any
    ''' handler.
    ''' </summary>
    Private Sub chk_o5_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_o5_blu.CheckedChanged
        If (chk_o5_blu.Checked = True) Then
            write_data("O", 5, "blu", "on")
        Else
            write_data("O", 5, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' Handles binds this method to the WithEvents field chk_o6_blu. If that field is assigned a
    ''' different CheckBox, the binding moves to the new instance and changes to the old one no
    ''' longer reach here.
    ''' </summary>
    Private Sub chk_o6_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_o6_blu.CheckedChanged
        If (chk_o6_blu.Checked = True) Then
            write_data("O", 6, "blu", "on")
        Else
            write_data("O", 6, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' While that binding holds, sender refers to the same object as chk_o7_blu, so reading the
    ''' field gives the value of the box that raised the event.
    ''' </summary>
    Private Sub chk_o7_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_o7_blu.CheckedChanged
        If (chk_o7_blu.Checked = True) Then
            write_data("O", 7, "blu", "on")
        Else
            write_data("O", 7, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' If anything run during write_data assigned chk_o8_blu.Checked, this handler would start
    ''' again before the outer call returned, nesting a second call for O 8 inside the first.
    ''' </summary>
    Private Sub chk_o8_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_o8_blu.CheckedChanged
        If (chk_o8_blu.Checked = True) Then
            write_data("O", 8, "blu", "on")
        Else
            write_data("O", 8, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: tick, clear and tick again on O 9 produce three calls, with states "on", "off"
    ''' and "on" in that order.
    ''' </summary>
    Private Sub chk_o9_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_o9_blu.CheckedChanged
        If (chk_o9_blu.Checked = True) Then
            write_data("O", 9, "blu", "on")
        Else
            ' The event is raised only on a real change of Checked, so successive calls for O 9
            ' alternate between "on" and "off".
            write_data("O", 9, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' O 10 is the last O row; the P handlers after it keep the "blu" colour code and start again
    ''' at row 1.
    ''' </summary>
    Private Sub chk_o10_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_o10_blu.CheckedChanged
        If (chk_o10_blu.Checked = True) Then
            write_data("O", 10, "blu", "on")
        Else
            write_data("O", 10, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' The "P" group uses the same colour code as N and O. A handler's letter, row and colour
    ''' together name one position, so a duplicated handler with unchanged arguments would report
    ''' two boxes as the same one.
    ''' </summary>
    Private Sub chk_p1_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_p1_blu.CheckedChanged
        ' This call matches the O 1 call in row, colour and state, so the letter alone keeps the
        ' two positions apart.
        If (chk_p1_blu.Checked = True) Then
            write_data("P", 1, "blu", "on")
        Else
            write_data("P", 1, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' Both branches name P 2. Editing the digit in only one of them would send "on" to one
    ''' position and "off" to another from the same box.
    ''' </summary>
    Private Sub chk_p2_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_p2_blu.CheckedChanged
        If (chk_p2_blu.Checked = True) Then
            write_data("P", 2, "blu", "on")
        Else
            write_data("P", 2, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' The only value read here is chk_p3_blu.Checked, and the only effect is the call for P 3; the
    ''' handler itself sets no field of the form.
    ''' </summary>
    Private Sub chk_p3_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_p3_blu.CheckedChanged
        If (chk_p3_blu.Checked = True) Then
            write_data("P", 3, "blu", "on")
        Else
            write_data("P", 3, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' Handlers for different boxes run one after another on the UI thread. Code that ticks P 4 and
    ''' then P 5 therefore produces the P 4 call first and the P 5 call second.
    ''' </summary>
    Private Sub chk_p4_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_p4_blu.CheckedChanged
        If (chk_p4_blu.Checked = True) Then
            write_data("P", 4, "blu", "on")
        Else
            write_data("P", 4, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' The EventArgs passed with CheckedChanged carries no data, so the new state has to be read
    ''' back from the control, as the test here does for P 5.
    ''' </summary>
    Private Sub chk_p5_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_p5_blu.CheckedChanged
        If (chk_p5_blu.Checked = True) Then
            write_data("P", 5, "blu", "on")
        Else
            write_data("P", 5, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' The letter is a one-character String, not a Char literal such as "P"c, which keeps it the
    ''' same kind of value as the colour and state arguments.
    ''' </summary>
    Private Sub chk_p6_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_p6_blu.CheckedChanged
        If (chk_p6_blu.Checked = True) Then
            write_data("P", 6, "blu", "on")
        Else
            write_data("P", 6, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' With ThreeState set and AutoCheck on, clicks cycle Unchecked, Checked, Indeterminate,
    ''' Unchecked. For P 7 that gives "on", then no call, then "off".
    ''' </summary>
    Private Sub chk_p7_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_p7_blu.CheckedChanged
        If (chk_p7_blu.Checked = True) Then
            write_data("P", 7, "blu", "on")
        Else
            write_data("P", 7, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' The box's caption text plays no part here; a caption naming some other position would not
    ''' change the "P" and 8 sent by this handler.
    ''' </summary>
    Private Sub chk_p8_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_p8_blu.CheckedChanged
        If (chk_p8_blu.Checked = True) Then
            write_data("P", 8, "blu", "on")
        Else
            write_data("P", 8, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: code that sets chk_p9_blu.Checked = True on a cleared box sends "on" for P 9
    ''' before that assignment statement finishes.
    ''' </summary>
    Private Sub chk_p9_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_p9_blu.CheckedChanged
        If (chk_p9_blu.Checked = True) Then
            write_data("P", 9, "blu", "on")
        Else
            write_data("P", 9, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' This is the last handler passing "blu". The control's _blu suffix and the third argument
    ''' must agree, since nothing in the call checks one against the other.
    ''' </summary>
    Private Sub chk_p10_blu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_p10_blu.CheckedChanged
        ' The test for P 10 is the same as in every blue handler. The yellow handlers below reuse
        ' it, changing only the colour argument and the letters.
        If (chk_p10_blu.Checked = True) Then
            write_data("P", 10, "blu", "on")
        Else
            write_data("P", 10, "blu", "off")
        End If
    End Sub
    ''' <summary>
    ''' From here the colour code is "yel", matching the _yel suffix of each control name. The
    ''' letters restart at "A" with rows 1 to 10 as before, and the state strings stay "on" and
    ''' "off".
    ''' </summary>
    Private Sub chk_a1_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_a1_yel.CheckedChanged
        If (chk_a1_yel.Checked = True) Then
            ' The first "yel" call: a tick on chk_a1_yel sends "A", row 1 and "on".
            write_data("A", 1, "yel", "on")
        Else
            write_data("A", 1, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' In this file the blue handlers use the letters N, O and P and the yellow ones A to K, so no
    ''' letter is sent with both colour codes.
    ''' </summary>
    Private Sub chk_a2_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_a2_yel.CheckedChanged
        If (chk_a2_yel.Checked = True) Then
            write_data("A", 2, "yel", "on")
        Else
            write_data("A", 2, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Turning a copy of a blue handler into this one means changing the control in the Handles
    ''' clause and in the test, and the letter and colour in both calls.
    ''' </summary>
    Private Sub chk_a3_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_a3_yel.CheckedChanged
        If (chk_a3_yel.Checked = True) Then
            write_data("A", 3, "yel", "on")
        Else
            write_data("A", 3, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: clearing a ticked A 4 box takes the Else branch and makes one "off" call
    ''' carrying "A", 4 and "yel".
    ''' </summary>
    Private Sub chk_a4_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_a4_yel.CheckedChanged
        If (chk_a4_yel.Checked = True) Then
            write_data("A", 4, "yel", "on")
        Else
            write_data("A", 4, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' A loop that sets Checked on many boxes calls write_data once for each box whose value
    ''' actually changes. A box already in the target state, such as an A 5 already ticked when True
    ''' is assigned, adds no call.
    ''' </summary>
    Private Sub chk_a5_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_a5_yel.CheckedChanged
        If (chk_a5_yel.Checked = True) Then
            write_data("A", 5, "yel", "on")
        Else
            write_data("A", 5, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' The box may show as a plain check box or, with Appearance set to Button, as a toggle button.
    ''' Either way, the same CheckedChanged event drives this test for A 6.
    ''' </summary>
    Private Sub chk_a6_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_a6_yel.CheckedChanged
        If (chk_a6_yel.Checked = True) Then
            write_data("A", 6, "yel", "on")
        Else
            write_data("A", 6, "yel", "off")
        End If
    End Sub
    Private Sub chk_a7_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_a7_yel.CheckedChanged
        If (chk_a7_yel.Checked = True) Then
            ' Clicking the caption of chk_a7_yel toggles the box just as clicking the square does,
            ' so either click sends this "on" call for A 7.
            write_data("A", 7, "yel", "on")
        Else
            write_data("A", 7, "yel", "off")
        End If
    End Sub
    Private Sub chk_a8_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_a8_yel.CheckedChanged
        If (chk_a8_yel.Checked = True) Then
            write_data("A", 8, "yel", "on")
        Else
            write_data("A", 8, "yel", "off")
        End If
    End Sub
    Private Sub chk_a9_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_a9_yel.CheckedChanged
        If (chk_a9_yel.Checked = True) Then
            write_data("A", 9, "yel", "on")
        Else
            write_data("A", 9, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' A 10 ends the A group; the B handlers repeat rows 1 to 10 with the same "yel" colour code.
    ''' </summary>
    Private Sub chk_a10_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_a10_yel.CheckedChanged
        If (chk_a10_yel.Checked = True) Then
            write_data("A", 10, "yel", "on")
        Else
            write_data("A", 10, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' The Checked value has already changed by the time CheckedChanged runs. If write_data throws,
    ''' the exception leaves this handler, and the box keeps showing the new state even though the
    ''' call did not complete.
    ''' </summary>
    Private Sub chk_b1_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_b1_yel.CheckedChanged
        If (chk_b1_yel.Checked = True) Then
            write_data("B", 1, "yel", "on")
        Else
            write_data("B", 1, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Setting CheckState from code counts too. Changing chk_b2_yel.CheckState from Checked to
    ''' Unchecked changes Checked, raises CheckedChanged and sends "off" for B 2.
    ''' </summary>
    Private Sub chk_b2_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_b2_yel.CheckedChanged
        If (chk_b2_yel.Checked = True) Then
            write_data("B", 2, "yel", "on")
        Else
            write_data("B", 2, "yel", "off")
        End If
    End Sub
    Private Sub chk_b3_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_b3_yel.CheckedChanged
        If (chk_b3_yel.Checked = True) Then
            write_data("B", 3, "yel", "on")
        Else
            write_data("B", 3, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' The Handles clause names a single control, so no other box can route its change into the B 4
    ''' calls.
    ''' </summary>
    Private Sub chk_b4_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_b4_yel.CheckedChanged
        If (chk_b4_yel.Checked = True) Then
            write_data("B", 4, "yel", "on")
        Else
            write_data("B", 4, "yel", "off")
        End If
    End Sub
    Private Sub chk_b5_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_b5_yel.CheckedChanged
        If (chk_b5_yel.Checked = True) Then
            write_data("B", 5, "yel", "on")
        Else
            write_data("B", 5, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: B 6 starts cleared, code sets it True, and a user then clears it. write_data
    ''' receives "on" from the assignment and "off" from the click.
    ''' </summary>
    Private Sub chk_b6_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_b6_yel.CheckedChanged
        If (chk_b6_yel.Checked = True) Then
            write_data("B", 6, "yel", "on")
        Else
            write_data("B", 6, "yel", "off")
        End If
    End Sub
    Private Sub chk_b7_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_b7_yel.CheckedChanged
        If (chk_b7_yel.Checked = True) Then
            write_data("B", 7, "yel", "on")
        Else
            write_data("B", 7, "yel", "off")
        End If
    End Sub
    Private Sub chk_b8_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_b8_yel.CheckedChanged
        If (chk_b8_yel.Checked = True) Then
            write_data("B", 8, "yel", "on")
        Else
            write_data("B", 8, "yel", "off")
        End If
    End Sub
    Private Sub chk_b9_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_b9_yel.CheckedChanged
        If (chk_b9_yel.Checked = True) Then
            write_data("B", 9, "yel", "on")
        Else
            write_data("B", 9, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' B 10 closes the B group; the "C" handlers follow with rows 1 to 10.
    ''' </summary>
    Private Sub chk_b10_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_b10_yel.CheckedChanged
        If (chk_b10_yel.Checked = True) Then
            write_data("B", 10, "yel", "on")
        Else
            write_data("B", 10, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' write_data is called directly inside the event on the UI thread. The form cannot respond to
    ''' further clicks until the call returns, so each toggle is handled fully before the next one.
    ''' </summary>
    Private Sub chk_c1_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_c1_yel.CheckedChanged
        If (chk_c1_yel.Checked = True) Then
            write_data("C", 1, "yel", "on")
        Else
            write_data("C", 1, "yel", "off")
        End If
    End Sub
    Private Sub chk_c2_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_c2_yel.CheckedChanged
        If (chk_c2_yel.Checked = True) Then
            write_data("C", 2, "yel", "on")
        Else
            write_data("C", 2, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' The Boolean read in the test reaches write_data only as one of two fixed strings, so the C 3
    ''' state travels as the text "on" or "off".
    ''' </summary>
    Private Sub chk_c3_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_c3_yel.CheckedChanged
        If (chk_c3_yel.Checked = True) Then
            write_data("C", 3, "yel", "on")
        Else
            write_data("C", 3, "yel", "off")
        End If
    End Sub
    Private Sub chk_c4_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_c4_yel.CheckedChanged
        If (chk_c4_yel.Checked = True) Then
            write_data("C", 4, "yel", "on")
        Else
            write_data("C", 4, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Each call names all four values, so the handler needs nothing kept from an earlier event to
    ''' send a complete record for C 5.
    ''' </summary>
    Private Sub chk_c5_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_c5_yel.CheckedChanged
        If (chk_c5_yel.Checked = True) Then
            write_data("C", 5, "yel", "on")
        Else
            write_data("C", 5, "yel", "off")
        End If
    End Sub
    Private Sub chk_c6_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_c6_yel.CheckedChanged
        If (chk_c6_yel.Checked = True) Then
            write_data("C", 6, "yel", "on")
        Else
            write_data("C", 6, "yel", "off")
        End If
    End Sub
    Private Sub chk_c7_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_c7_yel.CheckedChanged
        If (chk_c7_yel.Checked = True) Then
            write_data("C", 7, "yel", "on")
        Else
            write_data("C", 7, "yel", "off")
        End If
    End Sub
    Private Sub chk_c8_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_c8_yel.CheckedChanged
        If (chk_c8_yel.Checked = True) Then
            write_data("C", 8, "yel", "on")
        Else
            write_data("C", 8, "yel", "off")
        End If
    End Sub
    Private Sub chk_c9_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_c9_yel.CheckedChanged
        If (chk_c9_yel.Checked = True) Then
            write_data("C", 9, "yel", "on")
        Else
            write_data("C", 9, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' C 10 ends the C group, and the D handlers that follow begin again at row 1.
    ''' </summary>
    Private Sub chk_c10_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_c10_yel.CheckedChanged
        If (chk_c10_yel.Checked = True) Then
            write_data("C", 10, "yel", "on")
        Else
            write_data("C", 10, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Toggling a box several times in a row produces one call per change, in the order the changes
    ''' happened. Nothing here merges or skips repeated changes, so the last call reflects the box's
    ''' final state.
    ''' </summary>
    Private Sub chk_d1_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_d1_yel.CheckedChanged
        If (chk_d1_yel.Checked = True) Then
            write_data("D", 1, "yel", "on")
        Else
            write_data("D", 1, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' The row is passed as a literal. Even if write_data changed its own row parameter, the next
    ''' call for D 2 would send 2 again.
    ''' </summary>
    Private Sub chk_d2_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_d2_yel.CheckedChanged
        If (chk_d2_yel.Checked = True) Then
            write_data("D", 2, "yel", "on")
        Else
            write_data("D", 2, "yel", "off")
        End If
    End Sub
    Private Sub chk_d3_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_d3_yel.CheckedChanged
        If (chk_d3_yel.Checked = True) Then
            write_data("D", 3, "yel", "on")
        Else
            write_data("D", 3, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: the D 4 box ticked by a user sends "on". If code then sets Checked = True, no
    ''' event fires and no second "on" follows.
    ''' </summary>
    Private Sub chk_d4_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_d4_yel.CheckedChanged
        If (chk_d4_yel.Checked = True) Then
            write_data("D", 4, "yel", "on")
        Else
            write_data("D", 4, "yel", "off")
        End If
    End Sub
    Private Sub chk_d5_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_d5_yel.CheckedChanged
        If (chk_d5_yel.Checked = True) Then
            write_data("D", 5, "yel", "on")
        Else
            write_data("D", 5, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' The code "yel" is passed exactly as written; nothing here turns it into a colour value
    ''' before the call.
    ''' </summary>
    Private Sub chk_d6_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_d6_yel.CheckedChanged
        If (chk_d6_yel.Checked = True) Then
            write_data("D", 6, "yel", "on")
        Else
            write_data("D", 6, "yel", "off")
        End If
    End Sub
    Private Sub chk_d7_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_d7_yel.CheckedChanged
        If (chk_d7_yel.Checked = True) Then
            write_data("D", 7, "yel", "on")
        Else
            write_data("D", 7, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Letter and row reach write_data as separate arguments, "D" and 8, rather than joined into
    ''' one string such as "D8".
    ''' </summary>
    Private Sub chk_d8_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_d8_yel.CheckedChanged
        If (chk_d8_yel.Checked = True) Then
            write_data("D", 8, "yel", "on")
        Else
            write_data("D", 8, "yel", "off")
        End If
    End Sub
    Private Sub chk_d9_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_d9_yel.CheckedChanged
        If (chk_d9_yel.Checked = True) Then
            write_data("D", 9, "yel", "on")
        Else
            write_data("D", 9, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' D 10 is the last D row; after it the letter moves on to E.
    ''' </summary>
    Private Sub chk_d10_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_d10_yel.CheckedChanged
        If (chk_d10_yel.Checked = True) Then
            write_data("D", 10, "yel", "on")
        Else
            write_data("D", 10, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' A Handles clause must name an existing WithEvents control. Renaming the box in the designer
    ''' without renaming it here stops the form compiling, rather than silently dropping the
    ''' handler.
    ''' </summary>
    Private Sub chk_e1_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_e1_yel.CheckedChanged
        If (chk_e1_yel.Checked = True) Then
            write_data("E", 1, "yel", "on")
        Else
            write_data("E", 1, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Moving from D to E changes only the letter. The control in the Handles clause and in the
    ''' test, and both calls, must all carry the same E 2 position.
    ''' </summary>
    Private Sub chk_e2_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_e2_yel.CheckedChanged
        If (chk_e2_yel.Checked = True) Then
            write_data("E", 2, "yel", "on")
        Else
            write_data("E", 2, "yel", "off")
        End If
    End Sub
    Private Sub chk_e3_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_e3_yel.CheckedChanged
        If (chk_e3_yel.Checked = True) Then
            write_data("E", 3, "yel", "on")
        Else
            write_data("E", 3, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: with ThreeState set, code moving E 4 from Checked to Indeterminate makes no
    ''' call, and a later move to Unchecked sends "off".
    ''' </summary>
    Private Sub chk_e4_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_e4_yel.CheckedChanged
        If (chk_e4_yel.Checked = True) Then
            write_data("E", 4, "yel", "on")
        Else
            write_data("E", 4, "yel", "off")
        End If
    End Sub
    Private Sub chk_e5_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_e5_yel.CheckedChanged
        If (chk_e5_yel.Checked = True) Then
            write_data("E", 5, "yel", "on")
        Else
            write_data("E", 5, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' No range check is made on the row; 6 passes to write_data as written.
    ''' </summary>
    Private Sub chk_e6_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_e6_yel.CheckedChanged
        If (chk_e6_yel.Checked = True) Then
            write_data("E", 6, "yel", "on")
        Else
            write_data("E", 6, "yel", "off")
        End If
    End Sub
    Private Sub chk_e7_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_e7_yel.CheckedChanged
        If (chk_e7_yel.Checked = True) Then
            write_data("E", 7, "yel", "on")
        Else
            write_data("E", 7, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: ticking E 8 and then E 9 runs two separate handlers and makes two calls, each
    ''' naming only its own position.
    ''' </summary>
    Private Sub chk_e8_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_e8_yel.CheckedChanged
        If (chk_e8_yel.Checked = True) Then
            write_data("E", 8, "yel", "on")
        Else
            write_data("E", 8, "yel", "off")
        End If
    End Sub
    Private Sub chk_e9_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_e9_yel.CheckedChanged
        If (chk_e9_yel.Checked = True) Then
            write_data("E", 9, "yel", "on")
        Else
            write_data("E", 9, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' E 10 closes the E rows, and the F handlers start again at row 1.
    ''' </summary>
    Private Sub chk_e10_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_e10_yel.CheckedChanged
        If (chk_e10_yel.Checked = True) Then
            write_data("E", 10, "yel", "on")
        Else
            write_data("E", 10, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' If the designer sets Checked to True on a box, this handler runs while the form is being
    ''' built, because the property change raises the event once the handler is attached. The "on"
    ''' call then happens before the form is shown.
    ''' </summary>
    Private Sub chk_f1_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_f1_yel.CheckedChanged
        If (chk_f1_yel.Checked = True) Then
            write_data("F", 1, "yel", "on")
        Else
            write_data("F", 1, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' The branch taken for F 2 depends only on the new Checked value, not on how the change came
    ''' about. A click, a key press and an assignment all send the same strings.
    ''' </summary>
    Private Sub chk_f2_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_f2_yel.CheckedChanged
        If (chk_f2_yel.Checked = True) Then
            write_data("F", 2, "yel", "on")
        Else
            write_data("F", 2, "yel", "off")
        End If
    End Sub
    Private Sub chk_f3_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_f3_yel.CheckedChanged
        If (chk_f3_yel.Checked = True) Then
            write_data("F", 3, "yel", "on")
        Else
            write_data("F", 3, "yel", "off")
        End If
    End Sub
    Private Sub chk_f4_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_f4_yel.CheckedChanged
        If (chk_f4_yel.Checked = True) Then
            write_data("F", 4, "yel", "on")
        Else
            write_data("F", 4, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Because the handler is attached through Handles, it is bound to whatever CheckBox the
    ''' chk_f5_yel field holds, with no separate step to enable it after the form loads.
    ''' </summary>
    Private Sub chk_f5_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_f5_yel.CheckedChanged
        If (chk_f5_yel.Checked = True) Then
            write_data("F", 5, "yel", "on")
        Else
            write_data("F", 5, "yel", "off")
        End If
    End Sub
    Private Sub chk_f6_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_f6_yel.CheckedChanged
        If (chk_f6_yel.Checked = True) Then
            write_data("F", 6, "yel", "on")
        Else
            write_data("F", 6, "yel", "off")
        End If
    End Sub
    Private Sub chk_f7_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_f7_yel.CheckedChanged
        If (chk_f7_yel.Checked = True) Then
            write_data("F", 7, "yel", "on")
        Else
            write_data("F", 7, "yel", "off")
        End If
    End Sub
    Private Sub chk_f8_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_f8_yel.CheckedChanged
        If (chk_f8_yel.Checked = True) Then
            write_data("F", 8, "yel", "on")
        Else
            write_data("F", 8, "yel", "off")
        End If
    End Sub
    Private Sub chk_f9_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_f9_yel.CheckedChanged
        If (chk_f9_yel.Checked = True) Then
            write_data("F", 9, "yel", "on")
        Else
            write_data("F", 9, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' F 10 is the final F row; the G group comes next with the same ten rows.
    ''' </summary>
    Private Sub chk_f10_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_f10_yel.CheckedChanged
        If (chk_f10_yel.Checked = True) Then
            write_data("F", 10, "yel", "on")
        Else
            write_data("F", 10, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' The row is passed as a numeric literal while letter, colour and state are strings. Keep that
    ''' mix in any new handler so the arguments line up with the calls already here.
    ''' </summary>
    Private Sub chk_g1_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_g1_yel.CheckedChanged
        If (chk_g1_yel.Checked = True) Then
            write_data("G", 1, "yel", "on")
        Else
            write_data("G", 1, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: a user ticks G 2 and code later clears it with Checked = False. This gives one
    ''' "on" and then one "off" call, in that order.
    ''' </summary>
    Private Sub chk_g2_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_g2_yel.CheckedChanged
        If (chk_g2_yel.Checked = True) Then
            write_data("G", 2, "yel", "on")
        Else
            write_data("G", 2, "yel", "off")
        End If
    End Sub
    Private Sub chk_g3_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_g3_yel.CheckedChanged
        If (chk_g3_yel.Checked = True) Then
            write_data("G", 3, "yel", "on")
        Else
            write_data("G", 3, "yel", "off")
        End If
    End Sub
    Private Sub chk_g4_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_g4_yel.CheckedChanged
        If (chk_g4_yel.Checked = True) Then
            write_data("G", 4, "yel", "on")
        Else
            write_data("G", 4, "yel", "off")
        End If
    End Sub
    Private Sub chk_g5_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_g5_yel.CheckedChanged
        If (chk_g5_yel.Checked = True) Then
            write_data("G", 5, "yel", "on")
        Else
            write_data("G", 5, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' The comparison = True is made on a Boolean, so no conversion takes place even with Option
    ''' Strict Off, and the outcome for G 6 is simply the value of Checked.
    ''' </summary>
    Private Sub chk_g6_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_g6_yel.CheckedChanged
        If (chk_g6_yel.Checked = True) Then
            write_data("G", 6, "yel", "on")
        Else
            write_data("G", 6, "yel", "off")
        End If
    End Sub
    Private Sub chk_g7_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_g7_yel.CheckedChanged
        If (chk_g7_yel.Checked = True) Then
            write_data("G", 7, "yel", "on")
        Else
            write_data("G", 7, "yel", "off")
        End If
    End Sub
    Private Sub chk_g8_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_g8_yel.CheckedChanged
        If (chk_g8_yel.Checked = True) Then
            write_data("G", 8, "yel", "on")
        Else
            write_data("G", 8, "yel", "off")
        End If
    End Sub
    Private Sub chk_g9_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_g9_yel.CheckedChanged
        If (chk_g9_yel.Checked = True) Then
            write_data("G", 9, "yel", "on")
        Else
            write_data("G", 9, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' G 10 is the last of the G rows, after which the H handlers begin.
    ''' </summary>
    Private Sub chk_g10_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_g10_yel.CheckedChanged
        If (chk_g10_yel.Checked = True) Then
            write_data("G", 10, "yel", "on")
        Else
            write_data("G", 10, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' As in every handler, the If compares Checked with True and otherwise writes "off". An
    ''' unchecked box and any state that reads Checked as False are recorded the same way.
    ''' </summary>
    Private Sub chk_h1_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_h1_yel.CheckedChanged
        If (chk_h1_yel.Checked = True) Then
            write_data("H", 1, "yel", "on")
        Else
            write_data("H", 1, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: a user ticks H 2, code clears it, and the user ticks it again. write_data sees
    ''' "on", "off" and "on", each with "H", 2 and "yel".
    ''' </summary>
    Private Sub chk_h2_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_h2_yel.CheckedChanged
        If (chk_h2_yel.Checked = True) Then
            write_data("H", 2, "yel", "on")
        Else
            write_data("H", 2, "yel", "off")
        End If
    End Sub
    Private Sub chk_h3_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_h3_yel.CheckedChanged
        If (chk_h3_yel.Checked = True) Then
            write_data("H", 3, "yel", "on")
        Else
            write_data("H", 3, "yel", "off")
        End If
    End Sub
    Private Sub chk_h4_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_h4_yel.CheckedChanged
        If (chk_h4_yel.Checked = True) Then
            write_data("H", 4, "yel", "on")
        Else
            write_data("H", 4, "yel", "off")
        End If
    End Sub
    Private Sub chk_h5_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_h5_yel.CheckedChanged
        If (chk_h5_yel.Checked = True) Then
            write_data("H", 5, "yel", "on")
        Else
            write_data("H", 5, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Being Private, this handler can be called directly only from inside Form1. Such a call would
    ''' read the current Checked value of H 6 and send it again without any change having happened.
    ''' </summary>
    Private Sub chk_h6_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_h6_yel.CheckedChanged
        If (chk_h6_yel.Checked = True) Then
            write_data("H", 6, "yel", "on")
        Else
            write_data("H", 6, "yel", "off")
        End If
    End Sub
    Private Sub chk_h7_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_h7_yel.CheckedChanged
        If (chk_h7_yel.Checked = True) Then
            write_data("H", 7, "yel", "on")
        Else
            write_data("H", 7, "yel", "off")
        End If
    End Sub
    Private Sub chk_h8_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_h8_yel.CheckedChanged
        If (chk_h8_yel.Checked = True) Then
            write_data("H", 8, "yel", "on")
        Else
            write_data("H", 8, "yel", "off")
        End If
    End Sub
    Private Sub chk_h9_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_h9_yel.CheckedChanged
        If (chk_h9_yel.Checked = True) Then
            write_data("H", 9, "yel", "on")
        Else
            write_data("H", 9, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' H 10 finishes the H rows; the letter then moves on to I.
    ''' </summary>
    Private Sub chk_h10_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_h10_yel.CheckedChanged
        If (chk_h10_yel.Checked = True) Then
            write_data("H", 10, "yel", "on")
        Else
            write_data("H", 10, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' The "I" handlers keep the same argument order as all the others. Changing the order in one
    ''' handler alone would send a colour code where a letter is read.
    ''' </summary>
    Private Sub chk_i1_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_i1_yel.CheckedChanged
        If (chk_i1_yel.Checked = True) Then
            write_data("I", 1, "yel", "on")
        Else
            write_data("I", 1, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Setting Checked raises the event synchronously, so by the time an assignment to
    ''' chk_i2_yel.Checked returns, its call for I 2 has already finished.
    ''' </summary>
    Private Sub chk_i2_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_i2_yel.CheckedChanged
        If (chk_i2_yel.Checked = True) Then
            write_data("I", 2, "yel", "on")
        Else
            write_data("I", 2, "yel", "off")
        End If
    End Sub
    Private Sub chk_i3_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_i3_yel.CheckedChanged
        If (chk_i3_yel.Checked = True) Then
            write_data("I", 3, "yel", "on")
        Else
            write_data("I", 3, "yel", "off")
        End If
    End Sub
    Private Sub chk_i4_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_i4_yel.CheckedChanged
        If (chk_i4_yel.Checked = True) Then
            write_data("I", 4, "yel", "on")
        Else
            write_data("I", 4, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: with AutoCheck off, a click on I 5 changes nothing, and code that then sets
    ''' Checked = True makes the single "on" call.
    ''' </summary>
    Private Sub chk_i5_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_i5_yel.CheckedChanged
        If (chk_i5_yel.Checked = True) Then
            write_data("I", 5, "yel", "on")
        Else
            write_data("I", 5, "yel", "off")
        End If
    End Sub
    Private Sub chk_i6_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_i6_yel.CheckedChanged
        If (chk_i6_yel.Checked = True) Then
            write_data("I", 6, "yel", "on")
        Else
            write_data("I", 6, "yel", "off")
        End If
    End Sub
    Private Sub chk_i7_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_i7_yel.CheckedChanged
        If (chk_i7_yel.Checked = True) Then
            write_data("I", 7, "yel", "on")
        Else
            write_data("I", 7, "yel", "off")
        End If
    End Sub
    Private Sub chk_i8_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_i8_yel.CheckedChanged
        If (chk_i8_yel.Checked = True) Then
            write_data("I", 8, "yel", "on")
        Else
            write_data("I", 8, "yel", "off")
        End If
    End Sub
    Private Sub chk_i9_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_i9_yel.CheckedChanged
        If (chk_i9_yel.Checked = True) Then
            write_data("I", 9, "yel", "on")
        Else
            write_data("I", 9, "yel", "off")
        End If
    End Sub
    Private Sub chk_i10_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_i10_yel.CheckedChanged
        If (chk_i10_yel.Checked = True) Then
            write_data("I", 10, "yel", "on")
        Else
            write_data("I", 10, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Each "J" handler reads only its own control's Checked value. Changes to neighbouring boxes
    ''' never trigger a write for this position, so every position is recorded independently of the
    ''' rest.
    ''' </summary>
    Private Sub chk_j1_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_j1_yel.CheckedChanged
        If (chk_j1_yel.Checked = True) Then
            write_data("J", 1, "yel", "on")
        Else
            write_data("J", 1, "yel", "off")
        End If
    End Sub
    Private Sub chk_j2_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_j2_yel.CheckedChanged
        If (chk_j2_yel.Checked = True) Then
            write_data("J", 2, "yel", "on")
        Else
            write_data("J", 2, "yel", "off")
        End If
    End Sub
    Private Sub chk_j3_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_j3_yel.CheckedChanged
        If (chk_j3_yel.Checked = True) Then
            write_data("J", 3, "yel", "on")
        Else
            write_data("J", 3, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: J 4 ticked, then set to Indeterminate, then cleared gives two calls, "on" and
    ''' "off"; the middle step makes none.
    ''' </summary>
    Private Sub chk_j4_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_j4_yel.CheckedChanged
        If (chk_j4_yel.Checked = True) Then
            write_data("J", 4, "yel", "on")
        Else
            write_data("J", 4, "yel", "off")
        End If
    End Sub
    Private Sub chk_j5_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_j5_yel.CheckedChanged
        If (chk_j5_yel.Checked = True) Then
            write_data("J", 5, "yel", "on")
        Else
            write_data("J", 5, "yel", "off")
        End If
    End Sub
    Private Sub chk_j6_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_j6_yel.CheckedChanged
        If (chk_j6_yel.Checked = True) Then
            write_data("J", 6, "yel", "on")
        Else
            write_data("J", 6, "yel", "off")
        End If
    End Sub
    Private Sub chk_j7_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_j7_yel.CheckedChanged
        If (chk_j7_yel.Checked = True) Then
            write_data("J", 7, "yel", "on")
        Else
            write_data("J", 7, "yel", "off")
        End If
    End Sub
    Private Sub chk_j8_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_j8_yel.CheckedChanged
        If (chk_j8_yel.Checked = True) Then
            write_data("J", 8, "yel", "on")
        Else
            write_data("J", 8, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' No value from one event is kept for the next, so the J 9 handler behaves the same on its
    ''' first change as on any later one.
    ''' </summary>
    Private Sub chk_j9_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_j9_yel.CheckedChanged
        If (chk_j9_yel.Checked = True) Then
            write_data("J", 9, "yel", "on")
        Else
            write_data("J", 9, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' J 10 completes the J rows, and the K handlers come after it.
    ''' </summary>
    Private Sub chk_j10_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_j10_yel.CheckedChanged
        If (chk_j10_yel.Checked = True) Then
            write_data("J", 10, "yel", "on")
        Else
            write_data("J", 10, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' The "K" group follows the same rules as A through J: upper-case letter, row as a number,
    ''' "yel" as the colour code, and "on" or "off" as the state.
    ''' </summary>
    Private Sub chk_k1_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_k1_yel.CheckedChanged
        If (chk_k1_yel.Checked = True) Then
            write_data("K", 1, "yel", "on")
        Else
            write_data("K", 1, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Worked case: a K 2 box that starts ticked and is cleared by a user sends one "off" call with
    ''' "K", 2 and "yel".
    ''' </summary>
    Private Sub chk_k2_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_k2_yel.CheckedChanged
        If (chk_k2_yel.Checked = True) Then
            write_data("K", 2, "yel", "on")
        Else
            write_data("K", 2, "yel", "off")
        End If
    End Sub
    Private Sub chk_k3_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_k3_yel.CheckedChanged
        If (chk_k3_yel.Checked = True) Then
            write_data("K", 3, "yel", "on")
        Else
            write_data("K", 3, "yel", "off")
        End If
    End Sub
    Private Sub chk_k4_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_k4_yel.CheckedChanged
        If (chk_k4_yel.Checked = True) Then
            write_data("K", 4, "yel", "on")
        Else
            write_data("K", 4, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' K 5 uses the same two-branch test as every other position in this file; only its literals
    ''' and its control differ.
    ''' </summary>
    Private Sub chk_k5_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_k5_yel.CheckedChanged
        If (chk_k5_yel.Checked = True) Then
            write_data("K", 5, "yel", "on")
        Else
            write_data("K", 5, "yel", "off")
        End If
    End Sub
    Private Sub chk_k6_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_k6_yel.CheckedChanged
        If (chk_k6_yel.Checked = True) Then
            write_data("K", 6, "yel", "on")
        Else
            write_data("K", 6, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' Ticking K 7 runs only this handler; the K 8 handler below is bound to a different control
    ''' and makes no call for it.
    ''' </summary>
    Private Sub chk_k7_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_k7_yel.CheckedChanged
        If (chk_k7_yel.Checked = True) Then
            write_data("K", 7, "yel", "on")
        Else
            write_data("K", 7, "yel", "off")
        End If
    End Sub
    ''' <summary>
    ''' This is the last handler shown. Any handler added after it must repeat the full pattern,
    ''' including both calls and a matching Handles clause, since no shared handler maps control
    ''' names to positions.
    ''' </summary>
    Private Sub chk_k8_yel_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_k8_yel.CheckedChanged
        ' Worked case: two clicks on a cleared K 8 box send "on" and then "off", and nothing more
        ' is sent for this position until the box changes again.
        If (chk_k8_yel.Checked = True) Then
            write_data("K", 8, "yel", "on")
        Else
            write_data("K", 8, "yel", "off")
        End If
    End Sub
End Class
