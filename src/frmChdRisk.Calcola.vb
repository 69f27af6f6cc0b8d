' Handles the calculate button of a coronary-risk form. It reads the form's inputs into variables
' declared outside this routine and rejects out-of-range data. It then runs three risk functions
' (FRAM, SCORE, CUORE) for the patient, for a healthy reference subject of the same age and sex,
' and for the patient's own values at ages 50, 60 and 70, and writes the results with colour
' bands. CUORE's result RC then drives a text summary, per-condition therapy advice and a Nota 13
' verdict. The ColoriRS/ColoriRC calls must come right before their colours are read from
' SfondoRS/TestoRS and SfondoRC/TestoRC.
Option Strict Off
Option Explicit On
Partial Friend Class frmChdRisk
	Inherits System.Windows.Forms.Form
    'CALCULATOR  IT - INTRODUZIONE CALCOLO E FUNZIONI - 5 NOV 2008
    Private Sub cmdCalcola_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcola.Click
        ' Only these two are declared here. With Option Explicit On, every other variable below
        ' must be declared outside this sub, so it keeps its value between clicks unless it is
        ' reset further down.
        Dim ValRiskRC_0, ValRiskRC_Base As Object

        'azzeramento valori rischio
        cVita = 0 : Placche = 0 : IVS = 0 : Fumo = 0 : Gli = 0 : Alb = 0 : Diab = 0 : Metab = 0 : Terapia = 0 : DannoPreg = 0

        'recupero valori e conversione in formato indicato per il programma
        If chkPlacche.CheckState = CheckState.Checked Then Placche = 1
        If chkIVS.CheckState = CheckState.Checked Then IVS = 1
        If chkFumo.CheckState = CheckState.Checked Then Fumo = 1
        If chkAlb.CheckState = CheckState.Checked Then Alb = 1
        If chkTer.CheckState = CheckState.Checked Then Terapia = 1
        If chkDO.CheckState = CheckState.Checked Then DannoPreg = 1


        ' Val reads the leading number and stops at the first non-numeric character, so "120/80"
        ' gives 120, and an empty box gives 0. CShort then rounds, so 12.7 becomes 13. A value
        ' beyond the Short range raises an overflow exception.
        COL = CShort(Val(txtCol.Text))
        HDL = CShort(Val(txtHDL.Text))
        Trig = CShort(Val(txtTrig.Text))
        Gli = CShort(Val(txtGLI.Text))
        cVita = CShort(Val(txtVita.Text))
        ' A fasting glucose above 125 counts as diabetes. For example, Gli 126 gives Diab 1, while
        ' 125 leaves it 0.
        If Gli > 125 Then Diab = 1
        Eta = CShort(Val(txtEta.Text))
        Pas = CShort(Val(txtPAS.Text))
        Pad = CShort(Val(txtPAD.Text))
        If obM.Checked = True Then Sesso = "M"
        If obF.Checked = True Then Sesso = "F"
        If optTC(0).Checked = True Then controllo = 0
        If optTC(1).Checked = True Then controllo = 1

        'controllo sulla completezza/corretezza dei dati inseriti
        If Eta < 35 Or Eta > 70 Or Pad < 20 Or Pad > 160 Or Pas < 50 Or Pas > 300 _
         Or COL > 400 Or HDL = 0 Or Ldl = 0 Then
            ' A zero HDL or Ldl means an empty or non-numeric field after Val. The focus returns
            ' to the age box and nothing below runs, so the outputs keep their previous values.
            ErroreDati = MsgBox("I dati non sono completi o sono fuori range ammesso!", MsgBoxStyle.Exclamation, "Calcolatore rischio coronarico")
            txtEta.Focus()
            Exit Sub
        End If

        '------------------------------------------------------------------------------------------------------
        'calcolo rischio Framingham in base alle caratteristiche del paziente:
        RF = FRAM(Pas, Fumo, COL, HDL, IVS, Eta, Diab, Sesso)
        'calcolo rischio Framingham in base al rischio di un soggetto simile in salute:
        RFbase = FRAM(130, 0, 190, 50, 0, Eta, 0, Sesso)
        'valutazione del rischio relativo (REAL RISK)
        RFrel = RF - RFbase

        '------------------------------------------------------------------------------------------------------
        'calcolo rischio Framingham con le caratteristiche del paziente proiettate a 50, 60 e 70 anni:
        ' cambia LA SOLA eta
        RF50 = FRAM(Pas, Fumo, COL, HDL, IVS, 50, Diab, Sesso)
        ' Only the age argument changes, so the three projections show how this patient's own
        ' profile would score at 50, 60 and 70. RF60 is not reused. RC60 is the projection that
        ' drives later decisions.
        RF60 = FRAM(Pas, Fumo, COL, HDL, IVS, 60, Diab, Sesso)
        RF70 = FRAM(Pas, Fumo, COL, HDL, IVS, 70, Diab, Sesso)

        ' scrittura accessoria, scrittura variabili con dati rischio FRAM Standard
        txtFram10.Text = RF
        ' RFrel is RF minus the score of a reference subject with systolic 130, total cholesterol
        ' 190, HDL 50, no smoking, no IVS and no diabetes, at the same age and sex. For example,
        ' RF 18 against RFbase 7 shows 11.
        txtRelFram.Text = RFrel
        txt50Fram.Text = RF50
        txt60Fram.Text = RF60
        txt70Fram.Text = RF70

        ' scrittura variabili con dati rischio FRAM utente
        If RF < 5 Then txtRFram.BackColor = System.Drawing.Color.Lime : txtRFram.Text = "Rischio multifattoriale: normale"
        ' In a single-line If, the statements after the colon are also conditional, so colour and
        ' text change together. The bands are contiguous: 12 falls only in 5–15, "lieve", yellow.
        If RF >= 5 And RF < 15 Then txtRFram.BackColor = System.Drawing.Color.Yellow : txtRFram.Text = "Rischio multifattoriale: lieve"
        If RF >= 15 And RF < 20 Then txtRFram.BackColor = System.Drawing.Color.Yellow : txtRFram.Text = "Rischio multifattoriale: moderato"
        If RF >= 20 And RF < 30 Then txtRFram.BackColor = System.Drawing.Color.Red : txtRFram.Text = "Rischio multifattoriale: alto"
        If RF >= 30 Then txtRFram.BackColor = System.Drawing.Color.Magenta : txtRFram.Text = "Rischio multifattoriale: altissimo"

        '------------------------------------------------------------------------------------------------------------
        'rischio SCORE secondo la tabella a CROCE
        RS = SCORE(COL, Sesso, Pas, Eta)
        'calcolo rischio SCORE in base al rischio di un soggetto simile in salute
        RSbase = SCORE(190, Sesso, 130, Eta)
        'valutazione del rischio rischio relativo
        RSrel = RS - RSbase
        '-----------------------------------------------------------------------------------------------------------
        'calcolo SCORE con le caratteristiche del paziente proiettate a 50, 60 e 70 anni:
        ' cambia LA SOLA eta
        RS50 = SCORE(COL, Sesso, Pas, 50)
        RS60 = SCORE(COL, Sesso, Pas, 60)
        RS70 = SCORE(COL, Sesso, Pas, 70)

        ' scrittura accessoria, scrittura variabili con dati rischio SCORE Standard
        txtSCORE.Text = RS
        txtRelScore.Text = RSrel
        txt50score.Text = RS50
        ColoriRS(RS50)
        ' ColoriRS is called with each value just before SfondoRS and TestoRS are read, and these
        ' are converted with FromOle. Reordering these calls would colour a box by another value.
        txt50score.BackColor = System.Drawing.ColorTranslator.FromOle(SfondoRS)
        txt50score.ForeColor = System.Drawing.ColorTranslator.FromOle(TestoRS)
        txt60score.Text = RS60
        ColoriRS(RS60)
        txt60score.BackColor = System.Drawing.ColorTranslator.FromOle(SfondoRS)
        txt60score.ForeColor = System.Drawing.ColorTranslator.FromOle(TestoRS)
        txt70score.Text = RS70
        ColoriRS(RS70)
        txt70score.BackColor = System.Drawing.ColorTranslator.FromOle(SfondoRS)
        txt70score.ForeColor = System.Drawing.ColorTranslator.FromOle(TestoRS)
        ' scrittura variabili con dati rischio SCORE utente
        ValRiskRS_Base = "Rischio multifattoriale: "
        ValRiskRS_0 = "normale"
        ' "normale" stays only when RS is below 1. Otherwise one band replaces it, e.g. RS 4 gives
        ' "moderato-alto".
        If RS >= 1 And RS < 2 Then ValRiskRS_0 = "lieve"
        If RS >= 2 And RS < 3 Then ValRiskRS_0 = "moderato"
        If RS >= 3 And RS < 5 Then ValRiskRS_0 = "moderato-alto"
        If RS >= 5 And RS < 10 Then ValRiskRS_0 = "alto"
        If RS >= 10 And RS < 15 Then ValRiskRS_0 = "molto alto"
        If RS >= 15 Then ValRiskRS_0 = "grave"
        ColoriRS(RS)
        txtRScore.BackColor = System.Drawing.ColorTranslator.FromOle(SfondoRS)
        txtRScore.ForeColor = System.Drawing.ColorTranslator.FromOle(TestoRS)
        txtRScore.Text = ValRiskRS_Base & ValRiskRS_0

        '------------------------------------------------------------------------------------------------------
        'rischio CUORE secondo il nuovo metodo Framingham
        RC = CUORE(COL, Sesso, Pas, Eta, Diab, Fumo, HDL, Terapia)
        'calcolo rischio CUORE in base al rischio di un soggetto simile in salute
        RCbase = CUORE(190, Sesso, 130, Eta, 0, 0, 50, 0)
        'valutazione del rischio rischio relativo
        RCrel = RC - RCbase
        '------------------------------------------------------------------------------------------------------
        'calcolo rischio CUORE con le caratteristiche del paziente proiettate a 50, 60 e 70 anni:
        ' cambia LA SOLA eta
        RC50 = CUORE(COL, Sesso, Pas, 50, Diab, Fumo, HDL, Terapia)
        RC60 = CUORE(COL, Sesso, Pas, 60, Diab, Fumo, HDL, Terapia)
        RC70 = CUORE(COL, Sesso, Pas, 70, Diab, Fumo, HDL, Terapia)

        ' scrittura accessoria, scrittura variabili con dati rischio CUORE Standard
        txtCuore.Text = RC
        ' RCbase uses the same healthy reference as the Framingham baseline (190, 130, HDL 50, no
        ' diabetes, smoking or therapy), so RCrel is the patient's excess over that subject.
        txtRelCuore.Text = RCrel
        txt50Cuore.Text = RC50
        ColoriRC(RC50)
        txt50Cuore.BackColor = System.Drawing.ColorTranslator.FromOle(SfondoRC)
        txt50Cuore.ForeColor = System.Drawing.ColorTranslator.FromOle(TestoRC)
        txt60Cuore.Text = RC60
        ColoriRC(RC60)
        txt60Cuore.BackColor = System.Drawing.ColorTranslator.FromOle(SfondoRC)
        txt60Cuore.ForeColor = System.Drawing.ColorTranslator.FromOle(TestoRC)
        txt70Cuore.Text = RC70
        ColoriRC(RC70)
        txt70Cuore.BackColor = System.Drawing.ColorTranslator.FromOle(SfondoRC)
        txt70Cuore.ForeColor = System.Drawing.ColorTranslator.FromOle(TestoRC)

        ' scrittura variabili con dati rischio CUORE utente
        ValRiskRC_Base = "Rischio multifattoriale: "
        ValRiskRC_0 = "normale"
        ' Every RC value falls in one of these bands, so the "normale" default is always replaced.
        ' ValRiskRC_0 is reused in the summary at the end of this section.
        If RC < 5 Then ValRiskRC_0 = "Grado I"
        If RC >= 5 And RC < 10 Then ValRiskRC_0 = "Grado II"
        If RC >= 10 And RC < 15 Then ValRiskRC_0 = "Grado III"
        If RC >= 15 And RC < 20 Then ValRiskRC_0 = "Grado IV"
        If RC >= 20 And RC < 30 Then ValRiskRC_0 = "Grado V"
        If RC >= 30 Then ValRiskRC_0 = "Grado VI"
        ColoriRC(RC)
        txtRCuore.BackColor = System.Drawing.ColorTranslator.FromOle(SfondoRC)
        txtRCuore.ForeColor = System.Drawing.ColorTranslator.FromOle(TestoRC)
        txtRCuore.Text = ValRiskRC_Base + ValRiskRC_0

        'String generale di valutazione del rischio
        ValRiskRS_1 = ". "
        ' The two tests are disjoint on RC60. For example, RC 12 with RC60 25 gets the "elevato"
        ' suffix, and RC60 32 gets "molto elevato". RC below 1 or at least 20 keeps the plain full
        ' stop.
        If RC >= 1 And RC < 20 And RC60 >= 20 And RC60 < 30 Then
            ValRiskRS_1 = ", ma elevato se proiettato all'età di 60 anni. "
        End If
        If RC >= 1 And RC < 20 And RC60 >= 30 Then
            ValRiskRS_1 = ", ma molto elevato se proiettato all'età di 60 anni. "
        End If
        '------------------------------------------------------------------------------------------------------
        'String per la pressione arteriosa
        ValRiskRS_PA = "" : GradoPA = 0
        ' These blocks run in order, and a later match overwrites an earlier one. For example,
        ' 145/85 first gets GradoPA 3, then the isolated-systolic test sets 7. A pair that matches
        ' no block, such as 125/75, keeps the empty text and GradoPA 0.
        If Pas <= 120 And Pad <= 80 Then
            ValRiskRS_PA = "Pressione arteriosa ottimale. "
            GradoPA = 0
        End If
        If Pas < 130 And Pas > 120 And Pad > 80 And Pad < 85 Then
            ValRiskRS_PA = "Pressione arteriosa normale. "
            GradoPA = 1
        End If
        If Pas >= 130 And Pas < 140 And Pad >= 85 And Pad < 90 Then
            ValRiskRS_PA = "Pressione arteriosa normale-alta. "
            GradoPA = 2
        End If
        If (Pas >= 140 And Pas < 150) Or (Pad >= 90 And Pad < 95) Then
            ValRiskRS_PA = "Ipertensione lieve (Grado 1) borderline. "
            GradoPA = 3
        End If
        If (Pas >= 150 And Pas < 160) Or (Pad >= 95 And Pad < 100) Then
            ValRiskRS_PA = "Ipertensione lieve (Grado 1). "
            GradoPA = 4
        End If
        If (Pas >= 160 And Pas < 180) Or (Pad >= 100 And Pad < 110) Then
            ValRiskRS_PA = "Ipertensione moderata (Grado 2). "
            GradoPA = 5
        End If
        If Pas >= 180 Or Pad >= 110 Then
            ValRiskRS_PA = "Ipertensione grave (Grado 3). "
            GradoPA = 6
        End If
        If Pas >= 140 And Pas < 150 And Pad < 90 Then
            ValRiskRS_PA = "Ipertensione sistolica isolata borderline. "
            GradoPA = 7
        End If
        If Pas >= 150 And Pad < 90 Then
            ValRiskRS_PA = "Ipertensione sistolica isolata. "
            GradoPA = 8
        End If
        If Pas < 140 And Pad >= 90 Then
            ValRiskRS_PA = "Ipertensione diastolica isolata. "
            GradoPA = 9
        End If

        '-------------
        'String Danno
        Danno = 0
        ValRiskRS_Danno = ""
        ' Any one of plaques, IVS or the Alb flag marks organ damage. Danno later forces high
        ' risk, therapy advice and antiplatelet advice.
        If Placche = 1 Or IVS = 1 Or Alb = 1 Then
            Danno = 1
            ValRiskRS_Danno = "Presenza di danno d'organo. "
        End If
        '----------
        'String col
        If COL <= 200 Then
            GradoCOL = 0
            ValRiskRS_COL = "Colesterolo totale ottimale. "
        End If
        If COL > 200 And COL < 240 Then
            GradoCOL = 1
            ValRiskRS_COL = "Colesterolo totale borderline. "
        End If
        If COL >= 240 Then
            GradoCOL = 2
            ValRiskRS_COL = "Ipercolesterolemia. "
        End If
        If COL >= 320 Then
            GradoCOL = 3
            ValRiskRS_COL = "Ipercolesterolemia grave. "
        End If
        '----------
        'String ldl
        If Ldl < 100 Then
            GradoLDL = 0
            ValRiskRS_LDL = "Colesterolo LDL ottimale. "
        End If
        If Ldl >= 100 And Ldl < 130 Then
            GradoLDL = 1
            ValRiskRS_LDL = "Colesterolo LDL quasi ottimale. "
        End If
        If Ldl >= 130 And Ldl < 160 Then
            GradoLDL = 2
            ValRiskRS_LDL = "Colesterolo LDL borderline. "
        End If
        If Ldl >= 160 And Ldl < 240 Then
            GradoLDL = 3
            ValRiskRS_LDL = "Colesterolo LDL alto. "
        End If
        If Ldl >= 240 Then
            GradoLDL = 4
            ValRiskRS_LDL = "Colesterolo LDL molto alto. "
        End If
        '----------
        'String glicemia
        ValRiskRS_GLI = ""
        If Diab = 1 Then
            ValRiskRS_GLI = "Diabete. "
        End If
        '----------
        'String SINDROME X
        ValRiskRS_Met = ""
        MTrig = 0 : MGli = 0 : MVita = 0 : MPA = 0 : MHDL = 0
        ' Five criteria are scored 0/1: glucose over 109, triglycerides over 149, both pressures
        ' raised (over 129 and over 84), and waist and HDL with sex-specific cut-offs. Metabolic
        ' syndrome needs three or more. For example, Gli 115, Trig 160 and 135/88 already give 3.
        If Gli > 109 Then MGli = 1
        If Trig > 149 Then MTrig = 1
        If Pas > 129 And Pad > 84 Then MPA = 1
        If Sesso = "M" Then
            If cVita > 102 Then MVita = 1
            If HDL < 40 Then MHDL = 1
        End If
        If Sesso = "F" Then
            If cVita > 88 Then MVita = 1
            If HDL < 50 Then MHDL = 1
        End If
        If MGli + MTrig + MPA + MVita + MHDL > 2 Then
            Metab = 1
            ValRiskRS_Met = "Sindrome Metabolica. "
        End If
        '----------

        'Concatenazione dei risultati per la valutazione del rischio
        If RC < 5 Then txtVal_0 = "PAZIENTE A RISCHIO NORMALE.  "
        If RC >= 5 And RC < 10 Then txtVal_0 = "PAZIENTE A RISCHIO LIEVE.  "
        If RC >= 10 And RC < 15 Then txtVal_0 = "PAZIENTE A RISCHIO MODERATO.  "
        If RC >= 15 And RC < 20 Then txtVal_0 = "PAZIENTE A RISCHIO MODERATO/ALTO.  "
        If RC >= 20 And RC < 30 Then txtVal_0 = "PAZIENTE A RISCHIO ALTO.  "
        If RC >= 30 Then txtVal_0 = "PAZIENTE A RISCHIO MOLTO ALTO.  "
        ColoriRC(RC)
        txtValutazione.BackColor = System.Drawing.ColorTranslator.FromOle(SfondoRC)
        txtValutazione.ForeColor = System.Drawing.ColorTranslator.FromOle(TestoRC)

        'mod per danno
        If RC < 20 And (RC60 >= 20 Or GradoPA = 6 Or GradoCOL = 3 Or GradoLDL = 4 Or Diab = 1 Or Metab = 1 Or Danno = 1) Then
            txtVal_0 = "PAZIENTE A RISCHIO ALTO "
            txtValutazione.BackColor = System.Drawing.Color.Red
            txtValutazione.ForeColor = System.Drawing.Color.White
        End If
        ' With Option Strict Off, + joins these strings just as & does. The sentence is headline,
        ' RC grade, projection suffix, then the pressure, damage, cholesterol, LDL, glucose and
        ' metabolic phrases.
        txtValutazione.Text = txtVal_0 & ValRiskRS_Base + ValRiskRC_0 + ValRiskRS_1 + ValRiskRS_PA + ValRiskRS_Danno + ValRiskRS_COL + ValRiskRS_LDL + ValRiskRS_GLI + ValRiskRS_Met
        ' A previous major event replaces the whole text. The colours set above are left as they
        ' are.
        If DannoPreg = 1 Then txtValutazione.Text = "PAZIENTE A RISCHIO MOLTO ALTO.  Non applicabile la valutazione del rischio multifattoriale in quanto c'è già stato un evento cardiovascolare maggiore. Si applicano gli obbiettivi di prevenzione secondaria."


        '------------------------------------------------------------------------------------
        'CONSIGLI TERAPEUTICI con NOTA 13       (modifica per proposta EBM-TER del 1 Aprile 2009)
        'indicazioni terapeutiche per il paziente

        '-------------------------------------------
        'Indicazioni terapeutiche per ipertensione
        '---------------
        txtOT_PA = ""
        ' Each advice section clears its fragments and then runs its rules in order. A later rule
        ' that matches overwrites the fragments it assigns. The joined fragments are appended to
        ' txtOT in a fixed order: pressure, cholesterol, glucose, metabolic, aspirin.
        txtOT_PA1 = "" : txtOT_PA2 = "" : txtOT_PA3 = "" : txtOT_PA4 = "" : txtOT_PA5 = ""

        'ipertensione moderata senza target danno ne particolari elevazioni
        If RC < 20 And Danno = 0 And ((Pas >= 140 And Pas < 180) Or (Pad >= 90 And Pad < 110)) Then
            ' Here, controllo 0 advises lifestyle change and reassessment after 3 months, and
            ' controllo 1 advises starting drugs. Diabetes lowers the target to 130/80.
            If controllo = 0 Then
                txtOT_PA1 = "IPERTENSIONE ARTERIOSA: Modificare lo stile di vita e ripetere la "
                txtOT_PA2 = "valutazione del rischio dopo 3 mesi. Se i valori pressori si mantengono "
                txtOT_PA3 = "a questi livelli, considerare la terapia farmacologica fino ad ottenere "
                txtOT_PA4 = "valori pressori < 140/90. "
                If Diab = 1 Then txtOT_PA4 = "valori pressori < 130/80. "
            End If
            If controllo = 1 Then
                txtOT_PA1 = "IPERTENSIONE ARTERIOSA: Modificare lo stile di vita ed iniziare "
                txtOT_PA2 = "la terapia farmacologica fino ad ottenere valori pressori < 140/90. "
                If Diab = 1 Then txtOT_PA2 = "la terapia farmacologica fino ad ottenere valori pressori < 130/80. "
            End If
        End If
        'ipertensione moderata-grave in paziente a rischio alto o con danno d'organo
        If (RC >= 20 Or Danno = 1) And (Pad >= 90 Or Pas >= 140) Then
            txtOT_PA1 = "IPERTENSIONE ARTERIOSA: Modificare lo stile di vita ed iniziare "
            txtOT_PA2 = "la terapia farmacologica fino ad ottenere valori pressori < 140/90. "
            If Diab = 1 Then txtOT_PA2 = "la terapia farmacologica fino ad ottenere valori pressori < 130/80. "
        End If
        'ipertensione grave
        If Pad >= 110 Or Pas >= 180 Then
            txtOT_PA1 = "IPERTENSIONE ARTERIOSA: Modificare lo stile di vita ed iniziare "
            txtOT_PA2 = "immediatamente la terapia farmacologica fino ad ottenere valori "
            txtOT_PA3 = "pressori < 140/90. "
            If Diab = 1 Then txtOT_PA3 = "pressori < 130/80. "
        End If

        txtOT_PA = txtOT_PA1 & txtOT_PA2 & txtOT_PA3 & txtOT_PA4 & txtOT_PA5
        txtOT = txtOT_PA


        '------------------------------------------------
        'Indicazioni terapeutiche per ipercolesterolemia
        '----------------------------------------------
        txtOT_COL = ""
        txtOT_COL1 = "" : txtOT_COL2 = "" : txtOT_COL3 = "" : txtOT_COL4 = "" : txtOT_COL5 = ""

        'colesterolo leggermente elevato senza diabete + rischio basso
        If RC < 20 And COL >= 190 And Diab = 0 Then
            txtOT_COL1 = "IPERCOLESTEROLEMIA: Modificare lo stile di vita ed effettuare follow-up "
            txtOT_COL2 = "almeno ogni 5 anni per ridurre il Colesterolo totale < 190 mg% "
            txtOT_COL3 = "e LDL < 115 mg%. "
        End If
        'colesterolo leggermente elevato, diabetici o a rischio alto
        If (RC >= 20 Or Diab = 1) And (COL >= 190 Or Ldl >= 115) Then
            If controllo = 0 Then
                txtOT_COL1 = "IPERCOLESTEROLEMIA: modificare lo stile di vita (dieta!) per almeno "
                txtOT_COL2 = "3 mesi e ripetere la valutazione del rischio CV. "
            End If
            If controllo = 1 Then
                txtOT_COL1 = "IPERCOLESTEROLEMIA: mantenere lo stile di vita (dieta!) ed iniziare terapia "
                txtOT_COL2 = "farmacologica per ridurre il Colesterolo totale < 190 mg% e LDL < 115 mg%. "
                If Diab = 1 Then txtOT_COL2 = "farmacologica per ridurre il Colesterolo totale < 175 mg% e LDL < 100 mg%. "
            End If
        End If
        'colesterolo nei limiti in paziente a rischio alto
        If RC >= 20 And COL < 190 And Ldl < 115 Then
            txtOT_COL1 = "IPERCOLESTEROLEMIA: Modificare lo stile di vita e considerare la "
            txtOT_COL2 = "terapia farmacologica per ridurre il Colesterolo totale < 175 mg% e "
            txtOT_COL3 = "LDL <100 mg%. "
        End If
        'colesterolo molto elevato
        If COL >= 300 Then
            txtOT_COL1 = "IPERCOLESTEROLEMIA: Modificare lo stile di vita ed iniziare subito "
            txtOT_COL2 = "la terapia farmacologica per ridurre il Colesterolo totale < 190 mg% "
            txtOT_COL3 = "e LDL <115 mg%. "
            If Diab = 1 Then txtOT_COL2 = "la terapia farmacologica per ridurre il Colesterolo totale < 175 mg% "
            If Diab = 1 Then txtOT_COL3 = "e LDL <100 mg%. "
        End If

        txtOT_COL = txtOT_COL1 & txtOT_COL2 & txtOT_COL3 & txtOT_COL4 & txtOT_COL5
        txtOT = txtOT & txtOT_COL

        '----------------------------------------------
        'Indicazioni terapeutiche per ridurre la glicemia
        '-----------------------------------------------
        txtOT_GLI = ""
        txtOT_GLI1 = "" : txtOT_GLI2 = ""

        'glicemia elevata in paziente diabetico
        If Diab = 1 Then
            txtOT_GLI1 = "DIABETE: Modificare lo stile di vita ed eventualmente considerare "
            txtOT_GLI2 = "la terapia farmacologica per ridurre la glicemia < 110 mg%. "
        End If

        txtOT_GLI = txtOT_GLI1 & txtOT_GLI2
        txtOT = txtOT & txtOT_GLI

        '--------------------
        'terapia per la sindrome metabolica
        '-----------------
        txtOT_Met = ""
        txtOT_Met1 = "" : txtOT_Met2 = ""

        ' Metabolic advice is appended after the other sections, so it reads as an addition to
        ' them.
        If Metab = 1 Then
            txtOT_Met1 = "SINDROME METABOLICA: Oltre ai precedenti interventi terapeutici, "
            txtOT_Met2 = "ridurre il peso corporeo ed aumentare la attività fisica. "
        End If

        txtOT_Met = txtOT_Met1 & txtOT_Met2
        txtOT = txtOT & txtOT_Met

        '--------------------------
        'terapia antiaggregante con aspirina
        '------------------------------
        txtOT_ASP = ""
        txtOT_ASP1 = "" : txtOT_ASP2 = ""

        ' The aspirin advice needs any one of these: high RC, diabetes, metabolic syndrome, organ
        ' damage or a previous event.
        If RC >= 20 Or Diab = 1 Or Metab = 1 Or Danno = 1 Or DannoPreg = 1 Then
            txtOT_ASP1 = "TERAPIA ANTIAGGREGANTE: E' indicata la terapia antiaggregante con "
            txtOT_ASP2 = "acido acetilsalicilico a basse dosi (100 mg/die). "
        End If

        txtOT_ASP = txtOT_ASP1 & txtOT_ASP2
        txtOT = txtOT & txtOT_ASP

        '------------------------------
        'controllo sulla presenza di provvedimenti terapeutici
        If Len(txtOT) = 0 Then txtOT = "Nessun provvedimento terapeutico necessario."
        txtObiettivi.Text = txtOT

        '----------
        'NOTA 13 ancora (21/02/2009) legata a framingham
        '---------------------------
        Nota13 = 0
        txtNota13.Text = ""

        ' la nota è da prescrivere secondo le ultime indicazioni ?
        If (RC >= 20 And controllo = 1) Or (DannoPreg = 1) Or (Placche = 1) Or (Diab = 1) Then
            If COL >= 190 Then Nota13 = 2     ' nota totalmente difendibile
        End If
        ' la nota e' da non prescrivere secondo le ultime indicazioni ?
        If RC < 20 And Diab = 0 And Placche = 0 And DannoPreg = 0 And _
          (RC60 >= 20 Or Metab = 1 Or COL >= 320 Or Ldl >= 240 Or Pas >= 180 Or Pad >= 110) Then
            If COL >= 190 Then Nota13 = 1     ' nota discutibile
        End If
        'colori per la nota 13
        If Nota13 = 0 Then txtNota13.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0)) ' rosso
        If Nota13 = 1 Then txtNota13.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 128, 0)) ' arancione 
        If Nota13 = 2 Then txtNota13.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 255, 0)) ' verde 
        'commenti per la nota 13
        'se il colest è elevato (>=190)
        If Nota13 = 0 And COL >= 190 Then
            txtNota13.Text = "Nota 13 non applicabile"
            txtNota13.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0)) ' rosso
            txtNota13.ForeColor = Color.White
        End If
        'se il colest è non alterato
        If Nota13 = 0 And COL < 190 Then
            txtNota13.Text = "Nota 13 non pertinente: assenza di ipercolesterolemia"
            txtNota13.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0)) ' rosso
            txtNota13.ForeColor = Color.White
        End If
        'commenti per la nota 13
        'se il colest è elevato
        ' ma e' il primo controllo
        If Nota13 = 1 And COL >= 190 And controllo = 0 Then
            txtNota13.Text = "Nota 13 non ancora applicabile: il paziente è a rischio elevato ma è necessario prima un periodo di 3 mesi di dietoterapia ed una nuova valutazione della colesterolemia."
            txtNota13.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0)) ' rosso
            txtNota13.ForeColor = Color.White
        End If
        ' e' il secondo controllo ottenendo una nota incerta bisogna discutere della prescrizione
        If Nota13 = 1 And COL >= 190 And controllo = 1 Then
            txtNota13.Text = "Nota 13 non applicabile alla lettera, tuttavia la prescrizione di statine in nota può essere difendibile in quanto il paziente è considerato ad alto rischio dalle maggiori associazioni cardiologiche mondiali, in particolare dalla European Society od Cardiology (Progetto SCORE)."
            txtNota13.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 128, 0)) ' arancione
            txtNota13.ForeColor = Color.Black
        End If
        'commenti per la nota 13
        'se il colest è elevato e la nota e' onnicomprensiva
        ' ma e' il primo controllo
        If Nota13 = 2 And COL >= 190 And controllo = 0 Then
            txtNota13.Text = "Nota 13 non ancora applicabile: il paziente è a rischio elevato ma è necessario prima un periodo di 3 mesi di dietoterapia ed una nuova valutazione della colesterolemia."
            txtNota13.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0)) ' rosso
            txtNota13.ForeColor = Color.White
        End If
        ' e' il secondo controllo
        If Nota13 = 2 And COL >= 190 And controllo = 1 Then
            ' Only level 2 on a follow-up visit (controllo 1) shows the note as applicable, in
            ' green.
            txtNota13.Text = "Nota 13 applicabile."
            txtNota13.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 255, 0)) ' verde
            txtNota13.ForeColor = Color.Black
        End If


    End Sub
End Class
