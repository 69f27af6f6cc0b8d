Imports CVDRisk.Module1

''' <summary>The calculation, the LDL and the rules cmdCalcola_Click rests on.</summary>
Public Class CalcolaTests
    <Fact>
    Public Sub CalcolaFillsEveryResultForAValidPatient()
        Run(Sub()
                Dim f = Patient("55", "150", "95", "240", "45", "150")
                f.cmdCalcola.PerformClick()
                Assert.Equal({"15.5", "7.3", "12.4", "18.7", "25.2"}, {f.txtFram10.Text, f.txtRelFram.Text, f.txt50Fram.Text, f.txt60Fram.Text, f.txt70Fram.Text})
                Assert.Equal("Rischio multifattoriale: moderato", f.txtRFram.Text)
                Assert.Equal({"2.7", "1.2", "1.6", "4.3", "9.4"}, {f.txtSCORE.Text, f.txtRelScore.Text, f.txt50score.Text, f.txt60score.Text, f.txt70score.Text})
                Assert.Equal("Rischio multifattoriale: moderato", f.txtRScore.Text)
                Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), f.txt60score.BackColor.ToArgb())
                Assert.Equal({"6.9", "3.1", "4.8", "10", "20.1"}, {f.txtCuore.Text, f.txtRelCuore.Text, f.txt50Cuore.Text, f.txt60Cuore.Text, f.txt70Cuore.Text})
                Assert.Equal("Rischio multifattoriale: Grado II", f.txtRCuore.Text)
                Assert.Equal("PAZIENTE A RISCHIO LIEVE.  Rischio multifattoriale: Grado II. Ipertensione lieve (Grado 1). Ipercolesterolemia. Colesterolo LDL alto. ", f.txtValutazione.Text)
                Assert.Equal("IPERTENSIONE ARTERIOSA: Modificare lo stile di vita e ripetere la valutazione del rischio dopo 3 mesi. " &
                             "Se i valori pressori si mantengono a questi livelli, considerare la terapia farmacologica fino ad ottenere valori pressori < 140/90. " &
                             "IPERCOLESTEROLEMIA: Modificare lo stile di vita ed effettuare follow-up almeno ogni 5 anni per ridurre il Colesterolo totale < 190 mg% e LDL < 115 mg%. ",
                             f.txtObiettivi.Text)
                Assert.Equal("Nota 13 non applicabile", f.txtNota13.Text)
            End Sub)
    End Sub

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

    <Fact>
    Public Sub LdlIsShownOnLeavingALipidFieldOnceAllThreeAreFilled()
        Run(Sub()
                Dim f = Patient("55", "150", "95", "240", "45", "")
                Assert.Equal("", f.lblLDLr.Text)
                f.txtTrig.Text = "150"
                f.ActiveControl = f.txtTrig
                f.ActiveControl = f.txtNome
                Assert.Equal(" 165", f.lblLDLr.Text)
            End Sub)
    End Sub
End Class
