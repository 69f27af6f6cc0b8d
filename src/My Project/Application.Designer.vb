Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CVDRisk.frmChdRisk
        End Sub
    End Class

End Namespace
