Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Nothing in these declarations ties a label's number to a grid row or column. Labels are
    ''' numbered 1 to 83, with a_label as the one exception, and a label is found by its place on
    ''' the form, not by its name.
    ''' </summary>
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label.Text treats an ampersand as a mnemonic prefix while UseMnemonic is True, which is its
    ''' default. Assigning "R&amp;D" shows "RD" with the D underlined, and showing one ampersand
    ''' takes "&amp;&amp;". Text written from measured values or port names into these labels
    ''' follows the same rule.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Label cannot take focus. Pressing Alt with its mnemonic letter moves focus to the control
    ''' that follows it in tab order, so the label's TabIndex decides which control that is, not
    ''' where the label sits.
    ''' </summary>
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' Names built as "Label" &amp; n sort as text, not as numbers. "Label16" comes before "Label2"
    ''' because the character '1' (code 49) is less than '2' (code 50). A loop over the numbers
    ''' visits labels in numeric order, but sorting their names does not.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' If a handler assigns Text many times, only the last value appears, because the label
    ''' repaints only when the message loop runs again. Calling Refresh on the label after an
    ''' assignment paints it at once.
    ''' </summary>
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Lamp fields follow the pattern led_&lt;row&gt;&lt;column&gt;_&lt;colour&gt;, with the row a
    ''' to p, the column 1 to 10 and the colour blu or yel. Each grid is 16 rows by 10 columns: 160
    ''' lamps per colour, 320 in all. Code that finds a lamp by building its name depends on this
    ''' exact spelling. For example, row "c" with column 7 gives led_c7_blu; columns 1 to 9 have no
    ''' leading zero, and column 10 is written "10".
    ''' </summary>
    Friend WithEvents led_b10_blu As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Reading or writing a property of this label, or of any control here, from a thread other
    ''' than the one that created the form raises InvalidOperationException while
    ''' Control.CheckForIllegalCrossThreadCalls is True. That setting is True by default when a
    ''' debugger is attached. Invoke or BeginInvoke moves the call onto the form's thread.
    ''' </summary>
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Me.Controls.Find("led_b9_blu", True) searches nested containers and compares each control's
    ''' Name property, not the field name, so the two agree only when Name holds the same text. Find
    ''' returns an array that is empty when nothing matches, so indexing element 0 then throws
    ''' IndexOutOfRangeException. The array can hold more than one control if names repeat.
    ''' </summary>
    Friend WithEvents led_b9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_b8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_b7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Name lookups through a ControlCollection ignore case, so "LED_B6_BLU" finds the same control
    ''' as "led_b6_blu". Visual Basic likewise treats the two spellings as one identifier.
    ''' </summary>
    Friend WithEvents led_b6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_b5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_b4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Find returns Control. DirectCast to NationalInstruments.UI.WindowsForms.Led throws
    ''' InvalidCastException if the matched control has another type, while TryCast returns Nothing
    ''' instead, which must be checked before use.
    ''' </summary>
    Friend WithEvents led_b3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_b2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_b1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Column numbers take one or two characters, so names differ in length: "led_c9_blu" has 10
    ''' characters and "led_c10_blu" has 11. Taking the column from a fixed position fails for
    ''' column 10, because Mid("led_c10_blu", 6, 1) gives "1", not "10".
    ''' </summary>
    Friend WithEvents led_c10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_c9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_c8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Mid(name, 5, 1) gives the row letter for both led_ and chk_ names, since each prefix has
    ''' four characters, and Right(name, 3) gives the colour. For "led_c7_blu" these give "c" and
    ''' "blu". Val(Mid(name, 6)) gives 7 because Val stops at the first underscore, and for
    ''' "led_c10_blu" it gives 10.
    ''' </summary>
    Friend WithEvents led_c7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_c6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_c5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' A row letter becomes a zero-based index with Asc(letter) - Asc("a"), so "a" gives 0, "c"
    ''' gives 2 and "p" gives 15. Going the other way, Chr(Asc("a") + 3) gives "d".
    ''' </summary>
    Friend WithEvents led_c4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_c3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_c2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents led_c1_blu As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Row index times 10, plus column minus 1, gives each lamp of one colour a number from 0 to
    ''' 159. For d10 that is 3 * 10 + 10 - 1 = 39. For a1 it is 0, and for p10 it is 15 * 10 + 9 =
    ''' 159.
    ''' </summary>
    Friend WithEvents led_d10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents led_d8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' The reverse of the flat index uses integer division and Mod. For 39, 39 \ 10 = 3 gives row
    ''' "d", and 39 Mod 10 + 1 = 10 gives column 10, which together rebuild "led_d10_blu".
    ''' </summary>
    Friend WithEvents led_d5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents led_d2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d1_blu As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Sorting lamp names as strings puts column 10 between columns 1 and 2: "led_e1_blu",
    ''' "led_e10_blu", "led_e2_blu". To visit columns in order, loop over the numbers 1 to 10 and
    ''' build each name rather than sorting names.
    ''' </summary>
    Friend WithEvents led_e10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents led_e9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents led_e6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents led_e3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic compiles each WithEvents field into a property, backed by a hidden field whose
    ''' name starts with an underscore. Reflection finds led_f10_blu with GetProperty and
    ''' BindingFlags.NonPublic Or Instance, since the member is Friend, but GetField with that exact
    ''' name finds nothing.
    ''' </summary>
    Friend WithEvents led_f10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents led_f7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f5_blu As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Assigning Nothing to one of these fields detaches its Handles-bound handlers, but the
    ''' control stays on the form, visible and in its parent's Controls collection. The field no
    ''' longer reaches it, yet Controls.Find still does.
    ''' </summary>
    Friend WithEvents led_f4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f2_blu As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' MSComm1 wraps an ActiveX control through AxHost, so the form must be created on a
    ''' single-threaded apartment thread; AxHost throws ThreadStateException otherwise. The
    ''' control's events are raised on the form's thread, the same thread that runs the Windows
    ''' Forms timers, so an MSComm1 handler and a timer handler do not run in the middle of each
    ''' other unless one of them pumps messages, for example with Application.DoEvents. Because the
    ''' field is WithEvents, assigning a new object to it moves every Handles-bound handler to the
    ''' new object and detaches them from the old one.
    ''' </summary>
    Friend WithEvents MSComm1 As AxMSCommLib.AxMSComm
    ''' <summary>
    ''' Every lamp and label field is Nothing until it is assigned. Using a member of one before
    ''' then throws NullReferenceException, so code that sets lamps through these fields depends on
    ''' running after they are filled.
    ''' </summary>
    Friend WithEvents led_f1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g9_blu As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' A loop that builds names as "Label" &amp; n never produces this label's name. Code that must
    ''' reach every label has to name this one by its field or search by type, for example with
    ''' TypeOf c Is Label while walking the controls.
    ''' </summary>
    Friend WithEvents a_label As System.Windows.Forms.Label
    Friend WithEvents led_g8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g6_blu As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' A search by type picks out lamps with TypeOf c Is NationalInstruments.UI.WindowsForms.Led,
    ''' but that alone cannot tell a blue lamp from a yellow one. The name's suffix then separates
    ''' the two colours.
    ''' </summary>
    Friend WithEvents led_a6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_a7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_a8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_a9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h4_blu As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' A prefix test on names can match too much: name.StartsWith("led_a1") is True for both
    ''' led_a1_blu and led_a10_blu. Including the underscore, as in StartsWith("led_a1_"), matches
    ''' column 1 only.
    ''' </summary>
    Friend WithEvents led_a10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_a5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_a4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_a3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_a2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i1_blu As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' A row is ten names that share a letter, and "led_j" &amp; col &amp; "_blu" with col from 1
    ''' to 10 builds all of them without padding. Format(col, "00") would give "led_j07_blu", which
    ''' does not follow the naming pattern.
    ''' </summary>
    Friend WithEvents led_j10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_a1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j1_blu As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Controls.Find walks the whole control tree on every call. With several hundred lamps and
    ''' checkboxes, calling it per lamp on every timer tick repeats that walk each time, while
    ''' references found once and kept in an array indexed as above are reused without searching.
    ''' </summary>
    Friend WithEvents led_k10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k9_blu As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Declaration order carries no meaning. Lamps, labels and checkboxes of both grids are mixed
    ''' together here, and moving a line changes neither the layout nor the tab order.
    ''' </summary>
    Friend WithEvents led_k4_yel As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Yellow lamps use the same row and column scheme as blue ones, so one index from 0 to 159
    ''' picks a lamp in either grid. Index 104 gives row k (104 \ 10 = 10, the eleventh letter) and
    ''' column 5 (104 Mod 10 + 1), so led_k5_yel or led_k5_blu.
    ''' </summary>
    Friend WithEvents led_k5_yel As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' TextBox.Text is never Nothing; an empty box gives a zero-length string. A length check, not
    ''' a Nothing check, is what detects that the user typed nothing.
    ''' </summary>
    Friend WithEvents Manual_Input As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Checkbox fields follow the pattern chk_&lt;row&gt;&lt;column&gt;_&lt;colour&gt; and pair one
    ''' to one with the led_ fields: chk_c7_yel goes with led_c7_yel. There are 160 per colour.
    ''' Renaming one member of a pair breaks any code that derives one name from the other.
    ''' </summary>
    Friend WithEvents chk_b1_yel As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Setting Checked from code raises CheckedChanged just as a click does, so a handler that sets
    ''' other boxes sets off their handlers in turn. Assigning the value a box already has raises no
    ''' event.
    ''' </summary>
    Friend WithEvents chk_b2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c6_yel As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The matching lamp's name comes from a checkbox's name by swapping the prefix: "led_" &amp;
    ''' Mid("chk_c7_yel", 5) gives "led_c7_yel", because "chk_" fills positions 1 to 4.
    ''' Replace(name, "chk_", "led_") gives the same result for names of this pattern.
    ''' </summary>
    Friend WithEvents chk_c7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d9_yel As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Checked is True for both CheckState.Checked and CheckState.Indeterminate. With ThreeState at
    ''' its default of False a click moves only between the two plain states, but code can still set
    ''' CheckState to Indeterminate, and Checked then reads True.
    ''' </summary>
    Friend WithEvents chk_d10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_e1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_e2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_e3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_e4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_e5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_e6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_e7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_e8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_e9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_e10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_f1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_f2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_f3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_f4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_f5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_f6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_f7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_f8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_f9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_f10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_g1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_g2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_g3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_g4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_g5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_g6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_g7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_g8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_g9_yel As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' With AutoCheck at its default of True, a click toggles the box before the Click event runs.
    ''' With AutoCheck set to False, the click still raises Click but leaves Checked unchanged, so
    ''' code must set it.
    ''' </summary>
    Friend WithEvents chk_g10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_h1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_h2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_h3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_h4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_h5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_h6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_h7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_h8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_h9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_h10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j10_yel As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A disabled checkbox ignores clicks, but code can still change its Checked value, and
    ''' CheckedChanged still fires for that change.
    ''' </summary>
    Friend WithEvents chk_k1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n9_yel As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Ten checkboxes of one row can be packed into one number by adding 1 &lt;&lt; (col - 1) for
    ''' each checked column. With columns 1, 3 and 10 checked that is 1 + 4 + 512 = 517, and the
    ''' largest result, 1023, fits in a Short.
    ''' </summary>
    Friend WithEvents chk_n10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o10_yel As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Row p is the last of the sixteen rows, with index 15. A row loop written For r = 0 To 15
    ''' reaches it, while one written For r = 0 To 14 stops at row o.
    ''' </summary>
    Friend WithEvents chk_p1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p9_yel As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Blue and yellow checkboxes at the same row and column, such as chk_l5_blu and chk_l5_yel,
    ''' are separate controls with separate Checked values. Nothing in these declarations links one
    ''' colour's box to the other's.
    ''' </summary>
    Friend WithEvents chk_l5_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l6_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l7_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l8_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l9_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l10_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m1_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m2_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m3_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m4_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m5_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m6_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m7_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m8_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m9_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_m10_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n1_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n2_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n3_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n4_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n5_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n6_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n7_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n8_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n9_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_n10_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o1_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o2_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o3_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o4_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o5_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o6_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o7_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o8_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o9_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_o10_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p1_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p2_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p3_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p4_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p5_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p6_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p7_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p8_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p9_blu As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' One handler can serve many checkboxes, either through a Handles clause that lists several or
    ''' through AddHandler in a loop. Inside it, sender cast to CheckBox gives the box that changed,
    ''' and its Name yields row, column and colour as described above.
    ''' </summary>
    Friend WithEvents chk_d5_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d6_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d7_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d8_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d9_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_d10_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c1_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c2_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c3_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c4_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c5_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c6_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c7_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c8_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c9_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_c10_blu As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Checkboxes take focus and join the tab order by TabIndex, so with this many of them the Tab
    ''' key walks through every box. Setting TabStop to False on a box takes it out of that walk
    ''' without changing what a click does.
    ''' </summary>
    Friend WithEvents chk_b1_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b2_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b3_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b4_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b5_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b6_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b7_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b8_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_b9_blu As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Column 10 ends each row, as chk_b10_blu ends row b. A column loop therefore runs For col = 1
    ''' To 10, and a loop starting at 0 builds a name such as chk_b0_blu that fits no box.
    ''' </summary>
    Friend WithEvents chk_b10_blu As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Follows the same rules as Timer1. This timer, Timer1 and Timer2 never tick at the same
    ''' moment as each other or as MSComm1 events, but any of them can run between two lines of a
    ''' handler that calls Application.DoEvents.
    ''' </summary>
    Friend WithEvents tmrReadCommPort As System.Windows.Forms.Timer
    ''' <summary>
    ''' Clicking this refreshes clstPorts only through its Click handler. Entries in clstPorts do
    ''' not change by themselves when ports appear or disappear.
    ''' </summary>
    Friend WithEvents btnCheckForPorts As System.Windows.Forms.Button
    ''' <summary>
    ''' A CheckedListBox lets the user check any number of entries at once, and checking is a
    ''' separate state from selecting. Code that takes a port from here must choose between
    ''' CheckedItems and SelectedItem, and must handle zero entries checked as well as more than
    ''' one. With CheckOnClick at its default of False, the first click on an entry only selects it
    ''' and a second click checks it.
    ''' </summary>
    Friend WithEvents clstPorts As System.Windows.Forms.CheckedListBox
    ''' <summary>
    ''' Setting Text to Nothing on a label shows it as empty, and reading Text back then gives a
    ''' zero-length string, not Nothing.
    ''' </summary>
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    ''' <summary>
    ''' Updating many lamps in one handler repaints each control on its own once the message loop
    ''' runs. SuspendLayout on the parent pauses layout only, not painting, so it does not merge
    ''' those repaints.
    ''' </summary>
    Friend WithEvents led_k6_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k7_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k10_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k2_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l1_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l2_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l3_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l4_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l5_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l6_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l7_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l10_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m1_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m2_yel As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' led_k1_yel and led_k1_blu share row index 10 and column 1, so both map to index 100 (10 * 10
    ''' + 1 - 1). Row k starts exactly where row j ends.
    ''' </summary>
    Friend WithEvents led_k1_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m3_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m4_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m5_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m6_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m7_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m10_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n1_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n2_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n3_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n4_yel As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Index 99 is the last lamp of row j: 99 \ 10 = 9 gives "j", and 99 Mod 10 + 1 = 10 gives
    ''' column 10. An off-by-one in the column step lands on the wrong row at this boundary.
    ''' </summary>
    Friend WithEvents led_j10_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n5_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n6_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n7_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n10_yel As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Controls placed inside a GroupBox belong to that GroupBox's Controls collection, not the
    ''' form's. A search of Me.Controls alone does not reach them, so any search by name or type
    ''' must recurse into containers.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Text is declared on Control, so a label returned by Controls.Find can have its Text set
    ''' without a cast. Properties belonging to Label alone still need a cast to Label first.
    ''' </summary>
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' Passing False as the second argument of Controls.Find searches only the collection it is
    ''' called on. A lamp inside a GroupBox is then not found, and the result is an empty array.
    ''' </summary>
    Friend WithEvents led_j9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents led_j8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' The = operator on strings follows Option Compare, and under Option Compare Binary, the
    ''' default, "led_J7_yel" = "led_j7_yel" is False even though Controls.Find treats the two as
    ''' one name. String.Equals with StringComparison.OrdinalIgnoreCase agrees with Find.
    ''' </summary>
    Friend WithEvents led_j7_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j6_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j5_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j4_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j3_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j2_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_j1_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i10_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i7_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i6_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i5_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i4_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i3_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i2_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_i1_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h10_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h7_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h6_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h5_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h4_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h3_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h2_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_h1_yel As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Assigning a new Name to a control at run time changes what Controls.Find matches, but the
    ''' field still points at the same control under its old field name. Field access and name
    ''' search then disagree.
    ''' </summary>
    Friend WithEvents led_g10_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g7_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g6_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g5_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g4_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g3_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g2_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_g1_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f10_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f7_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f6_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f5_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f4_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f3_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f2_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_f1_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e10_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e7_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e6_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e5_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e4_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e3_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_e2_yel As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Every control has a Tag property of type Object, which is Nothing by default. Storing the
    ''' flat index there, for example 40 for e1 (4 * 10 + 1 - 1), lets a handler read a lamp's
    ''' position without parsing its name.
    ''' </summary>
    Friend WithEvents led_e1_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d10_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d7_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d6_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d5_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d4_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d3_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d2_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_d1_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_c10_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_c9_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_c8_yel As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_c7_yel As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Left(name, 4) = "led_" together with Right(name, 3) = "yel" picks out a yellow lamp such as
    ''' this one without a type test. Its flat index is 102, from 10 * 10 + 3 - 1.
    ''' </summary>
    Friend WithEvents led_k3_yel As NationalInstruments.UI.WindowsForms.Led
    ''' <summary>
    ''' Components added to this container are disposed together with it. It stays Nothing until
    ''' something creates it, so code that disposes it must check for Nothing first, since calling
    ''' Dispose on Nothing throws NullReferenceException. Being Private and not WithEvents, it is
    ''' reachable only inside Form1 and has no Handles-bound events.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
