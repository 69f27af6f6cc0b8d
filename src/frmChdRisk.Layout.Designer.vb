Partial Class frmChdRisk
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChdRisk))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtGLI = New System.Windows.Forms.MaskedTextBox
        Me.txtVita = New System.Windows.Forms.MaskedTextBox
        Me.txtPAS = New System.Windows.Forms.MaskedTextBox
        Me.txtEta = New System.Windows.Forms.MaskedTextBox
        Me.chkTer = New System.Windows.Forms.CheckBox
        Me.chkAlb = New System.Windows.Forms.CheckBox
        Me.chkIVS = New System.Windows.Forms.CheckBox
        Me.chkPlacche = New System.Windows.Forms.CheckBox
        Me.chkFumo = New System.Windows.Forms.CheckBox
        Me.txtHDL = New System.Windows.Forms.MaskedTextBox
        Me.txtTrig = New System.Windows.Forms.MaskedTextBox
        Me.txtCol = New System.Windows.Forms.MaskedTextBox
        Me.txtPAD = New System.Windows.Forms.MaskedTextBox
        Me.frmControllo = New System.Windows.Forms.GroupBox
        Me._optTC_1 = New System.Windows.Forms.RadioButton
        Me._optTC_0 = New System.Windows.Forms.RadioButton
        Me.frmNota13 = New System.Windows.Forms.GroupBox
        Me.txtNota13 = New System.Windows.Forms.TextBox
        Me.frmCUORE = New System.Windows.Forms.GroupBox
        Me.txtCuore = New System.Windows.Forms.TextBox
        Me.txt50Cuore = New System.Windows.Forms.TextBox
        Me.txt60Cuore = New System.Windows.Forms.TextBox
        Me.txt70Cuore = New System.Windows.Forms.TextBox
        Me.txtRelCuore = New System.Windows.Forms.TextBox
        Me.txtRCuore = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CDhelpOpen = New System.Windows.Forms.OpenFileDialog
        Me.CDhelpSave = New System.Windows.Forms.SaveFileDialog
        Me.CDhelpFont = New System.Windows.Forms.FontDialog
        Me.CDhelpColor = New System.Windows.Forms.ColorDialog
        Me.CDhelpPrint = New System.Windows.Forms.PrintDialog
        Me.cmdIntesta = New System.Windows.Forms.Button
        Me.cmdStampa = New System.Windows.Forms.Button
        Me.frmObiettivi = New System.Windows.Forms.GroupBox
        Me.txtObiettivi = New System.Windows.Forms.TextBox
        Me.frmValutazione = New System.Windows.Forms.GroupBox
        Me.txtValutazione = New System.Windows.Forms.TextBox
        Me.frmGliVita = New System.Windows.Forms.GroupBox
        Me.lblGLI = New System.Windows.Forms.Label
        Me.lblVita = New System.Windows.Forms.Label
        Me.txtNome = New System.Windows.Forms.TextBox
        Me.frmSCORE = New System.Windows.Forms.GroupBox
        Me.txtRScore = New System.Windows.Forms.TextBox
        Me.txtRelScore = New System.Windows.Forms.TextBox
        Me.txt70score = New System.Windows.Forms.TextBox
        Me.txt60score = New System.Windows.Forms.TextBox
        Me.txt50score = New System.Windows.Forms.TextBox
        Me.txtSCORE = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblRelScore = New System.Windows.Forms.Label
        Me.lbl70score = New System.Windows.Forms.Label
        Me.lbl60score = New System.Windows.Forms.Label
        Me.lbl50score = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblSCORE = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdInfo = New System.Windows.Forms.Button
        Me.cmdAiuto = New System.Windows.Forms.Button
        Me.cmdCalcola = New System.Windows.Forms.Button
        Me.frmRischio = New System.Windows.Forms.GroupBox
        Me.txtRFram = New System.Windows.Forms.TextBox
        Me.txtRelFram = New System.Windows.Forms.TextBox
        Me.txt70Fram = New System.Windows.Forms.TextBox
        Me.txt60Fram = New System.Windows.Forms.TextBox
        Me.txt50Fram = New System.Windows.Forms.TextBox
        Me.txtFram10 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lbl70Fram = New System.Windows.Forms.Label
        Me.lbl60Fram = New System.Windows.Forms.Label
        Me.lbl50Fram = New System.Windows.Forms.Label
        Me.lblProiezFram = New System.Windows.Forms.Label
        Me.lblRelFram = New System.Windows.Forms.Label
        Me.lblPercent = New System.Windows.Forms.Label
        Me.frmAnamnesi = New System.Windows.Forms.GroupBox
        Me.chkDO = New System.Windows.Forms.CheckBox
        Me.frmLipidi = New System.Windows.Forms.GroupBox
        Me.lblLDLr = New System.Windows.Forms.Label
        Me.lblCol = New System.Windows.Forms.Label
        Me.lblTrig = New System.Windows.Forms.Label
        Me.lblLDL = New System.Windows.Forms.Label
        Me.lblHDL = New System.Windows.Forms.Label
        Me.frmSex = New System.Windows.Forms.GroupBox
        Me.obF = New System.Windows.Forms.RadioButton
        Me.obM = New System.Windows.Forms.RadioButton
        Me.frmPA = New System.Windows.Forms.GroupBox
        Me.lblDiastolica = New System.Windows.Forms.Label
        Me.lblSistolica = New System.Windows.Forms.Label
        Me.frmNome = New System.Windows.Forms.GroupBox
        Me.frmEta = New System.Windows.Forms.GroupBox
        Me.lblEta = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.optTC = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.CVDhelp = New System.Windows.Forms.HelpProvider
        Me.frmControllo.SuspendLayout()
        Me.frmNota13.SuspendLayout()
        Me.frmCUORE.SuspendLayout()
        Me.frmObiettivi.SuspendLayout()
        Me.frmValutazione.SuspendLayout()
        Me.frmGliVita.SuspendLayout()
        Me.frmSCORE.SuspendLayout()
        Me.frmRischio.SuspendLayout()
        Me.frmAnamnesi.SuspendLayout()
        Me.frmLipidi.SuspendLayout()
        Me.frmSex.SuspendLayout()
        Me.frmPA.SuspendLayout()
        Me.frmEta.SuspendLayout()
        CType(Me.optTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtGLI
        '
        Me.txtGLI.AllowPromptAsInput = False
        Me.txtGLI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGLI.Location = New System.Drawing.Point(136, 24)
        Me.txtGLI.Mask = "###"
        Me.txtGLI.Name = "txtGLI"
        Me.txtGLI.Size = New System.Drawing.Size(33, 22)
        Me.txtGLI.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.txtGLI, "Glicemia a digiuno (mg %)")
        '
        'txtVita
        '
        Me.txtVita.AllowPromptAsInput = False
        Me.txtVita.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVita.Location = New System.Drawing.Point(64, 24)
        Me.txtVita.Mask = "###"
        Me.txtVita.Name = "txtVita"
        Me.txtVita.Size = New System.Drawing.Size(33, 22)
        Me.txtVita.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.txtVita, "Circonferenza Vita in cm.")
        '
        'txtPAS
        '
        Me.txtPAS.AllowPromptAsInput = False
        Me.txtPAS.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPAS.Location = New System.Drawing.Point(72, 200)
        Me.txtPAS.Mask = "###"
        Me.txtPAS.Name = "txtPAS"
        Me.txtPAS.Size = New System.Drawing.Size(33, 22)
        Me.txtPAS.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.txtPAS, "Pressione sistolica in mmHg")
        '
        'txtEta
        '
        Me.txtEta.AllowPromptAsInput = False
        Me.txtEta.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.txtEta.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEta.Location = New System.Drawing.Point(164, 144)
        Me.txtEta.Mask = "##"
        Me.txtEta.Name = "txtEta"
        Me.txtEta.Size = New System.Drawing.Size(25, 22)
        Me.txtEta.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.txtEta, "Età in anni (Range 35 - 70)")
        '
        'chkTer
        '
        Me.chkTer.BackColor = System.Drawing.SystemColors.Control
        Me.chkTer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTer.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTer.Location = New System.Drawing.Point(8, 64)
        Me.chkTer.Name = "chkTer"
        Me.chkTer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTer.Size = New System.Drawing.Size(168, 16)
        Me.chkTer.TabIndex = 25
        Me.chkTer.Text = "Terapia Anti-ipertensiva"
        Me.ToolTip1.SetToolTip(Me.chkTer, "Indica una terapia antipertensiva in corso")
        Me.chkTer.UseCompatibleTextRendering = True
        Me.chkTer.UseVisualStyleBackColor = False
        '
        'chkAlb
        '
        Me.chkAlb.BackColor = System.Drawing.SystemColors.Control
        Me.chkAlb.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAlb.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAlb.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAlb.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAlb.Location = New System.Drawing.Point(8, 44)
        Me.chkAlb.Name = "chkAlb"
        Me.chkAlb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAlb.Size = New System.Drawing.Size(90, 14)
        Me.chkAlb.TabIndex = 22
        Me.chkAlb.Text = "Albuminuria"
        Me.ToolTip1.SetToolTip(Me.chkAlb, "Microalbuminuria (30-300 mg/24h) oppure Rapporto Albumina/Creatiina M>21, F> 31 m" & _
                "g/g")
        Me.chkAlb.UseCompatibleTextRendering = True
        Me.chkAlb.UseVisualStyleBackColor = False
        '
        'chkIVS
        '
        Me.chkIVS.BackColor = System.Drawing.SystemColors.Control
        Me.chkIVS.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIVS.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkIVS.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIVS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIVS.Location = New System.Drawing.Point(104, 44)
        Me.chkIVS.Name = "chkIVS"
        Me.chkIVS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkIVS.Size = New System.Drawing.Size(72, 16)
        Me.chkIVS.TabIndex = 24
        Me.chkIVS.Text = "IVS"
        Me.ToolTip1.SetToolTip(Me.chkIVS, "Ipertrofia ventricolare sn. (ECG: Sokolow-Lyon > 38mm; Cornell > 2440 mm*ms - ECO" & _
                "CARDIO: LVMI  (M>124 F>110 g/cm^2)")
        Me.chkIVS.UseCompatibleTextRendering = True
        Me.chkIVS.UseVisualStyleBackColor = False
        '
        'chkPlacche
        '
        Me.chkPlacche.BackColor = System.Drawing.SystemColors.Control
        Me.chkPlacche.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPlacche.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPlacche.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPlacche.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPlacche.Location = New System.Drawing.Point(8, 24)
        Me.chkPlacche.Name = "chkPlacche"
        Me.chkPlacche.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPlacche.Size = New System.Drawing.Size(90, 16)
        Me.chkPlacche.TabIndex = 21
        Me.chkPlacche.Text = "Ateromasia"
        Me.ToolTip1.SetToolTip(Me.chkPlacche, "Evidenza  ultrasonografica di inspessimento della parete arteriosa (spessore inti" & _
                "ma/media carotideo > 0,8 mm) o presenza di placche ateromasiche")
        Me.chkPlacche.UseCompatibleTextRendering = True
        Me.chkPlacche.UseVisualStyleBackColor = False
        '
        'chkFumo
        '
        Me.chkFumo.BackColor = System.Drawing.SystemColors.Control
        Me.chkFumo.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFumo.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFumo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFumo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFumo.Location = New System.Drawing.Point(104, 24)
        Me.chkFumo.Name = "chkFumo"
        Me.chkFumo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFumo.Size = New System.Drawing.Size(72, 16)
        Me.chkFumo.TabIndex = 23
        Me.chkFumo.Text = "Fumo"
        Me.ToolTip1.SetToolTip(Me.chkFumo, "Fumo > 10 sigarette/die")
        Me.chkFumo.UseCompatibleTextRendering = True
        Me.chkFumo.UseVisualStyleBackColor = False
        '
        'txtHDL
        '
        Me.txtHDL.AllowPromptAsInput = False
        Me.txtHDL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHDL.Location = New System.Drawing.Point(48, 57)
        Me.txtHDL.Mask = "##"
        Me.txtHDL.Name = "txtHDL"
        Me.txtHDL.Size = New System.Drawing.Size(33, 22)
        Me.txtHDL.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.txtHDL, "Colesterolo HDL in mg/dl")
        '
        'txtTrig
        '
        Me.txtTrig.AllowPromptAsInput = False
        Me.txtTrig.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrig.Location = New System.Drawing.Point(136, 27)
        Me.txtTrig.Mask = "###"
        Me.txtTrig.Name = "txtTrig"
        Me.txtTrig.Size = New System.Drawing.Size(33, 22)
        Me.txtTrig.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.txtTrig, "Trigliceridi in mg/dl")
        '
        'txtCol
        '
        Me.txtCol.AllowPromptAsInput = False
        Me.txtCol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCol.Location = New System.Drawing.Point(48, 27)
        Me.txtCol.Mask = "###"
        Me.txtCol.Name = "txtCol"
        Me.txtCol.Size = New System.Drawing.Size(33, 22)
        Me.txtCol.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.txtCol, "Colesterolo totale in mg/dl")
        '
        'txtPAD
        '
        Me.txtPAD.AllowPromptAsInput = False
        Me.txtPAD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPAD.Location = New System.Drawing.Point(144, 24)
        Me.txtPAD.Mask = "###"
        Me.txtPAD.Name = "txtPAD"
        Me.txtPAD.Size = New System.Drawing.Size(32, 22)
        Me.txtPAD.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.txtPAD, "Pressione diastolica in mmHg")
        '
        'frmControllo
        '
        Me.frmControllo.BackColor = System.Drawing.SystemColors.Control
        Me.frmControllo.Controls.Add(Me._optTC_1)
        Me.frmControllo.Controls.Add(Me._optTC_0)
        Me.frmControllo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmControllo.ForeColor = System.Drawing.Color.Blue
        Me.frmControllo.Location = New System.Drawing.Point(8, 64)
        Me.frmControllo.Name = "frmControllo"
        Me.frmControllo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmControllo.Size = New System.Drawing.Size(201, 65)
        Me.frmControllo.TabIndex = 3
        Me.frmControllo.TabStop = False
        Me.frmControllo.Text = "Tipo Controllo"
        '
        '_optTC_1
        '
        Me._optTC_1.BackColor = System.Drawing.SystemColors.Control
        Me._optTC_1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._optTC_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optTC_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optTC_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTC.SetIndex(Me._optTC_1, CType(1, Short))
        Me._optTC_1.Location = New System.Drawing.Point(8, 40)
        Me._optTC_1.Name = "_optTC_1"
        Me._optTC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optTC_1.Size = New System.Drawing.Size(137, 15)
        Me._optTC_1.TabIndex = 5
        Me._optTC_1.TabStop = True
        Me._optTC_1.Text = "Controllo dopo dieta"
        Me._optTC_1.UseCompatibleTextRendering = True
        Me._optTC_1.UseVisualStyleBackColor = False
        '
        '_optTC_0
        '
        Me._optTC_0.BackColor = System.Drawing.SystemColors.Control
        Me._optTC_0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._optTC_0.Checked = True
        Me._optTC_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optTC_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optTC_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTC.SetIndex(Me._optTC_0, CType(0, Short))
        Me._optTC_0.Location = New System.Drawing.Point(8, 20)
        Me._optTC_0.Name = "_optTC_0"
        Me._optTC_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optTC_0.Size = New System.Drawing.Size(137, 15)
        Me._optTC_0.TabIndex = 4
        Me._optTC_0.TabStop = True
        Me._optTC_0.Text = "Prima valutazione"
        Me._optTC_0.UseCompatibleTextRendering = True
        Me._optTC_0.UseVisualStyleBackColor = False
        '
        'frmNota13
        '
        Me.frmNota13.BackColor = System.Drawing.SystemColors.Control
        Me.frmNota13.Controls.Add(Me.txtNota13)
        Me.frmNota13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmNota13.ForeColor = System.Drawing.Color.Blue
        Me.frmNota13.Location = New System.Drawing.Point(472, 356)
        Me.frmNota13.Name = "frmNota13"
        Me.frmNota13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmNota13.Size = New System.Drawing.Size(233, 141)
        Me.frmNota13.TabIndex = 88
        Me.frmNota13.TabStop = False
        Me.frmNota13.Text = "Prescrivibilità Nota 13"
        '
        'txtNota13
        '
        Me.txtNota13.AcceptsReturn = True
        Me.txtNota13.BackColor = System.Drawing.SystemColors.Window
        Me.txtNota13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNota13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNota13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNota13.Location = New System.Drawing.Point(8, 20)
        Me.txtNota13.MaxLength = 0
        Me.txtNota13.Multiline = True
        Me.txtNota13.Name = "txtNota13"
        Me.txtNota13.ReadOnly = True
        Me.txtNota13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNota13.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNota13.Size = New System.Drawing.Size(217, 113)
        Me.txtNota13.TabIndex = 93
        Me.txtNota13.TabStop = False
        '
        'frmCUORE
        '
        Me.frmCUORE.BackColor = System.Drawing.SystemColors.Control
        Me.frmCUORE.Controls.Add(Me.txtCuore)
        Me.frmCUORE.Controls.Add(Me.txt50Cuore)
        Me.frmCUORE.Controls.Add(Me.txt60Cuore)
        Me.frmCUORE.Controls.Add(Me.txt70Cuore)
        Me.frmCUORE.Controls.Add(Me.txtRelCuore)
        Me.frmCUORE.Controls.Add(Me.txtRCuore)
        Me.frmCUORE.Controls.Add(Me.Label14)
        Me.frmCUORE.Controls.Add(Me.Label13)
        Me.frmCUORE.Controls.Add(Me.Label12)
        Me.frmCUORE.Controls.Add(Me.Label11)
        Me.frmCUORE.Controls.Add(Me.Label10)
        Me.frmCUORE.Controls.Add(Me.Label9)
        Me.frmCUORE.Controls.Add(Me.Label8)
        Me.frmCUORE.Controls.Add(Me.Label4)
        Me.frmCUORE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCUORE.ForeColor = System.Drawing.Color.Blue
        Me.frmCUORE.Location = New System.Drawing.Point(216, 360)
        Me.frmCUORE.Name = "frmCUORE"
        Me.frmCUORE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCUORE.Size = New System.Drawing.Size(249, 169)
        Me.frmCUORE.TabIndex = 400
        Me.frmCUORE.TabStop = False
        Me.frmCUORE.Text = "Rischio cardiovascolare (CUORE)"
        '
        'txtCuore
        '
        Me.txtCuore.AcceptsReturn = True
        Me.txtCuore.BackColor = System.Drawing.SystemColors.Window
        Me.txtCuore.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCuore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCuore.ForeColor = System.Drawing.Color.Red
        Me.txtCuore.Location = New System.Drawing.Point(184, 25)
        Me.txtCuore.MaxLength = 0
        Me.txtCuore.Name = "txtCuore"
        Me.txtCuore.ReadOnly = True
        Me.txtCuore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCuore.Size = New System.Drawing.Size(34, 22)
        Me.txtCuore.TabIndex = 79
        Me.txtCuore.TabStop = False
        Me.txtCuore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt50Cuore
        '
        Me.txt50Cuore.AcceptsReturn = True
        Me.txt50Cuore.BackColor = System.Drawing.SystemColors.Window
        Me.txt50Cuore.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt50Cuore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt50Cuore.ForeColor = System.Drawing.Color.Red
        Me.txt50Cuore.Location = New System.Drawing.Point(48, 95)
        Me.txt50Cuore.MaxLength = 0
        Me.txt50Cuore.Name = "txt50Cuore"
        Me.txt50Cuore.ReadOnly = True
        Me.txt50Cuore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt50Cuore.Size = New System.Drawing.Size(33, 22)
        Me.txt50Cuore.TabIndex = 78
        Me.txt50Cuore.TabStop = False
        Me.txt50Cuore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt60Cuore
        '
        Me.txt60Cuore.AcceptsReturn = True
        Me.txt60Cuore.BackColor = System.Drawing.SystemColors.Window
        Me.txt60Cuore.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt60Cuore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt60Cuore.ForeColor = System.Drawing.Color.Red
        Me.txt60Cuore.Location = New System.Drawing.Point(120, 95)
        Me.txt60Cuore.MaxLength = 0
        Me.txt60Cuore.Name = "txt60Cuore"
        Me.txt60Cuore.ReadOnly = True
        Me.txt60Cuore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt60Cuore.Size = New System.Drawing.Size(33, 22)
        Me.txt60Cuore.TabIndex = 77
        Me.txt60Cuore.TabStop = False
        Me.txt60Cuore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt70Cuore
        '
        Me.txt70Cuore.AcceptsReturn = True
        Me.txt70Cuore.BackColor = System.Drawing.SystemColors.Window
        Me.txt70Cuore.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt70Cuore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt70Cuore.ForeColor = System.Drawing.Color.Red
        Me.txt70Cuore.Location = New System.Drawing.Point(192, 95)
        Me.txt70Cuore.MaxLength = 0
        Me.txt70Cuore.Name = "txt70Cuore"
        Me.txt70Cuore.ReadOnly = True
        Me.txt70Cuore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt70Cuore.Size = New System.Drawing.Size(33, 22)
        Me.txt70Cuore.TabIndex = 76
        Me.txt70Cuore.TabStop = False
        Me.txt70Cuore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRelCuore
        '
        Me.txtRelCuore.AcceptsReturn = True
        Me.txtRelCuore.BackColor = System.Drawing.SystemColors.Window
        Me.txtRelCuore.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRelCuore.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRelCuore.ForeColor = System.Drawing.Color.Red
        Me.txtRelCuore.Location = New System.Drawing.Point(24, 48)
        Me.txtRelCuore.MaxLength = 0
        Me.txtRelCuore.Name = "txtRelCuore"
        Me.txtRelCuore.ReadOnly = True
        Me.txtRelCuore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRelCuore.Size = New System.Drawing.Size(33, 21)
        Me.txtRelCuore.TabIndex = 75
        Me.txtRelCuore.TabStop = False
        Me.txtRelCuore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRCuore
        '
        Me.txtRCuore.AcceptsReturn = True
        Me.txtRCuore.BackColor = System.Drawing.SystemColors.Window
        Me.txtRCuore.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRCuore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRCuore.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRCuore.Location = New System.Drawing.Point(16, 132)
        Me.txtRCuore.MaxLength = 0
        Me.txtRCuore.Name = "txtRCuore"
        Me.txtRCuore.ReadOnly = True
        Me.txtRCuore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRCuore.Size = New System.Drawing.Size(217, 22)
        Me.txtRCuore.TabIndex = 74
        Me.txtRCuore.TabStop = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(224, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(19, 19)
        Me.Label14.TabIndex = 87
        Me.Label14.Text = "%"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(5, 28)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(178, 13)
        Me.Label13.TabIndex = 86
        Me.Label13.Text = "Rischio assoluto a 10 anni"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(8, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(217, 17)
        Me.Label12.TabIndex = 85
        Me.Label12.Text = "Proiezione del rischio all'età di anni:"
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(17, 99)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(25, 17)
        Me.Label11.TabIndex = 84
        Me.Label11.Text = "50"
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(88, 99)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(26, 17)
        Me.Label10.TabIndex = 83
        Me.Label10.Text = "60"
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(160, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(26, 17)
        Me.Label9.TabIndex = 82
        Me.Label9.Text = "70"
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(17, 17)
        Me.Label8.TabIndex = 81
        Me.Label8.Text = "+"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(64, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(137, 17)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "% rispetto alla norma"
        Me.Label4.UseCompatibleTextRendering = True
        '
        'cmdIntesta
        '
        Me.cmdIntesta.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIntesta.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIntesta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIntesta.Location = New System.Drawing.Point(472, 504)
        Me.cmdIntesta.Name = "cmdIntesta"
        Me.cmdIntesta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIntesta.Size = New System.Drawing.Size(97, 25)
        Me.cmdIntesta.TabIndex = 30
        Me.cmdIntesta.Text = "Intestazione"
        Me.cmdIntesta.UseVisualStyleBackColor = False
        '
        'cmdStampa
        '
        Me.cmdStampa.BackColor = System.Drawing.SystemColors.Control
        Me.cmdStampa.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStampa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStampa.Location = New System.Drawing.Point(576, 504)
        Me.cmdStampa.Name = "cmdStampa"
        Me.cmdStampa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStampa.Size = New System.Drawing.Size(129, 25)
        Me.cmdStampa.TabIndex = 31
        Me.cmdStampa.Text = "Stampa Referto"
        Me.cmdStampa.UseVisualStyleBackColor = False
        '
        'frmObiettivi
        '
        Me.frmObiettivi.BackColor = System.Drawing.SystemColors.Control
        Me.frmObiettivi.Controls.Add(Me.txtObiettivi)
        Me.frmObiettivi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmObiettivi.ForeColor = System.Drawing.Color.Blue
        Me.frmObiettivi.Location = New System.Drawing.Point(472, 164)
        Me.frmObiettivi.Name = "frmObiettivi"
        Me.frmObiettivi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmObiettivi.Size = New System.Drawing.Size(233, 189)
        Me.frmObiettivi.TabIndex = 62
        Me.frmObiettivi.TabStop = False
        Me.frmObiettivi.Text = "Linee guida terapeutiche"
        '
        'txtObiettivi
        '
        Me.txtObiettivi.AcceptsReturn = True
        Me.txtObiettivi.BackColor = System.Drawing.SystemColors.Window
        Me.txtObiettivi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtObiettivi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObiettivi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtObiettivi.Location = New System.Drawing.Point(8, 16)
        Me.txtObiettivi.MaxLength = 0
        Me.txtObiettivi.Multiline = True
        Me.txtObiettivi.Name = "txtObiettivi"
        Me.txtObiettivi.ReadOnly = True
        Me.txtObiettivi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtObiettivi.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObiettivi.Size = New System.Drawing.Size(217, 165)
        Me.txtObiettivi.TabIndex = 64
        Me.txtObiettivi.TabStop = False
        '
        'frmValutazione
        '
        Me.frmValutazione.BackColor = System.Drawing.SystemColors.Control
        Me.frmValutazione.Controls.Add(Me.txtValutazione)
        Me.frmValutazione.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmValutazione.ForeColor = System.Drawing.Color.Blue
        Me.frmValutazione.Location = New System.Drawing.Point(472, 0)
        Me.frmValutazione.Name = "frmValutazione"
        Me.frmValutazione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmValutazione.Size = New System.Drawing.Size(233, 161)
        Me.frmValutazione.TabIndex = 61
        Me.frmValutazione.TabStop = False
        Me.frmValutazione.Text = "Valutazione globale del rischio"
        '
        'txtValutazione
        '
        Me.txtValutazione.AcceptsReturn = True
        Me.txtValutazione.BackColor = System.Drawing.SystemColors.Window
        Me.txtValutazione.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtValutazione.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValutazione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtValutazione.Location = New System.Drawing.Point(8, 16)
        Me.txtValutazione.MaxLength = 0
        Me.txtValutazione.Multiline = True
        Me.txtValutazione.Name = "txtValutazione"
        Me.txtValutazione.ReadOnly = True
        Me.txtValutazione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtValutazione.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtValutazione.Size = New System.Drawing.Size(217, 137)
        Me.txtValutazione.TabIndex = 63
        Me.txtValutazione.TabStop = False
        '
        'frmGliVita
        '
        Me.frmGliVita.BackColor = System.Drawing.SystemColors.Control
        Me.frmGliVita.Controls.Add(Me.txtGLI)
        Me.frmGliVita.Controls.Add(Me.txtVita)
        Me.frmGliVita.Controls.Add(Me.lblGLI)
        Me.frmGliVita.Controls.Add(Me.lblVita)
        Me.frmGliVita.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmGliVita.ForeColor = System.Drawing.Color.Blue
        Me.frmGliVita.Location = New System.Drawing.Point(8, 320)
        Me.frmGliVita.Name = "frmGliVita"
        Me.frmGliVita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGliVita.Size = New System.Drawing.Size(201, 49)
        Me.frmGliVita.TabIndex = 17
        Me.frmGliVita.TabStop = False
        Me.frmGliVita.Text = "Glicemia e Circ. Vita"
        '
        'lblGLI
        '
        Me.lblGLI.BackColor = System.Drawing.SystemColors.Control
        Me.lblGLI.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblGLI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGLI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblGLI.Location = New System.Drawing.Point(103, 28)
        Me.lblGLI.Name = "lblGLI"
        Me.lblGLI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGLI.Size = New System.Drawing.Size(33, 17)
        Me.lblGLI.TabIndex = 59
        Me.lblGLI.Text = "GLIC"
        Me.lblGLI.UseCompatibleTextRendering = True
        '
        'lblVita
        '
        Me.lblVita.BackColor = System.Drawing.SystemColors.Control
        Me.lblVita.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVita.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVita.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVita.Location = New System.Drawing.Point(8, 28)
        Me.lblVita.Name = "lblVita"
        Me.lblVita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVita.Size = New System.Drawing.Size(57, 17)
        Me.lblVita.TabIndex = 58
        Me.lblVita.Text = "Circ.Vita"
        Me.lblVita.UseCompatibleTextRendering = True
        '
        'txtNome
        '
        Me.txtNome.AcceptsReturn = True
        Me.txtNome.BackColor = System.Drawing.SystemColors.Window
        Me.txtNome.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNome.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNome.Location = New System.Drawing.Point(16, 24)
        Me.txtNome.MaxLength = 0
        Me.txtNome.Name = "txtNome"
        Me.txtNome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNome.Size = New System.Drawing.Size(185, 22)
        Me.txtNome.TabIndex = 2
        '
        'frmSCORE
        '
        Me.frmSCORE.BackColor = System.Drawing.SystemColors.Control
        Me.frmSCORE.Controls.Add(Me.txtRScore)
        Me.frmSCORE.Controls.Add(Me.txtRelScore)
        Me.frmSCORE.Controls.Add(Me.txt70score)
        Me.frmSCORE.Controls.Add(Me.txt60score)
        Me.frmSCORE.Controls.Add(Me.txt50score)
        Me.frmSCORE.Controls.Add(Me.txtSCORE)
        Me.frmSCORE.Controls.Add(Me.Label2)
        Me.frmSCORE.Controls.Add(Me.lblRelScore)
        Me.frmSCORE.Controls.Add(Me.lbl70score)
        Me.frmSCORE.Controls.Add(Me.lbl60score)
        Me.frmSCORE.Controls.Add(Me.lbl50score)
        Me.frmSCORE.Controls.Add(Me.Label5)
        Me.frmSCORE.Controls.Add(Me.lblSCORE)
        Me.frmSCORE.Controls.Add(Me.Label1)
        Me.frmSCORE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSCORE.ForeColor = System.Drawing.Color.Blue
        Me.frmSCORE.Location = New System.Drawing.Point(216, 188)
        Me.frmSCORE.Name = "frmSCORE"
        Me.frmSCORE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSCORE.Size = New System.Drawing.Size(249, 165)
        Me.frmSCORE.TabIndex = 300
        Me.frmSCORE.TabStop = False
        Me.frmSCORE.Text = "Rischio di mortalità (SCORE)"
        '
        'txtRScore
        '
        Me.txtRScore.AcceptsReturn = True
        Me.txtRScore.BackColor = System.Drawing.SystemColors.Window
        Me.txtRScore.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRScore.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRScore.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRScore.Location = New System.Drawing.Point(16, 128)
        Me.txtRScore.MaxLength = 0
        Me.txtRScore.Name = "txtRScore"
        Me.txtRScore.ReadOnly = True
        Me.txtRScore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRScore.Size = New System.Drawing.Size(217, 22)
        Me.txtRScore.TabIndex = 66
        Me.txtRScore.TabStop = False
        '
        'txtRelScore
        '
        Me.txtRelScore.AcceptsReturn = True
        Me.txtRelScore.BackColor = System.Drawing.SystemColors.Window
        Me.txtRelScore.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRelScore.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRelScore.ForeColor = System.Drawing.Color.Red
        Me.txtRelScore.Location = New System.Drawing.Point(24, 46)
        Me.txtRelScore.MaxLength = 0
        Me.txtRelScore.Name = "txtRelScore"
        Me.txtRelScore.ReadOnly = True
        Me.txtRelScore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRelScore.Size = New System.Drawing.Size(33, 21)
        Me.txtRelScore.TabIndex = 56
        Me.txtRelScore.TabStop = False
        Me.txtRelScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt70score
        '
        Me.txt70score.AcceptsReturn = True
        Me.txt70score.BackColor = System.Drawing.SystemColors.Window
        Me.txt70score.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt70score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt70score.ForeColor = System.Drawing.Color.Red
        Me.txt70score.Location = New System.Drawing.Point(192, 96)
        Me.txt70score.MaxLength = 0
        Me.txt70score.Name = "txt70score"
        Me.txt70score.ReadOnly = True
        Me.txt70score.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt70score.Size = New System.Drawing.Size(33, 22)
        Me.txt70score.TabIndex = 48
        Me.txt70score.TabStop = False
        Me.txt70score.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt60score
        '
        Me.txt60score.AcceptsReturn = True
        Me.txt60score.BackColor = System.Drawing.SystemColors.Window
        Me.txt60score.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt60score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt60score.ForeColor = System.Drawing.Color.Red
        Me.txt60score.Location = New System.Drawing.Point(120, 96)
        Me.txt60score.MaxLength = 0
        Me.txt60score.Name = "txt60score"
        Me.txt60score.ReadOnly = True
        Me.txt60score.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt60score.Size = New System.Drawing.Size(33, 22)
        Me.txt60score.TabIndex = 47
        Me.txt60score.TabStop = False
        Me.txt60score.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt50score
        '
        Me.txt50score.AcceptsReturn = True
        Me.txt50score.BackColor = System.Drawing.SystemColors.Window
        Me.txt50score.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt50score.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt50score.ForeColor = System.Drawing.Color.Red
        Me.txt50score.Location = New System.Drawing.Point(48, 96)
        Me.txt50score.MaxLength = 0
        Me.txt50score.Name = "txt50score"
        Me.txt50score.ReadOnly = True
        Me.txt50score.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt50score.Size = New System.Drawing.Size(33, 22)
        Me.txt50score.TabIndex = 46
        Me.txt50score.TabStop = False
        Me.txt50score.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSCORE
        '
        Me.txtSCORE.AcceptsReturn = True
        Me.txtSCORE.BackColor = System.Drawing.SystemColors.Window
        Me.txtSCORE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSCORE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSCORE.ForeColor = System.Drawing.Color.Red
        Me.txtSCORE.Location = New System.Drawing.Point(184, 21)
        Me.txtSCORE.MaxLength = 0
        Me.txtSCORE.Name = "txtSCORE"
        Me.txtSCORE.ReadOnly = True
        Me.txtSCORE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSCORE.Size = New System.Drawing.Size(34, 22)
        Me.txtSCORE.TabIndex = 31
        Me.txtSCORE.TabStop = False
        Me.txtSCORE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(64, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(137, 17)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "% rispetto alla norma"
        Me.Label2.UseCompatibleTextRendering = True
        '
        'lblRelScore
        '
        Me.lblRelScore.BackColor = System.Drawing.SystemColors.Control
        Me.lblRelScore.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRelScore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRelScore.Location = New System.Drawing.Point(8, 48)
        Me.lblRelScore.Name = "lblRelScore"
        Me.lblRelScore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRelScore.Size = New System.Drawing.Size(17, 17)
        Me.lblRelScore.TabIndex = 55
        Me.lblRelScore.Text = "+"
        '
        'lbl70score
        '
        Me.lbl70score.BackColor = System.Drawing.SystemColors.Control
        Me.lbl70score.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl70score.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl70score.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl70score.Location = New System.Drawing.Point(168, 100)
        Me.lbl70score.Name = "lbl70score"
        Me.lbl70score.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl70score.Size = New System.Drawing.Size(26, 17)
        Me.lbl70score.TabIndex = 51
        Me.lbl70score.Text = "70"
        Me.lbl70score.UseCompatibleTextRendering = True
        '
        'lbl60score
        '
        Me.lbl60score.BackColor = System.Drawing.SystemColors.Control
        Me.lbl60score.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl60score.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl60score.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl60score.Location = New System.Drawing.Point(96, 100)
        Me.lbl60score.Name = "lbl60score"
        Me.lbl60score.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl60score.Size = New System.Drawing.Size(26, 17)
        Me.lbl60score.TabIndex = 50
        Me.lbl60score.Text = "60"
        Me.lbl60score.UseCompatibleTextRendering = True
        '
        'lbl50score
        '
        Me.lbl50score.BackColor = System.Drawing.SystemColors.Control
        Me.lbl50score.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl50score.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50score.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl50score.Location = New System.Drawing.Point(24, 100)
        Me.lbl50score.Name = "lbl50score"
        Me.lbl50score.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl50score.Size = New System.Drawing.Size(25, 17)
        Me.lbl50score.TabIndex = 49
        Me.lbl50score.Text = "50"
        Me.lbl50score.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(217, 17)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Proiezione del rischio all'età di anni:"
        Me.Label5.UseCompatibleTextRendering = True
        '
        'lblSCORE
        '
        Me.lblSCORE.BackColor = System.Drawing.SystemColors.Control
        Me.lblSCORE.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSCORE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSCORE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSCORE.Location = New System.Drawing.Point(5, 24)
        Me.lblSCORE.Name = "lblSCORE"
        Me.lblSCORE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSCORE.Size = New System.Drawing.Size(178, 13)
        Me.lblSCORE.TabIndex = 33
        Me.lblSCORE.Text = "Rischio assoluto a 10 anni"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(224, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(19, 19)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "%"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'cmdInfo
        '
        Me.cmdInfo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInfo.Location = New System.Drawing.Point(160, 504)
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInfo.Size = New System.Drawing.Size(49, 25)
        Me.cmdInfo.TabIndex = 29
        Me.cmdInfo.Text = "Info"
        Me.cmdInfo.UseVisualStyleBackColor = False
        '
        'cmdAiuto
        '
        Me.cmdAiuto.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAiuto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAiuto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAiuto.Location = New System.Drawing.Point(96, 504)
        Me.cmdAiuto.Name = "cmdAiuto"
        Me.cmdAiuto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAiuto.Size = New System.Drawing.Size(57, 25)
        Me.cmdAiuto.TabIndex = 28
        Me.cmdAiuto.Text = "&Aiuto"
        Me.cmdAiuto.UseVisualStyleBackColor = False
        '
        'cmdCalcola
        '
        Me.cmdCalcola.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalcola.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcola.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcola.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcola.Location = New System.Drawing.Point(8, 504)
        Me.cmdCalcola.Name = "cmdCalcola"
        Me.cmdCalcola.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcola.Size = New System.Drawing.Size(81, 25)
        Me.cmdCalcola.TabIndex = 27
        Me.cmdCalcola.Text = "&Calcola"
        Me.cmdCalcola.UseVisualStyleBackColor = False
        '
        'frmRischio
        '
        Me.frmRischio.BackColor = System.Drawing.SystemColors.Control
        Me.frmRischio.Controls.Add(Me.txtRFram)
        Me.frmRischio.Controls.Add(Me.txtRelFram)
        Me.frmRischio.Controls.Add(Me.txt70Fram)
        Me.frmRischio.Controls.Add(Me.txt60Fram)
        Me.frmRischio.Controls.Add(Me.txt50Fram)
        Me.frmRischio.Controls.Add(Me.txtFram10)
        Me.frmRischio.Controls.Add(Me.Label7)
        Me.frmRischio.Controls.Add(Me.Label6)
        Me.frmRischio.Controls.Add(Me.lbl70Fram)
        Me.frmRischio.Controls.Add(Me.lbl60Fram)
        Me.frmRischio.Controls.Add(Me.lbl50Fram)
        Me.frmRischio.Controls.Add(Me.lblProiezFram)
        Me.frmRischio.Controls.Add(Me.lblRelFram)
        Me.frmRischio.Controls.Add(Me.lblPercent)
        Me.frmRischio.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRischio.ForeColor = System.Drawing.Color.Blue
        Me.frmRischio.Location = New System.Drawing.Point(216, 3)
        Me.frmRischio.Name = "frmRischio"
        Me.frmRischio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRischio.Size = New System.Drawing.Size(249, 178)
        Me.frmRischio.TabIndex = 200
        Me.frmRischio.TabStop = False
        Me.frmRischio.Text = "Rischio coronarico (Framingham)"
        '
        'txtRFram
        '
        Me.txtRFram.AcceptsReturn = True
        Me.txtRFram.BackColor = System.Drawing.SystemColors.Window
        Me.txtRFram.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRFram.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRFram.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRFram.Location = New System.Drawing.Point(16, 136)
        Me.txtRFram.MaxLength = 0
        Me.txtRFram.Name = "txtRFram"
        Me.txtRFram.ReadOnly = True
        Me.txtRFram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRFram.Size = New System.Drawing.Size(217, 22)
        Me.txtRFram.TabIndex = 65
        Me.txtRFram.TabStop = False
        '
        'txtRelFram
        '
        Me.txtRelFram.AcceptsReturn = True
        Me.txtRelFram.BackColor = System.Drawing.SystemColors.Window
        Me.txtRelFram.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRelFram.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRelFram.ForeColor = System.Drawing.Color.Red
        Me.txtRelFram.Location = New System.Drawing.Point(24, 54)
        Me.txtRelFram.MaxLength = 0
        Me.txtRelFram.Name = "txtRelFram"
        Me.txtRelFram.ReadOnly = True
        Me.txtRelFram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRelFram.Size = New System.Drawing.Size(34, 21)
        Me.txtRelFram.TabIndex = 54
        Me.txtRelFram.TabStop = False
        Me.txtRelFram.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt70Fram
        '
        Me.txt70Fram.AcceptsReturn = True
        Me.txt70Fram.BackColor = System.Drawing.SystemColors.Window
        Me.txt70Fram.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt70Fram.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt70Fram.ForeColor = System.Drawing.Color.Red
        Me.txt70Fram.Location = New System.Drawing.Point(192, 104)
        Me.txt70Fram.MaxLength = 0
        Me.txt70Fram.Name = "txt70Fram"
        Me.txt70Fram.ReadOnly = True
        Me.txt70Fram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt70Fram.Size = New System.Drawing.Size(33, 22)
        Me.txt70Fram.TabIndex = 41
        Me.txt70Fram.TabStop = False
        Me.txt70Fram.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt60Fram
        '
        Me.txt60Fram.AcceptsReturn = True
        Me.txt60Fram.BackColor = System.Drawing.SystemColors.Window
        Me.txt60Fram.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt60Fram.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt60Fram.ForeColor = System.Drawing.Color.Red
        Me.txt60Fram.Location = New System.Drawing.Point(120, 104)
        Me.txt60Fram.MaxLength = 0
        Me.txt60Fram.Name = "txt60Fram"
        Me.txt60Fram.ReadOnly = True
        Me.txt60Fram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt60Fram.Size = New System.Drawing.Size(33, 22)
        Me.txt60Fram.TabIndex = 40
        Me.txt60Fram.TabStop = False
        Me.txt60Fram.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt50Fram
        '
        Me.txt50Fram.AcceptsReturn = True
        Me.txt50Fram.BackColor = System.Drawing.SystemColors.Window
        Me.txt50Fram.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt50Fram.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt50Fram.ForeColor = System.Drawing.Color.Red
        Me.txt50Fram.Location = New System.Drawing.Point(48, 104)
        Me.txt50Fram.MaxLength = 0
        Me.txt50Fram.Name = "txt50Fram"
        Me.txt50Fram.ReadOnly = True
        Me.txt50Fram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt50Fram.Size = New System.Drawing.Size(33, 22)
        Me.txt50Fram.TabIndex = 39
        Me.txt50Fram.TabStop = False
        Me.txt50Fram.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFram10
        '
        Me.txtFram10.AcceptsReturn = True
        Me.txtFram10.BackColor = System.Drawing.SystemColors.Window
        Me.txtFram10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFram10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFram10.ForeColor = System.Drawing.Color.Red
        Me.txtFram10.Location = New System.Drawing.Point(184, 24)
        Me.txtFram10.MaxLength = 0
        Me.txtFram10.Name = "txtFram10"
        Me.txtFram10.ReadOnly = True
        Me.txtFram10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFram10.Size = New System.Drawing.Size(34, 22)
        Me.txtFram10.TabIndex = 26
        Me.txtFram10.TabStop = False
        Me.txtFram10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(178, 13)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Rischio assoluto a 10 anni"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(64, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(137, 17)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "% rispetto alla norma"
        Me.Label6.UseCompatibleTextRendering = True
        '
        'lbl70Fram
        '
        Me.lbl70Fram.BackColor = System.Drawing.SystemColors.Control
        Me.lbl70Fram.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl70Fram.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl70Fram.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl70Fram.Location = New System.Drawing.Point(168, 108)
        Me.lbl70Fram.Name = "lbl70Fram"
        Me.lbl70Fram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl70Fram.Size = New System.Drawing.Size(18, 17)
        Me.lbl70Fram.TabIndex = 44
        Me.lbl70Fram.Text = "70"
        Me.lbl70Fram.UseCompatibleTextRendering = True
        '
        'lbl60Fram
        '
        Me.lbl60Fram.BackColor = System.Drawing.SystemColors.Control
        Me.lbl60Fram.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl60Fram.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl60Fram.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl60Fram.Location = New System.Drawing.Point(97, 108)
        Me.lbl60Fram.Name = "lbl60Fram"
        Me.lbl60Fram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl60Fram.Size = New System.Drawing.Size(25, 17)
        Me.lbl60Fram.TabIndex = 43
        Me.lbl60Fram.Text = "60"
        Me.lbl60Fram.UseCompatibleTextRendering = True
        '
        'lbl50Fram
        '
        Me.lbl50Fram.BackColor = System.Drawing.SystemColors.Control
        Me.lbl50Fram.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl50Fram.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50Fram.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl50Fram.Location = New System.Drawing.Point(24, 108)
        Me.lbl50Fram.Name = "lbl50Fram"
        Me.lbl50Fram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl50Fram.Size = New System.Drawing.Size(18, 17)
        Me.lbl50Fram.TabIndex = 42
        Me.lbl50Fram.Text = "50"
        Me.lbl50Fram.UseCompatibleTextRendering = True
        '
        'lblProiezFram
        '
        Me.lblProiezFram.BackColor = System.Drawing.SystemColors.Control
        Me.lblProiezFram.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProiezFram.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProiezFram.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProiezFram.Location = New System.Drawing.Point(8, 80)
        Me.lblProiezFram.Name = "lblProiezFram"
        Me.lblProiezFram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProiezFram.Size = New System.Drawing.Size(225, 17)
        Me.lblProiezFram.TabIndex = 38
        Me.lblProiezFram.Text = "Proiezione del rischio all'età di anni:"
        Me.lblProiezFram.UseCompatibleTextRendering = True
        '
        'lblRelFram
        '
        Me.lblRelFram.BackColor = System.Drawing.SystemColors.Control
        Me.lblRelFram.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRelFram.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRelFram.Location = New System.Drawing.Point(8, 56)
        Me.lblRelFram.Name = "lblRelFram"
        Me.lblRelFram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRelFram.Size = New System.Drawing.Size(17, 17)
        Me.lblRelFram.TabIndex = 37
        Me.lblRelFram.Text = "+"
        '
        'lblPercent
        '
        Me.lblPercent.BackColor = System.Drawing.SystemColors.Control
        Me.lblPercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPercent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPercent.Location = New System.Drawing.Point(224, 32)
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPercent.Size = New System.Drawing.Size(17, 17)
        Me.lblPercent.TabIndex = 29
        Me.lblPercent.Text = "%"
        Me.lblPercent.UseCompatibleTextRendering = True
        '
        'frmAnamnesi
        '
        Me.frmAnamnesi.BackColor = System.Drawing.SystemColors.Control
        Me.frmAnamnesi.Controls.Add(Me.chkDO)
        Me.frmAnamnesi.Controls.Add(Me.chkTer)
        Me.frmAnamnesi.Controls.Add(Me.chkAlb)
        Me.frmAnamnesi.Controls.Add(Me.chkIVS)
        Me.frmAnamnesi.Controls.Add(Me.chkPlacche)
        Me.frmAnamnesi.Controls.Add(Me.chkFumo)
        Me.frmAnamnesi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAnamnesi.ForeColor = System.Drawing.Color.Blue
        Me.frmAnamnesi.Location = New System.Drawing.Point(8, 372)
        Me.frmAnamnesi.Name = "frmAnamnesi"
        Me.frmAnamnesi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAnamnesi.Size = New System.Drawing.Size(202, 129)
        Me.frmAnamnesi.TabIndex = 20
        Me.frmAnamnesi.TabStop = False
        Me.frmAnamnesi.Text = "Anamnesi"
        '
        'chkDO
        '
        Me.chkDO.BackColor = System.Drawing.SystemColors.Control
        Me.chkDO.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDO.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDO.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDO.Location = New System.Drawing.Point(8, 84)
        Me.chkDO.Name = "chkDO"
        Me.chkDO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDO.Size = New System.Drawing.Size(168, 33)
        Me.chkDO.TabIndex = 26
        Me.chkDO.Text = "Coronaropatia docum. o pregresso IMA o Ictus"
        Me.chkDO.UseCompatibleTextRendering = True
        Me.chkDO.UseVisualStyleBackColor = False
        '
        'frmLipidi
        '
        Me.frmLipidi.BackColor = System.Drawing.SystemColors.Control
        Me.frmLipidi.Controls.Add(Me.txtHDL)
        Me.frmLipidi.Controls.Add(Me.txtTrig)
        Me.frmLipidi.Controls.Add(Me.txtCol)
        Me.frmLipidi.Controls.Add(Me.lblLDLr)
        Me.frmLipidi.Controls.Add(Me.lblCol)
        Me.frmLipidi.Controls.Add(Me.lblTrig)
        Me.frmLipidi.Controls.Add(Me.lblLDL)
        Me.frmLipidi.Controls.Add(Me.lblHDL)
        Me.frmLipidi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLipidi.ForeColor = System.Drawing.Color.Blue
        Me.frmLipidi.Location = New System.Drawing.Point(8, 232)
        Me.frmLipidi.Name = "frmLipidi"
        Me.frmLipidi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLipidi.Size = New System.Drawing.Size(202, 85)
        Me.frmLipidi.TabIndex = 13
        Me.frmLipidi.TabStop = False
        Me.frmLipidi.Text = "Assetto lipidico"
        '
        'lblLDLr
        '
        Me.lblLDLr.BackColor = System.Drawing.SystemColors.Control
        Me.lblLDLr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLDLr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLDLr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLDLr.Location = New System.Drawing.Point(136, 57)
        Me.lblLDLr.Name = "lblLDLr"
        Me.lblLDLr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLDLr.Size = New System.Drawing.Size(33, 20)
        Me.lblLDLr.TabIndex = 28
        '
        'lblCol
        '
        Me.lblCol.BackColor = System.Drawing.SystemColors.Control
        Me.lblCol.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCol.Location = New System.Drawing.Point(12, 31)
        Me.lblCol.Name = "lblCol"
        Me.lblCol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCol.Size = New System.Drawing.Size(30, 18)
        Me.lblCol.TabIndex = 27
        Me.lblCol.Text = "COL"
        Me.lblCol.UseCompatibleTextRendering = True
        '
        'lblTrig
        '
        Me.lblTrig.BackColor = System.Drawing.SystemColors.Control
        Me.lblTrig.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTrig.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrig.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTrig.Location = New System.Drawing.Point(92, 31)
        Me.lblTrig.Name = "lblTrig"
        Me.lblTrig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTrig.Size = New System.Drawing.Size(38, 13)
        Me.lblTrig.TabIndex = 23
        Me.lblTrig.Text = "TRI"
        Me.lblTrig.UseCompatibleTextRendering = True
        '
        'lblLDL
        '
        Me.lblLDL.BackColor = System.Drawing.SystemColors.Control
        Me.lblLDL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLDL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLDL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLDL.Location = New System.Drawing.Point(92, 61)
        Me.lblLDL.Name = "lblLDL"
        Me.lblLDL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLDL.Size = New System.Drawing.Size(38, 13)
        Me.lblLDL.TabIndex = 22
        Me.lblLDL.Text = "LDL"
        Me.lblLDL.UseCompatibleTextRendering = True
        '
        'lblHDL
        '
        Me.lblHDL.BackColor = System.Drawing.SystemColors.Control
        Me.lblHDL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHDL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHDL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHDL.Location = New System.Drawing.Point(12, 61)
        Me.lblHDL.Name = "lblHDL"
        Me.lblHDL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHDL.Size = New System.Drawing.Size(30, 13)
        Me.lblHDL.TabIndex = 21
        Me.lblHDL.Text = "HDL"
        Me.lblHDL.UseCompatibleTextRendering = True
        '
        'frmSex
        '
        Me.frmSex.BackColor = System.Drawing.SystemColors.Control
        Me.frmSex.Controls.Add(Me.obF)
        Me.frmSex.Controls.Add(Me.obM)
        Me.frmSex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSex.ForeColor = System.Drawing.Color.Blue
        Me.frmSex.Location = New System.Drawing.Point(8, 128)
        Me.frmSex.Name = "frmSex"
        Me.frmSex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSex.Size = New System.Drawing.Size(105, 45)
        Me.frmSex.TabIndex = 6
        Me.frmSex.TabStop = False
        Me.frmSex.Text = "Sesso"
        '
        'obF
        '
        Me.obF.BackColor = System.Drawing.SystemColors.Control
        Me.obF.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.obF.Cursor = System.Windows.Forms.Cursors.Default
        Me.obF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.obF.Location = New System.Drawing.Point(52, 20)
        Me.obF.Name = "obF"
        Me.obF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.obF.Size = New System.Drawing.Size(33, 17)
        Me.obF.TabIndex = 8
        Me.obF.Text = "F"
        Me.obF.UseCompatibleTextRendering = True
        Me.obF.UseVisualStyleBackColor = False
        '
        'obM
        '
        Me.obM.BackColor = System.Drawing.SystemColors.Control
        Me.obM.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.obM.Checked = True
        Me.obM.Cursor = System.Windows.Forms.Cursors.Default
        Me.obM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.obM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.obM.Location = New System.Drawing.Point(8, 20)
        Me.obM.Name = "obM"
        Me.obM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.obM.Size = New System.Drawing.Size(33, 17)
        Me.obM.TabIndex = 7
        Me.obM.TabStop = True
        Me.obM.Text = "M"
        Me.obM.UseCompatibleTextRendering = True
        Me.obM.UseVisualStyleBackColor = False
        '
        'frmPA
        '
        Me.frmPA.BackColor = System.Drawing.SystemColors.Control
        Me.frmPA.Controls.Add(Me.txtPAD)
        Me.frmPA.Controls.Add(Me.lblDiastolica)
        Me.frmPA.Controls.Add(Me.lblSistolica)
        Me.frmPA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPA.ForeColor = System.Drawing.Color.Blue
        Me.frmPA.Location = New System.Drawing.Point(8, 176)
        Me.frmPA.Name = "frmPA"
        Me.frmPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPA.Size = New System.Drawing.Size(201, 53)
        Me.frmPA.TabIndex = 10
        Me.frmPA.TabStop = False
        Me.frmPA.Text = "Pressione Arteriosa"
        '
        'lblDiastolica
        '
        Me.lblDiastolica.BackColor = System.Drawing.SystemColors.Control
        Me.lblDiastolica.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDiastolica.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiastolica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDiastolica.Location = New System.Drawing.Point(104, 28)
        Me.lblDiastolica.Name = "lblDiastolica"
        Me.lblDiastolica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDiastolica.Size = New System.Drawing.Size(34, 17)
        Me.lblDiastolica.TabIndex = 36
        Me.lblDiastolica.Text = "Diast"
        Me.lblDiastolica.UseCompatibleTextRendering = True
        '
        'lblSistolica
        '
        Me.lblSistolica.BackColor = System.Drawing.SystemColors.Control
        Me.lblSistolica.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSistolica.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSistolica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSistolica.Location = New System.Drawing.Point(4, 28)
        Me.lblSistolica.Name = "lblSistolica"
        Me.lblSistolica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSistolica.Size = New System.Drawing.Size(57, 17)
        Me.lblSistolica.TabIndex = 35
        Me.lblSistolica.Text = "Sistolica"
        Me.lblSistolica.UseCompatibleTextRendering = True
        '
        'frmNome
        '
        Me.frmNome.BackColor = System.Drawing.SystemColors.Control
        Me.frmNome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmNome.ForeColor = System.Drawing.Color.Blue
        Me.frmNome.Location = New System.Drawing.Point(8, 0)
        Me.frmNome.Name = "frmNome"
        Me.frmNome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmNome.Size = New System.Drawing.Size(201, 61)
        Me.frmNome.TabIndex = 1
        Me.frmNome.TabStop = False
        Me.frmNome.Text = "Nome Paziente"
        '
        'frmEta
        '
        Me.frmEta.BackColor = System.Drawing.SystemColors.Control
        Me.frmEta.Controls.Add(Me.lblEta)
        Me.frmEta.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmEta.ForeColor = System.Drawing.Color.Blue
        Me.frmEta.Location = New System.Drawing.Point(120, 128)
        Me.frmEta.Name = "frmEta"
        Me.frmEta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmEta.Size = New System.Drawing.Size(89, 45)
        Me.frmEta.TabIndex = 500
        Me.frmEta.TabStop = False
        Me.frmEta.Text = "Età"
        '
        'lblEta
        '
        Me.lblEta.BackColor = System.Drawing.SystemColors.Control
        Me.lblEta.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEta.Location = New System.Drawing.Point(12, 20)
        Me.lblEta.Name = "lblEta"
        Me.lblEta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEta.Size = New System.Drawing.Size(25, 17)
        Me.lblEta.TabIndex = 60
        Me.lblEta.Text = "Età"
        Me.lblEta.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(116, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(1, 1)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Label3"
        '
        'CVDhelp
        '
        Me.CVDhelp.HelpNamespace = System.Windows.Forms.Application.StartupPath & "\Help\CVDRisk.chm"
        '
        'frmChdRisk
        '
        Me.AcceptButton = Me.cmdCalcola
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(710, 535)
        Me.Controls.Add(Me.frmControllo)
        Me.Controls.Add(Me.frmNota13)
        Me.Controls.Add(Me.frmCUORE)
        Me.Controls.Add(Me.cmdIntesta)
        Me.Controls.Add(Me.cmdStampa)
        Me.Controls.Add(Me.frmObiettivi)
        Me.Controls.Add(Me.frmValutazione)
        Me.Controls.Add(Me.frmGliVita)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.frmSCORE)
        Me.Controls.Add(Me.cmdInfo)
        Me.Controls.Add(Me.cmdAiuto)
        Me.Controls.Add(Me.cmdCalcola)
        Me.Controls.Add(Me.txtPAS)
        Me.Controls.Add(Me.txtEta)
        Me.Controls.Add(Me.frmRischio)
        Me.Controls.Add(Me.frmAnamnesi)
        Me.Controls.Add(Me.frmLipidi)
        Me.Controls.Add(Me.frmSex)
        Me.Controls.Add(Me.frmPA)
        Me.Controls.Add(Me.frmNome)
        Me.Controls.Add(Me.frmEta)
        Me.Controls.Add(Me.Label3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CVDhelp.SetHelpKeyword(Me, "indice")
        Me.CVDhelp.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Index)
        Me.CVDhelp.SetHelpString(Me, "indice")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(36, 51)
        Me.Name = "frmChdRisk"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CVDhelp.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Calcolatore del Rischio Cardiovascolare Globale (Framingham - SCORE - CUORE)"
        Me.frmControllo.ResumeLayout(False)
        Me.frmNota13.ResumeLayout(False)
        Me.frmNota13.PerformLayout()
        Me.frmCUORE.ResumeLayout(False)
        Me.frmCUORE.PerformLayout()
        Me.frmObiettivi.ResumeLayout(False)
        Me.frmObiettivi.PerformLayout()
        Me.frmValutazione.ResumeLayout(False)
        Me.frmValutazione.PerformLayout()
        Me.frmGliVita.ResumeLayout(False)
        Me.frmGliVita.PerformLayout()
        Me.frmSCORE.ResumeLayout(False)
        Me.frmSCORE.PerformLayout()
        Me.frmRischio.ResumeLayout(False)
        Me.frmRischio.PerformLayout()
        Me.frmAnamnesi.ResumeLayout(False)
        Me.frmLipidi.ResumeLayout(False)
        Me.frmLipidi.PerformLayout()
        Me.frmSex.ResumeLayout(False)
        Me.frmPA.ResumeLayout(False)
        Me.frmPA.PerformLayout()
        Me.frmEta.ResumeLayout(False)
        CType(Me.optTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
