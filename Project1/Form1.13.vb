Imports Microsoft.VisualBasic.Compatibility
Imports System.Math

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        CType(Me.led_p10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.led_p10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_p1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a10_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a9_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a8_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a7_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a6_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a5_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a4_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a3_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a2_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a1_yel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'status
        '
        Me.status.AcceptsReturn = True
        Me.status.AutoSize = False
        Me.status.BackColor = System.Drawing.SystemColors.Window
        Me.status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.status.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.status.Location = New System.Drawing.Point(16, 416)
        Me.status.MaxLength = 0
        Me.status.Multiline = True
        Me.status.Name = "status"
        Me.status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.status.Size = New System.Drawing.Size(193, 49)
        Me.status.TabIndex = 61
        Me.status.Text = "Status Window"
        Me.status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'read_panel_once
        '
        Me.read_panel_once.BackColor = System.Drawing.SystemColors.Control
        Me.read_panel_once.Cursor = System.Windows.Forms.Cursors.Default
        Me.read_panel_once.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.read_panel_once.ForeColor = System.Drawing.SystemColors.ControlText
        Me.read_panel_once.Location = New System.Drawing.Point(16, 16)
        Me.read_panel_once.Name = "read_panel_once"
        Me.read_panel_once.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.read_panel_once.Size = New System.Drawing.Size(193, 41)
        Me.read_panel_once.TabIndex = 57
        Me.read_panel_once.Text = "Read PMC Once"
        '
        'led_a1_blu
        '
        Me.led_a1_blu.BackColor = System.Drawing.Color.Blue
        Me.led_a1_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_a1_blu.ForeColor = System.Drawing.Color.White
        Me.led_a1_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_a1_blu.Location = New System.Drawing.Point(248, 56)
        Me.led_a1_blu.Name = "led_a1_blu"
        Me.led_a1_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_a1_blu.TabIndex = 63
        '
        'led_a2_blu
        '
        Me.led_a2_blu.BackColor = System.Drawing.Color.Blue
        Me.led_a2_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_a2_blu.ForeColor = System.Drawing.Color.White
        Me.led_a2_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_a2_blu.Location = New System.Drawing.Point(248, 72)
        Me.led_a2_blu.Name = "led_a2_blu"
        Me.led_a2_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_a2_blu.TabIndex = 64
        '
        'led_a3_blu
        '
        Me.led_a3_blu.BackColor = System.Drawing.Color.Blue
        Me.led_a3_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_a3_blu.ForeColor = System.Drawing.Color.White
        Me.led_a3_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_a3_blu.Location = New System.Drawing.Point(248, 88)
        Me.led_a3_blu.Name = "led_a3_blu"
        Me.led_a3_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_a3_blu.TabIndex = 65
        '
        'led_a4_blu
        '
        Me.led_a4_blu.BackColor = System.Drawing.Color.Blue
        Me.led_a4_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_a4_blu.ForeColor = System.Drawing.Color.White
        Me.led_a4_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_a4_blu.Location = New System.Drawing.Point(248, 104)
        Me.led_a4_blu.Name = "led_a4_blu"
        Me.led_a4_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_a4_blu.TabIndex = 66
        '
        'led_a5_blu
        '
        Me.led_a5_blu.BackColor = System.Drawing.Color.Blue
        Me.led_a5_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_a5_blu.ForeColor = System.Drawing.Color.White
        Me.led_a5_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_a5_blu.Location = New System.Drawing.Point(248, 120)
        Me.led_a5_blu.Name = "led_a5_blu"
        Me.led_a5_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_a5_blu.TabIndex = 67
        '
        'led_a10_blu
        '
        Me.led_a10_blu.BackColor = System.Drawing.Color.Blue
        Me.led_a10_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_a10_blu.ForeColor = System.Drawing.Color.White
        Me.led_a10_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_a10_blu.Location = New System.Drawing.Point(248, 208)
        Me.led_a10_blu.Name = "led_a10_blu"
        Me.led_a10_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_a10_blu.TabIndex = 72
        '
        'led_a9_blu
        '
        Me.led_a9_blu.BackColor = System.Drawing.Color.Blue
        Me.led_a9_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_a9_blu.ForeColor = System.Drawing.Color.White
        Me.led_a9_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_a9_blu.Location = New System.Drawing.Point(248, 192)
        Me.led_a9_blu.Name = "led_a9_blu"
        Me.led_a9_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_a9_blu.TabIndex = 71
        '
        'led_a8_blu
        '
        Me.led_a8_blu.BackColor = System.Drawing.Color.Blue
        Me.led_a8_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_a8_blu.ForeColor = System.Drawing.Color.White
        Me.led_a8_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_a8_blu.Location = New System.Drawing.Point(248, 176)
        Me.led_a8_blu.Name = "led_a8_blu"
        Me.led_a8_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_a8_blu.TabIndex = 70
        '
        'led_a7_blu
        '
        Me.led_a7_blu.BackColor = System.Drawing.Color.Blue
        Me.led_a7_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_a7_blu.ForeColor = System.Drawing.Color.White
        Me.led_a7_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_a7_blu.Location = New System.Drawing.Point(248, 160)
        Me.led_a7_blu.Name = "led_a7_blu"
        Me.led_a7_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_a7_blu.TabIndex = 69
        '
        'led_a6_blu
        '
        Me.led_a6_blu.BackColor = System.Drawing.Color.Blue
        Me.led_a6_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_a6_blu.ForeColor = System.Drawing.Color.White
        Me.led_a6_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_a6_blu.Location = New System.Drawing.Point(248, 144)
        Me.led_a6_blu.Name = "led_a6_blu"
        Me.led_a6_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_a6_blu.TabIndex = 68
        '
        'a_label
        '
        Me.a_label.BackColor = System.Drawing.Color.Blue
        Me.a_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a_label.ForeColor = System.Drawing.Color.White
        Me.a_label.Location = New System.Drawing.Point(248, 32)
        Me.a_label.Name = "a_label"
        Me.a_label.Size = New System.Drawing.Size(16, 24)
        Me.a_label.TabIndex = 73
        Me.a_label.Text = "A"
        Me.a_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(232, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 16)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Blue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(232, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Blue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(232, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Blue
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(232, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Blue
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(232, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 78
        Me.Label5.Text = "5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Blue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(232, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 16)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Blue
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(232, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 16)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Blue
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(232, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 16)
        Me.Label8.TabIndex = 81
        Me.Label8.Text = "8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Blue
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(232, 192)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 16)
        Me.Label9.TabIndex = 82
        Me.Label9.Text = "9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Blue
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(224, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 16)
        Me.Label10.TabIndex = 83
        Me.Label10.Text = "10"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Blue
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(264, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 24)
        Me.Label11.TabIndex = 94
        Me.Label11.Text = "B"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'led_b10_blu
        '
        Me.led_b10_blu.BackColor = System.Drawing.Color.Blue
        Me.led_b10_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_b10_blu.ForeColor = System.Drawing.Color.White
        Me.led_b10_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_b10_blu.Location = New System.Drawing.Point(264, 208)
        Me.led_b10_blu.Name = "led_b10_blu"
        Me.led_b10_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_b10_blu.TabIndex = 93
        '
        'led_b9_blu
        '
        Me.led_b9_blu.BackColor = System.Drawing.Color.Blue
        Me.led_b9_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_b9_blu.ForeColor = System.Drawing.Color.White
        Me.led_b9_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_b9_blu.Location = New System.Drawing.Point(264, 192)
        Me.led_b9_blu.Name = "led_b9_blu"
        Me.led_b9_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_b9_blu.TabIndex = 92
        '
        'led_b8_blu
        '
        Me.led_b8_blu.BackColor = System.Drawing.Color.Blue
        Me.led_b8_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_b8_blu.ForeColor = System.Drawing.Color.White
        Me.led_b8_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_b8_blu.Location = New System.Drawing.Point(264, 176)
        Me.led_b8_blu.Name = "led_b8_blu"
        Me.led_b8_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_b8_blu.TabIndex = 91
        '
        'led_b7_blu
        '
        Me.led_b7_blu.BackColor = System.Drawing.Color.Blue
        Me.led_b7_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_b7_blu.ForeColor = System.Drawing.Color.White
        Me.led_b7_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_b7_blu.Location = New System.Drawing.Point(264, 160)
        Me.led_b7_blu.Name = "led_b7_blu"
        Me.led_b7_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_b7_blu.TabIndex = 90
        '
        'led_b6_blu
        '
        Me.led_b6_blu.BackColor = System.Drawing.Color.Blue
        Me.led_b6_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_b6_blu.ForeColor = System.Drawing.Color.White
        Me.led_b6_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_b6_blu.Location = New System.Drawing.Point(264, 144)
        Me.led_b6_blu.Name = "led_b6_blu"
        Me.led_b6_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_b6_blu.TabIndex = 89
        '
        'led_b5_blu
        '
        Me.led_b5_blu.BackColor = System.Drawing.Color.Blue
        Me.led_b5_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_b5_blu.ForeColor = System.Drawing.Color.White
        Me.led_b5_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_b5_blu.Location = New System.Drawing.Point(264, 120)
        Me.led_b5_blu.Name = "led_b5_blu"
        Me.led_b5_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_b5_blu.TabIndex = 88
        '
        'led_b4_blu
        '
        Me.led_b4_blu.BackColor = System.Drawing.Color.Blue
        Me.led_b4_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_b4_blu.ForeColor = System.Drawing.Color.White
        Me.led_b4_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_b4_blu.Location = New System.Drawing.Point(264, 104)
        Me.led_b4_blu.Name = "led_b4_blu"
        Me.led_b4_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_b4_blu.TabIndex = 87
        '
        'led_b3_blu
        '
        Me.led_b3_blu.BackColor = System.Drawing.Color.Blue
        Me.led_b3_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_b3_blu.ForeColor = System.Drawing.Color.White
        Me.led_b3_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_b3_blu.Location = New System.Drawing.Point(264, 88)
        Me.led_b3_blu.Name = "led_b3_blu"
        Me.led_b3_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_b3_blu.TabIndex = 86
        '
        'led_b2_blu
        '
        Me.led_b2_blu.BackColor = System.Drawing.Color.Blue
        Me.led_b2_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_b2_blu.ForeColor = System.Drawing.Color.White
        Me.led_b2_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_b2_blu.Location = New System.Drawing.Point(264, 72)
        Me.led_b2_blu.Name = "led_b2_blu"
        Me.led_b2_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_b2_blu.TabIndex = 85
        '
        'led_b1_blu
        '
        Me.led_b1_blu.BackColor = System.Drawing.Color.Blue
        Me.led_b1_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_b1_blu.ForeColor = System.Drawing.Color.White
        Me.led_b1_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_b1_blu.Location = New System.Drawing.Point(264, 56)
        Me.led_b1_blu.Name = "led_b1_blu"
        Me.led_b1_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_b1_blu.TabIndex = 84
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Blue
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(280, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 24)
        Me.Label12.TabIndex = 105
        Me.Label12.Text = "C"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'led_c10_blu
        '
        Me.led_c10_blu.BackColor = System.Drawing.Color.Blue
        Me.led_c10_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_c10_blu.ForeColor = System.Drawing.Color.White
        Me.led_c10_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_c10_blu.Location = New System.Drawing.Point(280, 208)
        Me.led_c10_blu.Name = "led_c10_blu"
        Me.led_c10_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_c10_blu.TabIndex = 104
        '
        'led_c9_blu
        '
        Me.led_c9_blu.BackColor = System.Drawing.Color.Blue
        Me.led_c9_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_c9_blu.ForeColor = System.Drawing.Color.White
        Me.led_c9_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_c9_blu.Location = New System.Drawing.Point(280, 192)
        Me.led_c9_blu.Name = "led_c9_blu"
        Me.led_c9_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_c9_blu.TabIndex = 103
        '
        'led_c8_blu
        '
        Me.led_c8_blu.BackColor = System.Drawing.Color.Blue
        Me.led_c8_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_c8_blu.ForeColor = System.Drawing.Color.White
        Me.led_c8_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_c8_blu.Location = New System.Drawing.Point(280, 176)
        Me.led_c8_blu.Name = "led_c8_blu"
        Me.led_c8_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_c8_blu.TabIndex = 102
        '
        'led_c7_blu
        '
        Me.led_c7_blu.BackColor = System.Drawing.Color.Blue
        Me.led_c7_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_c7_blu.ForeColor = System.Drawing.Color.White
        Me.led_c7_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_c7_blu.Location = New System.Drawing.Point(280, 160)
        Me.led_c7_blu.Name = "led_c7_blu"
        Me.led_c7_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_c7_blu.TabIndex = 101
        '
        'led_c6_blu
        '
        Me.led_c6_blu.BackColor = System.Drawing.Color.Blue
        Me.led_c6_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_c6_blu.ForeColor = System.Drawing.Color.White
        Me.led_c6_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_c6_blu.Location = New System.Drawing.Point(280, 144)
        Me.led_c6_blu.Name = "led_c6_blu"
        Me.led_c6_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_c6_blu.TabIndex = 100
        '
        'led_c5_blu
        '
        Me.led_c5_blu.BackColor = System.Drawing.Color.Blue
        Me.led_c5_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_c5_blu.ForeColor = System.Drawing.Color.White
        Me.led_c5_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_c5_blu.Location = New System.Drawing.Point(280, 120)
        Me.led_c5_blu.Name = "led_c5_blu"
        Me.led_c5_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_c5_blu.TabIndex = 99
        '
        'led_c4_blu
        '
        Me.led_c4_blu.BackColor = System.Drawing.Color.Blue
        Me.led_c4_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_c4_blu.ForeColor = System.Drawing.Color.White
        Me.led_c4_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_c4_blu.Location = New System.Drawing.Point(280, 104)
        Me.led_c4_blu.Name = "led_c4_blu"
        Me.led_c4_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_c4_blu.TabIndex = 98
        '
        'led_c3_blu
        '
        Me.led_c3_blu.BackColor = System.Drawing.Color.Blue
        Me.led_c3_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_c3_blu.ForeColor = System.Drawing.Color.White
        Me.led_c3_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_c3_blu.Location = New System.Drawing.Point(280, 88)
        Me.led_c3_blu.Name = "led_c3_blu"
        Me.led_c3_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_c3_blu.TabIndex = 97
        '
        'led_c2_blu
        '
        Me.led_c2_blu.BackColor = System.Drawing.Color.Blue
        Me.led_c2_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_c2_blu.ForeColor = System.Drawing.Color.White
        Me.led_c2_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_c2_blu.Location = New System.Drawing.Point(280, 72)
        Me.led_c2_blu.Name = "led_c2_blu"
        Me.led_c2_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_c2_blu.TabIndex = 96
        '
        'led_c1_blu
        '
        Me.led_c1_blu.BackColor = System.Drawing.Color.Blue
        Me.led_c1_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_c1_blu.ForeColor = System.Drawing.Color.White
        Me.led_c1_blu.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        Me.led_c1_blu.Location = New System.Drawing.Point(280, 56)
        Me.led_c1_blu.Name = "led_c1_blu"
        Me.led_c1_blu.Size = New System.Drawing.Size(16, 16)
        Me.led_c1_blu.TabIndex = 95
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Blue
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(296, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 24)
        Me.Label13.TabIndex = 116
        Me.Label13.Text = "D"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'led_d10_blu
        '
        Me.led_d10_blu.BackColor = System.Drawing.Color.Blue
        Me.led_d10_blu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.led_d10_blu.ForeColor = System.Drawing.Color.White
    End Sub

#End Region

End Class
