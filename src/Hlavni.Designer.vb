Partial Class Hlavni
    Inherits System.Windows.Forms.Form

    'POZNAMKA: Nasleduje vyzadovana procedura aplikace Windows Forms
    'Prikaz muze byt upraven pomoci Windows Form Designer.  
    'Neupravujte jej, pokud pouzijete editor Code Editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hlavni))
        Me.prgInstallIE = New System.Windows.Forms.ProgressBar()
        Me.panelLeft = New System.Windows.Forms.Panel()
        Me.lblProgramName = New System.Windows.Forms.Label()
        Me.NastavEN = New System.Windows.Forms.Panel()
        Me.NastavCZ = New System.Windows.Forms.Panel()
        Me.pnlZpusob = New System.Windows.Forms.Panel()
        Me.lblZpusobInstalace = New System.Windows.Forms.Label()
        Me.pnlWelcome = New System.Windows.Forms.Panel()
        Me.lblVitejte = New System.Windows.Forms.Label()
        Me.pnlReq = New System.Windows.Forms.Panel()
        Me.lblPotrebne = New System.Windows.Forms.Label()
        Me.pnlDownload = New System.Windows.Forms.Panel()
        Me.lblStahovani = New System.Windows.Forms.Label()
        Me.pnlInstall = New System.Windows.Forms.Panel()
        Me.lblInstalace = New System.Windows.Forms.Label()
        Me.pnlFinalControl = New System.Windows.Forms.Panel()
        Me.lblFinalControl = New System.Windows.Forms.Label()
        Me.pnlFinish = New System.Windows.Forms.Panel()
        Me.lblFinish = New System.Windows.Forms.Label()
        Me.pInstIE2 = New System.Windows.Forms.Panel()
        Me.lblInstallIE = New System.Windows.Forms.Label()
        Me.grpInstall = New System.Windows.Forms.GroupBox()
        Me.pInstIE = New System.Windows.Forms.Panel()
        Me.lblInstallPIE = New System.Windows.Forms.Label()
        Me.pInstProgram2 = New System.Windows.Forms.Panel()
        Me.lblInstallProgram = New System.Windows.Forms.Label()
        Me.pInstProgram = New System.Windows.Forms.Panel()
        Me.prgInstallProgram = New System.Windows.Forms.ProgressBar()
        Me.lblInstallPProgram = New System.Windows.Forms.Label()
        Me.pInstSQL2 = New System.Windows.Forms.Panel()
        Me.lblInstallSQL = New System.Windows.Forms.Label()
        Me.pInstSQL = New System.Windows.Forms.Panel()
        Me.prgInstallSQL = New System.Windows.Forms.ProgressBar()
        Me.lblInstallPSQL = New System.Windows.Forms.Label()
        Me.pInstPDF2 = New System.Windows.Forms.Panel()
        Me.lblInstallPDF = New System.Windows.Forms.Label()
        Me.pInstPDF = New System.Windows.Forms.Panel()
        Me.prgInstallPDF = New System.Windows.Forms.ProgressBar()
        Me.lblInstallPPDF = New System.Windows.Forms.Label()
        Me.panelInstall = New System.Windows.Forms.Panel()
        Me.prgDownPDF = New System.Windows.Forms.ProgressBar()
        Me.lblStazenoSQL = New System.Windows.Forms.Label()
        Me.lblDownPDF = New System.Windows.Forms.Label()
        Me.lblInstalled4 = New System.Windows.Forms.Label()
        Me.pDownSQL = New System.Windows.Forms.Panel()
        Me.prgDownSQL = New System.Windows.Forms.ProgressBar()
        Me.lblDownSQL = New System.Windows.Forms.Label()
        Me.lblSizeTextSQL = New System.Windows.Forms.Label()
        Me.lblSizeSQL = New System.Windows.Forms.Label()
        Me.lblSpeedSQL = New System.Windows.Forms.Label()
        Me.speedSQL = New System.Windows.Forms.Label()
        Me.lblStazenoPDF = New System.Windows.Forms.Label()
        Me.pDownPDF2 = New System.Windows.Forms.Panel()
        Me.lblInstalled1 = New System.Windows.Forms.Label()
        Me.lblSizeTextPDF = New System.Windows.Forms.Label()
        Me.lblSizePDF = New System.Windows.Forms.Label()
        Me.speedPDF = New System.Windows.Forms.Label()
        Me.lblSpeedPDF = New System.Windows.Forms.Label()
        Me.pDownPDF = New System.Windows.Forms.Panel()
        Me.panelFSQL = New System.Windows.Forms.Panel()
        Me.imgSQLcancel = New System.Windows.Forms.PictureBox()
        Me.imgSQLok = New System.Windows.Forms.PictureBox()
        Me.lblCheckSQL = New System.Windows.Forms.Label()
        Me.imgProgramCancel = New System.Windows.Forms.PictureBox()
        Me.imgProgramOK = New System.Windows.Forms.PictureBox()
        Me.chkFOtevrit = New System.Windows.Forms.CheckBox()
        Me.lblCheckProgram = New System.Windows.Forms.Label()
        Me.panelFProgram = New System.Windows.Forms.Panel()
        Me.imgIEcancel = New System.Windows.Forms.PictureBox()
        Me.imgPDFok = New System.Windows.Forms.PictureBox()
        Me.imgIEok = New System.Windows.Forms.PictureBox()
        Me.imgPDFcancel = New System.Windows.Forms.PictureBox()
        Me.panelFPDF = New System.Windows.Forms.Panel()
        Me.lblCheckPDF = New System.Windows.Forms.Label()
        Me.lblCheckIE = New System.Windows.Forms.Label()
        Me.panelFIE = New System.Windows.Forms.Panel()
        Me.chkFPortex = New System.Windows.Forms.CheckBox()
        Me.buttonFinish = New System.Windows.Forms.Button()
        Me.panelFControl = New System.Windows.Forms.Panel()
        Me.lblError = New System.Windows.Forms.Label()
        Me.grpFControl = New System.Windows.Forms.GroupBox()
        Me.pDownSQL2 = New System.Windows.Forms.Panel()
        Me.prgDownProgram = New System.Windows.Forms.ProgressBar()
        Me.vypnout = New System.Windows.Forms.Panel()
        Me.lblDownProgram = New System.Windows.Forms.Label()
        Me.btnPatch = New System.Windows.Forms.Button()
        Me.grpMethod = New System.Windows.Forms.GroupBox()
        Me.chkProxy = New System.Windows.Forms.CheckBox()
        Me.txtPatch = New System.Windows.Forms.TextBox()
        Me.lblCesta = New System.Windows.Forms.Label()
        Me.lblMethod2_2 = New System.Windows.Forms.Label()
        Me.lblMethod2_1 = New System.Windows.Forms.Label()
        Me.lblMethod1_2 = New System.Windows.Forms.Label()
        Me.lblMethod1_1 = New System.Windows.Forms.Label()
        Me.radOmez = New System.Windows.Forms.RadioButton()
        Me.radFull = New System.Windows.Forms.RadioButton()
        Me.minimize = New System.Windows.Forms.Panel()
        Me.nextMethod = New System.Windows.Forms.Button()
        Me.lblMenuProgress = New System.Windows.Forms.Label()
        Me.panelDownload = New System.Windows.Forms.Panel()
        Me.nextDownload = New System.Windows.Forms.Button()
        Me.backDownload = New System.Windows.Forms.Button()
        Me.grpDownload = New System.Windows.Forms.GroupBox()
        Me.pDownIE = New System.Windows.Forms.Panel()
        Me.prgDownIE = New System.Windows.Forms.ProgressBar()
        Me.lblDownIE = New System.Windows.Forms.Label()
        Me.pDownIE2 = New System.Windows.Forms.Panel()
        Me.lblStazenoIE = New System.Windows.Forms.Label()
        Me.lblInstalled2 = New System.Windows.Forms.Label()
        Me.lblSizeTextIE = New System.Windows.Forms.Label()
        Me.lblSizeIE = New System.Windows.Forms.Label()
        Me.lblSpeedIE = New System.Windows.Forms.Label()
        Me.speedIE = New System.Windows.Forms.Label()
        Me.pDownProgram2 = New System.Windows.Forms.Panel()
        Me.lblStazenoProgram = New System.Windows.Forms.Label()
        Me.lblInstalled3 = New System.Windows.Forms.Label()
        Me.lblSizeTextProgram = New System.Windows.Forms.Label()
        Me.lblSizeProgram = New System.Windows.Forms.Label()
        Me.lblSpeedProgram = New System.Windows.Forms.Label()
        Me.speedProgram = New System.Windows.Forms.Label()
        Me.pDownProgram = New System.Windows.Forms.Panel()
        Me.backMethod = New System.Windows.Forms.Button()
        Me.WelcomeMessageEN = New System.Windows.Forms.ListBox()
        Me.nextWelcome = New System.Windows.Forms.Button()
        Me.WelcomeMessageCZ = New System.Windows.Forms.ListBox()
        Me.panelCheck = New System.Windows.Forms.Panel()
        Me.nextCheck = New System.Windows.Forms.Button()
        Me.grpCheck = New System.Windows.Forms.GroupBox()
        Me.panelComponent3 = New System.Windows.Forms.Panel()
        Me.imgCancelIE = New System.Windows.Forms.PictureBox()
        Me.imgOKIE = New System.Windows.Forms.PictureBox()
        Me.lblControlIE = New System.Windows.Forms.Label()
        Me.panelComponent2 = New System.Windows.Forms.Panel()
        Me.imgCancelSQL = New System.Windows.Forms.PictureBox()
        Me.imgOKSQL = New System.Windows.Forms.PictureBox()
        Me.lblControlSQL = New System.Windows.Forms.Label()
        Me.panelComponent1 = New System.Windows.Forms.Panel()
        Me.imgCancelPDF = New System.Windows.Forms.PictureBox()
        Me.imgOKPDF = New System.Windows.Forms.PictureBox()
        Me.lblControlPDF = New System.Windows.Forms.Label()
        Me.backCheck = New System.Windows.Forms.Button()
        Me.panelWelcome = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.panelMethod = New System.Windows.Forms.Panel()
        Me.PathDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.panelLeft.SuspendLayout()
        Me.pnlZpusob.SuspendLayout()
        Me.pnlWelcome.SuspendLayout()
        Me.pnlReq.SuspendLayout()
        Me.pnlDownload.SuspendLayout()
        Me.pnlInstall.SuspendLayout()
        Me.pnlFinalControl.SuspendLayout()
        Me.pnlFinish.SuspendLayout()
        Me.pInstIE2.SuspendLayout()
        Me.grpInstall.SuspendLayout()
        Me.pInstIE.SuspendLayout()
        Me.pInstProgram2.SuspendLayout()
        Me.pInstProgram.SuspendLayout()
        Me.pInstSQL2.SuspendLayout()
        Me.pInstSQL.SuspendLayout()
        Me.pInstPDF2.SuspendLayout()
        Me.pInstPDF.SuspendLayout()
        Me.panelInstall.SuspendLayout()
        Me.pDownSQL.SuspendLayout()
        Me.pDownPDF2.SuspendLayout()
        Me.pDownPDF.SuspendLayout()
        Me.panelFSQL.SuspendLayout()
        CType(Me.imgSQLcancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgSQLok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgProgramCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgProgramOK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelFProgram.SuspendLayout()
        CType(Me.imgIEcancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgPDFok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgIEok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgPDFcancel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelFPDF.SuspendLayout()
        Me.panelFIE.SuspendLayout()
        Me.panelFControl.SuspendLayout()
        Me.grpFControl.SuspendLayout()
        Me.pDownSQL2.SuspendLayout()
        Me.grpMethod.SuspendLayout()
        Me.panelDownload.SuspendLayout()
        Me.grpDownload.SuspendLayout()
        Me.pDownIE.SuspendLayout()
        Me.pDownIE2.SuspendLayout()
        Me.pDownProgram2.SuspendLayout()
        Me.pDownProgram.SuspendLayout()
        Me.panelCheck.SuspendLayout()
        Me.grpCheck.SuspendLayout()
        Me.panelComponent3.SuspendLayout()
        CType(Me.imgCancelIE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgOKIE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelComponent2.SuspendLayout()
        CType(Me.imgCancelSQL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgOKSQL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelComponent1.SuspendLayout()
        CType(Me.imgCancelPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgOKPDF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelWelcome.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.panelMethod.SuspendLayout()
        Me.SuspendLayout()
        '
        'prgInstallIE
        '
        Me.prgInstallIE.Location = New System.Drawing.Point(200, 3)
        Me.prgInstallIE.Name = "prgInstallIE"
        Me.prgInstallIE.Size = New System.Drawing.Size(276, 23)
        Me.prgInstallIE.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.prgInstallIE.TabIndex = 2
        '
        'panelLeft
        '
        Me.panelLeft.BackgroundImage = CType(resources.GetObject("panelLeft.BackgroundImage"), System.Drawing.Image)
        Me.panelLeft.Controls.Add(Me.lblProgramName)
        Me.panelLeft.Controls.Add(Me.NastavEN)
        Me.panelLeft.Controls.Add(Me.NastavCZ)
        Me.panelLeft.Controls.Add(Me.pnlZpusob)
        Me.panelLeft.Controls.Add(Me.pnlWelcome)
        Me.panelLeft.Controls.Add(Me.pnlReq)
        Me.panelLeft.Controls.Add(Me.pnlDownload)
        Me.panelLeft.Controls.Add(Me.pnlInstall)
        Me.panelLeft.Controls.Add(Me.pnlFinalControl)
        Me.panelLeft.Controls.Add(Me.pnlFinish)
        Me.panelLeft.Location = New System.Drawing.Point(0, 0)
        Me.panelLeft.Name = "panelLeft"
        Me.panelLeft.Size = New System.Drawing.Size(225, 524)
        Me.panelLeft.TabIndex = 5
        '
        'lblProgramName
        '
        Me.lblProgramName.AutoSize = True
        Me.lblProgramName.BackColor = System.Drawing.Color.Transparent
        Me.lblProgramName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblProgramName.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblProgramName.Location = New System.Drawing.Point(164, 496)
        Me.lblProgramName.Name = "lblProgramName"
        Me.lblProgramName.Size = New System.Drawing.Size(42, 16)
        Me.lblProgramName.TabIndex = 24
        Me.lblProgramName.Text = "Kovy"
        '
        'NastavEN
        '
        Me.NastavEN.BackgroundImage = CType(resources.GetObject("NastavEN.BackgroundImage"), System.Drawing.Image)
        Me.NastavEN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NastavEN.Location = New System.Drawing.Point(12, 499)
        Me.NastavEN.Name = "NastavEN"
        Me.NastavEN.Size = New System.Drawing.Size(20, 13)
        Me.NastavEN.TabIndex = 23
        '
        'NastavCZ
        '
        Me.NastavCZ.BackgroundImage = CType(resources.GetObject("NastavCZ.BackgroundImage"), System.Drawing.Image)
        Me.NastavCZ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NastavCZ.Location = New System.Drawing.Point(38, 499)
        Me.NastavCZ.Name = "NastavCZ"
        Me.NastavCZ.Size = New System.Drawing.Size(20, 13)
        Me.NastavCZ.TabIndex = 22
        '
        'pnlZpusob
        '
        Me.pnlZpusob.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pnlZpusob.Controls.Add(Me.lblZpusobInstalace)
        Me.pnlZpusob.Location = New System.Drawing.Point(0, 176)
        Me.pnlZpusob.Name = "pnlZpusob"
        Me.pnlZpusob.Size = New System.Drawing.Size(226, 30)
        Me.pnlZpusob.TabIndex = 20
        '
        'lblZpusobInstalace
        '
        Me.lblZpusobInstalace.AutoSize = True
        Me.lblZpusobInstalace.BackColor = System.Drawing.Color.Transparent
        Me.lblZpusobInstalace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZpusobInstalace.ForeColor = System.Drawing.Color.White
        Me.lblZpusobInstalace.Location = New System.Drawing.Point(12, 5)
        Me.lblZpusobInstalace.Name = "lblZpusobInstalace"
        Me.lblZpusobInstalace.Size = New System.Drawing.Size(184, 20)
        Me.lblZpusobInstalace.TabIndex = 11
        Me.lblZpusobInstalace.Text = "ZPŮSOB INSTALACE"
        '
        'pnlWelcome
        '
        Me.pnlWelcome.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pnlWelcome.Controls.Add(Me.lblVitejte)
        Me.pnlWelcome.Location = New System.Drawing.Point(0, 140)
        Me.pnlWelcome.Name = "pnlWelcome"
        Me.pnlWelcome.Size = New System.Drawing.Size(226, 30)
        Me.pnlWelcome.TabIndex = 21
        '
        'lblVitejte
        '
        Me.lblVitejte.AutoSize = True
        Me.lblVitejte.BackColor = System.Drawing.Color.Transparent
        Me.lblVitejte.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVitejte.ForeColor = System.Drawing.Color.White
        Me.lblVitejte.Location = New System.Drawing.Point(12, 5)
        Me.lblVitejte.Name = "lblVitejte"
        Me.lblVitejte.Size = New System.Drawing.Size(98, 20)
        Me.lblVitejte.TabIndex = 11
        Me.lblVitejte.Text = "WELCOME"
        '
        'pnlReq
        '
        Me.pnlReq.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pnlReq.Controls.Add(Me.lblPotrebne)
        Me.pnlReq.Location = New System.Drawing.Point(0, 212)
        Me.pnlReq.Name = "pnlReq"
        Me.pnlReq.Size = New System.Drawing.Size(226, 30)
        Me.pnlReq.TabIndex = 19
        '
        'lblPotrebne
        '
        Me.lblPotrebne.AutoSize = True
        Me.lblPotrebne.BackColor = System.Drawing.Color.Transparent
        Me.lblPotrebne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPotrebne.ForeColor = System.Drawing.Color.White
        Me.lblPotrebne.Location = New System.Drawing.Point(12, 5)
        Me.lblPotrebne.Name = "lblPotrebne"
        Me.lblPotrebne.Size = New System.Drawing.Size(139, 20)
        Me.lblPotrebne.TabIndex = 11
        Me.lblPotrebne.Text = "REQUIREMENT"
        '
        'pnlDownload
        '
        Me.pnlDownload.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pnlDownload.Controls.Add(Me.lblStahovani)
        Me.pnlDownload.Location = New System.Drawing.Point(0, 248)
        Me.pnlDownload.Name = "pnlDownload"
        Me.pnlDownload.Size = New System.Drawing.Size(226, 30)
        Me.pnlDownload.TabIndex = 18
        '
        'lblStahovani
        '
        Me.lblStahovani.AutoSize = True
        Me.lblStahovani.BackColor = System.Drawing.Color.Transparent
        Me.lblStahovani.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStahovani.ForeColor = System.Drawing.Color.White
        Me.lblStahovani.Location = New System.Drawing.Point(12, 5)
        Me.lblStahovani.Name = "lblStahovani"
        Me.lblStahovani.Size = New System.Drawing.Size(143, 20)
        Me.lblStahovani.TabIndex = 11
        Me.lblStahovani.Text = "DOWNLOADING"
        '
        'pnlInstall
        '
        Me.pnlInstall.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pnlInstall.Controls.Add(Me.lblInstalace)
        Me.pnlInstall.Location = New System.Drawing.Point(0, 284)
        Me.pnlInstall.Name = "pnlInstall"
        Me.pnlInstall.Size = New System.Drawing.Size(226, 30)
        Me.pnlInstall.TabIndex = 16
        '
        'lblInstalace
        '
        Me.lblInstalace.AutoSize = True
        Me.lblInstalace.BackColor = System.Drawing.Color.Transparent
        Me.lblInstalace.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblInstalace.ForeColor = System.Drawing.Color.White
        Me.lblInstalace.Location = New System.Drawing.Point(12, 5)
        Me.lblInstalace.Name = "lblInstalace"
        Me.lblInstalace.Size = New System.Drawing.Size(113, 20)
        Me.lblInstalace.TabIndex = 11
        Me.lblInstalace.Text = "INSTALLING"
        '
        'pnlFinalControl
        '
        Me.pnlFinalControl.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pnlFinalControl.Controls.Add(Me.lblFinalControl)
        Me.pnlFinalControl.Location = New System.Drawing.Point(0, 320)
        Me.pnlFinalControl.Name = "pnlFinalControl"
        Me.pnlFinalControl.Size = New System.Drawing.Size(226, 30)
        Me.pnlFinalControl.TabIndex = 17
        '
        'lblFinalControl
        '
        Me.lblFinalControl.AutoSize = True
        Me.lblFinalControl.BackColor = System.Drawing.Color.Transparent
        Me.lblFinalControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFinalControl.ForeColor = System.Drawing.Color.White
        Me.lblFinalControl.Location = New System.Drawing.Point(12, 5)
        Me.lblFinalControl.Name = "lblFinalControl"
        Me.lblFinalControl.Size = New System.Drawing.Size(148, 20)
        Me.lblFinalControl.TabIndex = 11
        Me.lblFinalControl.Text = "FINAL CONTROL"
        '
        'pnlFinish
        '
        Me.pnlFinish.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pnlFinish.Controls.Add(Me.lblFinish)
        Me.pnlFinish.Location = New System.Drawing.Point(0, 356)
        Me.pnlFinish.Name = "pnlFinish"
        Me.pnlFinish.Size = New System.Drawing.Size(226, 30)
        Me.pnlFinish.TabIndex = 15
        '
        'lblFinish
        '
        Me.lblFinish.AutoSize = True
        Me.lblFinish.BackColor = System.Drawing.Color.Transparent
        Me.lblFinish.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFinish.ForeColor = System.Drawing.Color.White
        Me.lblFinish.Location = New System.Drawing.Point(12, 5)
        Me.lblFinish.Name = "lblFinish"
        Me.lblFinish.Size = New System.Drawing.Size(69, 20)
        Me.lblFinish.TabIndex = 11
        Me.lblFinish.Text = "FINISH"
        '
        'pInstIE2
        '
        Me.pInstIE2.Controls.Add(Me.lblInstallIE)
        Me.pInstIE2.Location = New System.Drawing.Point(15, 131)
        Me.pInstIE2.Name = "pInstIE2"
        Me.pInstIE2.Size = New System.Drawing.Size(480, 29)
        Me.pInstIE2.TabIndex = 1
        '
        'lblInstallIE
        '
        Me.lblInstallIE.AutoSize = True
        Me.lblInstallIE.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblInstallIE.Location = New System.Drawing.Point(19, 8)
        Me.lblInstallIE.Name = "lblInstallIE"
        Me.lblInstallIE.Size = New System.Drawing.Size(45, 13)
        Me.lblInstallIE.TabIndex = 7
        Me.lblInstallIE.Text = "Label1"
        '
        'grpInstall
        '
        Me.grpInstall.Controls.Add(Me.pInstIE)
        Me.grpInstall.Controls.Add(Me.pInstIE2)
        Me.grpInstall.Controls.Add(Me.pInstProgram2)
        Me.grpInstall.Controls.Add(Me.pInstProgram)
        Me.grpInstall.Controls.Add(Me.pInstSQL2)
        Me.grpInstall.Controls.Add(Me.pInstSQL)
        Me.grpInstall.Controls.Add(Me.pInstPDF2)
        Me.grpInstall.Controls.Add(Me.pInstPDF)
        Me.grpInstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpInstall.ForeColor = System.Drawing.Color.White
        Me.grpInstall.Location = New System.Drawing.Point(11, 15)
        Me.grpInstall.Name = "grpInstall"
        Me.grpInstall.Size = New System.Drawing.Size(512, 315)
        Me.grpInstall.TabIndex = 9
        Me.grpInstall.TabStop = False
        Me.grpInstall.Text = "INSTALUJI"
        '
        'pInstIE
        '
        Me.pInstIE.BackColor = System.Drawing.Color.DimGray
        Me.pInstIE.Controls.Add(Me.prgInstallIE)
        Me.pInstIE.Controls.Add(Me.lblInstallPIE)
        Me.pInstIE.Location = New System.Drawing.Point(15, 96)
        Me.pInstIE.Name = "pInstIE"
        Me.pInstIE.Size = New System.Drawing.Size(480, 29)
        Me.pInstIE.TabIndex = 1
        '
        'lblInstallPIE
        '
        Me.lblInstallPIE.AutoSize = True
        Me.lblInstallPIE.Location = New System.Drawing.Point(18, 8)
        Me.lblInstallPIE.Name = "lblInstallPIE"
        Me.lblInstallPIE.Size = New System.Drawing.Size(157, 13)
        Me.lblInstallPIE.TabIndex = 2
        Me.lblInstallPIE.Text = "Microsoft Internet Explorer"
        '
        'pInstProgram2
        '
        Me.pInstProgram2.Controls.Add(Me.lblInstallProgram)
        Me.pInstProgram2.Location = New System.Drawing.Point(15, 201)
        Me.pInstProgram2.Name = "pInstProgram2"
        Me.pInstProgram2.Size = New System.Drawing.Size(480, 29)
        Me.pInstProgram2.TabIndex = 7
        '
        'lblInstallProgram
        '
        Me.lblInstallProgram.AutoSize = True
        Me.lblInstallProgram.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblInstallProgram.Location = New System.Drawing.Point(19, 8)
        Me.lblInstallProgram.Name = "lblInstallProgram"
        Me.lblInstallProgram.Size = New System.Drawing.Size(45, 13)
        Me.lblInstallProgram.TabIndex = 8
        Me.lblInstallProgram.Text = "Label1"
        '
        'pInstProgram
        '
        Me.pInstProgram.BackColor = System.Drawing.Color.DimGray
        Me.pInstProgram.Controls.Add(Me.prgInstallProgram)
        Me.pInstProgram.Controls.Add(Me.lblInstallPProgram)
        Me.pInstProgram.Location = New System.Drawing.Point(15, 166)
        Me.pInstProgram.Name = "pInstProgram"
        Me.pInstProgram.Size = New System.Drawing.Size(480, 29)
        Me.pInstProgram.TabIndex = 3
        '
        'prgInstallProgram
        '
        Me.prgInstallProgram.Location = New System.Drawing.Point(200, 3)
        Me.prgInstallProgram.Name = "prgInstallProgram"
        Me.prgInstallProgram.Size = New System.Drawing.Size(276, 23)
        Me.prgInstallProgram.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.prgInstallProgram.TabIndex = 2
        '
        'lblInstallPProgram
        '
        Me.lblInstallPProgram.AutoSize = True
        Me.lblInstallPProgram.ForeColor = System.Drawing.Color.LightCoral
        Me.lblInstallPProgram.Location = New System.Drawing.Point(18, 8)
        Me.lblInstallPProgram.Name = "lblInstallPProgram"
        Me.lblInstallPProgram.Size = New System.Drawing.Size(35, 13)
        Me.lblInstallPProgram.TabIndex = 2
        Me.lblInstallPProgram.Text = "Kovy"
        '
        'pInstSQL2
        '
        Me.pInstSQL2.Controls.Add(Me.lblInstallSQL)
        Me.pInstSQL2.Location = New System.Drawing.Point(15, 271)
        Me.pInstSQL2.Name = "pInstSQL2"
        Me.pInstSQL2.Size = New System.Drawing.Size(480, 29)
        Me.pInstSQL2.TabIndex = 1
        '
        'lblInstallSQL
        '
        Me.lblInstallSQL.AutoSize = True
        Me.lblInstallSQL.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblInstallSQL.Location = New System.Drawing.Point(18, 8)
        Me.lblInstallSQL.Name = "lblInstallSQL"
        Me.lblInstallSQL.Size = New System.Drawing.Size(45, 13)
        Me.lblInstallSQL.TabIndex = 6
        Me.lblInstallSQL.Text = "Label1"
        '
        'pInstSQL
        '
        Me.pInstSQL.BackColor = System.Drawing.Color.DimGray
        Me.pInstSQL.Controls.Add(Me.prgInstallSQL)
        Me.pInstSQL.Controls.Add(Me.lblInstallPSQL)
        Me.pInstSQL.Location = New System.Drawing.Point(15, 236)
        Me.pInstSQL.Name = "pInstSQL"
        Me.pInstSQL.Size = New System.Drawing.Size(480, 29)
        Me.pInstSQL.TabIndex = 1
        '
        'prgInstallSQL
        '
        Me.prgInstallSQL.Location = New System.Drawing.Point(200, 3)
        Me.prgInstallSQL.Name = "prgInstallSQL"
        Me.prgInstallSQL.Size = New System.Drawing.Size(276, 23)
        Me.prgInstallSQL.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.prgInstallSQL.TabIndex = 2
        '
        'lblInstallPSQL
        '
        Me.lblInstallPSQL.AutoSize = True
        Me.lblInstallPSQL.Location = New System.Drawing.Point(18, 8)
        Me.lblInstallPSQL.Name = "lblInstallPSQL"
        Me.lblInstallPSQL.Size = New System.Drawing.Size(128, 13)
        Me.lblInstallPSQL.TabIndex = 1
        Me.lblInstallPSQL.Text = "Microsoft SQL Server"
        '
        'pInstPDF2
        '
        Me.pInstPDF2.Controls.Add(Me.lblInstallPDF)
        Me.pInstPDF2.Location = New System.Drawing.Point(15, 61)
        Me.pInstPDF2.Name = "pInstPDF2"
        Me.pInstPDF2.Size = New System.Drawing.Size(480, 29)
        Me.pInstPDF2.TabIndex = 1
        '
        'lblInstallPDF
        '
        Me.lblInstallPDF.AutoSize = True
        Me.lblInstallPDF.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblInstallPDF.Location = New System.Drawing.Point(18, 8)
        Me.lblInstallPDF.Name = "lblInstallPDF"
        Me.lblInstallPDF.Size = New System.Drawing.Size(45, 13)
        Me.lblInstallPDF.TabIndex = 5
        Me.lblInstallPDF.Text = "Label1"
        '
        'pInstPDF
        '
        Me.pInstPDF.BackColor = System.Drawing.Color.DimGray
        Me.pInstPDF.Controls.Add(Me.prgInstallPDF)
        Me.pInstPDF.Controls.Add(Me.lblInstallPPDF)
        Me.pInstPDF.Location = New System.Drawing.Point(15, 25)
        Me.pInstPDF.Name = "pInstPDF"
        Me.pInstPDF.Size = New System.Drawing.Size(480, 29)
        Me.pInstPDF.TabIndex = 0
        '
        'prgInstallPDF
        '
        Me.prgInstallPDF.BackColor = System.Drawing.Color.DimGray
        Me.prgInstallPDF.Location = New System.Drawing.Point(201, 3)
        Me.prgInstallPDF.Name = "prgInstallPDF"
        Me.prgInstallPDF.Size = New System.Drawing.Size(276, 23)
        Me.prgInstallPDF.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.prgInstallPDF.TabIndex = 1
        '
        'lblInstallPPDF
        '
        Me.lblInstallPPDF.AutoSize = True
        Me.lblInstallPPDF.ForeColor = System.Drawing.Color.White
        Me.lblInstallPPDF.Location = New System.Drawing.Point(19, 9)
        Me.lblInstallPPDF.Name = "lblInstallPPDF"
        Me.lblInstallPPDF.Size = New System.Drawing.Size(116, 13)
        Me.lblInstallPPDF.TabIndex = 0
        Me.lblInstallPPDF.Text = "Adobe PDF Reader"
        '
        'panelInstall
        '
        Me.panelInstall.BackColor = System.Drawing.Color.Transparent
        Me.panelInstall.BackgroundImage = CType(resources.GetObject("panelInstall.BackgroundImage"), System.Drawing.Image)
        Me.panelInstall.Controls.Add(Me.grpInstall)
        Me.panelInstall.Location = New System.Drawing.Point(754, 524)
        Me.panelInstall.Name = "panelInstall"
        Me.panelInstall.Size = New System.Drawing.Size(529, 411)
        Me.panelInstall.TabIndex = 10
        Me.panelInstall.Visible = False
        '
        'prgDownPDF
        '
        Me.prgDownPDF.BackColor = System.Drawing.Color.DimGray
        Me.prgDownPDF.Location = New System.Drawing.Point(201, 3)
        Me.prgDownPDF.Name = "prgDownPDF"
        Me.prgDownPDF.Size = New System.Drawing.Size(276, 23)
        Me.prgDownPDF.TabIndex = 1
        '
        'lblStazenoSQL
        '
        Me.lblStazenoSQL.AutoSize = True
        Me.lblStazenoSQL.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblStazenoSQL.Location = New System.Drawing.Point(18, 8)
        Me.lblStazenoSQL.Name = "lblStazenoSQL"
        Me.lblStazenoSQL.Size = New System.Drawing.Size(45, 13)
        Me.lblStazenoSQL.TabIndex = 9
        Me.lblStazenoSQL.Text = "Label1"
        Me.lblStazenoSQL.Visible = False
        '
        'lblDownPDF
        '
        Me.lblDownPDF.AutoSize = True
        Me.lblDownPDF.ForeColor = System.Drawing.Color.White
        Me.lblDownPDF.Location = New System.Drawing.Point(19, 9)
        Me.lblDownPDF.Name = "lblDownPDF"
        Me.lblDownPDF.Size = New System.Drawing.Size(116, 13)
        Me.lblDownPDF.TabIndex = 0
        Me.lblDownPDF.Text = "Adobe PDF Reader"
        '
        'lblInstalled4
        '
        Me.lblInstalled4.AutoSize = True
        Me.lblInstalled4.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblInstalled4.Location = New System.Drawing.Point(18, 8)
        Me.lblInstalled4.Name = "lblInstalled4"
        Me.lblInstalled4.Size = New System.Drawing.Size(45, 13)
        Me.lblInstalled4.TabIndex = 6
        Me.lblInstalled4.Text = "Label1"
        Me.lblInstalled4.Visible = False
        '
        'pDownSQL
        '
        Me.pDownSQL.BackColor = System.Drawing.Color.DimGray
        Me.pDownSQL.Controls.Add(Me.prgDownSQL)
        Me.pDownSQL.Controls.Add(Me.lblDownSQL)
        Me.pDownSQL.Location = New System.Drawing.Point(15, 236)
        Me.pDownSQL.Name = "pDownSQL"
        Me.pDownSQL.Size = New System.Drawing.Size(480, 29)
        Me.pDownSQL.TabIndex = 1
        '
        'prgDownSQL
        '
        Me.prgDownSQL.Location = New System.Drawing.Point(200, 3)
        Me.prgDownSQL.Name = "prgDownSQL"
        Me.prgDownSQL.Size = New System.Drawing.Size(276, 23)
        Me.prgDownSQL.TabIndex = 2
        '
        'lblDownSQL
        '
        Me.lblDownSQL.AutoSize = True
        Me.lblDownSQL.Location = New System.Drawing.Point(18, 8)
        Me.lblDownSQL.Name = "lblDownSQL"
        Me.lblDownSQL.Size = New System.Drawing.Size(128, 13)
        Me.lblDownSQL.TabIndex = 1
        Me.lblDownSQL.Text = "Microsoft SQL Server"
        '
        'lblSizeTextSQL
        '
        Me.lblSizeTextSQL.Location = New System.Drawing.Point(299, 8)
        Me.lblSizeTextSQL.Name = "lblSizeTextSQL"
        Me.lblSizeTextSQL.Size = New System.Drawing.Size(73, 13)
        Me.lblSizeTextSQL.TabIndex = 5
        Me.lblSizeTextSQL.Text = "Velikost:"
        Me.lblSizeTextSQL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSizeSQL
        '
        Me.lblSizeSQL.Location = New System.Drawing.Point(378, 8)
        Me.lblSizeSQL.Name = "lblSizeSQL"
        Me.lblSizeSQL.Size = New System.Drawing.Size(85, 13)
        Me.lblSizeSQL.TabIndex = 3
        Me.lblSizeSQL.Text = "0 MB"
        '
        'lblSpeedSQL
        '
        Me.lblSpeedSQL.Location = New System.Drawing.Point(18, 8)
        Me.lblSpeedSQL.Name = "lblSpeedSQL"
        Me.lblSpeedSQL.Size = New System.Drawing.Size(60, 13)
        Me.lblSpeedSQL.TabIndex = 2
        Me.lblSpeedSQL.Text = "Rychlost:"
        Me.lblSpeedSQL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'speedSQL
        '
        Me.speedSQL.AutoSize = True
        Me.speedSQL.Location = New System.Drawing.Point(84, 8)
        Me.speedSQL.Name = "speedSQL"
        Me.speedSQL.Size = New System.Drawing.Size(44, 13)
        Me.speedSQL.TabIndex = 2
        Me.speedSQL.Text = "0 kb/s"
        '
        'lblStazenoPDF
        '
        Me.lblStazenoPDF.AutoSize = True
        Me.lblStazenoPDF.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblStazenoPDF.Location = New System.Drawing.Point(18, 8)
        Me.lblStazenoPDF.Name = "lblStazenoPDF"
        Me.lblStazenoPDF.Size = New System.Drawing.Size(45, 13)
        Me.lblStazenoPDF.TabIndex = 6
        Me.lblStazenoPDF.Text = "Label1"
        Me.lblStazenoPDF.Visible = False
        '
        'pDownPDF2
        '
        Me.pDownPDF2.Controls.Add(Me.lblStazenoPDF)
        Me.pDownPDF2.Controls.Add(Me.lblInstalled1)
        Me.pDownPDF2.Controls.Add(Me.lblSizeTextPDF)
        Me.pDownPDF2.Controls.Add(Me.lblSizePDF)
        Me.pDownPDF2.Controls.Add(Me.speedPDF)
        Me.pDownPDF2.Controls.Add(Me.lblSpeedPDF)
        Me.pDownPDF2.Location = New System.Drawing.Point(15, 61)
        Me.pDownPDF2.Name = "pDownPDF2"
        Me.pDownPDF2.Size = New System.Drawing.Size(480, 29)
        Me.pDownPDF2.TabIndex = 1
        '
        'lblInstalled1
        '
        Me.lblInstalled1.AutoSize = True
        Me.lblInstalled1.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblInstalled1.Location = New System.Drawing.Point(19, 8)
        Me.lblInstalled1.Name = "lblInstalled1"
        Me.lblInstalled1.Size = New System.Drawing.Size(45, 13)
        Me.lblInstalled1.TabIndex = 5
        Me.lblInstalled1.Text = "Label1"
        Me.lblInstalled1.Visible = False
        '
        'lblSizeTextPDF
        '
        Me.lblSizeTextPDF.Location = New System.Drawing.Point(300, 9)
        Me.lblSizeTextPDF.Name = "lblSizeTextPDF"
        Me.lblSizeTextPDF.Size = New System.Drawing.Size(73, 13)
        Me.lblSizeTextPDF.TabIndex = 4
        Me.lblSizeTextPDF.Text = "Velikost:"
        Me.lblSizeTextPDF.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSizePDF
        '
        Me.lblSizePDF.Location = New System.Drawing.Point(379, 9)
        Me.lblSizePDF.Name = "lblSizePDF"
        Me.lblSizePDF.Size = New System.Drawing.Size(85, 13)
        Me.lblSizePDF.TabIndex = 2
        Me.lblSizePDF.Text = "0 MB"
        '
        'speedPDF
        '
        Me.speedPDF.AutoSize = True
        Me.speedPDF.Location = New System.Drawing.Point(85, 8)
        Me.speedPDF.Name = "speedPDF"
        Me.speedPDF.Size = New System.Drawing.Size(44, 13)
        Me.speedPDF.TabIndex = 1
        Me.speedPDF.Text = "0 kb/s"
        '
        'lblSpeedPDF
        '
        Me.lblSpeedPDF.Location = New System.Drawing.Point(19, 8)
        Me.lblSpeedPDF.Name = "lblSpeedPDF"
        Me.lblSpeedPDF.Size = New System.Drawing.Size(60, 13)
        Me.lblSpeedPDF.TabIndex = 0
        Me.lblSpeedPDF.Text = "Rychlost:"
        Me.lblSpeedPDF.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pDownPDF
        '
        Me.pDownPDF.BackColor = System.Drawing.Color.DimGray
        Me.pDownPDF.Controls.Add(Me.prgDownPDF)
        Me.pDownPDF.Controls.Add(Me.lblDownPDF)
        Me.pDownPDF.Location = New System.Drawing.Point(15, 25)
        Me.pDownPDF.Name = "pDownPDF"
        Me.pDownPDF.Size = New System.Drawing.Size(480, 29)
        Me.pDownPDF.TabIndex = 0
        '
        'panelFSQL
        '
        Me.panelFSQL.Controls.Add(Me.imgSQLcancel)
        Me.panelFSQL.Controls.Add(Me.imgSQLok)
        Me.panelFSQL.Controls.Add(Me.lblCheckSQL)
        Me.panelFSQL.Location = New System.Drawing.Point(6, 135)
        Me.panelFSQL.Name = "panelFSQL"
        Me.panelFSQL.Size = New System.Drawing.Size(497, 31)
        Me.panelFSQL.TabIndex = 1
        '
        'imgSQLcancel
        '
        Me.imgSQLcancel.BackgroundImage = CType(resources.GetObject("imgSQLcancel.BackgroundImage"), System.Drawing.Image)
        Me.imgSQLcancel.Location = New System.Drawing.Point(469, 6)
        Me.imgSQLcancel.Name = "imgSQLcancel"
        Me.imgSQLcancel.Size = New System.Drawing.Size(20, 20)
        Me.imgSQLcancel.TabIndex = 3
        Me.imgSQLcancel.TabStop = False
        Me.imgSQLcancel.Visible = False
        '
        'imgSQLok
        '
        Me.imgSQLok.BackgroundImage = CType(resources.GetObject("imgSQLok.BackgroundImage"), System.Drawing.Image)
        Me.imgSQLok.Location = New System.Drawing.Point(470, 6)
        Me.imgSQLok.Name = "imgSQLok"
        Me.imgSQLok.Size = New System.Drawing.Size(20, 20)
        Me.imgSQLok.TabIndex = 2
        Me.imgSQLok.TabStop = False
        Me.imgSQLok.Visible = False
        '
        'lblCheckSQL
        '
        Me.lblCheckSQL.AutoSize = True
        Me.lblCheckSQL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCheckSQL.Location = New System.Drawing.Point(13, 8)
        Me.lblCheckSQL.Name = "lblCheckSQL"
        Me.lblCheckSQL.Size = New System.Drawing.Size(201, 16)
        Me.lblCheckSQL.TabIndex = 1
        Me.lblCheckSQL.Text = "Check Microsoft SQL Server"
        '
        'imgProgramCancel
        '
        Me.imgProgramCancel.BackgroundImage = CType(resources.GetObject("imgProgramCancel.BackgroundImage"), System.Drawing.Image)
        Me.imgProgramCancel.Location = New System.Drawing.Point(469, 6)
        Me.imgProgramCancel.Name = "imgProgramCancel"
        Me.imgProgramCancel.Size = New System.Drawing.Size(20, 20)
        Me.imgProgramCancel.TabIndex = 3
        Me.imgProgramCancel.TabStop = False
        Me.imgProgramCancel.Visible = False
        '
        'imgProgramOK
        '
        Me.imgProgramOK.BackgroundImage = CType(resources.GetObject("imgProgramOK.BackgroundImage"), System.Drawing.Image)
        Me.imgProgramOK.Location = New System.Drawing.Point(470, 6)
        Me.imgProgramOK.Name = "imgProgramOK"
        Me.imgProgramOK.Size = New System.Drawing.Size(20, 20)
        Me.imgProgramOK.TabIndex = 2
        Me.imgProgramOK.TabStop = False
        Me.imgProgramOK.Visible = False
        '
        'chkFOtevrit
        '
        Me.chkFOtevrit.AutoSize = True
        Me.chkFOtevrit.ForeColor = System.Drawing.SystemColors.Window
        Me.chkFOtevrit.Location = New System.Drawing.Point(36, 206)
        Me.chkFOtevrit.Name = "chkFOtevrit"
        Me.chkFOtevrit.Size = New System.Drawing.Size(153, 17)
        Me.chkFOtevrit.TabIndex = 17
        Me.chkFOtevrit.Text = "Otevrit slozku s programem"
        Me.chkFOtevrit.UseVisualStyleBackColor = True
        '
        'lblCheckProgram
        '
        Me.lblCheckProgram.AutoSize = True
        Me.lblCheckProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCheckProgram.Location = New System.Drawing.Point(13, 8)
        Me.lblCheckProgram.Name = "lblCheckProgram"
        Me.lblCheckProgram.Size = New System.Drawing.Size(102, 16)
        Me.lblCheckProgram.TabIndex = 1
        Me.lblCheckProgram.Text = "Check EviNor"
        '
        'panelFProgram
        '
        Me.panelFProgram.Controls.Add(Me.imgProgramCancel)
        Me.panelFProgram.Controls.Add(Me.imgProgramOK)
        Me.panelFProgram.Controls.Add(Me.lblCheckProgram)
        Me.panelFProgram.Location = New System.Drawing.Point(6, 98)
        Me.panelFProgram.Name = "panelFProgram"
        Me.panelFProgram.Size = New System.Drawing.Size(497, 31)
        Me.panelFProgram.TabIndex = 4
        '
        'imgIEcancel
        '
        Me.imgIEcancel.BackgroundImage = CType(resources.GetObject("imgIEcancel.BackgroundImage"), System.Drawing.Image)
        Me.imgIEcancel.Location = New System.Drawing.Point(469, 6)
        Me.imgIEcancel.Name = "imgIEcancel"
        Me.imgIEcancel.Size = New System.Drawing.Size(20, 20)
        Me.imgIEcancel.TabIndex = 4
        Me.imgIEcancel.TabStop = False
        Me.imgIEcancel.Visible = False
        '
        'imgPDFok
        '
        Me.imgPDFok.BackgroundImage = CType(resources.GetObject("imgPDFok.BackgroundImage"), System.Drawing.Image)
        Me.imgPDFok.Location = New System.Drawing.Point(470, 6)
        Me.imgPDFok.Name = "imgPDFok"
        Me.imgPDFok.Size = New System.Drawing.Size(20, 20)
        Me.imgPDFok.TabIndex = 1
        Me.imgPDFok.TabStop = False
        Me.imgPDFok.Visible = False
        '
        'imgIEok
        '
        Me.imgIEok.BackgroundImage = CType(resources.GetObject("imgIEok.BackgroundImage"), System.Drawing.Image)
        Me.imgIEok.Location = New System.Drawing.Point(470, 6)
        Me.imgIEok.Name = "imgIEok"
        Me.imgIEok.Size = New System.Drawing.Size(20, 20)
        Me.imgIEok.TabIndex = 3
        Me.imgIEok.TabStop = False
        Me.imgIEok.Visible = False
        '
        'imgPDFcancel
        '
        Me.imgPDFcancel.BackgroundImage = CType(resources.GetObject("imgPDFcancel.BackgroundImage"), System.Drawing.Image)
        Me.imgPDFcancel.Location = New System.Drawing.Point(470, 6)
        Me.imgPDFcancel.Name = "imgPDFcancel"
        Me.imgPDFcancel.Size = New System.Drawing.Size(20, 20)
        Me.imgPDFcancel.TabIndex = 2
        Me.imgPDFcancel.TabStop = False
        Me.imgPDFcancel.Visible = False
        '
        'panelFPDF
        '
        Me.panelFPDF.Controls.Add(Me.imgPDFcancel)
        Me.panelFPDF.Controls.Add(Me.imgPDFok)
        Me.panelFPDF.Controls.Add(Me.lblCheckPDF)
        Me.panelFPDF.Location = New System.Drawing.Point(6, 24)
        Me.panelFPDF.Name = "panelFPDF"
        Me.panelFPDF.Size = New System.Drawing.Size(497, 31)
        Me.panelFPDF.TabIndex = 0
        '
        'lblCheckPDF
        '
        Me.lblCheckPDF.AutoSize = True
        Me.lblCheckPDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCheckPDF.Location = New System.Drawing.Point(13, 8)
        Me.lblCheckPDF.Name = "lblCheckPDF"
        Me.lblCheckPDF.Size = New System.Drawing.Size(191, 16)
        Me.lblCheckPDF.TabIndex = 0
        Me.lblCheckPDF.Text = "Check Adobe PDF Reader"
        '
        'lblCheckIE
        '
        Me.lblCheckIE.AutoSize = True
        Me.lblCheckIE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCheckIE.Location = New System.Drawing.Point(13, 8)
        Me.lblCheckIE.Name = "lblCheckIE"
        Me.lblCheckIE.Size = New System.Drawing.Size(180, 16)
        Me.lblCheckIE.TabIndex = 1
        Me.lblCheckIE.Text = "Check Microsoft Explorer"
        '
        'panelFIE
        '
        Me.panelFIE.Controls.Add(Me.imgIEcancel)
        Me.panelFIE.Controls.Add(Me.imgIEok)
        Me.panelFIE.Controls.Add(Me.lblCheckIE)
        Me.panelFIE.Location = New System.Drawing.Point(6, 61)
        Me.panelFIE.Name = "panelFIE"
        Me.panelFIE.Size = New System.Drawing.Size(497, 31)
        Me.panelFIE.TabIndex = 1
        '
        'chkFPortex
        '
        Me.chkFPortex.AutoSize = True
        Me.chkFPortex.ForeColor = System.Drawing.SystemColors.Window
        Me.chkFPortex.Location = New System.Drawing.Point(36, 229)
        Me.chkFPortex.Name = "chkFPortex"
        Me.chkFPortex.Size = New System.Drawing.Size(91, 17)
        Me.chkFPortex.TabIndex = 16
        Me.chkFPortex.Text = "Spustit Portex"
        Me.chkFPortex.UseVisualStyleBackColor = True
        '
        'buttonFinish
        '
        Me.buttonFinish.Location = New System.Drawing.Point(406, 364)
        Me.buttonFinish.Name = "buttonFinish"
        Me.buttonFinish.Size = New System.Drawing.Size(112, 33)
        Me.buttonFinish.TabIndex = 13
        Me.buttonFinish.Text = "Dokončit"
        Me.buttonFinish.UseVisualStyleBackColor = True
        '
        'panelFControl
        '
        Me.panelFControl.BackColor = System.Drawing.Color.Transparent
        Me.panelFControl.BackgroundImage = CType(resources.GetObject("panelFControl.BackgroundImage"), System.Drawing.Image)
        Me.panelFControl.Controls.Add(Me.lblError)
        Me.panelFControl.Controls.Add(Me.chkFOtevrit)
        Me.panelFControl.Controls.Add(Me.chkFPortex)
        Me.panelFControl.Controls.Add(Me.buttonFinish)
        Me.panelFControl.Controls.Add(Me.grpFControl)
        Me.panelFControl.Location = New System.Drawing.Point(1283, 524)
        Me.panelFControl.Name = "panelFControl"
        Me.panelFControl.Size = New System.Drawing.Size(529, 411)
        Me.panelFControl.TabIndex = 12
        Me.panelFControl.Visible = False
        '
        'lblError
        '
        Me.lblError.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblError.ForeColor = System.Drawing.Color.LightCoral
        Me.lblError.Location = New System.Drawing.Point(20, 267)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(490, 63)
        Me.lblError.TabIndex = 18
        Me.lblError.Text = "Varování"
        Me.lblError.Visible = False
        '
        'grpFControl
        '
        Me.grpFControl.Controls.Add(Me.panelFProgram)
        Me.grpFControl.Controls.Add(Me.panelFSQL)
        Me.grpFControl.Controls.Add(Me.panelFIE)
        Me.grpFControl.Controls.Add(Me.panelFPDF)
        Me.grpFControl.ForeColor = System.Drawing.Color.White
        Me.grpFControl.Location = New System.Drawing.Point(14, 15)
        Me.grpFControl.Name = "grpFControl"
        Me.grpFControl.Size = New System.Drawing.Size(510, 172)
        Me.grpFControl.TabIndex = 8
        Me.grpFControl.TabStop = False
        Me.grpFControl.Text = "FINAL CONTROL"
        '
        'pDownSQL2
        '
        Me.pDownSQL2.Controls.Add(Me.lblStazenoSQL)
        Me.pDownSQL2.Controls.Add(Me.lblInstalled4)
        Me.pDownSQL2.Controls.Add(Me.lblSizeTextSQL)
        Me.pDownSQL2.Controls.Add(Me.lblSizeSQL)
        Me.pDownSQL2.Controls.Add(Me.lblSpeedSQL)
        Me.pDownSQL2.Controls.Add(Me.speedSQL)
        Me.pDownSQL2.Location = New System.Drawing.Point(15, 271)
        Me.pDownSQL2.Name = "pDownSQL2"
        Me.pDownSQL2.Size = New System.Drawing.Size(480, 29)
        Me.pDownSQL2.TabIndex = 1
        '
        'prgDownProgram
        '
        Me.prgDownProgram.Location = New System.Drawing.Point(200, 3)
        Me.prgDownProgram.Name = "prgDownProgram"
        Me.prgDownProgram.Size = New System.Drawing.Size(276, 23)
        Me.prgDownProgram.TabIndex = 2
        '
        'vypnout
        '
        Me.vypnout.BackColor = System.Drawing.Color.Firebrick
        Me.vypnout.BackgroundImage = CType(resources.GetObject("vypnout.BackgroundImage"), System.Drawing.Image)
        Me.vypnout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.vypnout.Location = New System.Drawing.Point(474, 0)
        Me.vypnout.Name = "vypnout"
        Me.vypnout.Size = New System.Drawing.Size(40, 17)
        Me.vypnout.TabIndex = 2
        '
        'lblDownProgram
        '
        Me.lblDownProgram.AutoSize = True
        Me.lblDownProgram.Location = New System.Drawing.Point(18, 8)
        Me.lblDownProgram.Name = "lblDownProgram"
        Me.lblDownProgram.Size = New System.Drawing.Size(35, 13)
        Me.lblDownProgram.TabIndex = 2
        Me.lblDownProgram.Text = "Kovy"
        '
        'btnPatch
        '
        Me.btnPatch.ForeColor = System.Drawing.Color.Black
        Me.btnPatch.Location = New System.Drawing.Point(454, 207)
        Me.btnPatch.Name = "btnPatch"
        Me.btnPatch.Size = New System.Drawing.Size(35, 20)
        Me.btnPatch.TabIndex = 8
        Me.btnPatch.Text = "•••"
        Me.btnPatch.UseVisualStyleBackColor = True
        '
        'grpMethod
        '
        Me.grpMethod.Controls.Add(Me.chkProxy)
        Me.grpMethod.Controls.Add(Me.btnPatch)
        Me.grpMethod.Controls.Add(Me.txtPatch)
        Me.grpMethod.Controls.Add(Me.lblCesta)
        Me.grpMethod.Controls.Add(Me.lblMethod2_2)
        Me.grpMethod.Controls.Add(Me.lblMethod2_1)
        Me.grpMethod.Controls.Add(Me.lblMethod1_2)
        Me.grpMethod.Controls.Add(Me.lblMethod1_1)
        Me.grpMethod.Controls.Add(Me.radOmez)
        Me.grpMethod.Controls.Add(Me.radFull)
        Me.grpMethod.ForeColor = System.Drawing.Color.White
        Me.grpMethod.Location = New System.Drawing.Point(13, 13)
        Me.grpMethod.Name = "grpMethod"
        Me.grpMethod.Size = New System.Drawing.Size(510, 253)
        Me.grpMethod.TabIndex = 11
        Me.grpMethod.TabStop = False
        Me.grpMethod.Text = "ZPŮSOB INSTALACE"
        '
        'chkProxy
        '
        Me.chkProxy.AutoSize = True
        Me.chkProxy.Location = New System.Drawing.Point(23, 164)
        Me.chkProxy.Name = "chkProxy"
        Me.chkProxy.Size = New System.Drawing.Size(186, 17)
        Me.chkProxy.TabIndex = 9
        Me.chkProxy.Text = "Pro stahování použít proxy server"
        Me.chkProxy.UseVisualStyleBackColor = True
        '
        'txtPatch
        '
        Me.txtPatch.Location = New System.Drawing.Point(23, 207)
        Me.txtPatch.Name = "txtPatch"
        Me.txtPatch.Size = New System.Drawing.Size(425, 20)
        Me.txtPatch.TabIndex = 7
        Me.txtPatch.Text = "C:\Program Files\Kovy32"
        '
        'lblCesta
        '
        Me.lblCesta.AutoSize = True
        Me.lblCesta.Location = New System.Drawing.Point(20, 191)
        Me.lblCesta.Name = "lblCesta"
        Me.lblCesta.Size = New System.Drawing.Size(38, 13)
        Me.lblCesta.TabIndex = 6
        Me.lblCesta.Text = "Patch:"
        '
        'lblMethod2_2
        '
        Me.lblMethod2_2.AutoSize = True
        Me.lblMethod2_2.Location = New System.Drawing.Point(41, 133)
        Me.lblMethod2_2.Name = "lblMethod2_2"
        Me.lblMethod2_2.Size = New System.Drawing.Size(117, 13)
        Me.lblMethod2_2.TabIndex = 5
        Me.lblMethod2_2.Text = "Použití: Na stanici sítě."
        '
        'lblMethod2_1
        '
        Me.lblMethod2_1.AutoSize = True
        Me.lblMethod2_1.Location = New System.Drawing.Point(41, 115)
        Me.lblMethod2_1.Name = "lblMethod2_1"
        Me.lblMethod2_1.Size = New System.Drawing.Size(116, 13)
        Me.lblMethod2_1.TabIndex = 4
        Me.lblMethod2_1.Text = "Bez datových souborů."
        '
        'lblMethod1_2
        '
        Me.lblMethod1_2.AutoSize = True
        Me.lblMethod1_2.Location = New System.Drawing.Point(41, 66)
        Me.lblMethod1_2.Name = "lblMethod1_2"
        Me.lblMethod1_2.Size = New System.Drawing.Size(205, 13)
        Me.lblMethod1_2.TabIndex = 3
        Me.lblMethod1_2.Text = "Použití: Na lokální počítači,nebo serveru."
        '
        'lblMethod1_1
        '
        Me.lblMethod1_1.AutoSize = True
        Me.lblMethod1_1.Location = New System.Drawing.Point(41, 48)
        Me.lblMethod1_1.Name = "lblMethod1_1"
        Me.lblMethod1_1.Size = New System.Drawing.Size(132, 13)
        Me.lblMethod1_1.TabIndex = 2
        Me.lblMethod1_1.Text = "Včetně datových souborů."
        '
        'radOmez
        '
        Me.radOmez.AutoSize = True
        Me.radOmez.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.radOmez.Location = New System.Drawing.Point(23, 96)
        Me.radOmez.Name = "radOmez"
        Me.radOmez.Size = New System.Drawing.Size(157, 17)
        Me.radOmez.TabIndex = 1
        Me.radOmez.Text = "OMEZENÁ INSTALACE"
        Me.radOmez.UseVisualStyleBackColor = True
        '
        'radFull
        '
        Me.radFull.AutoSize = True
        Me.radFull.Checked = True
        Me.radFull.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.radFull.Location = New System.Drawing.Point(23, 28)
        Me.radFull.Name = "radFull"
        Me.radFull.Size = New System.Drawing.Size(168, 17)
        Me.radFull.TabIndex = 0
        Me.radFull.TabStop = True
        Me.radFull.Text = "KOMPLETNÍ INSTALACE"
        Me.radFull.UseVisualStyleBackColor = True
        '
        'minimize
        '
        Me.minimize.BackColor = System.Drawing.Color.SteelBlue
        Me.minimize.BackgroundImage = CType(resources.GetObject("minimize.BackgroundImage"), System.Drawing.Image)
        Me.minimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.minimize.Location = New System.Drawing.Point(434, 0)
        Me.minimize.Name = "minimize"
        Me.minimize.Size = New System.Drawing.Size(40, 17)
        Me.minimize.TabIndex = 3
        '
        'nextMethod
        '
        Me.nextMethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nextMethod.Location = New System.Drawing.Point(430, 373)
        Me.nextMethod.Name = "nextMethod"
        Me.nextMethod.Size = New System.Drawing.Size(93, 33)
        Me.nextMethod.TabIndex = 6
        Me.nextMethod.Text = "NEXT"
        Me.nextMethod.UseVisualStyleBackColor = True
        '
        'lblMenuProgress
        '
        Me.lblMenuProgress.AutoSize = True
        Me.lblMenuProgress.BackColor = System.Drawing.Color.Transparent
        Me.lblMenuProgress.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMenuProgress.ForeColor = System.Drawing.Color.White
        Me.lblMenuProgress.Location = New System.Drawing.Point(25, 48)
        Me.lblMenuProgress.Name = "lblMenuProgress"
        Me.lblMenuProgress.Size = New System.Drawing.Size(189, 37)
        Me.lblMenuProgress.TabIndex = 1
        Me.lblMenuProgress.Text = "WELCOME"
        '
        'panelDownload
        '
        Me.panelDownload.BackColor = System.Drawing.Color.Transparent
        Me.panelDownload.BackgroundImage = CType(resources.GetObject("panelDownload.BackgroundImage"), System.Drawing.Image)
        Me.panelDownload.Controls.Add(Me.nextDownload)
        Me.panelDownload.Controls.Add(Me.backDownload)
        Me.panelDownload.Controls.Add(Me.grpDownload)
        Me.panelDownload.Location = New System.Drawing.Point(225, 524)
        Me.panelDownload.Name = "panelDownload"
        Me.panelDownload.Size = New System.Drawing.Size(529, 411)
        Me.panelDownload.TabIndex = 9
        Me.panelDownload.Visible = False
        '
        'nextDownload
        '
        Me.nextDownload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nextDownload.Location = New System.Drawing.Point(179, 373)
        Me.nextDownload.Name = "nextDownload"
        Me.nextDownload.Size = New System.Drawing.Size(344, 33)
        Me.nextDownload.TabIndex = 15
        Me.nextDownload.Text = "KLINUTÍM STÁHNETE A NAINSTALUJETE SOFTWARE"
        Me.nextDownload.UseVisualStyleBackColor = True
        '
        'backDownload
        '
        Me.backDownload.Location = New System.Drawing.Point(80, 373)
        Me.backDownload.Name = "backDownload"
        Me.backDownload.Size = New System.Drawing.Size(93, 33)
        Me.backDownload.TabIndex = 14
        Me.backDownload.Text = "BACK"
        Me.backDownload.UseVisualStyleBackColor = True
        '
        'grpDownload
        '
        Me.grpDownload.Controls.Add(Me.pDownIE)
        Me.grpDownload.Controls.Add(Me.pDownIE2)
        Me.grpDownload.Controls.Add(Me.pDownProgram2)
        Me.grpDownload.Controls.Add(Me.pDownProgram)
        Me.grpDownload.Controls.Add(Me.pDownSQL2)
        Me.grpDownload.Controls.Add(Me.pDownSQL)
        Me.grpDownload.Controls.Add(Me.pDownPDF2)
        Me.grpDownload.Controls.Add(Me.pDownPDF)
        Me.grpDownload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpDownload.ForeColor = System.Drawing.Color.White
        Me.grpDownload.Location = New System.Drawing.Point(11, 15)
        Me.grpDownload.Name = "grpDownload"
        Me.grpDownload.Size = New System.Drawing.Size(512, 310)
        Me.grpDownload.TabIndex = 8
        Me.grpDownload.TabStop = False
        Me.grpDownload.Text = "DOWNLOADING"
        '
        'pDownIE
        '
        Me.pDownIE.BackColor = System.Drawing.Color.DimGray
        Me.pDownIE.Controls.Add(Me.prgDownIE)
        Me.pDownIE.Controls.Add(Me.lblDownIE)
        Me.pDownIE.Location = New System.Drawing.Point(15, 96)
        Me.pDownIE.Name = "pDownIE"
        Me.pDownIE.Size = New System.Drawing.Size(480, 29)
        Me.pDownIE.TabIndex = 1
        '
        'prgDownIE
        '
        Me.prgDownIE.Location = New System.Drawing.Point(200, 3)
        Me.prgDownIE.Name = "prgDownIE"
        Me.prgDownIE.Size = New System.Drawing.Size(276, 23)
        Me.prgDownIE.TabIndex = 2
        '
        'lblDownIE
        '
        Me.lblDownIE.AutoSize = True
        Me.lblDownIE.Location = New System.Drawing.Point(18, 8)
        Me.lblDownIE.Name = "lblDownIE"
        Me.lblDownIE.Size = New System.Drawing.Size(157, 13)
        Me.lblDownIE.TabIndex = 2
        Me.lblDownIE.Text = "Microsoft Internet Explorer"
        '
        'pDownIE2
        '
        Me.pDownIE2.Controls.Add(Me.lblStazenoIE)
        Me.pDownIE2.Controls.Add(Me.lblInstalled2)
        Me.pDownIE2.Controls.Add(Me.lblSizeTextIE)
        Me.pDownIE2.Controls.Add(Me.lblSizeIE)
        Me.pDownIE2.Controls.Add(Me.lblSpeedIE)
        Me.pDownIE2.Controls.Add(Me.speedIE)
        Me.pDownIE2.Location = New System.Drawing.Point(15, 131)
        Me.pDownIE2.Name = "pDownIE2"
        Me.pDownIE2.Size = New System.Drawing.Size(480, 29)
        Me.pDownIE2.TabIndex = 1
        '
        'lblStazenoIE
        '
        Me.lblStazenoIE.AutoSize = True
        Me.lblStazenoIE.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblStazenoIE.Location = New System.Drawing.Point(19, 8)
        Me.lblStazenoIE.Name = "lblStazenoIE"
        Me.lblStazenoIE.Size = New System.Drawing.Size(45, 13)
        Me.lblStazenoIE.TabIndex = 7
        Me.lblStazenoIE.Text = "Label1"
        Me.lblStazenoIE.Visible = False
        '
        'lblInstalled2
        '
        Me.lblInstalled2.AutoSize = True
        Me.lblInstalled2.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblInstalled2.Location = New System.Drawing.Point(19, 8)
        Me.lblInstalled2.Name = "lblInstalled2"
        Me.lblInstalled2.Size = New System.Drawing.Size(45, 13)
        Me.lblInstalled2.TabIndex = 7
        Me.lblInstalled2.Text = "Label1"
        Me.lblInstalled2.Visible = False
        '
        'lblSizeTextIE
        '
        Me.lblSizeTextIE.Location = New System.Drawing.Point(300, 8)
        Me.lblSizeTextIE.Name = "lblSizeTextIE"
        Me.lblSizeTextIE.Size = New System.Drawing.Size(73, 13)
        Me.lblSizeTextIE.TabIndex = 6
        Me.lblSizeTextIE.Text = "Velikost:"
        Me.lblSizeTextIE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSizeIE
        '
        Me.lblSizeIE.Location = New System.Drawing.Point(379, 8)
        Me.lblSizeIE.Name = "lblSizeIE"
        Me.lblSizeIE.Size = New System.Drawing.Size(85, 13)
        Me.lblSizeIE.TabIndex = 4
        Me.lblSizeIE.Text = "0 MB"
        '
        'lblSpeedIE
        '
        Me.lblSpeedIE.Location = New System.Drawing.Point(19, 8)
        Me.lblSpeedIE.Name = "lblSpeedIE"
        Me.lblSpeedIE.Size = New System.Drawing.Size(60, 13)
        Me.lblSpeedIE.TabIndex = 3
        Me.lblSpeedIE.Text = "Rychlost:"
        Me.lblSpeedIE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'speedIE
        '
        Me.speedIE.AutoSize = True
        Me.speedIE.Location = New System.Drawing.Point(85, 8)
        Me.speedIE.Name = "speedIE"
        Me.speedIE.Size = New System.Drawing.Size(44, 13)
        Me.speedIE.TabIndex = 3
        Me.speedIE.Text = "0 kb/s"
        '
        'pDownProgram2
        '
        Me.pDownProgram2.Controls.Add(Me.lblStazenoProgram)
        Me.pDownProgram2.Controls.Add(Me.lblInstalled3)
        Me.pDownProgram2.Controls.Add(Me.lblSizeTextProgram)
        Me.pDownProgram2.Controls.Add(Me.lblSizeProgram)
        Me.pDownProgram2.Controls.Add(Me.lblSpeedProgram)
        Me.pDownProgram2.Controls.Add(Me.speedProgram)
        Me.pDownProgram2.Location = New System.Drawing.Point(15, 201)
        Me.pDownProgram2.Name = "pDownProgram2"
        Me.pDownProgram2.Size = New System.Drawing.Size(480, 29)
        Me.pDownProgram2.TabIndex = 7
        '
        'lblStazenoProgram
        '
        Me.lblStazenoProgram.AutoSize = True
        Me.lblStazenoProgram.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblStazenoProgram.Location = New System.Drawing.Point(19, 8)
        Me.lblStazenoProgram.Name = "lblStazenoProgram"
        Me.lblStazenoProgram.Size = New System.Drawing.Size(45, 13)
        Me.lblStazenoProgram.TabIndex = 8
        Me.lblStazenoProgram.Text = "Label1"
        Me.lblStazenoProgram.Visible = False
        '
        'lblInstalled3
        '
        Me.lblInstalled3.AutoSize = True
        Me.lblInstalled3.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblInstalled3.Location = New System.Drawing.Point(19, 8)
        Me.lblInstalled3.Name = "lblInstalled3"
        Me.lblInstalled3.Size = New System.Drawing.Size(45, 13)
        Me.lblInstalled3.TabIndex = 8
        Me.lblInstalled3.Text = "Label1"
        Me.lblInstalled3.Visible = False
        '
        'lblSizeTextProgram
        '
        Me.lblSizeTextProgram.Location = New System.Drawing.Point(300, 8)
        Me.lblSizeTextProgram.Name = "lblSizeTextProgram"
        Me.lblSizeTextProgram.Size = New System.Drawing.Size(73, 13)
        Me.lblSizeTextProgram.TabIndex = 6
        Me.lblSizeTextProgram.Text = "Velikost:"
        Me.lblSizeTextProgram.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSizeProgram
        '
        Me.lblSizeProgram.Location = New System.Drawing.Point(379, 8)
        Me.lblSizeProgram.Name = "lblSizeProgram"
        Me.lblSizeProgram.Size = New System.Drawing.Size(85, 13)
        Me.lblSizeProgram.TabIndex = 4
        Me.lblSizeProgram.Text = "0 MB"
        '
        'lblSpeedProgram
        '
        Me.lblSpeedProgram.Location = New System.Drawing.Point(19, 8)
        Me.lblSpeedProgram.Name = "lblSpeedProgram"
        Me.lblSpeedProgram.Size = New System.Drawing.Size(60, 13)
        Me.lblSpeedProgram.TabIndex = 3
        Me.lblSpeedProgram.Text = "Rychlost:"
        Me.lblSpeedProgram.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'speedProgram
        '
        Me.speedProgram.AutoSize = True
        Me.speedProgram.Location = New System.Drawing.Point(85, 8)
        Me.speedProgram.Name = "speedProgram"
        Me.speedProgram.Size = New System.Drawing.Size(44, 13)
        Me.speedProgram.TabIndex = 3
        Me.speedProgram.Text = "0 kb/s"
        '
        'pDownProgram
        '
        Me.pDownProgram.BackColor = System.Drawing.Color.DimGray
        Me.pDownProgram.Controls.Add(Me.prgDownProgram)
        Me.pDownProgram.Controls.Add(Me.lblDownProgram)
        Me.pDownProgram.Location = New System.Drawing.Point(15, 166)
        Me.pDownProgram.Name = "pDownProgram"
        Me.pDownProgram.Size = New System.Drawing.Size(480, 29)
        Me.pDownProgram.TabIndex = 3
        '
        'backMethod
        '
        Me.backMethod.Location = New System.Drawing.Point(331, 373)
        Me.backMethod.Name = "backMethod"
        Me.backMethod.Size = New System.Drawing.Size(93, 33)
        Me.backMethod.TabIndex = 5
        Me.backMethod.Text = "BACK"
        Me.backMethod.UseVisualStyleBackColor = True
        '
        'WelcomeMessageEN
        '
        Me.WelcomeMessageEN.FormattingEnabled = True
        Me.WelcomeMessageEN.Items.AddRange(New Object() {"The system serves to provide information on materials of various countries. ", "Using the system it is possible to define materials similar to each other among the countries. ", "It includes module KOVY-Z with database of ferrous materials. ", "The system contains about 40 000 grades of materials in total from 26 countries and ", "pursuant to EN and ISO standards. It can be effective particularly in companies, which deal ", "with engineering production, business and co-operation with foreign countries.", "", "Software enables to:", "browse databases of the individual countries", "display chemical composition and standards", "search databases according to various keys", "search similar foreign materials", "print result reports"})
        Me.WelcomeMessageEN.Location = New System.Drawing.Point(11, 6)
        Me.WelcomeMessageEN.Name = "WelcomeMessageEN"
        Me.WelcomeMessageEN.Size = New System.Drawing.Size(512, 186)
        Me.WelcomeMessageEN.TabIndex = 5
        '
        'nextWelcome
        '
        Me.nextWelcome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nextWelcome.Location = New System.Drawing.Point(430, 373)
        Me.nextWelcome.Name = "nextWelcome"
        Me.nextWelcome.Size = New System.Drawing.Size(93, 33)
        Me.nextWelcome.TabIndex = 4
        Me.nextWelcome.Text = "NEXT"
        Me.nextWelcome.UseVisualStyleBackColor = True
        '
        'WelcomeMessageCZ
        '
        Me.WelcomeMessageCZ.FormattingEnabled = True
        Me.WelcomeMessageCZ.Items.AddRange(New Object() {"Systém slouží k poskytování informací o materiálech různých zemí. ", "Pomocí systému lze stanovit obdobné materiály mezi zeměmi navzájem. ", "Obsahuje databázi železných materiálů. ", "Systém celkem obsahuje asi 40 000 značek materiálů z 26 zemí a dle norem EN a ISO. ", "Uplatnění nalezne především ve společnostech zabývající se strojírenskou výrobou, ", "obchodem a kooperací se zahraničím.", "", "Software umožňuje:", "prohlížení databází jednotlivých zemí", "zobrazování chemického složení a norem", "vyhledávání v databázích podle různých klíčů", "vyhledávání obdobných zahraničních materiálů", "tisk výsledkových zpráv"})
        Me.WelcomeMessageCZ.Location = New System.Drawing.Point(11, 6)
        Me.WelcomeMessageCZ.Name = "WelcomeMessageCZ"
        Me.WelcomeMessageCZ.Size = New System.Drawing.Size(512, 186)
        Me.WelcomeMessageCZ.TabIndex = 2
        '
        'panelCheck
        '
        Me.panelCheck.BackColor = System.Drawing.Color.Transparent
        Me.panelCheck.BackgroundImage = CType(resources.GetObject("panelCheck.BackgroundImage"), System.Drawing.Image)
        Me.panelCheck.Controls.Add(Me.nextCheck)
        Me.panelCheck.Controls.Add(Me.grpCheck)
        Me.panelCheck.Controls.Add(Me.backCheck)
        Me.panelCheck.Location = New System.Drawing.Point(1283, 112)
        Me.panelCheck.Name = "panelCheck"
        Me.panelCheck.Size = New System.Drawing.Size(529, 411)
        Me.panelCheck.TabIndex = 11
        Me.panelCheck.Visible = False
        '
        'nextCheck
        '
        Me.nextCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nextCheck.Location = New System.Drawing.Point(425, 373)
        Me.nextCheck.Name = "nextCheck"
        Me.nextCheck.Size = New System.Drawing.Size(93, 33)
        Me.nextCheck.TabIndex = 13
        Me.nextCheck.Text = "NEXT"
        Me.nextCheck.UseVisualStyleBackColor = True
        '
        'grpCheck
        '
        Me.grpCheck.Controls.Add(Me.panelComponent3)
        Me.grpCheck.Controls.Add(Me.panelComponent2)
        Me.grpCheck.Controls.Add(Me.panelComponent1)
        Me.grpCheck.ForeColor = System.Drawing.Color.White
        Me.grpCheck.Location = New System.Drawing.Point(14, 13)
        Me.grpCheck.Name = "grpCheck"
        Me.grpCheck.Size = New System.Drawing.Size(510, 135)
        Me.grpCheck.TabIndex = 7
        Me.grpCheck.TabStop = False
        Me.grpCheck.Text = "CHECK COMPONENTS"
        '
        'panelComponent3
        '
        Me.panelComponent3.Controls.Add(Me.imgCancelIE)
        Me.panelComponent3.Controls.Add(Me.imgOKIE)
        Me.panelComponent3.Controls.Add(Me.lblControlIE)
        Me.panelComponent3.Location = New System.Drawing.Point(6, 61)
        Me.panelComponent3.Name = "panelComponent3"
        Me.panelComponent3.Size = New System.Drawing.Size(497, 31)
        Me.panelComponent3.TabIndex = 1
        '
        'imgCancelIE
        '
        Me.imgCancelIE.BackgroundImage = CType(resources.GetObject("imgCancelIE.BackgroundImage"), System.Drawing.Image)
        Me.imgCancelIE.Location = New System.Drawing.Point(470, 6)
        Me.imgCancelIE.Name = "imgCancelIE"
        Me.imgCancelIE.Size = New System.Drawing.Size(20, 20)
        Me.imgCancelIE.TabIndex = 4
        Me.imgCancelIE.TabStop = False
        Me.imgCancelIE.Visible = False
        '
        'imgOKIE
        '
        Me.imgOKIE.BackgroundImage = CType(resources.GetObject("imgOKIE.BackgroundImage"), System.Drawing.Image)
        Me.imgOKIE.Location = New System.Drawing.Point(470, 6)
        Me.imgOKIE.Name = "imgOKIE"
        Me.imgOKIE.Size = New System.Drawing.Size(20, 20)
        Me.imgOKIE.TabIndex = 3
        Me.imgOKIE.TabStop = False
        Me.imgOKIE.Visible = False
        '
        'lblControlIE
        '
        Me.lblControlIE.AutoSize = True
        Me.lblControlIE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblControlIE.Location = New System.Drawing.Point(13, 8)
        Me.lblControlIE.Name = "lblControlIE"
        Me.lblControlIE.Size = New System.Drawing.Size(180, 16)
        Me.lblControlIE.TabIndex = 1
        Me.lblControlIE.Text = "Check Microsoft Explorer"
        '
        'panelComponent2
        '
        Me.panelComponent2.Controls.Add(Me.imgCancelSQL)
        Me.panelComponent2.Controls.Add(Me.imgOKSQL)
        Me.panelComponent2.Controls.Add(Me.lblControlSQL)
        Me.panelComponent2.Location = New System.Drawing.Point(6, 98)
        Me.panelComponent2.Name = "panelComponent2"
        Me.panelComponent2.Size = New System.Drawing.Size(497, 31)
        Me.panelComponent2.TabIndex = 1
        '
        'imgCancelSQL
        '
        Me.imgCancelSQL.BackgroundImage = CType(resources.GetObject("imgCancelSQL.BackgroundImage"), System.Drawing.Image)
        Me.imgCancelSQL.Location = New System.Drawing.Point(470, 6)
        Me.imgCancelSQL.Name = "imgCancelSQL"
        Me.imgCancelSQL.Size = New System.Drawing.Size(20, 20)
        Me.imgCancelSQL.TabIndex = 3
        Me.imgCancelSQL.TabStop = False
        Me.imgCancelSQL.Visible = False
        '
        'imgOKSQL
        '
        Me.imgOKSQL.BackgroundImage = CType(resources.GetObject("imgOKSQL.BackgroundImage"), System.Drawing.Image)
        Me.imgOKSQL.Location = New System.Drawing.Point(470, 6)
        Me.imgOKSQL.Name = "imgOKSQL"
        Me.imgOKSQL.Size = New System.Drawing.Size(20, 20)
        Me.imgOKSQL.TabIndex = 2
        Me.imgOKSQL.TabStop = False
        Me.imgOKSQL.Visible = False
        '
        'lblControlSQL
        '
        Me.lblControlSQL.AutoSize = True
        Me.lblControlSQL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblControlSQL.Location = New System.Drawing.Point(13, 8)
        Me.lblControlSQL.Name = "lblControlSQL"
        Me.lblControlSQL.Size = New System.Drawing.Size(201, 16)
        Me.lblControlSQL.TabIndex = 1
        Me.lblControlSQL.Text = "Check Microsoft SQL Server"
        '
        'panelComponent1
        '
        Me.panelComponent1.Controls.Add(Me.imgCancelPDF)
        Me.panelComponent1.Controls.Add(Me.imgOKPDF)
        Me.panelComponent1.Controls.Add(Me.lblControlPDF)
        Me.panelComponent1.Location = New System.Drawing.Point(6, 24)
        Me.panelComponent1.Name = "panelComponent1"
        Me.panelComponent1.Size = New System.Drawing.Size(497, 31)
        Me.panelComponent1.TabIndex = 0
        '
        'imgCancelPDF
        '
        Me.imgCancelPDF.BackgroundImage = CType(resources.GetObject("imgCancelPDF.BackgroundImage"), System.Drawing.Image)
        Me.imgCancelPDF.Location = New System.Drawing.Point(469, 6)
        Me.imgCancelPDF.Name = "imgCancelPDF"
        Me.imgCancelPDF.Size = New System.Drawing.Size(20, 20)
        Me.imgCancelPDF.TabIndex = 2
        Me.imgCancelPDF.TabStop = False
        Me.imgCancelPDF.Visible = False
        '
        'imgOKPDF
        '
        Me.imgOKPDF.BackgroundImage = CType(resources.GetObject("imgOKPDF.BackgroundImage"), System.Drawing.Image)
        Me.imgOKPDF.Location = New System.Drawing.Point(470, 6)
        Me.imgOKPDF.Name = "imgOKPDF"
        Me.imgOKPDF.Size = New System.Drawing.Size(20, 20)
        Me.imgOKPDF.TabIndex = 1
        Me.imgOKPDF.TabStop = False
        Me.imgOKPDF.Visible = False
        '
        'lblControlPDF
        '
        Me.lblControlPDF.AutoSize = True
        Me.lblControlPDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblControlPDF.Location = New System.Drawing.Point(13, 8)
        Me.lblControlPDF.Name = "lblControlPDF"
        Me.lblControlPDF.Size = New System.Drawing.Size(191, 16)
        Me.lblControlPDF.TabIndex = 0
        Me.lblControlPDF.Text = "Check Adobe PDF Reader"
        '
        'backCheck
        '
        Me.backCheck.Location = New System.Drawing.Point(326, 373)
        Me.backCheck.Name = "backCheck"
        Me.backCheck.Size = New System.Drawing.Size(93, 33)
        Me.backCheck.TabIndex = 12
        Me.backCheck.Text = "BACK"
        Me.backCheck.UseVisualStyleBackColor = True
        '
        'panelWelcome
        '
        Me.panelWelcome.BackColor = System.Drawing.Color.Transparent
        Me.panelWelcome.BackgroundImage = CType(resources.GetObject("panelWelcome.BackgroundImage"), System.Drawing.Image)
        Me.panelWelcome.Controls.Add(Me.WelcomeMessageEN)
        Me.panelWelcome.Controls.Add(Me.nextWelcome)
        Me.panelWelcome.Controls.Add(Me.WelcomeMessageCZ)
        Me.panelWelcome.Location = New System.Drawing.Point(225, 112)
        Me.panelWelcome.Name = "panelWelcome"
        Me.panelWelcome.Size = New System.Drawing.Size(529, 411)
        Me.panelWelcome.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.minimize)
        Me.Panel1.Controls.Add(Me.vypnout)
        Me.Panel1.Controls.Add(Me.lblMenuProgress)
        Me.Panel1.Location = New System.Drawing.Point(225, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(529, 112)
        Me.Panel1.TabIndex = 8
        '
        'panelMethod
        '
        Me.panelMethod.BackColor = System.Drawing.Color.Transparent
        Me.panelMethod.BackgroundImage = CType(resources.GetObject("panelMethod.BackgroundImage"), System.Drawing.Image)
        Me.panelMethod.Controls.Add(Me.nextMethod)
        Me.panelMethod.Controls.Add(Me.grpMethod)
        Me.panelMethod.Controls.Add(Me.backMethod)
        Me.panelMethod.Location = New System.Drawing.Point(754, 112)
        Me.panelMethod.Name = "panelMethod"
        Me.panelMethod.Size = New System.Drawing.Size(529, 411)
        Me.panelMethod.TabIndex = 7
        Me.panelMethod.Visible = False
        '
        'Hlavni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1796, 918)
        Me.Controls.Add(Me.panelLeft)
        Me.Controls.Add(Me.panelInstall)
        Me.Controls.Add(Me.panelFControl)
        Me.Controls.Add(Me.panelDownload)
        Me.Controls.Add(Me.panelCheck)
        Me.Controls.Add(Me.panelWelcome)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.panelMethod)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Hlavni"
        Me.Text = "Form1"
        Me.panelLeft.ResumeLayout(False)
        Me.panelLeft.PerformLayout()
        Me.pnlZpusob.ResumeLayout(False)
        Me.pnlZpusob.PerformLayout()
        Me.pnlWelcome.ResumeLayout(False)
        Me.pnlWelcome.PerformLayout()
        Me.pnlReq.ResumeLayout(False)
        Me.pnlReq.PerformLayout()
        Me.pnlDownload.ResumeLayout(False)
        Me.pnlDownload.PerformLayout()
        Me.pnlInstall.ResumeLayout(False)
        Me.pnlInstall.PerformLayout()
        Me.pnlFinalControl.ResumeLayout(False)
        Me.pnlFinalControl.PerformLayout()
        Me.pnlFinish.ResumeLayout(False)
        Me.pnlFinish.PerformLayout()
        Me.pInstIE2.ResumeLayout(False)
        Me.pInstIE2.PerformLayout()
        Me.grpInstall.ResumeLayout(False)
        Me.pInstIE.ResumeLayout(False)
        Me.pInstIE.PerformLayout()
        Me.pInstProgram2.ResumeLayout(False)
        Me.pInstProgram2.PerformLayout()
        Me.pInstProgram.ResumeLayout(False)
        Me.pInstProgram.PerformLayout()
        Me.pInstSQL2.ResumeLayout(False)
        Me.pInstSQL2.PerformLayout()
        Me.pInstSQL.ResumeLayout(False)
        Me.pInstSQL.PerformLayout()
        Me.pInstPDF2.ResumeLayout(False)
        Me.pInstPDF2.PerformLayout()
        Me.pInstPDF.ResumeLayout(False)
        Me.pInstPDF.PerformLayout()
        Me.panelInstall.ResumeLayout(False)
        Me.pDownSQL.ResumeLayout(False)
        Me.pDownSQL.PerformLayout()
        Me.pDownPDF2.ResumeLayout(False)
        Me.pDownPDF2.PerformLayout()
        Me.pDownPDF.ResumeLayout(False)
        Me.pDownPDF.PerformLayout()
        Me.panelFSQL.ResumeLayout(False)
        Me.panelFSQL.PerformLayout()
        CType(Me.imgSQLcancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgSQLok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgProgramCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgProgramOK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelFProgram.ResumeLayout(False)
        Me.panelFProgram.PerformLayout()
        CType(Me.imgIEcancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgPDFok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgIEok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgPDFcancel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelFPDF.ResumeLayout(False)
        Me.panelFPDF.PerformLayout()
        Me.panelFIE.ResumeLayout(False)
        Me.panelFIE.PerformLayout()
        Me.panelFControl.ResumeLayout(False)
        Me.panelFControl.PerformLayout()
        Me.grpFControl.ResumeLayout(False)
        Me.pDownSQL2.ResumeLayout(False)
        Me.pDownSQL2.PerformLayout()
        Me.grpMethod.ResumeLayout(False)
        Me.grpMethod.PerformLayout()
        Me.panelDownload.ResumeLayout(False)
        Me.grpDownload.ResumeLayout(False)
        Me.pDownIE.ResumeLayout(False)
        Me.pDownIE.PerformLayout()
        Me.pDownIE2.ResumeLayout(False)
        Me.pDownIE2.PerformLayout()
        Me.pDownProgram2.ResumeLayout(False)
        Me.pDownProgram2.PerformLayout()
        Me.pDownProgram.ResumeLayout(False)
        Me.pDownProgram.PerformLayout()
        Me.panelCheck.ResumeLayout(False)
        Me.grpCheck.ResumeLayout(False)
        Me.panelComponent3.ResumeLayout(False)
        Me.panelComponent3.PerformLayout()
        CType(Me.imgCancelIE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgOKIE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelComponent2.ResumeLayout(False)
        Me.panelComponent2.PerformLayout()
        CType(Me.imgCancelSQL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgOKSQL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelComponent1.ResumeLayout(False)
        Me.panelComponent1.PerformLayout()
        CType(Me.imgCancelPDF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgOKPDF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelWelcome.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.panelMethod.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
