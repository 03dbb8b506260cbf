Option Strict Off
Option Explicit On

Imports Microsoft.Win32
Imports System.Math
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
		'
		'led_d3_yel
		'
        led_d3_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_d3_yel.ForeColor = System.Drawing.Color.Black
        led_d3_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_d3_yel.Location = New System.Drawing.Point(296, 328)
        led_d3_yel.Name = "led_d3_yel"
        led_d3_yel.Size = New System.Drawing.Size(16, 16)
        led_d3_yel.TabIndex = 295
        '
        'led_d2_yel
        '
        led_d2_yel.BackColor = System.Drawing.Color.Yellow
        led_d2_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_d2_yel.ForeColor = System.Drawing.Color.Black
        led_d2_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_d2_yel.Location = New System.Drawing.Point(296, 312)
        led_d2_yel.Name = "led_d2_yel"
        led_d2_yel.Size = New System.Drawing.Size(16, 16)
        led_d2_yel.TabIndex = 294
        '
        'led_d1_yel
        '
        led_d1_yel.BackColor = System.Drawing.Color.Yellow
        led_d1_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_d1_yel.ForeColor = System.Drawing.Color.Black
        led_d1_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_d1_yel.Location = New System.Drawing.Point(296, 296)
        led_d1_yel.Name = "led_d1_yel"
        led_d1_yel.Size = New System.Drawing.Size(16, 16)
        led_d1_yel.TabIndex = 293
        '
        'Label39
        '
        Label39.BackColor = System.Drawing.Color.Yellow
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.ForeColor = System.Drawing.Color.Black
        Label39.Location = New System.Drawing.Point(280, 272)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(16, 24)
        Label39.TabIndex = 292
        Label39.Text = "C"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'led_c10_yel
        '
        led_c10_yel.BackColor = System.Drawing.Color.Yellow
        led_c10_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_c10_yel.ForeColor = System.Drawing.Color.Black
        led_c10_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_c10_yel.Location = New System.Drawing.Point(280, 448)
        led_c10_yel.Name = "led_c10_yel"
        led_c10_yel.Size = New System.Drawing.Size(16, 16)
        led_c10_yel.TabIndex = 291
        '
        'led_c9_yel
        '
        led_c9_yel.BackColor = System.Drawing.Color.Yellow
        led_c9_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_c9_yel.ForeColor = System.Drawing.Color.Black
        led_c9_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_c9_yel.Location = New System.Drawing.Point(280, 432)
        led_c9_yel.Name = "led_c9_yel"
        led_c9_yel.Size = New System.Drawing.Size(16, 16)
        led_c9_yel.TabIndex = 290
        '
        'led_c8_yel
        '
        led_c8_yel.BackColor = System.Drawing.Color.Yellow
        led_c8_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_c8_yel.ForeColor = System.Drawing.Color.Black
        led_c8_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_c8_yel.Location = New System.Drawing.Point(280, 416)
        led_c8_yel.Name = "led_c8_yel"
        led_c8_yel.Size = New System.Drawing.Size(16, 16)
        led_c8_yel.TabIndex = 289
        '
        'led_c7_yel
        '
        led_c7_yel.BackColor = System.Drawing.Color.Yellow
        led_c7_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_c7_yel.ForeColor = System.Drawing.Color.Black
        led_c7_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_c7_yel.Location = New System.Drawing.Point(280, 400)
        led_c7_yel.Name = "led_c7_yel"
        led_c7_yel.Size = New System.Drawing.Size(16, 16)
        led_c7_yel.TabIndex = 288
        '
        'led_c6_yel
        '
        led_c6_yel.BackColor = System.Drawing.Color.Yellow
        led_c6_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_c6_yel.ForeColor = System.Drawing.Color.Black
        led_c6_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_c6_yel.Location = New System.Drawing.Point(280, 384)
        led_c6_yel.Name = "led_c6_yel"
        led_c6_yel.Size = New System.Drawing.Size(16, 16)
        led_c6_yel.TabIndex = 287
        '
        'led_c5_yel
        '
        led_c5_yel.BackColor = System.Drawing.Color.Yellow
        led_c5_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_c5_yel.ForeColor = System.Drawing.Color.Black
        led_c5_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_c5_yel.Location = New System.Drawing.Point(280, 360)
        led_c5_yel.Name = "led_c5_yel"
        led_c5_yel.Size = New System.Drawing.Size(16, 16)
        led_c5_yel.TabIndex = 286
        '
        'led_c4_yel
        '
        led_c4_yel.BackColor = System.Drawing.Color.Yellow
        led_c4_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_c4_yel.ForeColor = System.Drawing.Color.Black
        led_c4_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_c4_yel.Location = New System.Drawing.Point(280, 344)
        led_c4_yel.Name = "led_c4_yel"
        led_c4_yel.Size = New System.Drawing.Size(16, 16)
        led_c4_yel.TabIndex = 285
        '
        'led_c3_yel
        '
        led_c3_yel.BackColor = System.Drawing.Color.Yellow
        led_c3_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_c3_yel.ForeColor = System.Drawing.Color.Black
        led_c3_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_c3_yel.Location = New System.Drawing.Point(280, 328)
        led_c3_yel.Name = "led_c3_yel"
        led_c3_yel.Size = New System.Drawing.Size(16, 16)
        led_c3_yel.TabIndex = 284
        '
        'led_c2_yel
        '
        led_c2_yel.BackColor = System.Drawing.Color.Yellow
        led_c2_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_c2_yel.ForeColor = System.Drawing.Color.Black
        led_c2_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_c2_yel.Location = New System.Drawing.Point(280, 312)
        led_c2_yel.Name = "led_c2_yel"
        led_c2_yel.Size = New System.Drawing.Size(16, 16)
        led_c2_yel.TabIndex = 283
        '
        'led_c1_yel
        '
        led_c1_yel.BackColor = System.Drawing.Color.Yellow
        led_c1_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_c1_yel.ForeColor = System.Drawing.Color.Black
        led_c1_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_c1_yel.Location = New System.Drawing.Point(280, 296)
        led_c1_yel.Name = "led_c1_yel"
        led_c1_yel.Size = New System.Drawing.Size(16, 16)
        led_c1_yel.TabIndex = 282
        '
        'Label40
        '
        Label40.BackColor = System.Drawing.Color.Yellow
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.ForeColor = System.Drawing.Color.Black
        Label40.Location = New System.Drawing.Point(264, 272)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(16, 24)
        Label40.TabIndex = 281
        Label40.Text = "B"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'led_b10_yel
        '
        led_b10_yel.BackColor = System.Drawing.Color.Yellow
        led_b10_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_b10_yel.ForeColor = System.Drawing.Color.Black
        led_b10_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_b10_yel.Location = New System.Drawing.Point(264, 448)
        led_b10_yel.Name = "led_b10_yel"
        led_b10_yel.Size = New System.Drawing.Size(16, 16)
        led_b10_yel.TabIndex = 280
        '
        'led_b9_yel
        '
        led_b9_yel.BackColor = System.Drawing.Color.Yellow
        led_b9_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_b9_yel.ForeColor = System.Drawing.Color.Black
        led_b9_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_b9_yel.Location = New System.Drawing.Point(264, 432)
        led_b9_yel.Name = "led_b9_yel"
        led_b9_yel.Size = New System.Drawing.Size(16, 16)
        led_b9_yel.TabIndex = 279
        '
        'led_b8_yel
        '
        led_b8_yel.BackColor = System.Drawing.Color.Yellow
        led_b8_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_b8_yel.ForeColor = System.Drawing.Color.Black
        led_b8_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_b8_yel.Location = New System.Drawing.Point(264, 416)
        led_b8_yel.Name = "led_b8_yel"
        led_b8_yel.Size = New System.Drawing.Size(16, 16)
        led_b8_yel.TabIndex = 278
        '
        'led_b7_yel
        '
        led_b7_yel.BackColor = System.Drawing.Color.Yellow
        led_b7_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_b7_yel.ForeColor = System.Drawing.Color.Black
        led_b7_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_b7_yel.Location = New System.Drawing.Point(264, 400)
        led_b7_yel.Name = "led_b7_yel"
        led_b7_yel.Size = New System.Drawing.Size(16, 16)
        led_b7_yel.TabIndex = 277
        '
        'led_b6_yel
        '
        led_b6_yel.BackColor = System.Drawing.Color.Yellow
        led_b6_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_b6_yel.ForeColor = System.Drawing.Color.Black
        led_b6_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_b6_yel.Location = New System.Drawing.Point(264, 384)
        led_b6_yel.Name = "led_b6_yel"
        led_b6_yel.Size = New System.Drawing.Size(16, 16)
        led_b6_yel.TabIndex = 276
        '
        'led_b5_yel
        '
        led_b5_yel.BackColor = System.Drawing.Color.Yellow
        led_b5_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_b5_yel.ForeColor = System.Drawing.Color.Black
        led_b5_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_b5_yel.Location = New System.Drawing.Point(264, 360)
        led_b5_yel.Name = "led_b5_yel"
        led_b5_yel.Size = New System.Drawing.Size(16, 16)
        led_b5_yel.TabIndex = 275
        '
        'led_b4_yel
        '
        led_b4_yel.BackColor = System.Drawing.Color.Yellow
        led_b4_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_b4_yel.ForeColor = System.Drawing.Color.Black
        led_b4_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_b4_yel.Location = New System.Drawing.Point(264, 344)
        led_b4_yel.Name = "led_b4_yel"
        led_b4_yel.Size = New System.Drawing.Size(16, 16)
        led_b4_yel.TabIndex = 274
        '
        'led_b3_yel
        '
        led_b3_yel.BackColor = System.Drawing.Color.Yellow
        led_b3_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_b3_yel.ForeColor = System.Drawing.Color.Black
        led_b3_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_b3_yel.Location = New System.Drawing.Point(264, 328)
        led_b3_yel.Name = "led_b3_yel"
        led_b3_yel.Size = New System.Drawing.Size(16, 16)
        led_b3_yel.TabIndex = 273
        '
        'led_b2_yel
        '
        led_b2_yel.BackColor = System.Drawing.Color.Yellow
        led_b2_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_b2_yel.ForeColor = System.Drawing.Color.Black
        led_b2_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_b2_yel.Location = New System.Drawing.Point(264, 312)
        led_b2_yel.Name = "led_b2_yel"
        led_b2_yel.Size = New System.Drawing.Size(16, 16)
        led_b2_yel.TabIndex = 272
        '
        'led_b1_yel
        '
        led_b1_yel.BackColor = System.Drawing.Color.Yellow
        led_b1_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_b1_yel.ForeColor = System.Drawing.Color.Black
        led_b1_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_b1_yel.Location = New System.Drawing.Point(264, 296)
        led_b1_yel.Name = "led_b1_yel"
        led_b1_yel.Size = New System.Drawing.Size(16, 16)
        led_b1_yel.TabIndex = 271
        '
        'Label41
        '
        Label41.BackColor = System.Drawing.Color.Yellow
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.ForeColor = System.Drawing.Color.Black
        Label41.Location = New System.Drawing.Point(224, 448)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(24, 16)
        Label41.TabIndex = 270
        Label41.Text = "10"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Label42.BackColor = System.Drawing.Color.Yellow
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.ForeColor = System.Drawing.Color.Black
        Label42.Location = New System.Drawing.Point(232, 432)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(16, 16)
        Label42.TabIndex = 269
        Label42.Text = "9"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Label43.BackColor = System.Drawing.Color.Yellow
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.ForeColor = System.Drawing.Color.Black
        Label43.Location = New System.Drawing.Point(232, 416)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(16, 16)
        Label43.TabIndex = 268
        Label43.Text = "8"
        Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Label44.BackColor = System.Drawing.Color.Yellow
        Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.ForeColor = System.Drawing.Color.Black
        Label44.Location = New System.Drawing.Point(232, 400)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(16, 16)
        Label44.TabIndex = 267
        Label44.Text = "7"
        Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Label45.BackColor = System.Drawing.Color.Yellow
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.ForeColor = System.Drawing.Color.Black
        Label45.Location = New System.Drawing.Point(232, 384)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(16, 16)
        Label45.TabIndex = 266
        Label45.Text = "6"
        Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Label46.BackColor = System.Drawing.Color.Yellow
        Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.ForeColor = System.Drawing.Color.Black
        Label46.Location = New System.Drawing.Point(232, 360)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(16, 16)
        Label46.TabIndex = 265
        Label46.Text = "5"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Label47.BackColor = System.Drawing.Color.Yellow
        Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.ForeColor = System.Drawing.Color.Black
        Label47.Location = New System.Drawing.Point(232, 344)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(16, 16)
        Label47.TabIndex = 264
        Label47.Text = "4"
        Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Label48.BackColor = System.Drawing.Color.Yellow
        Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.ForeColor = System.Drawing.Color.Black
        Label48.Location = New System.Drawing.Point(232, 328)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(16, 16)
        Label48.TabIndex = 263
        Label48.Text = "3"
        Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Label49.BackColor = System.Drawing.Color.Yellow
        Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.ForeColor = System.Drawing.Color.Black
        Label49.Location = New System.Drawing.Point(232, 312)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(16, 16)
        Label49.TabIndex = 262
        Label49.Text = "2"
        Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Label50.BackColor = System.Drawing.Color.Yellow
        Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.ForeColor = System.Drawing.Color.Black
        Label50.Location = New System.Drawing.Point(232, 296)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(16, 16)
        Label50.TabIndex = 261
        Label50.Text = "1"
        Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Label51.BackColor = System.Drawing.Color.Yellow
        Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.ForeColor = System.Drawing.Color.Black
        Label51.Location = New System.Drawing.Point(248, 272)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(16, 24)
        Label51.TabIndex = 260
        Label51.Text = "A"
        Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'led_a10_yel
        '
        led_a10_yel.BackColor = System.Drawing.Color.Yellow
        led_a10_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_a10_yel.ForeColor = System.Drawing.Color.Black
        led_a10_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_a10_yel.Location = New System.Drawing.Point(248, 448)
        led_a10_yel.Name = "led_a10_yel"
        led_a10_yel.Size = New System.Drawing.Size(16, 16)
        led_a10_yel.TabIndex = 259
        '
        'led_a9_yel
        '
        led_a9_yel.BackColor = System.Drawing.Color.Yellow
        led_a9_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_a9_yel.ForeColor = System.Drawing.Color.Black
        led_a9_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_a9_yel.Location = New System.Drawing.Point(248, 432)
        led_a9_yel.Name = "led_a9_yel"
        led_a9_yel.Size = New System.Drawing.Size(16, 16)
        led_a9_yel.TabIndex = 258
        '
        'led_a8_yel
        '
        led_a8_yel.BackColor = System.Drawing.Color.Yellow
        led_a8_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_a8_yel.ForeColor = System.Drawing.Color.Black
        led_a8_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_a8_yel.Location = New System.Drawing.Point(248, 416)
        led_a8_yel.Name = "led_a8_yel"
        led_a8_yel.Size = New System.Drawing.Size(16, 16)
        led_a8_yel.TabIndex = 257
        '
        'led_a7_yel
        '
        led_a7_yel.BackColor = System.Drawing.Color.Yellow
        led_a7_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_a7_yel.ForeColor = System.Drawing.Color.Black
        led_a7_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_a7_yel.Location = New System.Drawing.Point(248, 400)
        led_a7_yel.Name = "led_a7_yel"
        led_a7_yel.Size = New System.Drawing.Size(16, 16)
        led_a7_yel.TabIndex = 256
        '
        'led_a6_yel
        '
        led_a6_yel.BackColor = System.Drawing.Color.Yellow
        led_a6_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_a6_yel.ForeColor = System.Drawing.Color.Black
        led_a6_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_a6_yel.Location = New System.Drawing.Point(248, 384)
        led_a6_yel.Name = "led_a6_yel"
        led_a6_yel.Size = New System.Drawing.Size(16, 16)
        led_a6_yel.TabIndex = 255
        '
        'led_a5_yel
        '
        led_a5_yel.BackColor = System.Drawing.Color.Yellow
        led_a5_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_a5_yel.ForeColor = System.Drawing.Color.Black
        led_a5_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_a5_yel.Location = New System.Drawing.Point(248, 360)
        led_a5_yel.Name = "led_a5_yel"
        led_a5_yel.Size = New System.Drawing.Size(16, 16)
        led_a5_yel.TabIndex = 254
        '
        'led_a4_yel
        '
        led_a4_yel.BackColor = System.Drawing.Color.Yellow
        led_a4_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_a4_yel.ForeColor = System.Drawing.Color.Black
        led_a4_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_a4_yel.Location = New System.Drawing.Point(248, 344)
        led_a4_yel.Name = "led_a4_yel"
        led_a4_yel.Size = New System.Drawing.Size(16, 16)
        led_a4_yel.TabIndex = 253
        '
        'led_a3_yel
        '
        led_a3_yel.BackColor = System.Drawing.Color.Yellow
        led_a3_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_a3_yel.ForeColor = System.Drawing.Color.Black
        led_a3_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_a3_yel.Location = New System.Drawing.Point(248, 328)
        led_a3_yel.Name = "led_a3_yel"
        led_a3_yel.Size = New System.Drawing.Size(16, 16)
        led_a3_yel.TabIndex = 252
        '
        'led_a2_yel
        '
        led_a2_yel.BackColor = System.Drawing.Color.Yellow
        led_a2_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_a2_yel.ForeColor = System.Drawing.Color.Black
        led_a2_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_a2_yel.Location = New System.Drawing.Point(248, 312)
        led_a2_yel.Name = "led_a2_yel"
        led_a2_yel.Size = New System.Drawing.Size(16, 16)
        led_a2_yel.TabIndex = 251
        '
        'led_a1_yel
        '
        led_a1_yel.BackColor = System.Drawing.Color.Yellow
        led_a1_yel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        led_a1_yel.ForeColor = System.Drawing.Color.Black
        led_a1_yel.LedStyle = NationalInstruments.UI.LedStyle.Round3D
        led_a1_yel.Location = New System.Drawing.Point(248, 296)
        led_a1_yel.Name = "led_a1_yel"
        led_a1_yel.Size = New System.Drawing.Size(16, 16)
        led_a1_yel.TabIndex = 250
        '
        'GroupBox2
        '
        GroupBox2.BackColor = System.Drawing.Color.Yellow
        GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox2.ForeColor = System.Drawing.Color.Black
        GroupBox2.Location = New System.Drawing.Point(216, 256)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(648, 216)
        GroupBox2.TabIndex = 436
        GroupBox2.TabStop = False
        GroupBox2.Text = "Yellow Loop"
        '
        'Timer2
        '
        Timer2.Interval = 500
        '
        'chk_a1_blu
        '
        chk_a1_blu.BackColor = System.Drawing.Color.Blue
        chk_a1_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_a1_blu.Location = New System.Drawing.Point(568, 56)
        chk_a1_blu.Name = "chk_a1_blu"
        chk_a1_blu.Size = New System.Drawing.Size(16, 16)
        chk_a1_blu.TabIndex = 437
        '
        'chk_a2_blu
        '
        chk_a2_blu.BackColor = System.Drawing.Color.Blue
        chk_a2_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_a2_blu.Location = New System.Drawing.Point(568, 72)
        chk_a2_blu.Name = "chk_a2_blu"
        chk_a2_blu.Size = New System.Drawing.Size(16, 16)
        chk_a2_blu.TabIndex = 438
        '
        'chk_a3_blu
        '
        chk_a3_blu.BackColor = System.Drawing.Color.Blue
        chk_a3_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_a3_blu.Location = New System.Drawing.Point(568, 88)
        chk_a3_blu.Name = "chk_a3_blu"
        chk_a3_blu.Size = New System.Drawing.Size(16, 16)
        chk_a3_blu.TabIndex = 439
        '
        'chk_a4_blu
        '
        chk_a4_blu.BackColor = System.Drawing.Color.Blue
        chk_a4_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_a4_blu.Location = New System.Drawing.Point(568, 104)
        chk_a4_blu.Name = "chk_a4_blu"
        chk_a4_blu.Size = New System.Drawing.Size(16, 16)
        chk_a4_blu.TabIndex = 440
        '
        'chk_a5_blu
        '
        chk_a5_blu.BackColor = System.Drawing.Color.Blue
        chk_a5_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_a5_blu.Location = New System.Drawing.Point(568, 120)
        chk_a5_blu.Name = "chk_a5_blu"
        chk_a5_blu.Size = New System.Drawing.Size(16, 16)
        chk_a5_blu.TabIndex = 441
        '
        'chk_a10_blu
        '
        chk_a10_blu.BackColor = System.Drawing.Color.Blue
        chk_a10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_a10_blu.Location = New System.Drawing.Point(568, 208)
        chk_a10_blu.Name = "chk_a10_blu"
        chk_a10_blu.Size = New System.Drawing.Size(16, 16)
        chk_a10_blu.TabIndex = 446
        '
        'chk_a9_blu
        '
        chk_a9_blu.BackColor = System.Drawing.Color.Blue
        chk_a9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_a9_blu.Location = New System.Drawing.Point(568, 192)
        chk_a9_blu.Name = "chk_a9_blu"
        chk_a9_blu.Size = New System.Drawing.Size(16, 16)
        chk_a9_blu.TabIndex = 445
        '
        'chk_a8_blu
        '
        chk_a8_blu.BackColor = System.Drawing.Color.Blue
        chk_a8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_a8_blu.Location = New System.Drawing.Point(568, 176)
        chk_a8_blu.Name = "chk_a8_blu"
        chk_a8_blu.Size = New System.Drawing.Size(16, 16)
        chk_a8_blu.TabIndex = 444
        '
        'chk_a7_blu
        '
        chk_a7_blu.BackColor = System.Drawing.Color.Blue
        chk_a7_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_a7_blu.Location = New System.Drawing.Point(568, 160)
        chk_a7_blu.Name = "chk_a7_blu"
        chk_a7_blu.Size = New System.Drawing.Size(16, 16)
        chk_a7_blu.TabIndex = 443
        '
        'chk_a6_blu
        '
        chk_a6_blu.BackColor = System.Drawing.Color.Blue
        chk_a6_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_a6_blu.Location = New System.Drawing.Point(568, 144)
        chk_a6_blu.Name = "chk_a6_blu"
        chk_a6_blu.Size = New System.Drawing.Size(16, 16)
        chk_a6_blu.TabIndex = 442
        '
        'chk_b10_blu
        '
        chk_b10_blu.BackColor = System.Drawing.Color.Blue
        chk_b10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_b10_blu.Location = New System.Drawing.Point(584, 208)
        chk_b10_blu.Name = "chk_b10_blu"
        chk_b10_blu.Size = New System.Drawing.Size(16, 16)
        chk_b10_blu.TabIndex = 456
        '
        'chk_b9_blu
        '
        chk_b9_blu.BackColor = System.Drawing.Color.Blue
        chk_b9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_b9_blu.Location = New System.Drawing.Point(584, 192)
        chk_b9_blu.Name = "chk_b9_blu"
        chk_b9_blu.Size = New System.Drawing.Size(16, 16)
        chk_b9_blu.TabIndex = 455
        '
        'chk_b8_blu
        '
        chk_b8_blu.BackColor = System.Drawing.Color.Blue
        chk_b8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_b8_blu.Location = New System.Drawing.Point(584, 176)
        chk_b8_blu.Name = "chk_b8_blu"
        chk_b8_blu.Size = New System.Drawing.Size(16, 16)
        chk_b8_blu.TabIndex = 454
        '
        'chk_b7_blu
        '
        chk_b7_blu.BackColor = System.Drawing.Color.Blue
        chk_b7_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_b7_blu.Location = New System.Drawing.Point(584, 160)
        chk_b7_blu.Name = "chk_b7_blu"
        chk_b7_blu.Size = New System.Drawing.Size(16, 16)
        chk_b7_blu.TabIndex = 453
        '
        'chk_b6_blu
        '
        chk_b6_blu.BackColor = System.Drawing.Color.Blue
        chk_b6_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_b6_blu.Location = New System.Drawing.Point(584, 144)
        chk_b6_blu.Name = "chk_b6_blu"
        chk_b6_blu.Size = New System.Drawing.Size(16, 16)
        chk_b6_blu.TabIndex = 452
        '
        'chk_b5_blu
        '
        chk_b5_blu.BackColor = System.Drawing.Color.Blue
        chk_b5_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_b5_blu.Location = New System.Drawing.Point(584, 120)
        chk_b5_blu.Name = "chk_b5_blu"
        chk_b5_blu.Size = New System.Drawing.Size(16, 16)
        chk_b5_blu.TabIndex = 451
        '
        'chk_b4_blu
        '
        chk_b4_blu.BackColor = System.Drawing.Color.Blue
        chk_b4_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_b4_blu.Location = New System.Drawing.Point(584, 104)
        chk_b4_blu.Name = "chk_b4_blu"
        chk_b4_blu.Size = New System.Drawing.Size(16, 16)
        chk_b4_blu.TabIndex = 450
        '
        'chk_b3_blu
        '
        chk_b3_blu.BackColor = System.Drawing.Color.Blue
        chk_b3_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_b3_blu.Location = New System.Drawing.Point(584, 88)
        chk_b3_blu.Name = "chk_b3_blu"
        chk_b3_blu.Size = New System.Drawing.Size(16, 16)
        chk_b3_blu.TabIndex = 449
        '
        'chk_b2_blu
        '
        chk_b2_blu.BackColor = System.Drawing.Color.Blue
        chk_b2_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_b2_blu.Location = New System.Drawing.Point(584, 72)
        chk_b2_blu.Name = "chk_b2_blu"
        chk_b2_blu.Size = New System.Drawing.Size(16, 16)
        chk_b2_blu.TabIndex = 448
        '
        'chk_b1_blu
        '
        chk_b1_blu.BackColor = System.Drawing.Color.Blue
        chk_b1_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_b1_blu.Location = New System.Drawing.Point(584, 56)
        chk_b1_blu.Name = "chk_b1_blu"
        chk_b1_blu.Size = New System.Drawing.Size(16, 16)
        chk_b1_blu.TabIndex = 447
        '
        'chk_c10_blu
        '
        chk_c10_blu.BackColor = System.Drawing.Color.Blue
        chk_c10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        chk_c10_blu.Location = New System.Drawing.Point(600, 208)
    End Sub
End Class
