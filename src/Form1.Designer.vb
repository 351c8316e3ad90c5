Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnMasterReset = New System.Windows.Forms.Button()
        Me.lblSlow1 = New System.Windows.Forms.Label()
        Me.lblSlowFire2 = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.gbNMC = New System.Windows.Forms.GroupBox()
        Me.lblP100Slow2 = New System.Windows.Forms.Label()
        Me.pbP100Slow2 = New System.Windows.Forms.PictureBox()
        Me.pbNMCSF = New System.Windows.Forms.PictureBox()
        Me.pbNMCRA = New System.Windows.Forms.PictureBox()
        Me.pbNMCR2 = New System.Windows.Forms.PictureBox()
        Me.pbNMCR1 = New System.Windows.Forms.PictureBox()
        Me.pbNMCTA = New System.Windows.Forms.PictureBox()
        Me.pbNMCT2 = New System.Windows.Forms.PictureBox()
        Me.pbNMCT1 = New System.Windows.Forms.PictureBox()
        Me.cbNMCRapidAlibi = New System.Windows.Forms.CheckBox()
        Me.cbNMCTimedAlibi = New System.Windows.Forms.CheckBox()
        Me.lblNMCAlibi = New System.Windows.Forms.Label()
        Me.lblNMCString2 = New System.Windows.Forms.Label()
        Me.lblNMCString1 = New System.Windows.Forms.Label()
        Me.lblNMCRapidFire = New System.Windows.Forms.Label()
        Me.lblNMCTimedFire = New System.Windows.Forms.Label()
        Me.lblNMCSlowFire = New System.Windows.Forms.Label()
        Me.btnPause = New System.Windows.Forms.Button()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.btnGoTo = New System.Windows.Forms.Button()
        Me.gbTimedFire = New System.Windows.Forms.GroupBox()
        Me.lblTFT2 = New System.Windows.Forms.Label()
        Me.pbTFT2A = New System.Windows.Forms.PictureBox()
        Me.pbTFS4 = New System.Windows.Forms.PictureBox()
        Me.pbTFS3 = New System.Windows.Forms.PictureBox()
        Me.pbTFT1A = New System.Windows.Forms.PictureBox()
        Me.pbTFS2 = New System.Windows.Forms.PictureBox()
        Me.pbTFS1 = New System.Windows.Forms.PictureBox()
        Me.cbTimed2Alibi = New System.Windows.Forms.CheckBox()
        Me.cbTimed1Alibi = New System.Windows.Forms.CheckBox()
        Me.lblTFT1 = New System.Windows.Forms.Label()
        Me.gbRapidFire = New System.Windows.Forms.GroupBox()
        Me.lblRFT2 = New System.Windows.Forms.Label()
        Me.pbRFT2A = New System.Windows.Forms.PictureBox()
        Me.pbRFS4 = New System.Windows.Forms.PictureBox()
        Me.pbRFS3 = New System.Windows.Forms.PictureBox()
        Me.pbRFT1A = New System.Windows.Forms.PictureBox()
        Me.pbRFS2 = New System.Windows.Forms.PictureBox()
        Me.pbRFS1 = New System.Windows.Forms.PictureBox()
        Me.cbRapid2Alibi = New System.Windows.Forms.CheckBox()
        Me.cbRapid1Alibi = New System.Windows.Forms.CheckBox()
        Me.lblRFT1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuMode = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNMC = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu900 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuIntCFPistolMatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIntStdPistolMatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIntRapidFireMatch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuZombie = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuManual = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHornOn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmRZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmNRZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu50yardTurn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu10MinSlowFire = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu5Minx2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu5MinSlowFire = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExtendOneHalf = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExtendOne = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFastPrep = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsStatus = New System.Windows.Forms.ToolStripTextBox()
        Me.mnuSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmERCRim = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmERCCF = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmASC900 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmZombie = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCOMPort = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnFace = New System.Windows.Forms.Button()
        Me.btnEdge = New System.Windows.Forms.Button()
        Me.btnDoneEarly = New System.Windows.Forms.Button()
        Me.pbDone = New System.Windows.Forms.PictureBox()
        Me.pbSF2 = New System.Windows.Forms.PictureBox()
        Me.pbSF1 = New System.Windows.Forms.PictureBox()
        Me.btnPrep = New System.Windows.Forms.Button()
        Me.btnSkipPrep = New System.Windows.Forms.Button()
        Me.pnlTime = New System.Windows.Forms.Panel()
        Me.lblRemainingTime = New System.Windows.Forms.Label()
        Me.gbIntCFMatch = New System.Windows.Forms.GroupBox()
        Me.cbScream = New System.Windows.Forms.CheckBox()
        Me.pbDuelloAlibi = New System.Windows.Forms.PictureBox()
        Me.cbDuelloAlibi = New System.Windows.Forms.CheckBox()
        Me.pbB37 = New System.Windows.Forms.PictureBox()
        Me.rbICFRapidFire = New System.Windows.Forms.RadioButton()
        Me.rbICFPrecision = New System.Windows.Forms.RadioButton()
        Me.lblIPCS6 = New System.Windows.Forms.Label()
        Me.lblIPCS5 = New System.Windows.Forms.Label()
        Me.lblIPCS4 = New System.Windows.Forms.Label()
        Me.lblIPCS3 = New System.Windows.Forms.Label()
        Me.lblIPCS2 = New System.Windows.Forms.Label()
        Me.lblIPCS1 = New System.Windows.Forms.Label()
        Me.pbIPCS6 = New System.Windows.Forms.PictureBox()
        Me.pbIPCS5 = New System.Windows.Forms.PictureBox()
        Me.pbIPCS4 = New System.Windows.Forms.PictureBox()
        Me.lblIPCForRecord = New System.Windows.Forms.Label()
        Me.pbIPCS3 = New System.Windows.Forms.PictureBox()
        Me.pbIPCS2 = New System.Windows.Forms.PictureBox()
        Me.pbIPCS1 = New System.Windows.Forms.PictureBox()
        Me.lblSighters = New System.Windows.Forms.Label()
        Me.pbIPCSighters = New System.Windows.Forms.PictureBox()
        Me.gbIntlStdPistol = New System.Windows.Forms.GroupBox()
        Me.cbISP_RA = New System.Windows.Forms.CheckBox()
        Me.cbISP_TA = New System.Windows.Forms.CheckBox()
        Me.cbISP_SA = New System.Windows.Forms.CheckBox()
        Me.lblISP_Alibi = New System.Windows.Forms.Label()
        Me.pbISP_RA = New System.Windows.Forms.PictureBox()
        Me.pbISP_TA = New System.Windows.Forms.PictureBox()
        Me.pbISP_SA = New System.Windows.Forms.PictureBox()
        Me.pbISP_Sighter = New System.Windows.Forms.PictureBox()
        Me.lblISP_Sighter = New System.Windows.Forms.Label()
        Me.lblISP_S4 = New System.Windows.Forms.Label()
        Me.lblISP_S3 = New System.Windows.Forms.Label()
        Me.lblISP_S2 = New System.Windows.Forms.Label()
        Me.lblISP_S1 = New System.Windows.Forms.Label()
        Me.pbISP_R4 = New System.Windows.Forms.PictureBox()
        Me.pbISP_R3 = New System.Windows.Forms.PictureBox()
        Me.pbISP_R2 = New System.Windows.Forms.PictureBox()
        Me.pbISP_R1 = New System.Windows.Forms.PictureBox()
        Me.pbISP_T4 = New System.Windows.Forms.PictureBox()
        Me.pbISP_T3 = New System.Windows.Forms.PictureBox()
        Me.pbISP_T2 = New System.Windows.Forms.PictureBox()
        Me.pbISP_T1 = New System.Windows.Forms.PictureBox()
        Me.pbISP_S4 = New System.Windows.Forms.PictureBox()
        Me.pbISP_S3 = New System.Windows.Forms.PictureBox()
        Me.pbISP_S2 = New System.Windows.Forms.PictureBox()
        Me.pbISP_S1 = New System.Windows.Forms.PictureBox()
        Me.lblISPRapid = New System.Windows.Forms.Label()
        Me.lblISPTimed = New System.Windows.Forms.Label()
        Me.lblISPSlow = New System.Windows.Forms.Label()
        Me.gbIntRapidFire = New System.Windows.Forms.GroupBox()
        Me.cbIRFM_4sAlibi = New System.Windows.Forms.CheckBox()
        Me.cbIRFM_6sAlibi = New System.Windows.Forms.CheckBox()
        Me.cbIRFM_8sAlibi = New System.Windows.Forms.CheckBox()
        Me.pbIRFM_4SA = New System.Windows.Forms.PictureBox()
        Me.pbIRFM_6SA = New System.Windows.Forms.PictureBox()
        Me.pbIRFM_8SA = New System.Windows.Forms.PictureBox()
        Me.pbIRFM_4S2 = New System.Windows.Forms.PictureBox()
        Me.pbIRFM_4S1 = New System.Windows.Forms.PictureBox()
        Me.pbIRFM_6S2 = New System.Windows.Forms.PictureBox()
        Me.pbIRFM_6S1 = New System.Windows.Forms.PictureBox()
        Me.pbIRFM_8S2 = New System.Windows.Forms.PictureBox()
        Me.pbIRFM_8S1 = New System.Windows.Forms.PictureBox()
        Me.pbIRFM_8SS = New System.Windows.Forms.PictureBox()
        Me.lblIRFM_Sighters = New System.Windows.Forms.Label()
        Me.lblIRFM_4seconds = New System.Windows.Forms.Label()
        Me.lblIRFM_6seconds = New System.Windows.Forms.Label()
        Me.lblIRFM_8seconds = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pbSF1b = New System.Windows.Forms.PictureBox()
        Me.pbSF2b = New System.Windows.Forms.PictureBox()
        Me.gbNMC.SuspendLayout()
        CType(Me.pbP100Slow2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNMCSF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNMCRA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNMCR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNMCR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNMCTA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNMCT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbNMCT1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTimedFire.SuspendLayout()
        CType(Me.pbTFT2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTFS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTFS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTFT1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTFS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTFS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbRapidFire.SuspendLayout()
        CType(Me.pbRFT2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRFS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRFS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRFT1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRFS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbRFS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pbDone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTime.SuspendLayout()
        Me.gbIntCFMatch.SuspendLayout()
        CType(Me.pbDuelloAlibi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbB37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIPCS6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIPCS5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIPCS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIPCS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIPCS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIPCS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIPCSighters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbIntlStdPistol.SuspendLayout()
        CType(Me.pbISP_RA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_TA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_SA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_Sighter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_R4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_R3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_R2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_R1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_T4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_T3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_T2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_T1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_S4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_S3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbISP_S1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbIntRapidFire.SuspendLayout()
        CType(Me.pbIRFM_4SA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIRFM_6SA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIRFM_8SA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIRFM_4S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIRFM_4S1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIRFM_6S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIRFM_6S1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIRFM_8S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIRFM_8S1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIRFM_8SS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSF1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSF2b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnMasterReset
        '
        Me.btnMasterReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterReset.Location = New System.Drawing.Point(94, 872)
        Me.btnMasterReset.Name = "btnMasterReset"
        Me.btnMasterReset.Size = New System.Drawing.Size(154, 40)
        Me.btnMasterReset.TabIndex = 0
        Me.btnMasterReset.Text = "Reset 900"
        Me.btnMasterReset.UseVisualStyleBackColor = True
        '
        'lblSlow1
        '
        Me.lblSlow1.AutoSize = True
        Me.lblSlow1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlow1.Location = New System.Drawing.Point(64, 38)
        Me.lblSlow1.Name = "lblSlow1"
        Me.lblSlow1.Size = New System.Drawing.Size(130, 25)
        Me.lblSlow1.TabIndex = 1
        Me.lblSlow1.Text = "Slow Fire 1"
        '
        'lblSlowFire2
        '
        Me.lblSlowFire2.AutoSize = True
        Me.lblSlowFire2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlowFire2.Location = New System.Drawing.Point(64, 116)
        Me.lblSlowFire2.Name = "lblSlowFire2"
        Me.lblSlowFire2.Size = New System.Drawing.Size(130, 25)
        Me.lblSlowFire2.TabIndex = 2
        Me.lblSlowFire2.Text = "Slow Fire 2"
        '
        'gbNMC
        '
        Me.gbNMC.Controls.Add(Me.lblP100Slow2)
        Me.gbNMC.Controls.Add(Me.pbP100Slow2)
        Me.gbNMC.Controls.Add(Me.pbNMCSF)
        Me.gbNMC.Controls.Add(Me.pbNMCRA)
        Me.gbNMC.Controls.Add(Me.pbNMCR2)
        Me.gbNMC.Controls.Add(Me.pbNMCR1)
        Me.gbNMC.Controls.Add(Me.pbNMCTA)
        Me.gbNMC.Controls.Add(Me.pbNMCT2)
        Me.gbNMC.Controls.Add(Me.pbNMCT1)
        Me.gbNMC.Controls.Add(Me.cbNMCRapidAlibi)
        Me.gbNMC.Controls.Add(Me.cbNMCTimedAlibi)
        Me.gbNMC.Controls.Add(Me.lblNMCAlibi)
        Me.gbNMC.Controls.Add(Me.lblNMCString2)
        Me.gbNMC.Controls.Add(Me.lblNMCString1)
        Me.gbNMC.Controls.Add(Me.lblNMCRapidFire)
        Me.gbNMC.Controls.Add(Me.lblNMCTimedFire)
        Me.gbNMC.Controls.Add(Me.lblNMCSlowFire)
        Me.gbNMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbNMC.Location = New System.Drawing.Point(94, 195)
        Me.gbNMC.Name = "gbNMC"
        Me.gbNMC.Size = New System.Drawing.Size(827, 273)
        Me.gbNMC.TabIndex = 3
        Me.gbNMC.TabStop = False
        Me.gbNMC.Text = "National Match Course"
        '
        'lblP100Slow2
        '
        Me.lblP100Slow2.AutoSize = True
        Me.lblP100Slow2.Location = New System.Drawing.Point(ZOMBIEONE, 48)
        Me.lblP100Slow2.Name = "lblP100Slow2"
        Me.lblP100Slow2.Size = New System.Drawing.Size(130, 25)
        Me.lblP100Slow2.TabIndex = 16
        Me.lblP100Slow2.Text = "Slow Fire 2"
        '
        'pbP100Slow2
        '
        Me.pbP100Slow2.Image = My.Resources.Resources.YellowBall1
        Me.pbP100Slow2.Location = New System.Drawing.Point(558, 30)
        Me.pbP100Slow2.Name = "pbP100Slow2"
        Me.pbP100Slow2.Size = New System.Drawing.Size(57, 57)
        Me.pbP100Slow2.TabIndex = NMRF1
        Me.pbP100Slow2.TabStop = False
        Me.pbP100Slow2.Visible = False
        '
        'pbNMCSF
        '
        Me.pbNMCSF.Image = My.Resources.Resources.YellowBall1
        Me.pbNMCSF.Location = New System.Drawing.Point(172, 30)
        Me.pbNMCSF.Name = "pbNMCSF"
        Me.pbNMCSF.Size = New System.Drawing.Size(57, 57)
        Me.pbNMCSF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbNMCSF.TabIndex = TF2A
        Me.pbNMCSF.TabStop = False
        '
        'pbNMCRA
        '
        Me.pbNMCRA.Image = My.Resources.Resources.GreyBall1
        Me.pbNMCRA.Location = New System.Drawing.Point(496, ISPTA)
        Me.pbNMCRA.Name = "pbNMCRA"
        Me.pbNMCRA.Size = New System.Drawing.Size(57, 57)
        Me.pbNMCRA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbNMCRA.TabIndex = TF1A
        Me.pbNMCRA.TabStop = False
        '
        'pbNMCR2
        '
        Me.pbNMCR2.Image = My.Resources.Resources.YellowBall1
        Me.pbNMCR2.Location = New System.Drawing.Point(374, ISPT4)
        Me.pbNMCR2.Name = "pbNMCR2"
        Me.pbNMCR2.Size = New System.Drawing.Size(57, 57)
        Me.pbNMCR2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbNMCR2.TabIndex = NMTFA
        Me.pbNMCR2.TabStop = False
        '
        'pbNMCR1
        '
        Me.pbNMCR1.Image = My.Resources.Resources.YellowBall1
        Me.pbNMCR1.Location = New System.Drawing.Point(245, ISPTA)
        Me.pbNMCR1.Name = "pbNMCR1"
        Me.pbNMCR1.Size = New System.Drawing.Size(57, 57)
        Me.pbNMCR1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbNMCR1.TabIndex = TF4
        Me.pbNMCR1.TabStop = False
        '
        'pbNMCTA
        '
        Me.pbNMCTA.Image = My.Resources.Resources.GreyBall1
        Me.pbNMCTA.Location = New System.Drawing.Point(496, 128)
        Me.pbNMCTA.Name = "pbNMCTA"
        Me.pbNMCTA.Size = New System.Drawing.Size(57, 57)
        Me.pbNMCTA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbNMCTA.TabIndex = TF3
        Me.pbNMCTA.TabStop = False
        '
        'pbNMCT2
        '
        Me.pbNMCT2.Image = My.Resources.Resources.YellowBall1
        Me.pbNMCT2.Location = New System.Drawing.Point(374, 127)
        Me.pbNMCT2.Name = "pbNMCT2"
        Me.pbNMCT2.Size = New System.Drawing.Size(57, 57)
        Me.pbNMCT2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbNMCT2.TabIndex = 9
        Me.pbNMCT2.TabStop = False
        '
        'pbNMCT1
        '
        Me.pbNMCT1.Image = My.Resources.Resources.YellowBall1
        Me.pbNMCT1.Location = New System.Drawing.Point(245, 128)
        Me.pbNMCT1.Name = "pbNMCT1"
        Me.pbNMCT1.Size = New System.Drawing.Size(57, 57)
        Me.pbNMCT1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbNMCT1.TabIndex = 8
        Me.pbNMCT1.TabStop = False
        '
        'cbNMCRapidAlibi
        '
        Me.cbNMCRapidAlibi.AutoSize = True
        Me.cbNMCRapidAlibi.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNMCRapidAlibi.Location = New System.Drawing.Point(593, 223)
        Me.cbNMCRapidAlibi.Name = "cbNMCRapidAlibi"
        Me.cbNMCRapidAlibi.Size = New System.Drawing.Size(193, 29)
        Me.cbNMCRapidAlibi.TabIndex = 7
        Me.cbNMCRapidAlibi.Text = "Rapid Fire Alibi"
        Me.cbNMCRapidAlibi.UseVisualStyleBackColor = True
        '
        'cbNMCTimedAlibi
        '
        Me.cbNMCTimedAlibi.AutoSize = True
        Me.cbNMCTimedAlibi.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbNMCTimedAlibi.Location = New System.Drawing.Point(593, 143)
        Me.cbNMCTimedAlibi.Name = "cbNMCTimedAlibi"
        Me.cbNMCTimedAlibi.Size = New System.Drawing.Size(196, 29)
        Me.cbNMCTimedAlibi.TabIndex = 6
        Me.cbNMCTimedAlibi.Text = "Timed Fire Alibi"
        Me.cbNMCTimedAlibi.UseVisualStyleBackColor = True
        '
        'lblNMCAlibi
        '
        Me.lblNMCAlibi.AutoSize = True
        Me.lblNMCAlibi.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMCAlibi.Location = New System.Drawing.Point(469, ICFPCSight)
        Me.lblNMCAlibi.Name = "lblNMCAlibi"
        Me.lblNMCAlibi.Size = New System.Drawing.Size(127, 25)
        Me.lblNMCAlibi.TabIndex = 5
        Me.lblNMCAlibi.Text = "Alibi String"
        '
        'lblNMCString2
        '
        Me.lblNMCString2.AutoSize = True
        Me.lblNMCString2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMCString2.Location = New System.Drawing.Point(356, ICFPCSight)
        Me.lblNMCString2.Name = "lblNMCString2"
        Me.lblNMCString2.Size = New System.Drawing.Size(94, 25)
        Me.lblNMCString2.TabIndex = 4
        Me.lblNMCString2.Text = "String 2"
        '
        'lblNMCString1
        '
        Me.lblNMCString1.AutoSize = True
        Me.lblNMCString1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMCString1.Location = New System.Drawing.Point(225, ICFPCSight)
        Me.lblNMCString1.Name = "lblNMCString1"
        Me.lblNMCString1.Size = New System.Drawing.Size(94, 25)
        Me.lblNMCString1.TabIndex = 3
        Me.lblNMCString1.Text = "String 1"
        '
        'lblNMCRapidFire
        '
        Me.lblNMCRapidFire.AutoSize = True
        Me.lblNMCRapidFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMCRapidFire.Location = New System.Drawing.Point(89, 224)
        Me.lblNMCRapidFire.Name = "lblNMCRapidFire"
        Me.lblNMCRapidFire.Size = New System.Drawing.Size(121, 25)
        Me.lblNMCRapidFire.TabIndex = 2
        Me.lblNMCRapidFire.Text = "Rapid Fire"
        '
        'lblNMCTimedFire
        '
        Me.lblNMCTimedFire.AutoSize = True
        Me.lblNMCTimedFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMCTimedFire.Location = New System.Drawing.Point(89, 144)
        Me.lblNMCTimedFire.Name = "lblNMCTimedFire"
        Me.lblNMCTimedFire.Size = New System.Drawing.Size(124, 25)
        Me.lblNMCTimedFire.TabIndex = 1
        Me.lblNMCTimedFire.Text = "Timed Fire"
        '
        'lblNMCSlowFire
        '
        Me.lblNMCSlowFire.AutoSize = True
        Me.lblNMCSlowFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNMCSlowFire.Location = New System.Drawing.Point(NMRF1, 48)
        Me.lblNMCSlowFire.Name = "lblNMCSlowFire"
        Me.lblNMCSlowFire.Size = New System.Drawing.Size(ICFRF3, 25)
        Me.lblNMCSlowFire.TabIndex = 0
        Me.lblNMCSlowFire.Text = "Slow Fire"
        '
        'btnPause
        '
        Me.btnPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPause.Location = New System.Drawing.Point(734, 872)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(174, 40)
        Me.btnPause.TabIndex = 4
        Me.btnPause.Text = "Pause"
        Me.btnPause.UseVisualStyleBackColor = True
        Me.btnPause.Visible = False
        '
        'btnGo
        '
        Me.btnGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo.Location = New System.Drawing.Point(589, 61)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(175, 57)
        Me.btnGo.TabIndex = 5
        Me.btnGo.Text = "GO"
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'btnGoTo
        '
        Me.btnGoTo.Location = New System.Drawing.Point(ZOMBIEEIGHT, 873)
        Me.btnGoTo.Name = "btnGoTo"
        Me.btnGoTo.Size = New System.Drawing.Size(176, 39)
        Me.btnGoTo.TabIndex = 6
        Me.btnGoTo.Text = "Go To..."
        Me.btnGoTo.UseVisualStyleBackColor = True
        '
        'gbTimedFire
        '
        Me.gbTimedFire.BackColor = System.Drawing.SystemColors.Control
        Me.gbTimedFire.Controls.Add(Me.lblTFT2)
        Me.gbTimedFire.Controls.Add(Me.pbTFT2A)
        Me.gbTimedFire.Controls.Add(Me.pbTFS4)
        Me.gbTimedFire.Controls.Add(Me.pbTFS3)
        Me.gbTimedFire.Controls.Add(Me.pbTFT1A)
        Me.gbTimedFire.Controls.Add(Me.pbTFS2)
        Me.gbTimedFire.Controls.Add(Me.pbTFS1)
        Me.gbTimedFire.Controls.Add(Me.cbTimed2Alibi)
        Me.gbTimedFire.Controls.Add(Me.cbTimed1Alibi)
        Me.gbTimedFire.Controls.Add(Me.lblTFT1)
        Me.gbTimedFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbTimedFire.Location = New System.Drawing.Point(95, 474)
        Me.gbTimedFire.Name = "gbTimedFire"
        Me.gbTimedFire.Size = New System.Drawing.Size(827, 188)
        Me.gbTimedFire.TabIndex = TF2A
        Me.gbTimedFire.TabStop = False
        Me.gbTimedFire.Text = "Timed Fire"
        '
        'lblTFT2
        '
        Me.lblTFT2.AutoSize = True
        Me.lblTFT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTFT2.Location = New System.Drawing.Point(RF4, 121)
        Me.lblTFT2.Name = "lblTFT2"
        Me.lblTFT2.Size = New System.Drawing.Size(ICFPCSight, 25)
        Me.lblTFT2.TabIndex = TF2A
        Me.lblTFT2.Text = "Target 2"
        '
        'pbTFT2A
        '
        Me.pbTFT2A.Image = My.Resources.Resources.GreyBall1
        Me.pbTFT2A.Location = New System.Drawing.Point(496, 117)
        Me.pbTFT2A.Name = "pbTFT2A"
        Me.pbTFT2A.Size = New System.Drawing.Size(57, 57)
        Me.pbTFT2A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbTFT2A.TabIndex = TF1A
        Me.pbTFT2A.TabStop = False
        '
        'pbTFS4
        '
        Me.pbTFS4.Image = My.Resources.Resources.YellowBall1
        Me.pbTFS4.Location = New System.Drawing.Point(374, 117)
        Me.pbTFS4.Name = "pbTFS4"
        Me.pbTFS4.Size = New System.Drawing.Size(57, 57)
        Me.pbTFS4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbTFS4.TabIndex = NMTFA
        Me.pbTFS4.TabStop = False
        '
        'pbTFS3
        '
        Me.pbTFS3.Image = My.Resources.Resources.YellowBall1
        Me.pbTFS3.Location = New System.Drawing.Point(245, 117)
        Me.pbTFS3.Name = "pbTFS3"
        Me.pbTFS3.Size = New System.Drawing.Size(57, 57)
        Me.pbTFS3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbTFS3.TabIndex = TF4
        Me.pbTFS3.TabStop = False
        '
        'pbTFT1A
        '
        Me.pbTFT1A.Image = My.Resources.Resources.GreyBall1
        Me.pbTFT1A.Location = New System.Drawing.Point(496, 30)
        Me.pbTFT1A.Name = "pbTFT1A"
        Me.pbTFT1A.Size = New System.Drawing.Size(57, 57)
        Me.pbTFT1A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbTFT1A.TabIndex = TF3
        Me.pbTFT1A.TabStop = False
        '
        'pbTFS2
        '
        Me.pbTFS2.Image = My.Resources.Resources.YellowBall1
        Me.pbTFS2.Location = New System.Drawing.Point(374, 30)
        Me.pbTFS2.Name = "pbTFS2"
        Me.pbTFS2.Size = New System.Drawing.Size(57, 57)
        Me.pbTFS2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbTFS2.TabIndex = 9
        Me.pbTFS2.TabStop = False
        '
        'pbTFS1
        '
        Me.pbTFS1.Image = My.Resources.Resources.YellowBall1
        Me.pbTFS1.Location = New System.Drawing.Point(245, 30)
        Me.pbTFS1.Name = "pbTFS1"
        Me.pbTFS1.Size = New System.Drawing.Size(57, 57)
        Me.pbTFS1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbTFS1.TabIndex = 8
        Me.pbTFS1.TabStop = False
        '
        'cbTimed2Alibi
        '
        Me.cbTimed2Alibi.AutoSize = True
        Me.cbTimed2Alibi.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTimed2Alibi.Location = New System.Drawing.Point(593, 120)
        Me.cbTimed2Alibi.Name = "cbTimed2Alibi"
        Me.cbTimed2Alibi.Size = New System.Drawing.Size(198, 29)
        Me.cbTimed2Alibi.TabIndex = 7
        Me.cbTimed2Alibi.Text = "2nd Target Alibi"
        Me.cbTimed2Alibi.UseVisualStyleBackColor = True
        '
        'cbTimed1Alibi
        '
        Me.cbTimed1Alibi.AutoSize = True
        Me.cbTimed1Alibi.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTimed1Alibi.Location = New System.Drawing.Point(593, 40)
        Me.cbTimed1Alibi.Name = "cbTimed1Alibi"
        Me.cbTimed1Alibi.Size = New System.Drawing.Size(191, 29)
        Me.cbTimed1Alibi.TabIndex = 6
        Me.cbTimed1Alibi.Text = "1st Target Alibi"
        Me.cbTimed1Alibi.UseVisualStyleBackColor = True
        '
        'lblTFT1
        '
        Me.lblTFT1.AutoSize = True
        Me.lblTFT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTFT1.Location = New System.Drawing.Point(RF4, 41)
        Me.lblTFT1.Name = "lblTFT1"
        Me.lblTFT1.Size = New System.Drawing.Size(ICFPCSight, 25)
        Me.lblTFT1.TabIndex = 1
        Me.lblTFT1.Text = "Target 1"
        '
        'gbRapidFire
        '
        Me.gbRapidFire.BackColor = System.Drawing.SystemColors.Control
        Me.gbRapidFire.Controls.Add(Me.lblRFT2)
        Me.gbRapidFire.Controls.Add(Me.pbRFT2A)
        Me.gbRapidFire.Controls.Add(Me.pbRFS4)
        Me.gbRapidFire.Controls.Add(Me.pbRFS3)
        Me.gbRapidFire.Controls.Add(Me.pbRFT1A)
        Me.gbRapidFire.Controls.Add(Me.pbRFS2)
        Me.gbRapidFire.Controls.Add(Me.pbRFS1)
        Me.gbRapidFire.Controls.Add(Me.cbRapid2Alibi)
        Me.gbRapidFire.Controls.Add(Me.cbRapid1Alibi)
        Me.gbRapidFire.Controls.Add(Me.lblRFT1)
        Me.gbRapidFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRapidFire.Location = New System.Drawing.Point(94, 668)
        Me.gbRapidFire.Name = "gbRapidFire"
        Me.gbRapidFire.Size = New System.Drawing.Size(827, 189)
        Me.gbRapidFire.TabIndex = NMRF1
        Me.gbRapidFire.TabStop = False
        Me.gbRapidFire.Text = "Rapid Fire"
        '
        'lblRFT2
        '
        Me.lblRFT2.AutoSize = True
        Me.lblRFT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRFT2.Location = New System.Drawing.Point(RF4, 121)
        Me.lblRFT2.Name = "lblRFT2"
        Me.lblRFT2.Size = New System.Drawing.Size(ICFPCSight, 25)
        Me.lblRFT2.TabIndex = TF2A
        Me.lblRFT2.Text = "Target 2"
        '
        'pbRFT2A
        '
        Me.pbRFT2A.Image = My.Resources.Resources.GreyBall1
        Me.pbRFT2A.Location = New System.Drawing.Point(496, 117)
        Me.pbRFT2A.Name = "pbRFT2A"
        Me.pbRFT2A.Size = New System.Drawing.Size(57, 57)
        Me.pbRFT2A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbRFT2A.TabIndex = TF1A
        Me.pbRFT2A.TabStop = False
        '
        'pbRFS4
        '
        Me.pbRFS4.Image = My.Resources.Resources.YellowBall1
        Me.pbRFS4.Location = New System.Drawing.Point(374, 117)
        Me.pbRFS4.Name = "pbRFS4"
        Me.pbRFS4.Size = New System.Drawing.Size(57, 57)
        Me.pbRFS4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbRFS4.TabIndex = NMTFA
        Me.pbRFS4.TabStop = False
        '
        'pbRFS3
        '
        Me.pbRFS3.Image = My.Resources.Resources.YellowBall1
        Me.pbRFS3.Location = New System.Drawing.Point(245, 117)
        Me.pbRFS3.Name = "pbRFS3"
        Me.pbRFS3.Size = New System.Drawing.Size(57, 57)
        Me.pbRFS3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbRFS3.TabIndex = TF4
        Me.pbRFS3.TabStop = False
        '
        'pbRFT1A
        '
        Me.pbRFT1A.Image = My.Resources.Resources.GreyBall1
        Me.pbRFT1A.Location = New System.Drawing.Point(496, 30)
        Me.pbRFT1A.Name = "pbRFT1A"
        Me.pbRFT1A.Size = New System.Drawing.Size(57, 57)
        Me.pbRFT1A.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbRFT1A.TabIndex = TF3
        Me.pbRFT1A.TabStop = False
        '
        'pbRFS2
        '
        Me.pbRFS2.Image = My.Resources.Resources.YellowBall1
        Me.pbRFS2.Location = New System.Drawing.Point(374, 30)
        Me.pbRFS2.Name = "pbRFS2"
        Me.pbRFS2.Size = New System.Drawing.Size(57, 57)
        Me.pbRFS2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbRFS2.TabIndex = 9
        Me.pbRFS2.TabStop = False
        '
        'pbRFS1
        '
        Me.pbRFS1.Image = My.Resources.Resources.YellowBall1
        Me.pbRFS1.Location = New System.Drawing.Point(245, 30)
        Me.pbRFS1.Name = "pbRFS1"
        Me.pbRFS1.Size = New System.Drawing.Size(57, 57)
        Me.pbRFS1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbRFS1.TabIndex = 8
        Me.pbRFS1.TabStop = False
        '
        'cbRapid2Alibi
        '
        Me.cbRapid2Alibi.AutoSize = True
        Me.cbRapid2Alibi.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRapid2Alibi.Location = New System.Drawing.Point(593, 120)
        Me.cbRapid2Alibi.Name = "cbRapid2Alibi"
        Me.cbRapid2Alibi.Size = New System.Drawing.Size(198, 29)
        Me.cbRapid2Alibi.TabIndex = 7
        Me.cbRapid2Alibi.Text = "2nd Target Alibi"
        Me.cbRapid2Alibi.UseVisualStyleBackColor = True
        '
        'cbRapid1Alibi
        '
        Me.cbRapid1Alibi.AutoSize = True
        Me.cbRapid1Alibi.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRapid1Alibi.Location = New System.Drawing.Point(593, 40)
        Me.cbRapid1Alibi.Name = "cbRapid1Alibi"
        Me.cbRapid1Alibi.Size = New System.Drawing.Size(191, 29)
        Me.cbRapid1Alibi.TabIndex = 6
        Me.cbRapid1Alibi.Text = "1st Target Alibi"
        Me.cbRapid1Alibi.UseVisualStyleBackColor = True
        '
        'lblRFT1
        '
        Me.lblRFT1.AutoSize = True
        Me.lblRFT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRFT1.Location = New System.Drawing.Point(RF4, 41)
        Me.lblRFT1.Name = "lblRFT1"
        Me.lblRFT1.Size = New System.Drawing.Size(ICFPCSight, 25)
        Me.lblRFT1.TabIndex = 1
        Me.lblRFT1.Text = "Target 1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMode, Me.mnuOptions, Me.tsStatus, Me.mnuSetup, Me.mnuAbout})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1312, 27)
        Me.MenuStrip1.TabIndex = 16
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuMode
        '
        Me.mnuMode.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNMC, Me.mnuP100, Me.mnu900, Me.ToolStripSeparator3, Me.mnuIntCFPistolMatch, Me.mnuIntStdPistolMatch, Me.mnuIntRapidFireMatch, Me.ToolStripSeparator4, Me.mnuZombie, Me.mnuManual})
        Me.mnuMode.Name = "mnuMode"
        Me.mnuMode.Size = New System.Drawing.Size(50, RF2A)
        Me.mnuMode.Text = "Mode"
        '
        'mnuNMC
        '
        Me.mnuNMC.Name = "mnuNMC"
        Me.mnuNMC.Size = New System.Drawing.Size(270, RF1A)
        Me.mnuNMC.Text = "NMC"
        '
        'mnuP100
        '
        Me.mnuP100.Name = "mnuP100"
        Me.mnuP100.Size = New System.Drawing.Size(270, RF1A)
        Me.mnuP100.Text = "P100"
        '
        'mnu900
        '
        Me.mnu900.Checked = True
        Me.mnu900.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnu900.Name = "mnu900"
        Me.mnu900.Size = New System.Drawing.Size(270, RF1A)
        Me.mnu900.Text = "900"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(267, 6)
        '
        'mnuIntCFPistolMatch
        '
        Me.mnuIntCFPistolMatch.Name = "mnuIntCFPistolMatch"
        Me.mnuIntCFPistolMatch.Size = New System.Drawing.Size(270, RF1A)
        Me.mnuIntCFPistolMatch.Text = "International Center Fire Pistol Match"
        '
        'mnuIntStdPistolMatch
        '
        Me.mnuIntStdPistolMatch.Name = "mnuIntStdPistolMatch"
        Me.mnuIntStdPistolMatch.Size = New System.Drawing.Size(270, RF1A)
        Me.mnuIntStdPistolMatch.Text = "International Standard Pistol Match"
        '
        'mnuIntRapidFireMatch
        '
        Me.mnuIntRapidFireMatch.Name = "mnuIntRapidFireMatch"
        Me.mnuIntRapidFireMatch.Size = New System.Drawing.Size(270, RF1A)
        Me.mnuIntRapidFireMatch.Text = "International Rapid Fire Match"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(267, 6)
        '
        'mnuZombie
        '
        Me.mnuZombie.Name = "mnuZombie"
        Me.mnuZombie.Size = New System.Drawing.Size(270, RF1A)
        Me.mnuZombie.Text = "Zombie Shoot"
        '
        'mnuManual
        '
        Me.mnuManual.Name = "mnuManual"
        Me.mnuManual.Size = New System.Drawing.Size(270, RF1A)
        Me.mnuManual.Text = "Manual"
        '
        'mnuOptions
        '
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHornOn, Me.ToolStripSeparator6, Me.tsmRZ, Me.tsmNRZ, Me.mnu50yardTurn, Me.ToolStripSeparator1, Me.mnu10MinSlowFire, Me.mnu5Minx2, Me.mnu5MinSlowFire, Me.ToolStripSeparator2, Me.mnuExtendOneHalf, Me.mnuExtendOne, Me.ToolStripSeparator5, Me.mnuFastPrep})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(61, RF2A)
        Me.mnuOptions.Text = "Options"
        '
        'mnuHornOn
        '
        Me.mnuHornOn.Name = "mnuHornOn"
        Me.mnuHornOn.Size = New System.Drawing.Size(231, RF1A)
        Me.mnuHornOn.Text = "Horn On"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(228, 6)
        '
        'tsmRZ
        '
        Me.tsmRZ.Checked = True
        Me.tsmRZ.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmRZ.Name = "tsmRZ"
        Me.tsmRZ.Size = New System.Drawing.Size(231, RF1A)
        Me.tsmRZ.Text = "RZ Target System"
        Me.tsmRZ.ToolTipText = "Push-Pull relays (ASC)"
        '
        'tsmNRZ
        '
        Me.tsmNRZ.Name = "tsmNRZ"
        Me.tsmNRZ.Size = New System.Drawing.Size(231, RF1A)
        Me.tsmNRZ.Text = "NRZ Target System"
        Me.tsmNRZ.ToolTipText = "Pull-Pull relays (ERC)"
        '
        'mnu50yardTurn
        '
        Me.mnu50yardTurn.Name = "mnu50yardTurn"
        Me.mnu50yardTurn.Size = New System.Drawing.Size(231, RF1A)
        Me.mnu50yardTurn.Text = "50 Yard Turning Targets"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(228, 6)
        '
        'mnu10MinSlowFire
        '
        Me.mnu10MinSlowFire.Checked = True
        Me.mnu10MinSlowFire.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnu10MinSlowFire.Name = "mnu10MinSlowFire"
        Me.mnu10MinSlowFire.Size = New System.Drawing.Size(231, RF1A)
        Me.mnu10MinSlowFire.Text = "10 minute Slow Fire"
        '
        'mnu5Minx2
        '
        Me.mnu5Minx2.Name = "mnu5Minx2"
        Me.mnu5Minx2.Size = New System.Drawing.Size(231, RF1A)
        Me.mnu5Minx2.Text = "5-In-5 Slow Fire x 2"
        '
        'mnu5MinSlowFire
        '
        Me.mnu5MinSlowFire.Name = "mnu5MinSlowFire"
        Me.mnu5MinSlowFire.Size = New System.Drawing.Size(231, RF1A)
        Me.mnu5MinSlowFire.Text = "5 minute Slow Fire"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(228, 6)
        '
        'mnuExtendOneHalf
        '
        Me.mnuExtendOneHalf.Name = "mnuExtendOneHalf"
        Me.mnuExtendOneHalf.Size = New System.Drawing.Size(231, RF1A)
        Me.mnuExtendOneHalf.Text = "Extend Face Time 0.5 Seconds"
        '
        'mnuExtendOne
        '
        Me.mnuExtendOne.Name = "mnuExtendOne"
        Me.mnuExtendOne.Size = New System.Drawing.Size(231, RF1A)
        Me.mnuExtendOne.Text = "Extend Face Time 1.0 Seconds"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(228, 6)
        '
        'mnuFastPrep
        '
        Me.mnuFastPrep.Name = "mnuFastPrep"
        Me.mnuFastPrep.Size = New System.Drawing.Size(231, RF1A)
        Me.mnuFastPrep.Text = "5 second Duello Load Period"
        '
        'tsStatus
        '
        Me.tsStatus.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsStatus.BackColor = System.Drawing.SystemColors.MenuBar
        Me.tsStatus.Name = "tsStatus"
        Me.tsStatus.Size = New System.Drawing.Size(ISPSight, RF2A)
        Me.tsStatus.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mnuSetup
        '
        Me.mnuSetup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmERCRim, Me.tsmERCCF, Me.tsmASC900, Me.tsmZombie, Me.ToolStripSeparator7, Me.mnuCOMPort})
        Me.mnuSetup.Name = "mnuSetup"
        Me.mnuSetup.Size = New System.Drawing.Size(49, RF2A)
        Me.mnuSetup.Text = "Setup"
        '
        'tsmERCRim
        '
        Me.tsmERCRim.Name = "tsmERCRim"
        Me.tsmERCRim.Size = New System.Drawing.Size(174, RF1A)
        Me.tsmERCRim.Text = "ERC .22 900"
        '
        'tsmERCCF
        '
        Me.tsmERCCF.Name = "tsmERCCF"
        Me.tsmERCCF.Size = New System.Drawing.Size(174, RF1A)
        Me.tsmERCCF.Text = "ERC CF 900"
        '
        'tsmASC900
        '
        Me.tsmASC900.Name = "tsmASC900"
        Me.tsmASC900.Size = New System.Drawing.Size(174, RF1A)
        Me.tsmASC900.Text = "ASC 900"
        '
        'tsmZombie
        '
        Me.tsmZombie.Name = "tsmZombie"
        Me.tsmZombie.Size = New System.Drawing.Size(174, RF1A)
        Me.tsmZombie.Text = "ASC Zombie Shoot"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(171, 6)
        '
        'mnuCOMPort
        '
        Me.mnuCOMPort.Name = "mnuCOMPort"
        Me.mnuCOMPort.Size = New System.Drawing.Size(174, RF1A)
        Me.mnuCOMPort.Text = "COM PORT"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(52, RF2A)
        Me.mnuAbout.Text = "About"
        '
        'btnFace
        '
        Me.btnFace.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFace.Location = New System.Drawing.Point(ZOMBIEEIGHT, 30)
        Me.btnFace.Name = "btnFace"
        Me.btnFace.Size = New System.Drawing.Size(176, 42)
        Me.btnFace.TabIndex = RF2
        Me.btnFace.Text = "Face Targets"
        Me.btnFace.UseVisualStyleBackColor = True
        '
        'btnEdge
        '
        Me.btnEdge.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdge.Location = New System.Drawing.Point(ZOMBIEEIGHT, 78)
        Me.btnEdge.Name = "btnEdge"
        Me.btnEdge.Size = New System.Drawing.Size(176, 42)
        Me.btnEdge.TabIndex = RF3
        Me.btnEdge.Text = "Edge Targets"
        Me.btnEdge.UseVisualStyleBackColor = True
        '
        'btnDoneEarly
        '
        Me.btnDoneEarly.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDoneEarly.Location = New System.Drawing.Point(ZOMBIEEIGHT, 126)
        Me.btnDoneEarly.Name = "btnDoneEarly"
        Me.btnDoneEarly.Size = New System.Drawing.Size(176, 42)
        Me.btnDoneEarly.TabIndex = RF4
        Me.btnDoneEarly.Text = "Done Early"
        Me.btnDoneEarly.UseVisualStyleBackColor = True
        Me.btnDoneEarly.Visible = False
        '
        'pbDone
        '
        Me.pbDone.Image = My.Resources.Resources.RedBall2
        Me.pbDone.Location = New System.Drawing.Point(839, 116)
        Me.pbDone.Name = "pbDone"
        Me.pbDone.Size = New System.Drawing.Size(57, 57)
        Me.pbDone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbDone.TabIndex = RF1
        Me.pbDone.TabStop = False
        '
        'pbSF2
        '
        Me.pbSF2.Image = My.Resources.Resources.YellowBall1
        Me.pbSF2.Location = New System.Drawing.Point(241, 99)
        Me.pbSF2.Name = "pbSF2"
        Me.pbSF2.Size = New System.Drawing.Size(57, 57)
        Me.pbSF2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbSF2.TabIndex = TF3
        Me.pbSF2.TabStop = False
        '
        'pbSF1
        '
        Me.pbSF1.Image = My.Resources.Resources.GreenBall1
        Me.pbSF1.Location = New System.Drawing.Point(241, 24)
        Me.pbSF1.Name = "pbSF1"
        Me.pbSF1.Size = New System.Drawing.Size(57, 57)
        Me.pbSF1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbSF1.TabIndex = 9
        Me.pbSF1.TabStop = False
        '
        'btnPrep
        '
        Me.btnPrep.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrep.Location = New System.Drawing.Point(ZOMBIEEIGHT, 126)
        Me.btnPrep.Name = "btnPrep"
        Me.btnPrep.Size = New System.Drawing.Size(176, 42)
        Me.btnPrep.TabIndex = 21
        Me.btnPrep.Text = "3 Minute Prep"
        Me.btnPrep.UseVisualStyleBackColor = True
        '
        'btnSkipPrep
        '
        Me.btnSkipPrep.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSkipPrep.Location = New System.Drawing.Point(589, 126)
        Me.btnSkipPrep.Name = "btnSkipPrep"
        Me.btnSkipPrep.Size = New System.Drawing.Size(176, 42)
        Me.btnSkipPrep.TabIndex = RF1A
        Me.btnSkipPrep.Text = "Skip Prep"
        Me.btnSkipPrep.UseVisualStyleBackColor = True
        '
        'pnlTime
        '
        Me.pnlTime.BackColor = System.Drawing.Color.Black
        Me.pnlTime.Controls.Add(Me.lblRemainingTime)
        Me.pnlTime.Location = New System.Drawing.Point(828, 61)
        Me.pnlTime.Name = "pnlTime"
        Me.pnlTime.Size = New System.Drawing.Size(80, 42)
        Me.pnlTime.TabIndex = 24
        '
        'lblRemainingTime
        '
        Me.lblRemainingTime.AutoSize = True
        Me.lblRemainingTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemainingTime.ForeColor = System.Drawing.Color.White
        Me.lblRemainingTime.Location = New System.Drawing.Point(TF3, 9)
        Me.lblRemainingTime.Name = "lblRemainingTime"
        Me.lblRemainingTime.Size = New System.Drawing.Size(58, 25)
        Me.lblRemainingTime.TabIndex = 24
        Me.lblRemainingTime.Text = "3:00"
        Me.lblRemainingTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'gbIntCFMatch
        '
        Me.gbIntCFMatch.Controls.Add(Me.cbScream)
        Me.gbIntCFMatch.Controls.Add(Me.pbDuelloAlibi)
        Me.gbIntCFMatch.Controls.Add(Me.cbDuelloAlibi)
        Me.gbIntCFMatch.Controls.Add(Me.pbB37)
        Me.gbIntCFMatch.Controls.Add(Me.rbICFRapidFire)
        Me.gbIntCFMatch.Controls.Add(Me.rbICFPrecision)
        Me.gbIntCFMatch.Controls.Add(Me.lblIPCS6)
        Me.gbIntCFMatch.Controls.Add(Me.lblIPCS5)
        Me.gbIntCFMatch.Controls.Add(Me.lblIPCS4)
        Me.gbIntCFMatch.Controls.Add(Me.lblIPCS3)
        Me.gbIntCFMatch.Controls.Add(Me.lblIPCS2)
        Me.gbIntCFMatch.Controls.Add(Me.lblIPCS1)
        Me.gbIntCFMatch.Controls.Add(Me.pbIPCS6)
        Me.gbIntCFMatch.Controls.Add(Me.pbIPCS5)
        Me.gbIntCFMatch.Controls.Add(Me.pbIPCS4)
        Me.gbIntCFMatch.Controls.Add(Me.lblIPCForRecord)
        Me.gbIntCFMatch.Controls.Add(Me.pbIPCS3)
        Me.gbIntCFMatch.Controls.Add(Me.pbIPCS2)
        Me.gbIntCFMatch.Controls.Add(Me.pbIPCS1)
        Me.gbIntCFMatch.Controls.Add(Me.lblSighters)
        Me.gbIntCFMatch.Controls.Add(Me.pbIPCSighters)
        Me.gbIntCFMatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbIntCFMatch.Location = New System.Drawing.Point(963, 47)
        Me.gbIntCFMatch.Name = "gbIntCFMatch"
        Me.gbIntCFMatch.Size = New System.Drawing.Size(827, 317)
        Me.gbIntCFMatch.TabIndex = 25
        Me.gbIntCFMatch.TabStop = False
        Me.gbIntCFMatch.Text = "International Center Fire Match (Pistol and Sport Pistol)"
        Me.gbIntCFMatch.Visible = False
        '
        'cbScream
        '
        Me.cbScream.AutoSize = True
        Me.cbScream.Checked = True
        Me.cbScream.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbScream.Location = New System.Drawing.Point(64, 54)
        Me.cbScream.Name = "cbScream"
        Me.cbScream.Size = New System.Drawing.Size(ICFRF3, 29)
        Me.cbScream.TabIndex = 31
        Me.cbScream.Text = "Scream"
        Me.cbScream.UseVisualStyleBackColor = True
        Me.cbScream.Visible = False
        '
        'pbDuelloAlibi
        '
        Me.pbDuelloAlibi.Image = My.Resources.Resources.GreyBall1
        Me.pbDuelloAlibi.Location = New System.Drawing.Point(550, 126)
        Me.pbDuelloAlibi.Name = "pbDuelloAlibi"
        Me.pbDuelloAlibi.Size = New System.Drawing.Size(57, 57)
        Me.pbDuelloAlibi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbDuelloAlibi.TabIndex = 30
        Me.pbDuelloAlibi.TabStop = False
        Me.pbDuelloAlibi.Visible = False
        '
        'cbDuelloAlibi
        '
        Me.cbDuelloAlibi.AutoSize = True
        Me.cbDuelloAlibi.Location = New System.Drawing.Point(458, 137)
        Me.cbDuelloAlibi.Name = "cbDuelloAlibi"
        Me.cbDuelloAlibi.Size = New System.Drawing.Size(77, 29)
        Me.cbDuelloAlibi.TabIndex = 29
        Me.cbDuelloAlibi.Text = "Alibi"
        Me.cbDuelloAlibi.UseVisualStyleBackColor = True
        Me.cbDuelloAlibi.Visible = False
        '
        'pbB37
        '
        Me.pbB37.Image = My.Resources.Resources.B37TargetFace
        Me.pbB37.InitialImage = My.Resources.Resources.B37TargetFace
        Me.pbB37.Location = New System.Drawing.Point(689, RF3)
        Me.pbB37.Name = "pbB37"
        Me.pbB37.Size = New System.Drawing.Size(132, 132)
        Me.pbB37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbB37.TabIndex = 28
        Me.pbB37.TabStop = False
        '
        'rbICFRapidFire
        '
        Me.rbICFRapidFire.AutoSize = True
        Me.rbICFRapidFire.Location = New System.Drawing.Point(255, 80)
        Me.rbICFRapidFire.Name = "rbICFRapidFire"
        Me.rbICFRapidFire.Size = New System.Drawing.Size(311, 29)
        Me.rbICFRapidFire.TabIndex = 27
        Me.rbICFRapidFire.TabStop = True
        Me.rbICFRapidFire.Text = "Rapid Fire Course (Duello)"
        Me.rbICFRapidFire.UseVisualStyleBackColor = True
        '
        'rbICFPrecision
        '
        Me.rbICFPrecision.AutoSize = True
        Me.rbICFPrecision.Checked = True
        Me.rbICFPrecision.Location = New System.Drawing.Point(255, 44)
        Me.rbICFPrecision.Name = "rbICFPrecision"
        Me.rbICFPrecision.Size = New System.Drawing.Size(ISPTA, 29)
        Me.rbICFPrecision.TabIndex = 26
        Me.rbICFPrecision.TabStop = True
        Me.rbICFPrecision.Text = "Precision Course"
        Me.rbICFPrecision.UseVisualStyleBackColor = True
        '
        'lblIPCS6
        '
        Me.lblIPCS6.AutoSize = True
        Me.lblIPCS6.Location = New System.Drawing.Point(702, 188)
        Me.lblIPCS6.Name = "lblIPCS6"
        Me.lblIPCS6.Size = New System.Drawing.Size(40, 25)
        Me.lblIPCS6.TabIndex = 25
        Me.lblIPCS6.Text = "S6"
        '
        'lblIPCS5
        '
        Me.lblIPCS5.AutoSize = True
        Me.lblIPCS5.Location = New System.Drawing.Point(605, 188)
        Me.lblIPCS5.Name = "lblIPCS5"
        Me.lblIPCS5.Size = New System.Drawing.Size(40, 25)
        Me.lblIPCS5.TabIndex = 24
        Me.lblIPCS5.Text = "S5"
        '
        'lblIPCS4
        '
        Me.lblIPCS4.AutoSize = True
        Me.lblIPCS4.Location = New System.Drawing.Point(509, 188)
        Me.lblIPCS4.Name = "lblIPCS4"
        Me.lblIPCS4.Size = New System.Drawing.Size(40, 25)
        Me.lblIPCS4.TabIndex = RF2A
        Me.lblIPCS4.Text = "S4"
        '
        'lblIPCS3
        '
        Me.lblIPCS3.AutoSize = True
        Me.lblIPCS3.Location = New System.Drawing.Point(415, 188)
        Me.lblIPCS3.Name = "lblIPCS3"
        Me.lblIPCS3.Size = New System.Drawing.Size(40, 25)
        Me.lblIPCS3.TabIndex = RF1A
        Me.lblIPCS3.Text = "S3"
        '
        'lblIPCS2
        '
        Me.lblIPCS2.AutoSize = True
        Me.lblIPCS2.Location = New System.Drawing.Point(324, 188)
        Me.lblIPCS2.Name = "lblIPCS2"
        Me.lblIPCS2.Size = New System.Drawing.Size(40, 25)
        Me.lblIPCS2.TabIndex = 21
        Me.lblIPCS2.Text = "S2"
        '
        'lblIPCS1
        '
        Me.lblIPCS1.AutoSize = True
        Me.lblIPCS1.Location = New System.Drawing.Point(230, 188)
        Me.lblIPCS1.Name = "lblIPCS1"
        Me.lblIPCS1.Size = New System.Drawing.Size(40, 25)
        Me.lblIPCS1.TabIndex = RF4
        Me.lblIPCS1.Text = "S1"
        '
        'pbIPCS6
        '
        Me.pbIPCS6.Image = My.Resources.Resources.YellowBall1
        Me.pbIPCS6.Location = New System.Drawing.Point(694, 216)
        Me.pbIPCS6.Name = "pbIPCS6"
        Me.pbIPCS6.Size = New System.Drawing.Size(57, 57)
        Me.pbIPCS6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIPCS6.TabIndex = RF3
        Me.pbIPCS6.TabStop = False
        '
        'pbIPCS5
        '
        Me.pbIPCS5.Image = My.Resources.Resources.YellowBall1
        Me.pbIPCS5.Location = New System.Drawing.Point(598, 216)
        Me.pbIPCS5.Name = "pbIPCS5"
        Me.pbIPCS5.Size = New System.Drawing.Size(57, 57)
        Me.pbIPCS5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIPCS5.TabIndex = RF2
        Me.pbIPCS5.TabStop = False
        '
        'pbIPCS4
        '
        Me.pbIPCS4.Image = My.Resources.Resources.YellowBall1
        Me.pbIPCS4.Location = New System.Drawing.Point(501, 216)
        Me.pbIPCS4.Name = "pbIPCS4"
        Me.pbIPCS4.Size = New System.Drawing.Size(57, 57)
        Me.pbIPCS4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIPCS4.TabIndex = RF1
        Me.pbIPCS4.TabStop = False
        '
        'lblIPCForRecord
        '
        Me.lblIPCForRecord.AutoSize = True
        Me.lblIPCForRecord.Location = New System.Drawing.Point(59, 237)
        Me.lblIPCForRecord.Name = "lblIPCForRecord"
        Me.lblIPCForRecord.Size = New System.Drawing.Size(129, 25)
        Me.lblIPCForRecord.TabIndex = 16
        Me.lblIPCForRecord.Text = "For Record"
        '
        'pbIPCS3
        '
        Me.pbIPCS3.Image = My.Resources.Resources.YellowBall1
        Me.pbIPCS3.Location = New System.Drawing.Point(408, 216)
        Me.pbIPCS3.Name = "pbIPCS3"
        Me.pbIPCS3.Size = New System.Drawing.Size(57, 57)
        Me.pbIPCS3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIPCS3.TabIndex = NMRF1
        Me.pbIPCS3.TabStop = False
        '
        'pbIPCS2
        '
        Me.pbIPCS2.Image = My.Resources.Resources.YellowBall1
        Me.pbIPCS2.Location = New System.Drawing.Point(316, 216)
        Me.pbIPCS2.Name = "pbIPCS2"
        Me.pbIPCS2.Size = New System.Drawing.Size(57, 57)
        Me.pbIPCS2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIPCS2.TabIndex = TF2A
        Me.pbIPCS2.TabStop = False
        '
        'pbIPCS1
        '
        Me.pbIPCS1.Image = My.Resources.Resources.YellowBall1
        Me.pbIPCS1.Location = New System.Drawing.Point(224, 216)
        Me.pbIPCS1.Name = "pbIPCS1"
        Me.pbIPCS1.Size = New System.Drawing.Size(57, 57)
        Me.pbIPCS1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIPCS1.TabIndex = TF1A
        Me.pbIPCS1.TabStop = False
        '
        'lblSighters
        '
        Me.lblSighters.AutoSize = True
        Me.lblSighters.Location = New System.Drawing.Point(59, 138)
        Me.lblSighters.Name = "lblSighters"
        Me.lblSighters.Size = New System.Drawing.Size(156, 25)
        Me.lblSighters.TabIndex = NMTFA
        Me.lblSighters.Text = "Sighter String"
        '
        'pbIPCSighters
        '
        Me.pbIPCSighters.Image = My.Resources.Resources.YellowBall1
        Me.pbIPCSighters.Location = New System.Drawing.Point(224, 122)
        Me.pbIPCSighters.Name = "pbIPCSighters"
        Me.pbIPCSighters.Size = New System.Drawing.Size(57, 57)
        Me.pbIPCSighters.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIPCSighters.TabIndex = TF3
        Me.pbIPCSighters.TabStop = False
        '
        'gbIntlStdPistol
        '
        Me.gbIntlStdPistol.Controls.Add(Me.cbISP_RA)
        Me.gbIntlStdPistol.Controls.Add(Me.cbISP_TA)
        Me.gbIntlStdPistol.Controls.Add(Me.cbISP_SA)
        Me.gbIntlStdPistol.Controls.Add(Me.lblISP_Alibi)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_RA)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_TA)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_SA)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_Sighter)
        Me.gbIntlStdPistol.Controls.Add(Me.lblISP_Sighter)
        Me.gbIntlStdPistol.Controls.Add(Me.lblISP_S4)
        Me.gbIntlStdPistol.Controls.Add(Me.lblISP_S3)
        Me.gbIntlStdPistol.Controls.Add(Me.lblISP_S2)
        Me.gbIntlStdPistol.Controls.Add(Me.lblISP_S1)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_R4)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_R3)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_R2)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_R1)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_T4)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_T3)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_T2)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_T1)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_S4)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_S3)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_S2)
        Me.gbIntlStdPistol.Controls.Add(Me.pbISP_S1)
        Me.gbIntlStdPistol.Controls.Add(Me.lblISPRapid)
        Me.gbIntlStdPistol.Controls.Add(Me.lblISPTimed)
        Me.gbIntlStdPistol.Controls.Add(Me.lblISPSlow)
        Me.gbIntlStdPistol.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbIntlStdPistol.Location = New System.Drawing.Point(963, 380)
        Me.gbIntlStdPistol.Name = "gbIntlStdPistol"
        Me.gbIntlStdPistol.Size = New System.Drawing.Size(827, 317)
        Me.gbIntlStdPistol.TabIndex = 26
        Me.gbIntlStdPistol.TabStop = False
        Me.gbIntlStdPistol.Text = "International Standard Pistol Match"
        Me.gbIntlStdPistol.Visible = False
        '
        'cbISP_RA
        '
        Me.cbISP_RA.AutoSize = True
        Me.cbISP_RA.Location = New System.Drawing.Point(725, 243)
        Me.cbISP_RA.Name = "cbISP_RA"
        Me.cbISP_RA.Size = New System.Drawing.Size(77, 29)
        Me.cbISP_RA.TabIndex = 35
        Me.cbISP_RA.Text = "Alibi"
        Me.cbISP_RA.UseVisualStyleBackColor = True
        '
        'cbISP_TA
        '
        Me.cbISP_TA.AutoSize = True
        Me.cbISP_TA.Location = New System.Drawing.Point(725, 169)
        Me.cbISP_TA.Name = "cbISP_TA"
        Me.cbISP_TA.Size = New System.Drawing.Size(77, 29)
        Me.cbISP_TA.TabIndex = 34
        Me.cbISP_TA.Text = "Alibi"
        Me.cbISP_TA.UseVisualStyleBackColor = True
        '
        'cbISP_SA
        '
        Me.cbISP_SA.AutoSize = True
        Me.cbISP_SA.Location = New System.Drawing.Point(725, 88)
        Me.cbISP_SA.Name = "cbISP_SA"
        Me.cbISP_SA.Size = New System.Drawing.Size(77, 29)
        Me.cbISP_SA.TabIndex = 33
        Me.cbISP_SA.Text = "Alibi"
        Me.cbISP_SA.UseVisualStyleBackColor = True
        '
        'lblISP_Alibi
        '
        Me.lblISP_Alibi.AutoSize = True
        Me.lblISP_Alibi.Location = New System.Drawing.Point(645, 45)
        Me.lblISP_Alibi.Name = "lblISP_Alibi"
        Me.lblISP_Alibi.Size = New System.Drawing.Size(58, 25)
        Me.lblISP_Alibi.TabIndex = 32
        Me.lblISP_Alibi.Text = "Alibi"
        '
        'pbISP_RA
        '
        Me.pbISP_RA.Image = My.Resources.Resources.GreyBall1
        Me.pbISP_RA.Location = New System.Drawing.Point(646, 233)
        Me.pbISP_RA.Name = "pbISP_RA"
        Me.pbISP_RA.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_RA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_RA.TabIndex = 31
        Me.pbISP_RA.TabStop = False
        '
        'pbISP_TA
        '
        Me.pbISP_TA.Image = My.Resources.Resources.GreyBall1
        Me.pbISP_TA.Location = New System.Drawing.Point(646, 153)
        Me.pbISP_TA.Name = "pbISP_TA"
        Me.pbISP_TA.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_TA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_TA.TabIndex = 30
        Me.pbISP_TA.TabStop = False
        '
        'pbISP_SA
        '
        Me.pbISP_SA.Image = My.Resources.Resources.GreyBall1
        Me.pbISP_SA.Location = New System.Drawing.Point(646, 70)
        Me.pbISP_SA.Name = "pbISP_SA"
        Me.pbISP_SA.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_SA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_SA.TabIndex = 29
        Me.pbISP_SA.TabStop = False
        '
        'pbISP_Sighter
        '
        Me.pbISP_Sighter.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_Sighter.Location = New System.Drawing.Point(146, 70)
        Me.pbISP_Sighter.Name = "pbISP_Sighter"
        Me.pbISP_Sighter.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_Sighter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_Sighter.TabIndex = 28
        Me.pbISP_Sighter.TabStop = False
        '
        'lblISP_Sighter
        '
        Me.lblISP_Sighter.AutoSize = True
        Me.lblISP_Sighter.Location = New System.Drawing.Point(136, 45)
        Me.lblISP_Sighter.Name = "lblISP_Sighter"
        Me.lblISP_Sighter.Size = New System.Drawing.Size(87, 25)
        Me.lblISP_Sighter.TabIndex = 27
        Me.lblISP_Sighter.Text = "Sighter"
        '
        'lblISP_S4
        '
        Me.lblISP_S4.AutoSize = True
        Me.lblISP_S4.Location = New System.Drawing.Point(554, 45)
        Me.lblISP_S4.Name = "lblISP_S4"
        Me.lblISP_S4.Size = New System.Drawing.Size(40, 25)
        Me.lblISP_S4.TabIndex = 26
        Me.lblISP_S4.Text = "S4"
        '
        'lblISP_S3
        '
        Me.lblISP_S3.AutoSize = True
        Me.lblISP_S3.Location = New System.Drawing.Point(455, 45)
        Me.lblISP_S3.Name = "lblISP_S3"
        Me.lblISP_S3.Size = New System.Drawing.Size(40, 25)
        Me.lblISP_S3.TabIndex = 25
        Me.lblISP_S3.Text = "S3"
        '
        'lblISP_S2
        '
        Me.lblISP_S2.AutoSize = True
        Me.lblISP_S2.Location = New System.Drawing.Point(356, 45)
        Me.lblISP_S2.Name = "lblISP_S2"
        Me.lblISP_S2.Size = New System.Drawing.Size(40, 25)
        Me.lblISP_S2.TabIndex = 24
        Me.lblISP_S2.Text = "S2"
        '
        'lblISP_S1
        '
        Me.lblISP_S1.AutoSize = True
        Me.lblISP_S1.Location = New System.Drawing.Point(257, 45)
        Me.lblISP_S1.Name = "lblISP_S1"
        Me.lblISP_S1.Size = New System.Drawing.Size(40, 25)
        Me.lblISP_S1.TabIndex = RF2A
        Me.lblISP_S1.Text = "S1"
        '
        'pbISP_R4
        '
        Me.pbISP_R4.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_R4.Location = New System.Drawing.Point(546, 233)
        Me.pbISP_R4.Name = "pbISP_R4"
        Me.pbISP_R4.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_R4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_R4.TabIndex = RF1A
        Me.pbISP_R4.TabStop = False
        '
        'pbISP_R3
        '
        Me.pbISP_R3.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_R3.Location = New System.Drawing.Point(446, 233)
        Me.pbISP_R3.Name = "pbISP_R3"
        Me.pbISP_R3.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_R3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_R3.TabIndex = 21
        Me.pbISP_R3.TabStop = False
        '
        'pbISP_R2
        '
        Me.pbISP_R2.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_R2.Location = New System.Drawing.Point(346, 233)
        Me.pbISP_R2.Name = "pbISP_R2"
        Me.pbISP_R2.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_R2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_R2.TabIndex = RF4
        Me.pbISP_R2.TabStop = False
        '
        'pbISP_R1
        '
        Me.pbISP_R1.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_R1.Location = New System.Drawing.Point(246, 233)
        Me.pbISP_R1.Name = "pbISP_R1"
        Me.pbISP_R1.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_R1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_R1.TabIndex = RF3
        Me.pbISP_R1.TabStop = False
        '
        'pbISP_T4
        '
        Me.pbISP_T4.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_T4.Location = New System.Drawing.Point(546, 153)
        Me.pbISP_T4.Name = "pbISP_T4"
        Me.pbISP_T4.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_T4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_T4.TabIndex = RF2
        Me.pbISP_T4.TabStop = False
        '
        'pbISP_T3
        '
        Me.pbISP_T3.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_T3.Location = New System.Drawing.Point(446, 153)
        Me.pbISP_T3.Name = "pbISP_T3"
        Me.pbISP_T3.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_T3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_T3.TabIndex = RF1
        Me.pbISP_T3.TabStop = False
        '
        'pbISP_T2
        '
        Me.pbISP_T2.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_T2.Location = New System.Drawing.Point(346, 153)
        Me.pbISP_T2.Name = "pbISP_T2"
        Me.pbISP_T2.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_T2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_T2.TabIndex = 16
        Me.pbISP_T2.TabStop = False
        '
        'pbISP_T1
        '
        Me.pbISP_T1.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_T1.Location = New System.Drawing.Point(246, 153)
        Me.pbISP_T1.Name = "pbISP_T1"
        Me.pbISP_T1.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_T1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_T1.TabIndex = NMRF1
        Me.pbISP_T1.TabStop = False
        '
        'pbISP_S4
        '
        Me.pbISP_S4.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_S4.Location = New System.Drawing.Point(546, 70)
        Me.pbISP_S4.Name = "pbISP_S4"
        Me.pbISP_S4.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_S4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_S4.TabIndex = TF2A
        Me.pbISP_S4.TabStop = False
        '
        'pbISP_S3
        '
        Me.pbISP_S3.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_S3.Location = New System.Drawing.Point(446, 70)
        Me.pbISP_S3.Name = "pbISP_S3"
        Me.pbISP_S3.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_S3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_S3.TabIndex = TF1A
        Me.pbISP_S3.TabStop = False
        '
        'pbISP_S2
        '
        Me.pbISP_S2.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_S2.Location = New System.Drawing.Point(346, 70)
        Me.pbISP_S2.Name = "pbISP_S2"
        Me.pbISP_S2.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_S2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_S2.TabIndex = NMTFA
        Me.pbISP_S2.TabStop = False
        '
        'pbISP_S1
        '
        Me.pbISP_S1.Image = My.Resources.Resources.YellowBall1
        Me.pbISP_S1.Location = New System.Drawing.Point(246, 70)
        Me.pbISP_S1.Name = "pbISP_S1"
        Me.pbISP_S1.Size = New System.Drawing.Size(57, 57)
        Me.pbISP_S1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbISP_S1.TabIndex = TF4
        Me.pbISP_S1.TabStop = False
        '
        'lblISPRapid
        '
        Me.lblISPRapid.AutoSize = True
        Me.lblISPRapid.Location = New System.Drawing.Point(24, 249)
        Me.lblISPRapid.Name = "lblISPRapid"
        Me.lblISPRapid.Size = New System.Drawing.Size(73, 25)
        Me.lblISPRapid.TabIndex = 2
        Me.lblISPRapid.Text = "Rapid"
        '
        'lblISPTimed
        '
        Me.lblISPTimed.AutoSize = True
        Me.lblISPTimed.Location = New System.Drawing.Point(24, 170)
        Me.lblISPTimed.Name = "lblISPTimed"
        Me.lblISPTimed.Size = New System.Drawing.Size(76, 25)
        Me.lblISPTimed.TabIndex = 1
        Me.lblISPTimed.Text = "Timed"
        '
        'lblISPSlow
        '
        Me.lblISPSlow.AutoSize = True
        Me.lblISPSlow.Location = New System.Drawing.Point(24, 91)
        Me.lblISPSlow.Name = "lblISPSlow"
        Me.lblISPSlow.Size = New System.Drawing.Size(62, 25)
        Me.lblISPSlow.TabIndex = 0
        Me.lblISPSlow.Text = "Slow"
        '
        'gbIntRapidFire
        '
        Me.gbIntRapidFire.Controls.Add(Me.cbIRFM_4sAlibi)
        Me.gbIntRapidFire.Controls.Add(Me.cbIRFM_6sAlibi)
        Me.gbIntRapidFire.Controls.Add(Me.cbIRFM_8sAlibi)
        Me.gbIntRapidFire.Controls.Add(Me.pbIRFM_4SA)
        Me.gbIntRapidFire.Controls.Add(Me.pbIRFM_6SA)
        Me.gbIntRapidFire.Controls.Add(Me.pbIRFM_8SA)
        Me.gbIntRapidFire.Controls.Add(Me.pbIRFM_4S2)
        Me.gbIntRapidFire.Controls.Add(Me.pbIRFM_4S1)
        Me.gbIntRapidFire.Controls.Add(Me.pbIRFM_6S2)
        Me.gbIntRapidFire.Controls.Add(Me.pbIRFM_6S1)
        Me.gbIntRapidFire.Controls.Add(Me.pbIRFM_8S2)
        Me.gbIntRapidFire.Controls.Add(Me.pbIRFM_8S1)
        Me.gbIntRapidFire.Controls.Add(Me.pbIRFM_8SS)
        Me.gbIntRapidFire.Controls.Add(Me.lblIRFM_Sighters)
        Me.gbIntRapidFire.Controls.Add(Me.lblIRFM_4seconds)
        Me.gbIntRapidFire.Controls.Add(Me.lblIRFM_6seconds)
        Me.gbIntRapidFire.Controls.Add(Me.lblIRFM_8seconds)
        Me.gbIntRapidFire.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbIntRapidFire.Location = New System.Drawing.Point(963, 720)
        Me.gbIntRapidFire.Name = "gbIntRapidFire"
        Me.gbIntRapidFire.Size = New System.Drawing.Size(827, 317)
        Me.gbIntRapidFire.TabIndex = 27
        Me.gbIntRapidFire.TabStop = False
        Me.gbIntRapidFire.Text = "International Rapid Fire Match"
        Me.gbIntRapidFire.Visible = False
        '
        'cbIRFM_4sAlibi
        '
        Me.cbIRFM_4sAlibi.AutoSize = True
        Me.cbIRFM_4sAlibi.Location = New System.Drawing.Point(600, 248)
        Me.cbIRFM_4sAlibi.Name = "cbIRFM_4sAlibi"
        Me.cbIRFM_4sAlibi.Size = New System.Drawing.Size(183, 29)
        Me.cbIRFM_4sAlibi.TabIndex = 16
        Me.cbIRFM_4sAlibi.Text = "4 Second Alibi"
        Me.cbIRFM_4sAlibi.UseVisualStyleBackColor = True
        '
        'cbIRFM_6sAlibi
        '
        Me.cbIRFM_6sAlibi.AutoSize = True
        Me.cbIRFM_6sAlibi.Location = New System.Drawing.Point(600, 187)
        Me.cbIRFM_6sAlibi.Name = "cbIRFM_6sAlibi"
        Me.cbIRFM_6sAlibi.Size = New System.Drawing.Size(183, 29)
        Me.cbIRFM_6sAlibi.TabIndex = NMRF1
        Me.cbIRFM_6sAlibi.Text = "6 Second Alibi"
        Me.cbIRFM_6sAlibi.UseVisualStyleBackColor = True
        '
        'cbIRFM_8sAlibi
        '
        Me.cbIRFM_8sAlibi.AutoSize = True
        Me.cbIRFM_8sAlibi.Location = New System.Drawing.Point(600, 117)
        Me.cbIRFM_8sAlibi.Name = "cbIRFM_8sAlibi"
        Me.cbIRFM_8sAlibi.Size = New System.Drawing.Size(183, 29)
        Me.cbIRFM_8sAlibi.TabIndex = TF2A
        Me.cbIRFM_8sAlibi.Text = "8 Second Alibi"
        Me.cbIRFM_8sAlibi.UseVisualStyleBackColor = True
        '
        'pbIRFM_4SA
        '
        Me.pbIRFM_4SA.Image = My.Resources.Resources.GreyBall1
        Me.pbIRFM_4SA.Location = New System.Drawing.Point(510, 240)
        Me.pbIRFM_4SA.Name = "pbIRFM_4SA"
        Me.pbIRFM_4SA.Size = New System.Drawing.Size(57, 57)
        Me.pbIRFM_4SA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIRFM_4SA.TabIndex = TF1A
        Me.pbIRFM_4SA.TabStop = False
        '
        'pbIRFM_6SA
        '
        Me.pbIRFM_6SA.Image = My.Resources.Resources.GreyBall1
        Me.pbIRFM_6SA.Location = New System.Drawing.Point(510, 170)
        Me.pbIRFM_6SA.Name = "pbIRFM_6SA"
        Me.pbIRFM_6SA.Size = New System.Drawing.Size(57, 57)
        Me.pbIRFM_6SA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIRFM_6SA.TabIndex = NMTFA
        Me.pbIRFM_6SA.TabStop = False
        '
        'pbIRFM_8SA
        '
        Me.pbIRFM_8SA.Image = My.Resources.Resources.GreyBall1
        Me.pbIRFM_8SA.Location = New System.Drawing.Point(510, ICFPCSight)
        Me.pbIRFM_8SA.Name = "pbIRFM_8SA"
        Me.pbIRFM_8SA.Size = New System.Drawing.Size(57, 57)
        Me.pbIRFM_8SA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIRFM_8SA.TabIndex = TF4
        Me.pbIRFM_8SA.TabStop = False
        '
        'pbIRFM_4S2
        '
        Me.pbIRFM_4S2.Image = My.Resources.Resources.YellowBall1
        Me.pbIRFM_4S2.Location = New System.Drawing.Point(410, 240)
        Me.pbIRFM_4S2.Name = "pbIRFM_4S2"
        Me.pbIRFM_4S2.Size = New System.Drawing.Size(57, 57)
        Me.pbIRFM_4S2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIRFM_4S2.TabIndex = TF3
        Me.pbIRFM_4S2.TabStop = False
        '
        'pbIRFM_4S1
        '
        Me.pbIRFM_4S1.Image = My.Resources.Resources.YellowBall1
        Me.pbIRFM_4S1.Location = New System.Drawing.Point(310, 240)
        Me.pbIRFM_4S1.Name = "pbIRFM_4S1"
        Me.pbIRFM_4S1.Size = New System.Drawing.Size(57, 57)
        Me.pbIRFM_4S1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIRFM_4S1.TabIndex = 9
        Me.pbIRFM_4S1.TabStop = False
        '
        'pbIRFM_6S2
        '
        Me.pbIRFM_6S2.Image = My.Resources.Resources.YellowBall1
        Me.pbIRFM_6S2.Location = New System.Drawing.Point(410, 170)
        Me.pbIRFM_6S2.Name = "pbIRFM_6S2"
        Me.pbIRFM_6S2.Size = New System.Drawing.Size(57, 57)
        Me.pbIRFM_6S2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIRFM_6S2.TabIndex = 8
        Me.pbIRFM_6S2.TabStop = False
        '
        'pbIRFM_6S1
        '
        Me.pbIRFM_6S1.Image = My.Resources.Resources.YellowBall1
        Me.pbIRFM_6S1.Location = New System.Drawing.Point(310, 170)
        Me.pbIRFM_6S1.Name = "pbIRFM_6S1"
        Me.pbIRFM_6S1.Size = New System.Drawing.Size(57, 57)
        Me.pbIRFM_6S1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIRFM_6S1.TabIndex = 7
        Me.pbIRFM_6S1.TabStop = False
        '
        'pbIRFM_8S2
        '
        Me.pbIRFM_8S2.Image = My.Resources.Resources.YellowBall1
        Me.pbIRFM_8S2.Location = New System.Drawing.Point(410, ICFPCSight)
        Me.pbIRFM_8S2.Name = "pbIRFM_8S2"
        Me.pbIRFM_8S2.Size = New System.Drawing.Size(57, 57)
        Me.pbIRFM_8S2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIRFM_8S2.TabIndex = 6
        Me.pbIRFM_8S2.TabStop = False
        '
        'pbIRFM_8S1
        '
        Me.pbIRFM_8S1.Image = My.Resources.Resources.YellowBall1
        Me.pbIRFM_8S1.Location = New System.Drawing.Point(310, ICFPCSight)
        Me.pbIRFM_8S1.Name = "pbIRFM_8S1"
        Me.pbIRFM_8S1.Size = New System.Drawing.Size(57, 57)
        Me.pbIRFM_8S1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIRFM_8S1.TabIndex = 5
        Me.pbIRFM_8S1.TabStop = False
        '
        'pbIRFM_8SS
        '
        Me.pbIRFM_8SS.Image = My.Resources.Resources.GreenBall1
        Me.pbIRFM_8SS.Location = New System.Drawing.Point(310, 30)
        Me.pbIRFM_8SS.Name = "pbIRFM_8SS"
        Me.pbIRFM_8SS.Size = New System.Drawing.Size(57, 57)
        Me.pbIRFM_8SS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbIRFM_8SS.TabIndex = 4
        Me.pbIRFM_8SS.TabStop = False
        '
        'lblIRFM_Sighters
        '
        Me.lblIRFM_Sighters.AutoSize = True
        Me.lblIRFM_Sighters.Location = New System.Drawing.Point(56, 48)
        Me.lblIRFM_Sighters.Name = "lblIRFM_Sighters"
        Me.lblIRFM_Sighters.Size = New System.Drawing.Size(ISPSA, 25)
        Me.lblIRFM_Sighters.TabIndex = 3
        Me.lblIRFM_Sighters.Text = "8 Second Sighters"
        '
        'lblIRFM_4seconds
        '
        Me.lblIRFM_4seconds.AutoSize = True
        Me.lblIRFM_4seconds.Location = New System.Drawing.Point(138, 258)
        Me.lblIRFM_4seconds.Name = "lblIRFM_4seconds"
        Me.lblIRFM_4seconds.Size = New System.Drawing.Size(123, 25)
        Me.lblIRFM_4seconds.TabIndex = 2
        Me.lblIRFM_4seconds.Text = "4 Seconds"
        '
        'lblIRFM_6seconds
        '
        Me.lblIRFM_6seconds.AutoSize = True
        Me.lblIRFM_6seconds.Location = New System.Drawing.Point(138, 188)
        Me.lblIRFM_6seconds.Name = "lblIRFM_6seconds"
        Me.lblIRFM_6seconds.Size = New System.Drawing.Size(123, 25)
        Me.lblIRFM_6seconds.TabIndex = 1
        Me.lblIRFM_6seconds.Text = "6 Seconds"
        '
        'lblIRFM_8seconds
        '
        Me.lblIRFM_8seconds.AutoSize = True
        Me.lblIRFM_8seconds.Location = New System.Drawing.Point(138, 118)
        Me.lblIRFM_8seconds.Name = "lblIRFM_8seconds"
        Me.lblIRFM_8seconds.Size = New System.Drawing.Size(123, 25)
        Me.lblIRFM_8seconds.TabIndex = 0
        Me.lblIRFM_8seconds.Text = "8 Seconds"
        '
        'pbSF1b
        '
        Me.pbSF1b.Image = My.Resources.Resources.YellowBall1
        Me.pbSF1b.Location = New System.Drawing.Point(323, 24)
        Me.pbSF1b.Name = "pbSF1b"
        Me.pbSF1b.Size = New System.Drawing.Size(57, 57)
        Me.pbSF1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbSF1b.TabIndex = 28
        Me.pbSF1b.TabStop = False
        Me.pbSF1b.Visible = False
        '
        'pbSF2b
        '
        Me.pbSF2b.Image = My.Resources.Resources.YellowBall1
        Me.pbSF2b.Location = New System.Drawing.Point(323, 99)
        Me.pbSF2b.Name = "pbSF2b"
        Me.pbSF2b.Size = New System.Drawing.Size(57, 57)
        Me.pbSF2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbSF2b.TabIndex = 29
        Me.pbSF2b.TabStop = False
        Me.pbSF2b.Visible = False
        '
        'Form1
        '
        Me.AcceptButton = Me.btnGo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1312, 924)
        Me.Controls.Add(Me.pbSF2b)
        Me.Controls.Add(Me.pbSF1b)
        Me.Controls.Add(Me.gbIntRapidFire)
        Me.Controls.Add(Me.gbIntlStdPistol)
        Me.Controls.Add(Me.gbIntCFMatch)
        Me.Controls.Add(Me.pnlTime)
        Me.Controls.Add(Me.btnSkipPrep)
        Me.Controls.Add(Me.btnPrep)
        Me.Controls.Add(Me.btnDoneEarly)
        Me.Controls.Add(Me.btnEdge)
        Me.Controls.Add(Me.btnFace)
        Me.Controls.Add(Me.pbDone)
        Me.Controls.Add(Me.gbRapidFire)
        Me.Controls.Add(Me.gbTimedFire)
        Me.Controls.Add(Me.pbSF2)
        Me.Controls.Add(Me.pbSF1)
        Me.Controls.Add(Me.btnGoTo)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.lblSlowFire2)
        Me.Controls.Add(Me.lblSlow1)
        Me.Controls.Add(Me.gbNMC)
        Me.Controls.Add(Me.btnMasterReset)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Bullseye Controller V2.10"
        Me.gbNMC.ResumeLayout(False)
        Me.gbNMC.PerformLayout()
        CType(Me.pbP100Slow2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNMCSF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNMCRA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNMCR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNMCR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNMCTA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNMCT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbNMCT1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTimedFire.ResumeLayout(False)
        Me.gbTimedFire.PerformLayout()
        CType(Me.pbTFT2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTFS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTFS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTFT1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTFS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTFS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbRapidFire.ResumeLayout(False)
        Me.gbRapidFire.PerformLayout()
        CType(Me.pbRFT2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRFS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRFS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRFT1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRFS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbRFS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pbDone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTime.ResumeLayout(False)
        Me.pnlTime.PerformLayout()
        Me.gbIntCFMatch.ResumeLayout(False)
        Me.gbIntCFMatch.PerformLayout()
        CType(Me.pbDuelloAlibi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbB37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIPCS6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIPCS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIPCS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIPCS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIPCS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIPCS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIPCSighters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbIntlStdPistol.ResumeLayout(False)
        Me.gbIntlStdPistol.PerformLayout()
        CType(Me.pbISP_RA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_TA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_SA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_Sighter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_R4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_R3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_R2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_R1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_T4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_T3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_T2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_T1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_S4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_S3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbISP_S1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbIntRapidFire.ResumeLayout(False)
        Me.gbIntRapidFire.PerformLayout()
        CType(Me.pbIRFM_4SA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIRFM_6SA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIRFM_8SA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIRFM_4S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIRFM_4S1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIRFM_6S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIRFM_6S1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIRFM_8S2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIRFM_8S1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIRFM_8SS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSF1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSF2b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnMasterReset As Button
    Friend WithEvents lblSlow1 As Label
    Friend WithEvents lblSlowFire2 As Label
    Friend WithEvents SerialPort1 As IO.Ports.SerialPort
    Friend WithEvents gbNMC As GroupBox
    Friend WithEvents pbNMCRA As PictureBox
    Friend WithEvents pbNMCR2 As PictureBox
    Friend WithEvents pbNMCR1 As PictureBox
    Friend WithEvents pbNMCTA As PictureBox
    Friend WithEvents pbNMCT2 As PictureBox
    Friend WithEvents pbNMCT1 As PictureBox
    Friend WithEvents cbNMCRapidAlibi As CheckBox
    Friend WithEvents cbNMCTimedAlibi As CheckBox
    Friend WithEvents lblNMCAlibi As Label
    Friend WithEvents lblNMCString2 As Label
    Friend WithEvents lblNMCString1 As Label
    Friend WithEvents lblNMCRapidFire As Label
    Friend WithEvents lblNMCTimedFire As Label
    Friend WithEvents lblNMCSlowFire As Label
    Friend WithEvents btnPause As Button
    Friend WithEvents btnGo As Button
    Friend WithEvents btnGoTo As Button
    Friend WithEvents pbSF1 As PictureBox
    Friend WithEvents pbSF2 As PictureBox
    Friend WithEvents gbTimedFire As GroupBox
    Friend WithEvents pbTFT2A As PictureBox
    Friend WithEvents pbTFS4 As PictureBox
    Friend WithEvents pbTFS3 As PictureBox
    Friend WithEvents pbTFT1A As PictureBox
    Friend WithEvents pbTFS2 As PictureBox
    Friend WithEvents pbTFS1 As PictureBox
    Friend WithEvents cbTimed2Alibi As CheckBox
    Friend WithEvents cbTimed1Alibi As CheckBox
    Friend WithEvents lblTFT1 As Label
    Friend WithEvents lblTFT2 As Label
    Friend WithEvents pbNMCSF As PictureBox
    Friend WithEvents gbRapidFire As GroupBox
    Friend WithEvents lblRFT2 As Label
    Friend WithEvents pbRFT2A As PictureBox
    Friend WithEvents pbRFS4 As PictureBox
    Friend WithEvents pbRFS3 As PictureBox
    Friend WithEvents pbRFT1A As PictureBox
    Friend WithEvents pbRFS2 As PictureBox
    Friend WithEvents pbRFS1 As PictureBox
    Friend WithEvents cbRapid2Alibi As CheckBox
    Friend WithEvents cbRapid1Alibi As CheckBox
    Friend WithEvents lblRFT1 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents mnuMode As ToolStripMenuItem
    Friend WithEvents mnuNMC As ToolStripMenuItem
    Friend WithEvents mnu900 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents mnuManual As ToolStripMenuItem
    Friend WithEvents pbDone As PictureBox
    Friend WithEvents mnuOptions As ToolStripMenuItem
    Friend WithEvents btnFace As Button
    Friend WithEvents btnEdge As System.Windows.Forms.Button
    Friend WithEvents tsStatus As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents mnuExtendOneHalf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExtendOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCOMPort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu10MinSlowFire As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu5MinSlowFire As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHornOn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDoneEarly As System.Windows.Forms.Button
    Friend WithEvents btnPrep As System.Windows.Forms.Button
    Friend WithEvents btnSkipPrep As System.Windows.Forms.Button
    Friend WithEvents pnlTime As System.Windows.Forms.Panel
    Friend WithEvents lblRemainingTime As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuIntCFPistolMatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gbIntCFMatch As System.Windows.Forms.GroupBox
    Friend WithEvents pbIPCSighters As System.Windows.Forms.PictureBox
    Friend WithEvents rbICFRapidFire As System.Windows.Forms.RadioButton
    Friend WithEvents rbICFPrecision As System.Windows.Forms.RadioButton
    Friend WithEvents lblIPCS6 As System.Windows.Forms.Label
    Friend WithEvents lblIPCS5 As System.Windows.Forms.Label
    Friend WithEvents lblIPCS4 As System.Windows.Forms.Label
    Friend WithEvents lblIPCS3 As System.Windows.Forms.Label
    Friend WithEvents lblIPCS2 As System.Windows.Forms.Label
    Friend WithEvents lblIPCS1 As System.Windows.Forms.Label
    Friend WithEvents pbIPCS6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIPCS5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIPCS4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblIPCForRecord As System.Windows.Forms.Label
    Friend WithEvents pbIPCS3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIPCS2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIPCS1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblSighters As System.Windows.Forms.Label
    Friend WithEvents pbB37 As System.Windows.Forms.PictureBox
    Friend WithEvents pbDuelloAlibi As System.Windows.Forms.PictureBox
    Friend WithEvents cbDuelloAlibi As System.Windows.Forms.CheckBox
    Friend WithEvents mnuIntStdPistolMatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gbIntlStdPistol As System.Windows.Forms.GroupBox
    Friend WithEvents cbISP_RA As System.Windows.Forms.CheckBox
    Friend WithEvents cbISP_TA As System.Windows.Forms.CheckBox
    Friend WithEvents cbISP_SA As System.Windows.Forms.CheckBox
    Friend WithEvents lblISP_Alibi As System.Windows.Forms.Label
    Friend WithEvents pbISP_RA As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_TA As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_SA As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_Sighter As System.Windows.Forms.PictureBox
    Friend WithEvents lblISP_Sighter As System.Windows.Forms.Label
    Friend WithEvents lblISP_S4 As System.Windows.Forms.Label
    Friend WithEvents lblISP_S3 As System.Windows.Forms.Label
    Friend WithEvents lblISP_S2 As System.Windows.Forms.Label
    Friend WithEvents lblISP_S1 As System.Windows.Forms.Label
    Friend WithEvents pbISP_R4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_R3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_R2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_R1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_T4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_T3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_T2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_T1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_S4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_S3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_S2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbISP_S1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblISPRapid As System.Windows.Forms.Label
    Friend WithEvents lblISPTimed As System.Windows.Forms.Label
    Friend WithEvents lblISPSlow As System.Windows.Forms.Label
    Friend WithEvents mnuIntRapidFireMatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gbIntRapidFire As System.Windows.Forms.GroupBox
    Friend WithEvents cbIRFM_4sAlibi As System.Windows.Forms.CheckBox
    Friend WithEvents cbIRFM_6sAlibi As System.Windows.Forms.CheckBox
    Friend WithEvents cbIRFM_8sAlibi As System.Windows.Forms.CheckBox
    Friend WithEvents pbIRFM_4SA As System.Windows.Forms.PictureBox
    Friend WithEvents pbIRFM_6SA As System.Windows.Forms.PictureBox
    Friend WithEvents pbIRFM_8SA As System.Windows.Forms.PictureBox
    Friend WithEvents pbIRFM_4S2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIRFM_4S1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIRFM_6S2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIRFM_6S1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIRFM_8S2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIRFM_8S1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbIRFM_8SS As System.Windows.Forms.PictureBox
    Friend WithEvents lblIRFM_Sighters As System.Windows.Forms.Label
    Friend WithEvents lblIRFM_4seconds As System.Windows.Forms.Label
    Friend WithEvents lblIRFM_6seconds As System.Windows.Forms.Label
    Friend WithEvents lblIRFM_8seconds As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFastPrep As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuZombie As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu50yardTurn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuP100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblP100Slow2 As System.Windows.Forms.Label
    Friend WithEvents pbP100Slow2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmRZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmNRZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pbSF1b As System.Windows.Forms.PictureBox
    Friend WithEvents pbSF2b As System.Windows.Forms.PictureBox
    Friend WithEvents mnu5Minx2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmERCRim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmERCCF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmASC900 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmZombie As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cbScream As System.Windows.Forms.CheckBox

End Class
