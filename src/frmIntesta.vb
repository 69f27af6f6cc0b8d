' Edits a print header (a title, six lines and a footer) held in Module1 fields and in the file
' cvdproint under SysDir. Loading fills the fields and controls from the file; the button copies
' the controls back, rewrites the file and hides the form.
Option Strict Off
Option Explicit On
Friend Class frmIntesta
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdIntesta_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIntesta.Click
        Module1.IntRiga1 = lblNomeUtente.Text
        Module1.IntRiga0 = txtTitolo.Text
        Module1.IntRiga2 = txtRiga2.Text
        Module1.IntRiga3 = txtRiga3.Text
        Module1.IntRiga4 = txtRiga4.Text
        Module1.IntRiga5 = txtRiga5.Text
        Module1.IntRiga6 = txtRiga6.Text
        Module1.PiediPagina = txtPiediPagina.Text

        ' OpenMode.Output truncates the file, and the lines must go out in the order Load reads
        ' them, title first.
        FileOpen(1, SysDir & "cvdproint", OpenMode.Output)
        PrintLine(1, Module1.IntRiga0)
        PrintLine(1, Module1.IntRiga1)
        PrintLine(1, Module1.IntRiga2)
        PrintLine(1, Module1.IntRiga3)
        PrintLine(1, Module1.IntRiga4)
        PrintLine(1, Module1.IntRiga5)
        PrintLine(1, Module1.IntRiga6)
        PrintLine(1, Module1.PiediPagina)
        FileClose(1)

        Me.Visible = False
	End Sub
	
	Private Sub frmIntesta_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' A missing file, or one with fewer than eight lines, makes FileOpen or LineInput raise an
        ' error before any control is filled.
        FileOpen(1, SysDir & "cvdproint", OpenMode.Input) 'carico le sei righe
        Module1.IntRiga0 = LineInput(1)
        Module1.IntRiga1 = LineInput(1)
        Module1.IntRiga2 = LineInput(1)
        Module1.IntRiga3 = LineInput(1)
        Module1.IntRiga4 = LineInput(1)
        Module1.IntRiga5 = LineInput(1)
        Module1.IntRiga6 = LineInput(1)
        Module1.PiediPagina = LineInput(1)
        FileClose(1)

        lblNomeUtente.Text = Module1.IntRiga1
        txtTitolo.Text = Module1.IntRiga0
        txtRiga2.Text = Module1.IntRiga2
        txtRiga3.Text = Module1.IntRiga3
        txtRiga4.Text = Module1.IntRiga4
        txtRiga5.Text = Module1.IntRiga5
        txtRiga6.Text = Module1.IntRiga6
        txtPiediPagina.Text = Module1.PiediPagina
	End Sub
End Class
