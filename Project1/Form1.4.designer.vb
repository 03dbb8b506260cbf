Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Friend WithEvents chk_l4_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l3_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l2_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_l1_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k10_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k9_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k8_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k7_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k6_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k5_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k4_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k3_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k2_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_k1_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j10_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j9_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j8_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j7_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j6_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j5_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j4_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j3_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j2_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_j1_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i10_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i9_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i8_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i7_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i6_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i5_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i4_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i3_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i2_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_i1_blu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_a10_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_a9_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_a8_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_a7_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_a6_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_a5_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_a4_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_a3_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_a2_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_a1_yel As System.Windows.Forms.CheckBox
    Friend WithEvents chk_p10_yel As System.Windows.Forms.CheckBox
#End Region
End Class
