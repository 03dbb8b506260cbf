Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The two buttons are Public, unlike the Friend controls, but Form1 itself is Friend, so code
    ''' outside this assembly can't reach them.
    ''' </summary>
    Public WithEvents Clear_Checkboxes As System.Windows.Forms.Button
    Public WithEvents Send_String As System.Windows.Forms.Button
#End Region

End Class
