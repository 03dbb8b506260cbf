Imports NationalInstruments.UI.WindowsForms
Imports NationalInstruments.UI

Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.status = New System.Windows.Forms.TextBox
        Me.read_panel_once = New System.Windows.Forms.Button
        Me.led_a1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.a_label = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.led_b10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label12 = New System.Windows.Forms.Label
        Me.led_c10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label13 = New System.Windows.Forms.Label
        Me.led_d10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label14 = New System.Windows.Forms.Label
        Me.led_e10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label15 = New System.Windows.Forms.Label
        Me.led_f10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label16 = New System.Windows.Forms.Label
        Me.led_g10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label17 = New System.Windows.Forms.Label
        Me.led_h10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label18 = New System.Windows.Forms.Label
        Me.led_i10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label19 = New System.Windows.Forms.Label
        Me.led_j10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label20 = New System.Windows.Forms.Label
        Me.led_k10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label21 = New System.Windows.Forms.Label
        Me.led_l10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label22 = New System.Windows.Forms.Label
        Me.led_m10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label23 = New System.Windows.Forms.Label
        Me.led_n10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label24 = New System.Windows.Forms.Label
        Me.led_o10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.Label25 = New System.Windows.Forms.Label
        Me.led_p10_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p9_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p8_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p7_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p6_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p5_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p4_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p3_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p2_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p1_blu = New NationalInstruments.UI.WindowsForms.Led
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.led_p10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_p1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label27 = New System.Windows.Forms.Label
        Me.led_o10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_o1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label28 = New System.Windows.Forms.Label
        Me.led_n10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_n1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label29 = New System.Windows.Forms.Label
        Me.led_m10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_m1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label30 = New System.Windows.Forms.Label
        Me.led_l10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_l1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label31 = New System.Windows.Forms.Label
        Me.led_k10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_k1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label32 = New System.Windows.Forms.Label
        Me.led_j10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_j1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label33 = New System.Windows.Forms.Label
        Me.led_i10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_i1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label34 = New System.Windows.Forms.Label
        Me.led_h10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_h1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label35 = New System.Windows.Forms.Label
        Me.led_g10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_g1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label36 = New System.Windows.Forms.Label
        Me.led_f10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_f1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label37 = New System.Windows.Forms.Label
        Me.led_e10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_e1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label38 = New System.Windows.Forms.Label
        Me.led_d10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_d1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label39 = New System.Windows.Forms.Label
        Me.led_c10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_c1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label40 = New System.Windows.Forms.Label
        Me.led_b10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_b1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.led_a10_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a9_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a8_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a7_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a6_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a5_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a4_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a3_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a2_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.led_a1_yel = New NationalInstruments.UI.WindowsForms.Led
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.chk_a1_blu = New System.Windows.Forms.CheckBox
        Me.chk_a2_blu = New System.Windows.Forms.CheckBox
        Me.chk_a3_blu = New System.Windows.Forms.CheckBox
        Me.chk_a4_blu = New System.Windows.Forms.CheckBox
        Me.chk_a5_blu = New System.Windows.Forms.CheckBox
        Me.chk_a10_blu = New System.Windows.Forms.CheckBox
        Me.chk_a9_blu = New System.Windows.Forms.CheckBox
        Me.chk_a8_blu = New System.Windows.Forms.CheckBox
        Me.chk_a7_blu = New System.Windows.Forms.CheckBox
        Me.chk_a6_blu = New System.Windows.Forms.CheckBox
        Me.chk_b10_blu = New System.Windows.Forms.CheckBox
        Me.chk_b9_blu = New System.Windows.Forms.CheckBox
        Me.chk_b8_blu = New System.Windows.Forms.CheckBox
        Me.chk_b7_blu = New System.Windows.Forms.CheckBox
        Me.chk_b6_blu = New System.Windows.Forms.CheckBox
        Me.chk_b5_blu = New System.Windows.Forms.CheckBox
        Me.chk_b4_blu = New System.Windows.Forms.CheckBox
        Me.chk_b3_blu = New System.Windows.Forms.CheckBox
        Me.chk_b2_blu = New System.Windows.Forms.CheckBox
        Me.chk_b1_blu = New System.Windows.Forms.CheckBox
        Me.chk_c10_blu = New System.Windows.Forms.CheckBox
        Me.chk_c9_blu = New System.Windows.Forms.CheckBox
        Me.chk_c8_blu = New System.Windows.Forms.CheckBox
        Me.chk_c7_blu = New System.Windows.Forms.CheckBox
        Me.chk_c6_blu = New System.Windows.Forms.CheckBox
        Me.chk_c5_blu = New System.Windows.Forms.CheckBox
        Me.chk_c4_blu = New System.Windows.Forms.CheckBox
        Me.chk_c3_blu = New System.Windows.Forms.CheckBox
        Me.chk_c2_blu = New System.Windows.Forms.CheckBox
        Me.chk_c1_blu = New System.Windows.Forms.CheckBox
        Me.chk_d10_blu = New System.Windows.Forms.CheckBox
        Me.chk_d9_blu = New System.Windows.Forms.CheckBox
        Me.chk_d8_blu = New System.Windows.Forms.CheckBox
        Me.chk_d7_blu = New System.Windows.Forms.CheckBox
        Me.chk_d6_blu = New System.Windows.Forms.CheckBox
        Me.chk_d5_blu = New System.Windows.Forms.CheckBox
        Me.chk_d4_blu = New System.Windows.Forms.CheckBox
        Me.chk_d3_blu = New System.Windows.Forms.CheckBox
        Me.chk_d2_blu = New System.Windows.Forms.CheckBox
        Me.chk_d1_blu = New System.Windows.Forms.CheckBox
        Me.chk_h10_blu = New System.Windows.Forms.CheckBox
        Me.chk_h9_blu = New System.Windows.Forms.CheckBox
        Me.chk_h8_blu = New System.Windows.Forms.CheckBox
        Me.chk_h7_blu = New System.Windows.Forms.CheckBox
        Me.chk_h6_blu = New System.Windows.Forms.CheckBox
        Me.chk_h5_blu = New System.Windows.Forms.CheckBox
        Me.chk_h4_blu = New System.Windows.Forms.CheckBox
        Me.chk_h3_blu = New System.Windows.Forms.CheckBox
        Me.chk_h2_blu = New System.Windows.Forms.CheckBox
        Me.chk_h1_blu = New System.Windows.Forms.CheckBox
        Me.chk_g10_blu = New System.Windows.Forms.CheckBox
        Me.chk_g9_blu = New System.Windows.Forms.CheckBox
        Me.chk_g8_blu = New System.Windows.Forms.CheckBox
        Me.chk_g7_blu = New System.Windows.Forms.CheckBox
        Me.chk_g6_blu = New System.Windows.Forms.CheckBox
        Me.chk_g5_blu = New System.Windows.Forms.CheckBox
        Me.chk_g4_blu = New System.Windows.Forms.CheckBox
        Me.chk_g3_blu = New System.Windows.Forms.CheckBox
        Me.chk_g2_blu = New System.Windows.Forms.CheckBox
        Me.chk_g1_blu = New System.Windows.Forms.CheckBox
        Me.chk_f10_blu = New System.Windows.Forms.CheckBox
        Me.chk_f9_blu = New System.Windows.Forms.CheckBox
        Me.chk_f8_blu = New System.Windows.Forms.CheckBox
        Me.chk_f7_blu = New System.Windows.Forms.CheckBox
        Me.chk_f6_blu = New System.Windows.Forms.CheckBox
        Me.chk_f5_blu = New System.Windows.Forms.CheckBox
        Me.chk_f4_blu = New System.Windows.Forms.CheckBox
        Me.chk_f3_blu = New System.Windows.Forms.CheckBox
        Me.chk_f2_blu = New System.Windows.Forms.CheckBox
        Me.chk_f1_blu = New System.Windows.Forms.CheckBox
        Me.chk_e10_blu = New System.Windows.Forms.CheckBox
        Me.chk_e9_blu = New System.Windows.Forms.CheckBox
        Me.chk_e8_blu = New System.Windows.Forms.CheckBox
        Me.chk_e7_blu = New System.Windows.Forms.CheckBox
        Me.chk_e6_blu = New System.Windows.Forms.CheckBox
        Me.chk_e5_blu = New System.Windows.Forms.CheckBox
        Me.chk_e4_blu = New System.Windows.Forms.CheckBox
        Me.chk_e3_blu = New System.Windows.Forms.CheckBox
        Me.chk_e2_blu = New System.Windows.Forms.CheckBox
        Me.chk_e1_blu = New System.Windows.Forms.CheckBox
        Me.chk_p10_blu = New System.Windows.Forms.CheckBox
        Me.chk_p9_blu = New System.Windows.Forms.CheckBox
        Me.chk_p8_blu = New System.Windows.Forms.CheckBox
        Me.chk_p7_blu = New System.Windows.Forms.CheckBox
        Me.chk_p6_blu = New System.Windows.Forms.CheckBox
        Me.chk_p5_blu = New System.Windows.Forms.CheckBox
        Me.chk_p4_blu = New System.Windows.Forms.CheckBox
        Me.chk_p3_blu = New System.Windows.Forms.CheckBox
        Me.chk_p2_blu = New System.Windows.Forms.CheckBox
        Me.chk_p1_blu = New System.Windows.Forms.CheckBox
        Me.chk_o10_blu = New System.Windows.Forms.CheckBox
        Me.chk_o9_blu = New System.Windows.Forms.CheckBox
        Me.chk_o8_blu = New System.Windows.Forms.CheckBox
        Me.chk_o7_blu = New System.Windows.Forms.CheckBox
        Me.chk_o6_blu = New System.Windows.Forms.CheckBox
        Me.chk_o5_blu = New System.Windows.Forms.CheckBox
        Me.chk_o4_blu = New System.Windows.Forms.CheckBox
        Me.chk_o3_blu = New System.Windows.Forms.CheckBox
        Me.chk_o2_blu = New System.Windows.Forms.CheckBox
        Me.chk_o1_blu = New System.Windows.Forms.CheckBox
        Me.chk_n10_blu = New System.Windows.Forms.CheckBox
        Me.chk_n9_blu = New System.Windows.Forms.CheckBox
        Me.chk_n8_blu = New System.Windows.Forms.CheckBox
        Me.chk_n7_blu = New System.Windows.Forms.CheckBox
        Me.chk_n6_blu = New System.Windows.Forms.CheckBox
        Me.chk_n5_blu = New System.Windows.Forms.CheckBox
        Me.chk_n4_blu = New System.Windows.Forms.CheckBox
        Me.chk_n3_blu = New System.Windows.Forms.CheckBox
        Me.chk_n2_blu = New System.Windows.Forms.CheckBox
        Me.chk_n1_blu = New System.Windows.Forms.CheckBox
        Me.chk_m10_blu = New System.Windows.Forms.CheckBox
        Me.chk_m9_blu = New System.Windows.Forms.CheckBox
        Me.chk_m8_blu = New System.Windows.Forms.CheckBox
        Me.chk_m7_blu = New System.Windows.Forms.CheckBox
        Me.chk_m6_blu = New System.Windows.Forms.CheckBox
        Me.chk_m5_blu = New System.Windows.Forms.CheckBox
        Me.chk_m4_blu = New System.Windows.Forms.CheckBox
        Me.chk_m3_blu = New System.Windows.Forms.CheckBox
        Me.chk_m2_blu = New System.Windows.Forms.CheckBox
        Me.chk_m1_blu = New System.Windows.Forms.CheckBox
        Me.chk_l10_blu = New System.Windows.Forms.CheckBox
        Me.chk_l9_blu = New System.Windows.Forms.CheckBox
        Me.chk_l8_blu = New System.Windows.Forms.CheckBox
        Me.chk_l7_blu = New System.Windows.Forms.CheckBox
        Me.chk_l6_blu = New System.Windows.Forms.CheckBox
        Me.chk_l5_blu = New System.Windows.Forms.CheckBox
        Me.chk_l4_blu = New System.Windows.Forms.CheckBox
        Me.chk_l3_blu = New System.Windows.Forms.CheckBox
        Me.chk_l2_blu = New System.Windows.Forms.CheckBox
        Me.chk_l1_blu = New System.Windows.Forms.CheckBox
        Me.chk_k10_blu = New System.Windows.Forms.CheckBox
        Me.chk_k9_blu = New System.Windows.Forms.CheckBox
        Me.chk_k8_blu = New System.Windows.Forms.CheckBox
        Me.chk_k7_blu = New System.Windows.Forms.CheckBox
        Me.chk_k6_blu = New System.Windows.Forms.CheckBox
        Me.chk_k5_blu = New System.Windows.Forms.CheckBox
        Me.chk_k4_blu = New System.Windows.Forms.CheckBox
        Me.chk_k3_blu = New System.Windows.Forms.CheckBox
        Me.chk_k2_blu = New System.Windows.Forms.CheckBox
        Me.chk_k1_blu = New System.Windows.Forms.CheckBox
        Me.chk_j10_blu = New System.Windows.Forms.CheckBox
        Me.chk_j9_blu = New System.Windows.Forms.CheckBox
        Me.chk_j8_blu = New System.Windows.Forms.CheckBox
        Me.chk_j7_blu = New System.Windows.Forms.CheckBox
        Me.chk_j6_blu = New System.Windows.Forms.CheckBox
        Me.chk_j5_blu = New System.Windows.Forms.CheckBox
        Me.chk_j4_blu = New System.Windows.Forms.CheckBox
        Me.chk_j3_blu = New System.Windows.Forms.CheckBox
        Me.chk_j2_blu = New System.Windows.Forms.CheckBox
        Me.chk_j1_blu = New System.Windows.Forms.CheckBox
        Me.chk_i10_blu = New System.Windows.Forms.CheckBox
        Me.chk_i9_blu = New System.Windows.Forms.CheckBox
        Me.chk_i8_blu = New System.Windows.Forms.CheckBox
        Me.chk_i7_blu = New System.Windows.Forms.CheckBox
        Me.chk_i6_blu = New System.Windows.Forms.CheckBox
        Me.chk_i5_blu = New System.Windows.Forms.CheckBox
        Me.chk_i4_blu = New System.Windows.Forms.CheckBox
        Me.chk_i3_blu = New System.Windows.Forms.CheckBox
        Me.chk_i2_blu = New System.Windows.Forms.CheckBox
        Me.chk_i1_blu = New System.Windows.Forms.CheckBox
        Me.chk_p10_yel = New System.Windows.Forms.CheckBox
        Me.chk_p9_yel = New System.Windows.Forms.CheckBox
        Me.chk_p8_yel = New System.Windows.Forms.CheckBox
        Me.chk_p7_yel = New System.Windows.Forms.CheckBox
        Me.chk_p6_yel = New System.Windows.Forms.CheckBox
        Me.chk_p5_yel = New System.Windows.Forms.CheckBox
        Me.chk_p4_yel = New System.Windows.Forms.CheckBox
        Me.chk_p3_yel = New System.Windows.Forms.CheckBox
        Me.chk_p2_yel = New System.Windows.Forms.CheckBox
        Me.chk_p1_yel = New System.Windows.Forms.CheckBox
        Me.chk_o10_yel = New System.Windows.Forms.CheckBox
        Me.chk_o9_yel = New System.Windows.Forms.CheckBox
        Me.chk_o8_yel = New System.Windows.Forms.CheckBox
        Me.chk_o7_yel = New System.Windows.Forms.CheckBox
        Me.chk_o6_yel = New System.Windows.Forms.CheckBox
        Me.chk_o5_yel = New System.Windows.Forms.CheckBox
        Me.chk_o4_yel = New System.Windows.Forms.CheckBox
        Me.chk_o3_yel = New System.Windows.Forms.CheckBox
        Me.chk_o2_yel = New System.Windows.Forms.CheckBox
        Me.chk_o1_yel = New System.Windows.Forms.CheckBox
        Me.chk_n10_yel = New System.Windows.Forms.CheckBox
        Me.chk_n9_yel = New System.Windows.Forms.CheckBox
        Me.chk_n8_yel = New System.Windows.Forms.CheckBox
        Me.chk_n7_yel = New System.Windows.Forms.CheckBox
        Me.chk_n6_yel = New System.Windows.Forms.CheckBox
        Me.chk_n5_yel = New System.Windows.Forms.CheckBox
        Me.chk_n4_yel = New System.Windows.Forms.CheckBox
        Me.chk_n3_yel = New System.Windows.Forms.CheckBox
        Me.chk_n2_yel = New System.Windows.Forms.CheckBox
        Me.chk_n1_yel = New System.Windows.Forms.CheckBox
        Me.chk_m10_yel = New System.Windows.Forms.CheckBox
        Me.chk_m9_yel = New System.Windows.Forms.CheckBox
        Me.chk_m8_yel = New System.Windows.Forms.CheckBox
        Me.chk_m7_yel = New System.Windows.Forms.CheckBox
        Me.chk_m6_yel = New System.Windows.Forms.CheckBox
        Me.chk_m5_yel = New System.Windows.Forms.CheckBox
        Me.chk_m4_yel = New System.Windows.Forms.CheckBox
        Me.chk_m3_yel = New System.Windows.Forms.CheckBox
        Me.chk_m2_yel = New System.Windows.Forms.CheckBox
        Me.chk_m1_yel = New System.Windows.Forms.CheckBox
        Me.chk_l10_yel = New System.Windows.Forms.CheckBox
        Me.chk_l9_yel = New System.Windows.Forms.CheckBox
        Me.chk_l8_yel = New System.Windows.Forms.CheckBox
        Me.chk_l7_yel = New System.Windows.Forms.CheckBox
        Me.chk_l6_yel = New System.Windows.Forms.CheckBox
        Me.chk_l5_yel = New System.Windows.Forms.CheckBox
        Me.chk_l4_yel = New System.Windows.Forms.CheckBox
        Me.chk_l3_yel = New System.Windows.Forms.CheckBox
        Me.chk_l2_yel = New System.Windows.Forms.CheckBox
        Me.chk_l1_yel = New System.Windows.Forms.CheckBox
        Me.chk_k10_yel = New System.Windows.Forms.CheckBox
        Me.chk_k9_yel = New System.Windows.Forms.CheckBox
        Me.chk_k8_yel = New System.Windows.Forms.CheckBox
        Me.chk_k7_yel = New System.Windows.Forms.CheckBox
        Me.chk_k6_yel = New System.Windows.Forms.CheckBox
        Me.chk_k5_yel = New System.Windows.Forms.CheckBox
        Me.chk_k4_yel = New System.Windows.Forms.CheckBox
        Me.chk_k3_yel = New System.Windows.Forms.CheckBox
        Me.chk_k2_yel = New System.Windows.Forms.CheckBox
        Me.chk_k1_yel = New System.Windows.Forms.CheckBox
        Me.chk_j10_yel = New System.Windows.Forms.CheckBox
        Me.chk_j9_yel = New System.Windows.Forms.CheckBox
        Me.chk_j8_yel = New System.Windows.Forms.CheckBox
        Me.chk_j7_yel = New System.Windows.Forms.CheckBox
        Me.chk_j6_yel = New System.Windows.Forms.CheckBox
        Me.chk_j5_yel = New System.Windows.Forms.CheckBox
        Me.chk_j4_yel = New System.Windows.Forms.CheckBox
        Me.chk_j3_yel = New System.Windows.Forms.CheckBox
        Me.chk_j2_yel = New System.Windows.Forms.CheckBox
        Me.chk_j1_yel = New System.Windows.Forms.CheckBox
        Me.chk_i10_yel = New System.Windows.Forms.CheckBox
        Me.chk_i9_yel = New System.Windows.Forms.CheckBox
        Me.chk_i8_yel = New System.Windows.Forms.CheckBox
        Me.chk_i7_yel = New System.Windows.Forms.CheckBox
        Me.chk_i6_yel = New System.Windows.Forms.CheckBox
        Me.chk_i5_yel = New System.Windows.Forms.CheckBox
        Me.chk_i4_yel = New System.Windows.Forms.CheckBox
        Me.chk_i3_yel = New System.Windows.Forms.CheckBox
        Me.chk_i2_yel = New System.Windows.Forms.CheckBox
        Me.chk_i1_yel = New System.Windows.Forms.CheckBox
        Me.chk_h10_yel = New System.Windows.Forms.CheckBox
        Me.chk_h9_yel = New System.Windows.Forms.CheckBox
        Me.chk_h8_yel = New System.Windows.Forms.CheckBox
        Me.chk_h7_yel = New System.Windows.Forms.CheckBox
        Me.chk_h6_yel = New System.Windows.Forms.CheckBox
        Me.chk_h5_yel = New System.Windows.Forms.CheckBox
        Me.chk_h4_yel = New System.Windows.Forms.CheckBox
        Me.chk_h3_yel = New System.Windows.Forms.CheckBox
        Me.chk_h2_yel = New System.Windows.Forms.CheckBox
        Me.chk_h1_yel = New System.Windows.Forms.CheckBox
        Me.chk_g10_yel = New System.Windows.Forms.CheckBox
        Me.chk_g9_yel = New System.Windows.Forms.CheckBox
        Me.chk_g8_yel = New System.Windows.Forms.CheckBox
        Me.chk_g7_yel = New System.Windows.Forms.CheckBox
        Me.chk_g6_yel = New System.Windows.Forms.CheckBox
        Me.chk_g5_yel = New System.Windows.Forms.CheckBox
        Me.chk_g4_yel = New System.Windows.Forms.CheckBox
        Me.chk_g3_yel = New System.Windows.Forms.CheckBox
        Me.chk_g2_yel = New System.Windows.Forms.CheckBox
        Me.chk_g1_yel = New System.Windows.Forms.CheckBox
        Me.chk_f10_yel = New System.Windows.Forms.CheckBox
        Me.chk_f9_yel = New System.Windows.Forms.CheckBox
        Me.chk_f8_yel = New System.Windows.Forms.CheckBox
        Me.chk_f7_yel = New System.Windows.Forms.CheckBox
        Me.chk_f6_yel = New System.Windows.Forms.CheckBox
        Me.chk_f5_yel = New System.Windows.Forms.CheckBox
        Me.chk_f4_yel = New System.Windows.Forms.CheckBox
        Me.chk_f3_yel = New System.Windows.Forms.CheckBox
        Me.chk_f2_yel = New System.Windows.Forms.CheckBox
        Me.chk_f1_yel = New System.Windows.Forms.CheckBox
        Me.chk_e10_yel = New System.Windows.Forms.CheckBox
        Me.chk_e9_yel = New System.Windows.Forms.CheckBox
        Me.chk_e8_yel = New System.Windows.Forms.CheckBox
        Me.chk_e7_yel = New System.Windows.Forms.CheckBox
        Me.chk_e6_yel = New System.Windows.Forms.CheckBox
        Me.chk_e5_yel = New System.Windows.Forms.CheckBox
        Me.chk_e4_yel = New System.Windows.Forms.CheckBox
        Me.chk_e3_yel = New System.Windows.Forms.CheckBox
        Me.chk_e2_yel = New System.Windows.Forms.CheckBox
        Me.chk_e1_yel = New System.Windows.Forms.CheckBox
        Me.chk_d10_yel = New System.Windows.Forms.CheckBox
        Me.chk_d9_yel = New System.Windows.Forms.CheckBox
        Me.chk_d8_yel = New System.Windows.Forms.CheckBox
        Me.chk_d7_yel = New System.Windows.Forms.CheckBox
        Me.chk_d6_yel = New System.Windows.Forms.CheckBox
        Me.chk_d5_yel = New System.Windows.Forms.CheckBox
        Me.chk_d4_yel = New System.Windows.Forms.CheckBox
        Me.chk_d3_yel = New System.Windows.Forms.CheckBox
        Me.chk_d2_yel = New System.Windows.Forms.CheckBox
        Me.chk_d1_yel = New System.Windows.Forms.CheckBox
        Me.chk_c10_yel = New System.Windows.Forms.CheckBox
        Me.chk_c9_yel = New System.Windows.Forms.CheckBox
        Me.chk_c8_yel = New System.Windows.Forms.CheckBox
        Me.chk_c7_yel = New System.Windows.Forms.CheckBox
        Me.chk_c6_yel = New System.Windows.Forms.CheckBox
        Me.chk_c5_yel = New System.Windows.Forms.CheckBox
        Me.chk_c4_yel = New System.Windows.Forms.CheckBox
        Me.chk_c3_yel = New System.Windows.Forms.CheckBox
        Me.chk_c2_yel = New System.Windows.Forms.CheckBox
        Me.chk_c1_yel = New System.Windows.Forms.CheckBox
        Me.chk_b10_yel = New System.Windows.Forms.CheckBox
        Me.chk_b9_yel = New System.Windows.Forms.CheckBox
        Me.chk_b8_yel = New System.Windows.Forms.CheckBox
        Me.chk_b7_yel = New System.Windows.Forms.CheckBox
        Me.chk_b6_yel = New System.Windows.Forms.CheckBox
        Me.chk_b5_yel = New System.Windows.Forms.CheckBox
        Me.chk_b4_yel = New System.Windows.Forms.CheckBox
        Me.chk_b3_yel = New System.Windows.Forms.CheckBox
        Me.chk_b2_yel = New System.Windows.Forms.CheckBox
        Me.chk_b1_yel = New System.Windows.Forms.CheckBox
        Me.chk_a10_yel = New System.Windows.Forms.CheckBox
        Me.chk_a9_yel = New System.Windows.Forms.CheckBox
        Me.chk_a8_yel = New System.Windows.Forms.CheckBox
        Me.chk_a7_yel = New System.Windows.Forms.CheckBox
        Me.chk_a6_yel = New System.Windows.Forms.CheckBox
        Me.chk_a5_yel = New System.Windows.Forms.CheckBox
        Me.chk_a4_yel = New System.Windows.Forms.CheckBox
        Me.chk_a3_yel = New System.Windows.Forms.CheckBox
        Me.chk_a2_yel = New System.Windows.Forms.CheckBox
        Me.chk_a1_yel = New System.Windows.Forms.CheckBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.clstPorts = New System.Windows.Forms.CheckedListBox
        Me.btnCheckForPorts = New System.Windows.Forms.Button
        Me.tmrReadCommPort = New System.Windows.Forms.Timer(Me.components)
        Me.read_panel_continuous = New System.Windows.Forms.Button
        Me.Clear_Checkboxes = New System.Windows.Forms.Button
        Me.Manual_Input = New System.Windows.Forms.TextBox
        Me.Send_String = New System.Windows.Forms.Button
        CType(Me.led_a1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_a6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_b1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_c1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_d1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_e1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_f1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_g1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_h1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_i1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_j1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_k1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_l1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_m1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_n1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o10_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o9_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o8_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o7_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o6_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o5_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o4_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o3_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o2_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_o1_blu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
    End Sub

#End Region

End Class
