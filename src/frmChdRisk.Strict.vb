Option Explicit On
Option Strict On

Imports VB = Microsoft.VisualBasic

Partial Friend Class frmChdRisk
	Inherits System.Windows.Forms.Form

End Class
