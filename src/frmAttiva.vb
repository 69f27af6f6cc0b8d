Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmAttiva
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Derives the expected activation code from the user name: each of up to 40 characters is
	''' XORed with the matching key entry and written as two hex digits, then eight characters are
	''' sampled from that hex text and compared with the typed code.
	''' </summary>
	Sub cmdAttivazione_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAttivazione.Click
		Lung = 0
		NewTxt = ""
		Lett = ""
		NewLett = ""
		Codice = txtCodice.Text
		NomeUtente = mskNomeUtente.Text
		Risultato = ""
		Lung = Len(NomeUtente)
		If Lung < 5 Then
			ErroreDati = MsgBox("E' necessario inserire Nome e Cognome Utente!", MsgBoxStyle.Exclamation, "Calcolatore rischio coronarico")
			mskNomeUtente.Focus()
			Exit Sub
		End If
		' The cap matches the 40 key entries filled in Load, so key(i) is never read past index
		' 40.
		If Lung > 40 Then
			Lung = 40
		End If
		For i = 1 To Lung
			Lett = Mid(NomeUtente, i, 1)
			If Lett = "" Then
				Exit For
			End If
			Lett = Asc(Lett)
			NewLett = Lett Xor key(i)
			NewLett = Hex(CInt(NewLett))
			' Padding makes every character contribute exactly two hex digits, so NewTxt is twice
			' the name length and at most 80 characters.
			If Len(NewLett) < 2 Then
				NewLett = "0" & NewLett
			End If
			NewTxt = NewTxt & NewLett
		Next i
		Lung = Len(NewTxt)
		If Lung > 80 Then
			Lung = 80
		End If
		' The stride spreads eight samples across the hex text; for example, a 40-character name
		' gives 80 hex digits, a stride of 10 and positions 1, 11, up to 71.
		Passo = Lung / 8
		For i = 1 To Lung Step Passo
			Risultato = Risultato & Mid(NewTxt, i, 1)
		Next i
		' Val(Temp) selects the branch: 1 means already activated, above 1 means tampered, and 0
		' allows the code comparison.
		If Val(Temp) = 1 Then
			MsgBox("Programma già attivato")
			txtCodice.Text = ""
			frmInfo.Visible = False
		End If
		If Val(Temp) > 1 Then
			MsgBox("Programma manomesso")
			txtCodice.Text = ""
			frmInfo.Visible = False
			frmChdRisk.Visible = False
		End If
		If Val(Temp) = 0 Then
			If Codice = Risultato Then
				Attivazione = True
				frmChdRisk.cmdStampa.Enabled = True
				frmChdRisk.cmdIntesta.Enabled = True
				SerialChk = "01100100100000100101000000000110100100100111010010010000001000100010110010"
				' On success, writes the marker line to a file in SysDir.
				FileOpen(1, SysDir & "cvdprochk", OpenMode.Output)
				PrintLine(1, SerialChk)
				FileClose(1)
				MsgBox("Attivazione completata con successo")
				Me.Visible = False
				frmInfo.cmdAttiva.PerformClick()
				frmInfo.cmdProsegui.PerformClick()
				frmChdRisk.Show()
				' Reads eight lines, replaces only the second with the user name and rewrites them
				' in the same order; the file must already hold eight lines.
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
				IntRiga1 = NomeUtente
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
			Else
				MsgBox("Codice Errato")
				txtCodice.Text = ""
			End If
		End If
	End Sub
	
	Private Sub frmAttiva_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		' Fills key(1) to key(40) for the XOR loop in the click handler.
		key(1) = 0
		key(2) = 0
		key(3) = 0
		key(4) = 0
		key(5) = 0
		key(6) = 0
		key(7) = 0
		key(8) = 0
		key(9) = 0
		key(10) = 0
		key(11) = 0
		key(12) = 0
		key(13) = 0
		key(14) = 0
		key(15) = 0
		key(16) = 0
		key(17) = 0
		key(18) = 0
		key(19) = 0
		key(20) = 0
		key(21) = 0
		key(22) = 0
		key(23) = 0
		key(24) = 0
		key(25) = 0
		key(26) = 0
		key(27) = 0
		key(28) = 0
		key(29) = 0
		key(30) = 0
		key(31) = 0
		key(32) = 0
		key(33) = 0
		key(34) = 0
		key(35) = 0
		key(36) = 0
		key(37) = 0
		key(38) = 0
		key(39) = 0
		key(40) = 0

	End Sub

	''' <summary>
	''' Brings the info form back whenever this form closes.
	''' </summary>
	Private Sub frmAttiva_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		frmInfo.Show()
		
	End Sub

    Private Sub Label10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label10.Click
        Dim EmailTo As String
        Dim EmailSubject As String
        Dim EmailCC As String
        Dim EmailBCC As String
        Dim EmailBody As String

        EmailTo = "registrazioneCVDR@solnodex.example"
        EmailSubject = "Richiesta registrazione CVDRisk"
        EmailCC = ""
        EmailBCC = ""
        EmailBody = ""

        ' Passes the fixed recipient and subject, with empty CC, BCC and body.
        OpenEmailProgram(EmailTo, EmailSubject, EmailCC, _
                EmailBCC, EmailBody)
        
    End Sub

End Class
