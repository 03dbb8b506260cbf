' Adds a button field to Form1; WithEvents lets Handles clauses attach to its events.
Option Strict Off
Option Explicit On
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents read_panel_continuous As System.Windows.Forms.Button
#End Region 
End Class
