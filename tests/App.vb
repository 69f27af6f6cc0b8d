<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program through its own Main, as the start command does, with a test folder as its
''' application-data folder; runs a test's code on the program's thread once its forms are up, then
''' closes the calculator if the test left it open, and waits for the program to end.
''' </summary>
Friend Module App
    Private Declare Function dup Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    Private Declare Function close Lib "libc" (ByVal fd As Integer) As Integer

    Private ReadOnly folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "cvdrisk-tests")).FullName

    Function DataFile(ByVal name As String) As String
        Return IO.Path.Combine(folder, name)
    End Function

    ''' <summary>The program's default form instances.</summary>
    ReadOnly Property Forms As CVDRisk.My.MyProject.MyForms
        Get
            Return CVDRisk.My.MyProject.Forms
        End Get
    End Property

    Sub Run(ByVal action As Action)
        Dim failure As Exception = Nothing
        Dim started As EventHandler = Nothing
        started = Sub()
                      RemoveHandler Application.Idle, started
                      Try
                          action()
                      Catch ex As Exception
                          failure = ex
                      End Try
                      If Not Forms.frmChdRisk.IsDisposed Then Forms.frmChdRisk.Close()
                  End Sub
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", folder)
        AddHandler Application.Idle, started
        CVDRisk.My.MyApplication.Main(New String() {})
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Fills the calculator's fields, leaving each lipid field as the user does.</summary>
    Function Patient(ByVal eta As String, ByVal pas As String, ByVal pad As String, ByVal col As String, ByVal hdl As String, ByVal trig As String,
                     Optional ByVal female As Boolean = False, Optional ByVal gli As String = "", Optional ByVal vita As String = "") As CVDRisk.frmChdRisk
        Dim f = Forms.frmChdRisk
        f.txtEta.Text = eta : f.txtPAS.Text = pas : f.txtPAD.Text = pad
        f.txtGLI.Text = gli : f.txtVita.Text = vita
        f.obF.Checked = female : f.obM.Checked = Not female
        f.txtCol.Text = col : f.txtHDL.Text = hdl : f.txtTrig.Text = trig
        f.ActiveControl = f.txtCol
        f.ActiveControl = f.txtEta
        Return f
    End Function

    Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the action, closing the message box it shows; gives that box's message.</summary>
    Function ClosingMessageBox(ByVal action As Action) As String
        Dim message As String = Nothing
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToArray()
                    message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                    box.Close()
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return message
    End Function

    ''' <summary>Runs the action with the process's standard output, where native code and child programs write, sent to a file; gives what was written there.</summary>
    Function StandardOutput(ByVal action As Action) As String
        Dim path = DataFile("stdout")
        Using capture As New IO.FileStream(path, IO.FileMode.Create)
            Dim saved = dup(1)
            dup2(capture.SafeFileHandle.DangerousGetHandle().ToInt32(), 1)
            Try
                action()
            Finally
                dup2(saved, 1)
                close(saved)
            End Try
        End Using
        For wait = 1 To 50
            If New IO.FileInfo(path).Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return IO.File.ReadAllText(path)
    End Function
End Module
