Imports CVDRisk.Module1

''' <summary>The registration screen; the licence check stays in force.</summary>
Public Class AttivaTests
    ''' <summary>
    ''' Checks that a one-word user name is refused before the code is checked, with the code kept,
    ''' and that a wrong code is refused and cleared; in both cases the licence flag stays off and
    ''' the check file stays the same.
    ''' </summary>
    <Fact>
    Public Sub ShortNameAndWrongCodeAreRefusedAndClosingShowsTheInfoScreen()
        Run(Sub()
                Forms.frmInfo.cmdAttiva.PerformClick()
                Dim attiva = Forms.frmAttiva
                Assert.True(attiva.Visible)
                Assert.False(Forms.frmInfo.Visible)
                Assert.StartsWith("2. ", attiva.Label9.Text)
                Assert.StartsWith("3. ", attiva.Label8.Text)
                ' The check file's text is read before any attempt so it can be compared after
                ' both refusals.
                Dim state = IO.File.ReadAllText(DataFile("cvdprochk"))
                attiva.mskNomeUtente.Text = "Ugo"
                attiva.txtCodice.Text = "00000000"
                Assert.Equal("E' necessario inserire Nome e Cognome Utente!", ClosingMessageBox(Sub() attiva.cmdAttivazione.PerformClick()))
                Assert.Equal("00000000", attiva.txtCodice.Text)
                attiva.mskNomeUtente.Text = "Mario Rossi"
                Assert.Equal("Codice Errato", ClosingMessageBox(Sub() attiva.cmdAttivazione.PerformClick()))
                Assert.Equal("", attiva.txtCodice.Text)
                Assert.False(Attivazione)
                Assert.Equal(state, IO.File.ReadAllText(DataFile("cvdprochk")))
                ' Opening the registration form hid the info screen, and closing it brings that
                ' screen back.
                attiva.Close()
                Assert.True(Forms.frmInfo.Visible)
            End Sub)
    End Sub
End Class
