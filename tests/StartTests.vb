Imports CVDRisk.Module1

''' <summary>The start, the info screen and closing the program.</summary>
Public Class StartTests
    ''' <summary>
    ''' With both data files deleted, the first start must open unlicensed in freeware mode, with
    ''' print and letterhead disabled.
    ''' </summary>
    <Fact>
    Public Sub FirstStartWritesBothFilesAndOpensTheInfoScreenInFreeMode()
        IO.File.Delete(DataFile("cvdproint"))
        IO.File.Delete(DataFile("cvdprochk"))
        Run(Sub()
                Assert.True(Forms.frmChdRisk.Visible)
                Assert.True(Forms.frmInfo.Visible)
                Assert.Equal(" freeware", Forms.frmInfo.lblFreeShare.Text)
                Assert.Contains("freeware", Forms.frmInfo.txtFreeShare.Text)
                Assert.False(Attivazione)
                Assert.False(Forms.frmChdRisk.cmdStampa.Enabled)
                Assert.False(Forms.frmChdRisk.cmdIntesta.Enabled)
            End Sub)
        ' Checked after the program has ended: the letterhead file holds eight lines and the check
        ' file exists.
        Assert.Equal(8, IO.File.ReadAllLines(DataFile("cvdproint")).Length)
        Assert.True(IO.File.Exists(DataFile("cvdprochk")))
    End Sub

    <Fact>
    Public Sub InfoScreenHidesOnProseguiAndOnAClickAndComesBackOnInfo()
        Run(Sub()
                Dim info = Forms.frmInfo
                info.cmdProsegui.PerformClick()
                Assert.False(info.Visible)
                Assert.True(Forms.frmChdRisk.Visible)
                Forms.frmChdRisk.cmdInfo.PerformClick()
                Assert.True(info.Visible)
                Click(info)
                Assert.False(info.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' The calculator, the registration form and the info screen behind it make three open forms.
    ''' Closing the calculator alone must leave none.
    ''' </summary>
    <Fact>
    Public Sub ClosingTheCalculatorClosesEveryForm()
        Run(Sub()
                Forms.frmInfo.cmdAttiva.PerformClick()
                Assert.Equal(3, Application.OpenForms.Count)
                Forms.frmChdRisk.Close()
                Assert.Equal(0, Application.OpenForms.Count)
            End Sub)
    End Sub
End Class
