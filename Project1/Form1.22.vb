Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Math
Imports AxMSCommLib
Imports MSCommLib.RThreshold
Imports MSCommLib.InputModeConstants
Imports MSCommLib.CommEvents
Imports MSCommLib.ParityConstants
Imports MSCommLib.SettingConstants

Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Me.chk_c3_yel.Location = New System.Drawing.Point(600, 328)
        Me.chk_c3_yel.Name = "chk_c3_yel"
        Me.chk_c3_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_c3_yel.TabIndex = 619
        Me.chk_c2_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_c2_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_c2_yel.Location = New System.Drawing.Point(600, 312)
        Me.chk_c2_yel.Name = "chk_c2_yel"
        Me.chk_c2_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_c2_yel.TabIndex = 618
        Me.chk_c1_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_c1_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_c1_yel.Location = New System.Drawing.Point(600, 296)
        Me.chk_c1_yel.Name = "chk_c1_yel"
        Me.chk_c1_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_c1_yel.TabIndex = 617
        Me.chk_b10_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_b10_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_b10_yel.Location = New System.Drawing.Point(584, 448)
        Me.chk_b10_yel.Name = "chk_b10_yel"
        Me.chk_b10_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_b10_yel.TabIndex = 616
        Me.chk_b9_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_b9_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_b9_yel.Location = New System.Drawing.Point(584, 432)
        Me.chk_b9_yel.Name = "chk_b9_yel"
        Me.chk_b9_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_b9_yel.TabIndex = 615
        Me.chk_b8_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_b8_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_b8_yel.Location = New System.Drawing.Point(584, 416)
        Me.chk_b8_yel.Name = "chk_b8_yel"
        Me.chk_b8_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_b8_yel.TabIndex = 614
        Me.chk_b7_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_b7_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_b7_yel.Location = New System.Drawing.Point(584, 400)
        Me.chk_b7_yel.Name = "chk_b7_yel"
        Me.chk_b7_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_b7_yel.TabIndex = 613
        Me.chk_b6_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_b6_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_b6_yel.Location = New System.Drawing.Point(584, 384)
        Me.chk_b6_yel.Name = "chk_b6_yel"
        Me.chk_b6_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_b6_yel.TabIndex = 612
        Me.chk_b5_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_b5_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_b5_yel.Location = New System.Drawing.Point(584, 360)
        Me.chk_b5_yel.Name = "chk_b5_yel"
        Me.chk_b5_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_b5_yel.TabIndex = 611
        Me.chk_b4_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_b4_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_b4_yel.Location = New System.Drawing.Point(584, 344)
        Me.chk_b4_yel.Name = "chk_b4_yel"
        Me.chk_b4_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_b4_yel.TabIndex = 610
        Me.chk_b3_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_b3_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_b3_yel.Location = New System.Drawing.Point(584, 328)
        Me.chk_b3_yel.Name = "chk_b3_yel"
        Me.chk_b3_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_b3_yel.TabIndex = 609
        Me.chk_b2_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_b2_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_b2_yel.Location = New System.Drawing.Point(584, 312)
        Me.chk_b2_yel.Name = "chk_b2_yel"
        Me.chk_b2_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_b2_yel.TabIndex = 608
        Me.chk_b1_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_b1_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_b1_yel.Location = New System.Drawing.Point(584, 296)
        Me.chk_b1_yel.Name = "chk_b1_yel"
        Me.chk_b1_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_b1_yel.TabIndex = 607
        Me.chk_a10_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_a10_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_a10_yel.Location = New System.Drawing.Point(568, 448)
        Me.chk_a10_yel.Name = "chk_a10_yel"
        Me.chk_a10_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_a10_yel.TabIndex = 606
        Me.chk_a9_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_a9_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_a9_yel.Location = New System.Drawing.Point(568, 432)
        Me.chk_a9_yel.Name = "chk_a9_yel"
        Me.chk_a9_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_a9_yel.TabIndex = 605
        Me.chk_a8_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_a8_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_a8_yel.Location = New System.Drawing.Point(568, 416)
        Me.chk_a8_yel.Name = "chk_a8_yel"
        Me.chk_a8_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_a8_yel.TabIndex = 604
        Me.chk_a7_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_a7_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_a7_yel.Location = New System.Drawing.Point(568, 400)
        Me.chk_a7_yel.Name = "chk_a7_yel"
        Me.chk_a7_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_a7_yel.TabIndex = 603
        Me.chk_a6_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_a6_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_a6_yel.Location = New System.Drawing.Point(568, 384)
        Me.chk_a6_yel.Name = "chk_a6_yel"
        Me.chk_a6_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_a6_yel.TabIndex = 602
        Me.chk_a5_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_a5_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_a5_yel.Location = New System.Drawing.Point(568, 360)
        Me.chk_a5_yel.Name = "chk_a5_yel"
        Me.chk_a5_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_a5_yel.TabIndex = 601
        Me.chk_a4_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_a4_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_a4_yel.Location = New System.Drawing.Point(568, 344)
        Me.chk_a4_yel.Name = "chk_a4_yel"
        Me.chk_a4_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_a4_yel.TabIndex = 600
        Me.chk_a3_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_a3_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_a3_yel.Location = New System.Drawing.Point(568, 328)
        Me.chk_a3_yel.Name = "chk_a3_yel"
        Me.chk_a3_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_a3_yel.TabIndex = 599
        Me.chk_a2_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_a2_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_a2_yel.Location = New System.Drawing.Point(568, 312)
        Me.chk_a2_yel.Name = "chk_a2_yel"
        Me.chk_a2_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_a2_yel.TabIndex = 598
        Me.chk_a1_yel.BackColor = System.Drawing.Color.Yellow
        Me.chk_a1_yel.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_a1_yel.Location = New System.Drawing.Point(568, 296)
        Me.chk_a1_yel.Name = "chk_a1_yel"
        Me.chk_a1_yel.Size = New System.Drawing.Size(16, 16)
        Me.chk_a1_yel.TabIndex = 597
        Me.Label68.BackColor = System.Drawing.Color.Yellow
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(832, 272)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(16, 24)
        Me.Label68.TabIndex = 772
        Me.Label68.Text = "P"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label69.BackColor = System.Drawing.Color.Yellow
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(816, 272)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(16, 24)
        Me.Label69.TabIndex = 771
        Me.Label69.Text = "O"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label70.BackColor = System.Drawing.Color.Yellow
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(800, 272)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(16, 24)
        Me.Label70.TabIndex = 770
        Me.Label70.Text = "N"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label71.BackColor = System.Drawing.Color.Yellow
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(784, 272)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(16, 24)
        Me.Label71.TabIndex = 769
        Me.Label71.Text = "M"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.BackColor = System.Drawing.Color.Yellow
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(760, 272)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(16, 24)
        Me.Label72.TabIndex = 768
        Me.Label72.Text = "L"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label73.BackColor = System.Drawing.Color.Yellow
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(744, 272)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(16, 24)
        Me.Label73.TabIndex = 767
        Me.Label73.Text = "K"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label74.BackColor = System.Drawing.Color.Yellow
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(728, 272)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 24)
        Me.Label74.TabIndex = 766
        Me.Label74.Text = "J"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label75.BackColor = System.Drawing.Color.Yellow
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(712, 272)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(16, 24)
        Me.Label75.TabIndex = 765
        Me.Label75.Text = "I"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label76.BackColor = System.Drawing.Color.Yellow
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(688, 272)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(16, 24)
        Me.Label76.TabIndex = 764
        Me.Label76.Text = "H"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label77.BackColor = System.Drawing.Color.Yellow
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(672, 272)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 24)
        Me.Label77.TabIndex = 763
        Me.Label77.Text = "G"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label78.BackColor = System.Drawing.Color.Yellow
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(656, 272)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 24)
        Me.Label78.TabIndex = 762
        Me.Label78.Text = "F"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label79.BackColor = System.Drawing.Color.Yellow
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(640, 272)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(16, 24)
        Me.Label79.TabIndex = 761
        Me.Label79.Text = "E"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label80.BackColor = System.Drawing.Color.Yellow
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(616, 272)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(16, 24)
        Me.Label80.TabIndex = 760
        Me.Label80.Text = "D"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label81.BackColor = System.Drawing.Color.Yellow
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(600, 272)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(16, 24)
        Me.Label81.TabIndex = 759
        Me.Label81.Text = "C"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label82.BackColor = System.Drawing.Color.Yellow
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(584, 272)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(16, 24)
        Me.Label82.TabIndex = 758
        Me.Label82.Text = "B"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label83.BackColor = System.Drawing.Color.Yellow
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(568, 272)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(16, 24)
        Me.Label83.TabIndex = 757
        Me.Label83.Text = "A"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clstPorts.AccessibleDescription = "Checked ListBox to display the 4 main COM ports."
        Me.clstPorts.AccessibleName = "ComPorts CheckedListBox"
        Me.clstPorts.Enabled = False
        Me.clstPorts.Items.AddRange(New Object() {"COM1", "COM2", "COM3", "COM4"})
        Me.clstPorts.Location = New System.Drawing.Point(144, 344)
        Me.clstPorts.Name = "clstPorts"
        Me.clstPorts.Size = New System.Drawing.Size(64, 64)
        Me.clstPorts.TabIndex = 773
        Me.clstPorts.TabStop = False
        Me.btnCheckForPorts.AccessibleDescription = "Button to check available ports."
        Me.btnCheckForPorts.AccessibleName = "Check Ports Button"
        Me.btnCheckForPorts.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCheckForPorts.Location = New System.Drawing.Point(16, 344)
        Me.btnCheckForPorts.Name = "btnCheckForPorts"
        Me.btnCheckForPorts.Size = New System.Drawing.Size(120, 64)
        Me.btnCheckForPorts.TabIndex = 774
        Me.btnCheckForPorts.Text = "Check for &Ports"
        Me.read_panel_continuous.BackColor = System.Drawing.SystemColors.Control
        Me.read_panel_continuous.Cursor = System.Windows.Forms.Cursors.Default
        Me.read_panel_continuous.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.read_panel_continuous.ForeColor = System.Drawing.SystemColors.ControlText
        Me.read_panel_continuous.Location = New System.Drawing.Point(16, 64)
        Me.read_panel_continuous.Name = "read_panel_continuous"
        Me.read_panel_continuous.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.read_panel_continuous.Size = New System.Drawing.Size(193, 41)
        Me.read_panel_continuous.TabIndex = 775
        Me.read_panel_continuous.Text = "Read PMC Continuous"
        Me.Clear_Checkboxes.BackColor = System.Drawing.SystemColors.Control
        Me.Clear_Checkboxes.Cursor = System.Windows.Forms.Cursors.Default
        Me.Clear_Checkboxes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear_Checkboxes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Clear_Checkboxes.Location = New System.Drawing.Point(16, 112)
        Me.Clear_Checkboxes.Name = "Clear_Checkboxes"
        Me.Clear_Checkboxes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Clear_Checkboxes.Size = New System.Drawing.Size(193, 41)
        Me.Clear_Checkboxes.TabIndex = 776
        Me.Clear_Checkboxes.Text = "Clear All Checkboxes"
        Me.Manual_Input.Location = New System.Drawing.Point(16, 216)
        Me.Manual_Input.Name = "Manual_Input"
        Me.Manual_Input.Size = New System.Drawing.Size(192, 20)
        Me.Manual_Input.TabIndex = 779
        Me.Manual_Input.Text = "AAAAAA0000"
        Me.Manual_Input.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Send_String.BackColor = System.Drawing.SystemColors.Control
        Me.Send_String.Cursor = System.Windows.Forms.Cursors.Default
        Me.Send_String.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Send_String.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Send_String.Location = New System.Drawing.Point(16, 240)
        Me.Send_String.Name = "Send_String"
        Me.Send_String.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Send_String.Size = New System.Drawing.Size(193, 41)
        Me.Send_String.TabIndex = 780
        Me.Send_String.Text = "Send String"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(880, 486)
        Me.Controls.Add(Me.Send_String)
        Me.Controls.Add(Me.Manual_Input)
        Me.Controls.Add(Me.Clear_Checkboxes)
        Me.Controls.Add(Me.read_panel_continuous)
        Me.Controls.Add(Me.btnCheckForPorts)
        Me.Controls.Add(Me.clstPorts)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.chk_p10_yel)
        Me.Controls.Add(Me.chk_p9_yel)
        Me.Controls.Add(Me.chk_p8_yel)
        Me.Controls.Add(Me.chk_p7_yel)
        Me.Controls.Add(Me.chk_p6_yel)
        Me.Controls.Add(Me.chk_p5_yel)
        Me.Controls.Add(Me.chk_p4_yel)
        Me.Controls.Add(Me.chk_p3_yel)
        Me.Controls.Add(Me.chk_p2_yel)
        Me.Controls.Add(Me.chk_p1_yel)
        Me.Controls.Add(Me.chk_o10_yel)
        Me.Controls.Add(Me.chk_o9_yel)
        Me.Controls.Add(Me.chk_o8_yel)
        Me.Controls.Add(Me.chk_o7_yel)
        Me.Controls.Add(Me.chk_o6_yel)
        Me.Controls.Add(Me.chk_o5_yel)
        Me.Controls.Add(Me.chk_o4_yel)
        Me.Controls.Add(Me.chk_o3_yel)
        Me.Controls.Add(Me.chk_o2_yel)
        Me.Controls.Add(Me.chk_o1_yel)
        Me.Controls.Add(Me.chk_n10_yel)
        Me.Controls.Add(Me.chk_n9_yel)
        Me.Controls.Add(Me.chk_n8_yel)
        Me.Controls.Add(Me.chk_n7_yel)
        Me.Controls.Add(Me.chk_n6_yel)
        Me.Controls.Add(Me.chk_n5_yel)
        Me.Controls.Add(Me.chk_n4_yel)
        Me.Controls.Add(Me.chk_n3_yel)
        Me.Controls.Add(Me.chk_n2_yel)
        Me.Controls.Add(Me.chk_n1_yel)
        Me.Controls.Add(Me.chk_m10_yel)
        Me.Controls.Add(Me.chk_m9_yel)
        Me.Controls.Add(Me.chk_m8_yel)
        Me.Controls.Add(Me.chk_m7_yel)
        Me.Controls.Add(Me.chk_m6_yel)
        Me.Controls.Add(Me.chk_m5_yel)
        Me.Controls.Add(Me.chk_m4_yel)
        Me.Controls.Add(Me.chk_m3_yel)
        Me.Controls.Add(Me.chk_m2_yel)
        Me.Controls.Add(Me.chk_m1_yel)
        Me.Controls.Add(Me.chk_l10_yel)
        Me.Controls.Add(Me.chk_l9_yel)
        Me.Controls.Add(Me.chk_l8_yel)
        Me.Controls.Add(Me.chk_l7_yel)
        Me.Controls.Add(Me.chk_l6_yel)
        Me.Controls.Add(Me.chk_l5_yel)
        Me.Controls.Add(Me.chk_l4_yel)
        Me.Controls.Add(Me.chk_l3_yel)
        Me.Controls.Add(Me.chk_l2_yel)
        Me.Controls.Add(Me.chk_l1_yel)
        Me.Controls.Add(Me.chk_k10_yel)
        Me.Controls.Add(Me.chk_k9_yel)
        Me.Controls.Add(Me.chk_k8_yel)
        Me.Controls.Add(Me.chk_k7_yel)
        Me.Controls.Add(Me.chk_k6_yel)
        Me.Controls.Add(Me.chk_k5_yel)
        Me.Controls.Add(Me.chk_k4_yel)
        Me.Controls.Add(Me.chk_k3_yel)
        Me.Controls.Add(Me.chk_k2_yel)
        Me.Controls.Add(Me.chk_k1_yel)
        Me.Controls.Add(Me.chk_j10_yel)
        Me.Controls.Add(Me.chk_j9_yel)
        Me.Controls.Add(Me.chk_j8_yel)
        Me.Controls.Add(Me.chk_j7_yel)
        Me.Controls.Add(Me.chk_j6_yel)
        Me.Controls.Add(Me.chk_j5_yel)
        Me.Controls.Add(Me.chk_j4_yel)
        Me.Controls.Add(Me.chk_j3_yel)
        Me.Controls.Add(Me.chk_j2_yel)
        Me.Controls.Add(Me.chk_j1_yel)
        Me.Controls.Add(Me.chk_i10_yel)
        Me.Controls.Add(Me.chk_i9_yel)
        Me.Controls.Add(Me.chk_i8_yel)
        Me.Controls.Add(Me.chk_i7_yel)
        Me.Controls.Add(Me.chk_i6_yel)
        Me.Controls.Add(Me.chk_i5_yel)
        Me.Controls.Add(Me.chk_i4_yel)
        Me.Controls.Add(Me.chk_i3_yel)
        Me.Controls.Add(Me.chk_i2_yel)
        Me.Controls.Add(Me.chk_i1_yel)
        Me.Controls.Add(Me.chk_h10_yel)
        Me.Controls.Add(Me.chk_h9_yel)
        Me.Controls.Add(Me.chk_h8_yel)
        Me.Controls.Add(Me.chk_h7_yel)
        Me.Controls.Add(Me.chk_h6_yel)
        Me.Controls.Add(Me.chk_h5_yel)
        Me.Controls.Add(Me.chk_h4_yel)
        Me.Controls.Add(Me.chk_h3_yel)
        Me.Controls.Add(Me.chk_h2_yel)
        Me.Controls.Add(Me.chk_h1_yel)
        Me.Controls.Add(Me.chk_g10_yel)
        Me.Controls.Add(Me.chk_g9_yel)
        Me.Controls.Add(Me.chk_g8_yel)
        Me.Controls.Add(Me.chk_g7_yel)
        Me.Controls.Add(Me.chk_g6_yel)
        Me.Controls.Add(Me.chk_g5_yel)
        Me.Controls.Add(Me.chk_g4_yel)
        Me.Controls.Add(Me.chk_g3_yel)
        Me.Controls.Add(Me.chk_g2_yel)
        Me.Controls.Add(Me.chk_g1_yel)
        Me.Controls.Add(Me.chk_f10_yel)
        Me.Controls.Add(Me.chk_f9_yel)
        Me.Controls.Add(Me.chk_f8_yel)
        Me.Controls.Add(Me.chk_f7_yel)
        Me.Controls.Add(Me.chk_f6_yel)
        Me.Controls.Add(Me.chk_f5_yel)
        Me.Controls.Add(Me.chk_f4_yel)
        Me.Controls.Add(Me.chk_f3_yel)
        Me.Controls.Add(Me.chk_f2_yel)
        Me.Controls.Add(Me.chk_f1_yel)
        Me.Controls.Add(Me.chk_e10_yel)
        Me.Controls.Add(Me.chk_e9_yel)
        Me.Controls.Add(Me.chk_e8_yel)
        Me.Controls.Add(Me.chk_e7_yel)
        Me.Controls.Add(Me.chk_e6_yel)
        Me.Controls.Add(Me.chk_e5_yel)
        Me.Controls.Add(Me.chk_e4_yel)
        Me.Controls.Add(Me.chk_e3_yel)
        Me.Controls.Add(Me.chk_e2_yel)
        Me.Controls.Add(Me.chk_e1_yel)
        Me.Controls.Add(Me.chk_d10_yel)
        Me.Controls.Add(Me.chk_d9_yel)
        Me.Controls.Add(Me.chk_d8_yel)
        Me.Controls.Add(Me.chk_d7_yel)
        Me.Controls.Add(Me.chk_d6_yel)
        Me.Controls.Add(Me.chk_d5_yel)
        Me.Controls.Add(Me.chk_d4_yel)
        Me.Controls.Add(Me.chk_d3_yel)
        Me.Controls.Add(Me.chk_d2_yel)
        Me.Controls.Add(Me.chk_d1_yel)
        Me.Controls.Add(Me.chk_c10_yel)
        Me.Controls.Add(Me.chk_c9_yel)
        Me.Controls.Add(Me.chk_c8_yel)
        Me.Controls.Add(Me.chk_c7_yel)
        Me.Controls.Add(Me.chk_c6_yel)
        Me.Controls.Add(Me.chk_c5_yel)
        Me.Controls.Add(Me.chk_c4_yel)
        Me.Controls.Add(Me.chk_c3_yel)
        Me.Controls.Add(Me.chk_c2_yel)
        Me.Controls.Add(Me.chk_c1_yel)
        Me.Controls.Add(Me.chk_b10_yel)
        Me.Controls.Add(Me.chk_b9_yel)
        Me.Controls.Add(Me.chk_b8_yel)
        Me.Controls.Add(Me.chk_b7_yel)
        Me.Controls.Add(Me.chk_b6_yel)
        Me.Controls.Add(Me.chk_b5_yel)
        Me.Controls.Add(Me.chk_b4_yel)
        Me.Controls.Add(Me.chk_b3_yel)
        Me.Controls.Add(Me.chk_b2_yel)
        Me.Controls.Add(Me.chk_b1_yel)
        Me.Controls.Add(Me.chk_a10_yel)
        Me.Controls.Add(Me.chk_a9_yel)
        Me.Controls.Add(Me.chk_a8_yel)
        Me.Controls.Add(Me.chk_a7_yel)
        Me.Controls.Add(Me.chk_a6_yel)
        Me.Controls.Add(Me.chk_a5_yel)
        Me.Controls.Add(Me.chk_a4_yel)
        Me.Controls.Add(Me.chk_a3_yel)
        Me.Controls.Add(Me.chk_a2_yel)
        Me.Controls.Add(Me.chk_a1_yel)
        Me.Controls.Add(Me.chk_p10_blu)
        Me.Controls.Add(Me.chk_p9_blu)
        Me.Controls.Add(Me.chk_p8_blu)
        Me.Controls.Add(Me.chk_p7_blu)
        Me.Controls.Add(Me.chk_p6_blu)
        Me.Controls.Add(Me.chk_p5_blu)
        Me.Controls.Add(Me.chk_p4_blu)
        Me.Controls.Add(Me.chk_p3_blu)
        Me.Controls.Add(Me.chk_p2_blu)
        Me.Controls.Add(Me.chk_p1_blu)
        Me.Controls.Add(Me.chk_o10_blu)
        Me.Controls.Add(Me.chk_o9_blu)
        Me.Controls.Add(Me.chk_o8_blu)
        Me.Controls.Add(Me.chk_o7_blu)
        Me.Controls.Add(Me.chk_o6_blu)
        Me.Controls.Add(Me.chk_o5_blu)
        Me.Controls.Add(Me.chk_o4_blu)
        Me.Controls.Add(Me.chk_o3_blu)
        Me.Controls.Add(Me.chk_o2_blu)
        Me.Controls.Add(Me.chk_o1_blu)
        Me.Controls.Add(Me.chk_n10_blu)
        Me.Controls.Add(Me.chk_n9_blu)
        Me.Controls.Add(Me.chk_n8_blu)
        Me.Controls.Add(Me.chk_n7_blu)
        Me.Controls.Add(Me.chk_n6_blu)
        Me.Controls.Add(Me.chk_n5_blu)
        Me.Controls.Add(Me.chk_n4_blu)
        Me.Controls.Add(Me.chk_n3_blu)
        Me.Controls.Add(Me.chk_n2_blu)
        Me.Controls.Add(Me.chk_n1_blu)
        Me.Controls.Add(Me.chk_m10_blu)
        Me.Controls.Add(Me.chk_m9_blu)
        Me.Controls.Add(Me.chk_m8_blu)
        Me.Controls.Add(Me.chk_m7_blu)
        Me.Controls.Add(Me.chk_m6_blu)
        Me.Controls.Add(Me.chk_m5_blu)
        Me.Controls.Add(Me.chk_m4_blu)
        Me.Controls.Add(Me.chk_m3_blu)
        Me.Controls.Add(Me.chk_m2_blu)
        Me.Controls.Add(Me.chk_m1_blu)
        Me.Controls.Add(Me.chk_l10_blu)
    End Sub
#End Region 
End Class
