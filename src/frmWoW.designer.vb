Partial Class frmWoW
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWoW))
        Me.tabCWoWMain = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabPvPHonor = New System.Windows.Forms.TabPage()
        Me.butClearHonor = New System.Windows.Forms.Button()
        Me.butOpenHonor = New System.Windows.Forms.Button()
        Me.butSaveHonor = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblPvPHonorSummaryCompleted = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblPvPHonorSummaryES = New System.Windows.Forms.Label()
        Me.lblPvPHonorSummaryAV = New System.Windows.Forms.Label()
        Me.lblPvPHonorSummaryAB = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblPvPHonorSummaryEarned = New System.Windows.Forms.Label()
        Me.lblPvPHonorSummaryWG = New System.Windows.Forms.Label()
        Me.lblPvPHonorSummaryRemaining = New System.Windows.Forms.Label()
        Me.lblPvPHonorSummarySelected = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkPvPHonorTrinket2 = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorFinger2 = New System.Windows.Forms.CheckBox()
        Me.cmbPvPHonorTrinket2Type = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorFinger2Type = New System.Windows.Forms.ComboBox()
        Me.txtPvPHonorTrinket2Marks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorFinger2Marks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorTrinket2 = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorFinger2 = New System.Windows.Forms.TextBox()
        Me.lblPvPHonorTrinket2 = New System.Windows.Forms.Label()
        Me.lblPvPHonorFinger2 = New System.Windows.Forms.Label()
        Me.chkPvPHonorRanged = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorTrinket1 = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorFinger1 = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorNeck = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorBack = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorOffhand = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorMain = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorFeet = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorWaist = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorWrist = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorLegs = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorHands = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorChest = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorShoulder = New System.Windows.Forms.CheckBox()
        Me.chkPvPHonorHead = New System.Windows.Forms.CheckBox()
        Me.lblPvPHonorHead = New System.Windows.Forms.Label()
        Me.cmbPvPHonorRangedType = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorTrinket1Type = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorFinger1Type = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorNeckType = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorBackType = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorOffhandType = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorMainType = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorFeetType = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorWaistType = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorWristType = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorLegsType = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorHandsType = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorChestType = New System.Windows.Forms.ComboBox()
        Me.cmbPvPHonorShoulderType = New System.Windows.Forms.ComboBox()
        Me.txtPvPHonorRangedMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorTrinket1Marks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorFinger1Marks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorNeckMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorBackMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorRanged = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorTrinket1 = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorFinger1 = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorNeck = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorBack = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorOffhandMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorMainMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorFeetMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorWaistMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorWristMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorOffhand = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorMain = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorFeet = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorWaist = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorWrist = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorLegsMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorHandsMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorChestMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorShoulderMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorHeadMarks = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorLegs = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorHands = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorChest = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorShoulder = New System.Windows.Forms.TextBox()
        Me.txtPvPHonorHead = New System.Windows.Forms.TextBox()
        Me.cmbPvPHonorHeadType = New System.Windows.Forms.ComboBox()
        Me.lblPvPHonorTrinket1 = New System.Windows.Forms.Label()
        Me.lblPvPHonorFinger1 = New System.Windows.Forms.Label()
        Me.lblPvPHonorGem = New System.Windows.Forms.Label()
        Me.lblPvPHonorNeck = New System.Windows.Forms.Label()
        Me.lblPvPHonorBack = New System.Windows.Forms.Label()
        Me.lblPvPHonorMain = New System.Windows.Forms.Label()
        Me.lblPvPHonorFeet = New System.Windows.Forms.Label()
        Me.lblPvPHonorOffhand = New System.Windows.Forms.Label()
        Me.lblPvPHonorWaist = New System.Windows.Forms.Label()
        Me.lblPvPHonorWrist = New System.Windows.Forms.Label()
        Me.lblPvPHonorHands = New System.Windows.Forms.Label()
        Me.lblPvPHonorChest = New System.Windows.Forms.Label()
        Me.lblPvPHonorLegs = New System.Windows.Forms.Label()
        Me.lblPvPHonorShoulder = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtPvPHonorPerDay = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPvPHonorESMarks = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPvPHonorAVMarks = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPvPHonorABMarks = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPvPHonorWGMarks = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPvPHonorToday = New System.Windows.Forms.TextBox()
        Me.Label1186 = New System.Windows.Forms.Label()
        Me.txtPvPHonorStored = New System.Windows.Forms.TextBox()
        Me.Label787 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.prgRepExalted = New System.Windows.Forms.ProgressBar()
        Me.prgRepRevered = New System.Windows.Forms.ProgressBar()
        Me.prgRepHonored = New System.Windows.Forms.ProgressBar()
        Me.prgRepFriendly = New System.Windows.Forms.ProgressBar()
        Me.prgRepNeutral = New System.Windows.Forms.ProgressBar()
        Me.txtRepDisplayRepInfo = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtRepBijou9 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtRepBijou8 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtRepBijou7 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtRepBijou6 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtRepBijou5 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtRepBijou4 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtRepBijou3 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtRepBijou2 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtRepBijou1 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtRepCoin33 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtRepCoin32 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtRepCoin31 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtRepCoin23 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtRepCoin22 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtRepCoin21 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtRepCoin13 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRepCoin12 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtRepCoin11 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.butCalculateZandalar = New System.Windows.Forms.Button()
        Me.chkRep999Exalted = New System.Windows.Forms.CheckBox()
        Me.chkRepUseValor = New System.Windows.Forms.CheckBox()
        Me.chkRepHuman = New System.Windows.Forms.CheckBox()
        Me.cmbRepCurrent = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtRepCurrent = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.butWSPoints = New System.Windows.Forms.Button()
        Me.lblDownloadProgress = New System.Windows.Forms.Label()
        Me.lblDownloadCurrent = New System.Windows.Forms.Label()
        Me.txtDownloadLocation = New System.Windows.Forms.TextBox()
        Me.prgDownloadProgress = New System.Windows.Forms.ProgressBar()
        Me.butDownloadAdd = New System.Windows.Forms.Button()
        Me.butDownloadStart = New System.Windows.Forms.Button()
        Me.lstDownloadFiles = New System.Windows.Forms.ListBox()
        Me.txtDownloadInput = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.txtColumnOutput = New System.Windows.Forms.TextBox()
        Me.txtColumnInput = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.lblDelay = New System.Windows.Forms.Label()
        Me.chkAPRWARSub = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label777 = New System.Windows.Forms.Label()
        Me.txtAPRDaken = New System.Windows.Forms.TextBox()
        Me.txtAPRWeaponMain = New System.Windows.Forms.TextBox()
        Me.txtAPRWeaponSub = New System.Windows.Forms.TextBox()
        Me.txtActualDelay = New System.Windows.Forms.TextBox()
        Me.txtActualAPS = New System.Windows.Forms.TextBox()
        Me.butCalculateMultiHit = New System.Windows.Forms.Button()
        Me.txtAPS = New System.Windows.Forms.TextBox()
        Me.txtAPRDW = New System.Windows.Forms.TextBox()
        Me.txtAPR = New System.Windows.Forms.TextBox()
        Me.txtTotalSA = New System.Windows.Forms.TextBox()
        Me.txtTotalDA = New System.Windows.Forms.TextBox()
        Me.txtTotalTA = New System.Windows.Forms.TextBox()
        Me.txtAPRDWDelay = New System.Windows.Forms.TextBox()
        Me.txtTotalQA = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.txtAPRQAFeet = New System.Windows.Forms.TextBox()
        Me.txtAPRQARing2 = New System.Windows.Forms.TextBox()
        Me.txtAPRQAEar2 = New System.Windows.Forms.TextBox()
        Me.txtAPRQAAmmo = New System.Windows.Forms.TextBox()
        Me.txtAPRQALegs = New System.Windows.Forms.TextBox()
        Me.txtAPRQARing1 = New System.Windows.Forms.TextBox()
        Me.txtAPRQAEar1 = New System.Windows.Forms.TextBox()
        Me.txtAPRQARanged = New System.Windows.Forms.TextBox()
        Me.txtAPRQAWaist = New System.Windows.Forms.TextBox()
        Me.txtAPRQAHands = New System.Windows.Forms.TextBox()
        Me.txtAPRQANeck = New System.Windows.Forms.TextBox()
        Me.txtAPRQASub = New System.Windows.Forms.TextBox()
        Me.txtAPRQABack = New System.Windows.Forms.TextBox()
        Me.txtAPRQABody = New System.Windows.Forms.TextBox()
        Me.txtAPRQAHead = New System.Windows.Forms.TextBox()
        Me.txtAPRQAMain = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.txtAPRTAFeet = New System.Windows.Forms.TextBox()
        Me.txtAPRTARing2 = New System.Windows.Forms.TextBox()
        Me.txtAPRTAEar2 = New System.Windows.Forms.TextBox()
        Me.txtAPRTAAmmo = New System.Windows.Forms.TextBox()
        Me.txtAPRTALegs = New System.Windows.Forms.TextBox()
        Me.txtAPRTARing1 = New System.Windows.Forms.TextBox()
        Me.txtAPRTAEar1 = New System.Windows.Forms.TextBox()
        Me.txtAPRTARanged = New System.Windows.Forms.TextBox()
        Me.txtAPRTAWaist = New System.Windows.Forms.TextBox()
        Me.txtAPRTAHands = New System.Windows.Forms.TextBox()
        Me.txtAPRTANeck = New System.Windows.Forms.TextBox()
        Me.txtAPRTASub = New System.Windows.Forms.TextBox()
        Me.txtAPRTABack = New System.Windows.Forms.TextBox()
        Me.txtAPRTABody = New System.Windows.Forms.TextBox()
        Me.txtAPRTAHead = New System.Windows.Forms.TextBox()
        Me.txtAPRTAMain = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.grpDoubleAttack = New System.Windows.Forms.GroupBox()
        Me.txtAPRDAFeet = New System.Windows.Forms.TextBox()
        Me.txtAPRDARing2 = New System.Windows.Forms.TextBox()
        Me.txtAPRDAEar2 = New System.Windows.Forms.TextBox()
        Me.txtAPRDAAmmo = New System.Windows.Forms.TextBox()
        Me.txtAPRDALegs = New System.Windows.Forms.TextBox()
        Me.txtAPRDARing1 = New System.Windows.Forms.TextBox()
        Me.txtAPRDAEar1 = New System.Windows.Forms.TextBox()
        Me.txtAPRDARanged = New System.Windows.Forms.TextBox()
        Me.txtAPRDAWaist = New System.Windows.Forms.TextBox()
        Me.txtAPRDAHands = New System.Windows.Forms.TextBox()
        Me.txtAPRDANeck = New System.Windows.Forms.TextBox()
        Me.txtAPRDASub = New System.Windows.Forms.TextBox()
        Me.txtAPRDABack = New System.Windows.Forms.TextBox()
        Me.txtAPRDABody = New System.Windows.Forms.TextBox()
        Me.txtAPRDAHead = New System.Windows.Forms.TextBox()
        Me.txtAPRDAMain = New System.Windows.Forms.TextBox()
        Me.Label546 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.txtResolutionOther = New System.Windows.Forms.TextBox()
        Me.butResolution = New System.Windows.Forms.Button()
        Me.txtResolutionEnd = New System.Windows.Forms.TextBox()
        Me.txtResolutionStart = New System.Windows.Forms.TextBox()
        Me.txtResolutionTable = New System.Windows.Forms.TextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.butMDLoad = New System.Windows.Forms.Button()
        Me.chkMDALL = New System.Windows.Forms.CheckBox()
        Me.lblMDTotalResults = New System.Windows.Forms.Label()
        Me.chkMDAU = New System.Windows.Forms.CheckBox()
        Me.chkMDITA = New System.Windows.Forms.CheckBox()
        Me.chkMDMOVIE = New System.Windows.Forms.CheckBox()
        Me.chkMDUK = New System.Windows.Forms.CheckBox()
        Me.chkMDUSA = New System.Windows.Forms.CheckBox()
        Me.butMDSearch = New System.Windows.Forms.Button()
        Me.rtbMDFile = New System.Windows.Forms.RichTextBox()
        Me.butMDFile = New System.Windows.Forms.Button()
        Me.txtMDFile = New System.Windows.Forms.TextBox()
        Me.btnBackup = New System.Windows.Forms.Button()
        Me.txtBackupSource = New System.Windows.Forms.TextBox()
        Me.txtBackupList = New System.Windows.Forms.TextBox()
        Me.dtpBackup = New System.Windows.Forms.DateTimePicker()
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.butMDLoadDVD = New System.Windows.Forms.Button()
        Me.radMDBD = New System.Windows.Forms.RadioButton()
        Me.radMDDVD = New System.Windows.Forms.RadioButton()
        Me.tabCWoWMain.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabPvPHonor.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.grpDoubleAttack.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabCWoWMain
        '
        Me.tabCWoWMain.Controls.Add(Me.TabPage1)
        Me.tabCWoWMain.Controls.Add(Me.TabPage2)
        Me.tabCWoWMain.Controls.Add(Me.TabPage4)
        Me.tabCWoWMain.Controls.Add(Me.TabPage5)
        Me.tabCWoWMain.Controls.Add(Me.TabPage6)
        Me.tabCWoWMain.Controls.Add(Me.TabPage7)
        Me.tabCWoWMain.Controls.Add(Me.TabPage8)
        Me.tabCWoWMain.Controls.Add(Me.TabPage9)
        Me.tabCWoWMain.Location = New System.Drawing.Point(12, 12)
        Me.tabCWoWMain.Name = "tabCWoWMain"
        Me.tabCWoWMain.SelectedIndex = 0
        Me.tabCWoWMain.Size = New System.Drawing.Size(698, 450)
        Me.tabCWoWMain.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.TabControl1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(690, 424)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Player v Player"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabPvPHonor)
        Me.TabControl1.Location = New System.Drawing.Point(6, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(678, 412)
        Me.TabControl1.TabIndex = 0
        '
        'tabPvPHonor
        '
        Me.tabPvPHonor.BackColor = System.Drawing.SystemColors.Control
        Me.tabPvPHonor.Controls.Add(Me.butClearHonor)
        Me.tabPvPHonor.Controls.Add(Me.butOpenHonor)
        Me.tabPvPHonor.Controls.Add(Me.butSaveHonor)
        Me.tabPvPHonor.Controls.Add(Me.GroupBox3)
        Me.tabPvPHonor.Controls.Add(Me.GroupBox2)
        Me.tabPvPHonor.Controls.Add(Me.GroupBox1)
        Me.tabPvPHonor.Location = New System.Drawing.Point(4, 22)
        Me.tabPvPHonor.Name = "tabPvPHonor"
        Me.tabPvPHonor.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPvPHonor.Size = New System.Drawing.Size(670, 386)
        Me.tabPvPHonor.TabIndex = 0
        Me.tabPvPHonor.Text = "Honor"
        '
        'butClearHonor
        '
        Me.butClearHonor.Location = New System.Drawing.Point(369, 357)
        Me.butClearHonor.Name = "butClearHonor"
        Me.butClearHonor.Size = New System.Drawing.Size(75, 23)
        Me.butClearHonor.TabIndex = 66
        Me.butClearHonor.Text = "&Clear"
        Me.butClearHonor.UseVisualStyleBackColor = True
        '
        'butOpenHonor
        '
        Me.butOpenHonor.Location = New System.Drawing.Point(502, 357)
        Me.butOpenHonor.Name = "butOpenHonor"
        Me.butOpenHonor.Size = New System.Drawing.Size(75, 23)
        Me.butOpenHonor.TabIndex = 64
        Me.butOpenHonor.Text = "&Open"
        Me.butOpenHonor.UseVisualStyleBackColor = True
        '
        'butSaveHonor
        '
        Me.butSaveHonor.Location = New System.Drawing.Point(583, 357)
        Me.butSaveHonor.Name = "butSaveHonor"
        Me.butSaveHonor.Size = New System.Drawing.Size(75, 23)
        Me.butSaveHonor.TabIndex = 65
        Me.butSaveHonor.Text = "&Save"
        Me.butSaveHonor.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblPvPHonorSummaryCompleted)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.lblPvPHonorSummaryES)
        Me.GroupBox3.Controls.Add(Me.lblPvPHonorSummaryAV)
        Me.GroupBox3.Controls.Add(Me.lblPvPHonorSummaryAB)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.lblPvPHonorSummaryEarned)
        Me.GroupBox3.Controls.Add(Me.lblPvPHonorSummaryWG)
        Me.GroupBox3.Controls.Add(Me.lblPvPHonorSummaryRemaining)
        Me.GroupBox3.Controls.Add(Me.lblPvPHonorSummarySelected)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 281)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(658, 70)
        Me.GroupBox3.TabIndex = 60
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Summary"
        '
        'lblPvPHonorSummaryCompleted
        '
        Me.lblPvPHonorSummaryCompleted.AutoSize = True
        Me.lblPvPHonorSummaryCompleted.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblPvPHonorSummaryCompleted.Location = New System.Drawing.Point(74, 44)
        Me.lblPvPHonorSummaryCompleted.Name = "lblPvPHonorSummaryCompleted"
        Me.lblPvPHonorSummaryCompleted.Size = New System.Drawing.Size(13, 13)
        Me.lblPvPHonorSummaryCompleted.TabIndex = 44
        Me.lblPvPHonorSummaryCompleted.Text = "0"
        Me.lblPvPHonorSummaryCompleted.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "Purchased:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorSummaryES
        '
        Me.lblPvPHonorSummaryES.AutoSize = True
        Me.lblPvPHonorSummaryES.ForeColor = System.Drawing.Color.DarkRed
        Me.lblPvPHonorSummaryES.Location = New System.Drawing.Point(601, 44)
        Me.lblPvPHonorSummaryES.Name = "lblPvPHonorSummaryES"
        Me.lblPvPHonorSummaryES.Size = New System.Drawing.Size(13, 13)
        Me.lblPvPHonorSummaryES.TabIndex = 42
        Me.lblPvPHonorSummaryES.Text = "0"
        Me.lblPvPHonorSummaryES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPvPHonorSummaryAV
        '
        Me.lblPvPHonorSummaryAV.AutoSize = True
        Me.lblPvPHonorSummaryAV.ForeColor = System.Drawing.Color.DarkRed
        Me.lblPvPHonorSummaryAV.Location = New System.Drawing.Point(601, 17)
        Me.lblPvPHonorSummaryAV.Name = "lblPvPHonorSummaryAV"
        Me.lblPvPHonorSummaryAV.Size = New System.Drawing.Size(13, 13)
        Me.lblPvPHonorSummaryAV.TabIndex = 41
        Me.lblPvPHonorSummaryAV.Text = "0"
        Me.lblPvPHonorSummaryAV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPvPHonorSummaryAB
        '
        Me.lblPvPHonorSummaryAB.AutoSize = True
        Me.lblPvPHonorSummaryAB.ForeColor = System.Drawing.Color.DarkRed
        Me.lblPvPHonorSummaryAB.Location = New System.Drawing.Point(434, 44)
        Me.lblPvPHonorSummaryAB.Name = "lblPvPHonorSummaryAB"
        Me.lblPvPHonorSummaryAB.Size = New System.Drawing.Size(13, 13)
        Me.lblPvPHonorSummaryAB.TabIndex = 40
        Me.lblPvPHonorSummaryAB.Text = "0"
        Me.lblPvPHonorSummaryAB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(177, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 13)
        Me.Label26.TabIndex = 35
        Me.Label26.Text = "Current:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorSummaryEarned
        '
        Me.lblPvPHonorSummaryEarned.AutoSize = True
        Me.lblPvPHonorSummaryEarned.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblPvPHonorSummaryEarned.Location = New System.Drawing.Point(231, 17)
        Me.lblPvPHonorSummaryEarned.Name = "lblPvPHonorSummaryEarned"
        Me.lblPvPHonorSummaryEarned.Size = New System.Drawing.Size(13, 13)
        Me.lblPvPHonorSummaryEarned.TabIndex = 37
        Me.lblPvPHonorSummaryEarned.Text = "0"
        Me.lblPvPHonorSummaryEarned.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPvPHonorSummaryWG
        '
        Me.lblPvPHonorSummaryWG.AutoSize = True
        Me.lblPvPHonorSummaryWG.ForeColor = System.Drawing.Color.DarkRed
        Me.lblPvPHonorSummaryWG.Location = New System.Drawing.Point(434, 17)
        Me.lblPvPHonorSummaryWG.Name = "lblPvPHonorSummaryWG"
        Me.lblPvPHonorSummaryWG.Size = New System.Drawing.Size(13, 13)
        Me.lblPvPHonorSummaryWG.TabIndex = 39
        Me.lblPvPHonorSummaryWG.Text = "0"
        Me.lblPvPHonorSummaryWG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPvPHonorSummaryRemaining
        '
        Me.lblPvPHonorSummaryRemaining.AutoSize = True
        Me.lblPvPHonorSummaryRemaining.ForeColor = System.Drawing.Color.DarkRed
        Me.lblPvPHonorSummaryRemaining.Location = New System.Drawing.Point(231, 44)
        Me.lblPvPHonorSummaryRemaining.Name = "lblPvPHonorSummaryRemaining"
        Me.lblPvPHonorSummaryRemaining.Size = New System.Drawing.Size(13, 13)
        Me.lblPvPHonorSummaryRemaining.TabIndex = 38
        Me.lblPvPHonorSummaryRemaining.Text = "0"
        Me.lblPvPHonorSummaryRemaining.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPvPHonorSummarySelected
        '
        Me.lblPvPHonorSummarySelected.AutoSize = True
        Me.lblPvPHonorSummarySelected.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblPvPHonorSummarySelected.Location = New System.Drawing.Point(74, 17)
        Me.lblPvPHonorSummarySelected.Name = "lblPvPHonorSummarySelected"
        Me.lblPvPHonorSummarySelected.Size = New System.Drawing.Size(13, 13)
        Me.lblPvPHonorSummarySelected.TabIndex = 36
        Me.lblPvPHonorSummarySelected.Text = "0"
        Me.lblPvPHonorSummarySelected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(503, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(92, 13)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "Eye of the Storm:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(519, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(76, 13)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "Alterac Valley:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(360, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 13)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "Arathi Basin:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(345, 17)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(83, 13)
        Me.Label25.TabIndex = 27
        Me.Label25.Text = "Warsong Gulch:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(165, 44)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Remaining:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(21, 17)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 13)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "Desired:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorTrinket2)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorFinger2)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorTrinket2Type)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorFinger2Type)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorTrinket2Marks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorFinger2Marks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorTrinket2)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorFinger2)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorTrinket2)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorFinger2)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorRanged)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorTrinket1)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorFinger1)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorNeck)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorBack)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorOffhand)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorMain)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorFeet)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorWaist)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorWrist)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorLegs)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorHands)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorChest)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorShoulder)
        Me.GroupBox2.Controls.Add(Me.chkPvPHonorHead)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorHead)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorRangedType)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorTrinket1Type)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorFinger1Type)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorNeckType)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorBackType)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorOffhandType)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorMainType)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorFeetType)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorWaistType)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorWristType)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorLegsType)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorHandsType)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorChestType)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorShoulderType)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorRangedMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorTrinket1Marks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorFinger1Marks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorNeckMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorBackMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorRanged)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorTrinket1)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorFinger1)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorNeck)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorBack)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorOffhandMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorMainMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorFeetMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorWaistMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorWristMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorOffhand)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorMain)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorFeet)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorWaist)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorWrist)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorLegsMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorHandsMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorChestMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorShoulderMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorHeadMarks)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorLegs)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorHands)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorChest)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorShoulder)
        Me.GroupBox2.Controls.Add(Me.txtPvPHonorHead)
        Me.GroupBox2.Controls.Add(Me.cmbPvPHonorHeadType)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorTrinket1)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorFinger1)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorGem)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorNeck)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorBack)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorMain)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorFeet)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorOffhand)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorWaist)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorWrist)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorHands)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorChest)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorLegs)
        Me.GroupBox2.Controls.Add(Me.lblPvPHonorShoulder)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 92)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(658, 183)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Equipment Information"
        '
        'chkPvPHonorTrinket2
        '
        Me.chkPvPHonorTrinket2.AutoSize = True
        Me.chkPvPHonorTrinket2.Location = New System.Drawing.Point(637, 155)
        Me.chkPvPHonorTrinket2.Name = "chkPvPHonorTrinket2"
        Me.chkPvPHonorTrinket2.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorTrinket2.TabIndex = 81
        Me.chkPvPHonorTrinket2.UseVisualStyleBackColor = True
        '
        'chkPvPHonorFinger2
        '
        Me.chkPvPHonorFinger2.AutoSize = True
        Me.chkPvPHonorFinger2.Location = New System.Drawing.Point(637, 101)
        Me.chkPvPHonorFinger2.Name = "chkPvPHonorFinger2"
        Me.chkPvPHonorFinger2.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorFinger2.TabIndex = 80
        Me.chkPvPHonorFinger2.UseVisualStyleBackColor = True
        '
        'cmbPvPHonorTrinket2Type
        '
        Me.cmbPvPHonorTrinket2Type.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorTrinket2Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorTrinket2Type.FormattingEnabled = True
        Me.cmbPvPHonorTrinket2Type.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorTrinket2Type.Location = New System.Drawing.Point(586, 152)
        Me.cmbPvPHonorTrinket2Type.Name = "cmbPvPHonorTrinket2Type"
        Me.cmbPvPHonorTrinket2Type.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorTrinket2Type.TabIndex = 79
        '
        'cmbPvPHonorFinger2Type
        '
        Me.cmbPvPHonorFinger2Type.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorFinger2Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorFinger2Type.FormattingEnabled = True
        Me.cmbPvPHonorFinger2Type.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorFinger2Type.Location = New System.Drawing.Point(586, 98)
        Me.cmbPvPHonorFinger2Type.Name = "cmbPvPHonorFinger2Type"
        Me.cmbPvPHonorFinger2Type.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorFinger2Type.TabIndex = 76
        '
        'txtPvPHonorTrinket2Marks
        '
        Me.txtPvPHonorTrinket2Marks.Location = New System.Drawing.Point(555, 152)
        Me.txtPvPHonorTrinket2Marks.MaxLength = 2
        Me.txtPvPHonorTrinket2Marks.Name = "txtPvPHonorTrinket2Marks"
        Me.txtPvPHonorTrinket2Marks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorTrinket2Marks.TabIndex = 78
        Me.txtPvPHonorTrinket2Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorFinger2Marks
        '
        Me.txtPvPHonorFinger2Marks.Location = New System.Drawing.Point(555, 98)
        Me.txtPvPHonorFinger2Marks.MaxLength = 2
        Me.txtPvPHonorFinger2Marks.Name = "txtPvPHonorFinger2Marks"
        Me.txtPvPHonorFinger2Marks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorFinger2Marks.TabIndex = 75
        Me.txtPvPHonorFinger2Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorTrinket2
        '
        Me.txtPvPHonorTrinket2.Location = New System.Drawing.Point(509, 152)
        Me.txtPvPHonorTrinket2.MaxLength = 5
        Me.txtPvPHonorTrinket2.Name = "txtPvPHonorTrinket2"
        Me.txtPvPHonorTrinket2.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorTrinket2.TabIndex = 77
        Me.txtPvPHonorTrinket2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorFinger2
        '
        Me.txtPvPHonorFinger2.Location = New System.Drawing.Point(509, 98)
        Me.txtPvPHonorFinger2.MaxLength = 5
        Me.txtPvPHonorFinger2.Name = "txtPvPHonorFinger2"
        Me.txtPvPHonorFinger2.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorFinger2.TabIndex = 74
        Me.txtPvPHonorFinger2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPvPHonorTrinket2
        '
        Me.lblPvPHonorTrinket2.AutoSize = True
        Me.lblPvPHonorTrinket2.Location = New System.Drawing.Point(450, 155)
        Me.lblPvPHonorTrinket2.Name = "lblPvPHonorTrinket2"
        Me.lblPvPHonorTrinket2.Size = New System.Drawing.Size(53, 13)
        Me.lblPvPHonorTrinket2.TabIndex = 73
        Me.lblPvPHonorTrinket2.Text = "Trinket 2:"
        Me.lblPvPHonorTrinket2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorFinger2
        '
        Me.lblPvPHonorFinger2.AutoSize = True
        Me.lblPvPHonorFinger2.Location = New System.Drawing.Point(453, 101)
        Me.lblPvPHonorFinger2.Name = "lblPvPHonorFinger2"
        Me.lblPvPHonorFinger2.Size = New System.Drawing.Size(50, 13)
        Me.lblPvPHonorFinger2.TabIndex = 72
        Me.lblPvPHonorFinger2.Text = "Finger 2:"
        Me.lblPvPHonorFinger2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkPvPHonorRanged
        '
        Me.chkPvPHonorRanged.AutoSize = True
        Me.chkPvPHonorRanged.Location = New System.Drawing.Point(414, 155)
        Me.chkPvPHonorRanged.Name = "chkPvPHonorRanged"
        Me.chkPvPHonorRanged.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorRanged.TabIndex = 71
        Me.chkPvPHonorRanged.UseVisualStyleBackColor = True
        '
        'chkPvPHonorTrinket1
        '
        Me.chkPvPHonorTrinket1.AutoSize = True
        Me.chkPvPHonorTrinket1.Location = New System.Drawing.Point(637, 128)
        Me.chkPvPHonorTrinket1.Name = "chkPvPHonorTrinket1"
        Me.chkPvPHonorTrinket1.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorTrinket1.TabIndex = 70
        Me.chkPvPHonorTrinket1.UseVisualStyleBackColor = True
        '
        'chkPvPHonorFinger1
        '
        Me.chkPvPHonorFinger1.AutoSize = True
        Me.chkPvPHonorFinger1.Location = New System.Drawing.Point(637, 74)
        Me.chkPvPHonorFinger1.Name = "chkPvPHonorFinger1"
        Me.chkPvPHonorFinger1.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorFinger1.TabIndex = 69
        Me.chkPvPHonorFinger1.UseVisualStyleBackColor = True
        '
        'chkPvPHonorNeck
        '
        Me.chkPvPHonorNeck.AutoSize = True
        Me.chkPvPHonorNeck.Location = New System.Drawing.Point(637, 47)
        Me.chkPvPHonorNeck.Name = "chkPvPHonorNeck"
        Me.chkPvPHonorNeck.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorNeck.TabIndex = 68
        Me.chkPvPHonorNeck.UseVisualStyleBackColor = True
        '
        'chkPvPHonorBack
        '
        Me.chkPvPHonorBack.AutoSize = True
        Me.chkPvPHonorBack.Location = New System.Drawing.Point(637, 20)
        Me.chkPvPHonorBack.Name = "chkPvPHonorBack"
        Me.chkPvPHonorBack.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorBack.TabIndex = 67
        Me.chkPvPHonorBack.UseVisualStyleBackColor = True
        '
        'chkPvPHonorOffhand
        '
        Me.chkPvPHonorOffhand.AutoSize = True
        Me.chkPvPHonorOffhand.Location = New System.Drawing.Point(414, 128)
        Me.chkPvPHonorOffhand.Name = "chkPvPHonorOffhand"
        Me.chkPvPHonorOffhand.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorOffhand.TabIndex = 66
        Me.chkPvPHonorOffhand.UseVisualStyleBackColor = True
        '
        'chkPvPHonorMain
        '
        Me.chkPvPHonorMain.AutoSize = True
        Me.chkPvPHonorMain.Location = New System.Drawing.Point(414, 101)
        Me.chkPvPHonorMain.Name = "chkPvPHonorMain"
        Me.chkPvPHonorMain.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorMain.TabIndex = 65
        Me.chkPvPHonorMain.UseVisualStyleBackColor = True
        '
        'chkPvPHonorFeet
        '
        Me.chkPvPHonorFeet.AutoSize = True
        Me.chkPvPHonorFeet.Location = New System.Drawing.Point(414, 74)
        Me.chkPvPHonorFeet.Name = "chkPvPHonorFeet"
        Me.chkPvPHonorFeet.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorFeet.TabIndex = 64
        Me.chkPvPHonorFeet.UseVisualStyleBackColor = True
        '
        'chkPvPHonorWaist
        '
        Me.chkPvPHonorWaist.AutoSize = True
        Me.chkPvPHonorWaist.Location = New System.Drawing.Point(414, 47)
        Me.chkPvPHonorWaist.Name = "chkPvPHonorWaist"
        Me.chkPvPHonorWaist.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorWaist.TabIndex = 63
        Me.chkPvPHonorWaist.UseVisualStyleBackColor = True
        '
        'chkPvPHonorWrist
        '
        Me.chkPvPHonorWrist.AutoSize = True
        Me.chkPvPHonorWrist.Location = New System.Drawing.Point(414, 20)
        Me.chkPvPHonorWrist.Name = "chkPvPHonorWrist"
        Me.chkPvPHonorWrist.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorWrist.TabIndex = 62
        Me.chkPvPHonorWrist.UseVisualStyleBackColor = True
        '
        'chkPvPHonorLegs
        '
        Me.chkPvPHonorLegs.AutoSize = True
        Me.chkPvPHonorLegs.Location = New System.Drawing.Point(193, 128)
        Me.chkPvPHonorLegs.Name = "chkPvPHonorLegs"
        Me.chkPvPHonorLegs.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorLegs.TabIndex = GuildLevels
        Me.chkPvPHonorLegs.UseVisualStyleBackColor = True
        '
        'chkPvPHonorHands
        '
        Me.chkPvPHonorHands.AutoSize = True
        Me.chkPvPHonorHands.Location = New System.Drawing.Point(193, 101)
        Me.chkPvPHonorHands.Name = "chkPvPHonorHands"
        Me.chkPvPHonorHands.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorHands.TabIndex = 22
        Me.chkPvPHonorHands.UseVisualStyleBackColor = True
        '
        'chkPvPHonorChest
        '
        Me.chkPvPHonorChest.AutoSize = True
        Me.chkPvPHonorChest.Location = New System.Drawing.Point(193, 74)
        Me.chkPvPHonorChest.Name = "chkPvPHonorChest"
        Me.chkPvPHonorChest.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorChest.TabIndex = 19
        Me.chkPvPHonorChest.UseVisualStyleBackColor = True
        '
        'chkPvPHonorShoulder
        '
        Me.chkPvPHonorShoulder.AutoSize = True
        Me.chkPvPHonorShoulder.Location = New System.Drawing.Point(193, 47)
        Me.chkPvPHonorShoulder.Name = "chkPvPHonorShoulder"
        Me.chkPvPHonorShoulder.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorShoulder.TabIndex = 16
        Me.chkPvPHonorShoulder.UseVisualStyleBackColor = True
        '
        'chkPvPHonorHead
        '
        Me.chkPvPHonorHead.AutoSize = True
        Me.chkPvPHonorHead.Location = New System.Drawing.Point(193, 20)
        Me.chkPvPHonorHead.Name = "chkPvPHonorHead"
        Me.chkPvPHonorHead.Size = New System.Drawing.Size(15, 14)
        Me.chkPvPHonorHead.TabIndex = 13
        Me.chkPvPHonorHead.UseVisualStyleBackColor = True
        '
        'lblPvPHonorHead
        '
        Me.lblPvPHonorHead.AutoSize = True
        Me.lblPvPHonorHead.Location = New System.Drawing.Point(23, 20)
        Me.lblPvPHonorHead.Name = "lblPvPHonorHead"
        Me.lblPvPHonorHead.Size = New System.Drawing.Size(36, 13)
        Me.lblPvPHonorHead.TabIndex = 56
        Me.lblPvPHonorHead.Text = "Head:"
        Me.lblPvPHonorHead.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPvPHonorRangedType
        '
        Me.cmbPvPHonorRangedType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorRangedType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorRangedType.FormattingEnabled = True
        Me.cmbPvPHonorRangedType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorRangedType.Location = New System.Drawing.Point(363, 152)
        Me.cmbPvPHonorRangedType.Name = "cmbPvPHonorRangedType"
        Me.cmbPvPHonorRangedType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorRangedType.TabIndex = 55
        '
        'cmbPvPHonorTrinket1Type
        '
        Me.cmbPvPHonorTrinket1Type.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorTrinket1Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorTrinket1Type.FormattingEnabled = True
        Me.cmbPvPHonorTrinket1Type.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorTrinket1Type.Location = New System.Drawing.Point(586, 125)
        Me.cmbPvPHonorTrinket1Type.Name = "cmbPvPHonorTrinket1Type"
        Me.cmbPvPHonorTrinket1Type.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorTrinket1Type.TabIndex = 52
        '
        'cmbPvPHonorFinger1Type
        '
        Me.cmbPvPHonorFinger1Type.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorFinger1Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorFinger1Type.FormattingEnabled = True
        Me.cmbPvPHonorFinger1Type.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorFinger1Type.Location = New System.Drawing.Point(586, 71)
        Me.cmbPvPHonorFinger1Type.Name = "cmbPvPHonorFinger1Type"
        Me.cmbPvPHonorFinger1Type.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorFinger1Type.TabIndex = 49
        '
        'cmbPvPHonorNeckType
        '
        Me.cmbPvPHonorNeckType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorNeckType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorNeckType.FormattingEnabled = True
        Me.cmbPvPHonorNeckType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorNeckType.Location = New System.Drawing.Point(586, 44)
        Me.cmbPvPHonorNeckType.Name = "cmbPvPHonorNeckType"
        Me.cmbPvPHonorNeckType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorNeckType.TabIndex = 46
        '
        'cmbPvPHonorBackType
        '
        Me.cmbPvPHonorBackType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorBackType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorBackType.FormattingEnabled = True
        Me.cmbPvPHonorBackType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorBackType.Location = New System.Drawing.Point(586, 17)
        Me.cmbPvPHonorBackType.Name = "cmbPvPHonorBackType"
        Me.cmbPvPHonorBackType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorBackType.TabIndex = 43
        '
        'cmbPvPHonorOffhandType
        '
        Me.cmbPvPHonorOffhandType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorOffhandType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorOffhandType.FormattingEnabled = True
        Me.cmbPvPHonorOffhandType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorOffhandType.Location = New System.Drawing.Point(363, 125)
        Me.cmbPvPHonorOffhandType.Name = "cmbPvPHonorOffhandType"
        Me.cmbPvPHonorOffhandType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorOffhandType.TabIndex = 40
        '
        'cmbPvPHonorMainType
        '
        Me.cmbPvPHonorMainType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorMainType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorMainType.FormattingEnabled = True
        Me.cmbPvPHonorMainType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorMainType.Location = New System.Drawing.Point(363, 98)
        Me.cmbPvPHonorMainType.Name = "cmbPvPHonorMainType"
        Me.cmbPvPHonorMainType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorMainType.TabIndex = 37
        '
        'cmbPvPHonorFeetType
        '
        Me.cmbPvPHonorFeetType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorFeetType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorFeetType.FormattingEnabled = True
        Me.cmbPvPHonorFeetType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorFeetType.Location = New System.Drawing.Point(363, 71)
        Me.cmbPvPHonorFeetType.Name = "cmbPvPHonorFeetType"
        Me.cmbPvPHonorFeetType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorFeetType.TabIndex = 34
        '
        'cmbPvPHonorWaistType
        '
        Me.cmbPvPHonorWaistType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorWaistType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorWaistType.FormattingEnabled = True
        Me.cmbPvPHonorWaistType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorWaistType.Location = New System.Drawing.Point(363, 44)
        Me.cmbPvPHonorWaistType.Name = "cmbPvPHonorWaistType"
        Me.cmbPvPHonorWaistType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorWaistType.TabIndex = 31
        '
        'cmbPvPHonorWristType
        '
        Me.cmbPvPHonorWristType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorWristType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorWristType.FormattingEnabled = True
        Me.cmbPvPHonorWristType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorWristType.Location = New System.Drawing.Point(363, 17)
        Me.cmbPvPHonorWristType.Name = "cmbPvPHonorWristType"
        Me.cmbPvPHonorWristType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorWristType.TabIndex = 28
        '
        'cmbPvPHonorLegsType
        '
        Me.cmbPvPHonorLegsType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorLegsType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorLegsType.FormattingEnabled = True
        Me.cmbPvPHonorLegsType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorLegsType.Location = New System.Drawing.Point(142, 125)
        Me.cmbPvPHonorLegsType.Name = "cmbPvPHonorLegsType"
        Me.cmbPvPHonorLegsType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorLegsType.TabIndex = GuildLevels
        '
        'cmbPvPHonorHandsType
        '
        Me.cmbPvPHonorHandsType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorHandsType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorHandsType.FormattingEnabled = True
        Me.cmbPvPHonorHandsType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorHandsType.Location = New System.Drawing.Point(142, 98)
        Me.cmbPvPHonorHandsType.Name = "cmbPvPHonorHandsType"
        Me.cmbPvPHonorHandsType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorHandsType.TabIndex = 22
        '
        'cmbPvPHonorChestType
        '
        Me.cmbPvPHonorChestType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorChestType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorChestType.FormattingEnabled = True
        Me.cmbPvPHonorChestType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorChestType.Location = New System.Drawing.Point(142, 71)
        Me.cmbPvPHonorChestType.Name = "cmbPvPHonorChestType"
        Me.cmbPvPHonorChestType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorChestType.TabIndex = 19
        '
        'cmbPvPHonorShoulderType
        '
        Me.cmbPvPHonorShoulderType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorShoulderType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorShoulderType.FormattingEnabled = True
        Me.cmbPvPHonorShoulderType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorShoulderType.Location = New System.Drawing.Point(142, 44)
        Me.cmbPvPHonorShoulderType.Name = "cmbPvPHonorShoulderType"
        Me.cmbPvPHonorShoulderType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorShoulderType.TabIndex = 16
        '
        'txtPvPHonorRangedMarks
        '
        Me.txtPvPHonorRangedMarks.Location = New System.Drawing.Point(332, 152)
        Me.txtPvPHonorRangedMarks.MaxLength = 2
        Me.txtPvPHonorRangedMarks.Name = "txtPvPHonorRangedMarks"
        Me.txtPvPHonorRangedMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorRangedMarks.TabIndex = 54
        Me.txtPvPHonorRangedMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorTrinket1Marks
        '
        Me.txtPvPHonorTrinket1Marks.Location = New System.Drawing.Point(555, 125)
        Me.txtPvPHonorTrinket1Marks.MaxLength = 2
        Me.txtPvPHonorTrinket1Marks.Name = "txtPvPHonorTrinket1Marks"
        Me.txtPvPHonorTrinket1Marks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorTrinket1Marks.TabIndex = 51
        Me.txtPvPHonorTrinket1Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorFinger1Marks
        '
        Me.txtPvPHonorFinger1Marks.Location = New System.Drawing.Point(555, 71)
        Me.txtPvPHonorFinger1Marks.MaxLength = 2
        Me.txtPvPHonorFinger1Marks.Name = "txtPvPHonorFinger1Marks"
        Me.txtPvPHonorFinger1Marks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorFinger1Marks.TabIndex = 48
        Me.txtPvPHonorFinger1Marks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorNeckMarks
        '
        Me.txtPvPHonorNeckMarks.Location = New System.Drawing.Point(555, 44)
        Me.txtPvPHonorNeckMarks.MaxLength = 2
        Me.txtPvPHonorNeckMarks.Name = "txtPvPHonorNeckMarks"
        Me.txtPvPHonorNeckMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorNeckMarks.TabIndex = 45
        Me.txtPvPHonorNeckMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorBackMarks
        '
        Me.txtPvPHonorBackMarks.Location = New System.Drawing.Point(555, 17)
        Me.txtPvPHonorBackMarks.MaxLength = 2
        Me.txtPvPHonorBackMarks.Name = "txtPvPHonorBackMarks"
        Me.txtPvPHonorBackMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorBackMarks.TabIndex = 42
        Me.txtPvPHonorBackMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorRanged
        '
        Me.txtPvPHonorRanged.Location = New System.Drawing.Point(286, 152)
        Me.txtPvPHonorRanged.MaxLength = 5
        Me.txtPvPHonorRanged.Name = "txtPvPHonorRanged"
        Me.txtPvPHonorRanged.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorRanged.TabIndex = 53
        Me.txtPvPHonorRanged.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorTrinket1
        '
        Me.txtPvPHonorTrinket1.Location = New System.Drawing.Point(509, 125)
        Me.txtPvPHonorTrinket1.MaxLength = 5
        Me.txtPvPHonorTrinket1.Name = "txtPvPHonorTrinket1"
        Me.txtPvPHonorTrinket1.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorTrinket1.TabIndex = 50
        Me.txtPvPHonorTrinket1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorFinger1
        '
        Me.txtPvPHonorFinger1.Location = New System.Drawing.Point(509, 71)
        Me.txtPvPHonorFinger1.MaxLength = 5
        Me.txtPvPHonorFinger1.Name = "txtPvPHonorFinger1"
        Me.txtPvPHonorFinger1.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorFinger1.TabIndex = 47
        Me.txtPvPHonorFinger1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorNeck
        '
        Me.txtPvPHonorNeck.Location = New System.Drawing.Point(509, 44)
        Me.txtPvPHonorNeck.MaxLength = 5
        Me.txtPvPHonorNeck.Name = "txtPvPHonorNeck"
        Me.txtPvPHonorNeck.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorNeck.TabIndex = 44
        Me.txtPvPHonorNeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorBack
        '
        Me.txtPvPHonorBack.Location = New System.Drawing.Point(509, 17)
        Me.txtPvPHonorBack.MaxLength = 5
        Me.txtPvPHonorBack.Name = "txtPvPHonorBack"
        Me.txtPvPHonorBack.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorBack.TabIndex = 41
        Me.txtPvPHonorBack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorOffhandMarks
        '
        Me.txtPvPHonorOffhandMarks.Location = New System.Drawing.Point(332, 125)
        Me.txtPvPHonorOffhandMarks.MaxLength = 2
        Me.txtPvPHonorOffhandMarks.Name = "txtPvPHonorOffhandMarks"
        Me.txtPvPHonorOffhandMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorOffhandMarks.TabIndex = 39
        Me.txtPvPHonorOffhandMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorMainMarks
        '
        Me.txtPvPHonorMainMarks.Location = New System.Drawing.Point(332, 98)
        Me.txtPvPHonorMainMarks.MaxLength = 2
        Me.txtPvPHonorMainMarks.Name = "txtPvPHonorMainMarks"
        Me.txtPvPHonorMainMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorMainMarks.TabIndex = 36
        Me.txtPvPHonorMainMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorFeetMarks
        '
        Me.txtPvPHonorFeetMarks.Location = New System.Drawing.Point(332, 71)
        Me.txtPvPHonorFeetMarks.MaxLength = 2
        Me.txtPvPHonorFeetMarks.Name = "txtPvPHonorFeetMarks"
        Me.txtPvPHonorFeetMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorFeetMarks.TabIndex = 33
        Me.txtPvPHonorFeetMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorWaistMarks
        '
        Me.txtPvPHonorWaistMarks.Location = New System.Drawing.Point(332, 44)
        Me.txtPvPHonorWaistMarks.MaxLength = 2
        Me.txtPvPHonorWaistMarks.Name = "txtPvPHonorWaistMarks"
        Me.txtPvPHonorWaistMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorWaistMarks.TabIndex = 30
        Me.txtPvPHonorWaistMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorWristMarks
        '
        Me.txtPvPHonorWristMarks.Location = New System.Drawing.Point(332, 17)
        Me.txtPvPHonorWristMarks.MaxLength = 2
        Me.txtPvPHonorWristMarks.Name = "txtPvPHonorWristMarks"
        Me.txtPvPHonorWristMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorWristMarks.TabIndex = 27
        Me.txtPvPHonorWristMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorOffhand
        '
        Me.txtPvPHonorOffhand.Location = New System.Drawing.Point(286, 125)
        Me.txtPvPHonorOffhand.MaxLength = 5
        Me.txtPvPHonorOffhand.Name = "txtPvPHonorOffhand"
        Me.txtPvPHonorOffhand.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorOffhand.TabIndex = 38
        Me.txtPvPHonorOffhand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorMain
        '
        Me.txtPvPHonorMain.Location = New System.Drawing.Point(286, 98)
        Me.txtPvPHonorMain.MaxLength = 5
        Me.txtPvPHonorMain.Name = "txtPvPHonorMain"
        Me.txtPvPHonorMain.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorMain.TabIndex = 35
        Me.txtPvPHonorMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorFeet
        '
        Me.txtPvPHonorFeet.Location = New System.Drawing.Point(286, 71)
        Me.txtPvPHonorFeet.MaxLength = 5
        Me.txtPvPHonorFeet.Name = "txtPvPHonorFeet"
        Me.txtPvPHonorFeet.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorFeet.TabIndex = 32
        Me.txtPvPHonorFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorWaist
        '
        Me.txtPvPHonorWaist.Location = New System.Drawing.Point(286, 44)
        Me.txtPvPHonorWaist.MaxLength = 5
        Me.txtPvPHonorWaist.Name = "txtPvPHonorWaist"
        Me.txtPvPHonorWaist.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorWaist.TabIndex = 29
        Me.txtPvPHonorWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorWrist
        '
        Me.txtPvPHonorWrist.Location = New System.Drawing.Point(286, 17)
        Me.txtPvPHonorWrist.MaxLength = 5
        Me.txtPvPHonorWrist.Name = "txtPvPHonorWrist"
        Me.txtPvPHonorWrist.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorWrist.TabIndex = 26
        Me.txtPvPHonorWrist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorLegsMarks
        '
        Me.txtPvPHonorLegsMarks.Location = New System.Drawing.Point(111, 125)
        Me.txtPvPHonorLegsMarks.MaxLength = 2
        Me.txtPvPHonorLegsMarks.Name = "txtPvPHonorLegsMarks"
        Me.txtPvPHonorLegsMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorLegsMarks.TabIndex = 24
        Me.txtPvPHonorLegsMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorHandsMarks
        '
        Me.txtPvPHonorHandsMarks.Location = New System.Drawing.Point(111, 98)
        Me.txtPvPHonorHandsMarks.MaxLength = 2
        Me.txtPvPHonorHandsMarks.Name = "txtPvPHonorHandsMarks"
        Me.txtPvPHonorHandsMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorHandsMarks.TabIndex = 21
        Me.txtPvPHonorHandsMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorChestMarks
        '
        Me.txtPvPHonorChestMarks.Location = New System.Drawing.Point(111, 71)
        Me.txtPvPHonorChestMarks.MaxLength = 2
        Me.txtPvPHonorChestMarks.Name = "txtPvPHonorChestMarks"
        Me.txtPvPHonorChestMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorChestMarks.TabIndex = 18
        Me.txtPvPHonorChestMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorShoulderMarks
        '
        Me.txtPvPHonorShoulderMarks.Location = New System.Drawing.Point(111, 44)
        Me.txtPvPHonorShoulderMarks.MaxLength = 2
        Me.txtPvPHonorShoulderMarks.Name = "txtPvPHonorShoulderMarks"
        Me.txtPvPHonorShoulderMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorShoulderMarks.TabIndex = 15
        Me.txtPvPHonorShoulderMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorHeadMarks
        '
        Me.txtPvPHonorHeadMarks.Location = New System.Drawing.Point(111, 17)
        Me.txtPvPHonorHeadMarks.MaxLength = 2
        Me.txtPvPHonorHeadMarks.Name = "txtPvPHonorHeadMarks"
        Me.txtPvPHonorHeadMarks.Size = New System.Drawing.Size(GuildLevels, 21)
        Me.txtPvPHonorHeadMarks.TabIndex = 12
        Me.txtPvPHonorHeadMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorLegs
        '
        Me.txtPvPHonorLegs.Location = New System.Drawing.Point(65, 125)
        Me.txtPvPHonorLegs.MaxLength = 5
        Me.txtPvPHonorLegs.Name = "txtPvPHonorLegs"
        Me.txtPvPHonorLegs.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorLegs.TabIndex = 23
        Me.txtPvPHonorLegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorHands
        '
        Me.txtPvPHonorHands.Location = New System.Drawing.Point(65, 98)
        Me.txtPvPHonorHands.MaxLength = 5
        Me.txtPvPHonorHands.Name = "txtPvPHonorHands"
        Me.txtPvPHonorHands.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorHands.TabIndex = 20
        Me.txtPvPHonorHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorChest
        '
        Me.txtPvPHonorChest.Location = New System.Drawing.Point(65, 71)
        Me.txtPvPHonorChest.MaxLength = 5
        Me.txtPvPHonorChest.Name = "txtPvPHonorChest"
        Me.txtPvPHonorChest.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorChest.TabIndex = 17
        Me.txtPvPHonorChest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorShoulder
        '
        Me.txtPvPHonorShoulder.Location = New System.Drawing.Point(65, 44)
        Me.txtPvPHonorShoulder.MaxLength = 5
        Me.txtPvPHonorShoulder.Name = "txtPvPHonorShoulder"
        Me.txtPvPHonorShoulder.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorShoulder.TabIndex = 14
        Me.txtPvPHonorShoulder.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPvPHonorHead
        '
        Me.txtPvPHonorHead.Location = New System.Drawing.Point(65, 17)
        Me.txtPvPHonorHead.MaxLength = 5
        Me.txtPvPHonorHead.Name = "txtPvPHonorHead"
        Me.txtPvPHonorHead.Size = New System.Drawing.Size(40, 21)
        Me.txtPvPHonorHead.TabIndex = 11
        Me.txtPvPHonorHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbPvPHonorHeadType
        '
        Me.cmbPvPHonorHeadType.BackColor = System.Drawing.SystemColors.Control
        Me.cmbPvPHonorHeadType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPvPHonorHeadType.FormattingEnabled = True
        Me.cmbPvPHonorHeadType.Items.AddRange(New Object() {"WG", "AB", "AV", "ES"})
        Me.cmbPvPHonorHeadType.Location = New System.Drawing.Point(142, 17)
        Me.cmbPvPHonorHeadType.Name = "cmbPvPHonorHeadType"
        Me.cmbPvPHonorHeadType.Size = New System.Drawing.Size(45, 21)
        Me.cmbPvPHonorHeadType.TabIndex = 13
        '
        'lblPvPHonorTrinket1
        '
        Me.lblPvPHonorTrinket1.AutoSize = True
        Me.lblPvPHonorTrinket1.Location = New System.Drawing.Point(450, 128)
        Me.lblPvPHonorTrinket1.Name = "lblPvPHonorTrinket1"
        Me.lblPvPHonorTrinket1.Size = New System.Drawing.Size(53, 13)
        Me.lblPvPHonorTrinket1.TabIndex = 44
        Me.lblPvPHonorTrinket1.Text = "Trinket 1:"
        Me.lblPvPHonorTrinket1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorFinger1
        '
        Me.lblPvPHonorFinger1.AutoSize = True
        Me.lblPvPHonorFinger1.Location = New System.Drawing.Point(453, 74)
        Me.lblPvPHonorFinger1.Name = "lblPvPHonorFinger1"
        Me.lblPvPHonorFinger1.Size = New System.Drawing.Size(50, 13)
        Me.lblPvPHonorFinger1.TabIndex = 43
        Me.lblPvPHonorFinger1.Text = "Finger 1:"
        Me.lblPvPHonorFinger1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorGem
        '
        Me.lblPvPHonorGem.AutoSize = True
        Me.lblPvPHonorGem.Location = New System.Drawing.Point(232, 155)
        Me.lblPvPHonorGem.Name = "lblPvPHonorGem"
        Me.lblPvPHonorGem.Size = New System.Drawing.Size(48, 13)
        Me.lblPvPHonorGem.TabIndex = 42
        Me.lblPvPHonorGem.Text = "Ranged:"
        Me.lblPvPHonorGem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorNeck
        '
        Me.lblPvPHonorNeck.AutoSize = True
        Me.lblPvPHonorNeck.Location = New System.Drawing.Point(469, 47)
        Me.lblPvPHonorNeck.Name = "lblPvPHonorNeck"
        Me.lblPvPHonorNeck.Size = New System.Drawing.Size(34, 13)
        Me.lblPvPHonorNeck.TabIndex = 41
        Me.lblPvPHonorNeck.Text = "Neck:"
        Me.lblPvPHonorNeck.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorBack
        '
        Me.lblPvPHonorBack.AutoSize = True
        Me.lblPvPHonorBack.Location = New System.Drawing.Point(470, 20)
        Me.lblPvPHonorBack.Name = "lblPvPHonorBack"
        Me.lblPvPHonorBack.Size = New System.Drawing.Size(33, 13)
        Me.lblPvPHonorBack.TabIndex = 40
        Me.lblPvPHonorBack.Text = "Back:"
        Me.lblPvPHonorBack.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorMain
        '
        Me.lblPvPHonorMain.AutoSize = True
        Me.lblPvPHonorMain.Location = New System.Drawing.Point(247, 101)
        Me.lblPvPHonorMain.Name = "lblPvPHonorMain"
        Me.lblPvPHonorMain.Size = New System.Drawing.Size(33, 13)
        Me.lblPvPHonorMain.TabIndex = 34
        Me.lblPvPHonorMain.Text = "Main:"
        Me.lblPvPHonorMain.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorFeet
        '
        Me.lblPvPHonorFeet.AutoSize = True
        Me.lblPvPHonorFeet.Location = New System.Drawing.Point(247, 74)
        Me.lblPvPHonorFeet.Name = "lblPvPHonorFeet"
        Me.lblPvPHonorFeet.Size = New System.Drawing.Size(33, 13)
        Me.lblPvPHonorFeet.TabIndex = 33
        Me.lblPvPHonorFeet.Text = "Feet:"
        Me.lblPvPHonorFeet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorOffhand
        '
        Me.lblPvPHonorOffhand.AutoSize = True
        Me.lblPvPHonorOffhand.Location = New System.Drawing.Point(229, 128)
        Me.lblPvPHonorOffhand.Name = "lblPvPHonorOffhand"
        Me.lblPvPHonorOffhand.Size = New System.Drawing.Size(51, 13)
        Me.lblPvPHonorOffhand.TabIndex = 32
        Me.lblPvPHonorOffhand.Text = "Offhand:"
        Me.lblPvPHonorOffhand.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorWaist
        '
        Me.lblPvPHonorWaist.AutoSize = True
        Me.lblPvPHonorWaist.Location = New System.Drawing.Point(242, 47)
        Me.lblPvPHonorWaist.Name = "lblPvPHonorWaist"
        Me.lblPvPHonorWaist.Size = New System.Drawing.Size(38, 13)
        Me.lblPvPHonorWaist.TabIndex = 31
        Me.lblPvPHonorWaist.Text = "Waist:"
        Me.lblPvPHonorWaist.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorWrist
        '
        Me.lblPvPHonorWrist.AutoSize = True
        Me.lblPvPHonorWrist.Location = New System.Drawing.Point(244, 20)
        Me.lblPvPHonorWrist.Name = "lblPvPHonorWrist"
        Me.lblPvPHonorWrist.Size = New System.Drawing.Size(36, 13)
        Me.lblPvPHonorWrist.TabIndex = 30
        Me.lblPvPHonorWrist.Text = "Wrist:"
        Me.lblPvPHonorWrist.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorHands
        '
        Me.lblPvPHonorHands.AutoSize = True
        Me.lblPvPHonorHands.Location = New System.Drawing.Point(18, 101)
        Me.lblPvPHonorHands.Name = "lblPvPHonorHands"
        Me.lblPvPHonorHands.Size = New System.Drawing.Size(41, 13)
        Me.lblPvPHonorHands.TabIndex = 24
        Me.lblPvPHonorHands.Text = "Hands:"
        Me.lblPvPHonorHands.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorChest
        '
        Me.lblPvPHonorChest.AutoSize = True
        Me.lblPvPHonorChest.Location = New System.Drawing.Point(20, 74)
        Me.lblPvPHonorChest.Name = "lblPvPHonorChest"
        Me.lblPvPHonorChest.Size = New System.Drawing.Size(39, 13)
        Me.lblPvPHonorChest.TabIndex = 23
        Me.lblPvPHonorChest.Text = "Chest:"
        Me.lblPvPHonorChest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorLegs
        '
        Me.lblPvPHonorLegs.AutoSize = True
        Me.lblPvPHonorLegs.Location = New System.Drawing.Point(26, 128)
        Me.lblPvPHonorLegs.Name = "lblPvPHonorLegs"
        Me.lblPvPHonorLegs.Size = New System.Drawing.Size(33, 13)
        Me.lblPvPHonorLegs.TabIndex = 21
        Me.lblPvPHonorLegs.Text = "Legs:"
        Me.lblPvPHonorLegs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPvPHonorShoulder
        '
        Me.lblPvPHonorShoulder.AutoSize = True
        Me.lblPvPHonorShoulder.Location = New System.Drawing.Point(6, 47)
        Me.lblPvPHonorShoulder.Name = "lblPvPHonorShoulder"
        Me.lblPvPHonorShoulder.Size = New System.Drawing.Size(53, 13)
        Me.lblPvPHonorShoulder.TabIndex = 20
        Me.lblPvPHonorShoulder.Text = "Shoulder:"
        Me.lblPvPHonorShoulder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtPvPHonorPerDay)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtPvPHonorESMarks)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtPvPHonorAVMarks)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtPvPHonorABMarks)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtPvPHonorWGMarks)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtPvPHonorToday)
        Me.GroupBox1.Controls.Add(Me.Label1186)
        Me.GroupBox1.Controls.Add(Me.txtPvPHonorStored)
        Me.GroupBox1.Controls.Add(Me.Label787)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(658, 80)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Honor Information"
        '
        'txtPvPHonorPerDay
        '
        Me.txtPvPHonorPerDay.Location = New System.Drawing.Point(231, 20)
        Me.txtPvPHonorPerDay.MaxLength = 6
        Me.txtPvPHonorPerDay.Name = "txtPvPHonorPerDay"
        Me.txtPvPHonorPerDay.Size = New System.Drawing.Size(62, 21)
        Me.txtPvPHonorPerDay.TabIndex = 3
        Me.txtPvPHonorPerDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(176, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Per Day:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPvPHonorESMarks
        '
        Me.txtPvPHonorESMarks.Location = New System.Drawing.Point(601, 47)
        Me.txtPvPHonorESMarks.MaxLength = 3
        Me.txtPvPHonorESMarks.Name = "txtPvPHonorESMarks"
        Me.txtPvPHonorESMarks.Size = New System.Drawing.Size(30, 21)
        Me.txtPvPHonorESMarks.TabIndex = 6
        Me.txtPvPHonorESMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(503, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Eye of the Storm:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPvPHonorAVMarks
        '
        Me.txtPvPHonorAVMarks.Location = New System.Drawing.Point(601, 20)
        Me.txtPvPHonorAVMarks.MaxLength = 3
        Me.txtPvPHonorAVMarks.Name = "txtPvPHonorAVMarks"
        Me.txtPvPHonorAVMarks.Size = New System.Drawing.Size(30, 21)
        Me.txtPvPHonorAVMarks.TabIndex = 5
        Me.txtPvPHonorAVMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(519, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Alterac Valley:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPvPHonorABMarks
        '
        Me.txtPvPHonorABMarks.Location = New System.Drawing.Point(434, 47)
        Me.txtPvPHonorABMarks.MaxLength = 3
        Me.txtPvPHonorABMarks.Name = "txtPvPHonorABMarks"
        Me.txtPvPHonorABMarks.Size = New System.Drawing.Size(30, 21)
        Me.txtPvPHonorABMarks.TabIndex = 4
        Me.txtPvPHonorABMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(360, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Arathi Basin:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPvPHonorWGMarks
        '
        Me.txtPvPHonorWGMarks.Location = New System.Drawing.Point(434, 20)
        Me.txtPvPHonorWGMarks.MaxLength = 3
        Me.txtPvPHonorWGMarks.Name = "txtPvPHonorWGMarks"
        Me.txtPvPHonorWGMarks.Size = New System.Drawing.Size(30, 21)
        Me.txtPvPHonorWGMarks.TabIndex = 3
        Me.txtPvPHonorWGMarks.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(345, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Warsong Gulch:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPvPHonorToday
        '
        Me.txtPvPHonorToday.Location = New System.Drawing.Point(74, 47)
        Me.txtPvPHonorToday.MaxLength = 6
        Me.txtPvPHonorToday.Name = "txtPvPHonorToday"
        Me.txtPvPHonorToday.Size = New System.Drawing.Size(62, 21)
        Me.txtPvPHonorToday.TabIndex = 2
        Me.txtPvPHonorToday.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1186
        '
        Me.Label1186.AutoSize = True
        Me.Label1186.Location = New System.Drawing.Point(27, 50)
        Me.Label1186.Name = "Label1186"
        Me.Label1186.Size = New System.Drawing.Size(41, 13)
        Me.Label1186.TabIndex = 18
        Me.Label1186.Text = "Today:"
        Me.Label1186.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPvPHonorStored
        '
        Me.txtPvPHonorStored.Location = New System.Drawing.Point(74, 20)
        Me.txtPvPHonorStored.MaxLength = 6
        Me.txtPvPHonorStored.Name = "txtPvPHonorStored"
        Me.txtPvPHonorStored.Size = New System.Drawing.Size(62, 21)
        Me.txtPvPHonorStored.TabIndex = 1
        Me.txtPvPHonorStored.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label787
        '
        Me.Label787.AutoSize = True
        Me.Label787.Location = New System.Drawing.Point(GuildLevels, 23)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(43, 13)
        Me.Label787.TabIndex = 15
        Me.Label787.Text = "Stored:"
        Me.Label787.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(690, 424)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Reputation"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Location = New System.Drawing.Point(6, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(678, 412)
        Me.TabControl2.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(670, 386)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Zandalar"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.prgRepExalted)
        Me.GroupBox8.Controls.Add(Me.prgRepRevered)
        Me.GroupBox8.Controls.Add(Me.prgRepHonored)
        Me.GroupBox8.Controls.Add(Me.prgRepFriendly)
        Me.GroupBox8.Controls.Add(Me.prgRepNeutral)
        Me.GroupBox8.Controls.Add(Me.txtRepDisplayRepInfo)
        Me.GroupBox8.Location = New System.Drawing.Point(383, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(281, 374)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Results"
        '
        'prgRepExalted
        '
        Me.prgRepExalted.Location = New System.Drawing.Point(99, 255)
        Me.prgRepExalted.Maximum = 999
        Me.prgRepExalted.Name = "prgRepExalted"
        Me.prgRepExalted.Size = New System.Drawing.Size(176, 23)
        Me.prgRepExalted.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prgRepExalted.TabIndex = 6
        '
        'prgRepRevered
        '
        Me.prgRepRevered.Location = New System.Drawing.Point(99, 226)
        Me.prgRepRevered.Maximum = 21000
        Me.prgRepRevered.Name = "prgRepRevered"
        Me.prgRepRevered.Size = New System.Drawing.Size(176, 23)
        Me.prgRepRevered.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prgRepRevered.TabIndex = 5
        '
        'prgRepHonored
        '
        Me.prgRepHonored.Location = New System.Drawing.Point(99, 197)
        Me.prgRepHonored.Maximum = 12000
        Me.prgRepHonored.Name = "prgRepHonored"
        Me.prgRepHonored.Size = New System.Drawing.Size(176, 23)
        Me.prgRepHonored.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prgRepHonored.TabIndex = 4
        '
        'prgRepFriendly
        '
        Me.prgRepFriendly.Location = New System.Drawing.Point(99, 168)
        Me.prgRepFriendly.Maximum = 6000
        Me.prgRepFriendly.Name = "prgRepFriendly"
        Me.prgRepFriendly.Size = New System.Drawing.Size(176, 23)
        Me.prgRepFriendly.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prgRepFriendly.TabIndex = 3
        '
        'prgRepNeutral
        '
        Me.prgRepNeutral.Location = New System.Drawing.Point(99, 139)
        Me.prgRepNeutral.Maximum = 3000
        Me.prgRepNeutral.Name = "prgRepNeutral"
        Me.prgRepNeutral.Size = New System.Drawing.Size(176, 23)
        Me.prgRepNeutral.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.prgRepNeutral.TabIndex = 2
        '
        'txtRepDisplayRepInfo
        '
        Me.txtRepDisplayRepInfo.BackColor = System.Drawing.SystemColors.Control
        Me.txtRepDisplayRepInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRepDisplayRepInfo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRepDisplayRepInfo.Location = New System.Drawing.Point(6, 20)
        Me.txtRepDisplayRepInfo.MaxLength = 2147483647
        Me.txtRepDisplayRepInfo.Multiline = True
        Me.txtRepDisplayRepInfo.Name = "txtRepDisplayRepInfo"
        Me.txtRepDisplayRepInfo.ReadOnly = True
        Me.txtRepDisplayRepInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRepDisplayRepInfo.Size = New System.Drawing.Size(269, 63)
        Me.txtRepDisplayRepInfo.TabIndex = 1
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 112)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(371, 268)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Currency"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtRepBijou9)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.txtRepBijou8)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.txtRepBijou7)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.txtRepBijou6)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.txtRepBijou5)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.txtRepBijou4)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.txtRepBijou3)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.txtRepBijou2)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.txtRepBijou1)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 146)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(355, 116)
        Me.GroupBox7.TabIndex = 60
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Bijous"
        '
        'txtRepBijou9
        '
        Me.txtRepBijou9.Location = New System.Drawing.Point(304, 74)
        Me.txtRepBijou9.MaxLength = 3
        Me.txtRepBijou9.Name = "txtRepBijou9"
        Me.txtRepBijou9.Size = New System.Drawing.Size(40, 21)
        Me.txtRepBijou9.TabIndex = 91
        Me.txtRepBijou9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(266, 77)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 13)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "Gold:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepBijou8
        '
        Me.txtRepBijou8.Location = New System.Drawing.Point(188, 74)
        Me.txtRepBijou8.MaxLength = 3
        Me.txtRepBijou8.Name = "txtRepBijou8"
        Me.txtRepBijou8.Size = New System.Drawing.Size(40, 21)
        Me.txtRepBijou8.TabIndex = 89
        Me.txtRepBijou8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(145, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 13)
        Me.Label17.TabIndex = 90
        Me.Label17.Text = "Silver:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepBijou7
        '
        Me.txtRepBijou7.Location = New System.Drawing.Point(71, 74)
        Me.txtRepBijou7.MaxLength = 3
        Me.txtRepBijou7.Name = "txtRepBijou7"
        Me.txtRepBijou7.Size = New System.Drawing.Size(40, 21)
        Me.txtRepBijou7.TabIndex = 87
        Me.txtRepBijou7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(21, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 13)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = "Bronze:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepBijou6
        '
        Me.txtRepBijou6.Location = New System.Drawing.Point(304, 47)
        Me.txtRepBijou6.MaxLength = 3
        Me.txtRepBijou6.Name = "txtRepBijou6"
        Me.txtRepBijou6.Size = New System.Drawing.Size(40, 21)
        Me.txtRepBijou6.TabIndex = 85
        Me.txtRepBijou6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(257, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 13)
        Me.Label19.TabIndex = 86
        Me.Label19.Text = "Purple:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepBijou5
        '
        Me.txtRepBijou5.Location = New System.Drawing.Point(188, 47)
        Me.txtRepBijou5.MaxLength = 3
        Me.txtRepBijou5.Name = "txtRepBijou5"
        Me.txtRepBijou5.Size = New System.Drawing.Size(40, 21)
        Me.txtRepBijou5.TabIndex = 83
        Me.txtRepBijou5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(151, 50)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(31, 13)
        Me.Label27.TabIndex = 84
        Me.Label27.Text = "Blue:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepBijou4
        '
        Me.txtRepBijou4.Location = New System.Drawing.Point(71, 47)
        Me.txtRepBijou4.MaxLength = 3
        Me.txtRepBijou4.Name = "txtRepBijou4"
        Me.txtRepBijou4.Size = New System.Drawing.Size(40, 21)
        Me.txtRepBijou4.TabIndex = 81
        Me.txtRepBijou4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(GuildLevels, 50)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 13)
        Me.Label28.TabIndex = 82
        Me.Label28.Text = "Green:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepBijou3
        '
        Me.txtRepBijou3.Location = New System.Drawing.Point(304, 20)
        Me.txtRepBijou3.MaxLength = 3
        Me.txtRepBijou3.Name = "txtRepBijou3"
        Me.txtRepBijou3.Size = New System.Drawing.Size(40, 21)
        Me.txtRepBijou3.TabIndex = 79
        Me.txtRepBijou3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(257, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 13)
        Me.Label29.TabIndex = 80
        Me.Label29.Text = "Yellow:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepBijou2
        '
        Me.txtRepBijou2.Location = New System.Drawing.Point(188, 20)
        Me.txtRepBijou2.MaxLength = 3
        Me.txtRepBijou2.Name = "txtRepBijou2"
        Me.txtRepBijou2.Size = New System.Drawing.Size(40, 21)
        Me.txtRepBijou2.TabIndex = 77
        Me.txtRepBijou2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(135, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 13)
        Me.Label30.TabIndex = 78
        Me.Label30.Text = "Orange:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepBijou1
        '
        Me.txtRepBijou1.Location = New System.Drawing.Point(71, 20)
        Me.txtRepBijou1.MaxLength = 3
        Me.txtRepBijou1.Name = "txtRepBijou1"
        Me.txtRepBijou1.Size = New System.Drawing.Size(40, 21)
        Me.txtRepBijou1.TabIndex = 75
        Me.txtRepBijou1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(35, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(30, 13)
        Me.Label31.TabIndex = 76
        Me.Label31.Text = "Red:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtRepCoin33)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.txtRepCoin32)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.txtRepCoin31)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.txtRepCoin23)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.txtRepCoin22)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.txtRepCoin21)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.txtRepCoin13)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.txtRepCoin12)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.txtRepCoin11)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(355, 120)
        Me.GroupBox6.TabIndex = 59
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Coins"
        '
        'txtRepCoin33
        '
        Me.txtRepCoin33.Location = New System.Drawing.Point(304, 74)
        Me.txtRepCoin33.MaxLength = 3
        Me.txtRepCoin33.Name = "txtRepCoin33"
        Me.txtRepCoin33.Size = New System.Drawing.Size(40, 21)
        Me.txtRepCoin33.TabIndex = 73
        Me.txtRepCoin33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(237, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 13)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "Bloodscalp:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepCoin32
        '
        Me.txtRepCoin32.Location = New System.Drawing.Point(188, 74)
        Me.txtRepCoin32.MaxLength = 3
        Me.txtRepCoin32.Name = "txtRepCoin32"
        Me.txtRepCoin32.Size = New System.Drawing.Size(40, 21)
        Me.txtRepCoin32.TabIndex = 71
        Me.txtRepCoin32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(234, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 13)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = "Witherbark:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepCoin31
        '
        Me.txtRepCoin31.Location = New System.Drawing.Point(71, 74)
        Me.txtRepCoin31.MaxLength = 3
        Me.txtRepCoin31.Name = "txtRepCoin31"
        Me.txtRepCoin31.Size = New System.Drawing.Size(40, 21)
        Me.txtRepCoin31.TabIndex = 69
        Me.txtRepCoin31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(252, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 70
        Me.Label15.Text = "Hakkari:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepCoin23
        '
        Me.txtRepCoin23.Location = New System.Drawing.Point(304, 47)
        Me.txtRepCoin23.MaxLength = 3
        Me.txtRepCoin23.Name = "txtRepCoin23"
        Me.txtRepCoin23.Size = New System.Drawing.Size(40, 21)
        Me.txtRepCoin23.TabIndex = 67
        Me.txtRepCoin23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(117, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 68
        Me.Label10.Text = "Skullsplitter:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepCoin22
        '
        Me.txtRepCoin22.Location = New System.Drawing.Point(188, 47)
        Me.txtRepCoin22.MaxLength = 3
        Me.txtRepCoin22.Name = "txtRepCoin22"
        Me.txtRepCoin22.Size = New System.Drawing.Size(40, 21)
        Me.txtRepCoin22.TabIndex = 65
        Me.txtRepCoin22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(122, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 66
        Me.Label11.Text = "Vilebranch:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepCoin21
        '
        Me.txtRepCoin21.Location = New System.Drawing.Point(71, 47)
        Me.txtRepCoin21.MaxLength = 3
        Me.txtRepCoin21.Name = "txtRepCoin21"
        Me.txtRepCoin21.Size = New System.Drawing.Size(40, 21)
        Me.txtRepCoin21.TabIndex = 63
        Me.txtRepCoin21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(129, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 13)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "Razzashi:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepCoin13
        '
        Me.txtRepCoin13.Location = New System.Drawing.Point(304, 20)
        Me.txtRepCoin13.MaxLength = 3
        Me.txtRepCoin13.Name = "txtRepCoin13"
        Me.txtRepCoin13.Size = New System.Drawing.Size(40, 21)
        Me.txtRepCoin13.TabIndex = 61
        Me.txtRepCoin13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "Sandfury:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepCoin12
        '
        Me.txtRepCoin12.Location = New System.Drawing.Point(188, 20)
        Me.txtRepCoin12.MaxLength = 3
        Me.txtRepCoin12.Name = "txtRepCoin12"
        Me.txtRepCoin12.Size = New System.Drawing.Size(40, 21)
        Me.txtRepCoin12.TabIndex = 59
        Me.txtRepCoin12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "Gurubashi:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepCoin11
        '
        Me.txtRepCoin11.Location = New System.Drawing.Point(71, 20)
        Me.txtRepCoin11.MaxLength = 3
        Me.txtRepCoin11.Name = "txtRepCoin11"
        Me.txtRepCoin11.Size = New System.Drawing.Size(40, 21)
        Me.txtRepCoin11.TabIndex = 57
        Me.txtRepCoin11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(26, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "Zulian:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.butCalculateZandalar)
        Me.GroupBox4.Controls.Add(Me.chkRep999Exalted)
        Me.GroupBox4.Controls.Add(Me.chkRepUseValor)
        Me.GroupBox4.Controls.Add(Me.chkRepHuman)
        Me.GroupBox4.Controls.Add(Me.cmbRepCurrent)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.txtRepCurrent)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(371, 100)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Current"
        '
        'butCalculateZandalar
        '
        Me.butCalculateZandalar.Location = New System.Drawing.Point(123, 69)
        Me.butCalculateZandalar.Name = "butCalculateZandalar"
        Me.butCalculateZandalar.Size = New System.Drawing.Size(75, 23)
        Me.butCalculateZandalar.TabIndex = 64
        Me.butCalculateZandalar.Text = "Button1"
        Me.butCalculateZandalar.UseVisualStyleBackColor = True
        '
        'chkRep999Exalted
        '
        Me.chkRep999Exalted.AutoSize = True
        Me.chkRep999Exalted.Location = New System.Drawing.Point(243, 43)
        Me.chkRep999Exalted.Name = "chkRep999Exalted"
        Me.chkRep999Exalted.Size = New System.Drawing.Size(111, 17)
        Me.chkRep999Exalted.TabIndex = 63
        Me.chkRep999Exalted.Text = "999/1000 Exalted"
        Me.chkRep999Exalted.UseVisualStyleBackColor = True
        '
        'chkRepUseValor
        '
        Me.chkRepUseValor.AutoSize = True
        Me.chkRepUseValor.Checked = True
        Me.chkRepUseValor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRepUseValor.Location = New System.Drawing.Point(243, 66)
        Me.chkRepUseValor.Name = "chkRepUseValor"
        Me.chkRepUseValor.Size = New System.Drawing.Size(108, 17)
        Me.chkRepUseValor.TabIndex = 62
        Me.chkRepUseValor.Text = "Use Valor Tokens"
        Me.chkRepUseValor.UseVisualStyleBackColor = True
        '
        'chkRepHuman
        '
        Me.chkRepHuman.AutoSize = True
        Me.chkRepHuman.Location = New System.Drawing.Point(243, 20)
        Me.chkRepHuman.Name = "chkRepHuman"
        Me.chkRepHuman.Size = New System.Drawing.Size(59, 17)
        Me.chkRepHuman.TabIndex = 61
        Me.chkRepHuman.Text = "Human"
        Me.chkRepHuman.UseVisualStyleBackColor = True
        '
        'cmbRepCurrent
        '
        Me.cmbRepCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.cmbRepCurrent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRepCurrent.FormattingEnabled = True
        Me.cmbRepCurrent.Items.AddRange(New Object() {"Neutral", "Friendly", "Honored", "Revered", "Exalted"})
        Me.cmbRepCurrent.Location = New System.Drawing.Point(123, 42)
        Me.cmbRepCurrent.Name = "cmbRepCurrent"
        Me.cmbRepCurrent.Size = New System.Drawing.Size(74, 21)
        Me.cmbRepCurrent.TabIndex = 60
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(7, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 13)
        Me.Label32.TabIndex = 59
        Me.Label32.Text = "Reputation:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRepCurrent
        '
        Me.txtRepCurrent.Location = New System.Drawing.Point(77, 42)
        Me.txtRepCurrent.MaxLength = 5
        Me.txtRepCurrent.Name = "txtRepCurrent"
        Me.txtRepCurrent.Size = New System.Drawing.Size(40, 21)
        Me.txtRepCurrent.TabIndex = 58
        Me.txtRepCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(690, 424)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "Guild Experience"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.butWSPoints)
        Me.GroupBox10.Controls.Add(Me.lblDownloadProgress)
        Me.GroupBox10.Controls.Add(Me.lblDownloadCurrent)
        Me.GroupBox10.Controls.Add(Me.txtDownloadLocation)
        Me.GroupBox10.Controls.Add(Me.prgDownloadProgress)
        Me.GroupBox10.Controls.Add(Me.butDownloadAdd)
        Me.GroupBox10.Controls.Add(Me.butDownloadStart)
        Me.GroupBox10.Controls.Add(Me.lstDownloadFiles)
        Me.GroupBox10.Controls.Add(Me.txtDownloadInput)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 150)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(678, 268)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Downloader"
        '
        'butWSPoints
        '
        Me.butWSPoints.Location = New System.Drawing.Point(354, 189)
        Me.butWSPoints.Name = "butWSPoints"
        Me.butWSPoints.Size = New System.Drawing.Size(75, 23)
        Me.butWSPoints.TabIndex = 8
        Me.butWSPoints.Text = "WS Points"
        Me.butWSPoints.UseVisualStyleBackColor = True
        '
        'lblDownloadProgress
        '
        Me.lblDownloadProgress.AutoSize = True
        Me.lblDownloadProgress.Location = New System.Drawing.Point(552, 244)
        Me.lblDownloadProgress.Name = "lblDownloadProgress"
        Me.lblDownloadProgress.Size = New System.Drawing.Size(24, 13)
        Me.lblDownloadProgress.TabIndex = 7
        Me.lblDownloadProgress.Text = "0%"
        '
        'lblDownloadCurrent
        '
        Me.lblDownloadCurrent.AutoSize = True
        Me.lblDownloadCurrent.Location = New System.Drawing.Point(6, 223)
        Me.lblDownloadCurrent.Name = "lblDownloadCurrent"
        Me.lblDownloadCurrent.Size = New System.Drawing.Size(15, 13)
        Me.lblDownloadCurrent.TabIndex = 6
        Me.lblDownloadCurrent.Text = "--"
        '
        'txtDownloadLocation
        '
        Me.txtDownloadLocation.Location = New System.Drawing.Point(6, 189)
        Me.txtDownloadLocation.Name = "txtDownloadLocation"
        Me.txtDownloadLocation.Size = New System.Drawing.Size(342, 21)
        Me.txtDownloadLocation.TabIndex = 5
        '
        'prgDownloadProgress
        '
        Me.prgDownloadProgress.Location = New System.Drawing.Point(6, 239)
        Me.prgDownloadProgress.Name = "prgDownloadProgress"
        Me.prgDownloadProgress.Size = New System.Drawing.Size(540, 23)
        Me.prgDownloadProgress.TabIndex = 4
        '
        'butDownloadAdd
        '
        Me.butDownloadAdd.Location = New System.Drawing.Point(597, 20)
        Me.butDownloadAdd.Name = "butDownloadAdd"
        Me.butDownloadAdd.Size = New System.Drawing.Size(75, 23)
        Me.butDownloadAdd.TabIndex = 3
        Me.butDownloadAdd.Text = "Button3"
        Me.butDownloadAdd.UseVisualStyleBackColor = True
        '
        'butDownloadStart
        '
        Me.butDownloadStart.Location = New System.Drawing.Point(597, 239)
        Me.butDownloadStart.Name = "butDownloadStart"
        Me.butDownloadStart.Size = New System.Drawing.Size(75, 23)
        Me.butDownloadStart.TabIndex = 2
        Me.butDownloadStart.Text = "Button2"
        Me.butDownloadStart.UseVisualStyleBackColor = True
        '
        'lstDownloadFiles
        '
        Me.lstDownloadFiles.FormattingEnabled = True
        Me.lstDownloadFiles.Location = New System.Drawing.Point(6, 49)
        Me.lstDownloadFiles.Name = "lstDownloadFiles"
        Me.lstDownloadFiles.Size = New System.Drawing.Size(666, 134)
        Me.lstDownloadFiles.TabIndex = 1
        '
        'txtDownloadInput
        '
        Me.txtDownloadInput.Location = New System.Drawing.Point(6, 22)
        Me.txtDownloadInput.Name = "txtDownloadInput"
        Me.txtDownloadInput.Size = New System.Drawing.Size(585, 21)
        Me.txtDownloadInput.TabIndex = 0
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.Label36)
        Me.GroupBox9.Controls.Add(Me.Label35)
        Me.GroupBox9.Controls.Add(Me.Label33)
        Me.GroupBox9.Controls.Add(Me.Label34)
        Me.GroupBox9.Controls.Add(Me.ProgressBar1)
        Me.GroupBox9.Controls.Add(Me.ProgressBar2)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(678, 138)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Progress"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 50)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 13)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "|"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(279, 104)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 13)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "|15"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(386, 104)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 13)
        Me.Label35.TabIndex = 3
        Me.Label35.Text = "|20"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 17)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Current Level"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 71)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 13)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Overall"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 30)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(650, 17)
        Me.ProgressBar1.TabIndex = 0
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(6, 84)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(650, 17)
        Me.ProgressBar2.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.txtColumnOutput)
        Me.TabPage5.Controls.Add(Me.txtColumnInput)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(690, 424)
        Me.TabPage5.TabIndex = 3
        Me.TabPage5.Text = "TabPage5"
        '
        'txtColumnOutput
        '
        Me.txtColumnOutput.Location = New System.Drawing.Point(380, 6)
        Me.txtColumnOutput.Multiline = True
        Me.txtColumnOutput.Name = "txtColumnOutput"
        Me.txtColumnOutput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtColumnOutput.Size = New System.Drawing.Size(304, 412)
        Me.txtColumnOutput.TabIndex = 0
        Me.txtColumnOutput.WordWrap = False
        '
        'txtColumnInput
        '
        Me.txtColumnInput.Location = New System.Drawing.Point(6, 6)
        Me.txtColumnInput.Multiline = True
        Me.txtColumnInput.Name = "txtColumnInput"
        Me.txtColumnInput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtColumnInput.Size = New System.Drawing.Size(304, 412)
        Me.txtColumnInput.TabIndex = 0
        Me.txtColumnInput.WordWrap = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me.lblDelay)
        Me.TabPage6.Controls.Add(Me.chkAPRWARSub)
        Me.TabPage6.Controls.Add(Me.Label50)
        Me.TabPage6.Controls.Add(Me.Label49)
        Me.TabPage6.Controls.Add(Me.Label47)
        Me.TabPage6.Controls.Add(Me.Label46)
        Me.TabPage6.Controls.Add(Me.Label44)
        Me.TabPage6.Controls.Add(Me.Label43)
        Me.TabPage6.Controls.Add(Me.Label42)
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Controls.Add(Me.Label48)
        Me.TabPage6.Controls.Add(Me.Label45)
        Me.TabPage6.Controls.Add(Me.Label40)
        Me.TabPage6.Controls.Add(Me.Label777)
        Me.TabPage6.Controls.Add(Me.txtAPRDaken)
        Me.TabPage6.Controls.Add(Me.txtAPRWeaponMain)
        Me.TabPage6.Controls.Add(Me.txtAPRWeaponSub)
        Me.TabPage6.Controls.Add(Me.txtActualDelay)
        Me.TabPage6.Controls.Add(Me.txtActualAPS)
        Me.TabPage6.Controls.Add(Me.butCalculateMultiHit)
        Me.TabPage6.Controls.Add(Me.txtAPS)
        Me.TabPage6.Controls.Add(Me.txtAPRDW)
        Me.TabPage6.Controls.Add(Me.txtAPR)
        Me.TabPage6.Controls.Add(Me.txtTotalSA)
        Me.TabPage6.Controls.Add(Me.txtTotalDA)
        Me.TabPage6.Controls.Add(Me.txtTotalTA)
        Me.TabPage6.Controls.Add(Me.txtAPRDWDelay)
        Me.TabPage6.Controls.Add(Me.txtTotalQA)
        Me.TabPage6.Controls.Add(Me.GroupBox12)
        Me.TabPage6.Controls.Add(Me.GroupBox11)
        Me.TabPage6.Controls.Add(Me.grpDoubleAttack)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(690, 424)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.Text = "Attacks Per Round"
        '
        'lblDelay
        '
        Me.lblDelay.AutoSize = True
        Me.lblDelay.Location = New System.Drawing.Point(176, 14)
        Me.lblDelay.Name = "lblDelay"
        Me.lblDelay.Size = New System.Drawing.Size(0, 13)
        Me.lblDelay.TabIndex = 26
        '
        'chkAPRWARSub
        '
        Me.chkAPRWARSub.AutoSize = True
        Me.chkAPRWARSub.Location = New System.Drawing.Point(341, 326)
        Me.chkAPRWARSub.Name = "chkAPRWARSub"
        Me.chkAPRWARSub.Size = New System.Drawing.Size(71, 17)
        Me.chkAPRWARSub.TabIndex = GuildLevels
        Me.chkAPRWARSub.Text = "WAR Sub"
        Me.chkAPRWARSub.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(476, 307)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(71, 13)
        Me.Label50.TabIndex = 24
        Me.Label50.Text = "Actual Delay:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(484, 279)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(63, 13)
        Me.Label49.TabIndex = 24
        Me.Label49.Text = "Actual APS:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(497, 252)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(50, 13)
        Me.Label47.TabIndex = 24
        Me.Label47.Text = "DW APS:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(497, 206)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(51, 13)
        Me.Label46.TabIndex = 24
        Me.Label46.Text = "DW APR:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(516, 179)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(31, 13)
        Me.Label44.TabIndex = 24
        Me.Label44.Text = "APR:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(523, 134)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 13)
        Me.Label43.TabIndex = 24
        Me.Label43.Text = "SA:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(523, 107)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(GuildLevels, 13)
        Me.Label42.TabIndex = 24
        Me.Label42.Text = "DA:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(524, 80)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 13)
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "TA:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(307, 14)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 13)
        Me.Label48.TabIndex = 24
        Me.Label48.Text = "Daken:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(489, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(58, 13)
        Me.Label45.TabIndex = 24
        Me.Label45.Text = "DW Delay:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(521, 53)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(26, 13)
        Me.Label40.TabIndex = 24
        Me.Label40.Text = "QA:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label777
        '
        Me.Label777.AutoSize = True
        Me.Label777.Location = New System.Drawing.Point(19, 14)
        Me.Label777.Name = "Label777"
        Me.Label777.Size = New System.Drawing.Size(81, 13)
        Me.Label777.TabIndex = 23
        Me.Label777.Text = "Weapon Delay:"
        Me.Label777.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAPRDaken
        '
        Me.txtAPRDaken.Location = New System.Drawing.Point(354, 11)
        Me.txtAPRDaken.MaxLength = 3
        Me.txtAPRDaken.Name = "txtAPRDaken"
        Me.txtAPRDaken.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDaken.TabIndex = 21
        Me.txtAPRDaken.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRWeaponMain
        '
        Me.txtAPRWeaponMain.Location = New System.Drawing.Point(106, 11)
        Me.txtAPRWeaponMain.MaxLength = 3
        Me.txtAPRWeaponMain.Name = "txtAPRWeaponMain"
        Me.txtAPRWeaponMain.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRWeaponMain.TabIndex = 21
        Me.txtAPRWeaponMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRWeaponSub
        '
        Me.txtAPRWeaponSub.Location = New System.Drawing.Point(144, 11)
        Me.txtAPRWeaponSub.MaxLength = 3
        Me.txtAPRWeaponSub.Name = "txtAPRWeaponSub"
        Me.txtAPRWeaponSub.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRWeaponSub.TabIndex = 22
        Me.txtAPRWeaponSub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtActualDelay
        '
        Me.txtActualDelay.Location = New System.Drawing.Point(553, 303)
        Me.txtActualDelay.Name = "txtActualDelay"
        Me.txtActualDelay.Size = New System.Drawing.Size(100, 21)
        Me.txtActualDelay.TabIndex = 19
        '
        'txtActualAPS
        '
        Me.txtActualAPS.Location = New System.Drawing.Point(553, 276)
        Me.txtActualAPS.Name = "txtActualAPS"
        Me.txtActualAPS.Size = New System.Drawing.Size(100, 21)
        Me.txtActualAPS.TabIndex = 19
        '
        'butCalculateMultiHit
        '
        Me.butCalculateMultiHit.Location = New System.Drawing.Point(553, 372)
        Me.butCalculateMultiHit.Name = "butCalculateMultiHit"
        Me.butCalculateMultiHit.Size = New System.Drawing.Size(75, 23)
        Me.butCalculateMultiHit.TabIndex = 20
        Me.butCalculateMultiHit.Text = "Button4"
        Me.butCalculateMultiHit.UseVisualStyleBackColor = True
        '
        'txtAPS
        '
        Me.txtAPS.Location = New System.Drawing.Point(553, 249)
        Me.txtAPS.Name = "txtAPS"
        Me.txtAPS.ReadOnly = True
        Me.txtAPS.Size = New System.Drawing.Size(100, 21)
        Me.txtAPS.TabIndex = 19
        '
        'txtAPRDW
        '
        Me.txtAPRDW.Location = New System.Drawing.Point(553, 203)
        Me.txtAPRDW.Name = "txtAPRDW"
        Me.txtAPRDW.ReadOnly = True
        Me.txtAPRDW.Size = New System.Drawing.Size(100, 21)
        Me.txtAPRDW.TabIndex = 19
        '
        'txtAPR
        '
        Me.txtAPR.Location = New System.Drawing.Point(553, 176)
        Me.txtAPR.Name = "txtAPR"
        Me.txtAPR.ReadOnly = True
        Me.txtAPR.Size = New System.Drawing.Size(100, 21)
        Me.txtAPR.TabIndex = 19
        '
        'txtTotalSA
        '
        Me.txtTotalSA.Location = New System.Drawing.Point(553, 131)
        Me.txtTotalSA.Name = "txtTotalSA"
        Me.txtTotalSA.ReadOnly = True
        Me.txtTotalSA.Size = New System.Drawing.Size(100, 21)
        Me.txtTotalSA.TabIndex = 19
        '
        'txtTotalDA
        '
        Me.txtTotalDA.Location = New System.Drawing.Point(553, 104)
        Me.txtTotalDA.Name = "txtTotalDA"
        Me.txtTotalDA.ReadOnly = True
        Me.txtTotalDA.Size = New System.Drawing.Size(100, 21)
        Me.txtTotalDA.TabIndex = 19
        '
        'txtTotalTA
        '
        Me.txtTotalTA.Location = New System.Drawing.Point(553, 77)
        Me.txtTotalTA.Name = "txtTotalTA"
        Me.txtTotalTA.ReadOnly = True
        Me.txtTotalTA.Size = New System.Drawing.Size(100, 21)
        Me.txtTotalTA.TabIndex = 18
        '
        'txtAPRDWDelay
        '
        Me.txtAPRDWDelay.Location = New System.Drawing.Point(553, 23)
        Me.txtAPRDWDelay.Name = "txtAPRDWDelay"
        Me.txtAPRDWDelay.ReadOnly = True
        Me.txtAPRDWDelay.Size = New System.Drawing.Size(100, 21)
        Me.txtAPRDWDelay.TabIndex = 17
        '
        'txtTotalQA
        '
        Me.txtTotalQA.Location = New System.Drawing.Point(553, 50)
        Me.txtTotalQA.Name = "txtTotalQA"
        Me.txtTotalQA.ReadOnly = True
        Me.txtTotalQA.Size = New System.Drawing.Size(100, 21)
        Me.txtTotalQA.TabIndex = 17
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txtAPRQAFeet)
        Me.GroupBox12.Controls.Add(Me.txtAPRQARing2)
        Me.GroupBox12.Controls.Add(Me.txtAPRQAEar2)
        Me.GroupBox12.Controls.Add(Me.txtAPRQAAmmo)
        Me.GroupBox12.Controls.Add(Me.txtAPRQALegs)
        Me.GroupBox12.Controls.Add(Me.txtAPRQARing1)
        Me.GroupBox12.Controls.Add(Me.txtAPRQAEar1)
        Me.GroupBox12.Controls.Add(Me.txtAPRQARanged)
        Me.GroupBox12.Controls.Add(Me.txtAPRQAWaist)
        Me.GroupBox12.Controls.Add(Me.txtAPRQAHands)
        Me.GroupBox12.Controls.Add(Me.txtAPRQANeck)
        Me.GroupBox12.Controls.Add(Me.txtAPRQASub)
        Me.GroupBox12.Controls.Add(Me.txtAPRQABack)
        Me.GroupBox12.Controls.Add(Me.txtAPRQABody)
        Me.GroupBox12.Controls.Add(Me.txtAPRQAHead)
        Me.GroupBox12.Controls.Add(Me.txtAPRQAMain)
        Me.GroupBox12.Controls.Add(Me.Label39)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 170)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(146, 150)
        Me.GroupBox12.TabIndex = 16
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Quadruple Attack"
        '
        'txtAPRQAFeet
        '
        Me.txtAPRQAFeet.Location = New System.Drawing.Point(108, 116)
        Me.txtAPRQAFeet.MaxLength = 2
        Me.txtAPRQAFeet.Name = "txtAPRQAFeet"
        Me.txtAPRQAFeet.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQAFeet.TabIndex = 23
        Me.txtAPRQAFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQARing2
        '
        Me.txtAPRQARing2.Location = New System.Drawing.Point(108, 90)
        Me.txtAPRQARing2.MaxLength = 2
        Me.txtAPRQARing2.Name = "txtAPRQARing2"
        Me.txtAPRQARing2.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQARing2.TabIndex = 19
        Me.txtAPRQARing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQAEar2
        '
        Me.txtAPRQAEar2.Location = New System.Drawing.Point(108, 64)
        Me.txtAPRQAEar2.MaxLength = 2
        Me.txtAPRQAEar2.Name = "txtAPRQAEar2"
        Me.txtAPRQAEar2.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQAEar2.TabIndex = 15
        Me.txtAPRQAEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQAAmmo
        '
        Me.txtAPRQAAmmo.Location = New System.Drawing.Point(108, 38)
        Me.txtAPRQAAmmo.MaxLength = 2
        Me.txtAPRQAAmmo.Name = "txtAPRQAAmmo"
        Me.txtAPRQAAmmo.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQAAmmo.TabIndex = 9
        Me.txtAPRQAAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQALegs
        '
        Me.txtAPRQALegs.Location = New System.Drawing.Point(76, 116)
        Me.txtAPRQALegs.MaxLength = 2
        Me.txtAPRQALegs.Name = "txtAPRQALegs"
        Me.txtAPRQALegs.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQALegs.TabIndex = 22
        Me.txtAPRQALegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQARing1
        '
        Me.txtAPRQARing1.Location = New System.Drawing.Point(76, 90)
        Me.txtAPRQARing1.MaxLength = 2
        Me.txtAPRQARing1.Name = "txtAPRQARing1"
        Me.txtAPRQARing1.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQARing1.TabIndex = 18
        Me.txtAPRQARing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQAEar1
        '
        Me.txtAPRQAEar1.Location = New System.Drawing.Point(76, 64)
        Me.txtAPRQAEar1.MaxLength = 2
        Me.txtAPRQAEar1.Name = "txtAPRQAEar1"
        Me.txtAPRQAEar1.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQAEar1.TabIndex = 14
        Me.txtAPRQAEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQARanged
        '
        Me.txtAPRQARanged.Location = New System.Drawing.Point(76, 38)
        Me.txtAPRQARanged.MaxLength = 2
        Me.txtAPRQARanged.Name = "txtAPRQARanged"
        Me.txtAPRQARanged.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQARanged.TabIndex = 8
        Me.txtAPRQARanged.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQAWaist
        '
        Me.txtAPRQAWaist.Location = New System.Drawing.Point(44, 116)
        Me.txtAPRQAWaist.MaxLength = 2
        Me.txtAPRQAWaist.Name = "txtAPRQAWaist"
        Me.txtAPRQAWaist.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQAWaist.TabIndex = 21
        Me.txtAPRQAWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQAHands
        '
        Me.txtAPRQAHands.Location = New System.Drawing.Point(44, 90)
        Me.txtAPRQAHands.MaxLength = 2
        Me.txtAPRQAHands.Name = "txtAPRQAHands"
        Me.txtAPRQAHands.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQAHands.TabIndex = 17
        Me.txtAPRQAHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQANeck
        '
        Me.txtAPRQANeck.Location = New System.Drawing.Point(44, 64)
        Me.txtAPRQANeck.MaxLength = 2
        Me.txtAPRQANeck.Name = "txtAPRQANeck"
        Me.txtAPRQANeck.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQANeck.TabIndex = 13
        Me.txtAPRQANeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQASub
        '
        Me.txtAPRQASub.Location = New System.Drawing.Point(44, 38)
        Me.txtAPRQASub.MaxLength = 2
        Me.txtAPRQASub.Name = "txtAPRQASub"
        Me.txtAPRQASub.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQASub.TabIndex = 7
        Me.txtAPRQASub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQABack
        '
        Me.txtAPRQABack.Location = New System.Drawing.Point(12, 116)
        Me.txtAPRQABack.MaxLength = 2
        Me.txtAPRQABack.Name = "txtAPRQABack"
        Me.txtAPRQABack.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQABack.TabIndex = 20
        Me.txtAPRQABack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQABody
        '
        Me.txtAPRQABody.Location = New System.Drawing.Point(12, 90)
        Me.txtAPRQABody.MaxLength = 2
        Me.txtAPRQABody.Name = "txtAPRQABody"
        Me.txtAPRQABody.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQABody.TabIndex = 16
        Me.txtAPRQABody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQAHead
        '
        Me.txtAPRQAHead.Location = New System.Drawing.Point(12, 64)
        Me.txtAPRQAHead.MaxLength = 2
        Me.txtAPRQAHead.Name = "txtAPRQAHead"
        Me.txtAPRQAHead.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQAHead.TabIndex = 12
        Me.txtAPRQAHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRQAMain
        '
        Me.txtAPRQAMain.Location = New System.Drawing.Point(12, 38)
        Me.txtAPRQAMain.MaxLength = 2
        Me.txtAPRQAMain.Name = "txtAPRQAMain"
        Me.txtAPRQAMain.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRQAMain.TabIndex = 6
        Me.txtAPRQAMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(27, 17)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(93, 13)
        Me.Label39.TabIndex = 13
        Me.Label39.Text = "Equipment Boxes:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtAPRTAFeet)
        Me.GroupBox11.Controls.Add(Me.txtAPRTARing2)
        Me.GroupBox11.Controls.Add(Me.txtAPRTAEar2)
        Me.GroupBox11.Controls.Add(Me.txtAPRTAAmmo)
        Me.GroupBox11.Controls.Add(Me.txtAPRTALegs)
        Me.GroupBox11.Controls.Add(Me.txtAPRTARing1)
        Me.GroupBox11.Controls.Add(Me.txtAPRTAEar1)
        Me.GroupBox11.Controls.Add(Me.txtAPRTARanged)
        Me.GroupBox11.Controls.Add(Me.txtAPRTAWaist)
        Me.GroupBox11.Controls.Add(Me.txtAPRTAHands)
        Me.GroupBox11.Controls.Add(Me.txtAPRTANeck)
        Me.GroupBox11.Controls.Add(Me.txtAPRTASub)
        Me.GroupBox11.Controls.Add(Me.txtAPRTABack)
        Me.GroupBox11.Controls.Add(Me.txtAPRTABody)
        Me.GroupBox11.Controls.Add(Me.txtAPRTAHead)
        Me.GroupBox11.Controls.Add(Me.txtAPRTAMain)
        Me.GroupBox11.Controls.Add(Me.Label38)
        Me.GroupBox11.Location = New System.Drawing.Point(158, 170)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(146, 150)
        Me.GroupBox11.TabIndex = 16
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Triple Attack"
        '
        'txtAPRTAFeet
        '
        Me.txtAPRTAFeet.Location = New System.Drawing.Point(108, 116)
        Me.txtAPRTAFeet.MaxLength = 2
        Me.txtAPRTAFeet.Name = "txtAPRTAFeet"
        Me.txtAPRTAFeet.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTAFeet.TabIndex = 23
        Me.txtAPRTAFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTARing2
        '
        Me.txtAPRTARing2.Location = New System.Drawing.Point(108, 90)
        Me.txtAPRTARing2.MaxLength = 2
        Me.txtAPRTARing2.Name = "txtAPRTARing2"
        Me.txtAPRTARing2.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTARing2.TabIndex = 19
        Me.txtAPRTARing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTAEar2
        '
        Me.txtAPRTAEar2.Location = New System.Drawing.Point(108, 64)
        Me.txtAPRTAEar2.MaxLength = 2
        Me.txtAPRTAEar2.Name = "txtAPRTAEar2"
        Me.txtAPRTAEar2.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTAEar2.TabIndex = 15
        Me.txtAPRTAEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTAAmmo
        '
        Me.txtAPRTAAmmo.Location = New System.Drawing.Point(108, 38)
        Me.txtAPRTAAmmo.MaxLength = 2
        Me.txtAPRTAAmmo.Name = "txtAPRTAAmmo"
        Me.txtAPRTAAmmo.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTAAmmo.TabIndex = 9
        Me.txtAPRTAAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTALegs
        '
        Me.txtAPRTALegs.Location = New System.Drawing.Point(76, 116)
        Me.txtAPRTALegs.MaxLength = 2
        Me.txtAPRTALegs.Name = "txtAPRTALegs"
        Me.txtAPRTALegs.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTALegs.TabIndex = 22
        Me.txtAPRTALegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTARing1
        '
        Me.txtAPRTARing1.Location = New System.Drawing.Point(76, 90)
        Me.txtAPRTARing1.MaxLength = 2
        Me.txtAPRTARing1.Name = "txtAPRTARing1"
        Me.txtAPRTARing1.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTARing1.TabIndex = 18
        Me.txtAPRTARing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTAEar1
        '
        Me.txtAPRTAEar1.Location = New System.Drawing.Point(76, 64)
        Me.txtAPRTAEar1.MaxLength = 2
        Me.txtAPRTAEar1.Name = "txtAPRTAEar1"
        Me.txtAPRTAEar1.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTAEar1.TabIndex = 14
        Me.txtAPRTAEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTARanged
        '
        Me.txtAPRTARanged.Location = New System.Drawing.Point(76, 38)
        Me.txtAPRTARanged.MaxLength = 2
        Me.txtAPRTARanged.Name = "txtAPRTARanged"
        Me.txtAPRTARanged.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTARanged.TabIndex = 8
        Me.txtAPRTARanged.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTAWaist
        '
        Me.txtAPRTAWaist.Location = New System.Drawing.Point(44, 116)
        Me.txtAPRTAWaist.MaxLength = 2
        Me.txtAPRTAWaist.Name = "txtAPRTAWaist"
        Me.txtAPRTAWaist.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTAWaist.TabIndex = 21
        Me.txtAPRTAWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTAHands
        '
        Me.txtAPRTAHands.Location = New System.Drawing.Point(44, 90)
        Me.txtAPRTAHands.MaxLength = 2
        Me.txtAPRTAHands.Name = "txtAPRTAHands"
        Me.txtAPRTAHands.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTAHands.TabIndex = 17
        Me.txtAPRTAHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTANeck
        '
        Me.txtAPRTANeck.Location = New System.Drawing.Point(44, 64)
        Me.txtAPRTANeck.MaxLength = 2
        Me.txtAPRTANeck.Name = "txtAPRTANeck"
        Me.txtAPRTANeck.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTANeck.TabIndex = 13
        Me.txtAPRTANeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTASub
        '
        Me.txtAPRTASub.Location = New System.Drawing.Point(44, 38)
        Me.txtAPRTASub.MaxLength = 2
        Me.txtAPRTASub.Name = "txtAPRTASub"
        Me.txtAPRTASub.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTASub.TabIndex = 7
        Me.txtAPRTASub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTABack
        '
        Me.txtAPRTABack.Location = New System.Drawing.Point(12, 116)
        Me.txtAPRTABack.MaxLength = 2
        Me.txtAPRTABack.Name = "txtAPRTABack"
        Me.txtAPRTABack.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTABack.TabIndex = 20
        Me.txtAPRTABack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTABody
        '
        Me.txtAPRTABody.Location = New System.Drawing.Point(12, 90)
        Me.txtAPRTABody.MaxLength = 2
        Me.txtAPRTABody.Name = "txtAPRTABody"
        Me.txtAPRTABody.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTABody.TabIndex = 16
        Me.txtAPRTABody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTAHead
        '
        Me.txtAPRTAHead.Location = New System.Drawing.Point(12, 64)
        Me.txtAPRTAHead.MaxLength = 2
        Me.txtAPRTAHead.Name = "txtAPRTAHead"
        Me.txtAPRTAHead.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTAHead.TabIndex = 12
        Me.txtAPRTAHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRTAMain
        '
        Me.txtAPRTAMain.Location = New System.Drawing.Point(12, 38)
        Me.txtAPRTAMain.MaxLength = 2
        Me.txtAPRTAMain.Name = "txtAPRTAMain"
        Me.txtAPRTAMain.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRTAMain.TabIndex = 6
        Me.txtAPRTAMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(27, 17)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(93, 13)
        Me.Label38.TabIndex = 13
        Me.Label38.Text = "Equipment Boxes:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpDoubleAttack
        '
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDAFeet)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDARing2)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDAEar2)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDAAmmo)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDALegs)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDARing1)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDAEar1)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDARanged)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDAWaist)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDAHands)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDANeck)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDASub)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDABack)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDABody)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDAHead)
        Me.grpDoubleAttack.Controls.Add(Me.txtAPRDAMain)
        Me.grpDoubleAttack.Controls.Add(Me.Label546)
        Me.grpDoubleAttack.Location = New System.Drawing.Point(310, 170)
        Me.grpDoubleAttack.Name = "grpDoubleAttack"
        Me.grpDoubleAttack.Size = New System.Drawing.Size(146, 150)
        Me.grpDoubleAttack.TabIndex = 16
        Me.grpDoubleAttack.TabStop = False
        Me.grpDoubleAttack.Text = "Double Attack"
        '
        'txtAPRDAFeet
        '
        Me.txtAPRDAFeet.Location = New System.Drawing.Point(108, 116)
        Me.txtAPRDAFeet.MaxLength = 2
        Me.txtAPRDAFeet.Name = "txtAPRDAFeet"
        Me.txtAPRDAFeet.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDAFeet.TabIndex = 23
        Me.txtAPRDAFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDARing2
        '
        Me.txtAPRDARing2.Location = New System.Drawing.Point(108, 90)
        Me.txtAPRDARing2.MaxLength = 2
        Me.txtAPRDARing2.Name = "txtAPRDARing2"
        Me.txtAPRDARing2.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDARing2.TabIndex = 19
        Me.txtAPRDARing2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDAEar2
        '
        Me.txtAPRDAEar2.Location = New System.Drawing.Point(108, 64)
        Me.txtAPRDAEar2.MaxLength = 2
        Me.txtAPRDAEar2.Name = "txtAPRDAEar2"
        Me.txtAPRDAEar2.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDAEar2.TabIndex = 15
        Me.txtAPRDAEar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDAAmmo
        '
        Me.txtAPRDAAmmo.Location = New System.Drawing.Point(108, 38)
        Me.txtAPRDAAmmo.MaxLength = 2
        Me.txtAPRDAAmmo.Name = "txtAPRDAAmmo"
        Me.txtAPRDAAmmo.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDAAmmo.TabIndex = 9
        Me.txtAPRDAAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDALegs
        '
        Me.txtAPRDALegs.Location = New System.Drawing.Point(76, 116)
        Me.txtAPRDALegs.MaxLength = 2
        Me.txtAPRDALegs.Name = "txtAPRDALegs"
        Me.txtAPRDALegs.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDALegs.TabIndex = 22
        Me.txtAPRDALegs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDARing1
        '
        Me.txtAPRDARing1.Location = New System.Drawing.Point(76, 90)
        Me.txtAPRDARing1.MaxLength = 2
        Me.txtAPRDARing1.Name = "txtAPRDARing1"
        Me.txtAPRDARing1.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDARing1.TabIndex = 18
        Me.txtAPRDARing1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDAEar1
        '
        Me.txtAPRDAEar1.Location = New System.Drawing.Point(76, 64)
        Me.txtAPRDAEar1.MaxLength = 2
        Me.txtAPRDAEar1.Name = "txtAPRDAEar1"
        Me.txtAPRDAEar1.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDAEar1.TabIndex = 14
        Me.txtAPRDAEar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDARanged
        '
        Me.txtAPRDARanged.Location = New System.Drawing.Point(76, 38)
        Me.txtAPRDARanged.MaxLength = 2
        Me.txtAPRDARanged.Name = "txtAPRDARanged"
        Me.txtAPRDARanged.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDARanged.TabIndex = 8
        Me.txtAPRDARanged.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDAWaist
        '
        Me.txtAPRDAWaist.Location = New System.Drawing.Point(44, 116)
        Me.txtAPRDAWaist.MaxLength = 2
        Me.txtAPRDAWaist.Name = "txtAPRDAWaist"
        Me.txtAPRDAWaist.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDAWaist.TabIndex = 21
        Me.txtAPRDAWaist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDAHands
        '
        Me.txtAPRDAHands.Location = New System.Drawing.Point(44, 90)
        Me.txtAPRDAHands.MaxLength = 2
        Me.txtAPRDAHands.Name = "txtAPRDAHands"
        Me.txtAPRDAHands.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDAHands.TabIndex = 17
        Me.txtAPRDAHands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDANeck
        '
        Me.txtAPRDANeck.Location = New System.Drawing.Point(44, 64)
        Me.txtAPRDANeck.MaxLength = 2
        Me.txtAPRDANeck.Name = "txtAPRDANeck"
        Me.txtAPRDANeck.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDANeck.TabIndex = 13
        Me.txtAPRDANeck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDASub
        '
        Me.txtAPRDASub.Location = New System.Drawing.Point(44, 38)
        Me.txtAPRDASub.MaxLength = 2
        Me.txtAPRDASub.Name = "txtAPRDASub"
        Me.txtAPRDASub.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDASub.TabIndex = 7
        Me.txtAPRDASub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDABack
        '
        Me.txtAPRDABack.Location = New System.Drawing.Point(12, 116)
        Me.txtAPRDABack.MaxLength = 2
        Me.txtAPRDABack.Name = "txtAPRDABack"
        Me.txtAPRDABack.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDABack.TabIndex = 20
        Me.txtAPRDABack.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDABody
        '
        Me.txtAPRDABody.Location = New System.Drawing.Point(12, 90)
        Me.txtAPRDABody.MaxLength = 2
        Me.txtAPRDABody.Name = "txtAPRDABody"
        Me.txtAPRDABody.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDABody.TabIndex = 16
        Me.txtAPRDABody.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDAHead
        '
        Me.txtAPRDAHead.Location = New System.Drawing.Point(12, 64)
        Me.txtAPRDAHead.MaxLength = 2
        Me.txtAPRDAHead.Name = "txtAPRDAHead"
        Me.txtAPRDAHead.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDAHead.TabIndex = 12
        Me.txtAPRDAHead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAPRDAMain
        '
        Me.txtAPRDAMain.Location = New System.Drawing.Point(12, 38)
        Me.txtAPRDAMain.MaxLength = 2
        Me.txtAPRDAMain.Name = "txtAPRDAMain"
        Me.txtAPRDAMain.Size = New System.Drawing.Size(26, 21)
        Me.txtAPRDAMain.TabIndex = 6
        Me.txtAPRDAMain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label546
        '
        Me.Label546.AutoSize = True
        Me.Label546.Location = New System.Drawing.Point(27, 17)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(93, 13)
        Me.Label546.TabIndex = 13
        Me.Label546.Text = "Equipment Boxes:"
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage7.Controls.Add(Me.ListBox1)
        Me.TabPage7.Controls.Add(Me.CheckedListBox1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(690, 424)
        Me.TabPage7.TabIndex = 5
        Me.TabPage7.Text = "TabPage7"
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(460, 91)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 93)
        Me.ListBox1.TabIndex = 1
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckedListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(6, 6)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(293, 322)
        Me.CheckedListBox1.TabIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage8.Controls.Add(Me.txtResolutionOther)
        Me.TabPage8.Controls.Add(Me.butResolution)
        Me.TabPage8.Controls.Add(Me.txtResolutionEnd)
        Me.TabPage8.Controls.Add(Me.txtResolutionStart)
        Me.TabPage8.Controls.Add(Me.txtResolutionTable)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(690, 424)
        Me.TabPage8.TabIndex = 6
        Me.TabPage8.Text = "TabPage8"
        '
        'txtResolutionOther
        '
        Me.txtResolutionOther.Location = New System.Drawing.Point(532, 151)
        Me.txtResolutionOther.Name = "txtResolutionOther"
        Me.txtResolutionOther.Size = New System.Drawing.Size(100, 21)
        Me.txtResolutionOther.TabIndex = 5
        '
        'butResolution
        '
        Me.butResolution.Location = New System.Drawing.Point(440, 216)
        Me.butResolution.Name = "butResolution"
        Me.butResolution.Size = New System.Drawing.Size(75, 23)
        Me.butResolution.TabIndex = 4
        Me.butResolution.Text = "Button5"
        Me.butResolution.UseVisualStyleBackColor = True
        '
        'txtResolutionEnd
        '
        Me.txtResolutionEnd.Location = New System.Drawing.Point(426, 151)
        Me.txtResolutionEnd.Name = "txtResolutionEnd"
        Me.txtResolutionEnd.Size = New System.Drawing.Size(100, 21)
        Me.txtResolutionEnd.TabIndex = 3
        '
        'txtResolutionStart
        '
        Me.txtResolutionStart.Location = New System.Drawing.Point(426, 108)
        Me.txtResolutionStart.Name = "txtResolutionStart"
        Me.txtResolutionStart.Size = New System.Drawing.Size(100, 21)
        Me.txtResolutionStart.TabIndex = 2
        '
        'txtResolutionTable
        '
        Me.txtResolutionTable.Location = New System.Drawing.Point(6, 6)
        Me.txtResolutionTable.Multiline = True
        Me.txtResolutionTable.Name = "txtResolutionTable"
        Me.txtResolutionTable.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtResolutionTable.Size = New System.Drawing.Size(304, 412)
        Me.txtResolutionTable.TabIndex = 1
        Me.txtResolutionTable.WordWrap = False
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage9.Controls.Add(Me.radMDDVD)
        Me.TabPage9.Controls.Add(Me.radMDBD)
        Me.TabPage9.Controls.Add(Me.butMDLoadDVD)
        Me.TabPage9.Controls.Add(Me.butMDLoad)
        Me.TabPage9.Controls.Add(Me.chkMDALL)
        Me.TabPage9.Controls.Add(Me.lblMDTotalResults)
        Me.TabPage9.Controls.Add(Me.chkMDAU)
        Me.TabPage9.Controls.Add(Me.chkMDITA)
        Me.TabPage9.Controls.Add(Me.chkMDMOVIE)
        Me.TabPage9.Controls.Add(Me.chkMDUK)
        Me.TabPage9.Controls.Add(Me.chkMDUSA)
        Me.TabPage9.Controls.Add(Me.butMDSearch)
        Me.TabPage9.Controls.Add(Me.rtbMDFile)
        Me.TabPage9.Controls.Add(Me.butMDFile)
        Me.TabPage9.Controls.Add(Me.txtMDFile)
        Me.TabPage9.Controls.Add(Me.btnBackup)
        Me.TabPage9.Controls.Add(Me.txtBackupSource)
        Me.TabPage9.Controls.Add(Me.txtBackupList)
        Me.TabPage9.Controls.Add(Me.dtpBackup)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(690, 424)
        Me.TabPage9.TabIndex = 7
        Me.TabPage9.Text = "TabPage9"
        '
        'butMDLoad
        '
        Me.butMDLoad.Location = New System.Drawing.Point(21, 301)
        Me.butMDLoad.Name = "butMDLoad"
        Me.butMDLoad.Size = New System.Drawing.Size(75, 23)
        Me.butMDLoad.TabIndex = 11
        Me.butMDLoad.Text = "Load BD"
        Me.butMDLoad.UseVisualStyleBackColor = True
        '
        'chkMDALL
        '
        Me.chkMDALL.AutoSize = True
        Me.chkMDALL.Location = New System.Drawing.Point(24, 388)
        Me.chkMDALL.Name = "chkMDALL"
        Me.chkMDALL.Size = New System.Drawing.Size(43, 17)
        Me.chkMDALL.TabIndex = 10
        Me.chkMDALL.Text = "ALL"
        Me.chkMDALL.UseVisualStyleBackColor = True
        '
        'lblMDTotalResults
        '
        Me.lblMDTotalResults.Location = New System.Drawing.Point(21, 229)
        Me.lblMDTotalResults.Name = "lblMDTotalResults"
        Me.lblMDTotalResults.Size = New System.Drawing.Size(201, 13)
        Me.lblMDTotalResults.TabIndex = 9
        Me.lblMDTotalResults.Text = "0"
        Me.lblMDTotalResults.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkMDAU
        '
        Me.chkMDAU.AutoSize = True
        Me.chkMDAU.Location = New System.Drawing.Point(111, 341)
        Me.chkMDAU.Name = "chkMDAU"
        Me.chkMDAU.Size = New System.Drawing.Size(40, 17)
        Me.chkMDAU.TabIndex = 8
        Me.chkMDAU.Text = "AU"
        Me.chkMDAU.UseVisualStyleBackColor = True
        '
        'chkMDITA
        '
        Me.chkMDITA.AutoSize = True
        Me.chkMDITA.Location = New System.Drawing.Point(111, 318)
        Me.chkMDITA.Name = "chkMDITA"
        Me.chkMDITA.Size = New System.Drawing.Size(43, 17)
        Me.chkMDITA.TabIndex = 8
        Me.chkMDITA.Text = "ITA"
        Me.chkMDITA.UseVisualStyleBackColor = True
        '
        'chkMDMOVIE
        '
        Me.chkMDMOVIE.AutoSize = True
        Me.chkMDMOVIE.Location = New System.Drawing.Point(163, 272)
        Me.chkMDMOVIE.Name = "chkMDMOVIE"
        Me.chkMDMOVIE.Size = New System.Drawing.Size(58, 17)
        Me.chkMDMOVIE.TabIndex = 7
        Me.chkMDMOVIE.Text = "MOVIE"
        Me.chkMDMOVIE.UseVisualStyleBackColor = True
        '
        'chkMDUK
        '
        Me.chkMDUK.AutoSize = True
        Me.chkMDUK.Location = New System.Drawing.Point(111, 295)
        Me.chkMDUK.Name = "chkMDUK"
        Me.chkMDUK.Size = New System.Drawing.Size(39, 17)
        Me.chkMDUK.TabIndex = 7
        Me.chkMDUK.Text = "UK"
        Me.chkMDUK.UseVisualStyleBackColor = True
        '
        'chkMDUSA
        '
        Me.chkMDUSA.AutoSize = True
        Me.chkMDUSA.Location = New System.Drawing.Point(111, 272)
        Me.chkMDUSA.Name = "chkMDUSA"
        Me.chkMDUSA.Size = New System.Drawing.Size(46, 17)
        Me.chkMDUSA.TabIndex = 7
        Me.chkMDUSA.Text = "USA"
        Me.chkMDUSA.UseVisualStyleBackColor = True
        '
        'butMDSearch
        '
        Me.butMDSearch.Location = New System.Drawing.Point(21, 359)
        Me.butMDSearch.Name = "butMDSearch"
        Me.butMDSearch.Size = New System.Drawing.Size(75, 23)
        Me.butMDSearch.TabIndex = 6
        Me.butMDSearch.Text = "MD Search"
        Me.butMDSearch.UseVisualStyleBackColor = True
        '
        'rtbMDFile
        '
        Me.rtbMDFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtbMDFile.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMDFile.Location = New System.Drawing.Point(258, 6)
        Me.rtbMDFile.Name = "rtbMDFile"
        Me.rtbMDFile.Size = New System.Drawing.Size(426, 412)
        Me.rtbMDFile.TabIndex = 5
        Me.rtbMDFile.Text = ""
        '
        'butMDFile
        '
        Me.butMDFile.Location = New System.Drawing.Point(21, 272)
        Me.butMDFile.Name = "butMDFile"
        Me.butMDFile.Size = New System.Drawing.Size(75, 23)
        Me.butMDFile.TabIndex = 4
        Me.butMDFile.Text = "MD Parse"
        Me.butMDFile.UseVisualStyleBackColor = True
        '
        'txtMDFile
        '
        Me.txtMDFile.Location = New System.Drawing.Point(21, 245)
        Me.txtMDFile.Name = "txtMDFile"
        Me.txtMDFile.Size = New System.Drawing.Size(200, 21)
        Me.txtMDFile.TabIndex = 1
        '
        'btnBackup
        '
        Me.btnBackup.Location = New System.Drawing.Point(90, 185)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(75, 23)
        Me.btnBackup.TabIndex = 3
        Me.btnBackup.Text = "Button5"
        Me.btnBackup.UseVisualStyleBackColor = True
        '
        'txtBackupSource
        '
        Me.txtBackupSource.Location = New System.Drawing.Point(21, 95)
        Me.txtBackupSource.Name = "txtBackupSource"
        Me.txtBackupSource.Size = New System.Drawing.Size(200, 21)
        Me.txtBackupSource.TabIndex = 2
        '
        'txtBackupList
        '
        Me.txtBackupList.Location = New System.Drawing.Point(258, 6)
        Me.txtBackupList.Multiline = True
        Me.txtBackupList.Name = "txtBackupList"
        Me.txtBackupList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtBackupList.Size = New System.Drawing.Size(426, 412)
        Me.txtBackupList.TabIndex = 1
        '
        'dtpBackup
        '
        Me.dtpBackup.Location = New System.Drawing.Point(21, 31)
        Me.dtpBackup.Name = "dtpBackup"
        Me.dtpBackup.Size = New System.Drawing.Size(200, 21)
        Me.dtpBackup.TabIndex = 0
        '
        'OpenFile
        '
        Me.OpenFile.FileName = "OpenFileDialog1"
        '
        'butMDLoadDVD
        '
        Me.butMDLoadDVD.Location = New System.Drawing.Point(21, 330)
        Me.butMDLoadDVD.Name = "butMDLoadDVD"
        Me.butMDLoadDVD.Size = New System.Drawing.Size(75, 23)
        Me.butMDLoadDVD.TabIndex = 12
        Me.butMDLoadDVD.Text = "Load DVD"
        Me.butMDLoadDVD.UseVisualStyleBackColor = True
        '
        'radMDBD
        '
        Me.radMDBD.AutoSize = True
        Me.radMDBD.Checked = True
        Me.radMDBD.Location = New System.Drawing.Point(111, 364)
        Me.radMDBD.Name = "radMDBD"
        Me.radMDBD.Size = New System.Drawing.Size(38, 17)
        Me.radMDBD.TabIndex = 13
        Me.radMDBD.TabStop = True
        Me.radMDBD.Text = "BD"
        Me.radMDBD.UseVisualStyleBackColor = True
        '
        'radMDDVD
        '
        Me.radMDDVD.AutoSize = True
        Me.radMDDVD.Location = New System.Drawing.Point(111, 387)
        Me.radMDDVD.Name = "radMDDVD"
        Me.radMDDVD.Size = New System.Drawing.Size(45, 17)
        Me.radMDDVD.TabIndex = 14
        Me.radMDDVD.Text = "DVD"
        Me.radMDDVD.UseVisualStyleBackColor = True
        '
        'frmWoW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(722, 474)
        Me.Controls.Add(Me.tabCWoWMain)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmWoW"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WoW Calculator 1.10"
        Me.tabCWoWMain.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabPvPHonor.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.grpDoubleAttack.ResumeLayout(False)
        Me.grpDoubleAttack.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
