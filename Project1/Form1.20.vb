Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        '
        'chk_c10_blu
        '
        Me.chk_c10_blu.Name = "chk_c10_blu"
        Me.chk_c10_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_c10_blu.TabIndex = 466
        '
        'chk_c9_blu
        '
        Me.chk_c9_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_c9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_c9_blu.Location = New System.Drawing.Point(600, 192)
        Me.chk_c9_blu.Name = "chk_c9_blu"
        Me.chk_c9_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_c9_blu.TabIndex = 465
        '
        'chk_c8_blu
        '
        Me.chk_c8_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_c8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_c8_blu.Location = New System.Drawing.Point(600, 176)
        Me.chk_c8_blu.Name = "chk_c8_blu"
        Me.chk_c8_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_c8_blu.TabIndex = 464
        '
        'chk_c7_blu
        '
        Me.chk_c7_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_c7_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_c7_blu.Location = New System.Drawing.Point(600, 160)
        Me.chk_c7_blu.Name = "chk_c7_blu"
        Me.chk_c7_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_c7_blu.TabIndex = 463
        '
        'chk_c6_blu
        '
        Me.chk_c6_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_c6_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_c6_blu.Location = New System.Drawing.Point(600, 144)
        Me.chk_c6_blu.Name = "chk_c6_blu"
        Me.chk_c6_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_c6_blu.TabIndex = 462
        '
        'chk_c5_blu
        '
        Me.chk_c5_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_c5_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_c5_blu.Location = New System.Drawing.Point(600, 120)
        Me.chk_c5_blu.Name = "chk_c5_blu"
        Me.chk_c5_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_c5_blu.TabIndex = 461
        '
        'chk_c4_blu
        '
        Me.chk_c4_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_c4_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_c4_blu.Location = New System.Drawing.Point(600, 104)
        Me.chk_c4_blu.Name = "chk_c4_blu"
        Me.chk_c4_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_c4_blu.TabIndex = 460
        '
        'chk_c3_blu
        '
        Me.chk_c3_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_c3_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_c3_blu.Location = New System.Drawing.Point(600, 88)
        Me.chk_c3_blu.Name = "chk_c3_blu"
        Me.chk_c3_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_c3_blu.TabIndex = 459
        '
        'chk_c2_blu
        '
        Me.chk_c2_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_c2_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_c2_blu.Location = New System.Drawing.Point(600, 72)
        Me.chk_c2_blu.Name = "chk_c2_blu"
        Me.chk_c2_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_c2_blu.TabIndex = 458
        '
        'chk_c1_blu
        '
        Me.chk_c1_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_c1_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_c1_blu.Location = New System.Drawing.Point(600, 56)
        Me.chk_c1_blu.Name = "chk_c1_blu"
        Me.chk_c1_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_c1_blu.TabIndex = 457
        '
        'chk_d10_blu
        '
        Me.chk_d10_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_d10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_d10_blu.Location = New System.Drawing.Point(616, 208)
        Me.chk_d10_blu.Name = "chk_d10_blu"
        Me.chk_d10_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_d10_blu.TabIndex = 476
        '
        'chk_d9_blu
        '
        Me.chk_d9_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_d9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_d9_blu.Location = New System.Drawing.Point(616, 192)
        Me.chk_d9_blu.Name = "chk_d9_blu"
        Me.chk_d9_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_d9_blu.TabIndex = 475
        '
        'chk_d8_blu
        '
        Me.chk_d8_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_d8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_d8_blu.Location = New System.Drawing.Point(616, 176)
        Me.chk_d8_blu.Name = "chk_d8_blu"
        Me.chk_d8_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_d8_blu.TabIndex = 474
        '
        'chk_d7_blu
        '
        Me.chk_d7_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_d7_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_d7_blu.Location = New System.Drawing.Point(616, 160)
        Me.chk_d7_blu.Name = "chk_d7_blu"
        Me.chk_d7_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_d7_blu.TabIndex = 473
        '
        'chk_d6_blu
        '
        Me.chk_d6_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_d6_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_d6_blu.Location = New System.Drawing.Point(616, 144)
        Me.chk_d6_blu.Name = "chk_d6_blu"
        Me.chk_d6_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_d6_blu.TabIndex = 472
        '
        'chk_d5_blu
        '
        Me.chk_d5_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_d5_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_d5_blu.Location = New System.Drawing.Point(616, 120)
        Me.chk_d5_blu.Name = "chk_d5_blu"
        Me.chk_d5_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_d5_blu.TabIndex = 471
        '
        'chk_d4_blu
        '
        Me.chk_d4_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_d4_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_d4_blu.Location = New System.Drawing.Point(616, 104)
        Me.chk_d4_blu.Name = "chk_d4_blu"
        Me.chk_d4_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_d4_blu.TabIndex = 470
        '
        'chk_d3_blu
        '
        Me.chk_d3_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_d3_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_d3_blu.Location = New System.Drawing.Point(616, 88)
        Me.chk_d3_blu.Name = "chk_d3_blu"
        Me.chk_d3_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_d3_blu.TabIndex = 469
        '
        'chk_d2_blu
        '
        Me.chk_d2_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_d2_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_d2_blu.Location = New System.Drawing.Point(616, 72)
        Me.chk_d2_blu.Name = "chk_d2_blu"
        Me.chk_d2_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_d2_blu.TabIndex = 468
        '
        'chk_d1_blu
        '
        Me.chk_d1_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_d1_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_d1_blu.Location = New System.Drawing.Point(616, 56)
        Me.chk_d1_blu.Name = "chk_d1_blu"
        Me.chk_d1_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_d1_blu.TabIndex = 467
        '
        'chk_h10_blu
        '
        Me.chk_h10_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_h10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_h10_blu.Location = New System.Drawing.Point(688, 208)
        Me.chk_h10_blu.Name = "chk_h10_blu"
        Me.chk_h10_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_h10_blu.TabIndex = 516
        '
        'chk_h9_blu
        '
        Me.chk_h9_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_h9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_h9_blu.Location = New System.Drawing.Point(688, 192)
        Me.chk_h9_blu.Name = "chk_h9_blu"
        Me.chk_h9_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_h9_blu.TabIndex = 515
        '
        'chk_h8_blu
        '
        Me.chk_h8_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_h8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_h8_blu.Location = New System.Drawing.Point(688, 176)
        Me.chk_h8_blu.Name = "chk_h8_blu"
        Me.chk_h8_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_h8_blu.TabIndex = 514
        '
        'chk_h7_blu
        '
        Me.chk_h7_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_h7_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_h7_blu.Location = New System.Drawing.Point(688, 160)
        Me.chk_h7_blu.Name = "chk_h7_blu"
        Me.chk_h7_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_h7_blu.TabIndex = 513
        '
        'chk_h6_blu
        '
        Me.chk_h6_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_h6_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_h6_blu.Location = New System.Drawing.Point(688, 144)
        Me.chk_h6_blu.Name = "chk_h6_blu"
        Me.chk_h6_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_h6_blu.TabIndex = 512
        '
        'chk_h5_blu
        '
        Me.chk_h5_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_h5_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_h5_blu.Location = New System.Drawing.Point(688, 120)
        Me.chk_h5_blu.Name = "chk_h5_blu"
        Me.chk_h5_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_h5_blu.TabIndex = 511
        '
        'chk_h4_blu
        '
        Me.chk_h4_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_h4_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_h4_blu.Location = New System.Drawing.Point(688, 104)
        Me.chk_h4_blu.Name = "chk_h4_blu"
        Me.chk_h4_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_h4_blu.TabIndex = 510
        '
        'chk_h3_blu
        '
        Me.chk_h3_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_h3_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_h3_blu.Location = New System.Drawing.Point(688, 88)
        Me.chk_h3_blu.Name = "chk_h3_blu"
        Me.chk_h3_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_h3_blu.TabIndex = 509
        '
        'chk_h2_blu
        '
        Me.chk_h2_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_h2_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_h2_blu.Location = New System.Drawing.Point(688, 72)
        Me.chk_h2_blu.Name = "chk_h2_blu"
        Me.chk_h2_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_h2_blu.TabIndex = 508
        '
        'chk_h1_blu
        '
        Me.chk_h1_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_h1_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_h1_blu.Location = New System.Drawing.Point(688, 56)
        Me.chk_h1_blu.Name = "chk_h1_blu"
        Me.chk_h1_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_h1_blu.TabIndex = 507
        '
        'chk_g10_blu
        '
        Me.chk_g10_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_g10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_g10_blu.Location = New System.Drawing.Point(672, 208)
        Me.chk_g10_blu.Name = "chk_g10_blu"
        Me.chk_g10_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_g10_blu.TabIndex = 506
        '
        'chk_g9_blu
        '
        Me.chk_g9_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_g9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_g9_blu.Location = New System.Drawing.Point(672, 192)
        Me.chk_g9_blu.Name = "chk_g9_blu"
        Me.chk_g9_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_g9_blu.TabIndex = 505
        '
        'chk_g8_blu
        '
        Me.chk_g8_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_g8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_g8_blu.Location = New System.Drawing.Point(672, 176)
        Me.chk_g8_blu.Name = "chk_g8_blu"
        Me.chk_g8_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_g8_blu.TabIndex = 504
        '
        'chk_g7_blu
        '
        Me.chk_g7_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_g7_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_g7_blu.Location = New System.Drawing.Point(672, 160)
        Me.chk_g7_blu.Name = "chk_g7_blu"
        Me.chk_g7_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_g7_blu.TabIndex = 503
        '
        'chk_g6_blu
        '
        Me.chk_g6_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_g6_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_g6_blu.Location = New System.Drawing.Point(672, 144)
        Me.chk_g6_blu.Name = "chk_g6_blu"
        Me.chk_g6_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_g6_blu.TabIndex = 502
        '
        'chk_g5_blu
        '
        Me.chk_g5_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_g5_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_g5_blu.Location = New System.Drawing.Point(672, 120)
        Me.chk_g5_blu.Name = "chk_g5_blu"
        Me.chk_g5_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_g5_blu.TabIndex = 501
        '
        'chk_g4_blu
        '
        Me.chk_g4_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_g4_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_g4_blu.Location = New System.Drawing.Point(672, 104)
        Me.chk_g4_blu.Name = "chk_g4_blu"
        Me.chk_g4_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_g4_blu.TabIndex = 500
        '
        'chk_g3_blu
        '
        Me.chk_g3_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_g3_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_g3_blu.Location = New System.Drawing.Point(672, 88)
        Me.chk_g3_blu.Name = "chk_g3_blu"
        Me.chk_g3_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_g3_blu.TabIndex = 499
        '
        'chk_g2_blu
        '
        Me.chk_g2_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_g2_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_g2_blu.Location = New System.Drawing.Point(672, 72)
        Me.chk_g2_blu.Name = "chk_g2_blu"
        Me.chk_g2_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_g2_blu.TabIndex = 498
        '
        'chk_g1_blu
        '
        Me.chk_g1_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_g1_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_g1_blu.Location = New System.Drawing.Point(672, 56)
        Me.chk_g1_blu.Name = "chk_g1_blu"
        Me.chk_g1_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_g1_blu.TabIndex = 497
        '
        'chk_f10_blu
        '
        Me.chk_f10_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_f10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_f10_blu.Location = New System.Drawing.Point(656, 208)
        Me.chk_f10_blu.Name = "chk_f10_blu"
        Me.chk_f10_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_f10_blu.TabIndex = 496
        '
        'chk_f9_blu
        '
        Me.chk_f9_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_f9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_f9_blu.Location = New System.Drawing.Point(656, 192)
        Me.chk_f9_blu.Name = "chk_f9_blu"
        Me.chk_f9_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_f9_blu.TabIndex = 495
        '
        'chk_f8_blu
        '
        Me.chk_f8_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_f8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_f8_blu.Location = New System.Drawing.Point(656, 176)
        Me.chk_f8_blu.Name = "chk_f8_blu"
        Me.chk_f8_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_f8_blu.TabIndex = 494
        '
        'chk_f7_blu
        '
        Me.chk_f7_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_f7_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_f7_blu.Location = New System.Drawing.Point(656, 160)
        Me.chk_f7_blu.Name = "chk_f7_blu"
        Me.chk_f7_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_f7_blu.TabIndex = 493
        '
        'chk_f6_blu
        '
        Me.chk_f6_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_f6_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_f6_blu.Location = New System.Drawing.Point(656, 144)
        Me.chk_f6_blu.Name = "chk_f6_blu"
        Me.chk_f6_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_f6_blu.TabIndex = 492
        '
        'chk_f5_blu
        '
        Me.chk_f5_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_f5_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_f5_blu.Location = New System.Drawing.Point(656, 120)
        Me.chk_f5_blu.Name = "chk_f5_blu"
        Me.chk_f5_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_f5_blu.TabIndex = 491
        '
        'chk_f4_blu
        '
        Me.chk_f4_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_f4_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_f4_blu.Location = New System.Drawing.Point(656, 104)
        Me.chk_f4_blu.Name = "chk_f4_blu"
        Me.chk_f4_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_f4_blu.TabIndex = 490
        '
        'chk_f3_blu
        '
        Me.chk_f3_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_f3_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_f3_blu.Location = New System.Drawing.Point(656, 88)
        Me.chk_f3_blu.Name = "chk_f3_blu"
        Me.chk_f3_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_f3_blu.TabIndex = 489
        '
        'chk_f2_blu
        '
        Me.chk_f2_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_f2_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_f2_blu.Location = New System.Drawing.Point(656, 72)
        Me.chk_f2_blu.Name = "chk_f2_blu"
        Me.chk_f2_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_f2_blu.TabIndex = 488
        '
        'chk_f1_blu
        '
        Me.chk_f1_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_f1_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_f1_blu.Location = New System.Drawing.Point(656, 56)
        Me.chk_f1_blu.Name = "chk_f1_blu"
        Me.chk_f1_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_f1_blu.TabIndex = 487
        '
        'chk_e10_blu
        '
        Me.chk_e10_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_e10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_e10_blu.Location = New System.Drawing.Point(640, 208)
        Me.chk_e10_blu.Name = "chk_e10_blu"
        Me.chk_e10_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_e10_blu.TabIndex = 486
        '
        'chk_e9_blu
        '
        Me.chk_e9_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_e9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_e9_blu.Location = New System.Drawing.Point(640, 192)
        Me.chk_e9_blu.Name = "chk_e9_blu"
        Me.chk_e9_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_e9_blu.TabIndex = 485
        '
        'chk_e8_blu
        '
        Me.chk_e8_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_e8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_e8_blu.Location = New System.Drawing.Point(640, 176)
        Me.chk_e8_blu.Name = "chk_e8_blu"
        Me.chk_e8_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_e8_blu.TabIndex = 484
        '
        'chk_e7_blu
        '
        Me.chk_e7_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_e7_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_e7_blu.Location = New System.Drawing.Point(640, 160)
        Me.chk_e7_blu.Name = "chk_e7_blu"
        Me.chk_e7_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_e7_blu.TabIndex = 483
        '
        'chk_e6_blu
        '
        Me.chk_e6_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_e6_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_e6_blu.Location = New System.Drawing.Point(640, 144)
        Me.chk_e6_blu.Name = "chk_e6_blu"
        Me.chk_e6_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_e6_blu.TabIndex = 482
        '
        'chk_e5_blu
        '
        Me.chk_e5_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_e5_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_e5_blu.Location = New System.Drawing.Point(640, 120)
        Me.chk_e5_blu.Name = "chk_e5_blu"
        Me.chk_e5_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_e5_blu.TabIndex = 481
        '
        'chk_e4_blu
        '
        Me.chk_e4_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_e4_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_e4_blu.Location = New System.Drawing.Point(640, 104)
        Me.chk_e4_blu.Name = "chk_e4_blu"
        Me.chk_e4_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_e4_blu.TabIndex = 480
        '
        'chk_e3_blu
        '
        Me.chk_e3_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_e3_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_e3_blu.Location = New System.Drawing.Point(640, 88)
        Me.chk_e3_blu.Name = "chk_e3_blu"
        Me.chk_e3_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_e3_blu.TabIndex = 479
        '
        'chk_e2_blu
        '
        Me.chk_e2_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_e2_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_e2_blu.Location = New System.Drawing.Point(640, 72)
        Me.chk_e2_blu.Name = "chk_e2_blu"
        Me.chk_e2_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_e2_blu.TabIndex = 478
        '
        'chk_e1_blu
        '
        Me.chk_e1_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_e1_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_e1_blu.Location = New System.Drawing.Point(640, 56)
        Me.chk_e1_blu.Name = "chk_e1_blu"
        Me.chk_e1_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_e1_blu.TabIndex = 477
        '
        'chk_p10_blu
        '
        Me.chk_p10_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_p10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_p10_blu.Location = New System.Drawing.Point(832, 208)
        Me.chk_p10_blu.Name = "chk_p10_blu"
        Me.chk_p10_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_p10_blu.TabIndex = 596
        '
        'chk_p9_blu
        '
        Me.chk_p9_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_p9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_p9_blu.Location = New System.Drawing.Point(832, 192)
        Me.chk_p9_blu.Name = "chk_p9_blu"
        Me.chk_p9_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_p9_blu.TabIndex = 595
        '
        'chk_p8_blu
        '
        Me.chk_p8_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_p8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_p8_blu.Location = New System.Drawing.Point(832, 176)
        Me.chk_p8_blu.Name = "chk_p8_blu"
        Me.chk_p8_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_p8_blu.TabIndex = 594
        '
        'chk_p7_blu
        '
        Me.chk_p7_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_p7_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_p7_blu.Location = New System.Drawing.Point(832, 160)
        Me.chk_p7_blu.Name = "chk_p7_blu"
        Me.chk_p7_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_p7_blu.TabIndex = 593
        '
        'chk_p6_blu
        '
        Me.chk_p6_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_p6_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_p6_blu.Location = New System.Drawing.Point(832, 144)
        Me.chk_p6_blu.Name = "chk_p6_blu"
        Me.chk_p6_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_p6_blu.TabIndex = 592
        '
        'chk_p5_blu
        '
        Me.chk_p5_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_p5_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_p5_blu.Location = New System.Drawing.Point(832, 120)
        Me.chk_p5_blu.Name = "chk_p5_blu"
        Me.chk_p5_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_p5_blu.TabIndex = 591
        '
        'chk_p4_blu
        '
        Me.chk_p4_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_p4_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_p4_blu.Location = New System.Drawing.Point(832, 104)
        Me.chk_p4_blu.Name = "chk_p4_blu"
        Me.chk_p4_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_p4_blu.TabIndex = 590
        '
        'chk_p3_blu
        '
        Me.chk_p3_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_p3_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_p3_blu.Location = New System.Drawing.Point(832, 88)
        Me.chk_p3_blu.Name = "chk_p3_blu"
        Me.chk_p3_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_p3_blu.TabIndex = 589
        '
        'chk_p2_blu
        '
        Me.chk_p2_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_p2_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_p2_blu.Location = New System.Drawing.Point(832, 72)
        Me.chk_p2_blu.Name = "chk_p2_blu"
        Me.chk_p2_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_p2_blu.TabIndex = 588
        '
        'chk_p1_blu
        '
        Me.chk_p1_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_p1_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_p1_blu.Location = New System.Drawing.Point(832, 56)
        Me.chk_p1_blu.Name = "chk_p1_blu"
        Me.chk_p1_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_p1_blu.TabIndex = 587
        '
        'chk_o10_blu
        '
        Me.chk_o10_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_o10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_o10_blu.Location = New System.Drawing.Point(816, 208)
        Me.chk_o10_blu.Name = "chk_o10_blu"
        Me.chk_o10_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_o10_blu.TabIndex = 586
        '
        'chk_o9_blu
        '
        Me.chk_o9_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_o9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_o9_blu.Location = New System.Drawing.Point(816, 192)
        Me.chk_o9_blu.Name = "chk_o9_blu"
        Me.chk_o9_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_o9_blu.TabIndex = 585
        '
        'chk_o8_blu
        '
        Me.chk_o8_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_o8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_o8_blu.Location = New System.Drawing.Point(816, 176)
        Me.chk_o8_blu.Name = "chk_o8_blu"
        Me.chk_o8_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_o8_blu.TabIndex = 584
        '
        'chk_o7_blu
        '
        Me.chk_o7_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_o7_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_o7_blu.Location = New System.Drawing.Point(816, 160)
        Me.chk_o7_blu.Name = "chk_o7_blu"
        Me.chk_o7_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_o7_blu.TabIndex = 583
        '
        'chk_o6_blu
        '
        Me.chk_o6_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_o6_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_o6_blu.Location = New System.Drawing.Point(816, 144)
        Me.chk_o6_blu.Name = "chk_o6_blu"
        Me.chk_o6_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_o6_blu.TabIndex = 582
        '
        'chk_o5_blu
        '
        Me.chk_o5_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_o5_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_o5_blu.Location = New System.Drawing.Point(816, 120)
        Me.chk_o5_blu.Name = "chk_o5_blu"
        Me.chk_o5_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_o5_blu.TabIndex = 581
        '
        'chk_o4_blu
        '
        Me.chk_o4_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_o4_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_o4_blu.Location = New System.Drawing.Point(816, 104)
        Me.chk_o4_blu.Name = "chk_o4_blu"
        Me.chk_o4_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_o4_blu.TabIndex = 580
        '
        'chk_o3_blu
        '
        Me.chk_o3_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_o3_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_o3_blu.Location = New System.Drawing.Point(816, 88)
        Me.chk_o3_blu.Name = "chk_o3_blu"
        Me.chk_o3_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_o3_blu.TabIndex = 579
        '
        'chk_o2_blu
        '
        Me.chk_o2_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_o2_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_o2_blu.Location = New System.Drawing.Point(816, 72)
        Me.chk_o2_blu.Name = "chk_o2_blu"
        Me.chk_o2_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_o2_blu.TabIndex = 578
        '
        'chk_o1_blu
        '
        Me.chk_o1_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_o1_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_o1_blu.Location = New System.Drawing.Point(816, 56)
        Me.chk_o1_blu.Name = "chk_o1_blu"
        Me.chk_o1_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_o1_blu.TabIndex = 577
        '
        'chk_n10_blu
        '
        Me.chk_n10_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_n10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_n10_blu.Location = New System.Drawing.Point(800, 208)
        Me.chk_n10_blu.Name = "chk_n10_blu"
        Me.chk_n10_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_n10_blu.TabIndex = 576
        '
        'chk_n9_blu
        '
        Me.chk_n9_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_n9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_n9_blu.Location = New System.Drawing.Point(800, 192)
        Me.chk_n9_blu.Name = "chk_n9_blu"
        Me.chk_n9_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_n9_blu.TabIndex = 575
        '
        'chk_n8_blu
        '
        Me.chk_n8_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_n8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_n8_blu.Location = New System.Drawing.Point(800, 176)
        Me.chk_n8_blu.Name = "chk_n8_blu"
        Me.chk_n8_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_n8_blu.TabIndex = 574
        '
        'chk_n7_blu
        '
        Me.chk_n7_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_n7_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_n7_blu.Location = New System.Drawing.Point(800, 160)
        Me.chk_n7_blu.Name = "chk_n7_blu"
        Me.chk_n7_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_n7_blu.TabIndex = 573
        '
        'chk_n6_blu
        '
        Me.chk_n6_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_n6_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_n6_blu.Location = New System.Drawing.Point(800, 144)
        Me.chk_n6_blu.Name = "chk_n6_blu"
        Me.chk_n6_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_n6_blu.TabIndex = 572
        '
        'chk_n5_blu
        '
        Me.chk_n5_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_n5_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_n5_blu.Location = New System.Drawing.Point(800, 120)
        Me.chk_n5_blu.Name = "chk_n5_blu"
        Me.chk_n5_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_n5_blu.TabIndex = 571
        '
        'chk_n4_blu
        '
        Me.chk_n4_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_n4_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_n4_blu.Location = New System.Drawing.Point(800, 104)
        Me.chk_n4_blu.Name = "chk_n4_blu"
        Me.chk_n4_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_n4_blu.TabIndex = 570
        '
        'chk_n3_blu
        '
        Me.chk_n3_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_n3_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_n3_blu.Location = New System.Drawing.Point(800, 88)
        Me.chk_n3_blu.Name = "chk_n3_blu"
        Me.chk_n3_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_n3_blu.TabIndex = 569
        '
        'chk_n2_blu
        '
        Me.chk_n2_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_n2_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_n2_blu.Location = New System.Drawing.Point(800, 72)
        Me.chk_n2_blu.Name = "chk_n2_blu"
        Me.chk_n2_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_n2_blu.TabIndex = 568
        '
        'chk_n1_blu
        '
        Me.chk_n1_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_n1_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_n1_blu.Location = New System.Drawing.Point(800, 56)
        Me.chk_n1_blu.Name = "chk_n1_blu"
        Me.chk_n1_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_n1_blu.TabIndex = 567
        '
        'chk_m10_blu
        '
        Me.chk_m10_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_m10_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_m10_blu.Location = New System.Drawing.Point(784, 208)
        Me.chk_m10_blu.Name = "chk_m10_blu"
        Me.chk_m10_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_m10_blu.TabIndex = 566
        '
        'chk_m9_blu
        '
        Me.chk_m9_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_m9_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_m9_blu.Location = New System.Drawing.Point(784, 192)
        Me.chk_m9_blu.Name = "chk_m9_blu"
        Me.chk_m9_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_m9_blu.TabIndex = 565
        '
        'chk_m8_blu
        '
        Me.chk_m8_blu.BackColor = System.Drawing.Color.Blue
        Me.chk_m8_blu.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_m8_blu.Location = New System.Drawing.Point(784, 176)
        Me.chk_m8_blu.Name = "chk_m8_blu"
        Me.chk_m8_blu.Size = New System.Drawing.Size(16, 16)
        Me.chk_m8_blu.TabIndex = 564
        '
    End Sub
#End Region 
End Class
