Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents led_k8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_k1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_l1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_m1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_n1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_o10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_o9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_o8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_o7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_o6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_o5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_o4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_o3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_o2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_o1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_p10_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_p9_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_p8_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_p7_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_p6_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_p5_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_p4_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_p3_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_p2_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents led_p1_blu As NationalInstruments.UI.WindowsForms.Led
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
#End Region

End Class
