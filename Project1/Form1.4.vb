Imports NationalInstruments.UI.WindowsForms
Imports NationalInstruments.UI
Imports System
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Drawing


Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

End Class
