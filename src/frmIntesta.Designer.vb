<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIntesta
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtPiediPagina As System.Windows.Forms.TextBox
	Public WithEvents txtRiga6 As System.Windows.Forms.TextBox
	Public WithEvents txtRiga5 As System.Windows.Forms.TextBox
	Public WithEvents txtRiga4 As System.Windows.Forms.TextBox
	Public WithEvents txtRiga3 As System.Windows.Forms.TextBox
	Public WithEvents txtRiga2 As System.Windows.Forms.TextBox
	Public WithEvents cmdIntesta As System.Windows.Forms.Button
	Public WithEvents txtTitolo As System.Windows.Forms.TextBox
	Public WithEvents lblPiediPagina As System.Windows.Forms.Label
	Public WithEvents lblSestaRiga As System.Windows.Forms.Label
	Public WithEvents lblQuintaRiga As System.Windows.Forms.Label
	Public WithEvents lblQuartaRiga As System.Windows.Forms.Label
	Public WithEvents lblTerzaRiga As System.Windows.Forms.Label
	Public WithEvents lblSecondaRiga As System.Windows.Forms.Label
	Public WithEvents lblNomeUtente As System.Windows.Forms.Label
	Public WithEvents lblTitolo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmIntesta))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.txtPiediPagina = New System.Windows.Forms.TextBox
        Me.txtRiga6 = New System.Windows.Forms.TextBox
        Me.txtRiga5 = New System.Windows.Forms.TextBox
        Me.txtRiga4 = New System.Windows.Forms.TextBox
        Me.txtRiga3 = New System.Windows.Forms.TextBox
        Me.txtRiga2 = New System.Windows.Forms.TextBox
        Me.cmdIntesta = New System.Windows.Forms.Button
        Me.txtTitolo = New System.Windows.Forms.TextBox
        Me.lblPiediPagina = New System.Windows.Forms.Label
        Me.lblSestaRiga = New System.Windows.Forms.Label
        Me.lblQuintaRiga = New System.Windows.Forms.Label
        Me.lblQuartaRiga = New System.Windows.Forms.Label
        Me.lblTerzaRiga = New System.Windows.Forms.Label
        Me.lblSecondaRiga = New System.Windows.Forms.Label
        Me.lblNomeUtente = New System.Windows.Forms.Label
        Me.lblTitolo = New System.Windows.Forms.Label
        Me.SuspendLayout()
        Me.ToolTip1.Active = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Personalizzazione Intestazione Referto"
        Me.ClientSize = New System.Drawing.Size(684, 286)
        Me.Location = New System.Drawing.Point(22, 66)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "frmIntesta"
        Me.txtPiediPagina.AutoSize = False
        Me.txtPiediPagina.Size = New System.Drawing.Size(481, 25)
        Me.txtPiediPagina.Location = New System.Drawing.Point(192, 208)
        Me.txtPiediPagina.TabIndex = 15
        Me.txtPiediPagina.AcceptsReturn = True
        Me.txtPiediPagina.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPiediPagina.BackColor = System.Drawing.SystemColors.Window
        Me.txtPiediPagina.CausesValidation = True
        Me.txtPiediPagina.Enabled = True
        Me.txtPiediPagina.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPiediPagina.HideSelection = True
        Me.txtPiediPagina.ReadOnly = False
        Me.txtPiediPagina.MaxLength = 0
        Me.txtPiediPagina.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPiediPagina.MultiLine = False
        Me.txtPiediPagina.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPiediPagina.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPiediPagina.TabStop = True
        Me.txtPiediPagina.Visible = True
        Me.txtPiediPagina.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPiediPagina.Name = "txtPiediPagina"
        Me.txtRiga6.AutoSize = False
        Me.txtRiga6.Size = New System.Drawing.Size(481, 25)
        Me.txtRiga6.Location = New System.Drawing.Point(192, 176)
        Me.txtRiga6.TabIndex = 14
        Me.txtRiga6.AcceptsReturn = True
        Me.txtRiga6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRiga6.BackColor = System.Drawing.SystemColors.Window
        Me.txtRiga6.CausesValidation = True
        Me.txtRiga6.Enabled = True
        Me.txtRiga6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRiga6.HideSelection = True
        Me.txtRiga6.ReadOnly = False
        Me.txtRiga6.MaxLength = 0
        Me.txtRiga6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiga6.MultiLine = False
        Me.txtRiga6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRiga6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRiga6.TabStop = True
        Me.txtRiga6.Visible = True
        Me.txtRiga6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRiga6.Name = "txtRiga6"
        Me.txtRiga5.AutoSize = False
        Me.txtRiga5.Size = New System.Drawing.Size(481, 25)
        Me.txtRiga5.Location = New System.Drawing.Point(192, 144)
        Me.txtRiga5.TabIndex = 13
        Me.txtRiga5.AcceptsReturn = True
        Me.txtRiga5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRiga5.BackColor = System.Drawing.SystemColors.Window
        Me.txtRiga5.CausesValidation = True
        Me.txtRiga5.Enabled = True
        Me.txtRiga5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRiga5.HideSelection = True
        Me.txtRiga5.ReadOnly = False
        Me.txtRiga5.MaxLength = 0
        Me.txtRiga5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiga5.MultiLine = False
        Me.txtRiga5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRiga5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRiga5.TabStop = True
        Me.txtRiga5.Visible = True
        Me.txtRiga5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRiga5.Name = "txtRiga5"
        Me.txtRiga4.AutoSize = False
        Me.txtRiga4.Size = New System.Drawing.Size(481, 25)
        Me.txtRiga4.Location = New System.Drawing.Point(192, 112)
        Me.txtRiga4.TabIndex = 12
        Me.txtRiga4.AcceptsReturn = True
        Me.txtRiga4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRiga4.BackColor = System.Drawing.SystemColors.Window
        Me.txtRiga4.CausesValidation = True
        Me.txtRiga4.Enabled = True
        Me.txtRiga4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRiga4.HideSelection = True
        Me.txtRiga4.ReadOnly = False
        Me.txtRiga4.MaxLength = 0
        Me.txtRiga4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiga4.MultiLine = False
        Me.txtRiga4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRiga4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRiga4.TabStop = True
        Me.txtRiga4.Visible = True
        Me.txtRiga4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRiga4.Name = "txtRiga4"
        Me.txtRiga3.AutoSize = False
        Me.txtRiga3.Size = New System.Drawing.Size(481, 25)
        Me.txtRiga3.Location = New System.Drawing.Point(192, 80)
        Me.txtRiga3.TabIndex = 11
        Me.txtRiga3.AcceptsReturn = True
        Me.txtRiga3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRiga3.BackColor = System.Drawing.SystemColors.Window
        Me.txtRiga3.CausesValidation = True
        Me.txtRiga3.Enabled = True
        Me.txtRiga3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRiga3.HideSelection = True
        Me.txtRiga3.ReadOnly = False
        Me.txtRiga3.MaxLength = 0
        Me.txtRiga3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiga3.MultiLine = False
        Me.txtRiga3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRiga3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRiga3.TabStop = True
        Me.txtRiga3.Visible = True
        Me.txtRiga3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRiga3.Name = "txtRiga3"
        Me.txtRiga2.AutoSize = False
        Me.txtRiga2.Size = New System.Drawing.Size(481, 25)
        Me.txtRiga2.Location = New System.Drawing.Point(192, 48)
        Me.txtRiga2.TabIndex = 10
        Me.txtRiga2.AcceptsReturn = True
        Me.txtRiga2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRiga2.BackColor = System.Drawing.SystemColors.Window
        Me.txtRiga2.CausesValidation = True
        Me.txtRiga2.Enabled = True
        Me.txtRiga2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRiga2.HideSelection = True
        Me.txtRiga2.ReadOnly = False
        Me.txtRiga2.MaxLength = 0
        Me.txtRiga2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiga2.MultiLine = False
        Me.txtRiga2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRiga2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRiga2.TabStop = True
        Me.txtRiga2.Visible = True
        Me.txtRiga2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRiga2.Name = "txtRiga2"
        Me.cmdIntesta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdIntesta.Text = "Salva Personalizzazioni Intestazione"
        Me.AcceptButton = Me.cmdIntesta
        Me.cmdIntesta.Size = New System.Drawing.Size(321, 25)
        Me.cmdIntesta.Location = New System.Drawing.Point(192, 248)
        Me.cmdIntesta.TabIndex = 9
        Me.cmdIntesta.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIntesta.CausesValidation = True
        Me.cmdIntesta.Enabled = True
        Me.cmdIntesta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIntesta.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIntesta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIntesta.TabStop = True
        Me.cmdIntesta.Name = "cmdIntesta"
        Me.txtTitolo.AutoSize = False
        Me.txtTitolo.Size = New System.Drawing.Size(41, 25)
        Me.txtTitolo.Location = New System.Drawing.Point(64, 16)
        Me.txtTitolo.TabIndex = 1
        Me.txtTitolo.AcceptsReturn = True
        Me.txtTitolo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTitolo.BackColor = System.Drawing.SystemColors.Window
        Me.txtTitolo.CausesValidation = True
        Me.txtTitolo.Enabled = True
        Me.txtTitolo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTitolo.HideSelection = True
        Me.txtTitolo.ReadOnly = False
        Me.txtTitolo.MaxLength = 0
        Me.txtTitolo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTitolo.MultiLine = False
        Me.txtTitolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTitolo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTitolo.TabStop = True
        Me.txtTitolo.Visible = True
        Me.txtTitolo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTitolo.Name = "txtTitolo"
        Me.lblPiediPagina.Text = "Piè di Pagina: "
        Me.lblPiediPagina.Size = New System.Drawing.Size(169, 17)
        Me.lblPiediPagina.Location = New System.Drawing.Point(16, 216)
        Me.lblPiediPagina.TabIndex = 8
        Me.lblPiediPagina.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblPiediPagina.BackColor = System.Drawing.SystemColors.Control
        Me.lblPiediPagina.Enabled = True
        Me.lblPiediPagina.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPiediPagina.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPiediPagina.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPiediPagina.UseMnemonic = True
        Me.lblPiediPagina.Visible = True
        Me.lblPiediPagina.AutoSize = False
        Me.lblPiediPagina.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblPiediPagina.Name = "lblPiediPagina"
        Me.lblSestaRiga.Text = "Sesta Riga Intestazione: "
        Me.lblSestaRiga.Size = New System.Drawing.Size(169, 17)
        Me.lblSestaRiga.Location = New System.Drawing.Point(16, 184)
        Me.lblSestaRiga.TabIndex = 7
        Me.lblSestaRiga.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSestaRiga.BackColor = System.Drawing.SystemColors.Control
        Me.lblSestaRiga.Enabled = True
        Me.lblSestaRiga.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSestaRiga.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSestaRiga.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSestaRiga.UseMnemonic = True
        Me.lblSestaRiga.Visible = True
        Me.lblSestaRiga.AutoSize = False
        Me.lblSestaRiga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblSestaRiga.Name = "lblSestaRiga"
        Me.lblQuintaRiga.Text = "Quinta Riga Intestazione: "
        Me.lblQuintaRiga.Size = New System.Drawing.Size(169, 17)
        Me.lblQuintaRiga.Location = New System.Drawing.Point(16, 152)
        Me.lblQuintaRiga.TabIndex = 6
        Me.lblQuintaRiga.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblQuintaRiga.BackColor = System.Drawing.SystemColors.Control
        Me.lblQuintaRiga.Enabled = True
        Me.lblQuintaRiga.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQuintaRiga.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQuintaRiga.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQuintaRiga.UseMnemonic = True
        Me.lblQuintaRiga.Visible = True
        Me.lblQuintaRiga.AutoSize = False
        Me.lblQuintaRiga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblQuintaRiga.Name = "lblQuintaRiga"
        Me.lblQuartaRiga.Text = "Quarta Riga Intestazione: "
        Me.lblQuartaRiga.Size = New System.Drawing.Size(169, 17)
        Me.lblQuartaRiga.Location = New System.Drawing.Point(16, 120)
        Me.lblQuartaRiga.TabIndex = 5
        Me.lblQuartaRiga.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblQuartaRiga.BackColor = System.Drawing.SystemColors.Control
        Me.lblQuartaRiga.Enabled = True
        Me.lblQuartaRiga.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQuartaRiga.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQuartaRiga.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQuartaRiga.UseMnemonic = True
        Me.lblQuartaRiga.Visible = True
        Me.lblQuartaRiga.AutoSize = False
        Me.lblQuartaRiga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblQuartaRiga.Name = "lblQuartaRiga"
        Me.lblTerzaRiga.Text = "Terza Riga Intestazione: "
        Me.lblTerzaRiga.Size = New System.Drawing.Size(169, 17)
        Me.lblTerzaRiga.Location = New System.Drawing.Point(16, 88)
        Me.lblTerzaRiga.TabIndex = 4
        Me.lblTerzaRiga.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTerzaRiga.BackColor = System.Drawing.SystemColors.Control
        Me.lblTerzaRiga.Enabled = True
        Me.lblTerzaRiga.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTerzaRiga.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTerzaRiga.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTerzaRiga.UseMnemonic = True
        Me.lblTerzaRiga.Visible = True
        Me.lblTerzaRiga.AutoSize = False
        Me.lblTerzaRiga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblTerzaRiga.Name = "lblTerzaRiga"
        Me.lblSecondaRiga.Text = "Seconda Riga Intestazione: "
        Me.lblSecondaRiga.Size = New System.Drawing.Size(169, 17)
        Me.lblSecondaRiga.Location = New System.Drawing.Point(16, 56)
        Me.lblSecondaRiga.TabIndex = 3
        Me.lblSecondaRiga.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblSecondaRiga.BackColor = System.Drawing.SystemColors.Control
        Me.lblSecondaRiga.Enabled = True
        Me.lblSecondaRiga.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSecondaRiga.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSecondaRiga.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSecondaRiga.UseMnemonic = True
        Me.lblSecondaRiga.Visible = True
        Me.lblSecondaRiga.AutoSize = False
        Me.lblSecondaRiga.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblSecondaRiga.Name = "lblSecondaRiga"
        Me.lblNomeUtente.Size = New System.Drawing.Size(417, 25)
        Me.lblNomeUtente.Location = New System.Drawing.Point(128, 16)
        Me.lblNomeUtente.TabIndex = 2
        Me.lblNomeUtente.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblNomeUtente.BackColor = System.Drawing.SystemColors.Control
        Me.lblNomeUtente.Enabled = True
        Me.lblNomeUtente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNomeUtente.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNomeUtente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNomeUtente.UseMnemonic = True
        Me.lblNomeUtente.Visible = True
        Me.lblNomeUtente.AutoSize = False
        Me.lblNomeUtente.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblNomeUtente.Name = "lblNomeUtente"
        Me.lblTitolo.Text = "Titolo:"
        Me.lblTitolo.Size = New System.Drawing.Size(41, 17)
        Me.lblTitolo.Location = New System.Drawing.Point(16, 24)
        Me.lblTitolo.TabIndex = 0
        Me.lblTitolo.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTitolo.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitolo.Enabled = True
        Me.lblTitolo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitolo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitolo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitolo.UseMnemonic = True
        Me.lblTitolo.Visible = True
        Me.lblTitolo.AutoSize = False
        Me.lblTitolo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblTitolo.Name = "lblTitolo"
        Me.Controls.Add(txtPiediPagina)
        Me.Controls.Add(txtRiga6)
        Me.Controls.Add(txtRiga5)
        Me.Controls.Add(txtRiga4)
        Me.Controls.Add(txtRiga3)
        Me.Controls.Add(txtRiga2)
        Me.Controls.Add(cmdIntesta)
        Me.Controls.Add(txtTitolo)
        Me.Controls.Add(lblPiediPagina)
        Me.Controls.Add(lblSestaRiga)
        Me.Controls.Add(lblQuintaRiga)
        Me.Controls.Add(lblQuartaRiga)
        Me.Controls.Add(lblTerzaRiga)
        Me.Controls.Add(lblSecondaRiga)
        Me.Controls.Add(lblNomeUtente)
        Me.Controls.Add(lblTitolo)
        Me.ResumeLayout(False)
        Me.PerformLayout()
End Sub
#End Region 
End Class
