Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Copies all 320 entries of bit_array onto the LEDs, one control per fixed index, with no
	''' loop. Each control name is tied to one index, so moving a line or renaming a control changes
	''' which input channel that light shows. bit_array must have an element at index 319, the
	''' highest index read here.
	''' </summary>
	Private Sub output_leds()
		
        'bank 0
        led_a1_blu.Value = bit_array(0)
        ' For blue banks 0 to 9, the index is 8 × bank + position. Letters a to h are positions 0
        ' to 7, and the digit in the name is bank + 1. For example, led_b1_blu is bank 0, position
        ' 1, so it reads index 1.
        led_b1_blu.Value = bit_array(1)
        ' Within a bank the index rises by one per letter, so led_c1_blu is position 2 and reads 8
        ' × 0 + 2 = 2. Each line sets only its own control and nothing here writes to bit_array.
        ' The order of these lines therefore matters only when a read fails partway: lights before
        ' that read already show new values and the lights after it keep their old ones.
        led_c1_blu.Value = bit_array(2)
        ' No range check or explicit conversion is written on any line, so each element goes to
        ' Value just as bit_array holds it.
        led_d1_blu.Value = bit_array(3)
        led_e1_blu.Value = bit_array(4)
        led_f1_blu.Value = bit_array(5)
        led_g1_blu.Value = bit_array(6)
        ' led_h1_blu is the last position of bank 0, at 8 × 0 + 7 = 7, so bank 1 starts at 8 with
        ' no gap between banks.
        led_h1_blu.Value = bit_array(7)

        'bank 1
        led_a2_blu.Value = bit_array(8)
        ' led_b2_blu is bank 1, position 1, so it reads 8 × 1 + 1 = 9. The digit 2 in its name is
        ' one more than the bank, which is why the digit never shows up directly in the index.
        led_b2_blu.Value = bit_array(9)
        led_c2_blu.Value = bit_array(10)
        led_d2_blu.Value = bit_array(11)
        led_e2_blu.Value = bit_array(12)
        led_f2_blu.Value = bit_array(13)
        led_g2_blu.Value = bit_array(14)
        led_h2_blu.Value = bit_array(15)

        'bank 2
        led_a3_blu.Value = bit_array(16)
        led_b3_blu.Value = bit_array(17)
        led_c3_blu.Value = bit_array(18)
        led_d3_blu.Value = bit_array(19)
        led_e3_blu.Value = bit_array(20)
        led_f3_blu.Value = bit_array(21)
        led_g3_blu.Value = bit_array(22)
        ' The highest index in a bank is always 8 × bank + 7. For bank 2 that is 23, here, and
        ' bank 3 then starts at 24.
        led_h3_blu.Value = bit_array(23)

        'bank 3
        led_a4_blu.Value = bit_array(24)
        led_b4_blu.Value = bit_array(25)
        led_c4_blu.Value = bit_array(26)
        led_d4_blu.Value = bit_array(27)
        led_e4_blu.Value = bit_array(28)
        led_f4_blu.Value = bit_array(29)
        led_g4_blu.Value = bit_array(30)
        led_h4_blu.Value = bit_array(31)

        'bank 4
        led_a5_blu.Value = bit_array(32)
        led_b5_blu.Value = bit_array(33)
        led_c5_blu.Value = bit_array(34)
        ' Each index is a literal. To swap two channels, edit both lines together. If only one
        ' index changes, one channel shows on two lights and another channel shows on none.
        led_d5_blu.Value = bit_array(35)
        led_e5_blu.Value = bit_array(36)
        led_f5_blu.Value = bit_array(37)
        led_g5_blu.Value = bit_array(38)
        led_h5_blu.Value = bit_array(39)

        'bank 5
        led_a6_blu.Value = bit_array(40)
        led_b6_blu.Value = bit_array(41)
        led_c6_blu.Value = bit_array(42)
        led_d6_blu.Value = bit_array(43)
        led_e6_blu.Value = bit_array(44)
        led_f6_blu.Value = bit_array(45)
        led_g6_blu.Value = bit_array(46)
        led_h6_blu.Value = bit_array(47)

        'bank 6
        led_a7_blu.Value = bit_array(48)
        led_b7_blu.Value = bit_array(49)
        led_c7_blu.Value = bit_array(50)
        led_d7_blu.Value = bit_array(51)
        ' e is position 4 and digit 7 means bank 6, so led_e7_blu reads 8 × 6 + 4 = 52.
        led_e7_blu.Value = bit_array(52)
        led_f7_blu.Value = bit_array(53)
        led_g7_blu.Value = bit_array(54)
        led_h7_blu.Value = bit_array(55)

        'bank 7
        led_a8_blu.Value = bit_array(56)
        led_b8_blu.Value = bit_array(57)
        led_c8_blu.Value = bit_array(58)
        led_d8_blu.Value = bit_array(59)
        led_e8_blu.Value = bit_array(60)
        led_f8_blu.Value = bit_array(61)
        led_g8_blu.Value = bit_array(62)
        led_h8_blu.Value = bit_array(63)

        'bank 8
        led_a9_blu.Value = bit_array(64)
        led_b9_blu.Value = bit_array(65)
        led_c9_blu.Value = bit_array(66)
        led_d9_blu.Value = bit_array(67)
        led_e9_blu.Value = bit_array(68)
        led_f9_blu.Value = bit_array(69)
        led_g9_blu.Value = bit_array(70)
        led_h9_blu.Value = bit_array(71)

        'bank 9
        led_a10_blu.Value = bit_array(72)
        led_b10_blu.Value = bit_array(73)
        led_c10_blu.Value = bit_array(74)
        led_d10_blu.Value = bit_array(75)
        led_e10_blu.Value = bit_array(76)
        led_f10_blu.Value = bit_array(77)
        led_g10_blu.Value = bit_array(78)
        ' led_h10_blu closes bank 9 at 8 × 9 + 7 = 79. It is the last blue light with letters a to
        ' h, and 10 is the largest digit that either letter group uses.
        led_h10_blu.Value = bit_array(79)

        'bank 10
        led_i1_blu.Value = bit_array(80)
        ' From bank 10 on, the letters become i to p and the digit starts again at 1, so the digit
        ' is bank − 9. For example, led_j1_blu is bank 10, position 1, so it reads 8 × 10 + 1 =
        ' 81.
        led_j1_blu.Value = bit_array(81)
        led_k1_blu.Value = bit_array(82)
        led_l1_blu.Value = bit_array(83)
        led_m1_blu.Value = bit_array(84)
        led_n1_blu.Value = bit_array(85)
        led_o1_blu.Value = bit_array(86)
        ' Letters i to p stand for positions 0 to 7 in order. So p is position 7, and led_p1_blu
        ' reads 8 × 10 + 7 = 87.
        led_p1_blu.Value = bit_array(87)

        'bank 11
        led_i2_blu.Value = bit_array(88)
        led_j2_blu.Value = bit_array(89)
        led_k2_blu.Value = bit_array(90)
        led_l2_blu.Value = bit_array(91)
        led_m2_blu.Value = bit_array(92)
        led_n2_blu.Value = bit_array(93)
        led_o2_blu.Value = bit_array(94)
        led_p2_blu.Value = bit_array(95)

        'bank 12
        led_i3_blu.Value = bit_array(96)
        led_j3_blu.Value = bit_array(97)
        led_k3_blu.Value = bit_array(98)
        led_l3_blu.Value = bit_array(99)
        led_m3_blu.Value = bit_array(100)
        led_n3_blu.Value = bit_array(101)
        led_o3_blu.Value = bit_array(102)
        led_p3_blu.Value = bit_array(103)

        'bank 13
        led_i4_blu.Value = bit_array(104)
        led_j4_blu.Value = bit_array(105)
        ' This is a check of the same rule on a later bank. led_k4_blu is bank 13, position 2, so
        ' it reads 8 × 13 + 2 = 106.
        led_k4_blu.Value = bit_array(106)
        led_l4_blu.Value = bit_array(107)
        ' For a name with letters i to p, the index comes straight from the name as 8 × (digit +
        ' 9) + position. For led_m4_blu that gives 8 × 13 + 4 = 108.
        led_m4_blu.Value = bit_array(108)
        led_n4_blu.Value = bit_array(109)
        led_o4_blu.Value = bit_array(110)
        led_p4_blu.Value = bit_array(111)

        'bank 14
        led_i5_blu.Value = bit_array(112)
        led_j5_blu.Value = bit_array(113)
        led_k5_blu.Value = bit_array(114)
        led_l5_blu.Value = bit_array(115)
        led_m5_blu.Value = bit_array(116)
        led_n5_blu.Value = bit_array(117)
        led_o5_blu.Value = bit_array(118)
        led_p5_blu.Value = bit_array(119)

        'bank 15
        led_i6_blu.Value = bit_array(120)
        led_j6_blu.Value = bit_array(121)
        led_k6_blu.Value = bit_array(122)
        led_l6_blu.Value = bit_array(123)
        led_m6_blu.Value = bit_array(124)
        led_n6_blu.Value = bit_array(125)
        led_o6_blu.Value = bit_array(126)
        led_p6_blu.Value = bit_array(127)

        'bank 16
        led_i7_blu.Value = bit_array(128)
        led_j7_blu.Value = bit_array(129)
        led_k7_blu.Value = bit_array(130)
        led_l7_blu.Value = bit_array(131)
        led_m7_blu.Value = bit_array(132)
        led_n7_blu.Value = bit_array(133)
        ' o is position 6 and digit 7 means bank 16, so led_o7_blu reads 8 × 16 + 6 = 134.
        led_o7_blu.Value = bit_array(134)
        led_p7_blu.Value = bit_array(135)

        'bank 17
        led_i8_blu.Value = bit_array(136)
        led_j8_blu.Value = bit_array(137)
        led_k8_blu.Value = bit_array(138)
        led_l8_blu.Value = bit_array(139)
        led_m8_blu.Value = bit_array(140)
        led_n8_blu.Value = bit_array(141)
        led_o8_blu.Value = bit_array(142)
        led_p8_blu.Value = bit_array(143)

        'bank 18
        led_i9_blu.Value = bit_array(144)
        led_j9_blu.Value = bit_array(145)
        led_k9_blu.Value = bit_array(146)
        led_l9_blu.Value = bit_array(147)
        ' m is position 4 and digit 9 means bank 18, so led_m9_blu reads 8 × 18 + 4 = 148.
        led_m9_blu.Value = bit_array(148)
        led_n9_blu.Value = bit_array(149)
        led_o9_blu.Value = bit_array(150)
        led_p9_blu.Value = bit_array(151)

        'bank 19
        led_i10_blu.Value = bit_array(152)
        led_j10_blu.Value = bit_array(153)
        led_k10_blu.Value = bit_array(154)
        led_l10_blu.Value = bit_array(155)
        led_m10_blu.Value = bit_array(156)
        led_n10_blu.Value = bit_array(157)
        led_o10_blu.Value = bit_array(158)
        ' led_p10_blu is bank 19, position 7, so it reads 8 × 19 + 7 = 159, the top of the blue
        ' range. A new blue light given an index above 159 would read a channel that a yellow
        ' light already shows.
        led_p10_blu.Value = bit_array(159)


        'bank 0
        led_a1_yel.Value = bit_array(160)
        ' The yellow lights reuse the blue bank labels and name pattern, starting again at bank 0.
        ' They read the upper half of bit_array, at index 160 + 8 × bank + position. For example,
        ' led_b1_yel reads 160 + 0 + 1 = 161.
        led_b1_yel.Value = bit_array(161)
        led_c1_yel.Value = bit_array(162)
        led_d1_yel.Value = bit_array(163)
        led_e1_yel.Value = bit_array(164)
        led_f1_yel.Value = bit_array(165)
        led_g1_yel.Value = bit_array(166)
        ' led_h1_yel reads 160 + 7 = 167, so yellow banks keep the same step of 8 as blue. In
        ' every pair in this method, a yellow light reads exactly 160 more than the blue light of
        ' the same letter and digit.
        led_h1_yel.Value = bit_array(167)

        'bank 1
        led_a2_yel.Value = bit_array(168)
        led_b2_yel.Value = bit_array(169)
        led_c2_yel.Value = bit_array(170)
        led_d2_yel.Value = bit_array(171)
        led_e2_yel.Value = bit_array(172)
        led_f2_yel.Value = bit_array(173)
        led_g2_yel.Value = bit_array(174)
        led_h2_yel.Value = bit_array(175)

        'bank 2
        led_a3_yel.Value = bit_array(176)
        led_b3_yel.Value = bit_array(177)
        ' led_c3_yel is bank 2, position 2, so it reads 160 + 16 + 2 = 178.
        led_c3_yel.Value = bit_array(178)
        led_d3_yel.Value = bit_array(179)
        led_e3_yel.Value = bit_array(180)
        led_f3_yel.Value = bit_array(181)
        led_g3_yel.Value = bit_array(182)
        led_h3_yel.Value = bit_array(183)

        'bank 3
        led_a4_yel.Value = bit_array(184)
        led_b4_yel.Value = bit_array(185)
        led_c4_yel.Value = bit_array(186)
        led_d4_yel.Value = bit_array(187)
        led_e4_yel.Value = bit_array(188)
        led_f4_yel.Value = bit_array(189)
        led_g4_yel.Value = bit_array(190)
        ' led_h4_yel is bank 3, position 7, so it reads 160 + 8 × 3 + 7 = 191.
        led_h4_yel.Value = bit_array(191)

        'bank 4
        led_a5_yel.Value = bit_array(192)
        led_b5_yel.Value = bit_array(193)
        led_c5_yel.Value = bit_array(194)
        led_d5_yel.Value = bit_array(195)
        led_e5_yel.Value = bit_array(196)
        led_f5_yel.Value = bit_array(197)
        led_g5_yel.Value = bit_array(198)
        led_h5_yel.Value = bit_array(199)

        'bank 5
        led_a6_yel.Value = bit_array(200)
        led_b6_yel.Value = bit_array(201)
        led_c6_yel.Value = bit_array(202)
        led_d6_yel.Value = bit_array(203)
        led_e6_yel.Value = bit_array(204)
        led_f6_yel.Value = bit_array(205)
        led_g6_yel.Value = bit_array(206)
        led_h6_yel.Value = bit_array(207)

        'bank 6
        led_a7_yel.Value = bit_array(208)
        led_b7_yel.Value = bit_array(209)
        led_c7_yel.Value = bit_array(210)
        led_d7_yel.Value = bit_array(211)
        led_e7_yel.Value = bit_array(212)
        led_f7_yel.Value = bit_array(213)
        led_g7_yel.Value = bit_array(214)
        led_h7_yel.Value = bit_array(215)

        'bank 7
        led_a8_yel.Value = bit_array(216)
        led_b8_yel.Value = bit_array(217)
        led_c8_yel.Value = bit_array(218)
        led_d8_yel.Value = bit_array(219)
        led_e8_yel.Value = bit_array(220)
        ' f is position 5 and digit 8 means bank 7, so led_f8_yel reads 160 + 56 + 5 = 221.
        led_f8_yel.Value = bit_array(221)
        led_g8_yel.Value = bit_array(222)
        led_h8_yel.Value = bit_array(223)

        'bank 8
        led_a9_yel.Value = bit_array(224)
        led_b9_yel.Value = bit_array(225)
        led_c9_yel.Value = bit_array(226)
        led_d9_yel.Value = bit_array(227)
        led_e9_yel.Value = bit_array(228)
        led_f9_yel.Value = bit_array(229)
        led_g9_yel.Value = bit_array(230)
        led_h9_yel.Value = bit_array(231)

        'bank 9
        led_a10_yel.Value = bit_array(232)
        led_b10_yel.Value = bit_array(233)
        led_c10_yel.Value = bit_array(234)
        led_d10_yel.Value = bit_array(235)
        led_e10_yel.Value = bit_array(236)
        led_f10_yel.Value = bit_array(237)
        led_g10_yel.Value = bit_array(238)
        ' led_h10_yel ends yellow bank 9 at 160 + 72 + 7 = 239. The next line starts letters i to
        ' p at 240.
        led_h10_yel.Value = bit_array(239)

        'bank 10

        led_i1_yel.Value = bit_array(240)
        ' Yellow banks 10 to 19 switch to letters i to p in the same way as the blue ones. For
        ' example, led_j1_yel reads 160 + 80 + 1 = 241.
        led_j1_yel.Value = bit_array(241)
        led_k1_yel.Value = bit_array(242)
        led_l1_yel.Value = bit_array(243)
        led_m1_yel.Value = bit_array(244)
        led_n1_yel.Value = bit_array(245)
        led_o1_yel.Value = bit_array(246)
        led_p1_yel.Value = bit_array(247)

        'bank 11
        led_i2_yel.Value = bit_array(248)
        led_j2_yel.Value = bit_array(249)
        ' led_k2_yel is bank 11, position 2, so it reads 160 + 8 × 11 + 2 = 250.
        led_k2_yel.Value = bit_array(250)
        led_l2_yel.Value = bit_array(251)
        led_m2_yel.Value = bit_array(252)
        led_n2_yel.Value = bit_array(253)
        led_o2_yel.Value = bit_array(254)
        led_p2_yel.Value = bit_array(255)

        'bank 12
        led_i3_yel.Value = bit_array(256)
        led_j3_yel.Value = bit_array(257)
        led_k3_yel.Value = bit_array(258)
        led_l3_yel.Value = bit_array(259)
        led_m3_yel.Value = bit_array(260)
        led_n3_yel.Value = bit_array(261)
        led_o3_yel.Value = bit_array(262)
        led_p3_yel.Value = bit_array(263)

        'bank 13
        led_i4_yel.Value = bit_array(264)
        led_j4_yel.Value = bit_array(265)
        led_k4_yel.Value = bit_array(266)
        led_l4_yel.Value = bit_array(267)
        led_m4_yel.Value = bit_array(268)
        led_n4_yel.Value = bit_array(269)
        led_o4_yel.Value = bit_array(270)
        ' For yellow names with letters i to p, the index is 160 + 8 × (digit + 9) + position. For
        ' led_p4_yel that gives 160 + 104 + 7 = 271.
        led_p4_yel.Value = bit_array(271)

        'bank 14
        led_i5_yel.Value = bit_array(272)
        led_j5_yel.Value = bit_array(273)
        led_k5_yel.Value = bit_array(274)
        led_l5_yel.Value = bit_array(275)
        led_m5_yel.Value = bit_array(276)
        led_n5_yel.Value = bit_array(277)
        led_o5_yel.Value = bit_array(278)
        led_p5_yel.Value = bit_array(279)

        'bank 15
        led_i6_yel.Value = bit_array(280)
        led_j6_yel.Value = bit_array(281)
        led_k6_yel.Value = bit_array(282)
        led_l6_yel.Value = bit_array(283)
        led_m6_yel.Value = bit_array(284)
        led_n6_yel.Value = bit_array(285)
        led_o6_yel.Value = bit_array(286)
        led_p6_yel.Value = bit_array(287)

        'bank 16
        led_i7_yel.Value = bit_array(288)
        led_j7_yel.Value = bit_array(289)
        led_k7_yel.Value = bit_array(290)
        ' l is position 3 and digit 7 means bank 16, so led_l7_yel reads 160 + 128 + 3 = 291.
        led_l7_yel.Value = bit_array(291)
        led_m7_yel.Value = bit_array(292)
        led_n7_yel.Value = bit_array(293)
        led_o7_yel.Value = bit_array(294)
        led_p7_yel.Value = bit_array(295)

        'bank 17
        led_i8_yel.Value = bit_array(296)
        led_j8_yel.Value = bit_array(297)
        led_k8_yel.Value = bit_array(298)
        led_l8_yel.Value = bit_array(299)
        led_m8_yel.Value = bit_array(300)
        led_n8_yel.Value = bit_array(301)
        led_o8_yel.Value = bit_array(302)
        led_p8_yel.Value = bit_array(303)

        'bank 18
        led_i9_yel.Value = bit_array(304)
        led_j9_yel.Value = bit_array(305)
        led_k9_yel.Value = bit_array(306)
        led_l9_yel.Value = bit_array(307)
        led_m9_yel.Value = bit_array(308)
        led_n9_yel.Value = bit_array(309)
        ' led_o9_yel is bank 18, position 6, so it reads 160 + 144 + 6 = 310.
        led_o9_yel.Value = bit_array(310)
        led_p9_yel.Value = bit_array(311)

        'bank 19
        led_i10_yel.Value = bit_array(312)
        led_j10_yel.Value = bit_array(313)
        led_k10_yel.Value = bit_array(314)
        led_l10_yel.Value = bit_array(315)
        led_m10_yel.Value = bit_array(316)
        led_n10_yel.Value = bit_array(317)
        ' led_o10_yel is bank 19, position 6, so it reads 160 + 152 + 6 = 318, one below the last
        ' index this method reads.
        led_o10_yel.Value = bit_array(318)
        ' Index 319 is the last one read. Blue covers 0 to 159 and yellow covers 160 to 319, as 20
        ' banks of 8 per colour, with no index skipped or read twice.
        led_p10_yel.Value = bit_array(319)


	End Sub
End Class
