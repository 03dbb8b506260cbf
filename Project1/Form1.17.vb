Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code"
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		'
		'led_o2_yel
		'
		Me.led_o2_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_o2_yel.Location = New System.Drawing.Point(496, 312)
		Me.led_o2_yel.Name = "led_o2_yel"
		Me.led_o2_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_o2_yel.TabIndex = 415
		'
		'led_o1_yel
		'
		Me.led_o1_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_o1_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_o1_yel.ForeColor = System.Drawing.Color.Black
		Me.led_o1_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_o1_yel.Location = New System.Drawing.Point(496, 296)
		Me.led_o1_yel.Name = "led_o1_yel"
		Me.led_o1_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_o1_yel.TabIndex = 414
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.Color.Yellow
		Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.ForeColor = System.Drawing.Color.Black
		Me.Label28.Location = New System.Drawing.Point(480, 272)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(16, 24)
		Me.Label28.TabIndex = 413
		Me.Label28.Text = "N"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'led_n10_yel
		'
		Me.led_n10_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_n10_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_n10_yel.ForeColor = System.Drawing.Color.Black
		Me.led_n10_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_n10_yel.Location = New System.Drawing.Point(480, 448)
		Me.led_n10_yel.Name = "led_n10_yel"
		Me.led_n10_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_n10_yel.TabIndex = 412
		'
		'led_n9_yel
		'
		Me.led_n9_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_n9_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_n9_yel.ForeColor = System.Drawing.Color.Black
		Me.led_n9_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_n9_yel.Location = New System.Drawing.Point(480, 432)
		Me.led_n9_yel.Name = "led_n9_yel"
		Me.led_n9_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_n9_yel.TabIndex = 411
		'
		'led_n8_yel
		'
		Me.led_n8_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_n8_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_n8_yel.ForeColor = System.Drawing.Color.Black
		Me.led_n8_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_n8_yel.Location = New System.Drawing.Point(480, 416)
		Me.led_n8_yel.Name = "led_n8_yel"
		Me.led_n8_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_n8_yel.TabIndex = 410
		'
		'led_n7_yel
		'
		Me.led_n7_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_n7_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_n7_yel.ForeColor = System.Drawing.Color.Black
		Me.led_n7_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_n7_yel.Location = New System.Drawing.Point(480, 400)
		Me.led_n7_yel.Name = "led_n7_yel"
		Me.led_n7_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_n7_yel.TabIndex = 409
		'
		'led_n6_yel
		'
		Me.led_n6_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_n6_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_n6_yel.ForeColor = System.Drawing.Color.Black
		Me.led_n6_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_n6_yel.Location = New System.Drawing.Point(480, 384)
		Me.led_n6_yel.Name = "led_n6_yel"
		Me.led_n6_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_n6_yel.TabIndex = 408
		'
		'led_n5_yel
		'
		Me.led_n5_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_n5_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_n5_yel.ForeColor = System.Drawing.Color.Black
		Me.led_n5_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_n5_yel.Location = New System.Drawing.Point(480, 360)
		Me.led_n5_yel.Name = "led_n5_yel"
		Me.led_n5_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_n5_yel.TabIndex = 407
		'
		'led_n4_yel
		'
		Me.led_n4_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_n4_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_n4_yel.ForeColor = System.Drawing.Color.Black
		Me.led_n4_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_n4_yel.Location = New System.Drawing.Point(480, 344)
		Me.led_n4_yel.Name = "led_n4_yel"
		Me.led_n4_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_n4_yel.TabIndex = 406
		'
		'led_n3_yel
		'
		Me.led_n3_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_n3_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_n3_yel.ForeColor = System.Drawing.Color.Black
		Me.led_n3_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_n3_yel.Location = New System.Drawing.Point(480, 328)
		Me.led_n3_yel.Name = "led_n3_yel"
		Me.led_n3_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_n3_yel.TabIndex = 405
		'
		'led_n2_yel
		'
		Me.led_n2_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_n2_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_n2_yel.ForeColor = System.Drawing.Color.Black
		Me.led_n2_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_n2_yel.Location = New System.Drawing.Point(480, 312)
		Me.led_n2_yel.Name = "led_n2_yel"
		Me.led_n2_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_n2_yel.TabIndex = 404
		'
		'led_n1_yel
		'
		Me.led_n1_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_n1_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_n1_yel.ForeColor = System.Drawing.Color.Black
		Me.led_n1_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_n1_yel.Location = New System.Drawing.Point(480, 296)
		Me.led_n1_yel.Name = "led_n1_yel"
		Me.led_n1_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_n1_yel.TabIndex = 403
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.Color.Yellow
		Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.Color.Black
		Me.Label29.Location = New System.Drawing.Point(464, 272)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(16, 24)
		Me.Label29.TabIndex = 402
		Me.Label29.Text = "M"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'led_m10_yel
		'
		Me.led_m10_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_m10_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_m10_yel.ForeColor = System.Drawing.Color.Black
		Me.led_m10_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_m10_yel.Location = New System.Drawing.Point(464, 448)
		Me.led_m10_yel.Name = "led_m10_yel"
		Me.led_m10_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_m10_yel.TabIndex = 401
		'
		'led_m9_yel
		'
		Me.led_m9_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_m9_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_m9_yel.ForeColor = System.Drawing.Color.Black
		Me.led_m9_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_m9_yel.Location = New System.Drawing.Point(464, 432)
		Me.led_m9_yel.Name = "led_m9_yel"
		Me.led_m9_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_m9_yel.TabIndex = 400
		'
		'led_m8_yel
		'
		Me.led_m8_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_m8_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_m8_yel.ForeColor = System.Drawing.Color.Black
		Me.led_m8_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_m8_yel.Location = New System.Drawing.Point(464, 416)
		Me.led_m8_yel.Name = "led_m8_yel"
		Me.led_m8_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_m8_yel.TabIndex = 399
		'
		'led_m7_yel
		'
		Me.led_m7_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_m7_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_m7_yel.ForeColor = System.Drawing.Color.Black
		Me.led_m7_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_m7_yel.Location = New System.Drawing.Point(464, 400)
		Me.led_m7_yel.Name = "led_m7_yel"
		Me.led_m7_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_m7_yel.TabIndex = 398
		'
		'led_m6_yel
		'
		Me.led_m6_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_m6_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_m6_yel.ForeColor = System.Drawing.Color.Black
		Me.led_m6_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_m6_yel.Location = New System.Drawing.Point(464, 384)
		Me.led_m6_yel.Name = "led_m6_yel"
		Me.led_m6_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_m6_yel.TabIndex = 397
		'
		'led_m5_yel
		'
		Me.led_m5_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_m5_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_m5_yel.ForeColor = System.Drawing.Color.Black
		Me.led_m5_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_m5_yel.Location = New System.Drawing.Point(464, 360)
		Me.led_m5_yel.Name = "led_m5_yel"
		Me.led_m5_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_m5_yel.TabIndex = 396
		'
		'led_m4_yel
		'
		Me.led_m4_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_m4_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_m4_yel.ForeColor = System.Drawing.Color.Black
		Me.led_m4_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_m4_yel.Location = New System.Drawing.Point(464, 344)
		Me.led_m4_yel.Name = "led_m4_yel"
		Me.led_m4_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_m4_yel.TabIndex = 395
		'
		'led_m3_yel
		'
		Me.led_m3_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_m3_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_m3_yel.ForeColor = System.Drawing.Color.Black
		Me.led_m3_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_m3_yel.Location = New System.Drawing.Point(464, 328)
		Me.led_m3_yel.Name = "led_m3_yel"
		Me.led_m3_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_m3_yel.TabIndex = 394
		'
		'led_m2_yel
		'
		Me.led_m2_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_m2_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_m2_yel.ForeColor = System.Drawing.Color.Black
		Me.led_m2_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_m2_yel.Location = New System.Drawing.Point(464, 312)
		Me.led_m2_yel.Name = "led_m2_yel"
		Me.led_m2_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_m2_yel.TabIndex = 393
		'
		'led_m1_yel
		'
		Me.led_m1_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_m1_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_m1_yel.ForeColor = System.Drawing.Color.Black
		Me.led_m1_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_m1_yel.Location = New System.Drawing.Point(464, 296)
		Me.led_m1_yel.Name = "led_m1_yel"
		Me.led_m1_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_m1_yel.TabIndex = 392
		'
		'Label30
		'
		Me.Label30.BackColor = System.Drawing.Color.Yellow
		Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.ForeColor = System.Drawing.Color.Black
		Me.Label30.Location = New System.Drawing.Point(440, 272)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(16, 24)
		Me.Label30.TabIndex = 391
		Me.Label30.Text = "L"
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'led_l10_yel
		'
		Me.led_l10_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_l10_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_l10_yel.ForeColor = System.Drawing.Color.Black
		Me.led_l10_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_l10_yel.Location = New System.Drawing.Point(440, 448)
		Me.led_l10_yel.Name = "led_l10_yel"
		Me.led_l10_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_l10_yel.TabIndex = 390
		'
		'led_l9_yel
		'
		Me.led_l9_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_l9_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_l9_yel.ForeColor = System.Drawing.Color.Black
		Me.led_l9_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_l9_yel.Location = New System.Drawing.Point(440, 432)
		Me.led_l9_yel.Name = "led_l9_yel"
		Me.led_l9_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_l9_yel.TabIndex = 389
		'
		'led_l8_yel
		'
		Me.led_l8_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_l8_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_l8_yel.ForeColor = System.Drawing.Color.Black
		Me.led_l8_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_l8_yel.Location = New System.Drawing.Point(440, 416)
		Me.led_l8_yel.Name = "led_l8_yel"
		Me.led_l8_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_l8_yel.TabIndex = 388
		'
		'led_l7_yel
		'
		Me.led_l7_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_l7_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_l7_yel.ForeColor = System.Drawing.Color.Black
		Me.led_l7_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_l7_yel.Location = New System.Drawing.Point(440, 400)
		Me.led_l7_yel.Name = "led_l7_yel"
		Me.led_l7_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_l7_yel.TabIndex = 387
		'
		'led_l6_yel
		'
		Me.led_l6_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_l6_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_l6_yel.ForeColor = System.Drawing.Color.Black
		Me.led_l6_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_l6_yel.Location = New System.Drawing.Point(440, 384)
		Me.led_l6_yel.Name = "led_l6_yel"
		Me.led_l6_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_l6_yel.TabIndex = 386
		'
		'led_l5_yel
		'
		Me.led_l5_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_l5_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_l5_yel.ForeColor = System.Drawing.Color.Black
		Me.led_l5_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_l5_yel.Location = New System.Drawing.Point(440, 360)
		Me.led_l5_yel.Name = "led_l5_yel"
		Me.led_l5_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_l5_yel.TabIndex = 385
		'
		'led_l4_yel
		'
		Me.led_l4_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_l4_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_l4_yel.ForeColor = System.Drawing.Color.Black
		Me.led_l4_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_l4_yel.Location = New System.Drawing.Point(440, 344)
		Me.led_l4_yel.Name = "led_l4_yel"
		Me.led_l4_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_l4_yel.TabIndex = 384
		'
		'led_l3_yel
		'
		Me.led_l3_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_l3_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_l3_yel.ForeColor = System.Drawing.Color.Black
		Me.led_l3_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_l3_yel.Location = New System.Drawing.Point(440, 328)
		Me.led_l3_yel.Name = "led_l3_yel"
		Me.led_l3_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_l3_yel.TabIndex = 383
		'
		'led_l2_yel
		'
		Me.led_l2_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_l2_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_l2_yel.ForeColor = System.Drawing.Color.Black
		Me.led_l2_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_l2_yel.Location = New System.Drawing.Point(440, 312)
		Me.led_l2_yel.Name = "led_l2_yel"
		Me.led_l2_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_l2_yel.TabIndex = 382
		'
		'led_l1_yel
		'
		Me.led_l1_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_l1_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_l1_yel.ForeColor = System.Drawing.Color.Black
		Me.led_l1_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_l1_yel.Location = New System.Drawing.Point(440, 296)
		Me.led_l1_yel.Name = "led_l1_yel"
		Me.led_l1_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_l1_yel.TabIndex = 381
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.Color.Yellow
		Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.Color.Black
		Me.Label31.Location = New System.Drawing.Point(424, 272)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(16, 24)
		Me.Label31.TabIndex = 380
		Me.Label31.Text = "K"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'led_k10_yel
		'
		Me.led_k10_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_k10_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_k10_yel.ForeColor = System.Drawing.Color.Black
		Me.led_k10_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_k10_yel.Location = New System.Drawing.Point(424, 448)
		Me.led_k10_yel.Name = "led_k10_yel"
		Me.led_k10_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_k10_yel.TabIndex = 379
		'
		'led_k9_yel
		'
		Me.led_k9_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_k9_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_k9_yel.ForeColor = System.Drawing.Color.Black
		Me.led_k9_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_k9_yel.Location = New System.Drawing.Point(424, 432)
		Me.led_k9_yel.Name = "led_k9_yel"
		Me.led_k9_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_k9_yel.TabIndex = 378
		'
		'led_k8_yel
		'
		Me.led_k8_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_k8_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_k8_yel.ForeColor = System.Drawing.Color.Black
		Me.led_k8_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_k8_yel.Location = New System.Drawing.Point(424, 416)
		Me.led_k8_yel.Name = "led_k8_yel"
		Me.led_k8_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_k8_yel.TabIndex = 377
		'
		'led_k7_yel
		'
		Me.led_k7_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_k7_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_k7_yel.ForeColor = System.Drawing.Color.Black
		Me.led_k7_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_k7_yel.Location = New System.Drawing.Point(424, 400)
		Me.led_k7_yel.Name = "led_k7_yel"
		Me.led_k7_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_k7_yel.TabIndex = 376
		'
		'led_k6_yel
		'
		Me.led_k6_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_k6_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_k6_yel.ForeColor = System.Drawing.Color.Black
		Me.led_k6_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_k6_yel.Location = New System.Drawing.Point(424, 384)
		Me.led_k6_yel.Name = "led_k6_yel"
		Me.led_k6_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_k6_yel.TabIndex = 375
		'
		'led_k5_yel
		'
		Me.led_k5_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_k5_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_k5_yel.ForeColor = System.Drawing.Color.Black
		Me.led_k5_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_k5_yel.Location = New System.Drawing.Point(424, 360)
		Me.led_k5_yel.Name = "led_k5_yel"
		Me.led_k5_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_k5_yel.TabIndex = 374
		'
		'led_k4_yel
		'
		Me.led_k4_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_k4_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_k4_yel.ForeColor = System.Drawing.Color.Black
		Me.led_k4_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_k4_yel.Location = New System.Drawing.Point(424, 344)
		Me.led_k4_yel.Name = "led_k4_yel"
		Me.led_k4_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_k4_yel.TabIndex = 373
		'
		'led_k3_yel
		'
		Me.led_k3_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_k3_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_k3_yel.ForeColor = System.Drawing.Color.Black
		Me.led_k3_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_k3_yel.Location = New System.Drawing.Point(424, 328)
		Me.led_k3_yel.Name = "led_k3_yel"
		Me.led_k3_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_k3_yel.TabIndex = 372
		'
		'led_k2_yel
		'
		Me.led_k2_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_k2_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_k2_yel.ForeColor = System.Drawing.Color.Black
		Me.led_k2_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_k2_yel.Location = New System.Drawing.Point(424, 312)
		Me.led_k2_yel.Name = "led_k2_yel"
		Me.led_k2_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_k2_yel.TabIndex = 371
		'
		'led_k1_yel
		'
		Me.led_k1_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_k1_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_k1_yel.ForeColor = System.Drawing.Color.Black
		Me.led_k1_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_k1_yel.Location = New System.Drawing.Point(424, 296)
		Me.led_k1_yel.Name = "led_k1_yel"
		Me.led_k1_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_k1_yel.TabIndex = 370
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.Color.Yellow
		Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.Color.Black
		Me.Label32.Location = New System.Drawing.Point(408, 272)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(16, 24)
		Me.Label32.TabIndex = 369
		Me.Label32.Text = "J"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'led_j10_yel
		'
		Me.led_j10_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_j10_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_j10_yel.ForeColor = System.Drawing.Color.Black
		Me.led_j10_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_j10_yel.Location = New System.Drawing.Point(408, 448)
		Me.led_j10_yel.Name = "led_j10_yel"
		Me.led_j10_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_j10_yel.TabIndex = 368
		'
		'led_j9_yel
		'
		Me.led_j9_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_j9_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_j9_yel.ForeColor = System.Drawing.Color.Black
		Me.led_j9_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_j9_yel.Location = New System.Drawing.Point(408, 432)
		Me.led_j9_yel.Name = "led_j9_yel"
		Me.led_j9_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_j9_yel.TabIndex = 367
		'
		'led_j8_yel
		'
		Me.led_j8_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_j8_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_j8_yel.ForeColor = System.Drawing.Color.Black
		Me.led_j8_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_j8_yel.Location = New System.Drawing.Point(408, 416)
		Me.led_j8_yel.Name = "led_j8_yel"
		Me.led_j8_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_j8_yel.TabIndex = 366
		'
		'led_j7_yel
		'
		Me.led_j7_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_j7_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_j7_yel.ForeColor = System.Drawing.Color.Black
		Me.led_j7_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_j7_yel.Location = New System.Drawing.Point(408, 400)
		Me.led_j7_yel.Name = "led_j7_yel"
		Me.led_j7_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_j7_yel.TabIndex = 365
		'
		'led_j6_yel
		'
		Me.led_j6_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_j6_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_j6_yel.ForeColor = System.Drawing.Color.Black
		Me.led_j6_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_j6_yel.Location = New System.Drawing.Point(408, 384)
		Me.led_j6_yel.Name = "led_j6_yel"
		Me.led_j6_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_j6_yel.TabIndex = 364
		'
		'led_j5_yel
		'
		Me.led_j5_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_j5_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_j5_yel.ForeColor = System.Drawing.Color.Black
		Me.led_j5_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_j5_yel.Location = New System.Drawing.Point(408, 360)
		Me.led_j5_yel.Name = "led_j5_yel"
		Me.led_j5_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_j5_yel.TabIndex = 363
		'
		'led_j4_yel
		'
		Me.led_j4_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_j4_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_j4_yel.ForeColor = System.Drawing.Color.Black
		Me.led_j4_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_j4_yel.Location = New System.Drawing.Point(408, 344)
		Me.led_j4_yel.Name = "led_j4_yel"
		Me.led_j4_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_j4_yel.TabIndex = 362
		'
		'led_j3_yel
		'
		Me.led_j3_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_j3_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_j3_yel.ForeColor = System.Drawing.Color.Black
		Me.led_j3_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_j3_yel.Location = New System.Drawing.Point(408, 328)
		Me.led_j3_yel.Name = "led_j3_yel"
		Me.led_j3_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_j3_yel.TabIndex = 361
		'
		'led_j2_yel
		'
		Me.led_j2_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_j2_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_j2_yel.ForeColor = System.Drawing.Color.Black
		Me.led_j2_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_j2_yel.Location = New System.Drawing.Point(408, 312)
		Me.led_j2_yel.Name = "led_j2_yel"
		Me.led_j2_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_j2_yel.TabIndex = 360
		'
		'led_j1_yel
		'
		Me.led_j1_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_j1_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_j1_yel.ForeColor = System.Drawing.Color.Black
		Me.led_j1_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_j1_yel.Location = New System.Drawing.Point(408, 296)
		Me.led_j1_yel.Name = "led_j1_yel"
		Me.led_j1_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_j1_yel.TabIndex = 359
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.Color.Yellow
		Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.Color.Black
		Me.Label33.Location = New System.Drawing.Point(392, 272)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(16, 24)
		Me.Label33.TabIndex = 358
		Me.Label33.Text = "I"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'led_i10_yel
		'
		Me.led_i10_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_i10_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_i10_yel.ForeColor = System.Drawing.Color.Black
		Me.led_i10_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_i10_yel.Location = New System.Drawing.Point(392, 448)
		Me.led_i10_yel.Name = "led_i10_yel"
		Me.led_i10_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_i10_yel.TabIndex = 357
		'
		'led_i9_yel
		'
		Me.led_i9_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_i9_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.led_i9_yel.ForeColor = System.Drawing.Color.Black
		Me.led_i9_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
		Me.led_i9_yel.Location = New System.Drawing.Point(392, 432)
		Me.led_i9_yel.Name = "led_i9_yel"
		Me.led_i9_yel.Size = New System.Drawing.Size(16, 16)
		Me.led_i9_yel.TabIndex = 356
		'
		'led_i8_yel
		'
		Me.led_i8_yel.BackColor = System.Drawing.Color.Yellow
		Me.led_i8_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region 
End Class
