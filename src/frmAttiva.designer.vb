<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAttiva
#Region "Codice generato da Progettazione Windows Form "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'Chiamata richiesta da Progettazione Windows Form.
		InitializeComponent()
	End Sub
    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Richiesto da Progettazione Windows Form
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents mskNomeUtente As System.Windows.Forms.MaskedTextBox
	Public WithEvents txtCodice As System.Windows.Forms.TextBox
	Public WithEvents cmdAttivazione As System.Windows.Forms.Button
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents lblSblocco As System.Windows.Forms.Label

    'Nota: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata utilizzando Progettazione Windows Form.
    'Non modificarla nell'editor del codice.

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAttiva))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.mskNomeUtente = New System.Windows.Forms.MaskedTextBox()
		Me.txtCodice = New System.Windows.Forms.TextBox()
		Me.cmdAttivazione = New System.Windows.Forms.Button()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.lblSblocco = New System.Windows.Forms.Label()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.Label7)
		Me.Frame2.Controls.Add(Me.Label6)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(8, 120)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(393, 81)
		Me.Frame2.TabIndex = 10
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Modalità di pagamento"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(8, 40)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(377, 33)
		Me.Label7.TabIndex = 12
		Me.Label7.Text = "2. Bonifico bancario su Banca Mediolanum: ABI 01234, CAB 56789, CC 123456     int" & _
		"estato a Drarifen Lantevo"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(8, 24)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(353, 17)
		Me.Label6.TabIndex = 11
		Me.Label6.Text = "1. Versamento su CC postale n. 12345678 intestato a Drarifen Lantevo"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Label10)
		Me.Frame1.Controls.Add(Me.Label9)
		Me.Frame1.Controls.Add(Me.Label8)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 208)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(393, 161)
		Me.Frame1.TabIndex = 8
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Procedura di registrazione"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Label10.ForeColor = System.Drawing.Color.Blue
		Me.Label10.Location = New System.Drawing.Point(72, 40)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(233, 17)
		Me.Label10.TabIndex = 15
		Me.Label10.Text = "registrazioneCVDR@solnodex.example"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(8, 64)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(377, 41)
		Me.Label9.TabIndex = 14
		Me.Label9.Text = resources.GetString("Label9.Text")
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(8, 112)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(377, 41)
		Me.Label8.TabIndex = 13
		Me.Label8.Text = resources.GetString("Label8.Text")
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(8, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(377, 17)
		Me.Label1.TabIndex = 9
		Me.Label1.Text = "1. Inviare una e-mail di richiesta registrazione a: "
		'
		'mskNomeUtente
		'
		Me.mskNomeUtente.Location = New System.Drawing.Point(168, 376)
		Me.mskNomeUtente.Name = "mskNomeUtente"
		Me.mskNomeUtente.Size = New System.Drawing.Size(233, 20)
		Me.mskNomeUtente.TabIndex = 0
		'
		'txtCodice
		'
		Me.txtCodice.AcceptsReturn = True
		Me.txtCodice.BackColor = System.Drawing.SystemColors.Window
		Me.txtCodice.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCodice.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCodice.Location = New System.Drawing.Point(168, 408)
		Me.txtCodice.MaxLength = 0
		Me.txtCodice.Name = "txtCodice"
		Me.txtCodice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCodice.Size = New System.Drawing.Size(121, 27)
		Me.txtCodice.TabIndex = 1
		'
		'cmdAttivazione
		'
		Me.cmdAttivazione.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAttivazione.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAttivazione.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAttivazione.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAttivazione.Location = New System.Drawing.Point(96, 448)
		Me.cmdAttivazione.Name = "cmdAttivazione"
		Me.cmdAttivazione.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAttivazione.Size = New System.Drawing.Size(201, 25)
		Me.cmdAttivazione.TabIndex = 3
		Me.cmdAttivazione.Text = "Attiva il programma"
		Me.cmdAttivazione.UseVisualStyleBackColor = False
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(8, 80)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(393, 25)
		Me.Label5.TabIndex = 7
		Me.Label5.Text = "Per attivare tali funzionalità, l'utente deve registrarsi. Il costo della registraz" & _
		"ione è di € 30 (€ 25 + IVA)"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(8, 32)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(393, 41)
		Me.Label4.TabIndex = 6
		Me.Label4.Text = "Questa è la versione ""freeware"" del programma, pienamente funzionale ma senza la p" & _
		"ossibilità di stampa della risposta per il paziente  nè di personalizzazione del" & _
		" ricettario."
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label3.Location = New System.Drawing.Point(120, 8)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(153, 17)
		Me.Label3.TabIndex = 5
		Me.Label3.Text = "Registrazione di CVDrisk"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(8, 384)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(161, 17)
		Me.Label2.TabIndex = 4
		Me.Label2.Text = "Nome e Cognome utente:"
		'
		'lblSblocco
		'
		Me.lblSblocco.BackColor = System.Drawing.SystemColors.Control
		Me.lblSblocco.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSblocco.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSblocco.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSblocco.Location = New System.Drawing.Point(40, 416)
		Me.lblSblocco.Name = "lblSblocco"
		Me.lblSblocco.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSblocco.Size = New System.Drawing.Size(121, 17)
		Me.lblSblocco.TabIndex = 2
		Me.lblSblocco.Text = "Codice di Attivazione:"
		'
		'frmAttiva
		'
		Me.AcceptButton = Me.cmdAttivazione
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(410, 479)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.mskNomeUtente)
		Me.Controls.Add(Me.txtCodice)
		Me.Controls.Add(Me.cmdAttivazione)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.lblSblocco)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(22, 48)
		Me.Name = "frmAttiva"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Registrazione"
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
