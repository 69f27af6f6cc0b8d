<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfo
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
	Public WithEvents cmdProsegui As System.Windows.Forms.Button
	Public WithEvents cmdAttiva As System.Windows.Forms.Button
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents lblNomeUtente As System.Windows.Forms.Label
	Public WithEvents lblIntesta As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents lblFreeShare As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents imgCuore As System.Windows.Forms.PictureBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfo))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdProsegui = New System.Windows.Forms.Button
        Me.cmdAttiva = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblNomeUtente = New System.Windows.Forms.Label
        Me.lblIntesta = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.lblFreeShare = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.imgCuore = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFreeShare = New System.Windows.Forms.TextBox
        CType(Me.imgCuore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdProsegui
        '
        Me.cmdProsegui.BackColor = System.Drawing.SystemColors.Control
        Me.cmdProsegui.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdProsegui.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdProsegui.Location = New System.Drawing.Point(224, 336)
        Me.cmdProsegui.Name = "cmdProsegui"
        Me.cmdProsegui.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdProsegui.Size = New System.Drawing.Size(209, 33)
        Me.cmdProsegui.TabIndex = 8
        Me.cmdProsegui.Text = "Prosegui senza registrazione"
        Me.cmdProsegui.UseVisualStyleBackColor = False
        '
        'cmdAttiva
        '
        Me.cmdAttiva.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAttiva.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAttiva.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAttiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAttiva.Location = New System.Drawing.Point(16, 336)
        Me.cmdAttiva.Name = "cmdAttiva"
        Me.cmdAttiva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAttiva.Size = New System.Drawing.Size(201, 33)
        Me.cmdAttiva.TabIndex = 7
        Me.cmdAttiva.Text = "Registrazione utente"
        Me.cmdAttiva.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(136, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(177, 25)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "www.studiomedico.example"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNomeUtente
        '
        Me.lblNomeUtente.BackColor = System.Drawing.Color.Transparent
        Me.lblNomeUtente.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNomeUtente.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeUtente.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNomeUtente.Location = New System.Drawing.Point(48, 312)
        Me.lblNomeUtente.Name = "lblNomeUtente"
        Me.lblNomeUtente.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNomeUtente.Size = New System.Drawing.Size(361, 25)
        Me.lblNomeUtente.TabIndex = 10
        Me.lblNomeUtente.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblIntesta
        '
        Me.lblIntesta.BackColor = System.Drawing.Color.Transparent
        Me.lblIntesta.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIntesta.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntesta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIntesta.Location = New System.Drawing.Point(40, 280)
        Me.lblIntesta.Name = "lblIntesta"
        Me.lblIntesta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIntesta.Size = New System.Drawing.Size(377, 25)
        Me.lblIntesta.TabIndex = 9
        Me.lblIntesta.Text = "Copia ad uso professionale intestata a:"
        Me.lblIntesta.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblIntesta.Visible = False
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(24, 256)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(400, 1)
        Me.Line1.TabIndex = 12
        '
        'lblFreeShare
        '
        Me.lblFreeShare.BackColor = System.Drawing.Color.Transparent
        Me.lblFreeShare.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFreeShare.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreeShare.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFreeShare.Location = New System.Drawing.Point(216, 141)
        Me.lblFreeShare.Name = "lblFreeShare"
        Me.lblFreeShare.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreeShare.Size = New System.Drawing.Size(160, 27)
        Me.lblFreeShare.TabIndex = 5
        Me.lblFreeShare.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(112, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(321, 81)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "CVD Risk"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgCuore
        '
        Me.imgCuore.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgCuore.Image = CType(resources.GetObject("imgCuore.Image"), System.Drawing.Image)
        Me.imgCuore.Location = New System.Drawing.Point(11, 9)
        Me.imgCuore.Name = "imgCuore"
        Me.imgCuore.Size = New System.Drawing.Size(95, 82)
        Me.imgCuore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgCuore.TabIndex = 13
        Me.imgCuore.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(120, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(232, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "info@studiomedico.example"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(104, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(272, 23)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Scritto dal Dr. Mario Verdi"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(136, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(81, 29)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Ver. 2.00"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(11, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(443, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Calcolo e gestione del Rischio Cardiovascolare"
        '
        'txtFreeShare
        '
        Me.txtFreeShare.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreeShare.Location = New System.Drawing.Point(16, 253)
        Me.txtFreeShare.Multiline = True
        Me.txtFreeShare.Name = "txtFreeShare"
        Me.txtFreeShare.Size = New System.Drawing.Size(417, 73)
        Me.txtFreeShare.TabIndex = 14
        Me.txtFreeShare.Text = resources.GetString("txtFreeShare.Text")
        Me.txtFreeShare.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(451, 376)
        Me.Controls.Add(Me.txtFreeShare)
        Me.Controls.Add(Me.cmdProsegui)
        Me.Controls.Add(Me.cmdAttiva)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblNomeUtente)
        Me.Controls.Add(Me.lblIntesta)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.lblFreeShare)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.imgCuore)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(92, 65)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInfo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Informazioni sul Calcolatore"
        CType(Me.imgCuore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFreeShare As System.Windows.Forms.TextBox
#End Region
End Class
