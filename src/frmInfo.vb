' Startup form that reads letterhead text and an activation code from files in the user's
' application-data folder, creating either file with default contents when it is missing. One
' character of the activation code decides the mode. In professional mode the form hides itself
' and opens frmChdRisk directly. In freeware mode it offers the activate and continue buttons and
' resets the letterhead to its defaults. Shared variables such as SysDir, IntRiga0–IntRiga6,
' PiediPagina and Attivazione carry the results to other forms.
Option Strict Off
Option Explicit On 
Friend Class frmInfo
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The form is hidden rather than closed, so frmAttiva can later return to it.
	''' </summary>
	Private Sub cmdAttiva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAttiva.Click
		frmAttiva.Show()
		Me.Hide()
	End Sub
	
	Private Sub cmdProsegui_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdProsegui.Click
		frmChdRisk.Show()
		Me.Hide()
	End Sub
	
	
	Private Sub frmInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
		Me.Hide()
	End Sub
	
	Private Sub frmInfo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim FSm As Object
		Dim flent, flchk As Boolean
		
		' The trailing backslash in SysDir lets the file names be appended directly.
		SystemDir = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
		
		SysDir = SystemDir & "\"
		
		FSm = CreateObject("Scripting.FileSystemObject")
		
		' Both existence checks run before anything is written, so they reflect the folder as it
		' was at load.
		flent = FSm.fileexists(SysDir & "cvdproint")
		flchk = FSm.fileexists(SysDir & "cvdprochk")
		
		
		' On first run, the eight default lines are written so that the read below always finds
		' the file.
		If flent = False Then
			IntRiga0 = "Dr. "
			IntRiga1 = "Mario Verdi"
			IntRiga2 = "Medico Chirurgo"
			IntRiga3 = "Specialista in Medicina Interna"
			IntRiga4 = "Specialista in Ematologia"
			IntRiga5 = "Via Esempio, 1 - ROMA"
			IntRiga6 = "Tel.: 06.000.00.00"
			PiediPagina = "Copyright 2009 - Dr. Mario Verdi - www.studiomedico.example"
			
			FileOpen(1, SysDir & "cvdproint", OpenMode.Output)
			
			PrintLine(1, IntRiga0)
			PrintLine(1, IntRiga1)
			PrintLine(1, IntRiga2)
			PrintLine(1, IntRiga3)
			PrintLine(1, IntRiga4)
			PrintLine(1, IntRiga5)
			PrintLine(1, IntRiga6)
			PrintLine(1, PiediPagina)
			FileClose(1)
			
		End If
		
		' The lines are read in the order they were written; a file with fewer than eight lines
		' makes LineInput fail at end of file.
		FileOpen(1, SysDir & "cvdproint", OpenMode.Input)
		
		IntRiga0 = LineInput(1)
		IntRiga1 = LineInput(1)
		IntRiga2 = LineInput(1)
		IntRiga3 = LineInput(1)
		IntRiga4 = LineInput(1)
		IntRiga5 = LineInput(1)
		IntRiga6 = LineInput(1)
		PiediPagina = LineInput(1)
		
		FileClose(1)
		
		If flchk = True Then
			FileOpen(1, SysDir & "cvdprochk", OpenMode.Input)
			Input(1, SerialChk)
			FileClose(1)
		End If
		
		' When the code file is newly created, SerialChk is set to 0 for this session instead of
		' being read back.
		If flchk = False Then
			FileOpen(1, SysDir & "cvdprochk", OpenMode.Output)
			PrintLine(1, "01101001010100011011100111011001111010100011000001010101001001001001")
			FileClose(1)
			SerialChk = 0
		End If
		
		' A 1 in the 46th character activates and a 0 deactivates; any other character leaves
		' Attivazione unchanged.
		Temp = Mid(SerialChk, 46, 1)
		If Val(Temp) = 1 Then
			Attivazione = True
		End If
		If Val(Temp) = 0 Then
			Attivazione = False
		End If
		
		If Attivazione = True Then
			cmdAttiva.Visible = False
			cmdProsegui.Visible = False
			lblFreeShare.Text = " professionale"
			lblIntesta.Visible = True
			txtFreeShare.Visible = False
			lblNomeUtente.Text = IntRiga0 & " " & IntRiga1
			frmChdRisk.Show()
			Me.Hide()
		End If
		
		' The lines read from the file are replaced in memory, so custom letterhead applies only
		' when activated.
		If Attivazione = False Then
			cmdAttiva.Enabled = True
			cmdProsegui.Enabled = True
			lblFreeShare.Text = " freeware"
			IntRiga0 = "Dr. "
			IntRiga1 = "Mario Verdi"
			IntRiga2 = "Medico Chirurgo"
			IntRiga3 = "Specialista in Medicina Interna"
			IntRiga4 = "Specialista in Ematologia"
			IntRiga5 = "Via Esempio, 1 - ROMA"
			IntRiga6 = "Tel.: 06.000.00.00"
			PiediPagina = "Copyright 2004 - Dr. Mario Verdi - www.studiomedico.example"
		End If
		
	End Sub
	
	Private Sub Label3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label3.Click
		OpenEmailProgram("info@studiomedico.example", "", "", "", "")
	End Sub
	
	Private Sub Label5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label5.Click
		' The verb "open" with a URL hands it to the default browser.
		ShellExecute(Me.Handle.ToInt32, "open", "http://www.studiomedico.example", vbNullString, vbNullString, 0)
	End Sub
End Class
