Option Strict Off
Option Explicit On
' The main window of the simulation program: the Outputs dialog is handed it and takes its Icon from it.
Friend Class CfrmMain
	Inherits System.Windows.Forms.Form
End Class
