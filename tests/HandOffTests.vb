''' <summary>The mail and web links, through Module1's ShellExecute, and the help.</summary>
Public Class HandOffTests
    ''' <summary>
    ''' Each link label passes its mail or web address to ShellExecute, whose call shows on standard
    ''' output. The registration form must stay open after its link is clicked.
    ''' </summary>
    <Fact>
    Public Sub LinksReachTheShellAndTheProgramGoesOn()
        Run(Sub()
                Dim info = Forms.frmInfo
                Assert.Equal("ShellExecute (default) mailto:info@studiomedico.example?subject=&body=&CC=&BCC=" & vbLf, StandardOutput(Sub() Click(info.Label3)))
                Assert.Equal("ShellExecute open http://www.studiomedico.example" & vbLf, StandardOutput(Sub() Click(info.Label5)))
                info.cmdAttiva.PerformClick()
                Assert.StartsWith("ShellExecute (default) mailto:registrazioneCVDR@solnodex.example?subject=Richiesta registrazione CVDRisk&",
                                  StandardOutput(Sub() Click(Forms.frmAttiva.Label10)))
                Assert.True(Forms.frmAttiva.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AiutoAsksTheHelpViewerForTheHelpFile()
        ' Set before Run, so the help viewer is echo and prints the help file path it receives.
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", "echo")
        Run(Sub() Assert.Equal(Application.StartupPath & "/Help/CVDRisk.chm" & vbLf, StandardOutput(Sub() Forms.frmChdRisk.cmdAiuto.PerformClick())))
    End Sub
End Class
