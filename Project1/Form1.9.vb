#Region "Imports"
Option Strict Off
Option Explicit On
Imports Microsoft.Win32
Imports System.ServiceProcess

#End Region

Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
End Class
