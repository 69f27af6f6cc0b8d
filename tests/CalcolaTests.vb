Imports CVDRisk.Module1

''' <summary>The calculation, the LDL and the rules cmdCalcola_Click rests on.</summary>
Public Class CalcolaTests
    ''' <summary>
    ''' A reference patient is checked against every result box: male, age 55, pressure 150/95,
    ''' cholesterol 240, HDL 45 and triglycerides 150. Later tests reuse the same figures.
    ''' </summary>
    <Fact>
    Public Sub CalcolaFillsEveryResultForAValidPatient()
        Run(Sub()
                Dim f = Patient("55", "150", "95", "240", "45", "150")
                f.cmdCalcola.PerformClick()
                Assert.Equal({"15.5", "7.3", "12.4", "18.7", "25.2"}, {f.txtFram10.Text, f.txtRelFram.Text, f.txt50Fram.Text, f.txt60Fram.Text, f.txt70Fram.Text})
                Assert.Equal("Rischio multifattoriale: moderato", f.txtRFram.Text)
                Assert.Equal({"2.7", "1.2", "1.6", "4.3", "9.4"}, {f.txtSCORE.Text, f.txtRelScore.Text, f.txt50score.Text, f.txt60score.Text, f.txt70score.Text})
                Assert.Equal("Rischio multifattoriale: moderato", f.txtRScore.Text)
                ' Only the 60-year SCORE box colour is checked. Its 4.3 falls in the orange band,
                ' which also holds 4.9 in ColourBandsOfScoreAndCuore.
                Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), f.txt60score.BackColor.ToArgb())
                Assert.Equal({"6.9", "3.1", "4.8", "10", "20.1"}, {f.txtCuore.Text, f.txtRelCuore.Text, f.txt50Cuore.Text, f.txt60Cuore.Text, f.txt70Cuore.Text})
                Assert.Equal("Rischio multifattoriale: Grado II", f.txtRCuore.Text)
                ' Each part of the evaluation ends with a full stop and a space, so the whole text
                ' ends with a space.
                Assert.Equal("PAZIENTE A RISCHIO LIEVE.  Rischio multifattoriale: Grado II. Ipertensione lieve (Grado 1). Ipercolesterolemia. Colesterolo LDL alto. ", f.txtValutazione.Text)
                Assert.Equal("IPERTENSIONE ARTERIOSA: Modificare lo stile di vita e ripetere la valutazione del rischio dopo 3 mesi. " &
                             "Se i valori pressori si mantengono a questi livelli, considerare la terapia farmacologica fino ad ottenere valori pressori < 140/90. " &
                             "IPERCOLESTEROLEMIA: Modificare lo stile di vita ed effettuare follow-up almeno ogni 5 anni per ridurre il Colesterolo totale < 190 mg% e LDL < 115 mg%. ",
                             f.txtObiettivi.Text)
                ' Cholesterol 240 without diabetes gives this note. In
                ' Nota13AndTheGuidelinesFollowTheCheckType, 330 gives the "non applicabile alla
                ' lettera" wording and diabetes gives "non ancora applicabile".
                Assert.Equal("Nota 13 non applicabile", f.txtNota13.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' The second click uses age 80 and systolic 120 and is refused by the range check. The first
    ''' run's results stay, and GradoPA keeps grade 4 from 150/95, so the check runs before anything
    ''' is recomputed.
    ''' </summary>
    <Fact>
    Public Sub OutOfRangeDataGetsTheWarningAndLeavesTheResults()
        Run(Sub()
                Dim f = Patient("55", "150", "95", "240", "45", "150")
                f.cmdCalcola.PerformClick()
                f.txtEta.Text = "80"
                f.txtPAS.Text = "120"
                Assert.Equal("I dati non sono completi o sono fuori range ammesso!", ClosingMessageBox(Sub() f.cmdCalcola.PerformClick()))
                Assert.Equal("6.9", f.txtCuore.Text)
                Assert.Equal(4S, GradoPA)
            End Sub)
    End Sub

    ''' <summary>
    ''' LDL appears only when focus leaves a lipid field and all three are filled: 240 − 45 − 150/5
    ''' = 165, shown with a leading space.
    ''' </summary>
    <Fact>
    Public Sub LdlIsShownOnLeavingALipidFieldOnceAllThreeAreFilled()
        Run(Sub()
                ' Triglycerides are left empty, so the leave of the cholesterol field that Patient
                ' causes leaves the label blank.
                Dim f = Patient("55", "150", "95", "240", "45", "")
                Assert.Equal("", f.lblLDLr.Text)
                f.txtTrig.Text = "150"
                ' Moving ActiveControl onto the triglyceride field and then away fires its Leave,
                ' as a user tabbing out would.
                f.ActiveControl = f.txtTrig
                f.ActiveControl = f.txtNome
                Assert.Equal(" 165", f.lblLDLr.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' The colour routines are called directly with a risk value, and the colour they leave in
    ''' SfondoRS or SfondoRC is read. Each row holds a value followed by the expected red, green and
    ''' blue.
    ''' </summary>
    <Fact>
    Public Sub ColourBandsOfScoreAndCuore()
        Run(Sub()
                Dim f = Forms.frmChdRisk
                For Each band In {({0.5, 0, 192, 0}), ({1, 128, 255, 128}), ({4.9, 255, 128, 0}), ({15, 128, 0, 0})}
                    f.ColoriRS(band(0))
                    Assert.Equal(RGB(band(1), band(2), band(3)), CInt(SfondoRS))
                Next
                ' Where two CUORE bands overlap, the later wins: 10.5 is yellow.
                For Each band In {({4.9, 128, 255, 128}), ({5, 0, 128, 0}), ({10.5, 255, 255, 128}), ({20, 192, 0, 0}), ({31, 192, 0, 192})}
                    ' Values 4.9 and 5 lie on either side of the border between light green and
                    ' green.
                    f.ColoriRC(band(0))
                    Assert.Equal(RGB(band(1), band(2), band(3)), CInt(SfondoRC))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub CuoreGradesTheEvaluation()
        Run(Sub()
                Dim f = Patient("40", "115", "75", "180", "60", "100", female:=True)
                f.cmdCalcola.PerformClick()
                Assert.Equal("Rischio multifattoriale: Grado I", f.txtRCuore.Text)
                Assert.StartsWith("PAZIENTE A RISCHIO NORMALE.  ", f.txtValutazione.Text)
                Assert.Equal("Nessun provvedimento terapeutico necessario.", f.txtObiettivi.Text)
                ' Patient never touches the smoking box, so setting it here carries into the next
                ' calculation.
                f.chkFumo.Checked = True
                Patient("68", "175", "95", "280", "35", "150").cmdCalcola.PerformClick()
                Assert.Equal("Rischio multifattoriale: Grado VI", f.txtRCuore.Text)
                Assert.StartsWith("PAZIENTE A RISCHIO MOLTO ALTO.  ", f.txtValutazione.Text)
                Assert.Contains("TERAPIA ANTIAGGREGANTE", f.txtObiettivi.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PressureGrades()
        Run(Sub()
                Dim f = Forms.frmChdRisk
                For Each grade In {({"120", "80", "0", "Pressione arteriosa ottimale. "}), ({"135", "87", "2", "Pressione arteriosa normale-alta. "}),
                                   ({"145", "95", "4", "Ipertensione lieve (Grado 1). "}), ({"185", "100", "6", "Ipertensione grave (Grado 3). "}),
                                   ({"165", "85", "8", "Ipertensione sistolica isolata. "}), ({"130", "92", "9", "Ipertensione diastolica isolata. "})}
                    ' Each row holds systolic, diastolic, the expected GradoPA and its sentence.
                    ' 165/85 gives isolated systolic and 130/92 gives isolated diastolic
                    ' hypertension.
                    Patient("50", grade(0), grade(1), "200", "50", "100").cmdCalcola.PerformClick()
                    Assert.Equal(CShort(grade(2)), GradoPA)
                    Assert.Contains(grade(3), f.txtValutazione.Text)
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' First run: HDL 45, triglycerides 160, glucose 115 and waist 105 give the syndrome. Then a
    ''' man and a woman with the same HDL 48 and waist 90 give Metab 0 and 1, so a threshold differs
    ''' by sex.
    ''' </summary>
    <Fact>
    Public Sub MetabolicSyndromeNeedsThreeCriteriaWithTheThresholdsOfTheSex()
        Run(Sub()
                Dim f = Patient("50", "125", "80", "200", "45", "160", gli:="115", vita:="105")
                f.cmdCalcola.PerformClick()
                Assert.Contains("Sindrome Metabolica. ", f.txtValutazione.Text)
                Assert.Contains("SINDROME METABOLICA: ", f.txtObiettivi.Text)
                Patient("50", "125", "80", "200", "48", "160", vita:="90").cmdCalcola.PerformClick()
                Assert.Equal(0S, Metab)
                Patient("50", "125", "80", "200", "48", "160", female:=True, vita:="90").cmdCalcola.PerformClick()
                Assert.Equal(1S, Metab)
            End Sub)
    End Sub

    <Fact>
    Public Sub Nota13AndTheGuidelinesFollowTheCheckType()
        Run(Sub()
                ' Cholesterol 180 makes the note not pertinent, since there is no
                ' hypercholesterolaemia.
                Dim f = Patient("55", "150", "95", "180", "45", "150")
                f.cmdCalcola.PerformClick()
                Assert.Equal("Nota 13 non pertinente: assenza di ipercolesterolemia", f.txtNota13.Text)
                ' Diabetes makes the note fully supported, first after three months of diet.
                Patient("55", "150", "95", "240", "45", "150", gli:="130").cmdCalcola.PerformClick()
                Assert.Equal(2S, Nota13)
                Assert.StartsWith("Nota 13 non ancora applicabile", f.txtNota13.Text)
                Assert.Contains("IPERCOLESTEROLEMIA: modificare lo stile di vita (dieta!) per almeno 3 mesi", f.txtObiettivi.Text)
                ' optTC(1) is the second check-type option. Choosing it turns the note from not
                ' yet applicable to applicable on green, and the pressure goal becomes 130/80.
                f.optTC(1).Checked = True
                f.cmdCalcola.PerformClick()
                Assert.Equal("Nota 13 applicabile.", f.txtNota13.Text)
                Assert.Equal(Color.FromArgb(0, 255, 0).ToArgb(), f.txtNota13.BackColor.ToArgb())
                Assert.StartsWith("IPERTENSIONE ARTERIOSA: Modificare lo stile di vita ed iniziare la terapia farmacologica fino ad ottenere valori pressori < 130/80. ", f.txtObiettivi.Text)
                ' Severe cholesterol without diabetes only makes it debatable.
                Patient("55", "150", "95", "330", "45", "150").cmdCalcola.PerformClick()
                ' Cholesterol 330 with no glucose value gives Nota13 = 1.
                Assert.Equal(1S, Nota13)
                Assert.StartsWith("Nota 13 non applicabile alla lettera", f.txtNota13.Text)
                ' A prior event replaces the evaluation.
                f.chkDO.Checked = True
                ' chkDO is set and optTC(1) is still chosen; the note reads applicable even
                ' without diabetes.
                f.cmdCalcola.PerformClick()
                Assert.StartsWith("PAZIENTE A RISCHIO MOLTO ALTO.  Non applicabile", f.txtValutazione.Text)
                Assert.Equal("Nota 13 applicabile.", f.txtNota13.Text)
            End Sub)
    End Sub
End Class
