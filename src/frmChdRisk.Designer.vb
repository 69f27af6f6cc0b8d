Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmChdRisk
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	''' <summary>
	''' Every WithEvents field below is Nothing until InitializeComponent runs, so code that touches
	''' controls must run after this constructor body.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is False when the call comes from the finalizer, where other managed objects
		' may already be finalized, so components is only disposed on an explicit Dispose.
		If Disposing Then
			' components stays Nothing when the form has no container-held components, so Dispose
			' must tolerate that.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs on both paths, so the form's own resources are released whether or
		' not Disposing is True; skipping it would leave them to the finalizer.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' ToolTip1 and the dialog fields are declared without WithEvents, so no Handles clause can
	''' bind to their events; handlers would need AddHandler.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' With WithEvents, assigning a new control to one of these fields moves every Handles-bound
	''' handler from the old instance to the new one, and assigning Nothing detaches them.
	''' </summary>
	Public WithEvents _optTC_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optTC_0 As System.Windows.Forms.RadioButton
	Public WithEvents frmControllo As System.Windows.Forms.GroupBox
	Public WithEvents txtNota13 As System.Windows.Forms.TextBox
	Public WithEvents frmNota13 As System.Windows.Forms.GroupBox
	Public WithEvents txtCuore As System.Windows.Forms.TextBox
	Public WithEvents txt50Cuore As System.Windows.Forms.TextBox
	Public WithEvents txt60Cuore As System.Windows.Forms.TextBox
	Public WithEvents txt70Cuore As System.Windows.Forms.TextBox
	Public WithEvents txtRelCuore As System.Windows.Forms.TextBox
	Public WithEvents txtRCuore As System.Windows.Forms.TextBox
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents frmCUORE As System.Windows.Forms.GroupBox
	Public CDhelpOpen As System.Windows.Forms.OpenFileDialog
	Public CDhelpSave As System.Windows.Forms.SaveFileDialog
	Public CDhelpFont As System.Windows.Forms.FontDialog
	Public CDhelpColor As System.Windows.Forms.ColorDialog
	Public CDhelpPrint As System.Windows.Forms.PrintDialog
	Public WithEvents cmdIntesta As System.Windows.Forms.Button
	Public WithEvents cmdStampa As System.Windows.Forms.Button
	Public WithEvents txtObiettivi As System.Windows.Forms.TextBox
	Public WithEvents frmObiettivi As System.Windows.Forms.GroupBox
	Public WithEvents txtValutazione As System.Windows.Forms.TextBox
	Public WithEvents frmValutazione As System.Windows.Forms.GroupBox
	Public WithEvents txtGLI As System.Windows.Forms.MaskedTextBox
	Public WithEvents txtVita As System.Windows.Forms.MaskedTextBox
	Public WithEvents lblGLI As System.Windows.Forms.Label
	Public WithEvents lblVita As System.Windows.Forms.Label
	Public WithEvents frmGliVita As System.Windows.Forms.GroupBox
	Public WithEvents txtNome As System.Windows.Forms.TextBox
	Public WithEvents txtRScore As System.Windows.Forms.TextBox
	Public WithEvents txtRelScore As System.Windows.Forms.TextBox
	Public WithEvents txt70score As System.Windows.Forms.TextBox
	Public WithEvents txt60score As System.Windows.Forms.TextBox
	Public WithEvents txt50score As System.Windows.Forms.TextBox
	Public WithEvents txtSCORE As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents lblRelScore As System.Windows.Forms.Label
	Public WithEvents lbl70score As System.Windows.Forms.Label
	Public WithEvents lbl60score As System.Windows.Forms.Label
	Public WithEvents lbl50score As System.Windows.Forms.Label
	''' <summary>
	''' CVDhelp is WithEvents, like the input controls, so its events can also be bound with
	''' Handles.
	''' </summary>
	Public WithEvents CVDhelp As System.Windows.Forms.HelpProvider
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents lblSCORE As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents frmSCORE As System.Windows.Forms.GroupBox
	Public WithEvents cmdInfo As System.Windows.Forms.Button
	Public WithEvents cmdAiuto As System.Windows.Forms.Button
	Public WithEvents cmdCalcola As System.Windows.Forms.Button
	Public WithEvents txtPAS As System.Windows.Forms.MaskedTextBox
	Public WithEvents txtEta As System.Windows.Forms.MaskedTextBox
	Public WithEvents txtRFram As System.Windows.Forms.TextBox
	Public WithEvents txtRelFram As System.Windows.Forms.TextBox
	Public WithEvents txt70Fram As System.Windows.Forms.TextBox
	Public WithEvents txt60Fram As System.Windows.Forms.TextBox
	Public WithEvents txt50Fram As System.Windows.Forms.TextBox
	Public WithEvents txtFram10 As System.Windows.Forms.TextBox
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents lbl70Fram As System.Windows.Forms.Label
	Public WithEvents lbl60Fram As System.Windows.Forms.Label
	Public WithEvents lbl50Fram As System.Windows.Forms.Label
	Public WithEvents lblProiezFram As System.Windows.Forms.Label
	Public WithEvents lblRelFram As System.Windows.Forms.Label
	Public WithEvents lblPercent As System.Windows.Forms.Label
	Public WithEvents frmRischio As System.Windows.Forms.GroupBox
	Public WithEvents chkDO As System.Windows.Forms.CheckBox
	Public WithEvents chkTer As System.Windows.Forms.CheckBox
	Public WithEvents chkAlb As System.Windows.Forms.CheckBox
	Public WithEvents chkIVS As System.Windows.Forms.CheckBox
	Public WithEvents chkPlacche As System.Windows.Forms.CheckBox
	Public WithEvents chkFumo As System.Windows.Forms.CheckBox
	Public WithEvents frmAnamnesi As System.Windows.Forms.GroupBox
	Public WithEvents txtHDL As System.Windows.Forms.MaskedTextBox
	Public WithEvents txtTrig As System.Windows.Forms.MaskedTextBox
	Public WithEvents txtCol As System.Windows.Forms.MaskedTextBox
	Public WithEvents lblLDLr As System.Windows.Forms.Label
	Public WithEvents lblCol As System.Windows.Forms.Label
	Public WithEvents lblTrig As System.Windows.Forms.Label
	Public WithEvents lblLDL As System.Windows.Forms.Label
	Public WithEvents lblHDL As System.Windows.Forms.Label
	Public WithEvents frmLipidi As System.Windows.Forms.GroupBox
	Public WithEvents obF As System.Windows.Forms.RadioButton
	Public WithEvents obM As System.Windows.Forms.RadioButton
	Public WithEvents frmSex As System.Windows.Forms.GroupBox
	Public WithEvents txtPAD As System.Windows.Forms.MaskedTextBox
	Public WithEvents lblDiastolica As System.Windows.Forms.Label
	Public WithEvents lblSistolica As System.Windows.Forms.Label
	Public WithEvents frmPA As System.Windows.Forms.GroupBox
	Public WithEvents frmNome As System.Windows.Forms.GroupBox
	Public WithEvents lblEta As System.Windows.Forms.Label
	Public WithEvents frmEta As System.Windows.Forms.GroupBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents optTC As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
#End Region

End Class
