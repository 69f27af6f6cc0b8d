' A form that gathers cardiovascular risk inputs, shows an LDL estimate, and offers three risk
' models (FRAM, SCORE, CUORE) plus two colour-banding helpers. Each model returns its 10-year risk
' as a percentage string with one decimal. ColoriRS and ColoriRC write their colours into shared
' variables rather than returning them. Loading the form shows frmInfo and unlocks printing and
' header editing only when Attivazione is True. Closing this form closes every open form.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmChdRisk
	Inherits System.Windows.Forms.Form

    Private Sub cmdInfo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInfo.Click
        frmInfo.Show()
    End Sub
	
    Private Sub cmdIntesta_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIntesta.Click
        frmIntesta.Show()
    End Sub
	
    Private Sub cmdStampa_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStampa.Click
        ' The name is copied into the shared Nome before frmPrint opens, so it reflects the text
        ' at the moment of the click.
        Nome = txtNome.Text
        frmPrint.Show()
    End Sub
	
    ''' <summary>
    ''' When Attivazione is False, frmInfo stays open and both buttons stay disabled; when True,
    ''' frmInfo is closed again straight away.
    ''' </summary>
    Private Sub frmChdRisk_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        frmInfo.Show()
        If Attivazione = False Then
            cmdStampa.Enabled = False
            cmdIntesta.Enabled = False
        End If
        If Attivazione = True Then
            cmdStampa.Enabled = True
            cmdIntesta.Enabled = True
            frmInfo.Close()
        End If
    End Sub
	
    Private Sub frmChdRisk_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim intCounter As Short
        ' The loop runs backwards because each Close removes a form from OpenForms, which would
        ' shift the later indexes of a forward loop.
        For intCounter = My.Application.OpenForms.Count - 1 To 0 Step -1
            My.Application.OpenForms(intCounter).Close()
        Next
    End Sub
	
    Private Sub txtCol_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtCol.Leave
        ' This is the Friedewald estimate, LDL = total - HDL - triglycerides/5. For example, 200,
        ' 50 and 150 give 200 - 50 - 30 = 120, shown by Str as " 120". If any field is zero or not
        ' numeric, Val yields 0 and the label keeps its previous value.
        If Val(txtTrig.Text) <> 0 And Val(txtHDL.Text) <> 0 And Val(txtCol.Text) <> 0 Then
            Ldl = Val(txtCol.Text) - Val(txtHDL.Text) - Val(txtTrig.Text) / 5
            lblLDLr.Text = Str(Ldl)
        End If
    End Sub
	
    Private Sub txtHDL_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHDL.Leave
        ' This repeats the txtCol_Leave check, so the label updates whichever of the three fields
        ' is left last.
        If Val(txtTrig.Text) <> 0 And Val(txtHDL.Text) <> 0 And Val(txtCol.Text) <> 0 Then
            Ldl = Val(txtCol.Text) - Val(txtHDL.Text) - Val(txtTrig.Text) / 5
            lblLDLr.Text = Str(Ldl)
        End If
    End Sub
	
    Private Sub txtTrig_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTrig.Leave
        If Val(txtTrig.Text) <> 0 And Val(txtHDL.Text) <> 0 And Val(txtCol.Text) <> 0 Then
            Ldl = Val(txtCol.Text) - Val(txtHDL.Text) - Val(txtTrig.Text) / 5
            lblLDLr.Text = Str(Ldl)
        End If
    End Sub
	
	''' <summary>
	''' Fa combines blood pressure, smoking, the log of the cholesterol/HDL ratio and IVS; Fm adds
	''' the sex-specific age and diabetes terms.
	''' </summary>
	Function FRAM(ByRef Pas, ByRef Fumo, ByRef COL, ByRef HDL, ByRef IVS, ByRef Eta, ByRef Diab, ByRef Sesso)
		Fa = 11.1122 - 0.9119 * Math.Log(Pas) - 0.2767 * Fumo - 0.7181 * Math.Log(COL / HDL) - 0.5865 * IVS
		If Sesso = "M" Then
			Fm = Fa - 1.4792 * Math.Log(Eta) - 0.1759 * Diab
		ElseIf Sesso = "F" Then
			Fm = Fa - 5.8549 + 1.8515 * (Math.Log(Eta / 74)) ^ 2 - 0.3758 * Diab
		End If
		' Fo is the scale and Fmi the location of a log-time distribution, so Fu10 is ln(10 years)
		' standardised.
		Fo = Math.Exp(-0.3155 - 0.2784 * Fm)
		Fmi = 4.4181 + Fm
		Fu10 = (Math.Log(10) - Fmi) / Fo
		' Since ^ binds tighter than unary minus, this is 1 - exp(-e^Fu10); Fu10 = 0 gives 1 -
		' exp(-1), about 63.2%.
		FRAM = 1 - System.Math.Exp(-2.718282 ^ Fu10)
		FRAM = VB6.Format(FRAM * 100, "0.0")
	End Function
	
	Function SCORE(ByRef COL, ByRef Sesso, ByRef Pas, ByRef Eta)
		' This converts mg/dL to mmol/L, so 200 becomes about 5.17, and the weights below centre
		' it at 6 mmol/L.
		COLmmol = COL * 0.02586
		If Sesso = "M" Then
			aCHD = -22.1
			aNoCHD = -26.7
			pCHD = 4.71
			pNoCHD = 5.64
		Else
			aCHD = -29.8
			aNoCHD = -31
			pCHD = 6.36
			pNoCHD = 6.62
		End If
		fumoCHD = 0.71
		fumoNoCHD = 0.63
		colCHD = 0.24
		colNoCHD = 0.02
		paCHD = 0.018
		paNoCHD = 0.022
		' These are Weibull baseline survivals at the current age (Eta - 20) and ten years on
		' ((Eta + 10) - 20). An age under 20 raises a negative base to a fractional power, which
		' gives NaN.
		S0CHD = Math.Exp(-System.Math.Exp(aCHD) * (Eta - 20) ^ pCHD)
		S10CHD = System.Math.Exp(-System.Math.Exp(aCHD) * (Eta - 10) ^ pCHD)
		S0NoCHD = Math.Exp(-System.Math.Exp(aNoCHD) * (Eta - 20) ^ pNoCHD)
		S10NoCHD = Math.Exp(-System.Math.Exp(aNoCHD) * (Eta - 10) ^ pNoCHD)
		' Fumo is not a parameter of SCORE, so its value here comes from outside the function.
		wCHD = colCHD * (COLmmol - 6) + paCHD * (Pas - 120) + fumoCHD * Fumo
		wNoCHD = colNoCHD * (COLmmol - 6) + paNoCHD * (Pas - 120) + fumoNoCHD * Fumo
		sCHD = S0CHD ^ Math.Exp(wCHD)
		sNoCHD = S0NoCHD ^ Math.Exp(wNoCHD)
		s1CHD = S10CHD ^ Math.Exp(wCHD)
		s1NoCHD = S10NoCHD ^ Math.Exp(wNoCHD)
		' Dividing survival at age+10 by survival at the current age gives the conditional 10-year
		' survival. CHD and non-CHD risks are then summed.
		Sopravvivenza10CHD = s1CHD / sCHD
		Sopravvivenza10NoCHD = s1NoCHD / sNoCHD
		Risk10CHD = 1 - Sopravvivenza10CHD
		Risk10NoCHD = 1 - Sopravvivenza10NoCHD
		SCORE = Risk10CHD + Risk10NoCHD
		SCORE = VB6.Format(SCORE * 100, "0.0")
		
	End Function
	
	Function CUORE(ByRef COL, ByRef Sesso, ByRef Pas, ByRef Eta, ByRef Diab, ByRef Fumo, ByRef HDL, ByRef Terapia)
		Dim bCol, bDiab, bEta, Sv, bFumo, bHDL, bPas, bTerapia As Double
		Dim L As Double
		Dim s0 As Double
		
		' The male baseline survival and mean linear predictor are the defaults, and they are
		' replaced for "F".
		s0 = 0.953
		L = 6.583
		
		If Sesso = "F" Then
			s0 = 0.989
			L = 6.016
		End If
		
		If Sesso = "M" Then
			bEta = 0.076
			bPas = 0.013
			bCol = 0.006
			bDiab = 0.462
			bFumo = 0.508
			bHDL = - 0.013
			bTerapia = 0.49
		End If
		If Sesso = "F" Then
			bEta = 0.079
			bPas = 0.016
			bCol = 0.003
			bDiab = 0.339
			bFumo = 0.773
			bHDL = - 0.015
			bTerapia = 0.59
		End If
		' When the weighted sum equals L, Sv is 1, so the male risk is 1 - 0.953, which is 4.7%.
		Sv = Math.Exp(bEta * Eta + bPas * Pas + bCol * COL + bDiab * Diab + bFumo * Fumo + bHDL * HDL + bTerapia * Terapia - L)
		CUORE = 1 - (s0 ^ (Sv))
		CUORE = VB6.Format(CUORE * 100, "0.0")
		
	End Function
	
    ''' <summary>
    ''' The bands do not overlap, so a numeric RS matches exactly one branch; for example, 4.2 gets
    ''' an orange background with black text. From 5 upward the text turns white.
    ''' </summary>
    Sub ColoriRS(ByRef RS As Object)
        'Colore sfondo e testo Risk Score
        If RS < 1 Then
            SfondoRS = RGB(0, 192, 0)
            TestoRS = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.Black)
        End If
        If RS >= 1 And RS < 2 Then
            SfondoRS = RGB(128, 255, 128)
            TestoRS = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.Black)
        End If
        If RS >= 2 And RS < 3 Then
            SfondoRS = RGB(255, 255, 0)
            TestoRS = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.Black)
        End If
        If RS >= 3 And RS < 5 Then
            SfondoRS = RGB(255, 128, 0)
            TestoRS = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.Black)
        End If
        If RS >= 5 And RS < 10 Then
            SfondoRS = RGB(255, 0, 0)
            TestoRS = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.White)
        End If
        If RS >= 10 And RS < 15 Then
            SfondoRS = RGB(192, 0, 0)
            TestoRS = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.White)
        End If
        If RS >= 15 Then
            SfondoRS = RGB(128, 0, 0)
            TestoRS = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.White)
        End If
    End Sub
    ''' <summary>
    ''' RGB and ToOle both give OLE colour integers, so background and text values share one format.
    ''' Text is white from 20 upward.
    ''' </summary>
    Sub ColoriRC(ByRef RC As Object)
        'Colore sfondo e testo Rischio Cuore
        If RC < 5 Then
            SfondoRC = RGB(128, 255, 128)
            TestoRC = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.Black)
        End If
        ' The bands overlap at 10, 15, 20 and 30, and the later test wins. A value of 10.5 therefore
        ' ends up yellow, not green.
        If RC >= 5 And RC < 11 Then
            SfondoRC = RGB(0, 128, 0)
            TestoRC = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.Black)
        End If
        If RC >= 10 And RC < 16 Then
            SfondoRC = RGB(255, 255, 128)
            TestoRC = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.Black)
        End If
        If RC >= 15 And RC < 21 Then
            SfondoRC = RGB(255, 128, 0)
            TestoRC = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.Black)
        End If
        If RC >= 20 And RC < 31 Then
            SfondoRC = RGB(192, 0, 0)
            TestoRC = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.White)
        End If
        If RC >= 30 Then
            SfondoRC = RGB(192, 0, 192)
            TestoRC = System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.White)
        End If
    End Sub
    Private Sub cmdAiuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAiuto.Click
        ' This opens whatever help source CVDhelp.HelpNamespace names, with this form as parent.
        System.Windows.Forms.Help.ShowHelp(Me, CVDhelp.HelpNamespace)
    End Sub

    Private Sub frmChdRisk_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' This brings frmInfo in front of this form once it is first displayed.
        frmInfo.Focus()
    End Sub
End Class
