' Turns a grid of yellow checkboxes into write_data calls, with one handler per box. Each box
' stands for one cell, named by a row letter and a column number: row K has columns 9 and 10, and
' rows L through P have columns 1 to 10, giving fifty-two handlers in all. Each handler reads the
' box's new Checked value. It then passes the cell address, the fixed tag "yel", and "on" when
' ticked or "off" when cleared. The handlers keep no state of their own and hand write_data the
' full address on every call, so nothing here depends on the order in which boxes change.
Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs whenever chk_k9_yel's Checked value changes, whether the user clicks it or code assigns
	''' a new value, so setting boxes from code also reaches write_data. The Handles clause binds
	''' this method to that control's WithEvents field, so renaming the control means editing the
	''' clause too.
	''' </summary>
	Private Sub chk_k9_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_k9_yel.CheckedChanged
		
		' Comparing to True works the same as testing Checked directly. Exactly one of the two
		' calls runs per event, so each change produces a single write_data call.
		If chk_k9_yel.Checked = True Then
			' Example: ticking chk_k9_yel calls write_data("K", 9, "yel", "on"). The row letter is
			' uppercase even though the control name is lowercase, and the column is passed as an
			' integer literal, not text.
			write_data("K", 9, "yel", "on")
		Else
			' Clearing the box sends the same address with "off", so the two branches differ only
			' in their last argument.
			write_data("K", 9, "yel", "off")
		End If
	End Sub
	''' <summary>
	''' Row K starts at column 9 here. K10 is the last K cell, and the next handler moves to row L
	''' at column 1.
	''' </summary>
	Private Sub chk_k10_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_k10_yel.CheckedChanged
		
		If chk_k10_yel.Checked = True Then
			write_data("K", 10, "yel", "on")
		Else
			write_data("K", 10, "yel", "off")
		End If
		
	End Sub
	''' <summary>
	''' Row L begins the full rows: L, M, N, O and P each have handlers for columns 1 through 10,
	''' all built the same way as the K handlers.
	''' </summary>
	Private Sub chk_l1_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_l1_yel.CheckedChanged
		
		If chk_l1_yel.Checked = True Then
			' Example: ticking chk_l1_yel sends ("L", 1, "yel", "on"). The literals must match the
			' control name's letter and number in both branches, or a box would write to some
			' other cell's address.
			write_data("L", 1, "yel", "on")
		Else
			write_data("L", 1, "yel", "off")
		End If
	End Sub
	Private Sub chk_l2_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_l2_yel.CheckedChanged
		
		If chk_l2_yel.Checked = True Then
			write_data("L", 2, "yel", "on")
		Else
			write_data("L", 2, "yel", "off")
		End If
	End Sub
	Private Sub chk_l3_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_l3_yel.CheckedChanged
		
		If chk_l3_yel.Checked = True Then
			write_data("L", 3, "yel", "on")
		Else
			write_data("L", 3, "yel", "off")
		End If
	End Sub
	Private Sub chk_l4_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_l4_yel.CheckedChanged
		
		If chk_l4_yel.Checked = True Then
			write_data("L", 4, "yel", "on")
		Else
			write_data("L", 4, "yel", "off")
		End If
	End Sub
	Private Sub chk_l5_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_l5_yel.CheckedChanged
		
		If chk_l5_yel.Checked = True Then
			write_data("L", 5, "yel", "on")
		Else
			write_data("L", 5, "yel", "off")
		End If
	End Sub
	Private Sub chk_l6_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_l6_yel.CheckedChanged
		
		If chk_l6_yel.Checked = True Then
			write_data("L", 6, "yel", "on")
		Else
			write_data("L", 6, "yel", "off")
		End If
	End Sub
	Private Sub chk_l7_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_l7_yel.CheckedChanged
		
		If chk_l7_yel.Checked = True Then
			write_data("L", 7, "yel", "on")
		Else
			write_data("L", 7, "yel", "off")
		End If
	End Sub
	Private Sub chk_l8_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_l8_yel.CheckedChanged
		
		If chk_l8_yel.Checked = True Then
			write_data("L", 8, "yel", "on")
		Else
			write_data("L", 8, "yel", "off")
		End If
	End Sub
	Private Sub chk_l9_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_l9_yel.CheckedChanged
		
		If chk_l9_yel.Checked = True Then
			write_data("L", 9, "yel", "on")
		Else
			write_data("L", 9, "yel", "off")
		End If
	End Sub
	''' <summary>
	''' Column 10 is the highest column any handler passes, and the next handler wraps to column 1
	''' of row M.
	''' </summary>
	Private Sub chk_l10_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_l10_yel.CheckedChanged
		
		If chk_l10_yel.Checked = True Then
			write_data("L", 10, "yel", "on")
		Else
			write_data("L", 10, "yel", "off")
		End If
	End Sub
	''' <summary>
	''' Row M repeats the L pattern. Only the letter literal changes, here "M" in both branches.
	''' </summary>
	Private Sub chk_m1_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_m1_yel.CheckedChanged
		
		If chk_m1_yel.Checked = True Then
			write_data("M", 1, "yel", "on")
		Else
			write_data("M", 1, "yel", "off")
		End If
	End Sub
	Private Sub chk_m2_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_m2_yel.CheckedChanged
		
		If chk_m2_yel.Checked = True Then
			write_data("M", 2, "yel", "on")
		Else
			write_data("M", 2, "yel", "off")
		End If
	End Sub
	Private Sub chk_m3_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_m3_yel.CheckedChanged
		
		If chk_m3_yel.Checked = True Then
			write_data("M", 3, "yel", "on")
		Else
			write_data("M", 3, "yel", "off")
		End If
	End Sub
	Private Sub chk_m4_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_m4_yel.CheckedChanged
		
		If chk_m4_yel.Checked = True Then
			write_data("M", 4, "yel", "on")
		Else
			write_data("M", 4, "yel", "off")
		End If
	End Sub
	Private Sub chk_m5_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_m5_yel.CheckedChanged
		
		If chk_m5_yel.Checked = True Then
			write_data("M", 5, "yel", "on")
		Else
			write_data("M", 5, "yel", "off")
		End If
	End Sub
	Private Sub chk_m6_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_m6_yel.CheckedChanged
		
		If chk_m6_yel.Checked = True Then
			write_data("M", 6, "yel", "on")
		Else
			write_data("M", 6, "yel", "off")
		End If
	End Sub
	Private Sub chk_m7_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_m7_yel.CheckedChanged
		
		If chk_m7_yel.Checked = True Then
			' Example: ticking chk_m7_yel calls write_data("M", 7, "yel", "on"), and unticking it
			' calls write_data("M", 7, "yel", "off").
			write_data("M", 7, "yel", "on")
		Else
			write_data("M", 7, "yel", "off")
		End If
	End Sub
	Private Sub chk_m8_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_m8_yel.CheckedChanged
		
		If chk_m8_yel.Checked = True Then
			write_data("M", 8, "yel", "on")
		Else
			write_data("M", 8, "yel", "off")
		End If
	End Sub
	Private Sub chk_m9_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_m9_yel.CheckedChanged
		
		If chk_m9_yel.Checked = True Then
			write_data("M", 9, "yel", "on")
		Else
			write_data("M", 9, "yel", "off")
		End If
	End Sub
	Private Sub chk_m10_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_m10_yel.CheckedChanged
		
		If chk_m10_yel.Checked = True Then
			write_data("M", 10, "yel", "on")
		Else
			write_data("M", 10, "yel", "off")
		End If
	End Sub
	''' <summary>
	''' Row N covers columns 1 to 10. Both branches must carry the same letter and column, or a
	''' box's on and off states would be reported against different cells.
	''' </summary>
	Private Sub chk_n1_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_n1_yel.CheckedChanged
		
		If chk_n1_yel.Checked = True Then
			write_data("N", 1, "yel", "on")
		Else
			write_data("N", 1, "yel", "off")
		End If
	End Sub
	Private Sub chk_n2_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_n2_yel.CheckedChanged
		
		If chk_n2_yel.Checked = True Then
			write_data("N", 2, "yel", "on")
		Else
			write_data("N", 2, "yel", "off")
		End If
	End Sub
	Private Sub chk_n3_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_n3_yel.CheckedChanged
		
		If chk_n3_yel.Checked = True Then
			write_data("N", 3, "yel", "on")
		Else
			write_data("N", 3, "yel", "off")
		End If
	End Sub
	Private Sub chk_n4_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_n4_yel.CheckedChanged
		
		If chk_n4_yel.Checked = True Then
			write_data("N", 4, "yel", "on")
		Else
			write_data("N", 4, "yel", "off")
		End If
	End Sub
	Private Sub chk_n5_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_n5_yel.CheckedChanged
		
		If chk_n5_yel.Checked = True Then
			write_data("N", 5, "yel", "on")
		Else
			write_data("N", 5, "yel", "off")
		End If
	End Sub
	Private Sub chk_n6_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_n6_yel.CheckedChanged
		
		If chk_n6_yel.Checked = True Then
			write_data("N", 6, "yel", "on")
		Else
			write_data("N", 6, "yel", "off")
		End If
	End Sub
	Private Sub chk_n7_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_n7_yel.CheckedChanged
		
		If chk_n7_yel.Checked = True Then
			write_data("N", 7, "yel", "on")
		Else
			write_data("N", 7, "yel", "off")
		End If
	End Sub
	Private Sub chk_n8_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_n8_yel.CheckedChanged
		
		If chk_n8_yel.Checked = True Then
			write_data("N", 8, "yel", "on")
		Else
			write_data("N", 8, "yel", "off")
		End If
	End Sub
	Private Sub chk_n9_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_n9_yel.CheckedChanged
		
		If chk_n9_yel.Checked = True Then
			write_data("N", 9, "yel", "on")
		Else
			' Example: clearing chk_n9_yel sends ("N", 9, "yel", "off").
			write_data("N", 9, "yel", "off")
		End If
	End Sub
	Private Sub chk_n10_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_n10_yel.CheckedChanged
		
		If chk_n10_yel.Checked = True Then
			write_data("N", 10, "yel", "on")
		Else
			write_data("N", 10, "yel", "off")
		End If
	End Sub
	''' <summary>
	''' Row O covers columns 1 to 10 with the same shape as the earlier rows. Only "O" and the
	''' column literal differ from one handler to the next.
	''' </summary>
	Private Sub chk_o1_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_o1_yel.CheckedChanged
		
		If chk_o1_yel.Checked = True Then
			write_data("O", 1, "yel", "on")
		Else
			write_data("O", 1, "yel", "off")
		End If
	End Sub
	Private Sub chk_o2_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_o2_yel.CheckedChanged
		
		If chk_o2_yel.Checked = True Then
			write_data("O", 2, "yel", "on")
		Else
			write_data("O", 2, "yel", "off")
		End If
	End Sub
	Private Sub chk_o3_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_o3_yel.CheckedChanged
		
		If chk_o3_yel.Checked = True Then
			write_data("O", 3, "yel", "on")
		Else
			write_data("O", 3, "yel", "off")
		End If
	End Sub
	Private Sub chk_o4_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_o4_yel.CheckedChanged
		
		If chk_o4_yel.Checked = True Then
			write_data("O", 4, "yel", "on")
		Else
			write_data("O", 4, "yel", "off")
		End If
	End Sub
	Private Sub chk_o5_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_o5_yel.CheckedChanged
		
		' The "yel" argument is the same in every handler here, so all fifty-two calls share their
		' third value and differ only in row, column and state.
		If chk_o5_yel.Checked = True Then
			write_data("O", 5, "yel", "on")
		Else
			write_data("O", 5, "yel", "off")
		End If
	End Sub
	Private Sub chk_o6_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_o6_yel.CheckedChanged
		
		If chk_o6_yel.Checked = True Then
			write_data("O", 6, "yel", "on")
		Else
			write_data("O", 6, "yel", "off")
		End If
	End Sub
	Private Sub chk_o7_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_o7_yel.CheckedChanged
		
		If chk_o7_yel.Checked = True Then
			write_data("O", 7, "yel", "on")
		Else
			write_data("O", 7, "yel", "off")
		End If
	End Sub
	Private Sub chk_o8_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_o8_yel.CheckedChanged
		
		If chk_o8_yel.Checked = True Then
			write_data("O", 8, "yel", "on")
		Else
			write_data("O", 8, "yel", "off")
		End If
	End Sub
	Private Sub chk_o9_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_o9_yel.CheckedChanged
		
		If chk_o9_yel.Checked = True Then
			write_data("O", 9, "yel", "on")
		Else
			write_data("O", 9, "yel", "off")
		End If
	End Sub
	Private Sub chk_o10_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_o10_yel.CheckedChanged
		
		' If a box were switched to three-state, its Indeterminate state would also read as
		' Checked = True and send "on" rather than a separate value.
		If chk_o10_yel.Checked = True Then
			write_data("O", 10, "yel", "on")
		Else
			write_data("O", 10, "yel", "off")
		End If
	End Sub
	''' <summary>
	''' Row P is the last row with handlers, and its ten boxes run from chk_p1_yel to chk_p10_yel.
	''' </summary>
	Private Sub chk_p1_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_p1_yel.CheckedChanged
		
		If chk_p1_yel.Checked = True Then
			write_data("P", 1, "yel", "on")
		Else
			write_data("P", 1, "yel", "off")
		End If
	End Sub
	Private Sub chk_p2_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_p2_yel.CheckedChanged
		
		If chk_p2_yel.Checked = True Then
			write_data("P", 2, "yel", "on")
		Else
			write_data("P", 2, "yel", "off")
		End If
	End Sub
	Private Sub chk_p3_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_p3_yel.CheckedChanged
		
		If chk_p3_yel.Checked = True Then
			write_data("P", 3, "yel", "on")
		Else
			write_data("P", 3, "yel", "off")
		End If
	End Sub
	Private Sub chk_p4_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_p4_yel.CheckedChanged
		
		If chk_p4_yel.Checked = True Then
			write_data("P", 4, "yel", "on")
		Else
			write_data("P", 4, "yel", "off")
		End If
	End Sub
	Private Sub chk_p5_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_p5_yel.CheckedChanged
		
		If chk_p5_yel.Checked = True Then
			' Example: ticking chk_p5_yel calls write_data("P", 5, "yel", "on").
			write_data("P", 5, "yel", "on")
		Else
			write_data("P", 5, "yel", "off")
		End If
	End Sub
	Private Sub chk_p6_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_p6_yel.CheckedChanged
		
		If chk_p6_yel.Checked = True Then
			write_data("P", 6, "yel", "on")
		Else
			write_data("P", 6, "yel", "off")
		End If
	End Sub
	Private Sub chk_p7_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_p7_yel.CheckedChanged
		
		If chk_p7_yel.Checked = True Then
			write_data("P", 7, "yel", "on")
		Else
			write_data("P", 7, "yel", "off")
		End If
	End Sub
	Private Sub chk_p8_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_p8_yel.CheckedChanged
		
		If chk_p8_yel.Checked = True Then
			write_data("P", 8, "yel", "on")
		Else
			write_data("P", 8, "yel", "off")
		End If
	End Sub
	Private Sub chk_p9_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_p9_yel.CheckedChanged
		
		If chk_p9_yel.Checked = True Then
			write_data("P", 9, "yel", "on")
		Else
			write_data("P", 9, "yel", "off")
		End If
	End Sub
	Private Sub chk_p10_yel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_p10_yel.CheckedChanged
		
		' The event is raised only when Checked actually changes, so assigning the value a box
		' already holds does not call write_data again. chk_p10_yel maps to the highest letter and
		' column passed anywhere here.
		If chk_p10_yel.Checked = True Then
			write_data("P", 10, "yel", "on")
		Else
			write_data("P", 10, "yel", "off")
		End If
	End Sub
	
	
End Class
