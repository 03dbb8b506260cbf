' Stand-in for AxMSCommLib.AxMSComm, the wrapper of the MSComm ActiveX control. Form1 declares
' MSComm1 but nothing creates or calls it, so the class has no members.
Namespace AxMSCommLib
    Public Class AxMSComm
    End Class
End Namespace