#End Region
    ''' <summary>
    ''' Shared, so every Form1 instance and every caller reads and writes this one value. It is
    ''' Nothing until it is assigned.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Form1
    ''' <summary>
    ''' Shared like the field above, with one value for the whole application. It starts as False.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Public Boolean, False at start. Since it is a field, it keeps its value between timer ticks.
    ''' Any code in the assembly can change it between two ticks.
    ''' </summary>
    Public timer_flag As Boolean
    ''' <summary>
    ''' A Short holds -32768 to 32767. Converting a larger value into it, such as 40000 from an
    ''' Integer, throws OverflowException while integer overflow checks are on.
    ''' </summary>
    Public data As Short
    ''' <summary>
    ''' A class-level Dim is Private to Form1. It holds its value between handler calls, unlike a
    ''' local. It is Nothing until assigned: Len(instring) treats Nothing as length 0, but
    ''' instring.Length throws NullReferenceException.
    ''' </summary>
    Dim instring As String
    ''' <summary>
    ''' Inside Form1, the bare name input resolves to this field before any library member of the
    ''' same name. Calling the Visual Basic file Input function from this class therefore needs the
    ''' qualified form FileSystem.Input. Because Form1 is Friend, this Public field can be changed
    ''' by any code in the assembly, but by nothing outside it.
    ''' </summary>
    Public input As Integer
    ''' <summary>
    ''' As a field rather than a local, it keeps its value from one handler call to the next. It
    ''' starts at 0.
    ''' </summary>
    Dim bank As Integer
    ''' <summary>
    ''' Keeps its value across calls like bank and starts at 0. Any count carried in it grows across
    ''' ticks until code resets it.
    ''' </summary>
    Dim i_read As Integer
    ''' <summary>
    ''' False at start and kept across calls. The continuous read loops until a second click of its
    ''' button sets it to True.
    ''' </summary>
    Dim stop_reading As Boolean
End Class
