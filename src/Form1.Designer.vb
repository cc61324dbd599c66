Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PanelStart = New System.Windows.Forms.Panel()
        Me.progStart = New System.Windows.Forms.ProgressBar()
        Me.butTwit = New System.Windows.Forms.Button()
        Me.panelPrgBar = New System.Windows.Forms.Panel()
        Me.butHome = New System.Windows.Forms.Button()
        Me.ButChat = New System.Windows.Forms.Button()
        Me.ButnoWifi = New System.Windows.Forms.Button()
        Me.ButAbout = New System.Windows.Forms.Button()
        Me.butCred = New System.Windows.Forms.Button()
        Me.iPhoneStat = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblCon = New System.Windows.Forms.Label()
        Me.Timerkick = New System.Windows.Forms.Timer(Me.components)
        Me.PanelAbout = New System.Windows.Forms.Panel()
        Me.GroupBoxCred = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBoxAbout = New System.Windows.Forms.GroupBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButExit = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PanelChicken = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButProceed = New System.Windows.Forms.Button()
        Me.lblChick = New System.Windows.Forms.Label()
        Me.LabelRed = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Txtredlink = New System.Windows.Forms.TextBox()
        Me.PanelUpdate = New System.Windows.Forms.Panel()
        Me.Labelupdatepre = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PanelChecker = New System.Windows.Forms.Panel()
        Me.GroupCheck = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LabelStatus = New System.Windows.Forms.Label()
        Me.LabelICCID = New System.Windows.Forms.Label()
        Me.LabelI = New System.Windows.Forms.Label()
        Me.LabelModem = New System.Windows.Forms.Label()
        Me.LabelImei = New System.Windows.Forms.Label()
        Me.LabelBluetooth = New System.Windows.Forms.Label()
        Me.LabelWifi = New System.Windows.Forms.Label()
        Me.LabelModel = New System.Windows.Forms.Label()
        Me.LabelSerial = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.LabelCapacity = New System.Windows.Forms.Label()
        Me.LabelDeviceType = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LabelManualYear = New System.Windows.Forms.Label()
        Me.LabelmanualWeek = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.LabelmanualSerial = New System.Windows.Forms.Label()
        Me.LabelManualDiskCap = New System.Windows.Forms.Label()
        Me.LabelmanualDevice = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxSerialCheck = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxResult = New System.Windows.Forms.TextBox()
        Me.LabelDiskCap = New System.Windows.Forms.Label()
        Me.PanelHosts = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelHosts = New System.Windows.Forms.Label()
        Me.ButtonHostsRestore = New System.Windows.Forms.Button()
        Me.ButtonHostsDel = New System.Windows.Forms.Button()
        Me.ButtonHostsEdit = New System.Windows.Forms.Button()
        Me.ButtonHostsApple = New System.Windows.Forms.Button()
        Me.ButtonHostsCydia = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PanelRecovery = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ButEnterRecovery = New System.Windows.Forms.Button()
        Me.ButtonRecovery = New System.Windows.Forms.Button()
        Me.LabelRecovery = New System.Windows.Forms.Label()
        Me.ButtonReco = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBoxCheckVersion = New System.Windows.Forms.TextBox()
        Me.TextBoxCheckDevice = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ButChecker = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PanelSlideExit = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Labeltime2 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.LabelCancel = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBoxSlideExit = New System.Windows.Forms.PictureBox()
        Me.PanelChat = New System.Windows.Forms.Panel()
        Me.WBChat = New System.Windows.Forms.WebBrowser()
        Me.TimerRefreshChat = New System.Windows.Forms.Timer(Me.components)
        Me.TimerExitRec = New System.Windows.Forms.Timer(Me.components)
        Me.Timerdlupdater = New System.Windows.Forms.Timer(Me.components)
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ButDonate = New System.Windows.Forms.Button()
        Me.TimerLoading = New System.Windows.Forms.Timer(Me.components)
        Me.PanelIpa = New System.Windows.Forms.Panel()
        Me.LabelIPAStat = New System.Windows.Forms.Label()
        Me.Labelipaold = New System.Windows.Forms.Label()
        Me.lstFiles = New System.Windows.Forms.ListView()
        Me.cohFilename = New System.Windows.Forms.ColumnHeader()
        Me.cohSize = New System.Windows.Forms.ColumnHeader()
        Me.ContexListIpa = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.smallImage = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LabelIpa = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ButIPA = New System.Windows.Forms.Button()
        Me.PanelDeb = New System.Windows.Forms.Panel()
        Me.LabelDebStat = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.LstViewDeb = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ContextListDeb = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.rightClickDeb = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ButDeb = New System.Windows.Forms.Button()
        Me.PanelJBi = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LabelPrince = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PBLoading = New System.Windows.Forms.PictureBox()
        Me.LabelJBiStat = New System.Windows.Forms.Label()
        Me.CheckBoxAuto = New System.Windows.Forms.CheckBox()
        Me.RtbJb = New System.Windows.Forms.RichTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.LBDevice = New System.Windows.Forms.ListBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.LBModel = New System.Windows.Forms.ListBox()
        Me.LBVersion = New System.Windows.Forms.ListBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ButtonJTI = New System.Windows.Forms.Button()
        Me.LabelAutoDevice = New System.Windows.Forms.Label()
        Me.LabelAutoModel = New System.Windows.Forms.Label()
        Me.LabelAutoVersion = New System.Windows.Forms.Label()
        Me.TimerExit = New System.Windows.Forms.Timer(Me.components)
        Me.PanelLS = New System.Windows.Forms.Panel()
        Me.WBads = New System.Windows.Forms.WebBrowser()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LabelLockDate = New System.Windows.Forms.Label()
        Me.LabelBigTime = New System.Windows.Forms.Label()
        Me.PictureBoxLSlide = New System.Windows.Forms.PictureBox()
        Me.PanelUtility = New System.Windows.Forms.Panel()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.ButtonFixSafeMode = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LabelRemoveStat = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ButtonRemoveCydia = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ButtonSkull = New System.Windows.Forms.Button()
        Me.ButtonRemovePanda = New System.Windows.Forms.Button()
        Me.ButtonRemoveAndroid = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.ButtonUtil = New System.Windows.Forms.Button()
        Me.PaneliNamo = New System.Windows.Forms.Panel()
        Me.GroupBoxiNamo = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.PBloadingiNamo = New System.Windows.Forms.PictureBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.XLabelStatus = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ButtonCheckCarrier = New System.Windows.Forms.Button()
        Me.XLabelLockStatus = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.XLabelCarrier = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.XLabelCountry = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.LabelStatusx = New System.Windows.Forms.Label()
        Me.XLabelImei = New System.Windows.Forms.Label()
        Me.XLabelModel = New System.Windows.Forms.Label()
        Me.XLabelSerial = New System.Windows.Forms.Label()
        Me.XLabelVersion = New System.Windows.Forms.Label()
        Me.XLabelColor = New System.Windows.Forms.Label()
        Me.XLabelDeviceType = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.BWupdater = New System.ComponentModel.BackgroundWorker()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.OrigLabelDeviceSimStatus = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceIMEI = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceBuildVersion = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceRegion = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceProductType = New System.Windows.Forms.Label()
        Me.OrigLabelDevicePhoneNumber = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceICCID = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceName = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceColor = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceType = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceModem = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceWifi = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceBluetooth = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceClass = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceModel = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceVersion = New System.Windows.Forms.Label()
        Me.OrigLabelDeviceSerial = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.ButtoniHardware = New System.Windows.Forms.Button()
        Me.PaneliNanew = New System.Windows.Forms.Panel()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.PaneliNanewLoad = New System.Windows.Forms.Panel()
        Me.LinkLabeliPsw = New System.Windows.Forms.LinkLabel()
        Me.LBiNanewVersion = New System.Windows.Forms.ListBox()
        Me.CheckBoxiNaNewDevice = New System.Windows.Forms.CheckBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.LabelField = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.LBiNanewDevice = New System.Windows.Forms.ListBox()
        Me.LabeliNanewStat = New System.Windows.Forms.Label()
        Me.PBiNanewLoading = New System.Windows.Forms.PictureBox()
        Me.TextBoxiNaNewDevice = New System.Windows.Forms.TextBox()
        Me.TextBoxiNanewVersion = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.ButtoniNanew = New System.Windows.Forms.Button()
        Me.PaneliCast = New System.Windows.Forms.Panel()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.LBDevSimStatus = New System.Windows.Forms.Label()
        Me.LBiCast = New System.Windows.Forms.Label()
        Me.ButiCast = New System.Windows.Forms.Button()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.LBDevBaseband = New System.Windows.Forms.Label()
        Me.LBDevMN = New System.Windows.Forms.Label()
        Me.LBDevICCID = New System.Windows.Forms.Label()
        Me.LBDevRegion = New System.Windows.Forms.Label()
        Me.LBDevIMEI = New System.Windows.Forms.Label()
        Me.LBDevColor = New System.Windows.Forms.Label()
        Me.LBDevName = New System.Windows.Forms.Label()
        Me.LBDevBlue = New System.Windows.Forms.Label()
        Me.LBDevWifi = New System.Windows.Forms.Label()
        Me.LBDevSerial = New System.Windows.Forms.Label()
        Me.LBDevBV = New System.Windows.Forms.Label()
        Me.LBDevFV = New System.Windows.Forms.Label()
        Me.LBDevModel = New System.Windows.Forms.Label()
        Me.LBDevDT = New System.Windows.Forms.Label()
        Me.LBDevDC = New System.Windows.Forms.Label()
        Me.LBDevPT = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.ButtoniCast = New System.Windows.Forms.Button()
        Me.PaneliCarrier = New System.Windows.Forms.Panel()
        Me.GroupCheckImei = New System.Windows.Forms.GroupBox()
        Me.Labeljedi = New System.Windows.Forms.Label()
        Me.CheckApiAutoinfo = New System.Windows.Forms.CheckBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.RTBoxInfo = New System.Windows.Forms.RichTextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.ButtonCheckImei = New System.Windows.Forms.Button()
        Me.TxtApiImei = New System.Windows.Forms.TextBox()
        Me.PBiCarrierLoading = New System.Windows.Forms.PictureBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.ButiCarrier = New System.Windows.Forms.Button()
        Me.BWmulti = New System.ComponentModel.BackgroundWorker()
        Me.PanelNowifiMain = New System.Windows.Forms.Panel()
        Me.PanelNowifi = New System.Windows.Forms.Panel()
        Me.ButInstallous5 = New System.Windows.Forms.Button()
        Me.ButAppsync51 = New System.Windows.Forms.Button()
        Me.butRacoon = New System.Windows.Forms.Button()
        Me.ButWifiBoos = New System.Windows.Forms.Button()
        Me.ButCallDel = New System.Windows.Forms.Button()
        Me.ButiShit = New System.Windows.Forms.Button()
        Me.ButtonSAM = New System.Windows.Forms.Button()
        Me.ButtonUltaFixer = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ButtonCydiaClean = New System.Windows.Forms.Button()
        Me.ButBarrel = New System.Windows.Forms.Button()
        Me.ButCorona = New System.Windows.Forms.Button()
        Me.ButWinterBoard = New System.Windows.Forms.Button()
        Me.ButAndroid = New System.Windows.Forms.Button()
        Me.ButDreamBoard = New System.Windows.Forms.Button()
        Me.ButiBlueNova = New System.Windows.Forms.Button()
        Me.ButMXTube = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ButInstallous3 = New System.Windows.Forms.Button()
        Me.ButCycorder = New System.Windows.Forms.Button()
        Me.ButUltraSn0w = New System.Windows.Forms.Button()
        Me.butActivator = New System.Windows.Forms.Button()
        Me.ButSbs = New System.Windows.Forms.Button()
        Me.ButInstallous4 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButAppsync50 = New System.Windows.Forms.Button()
        Me.butAppsync31 = New System.Windows.Forms.Button()
        Me.butAppsync43 = New System.Windows.Forms.Button()
        Me.butAppsync42 = New System.Windows.Forms.Button()
        Me.butAppsync41 = New System.Windows.Forms.Button()
        Me.butAppsync40 = New System.Windows.Forms.Button()
        Me.butAppsync32 = New System.Windows.Forms.Button()
        Me.ButReboot = New System.Windows.Forms.Button()
        Me.PaneliHardware = New System.Windows.Forms.Panel()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.LBhardWare = New System.Windows.Forms.ListBox()
        Me.txtfndHard = New System.Windows.Forms.TextBox()
        Me.btFindHard = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PBiHard = New System.Windows.Forms.ProgressBar()
        Me.LBdl = New System.Windows.Forms.ListBox()
        Me.BtChkUpdate = New System.Windows.Forms.Button()
        Me.TxtLoadiHard = New System.Windows.Forms.TextBox()
        Me.SmoothProgressBar1 = New iPhoneTalvaria.SmoothProgressBar()
        Me.IPAProgressBar = New iPhoneTalvaria.SmoothProgressBar()
        Me.DebProgressBar = New iPhoneTalvaria.SmoothProgressBar()
        Me.PanelStart.SuspendLayout()
        Me.panelPrgBar.SuspendLayout()
        Me.PanelAbout.SuspendLayout()
        Me.GroupBoxCred.SuspendLayout()
        Me.GroupBoxAbout.SuspendLayout()
        Me.PanelChicken.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelUpdate.SuspendLayout()
        Me.PanelChecker.SuspendLayout()
        Me.GroupCheck.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.PanelHosts.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.PanelRecovery.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.PanelSlideExit.SuspendLayout()
        CType(Me.PictureBoxSlideExit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelChat.SuspendLayout()
        Me.PanelIpa.SuspendLayout()
        Me.ContexListIpa.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.PanelDeb.SuspendLayout()
        Me.ContextListDeb.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.PanelJBi.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PBLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelLS.SuspendLayout()
        CType(Me.PictureBoxLSlide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelUtility.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.PaneliNamo.SuspendLayout()
        Me.GroupBoxiNamo.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PBloadingiNamo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.PaneliNanew.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.PaneliNanewLoad.SuspendLayout()
        CType(Me.PBiNanewLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaneliCast.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.PaneliCarrier.SuspendLayout()
        Me.GroupCheckImei.SuspendLayout()
        CType(Me.PBiCarrierLoading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNowifiMain.SuspendLayout()
        Me.PanelNowifi.SuspendLayout()
        Me.PaneliHardware.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelStart
        '
        Me.PanelStart.BackgroundImage = My.Resources.Resources.load
        Me.PanelStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PanelStart.Controls.Add(Me.progStart)
        Me.PanelStart.Location = New System.Drawing.Point(491, 15)
        Me.PanelStart.Name = "PanelStart"
        Me.PanelStart.Size = New System.Drawing.Size(20, 41)
        Me.PanelStart.TabIndex = 0
        '
        'progStart
        '
        Me.progStart.Location = New System.Drawing.Point(52, 262)
        Me.progStart.Name = "progStart"
        Me.progStart.Size = New System.Drawing.Size(194, 10)
        Me.progStart.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.progStart.TabIndex = 0
        '
        'butTwit
        '
        Me.butTwit.AutoSize = True
        Me.butTwit.BackColor = System.Drawing.Color.Transparent
        Me.butTwit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butTwit.FlatAppearance.BorderSize = 0
        Me.butTwit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.butTwit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.butTwit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butTwit.Image = CType(resources.GetObject("butTwit.Image"), System.Drawing.Image)
        Me.butTwit.Location = New System.Drawing.Point(42, 496)
        Me.butTwit.Name = "butTwit"
        Me.butTwit.Size = New System.Drawing.Size(60, 60)
        Me.butTwit.TabIndex = 27
        Me.butTwit.UseVisualStyleBackColor = False
        '
        'panelPrgBar
        '
        Me.panelPrgBar.BackColor = System.Drawing.Color.Black
        Me.panelPrgBar.Controls.Add(Me.SmoothProgressBar1)
        Me.panelPrgBar.Location = New System.Drawing.Point(406, 82)
        Me.panelPrgBar.Name = "panelPrgBar"
        Me.panelPrgBar.Size = New System.Drawing.Size(30, 31)
        Me.panelPrgBar.TabIndex = 37
        Me.panelPrgBar.Visible = False
        '
        'butHome
        '
        Me.butHome.BackColor = System.Drawing.Color.Transparent
        Me.butHome.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.butHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butHome.FlatAppearance.BorderSize = 0
        Me.butHome.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.butHome.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.butHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butHome.Location = New System.Drawing.Point(151, 612)
        Me.butHome.Name = "butHome"
        Me.butHome.Size = New System.Drawing.Size(59, 52)
        Me.butHome.TabIndex = 36
        Me.butHome.UseVisualStyleBackColor = False
        Me.butHome.Visible = False
        '
        'ButChat
        '
        Me.ButChat.AutoSize = True
        Me.ButChat.BackColor = System.Drawing.Color.Transparent
        Me.ButChat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButChat.FlatAppearance.BorderSize = 0
        Me.ButChat.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButChat.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButChat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButChat.Image = CType(resources.GetObject("ButChat.Image"), System.Drawing.Image)
        Me.ButChat.Location = New System.Drawing.Point(112, 238)
        Me.ButChat.Name = "ButChat"
        Me.ButChat.Size = New System.Drawing.Size(61, 61)
        Me.ButChat.TabIndex = 30
        Me.ButChat.UseVisualStyleBackColor = False
        '
        'ButnoWifi
        '
        Me.ButnoWifi.AutoSize = True
        Me.ButnoWifi.BackColor = System.Drawing.Color.Transparent
        Me.ButnoWifi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButnoWifi.Enabled = False
        Me.ButnoWifi.FlatAppearance.BorderSize = 0
        Me.ButnoWifi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButnoWifi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButnoWifi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButnoWifi.Image = CType(resources.GetObject("ButnoWifi.Image"), System.Drawing.Image)
        Me.ButnoWifi.Location = New System.Drawing.Point(41, 155)
        Me.ButnoWifi.Name = "ButnoWifi"
        Me.ButnoWifi.Size = New System.Drawing.Size(61, 61)
        Me.ButnoWifi.TabIndex = 31
        Me.ButnoWifi.UseVisualStyleBackColor = False
        '
        'ButAbout
        '
        Me.ButAbout.AutoSize = True
        Me.ButAbout.BackColor = System.Drawing.Color.Transparent
        Me.ButAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButAbout.FlatAppearance.BorderSize = 0
        Me.ButAbout.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButAbout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButAbout.Image = CType(resources.GetObject("ButAbout.Image"), System.Drawing.Image)
        Me.ButAbout.Location = New System.Drawing.Point(185, 497)
        Me.ButAbout.Name = "ButAbout"
        Me.ButAbout.Size = New System.Drawing.Size(61, 61)
        Me.ButAbout.TabIndex = 29
        Me.ButAbout.UseVisualStyleBackColor = False
        '
        'butCred
        '
        Me.butCred.AutoSize = True
        Me.butCred.BackColor = System.Drawing.Color.Transparent
        Me.butCred.Cursor = System.Windows.Forms.Cursors.Hand
        Me.butCred.FlatAppearance.BorderSize = 0
        Me.butCred.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.butCred.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.butCred.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butCred.Image = CType(resources.GetObject("butCred.Image"), System.Drawing.Image)
        Me.butCred.Location = New System.Drawing.Point(112, 496)
        Me.butCred.Name = "butCred"
        Me.butCred.Size = New System.Drawing.Size(61, 61)
        Me.butCred.TabIndex = 28
        Me.butCred.UseVisualStyleBackColor = False
        '
        'iPhoneStat
        '
        Me.iPhoneStat.AutoSize = True
        Me.iPhoneStat.BackColor = System.Drawing.Color.Transparent
        Me.iPhoneStat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iPhoneStat.ForeColor = System.Drawing.Color.White
        Me.iPhoneStat.Location = New System.Drawing.Point(49, 127)
        Me.iPhoneStat.Margin = New System.Windows.Forms.Padding(0)
        Me.iPhoneStat.Name = "iPhoneStat"
        Me.iPhoneStat.Size = New System.Drawing.Size(85, 14)
        Me.iPhoneStat.TabIndex = 33
        Me.iPhoneStat.Text = "iPhoneTalvaria 4N"
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.Transparent
        Me.lblTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.White
        Me.lblTime.Location = New System.Drawing.Point(154, 127)
        Me.lblTime.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(53, 14)
        Me.lblTime.TabIndex = 32
        Me.lblTime.Text = "time"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCon
        '
        Me.lblCon.BackColor = System.Drawing.Color.Transparent
        Me.lblCon.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCon.ForeColor = System.Drawing.Color.White
        Me.lblCon.Location = New System.Drawing.Point(220, 127)
        Me.lblCon.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCon.Name = "lblCon"
        Me.lblCon.Size = New System.Drawing.Size(88, 14)
        Me.lblCon.TabIndex = 34
        Me.lblCon.Text = "Not Connected"
        Me.lblCon.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Timerkick
        '
        Me.Timerkick.Interval = 5000
        '
        'PanelAbout
        '
        Me.PanelAbout.BackColor = System.Drawing.Color.Black
        Me.PanelAbout.BackgroundImage = My.Resources.Resources.about
        Me.PanelAbout.Controls.Add(Me.GroupBoxCred)
        Me.PanelAbout.Controls.Add(Me.GroupBoxAbout)
        Me.PanelAbout.Location = New System.Drawing.Point(463, 82)
        Me.PanelAbout.Name = "PanelAbout"
        Me.PanelAbout.Size = New System.Drawing.Size(14, 21)
        Me.PanelAbout.TabIndex = 38
        Me.PanelAbout.Visible = False
        '
        'GroupBoxCred
        '
        Me.GroupBoxCred.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxCred.Controls.Add(Me.Label10)
        Me.GroupBoxCred.Controls.Add(Me.Label9)
        Me.GroupBoxCred.Location = New System.Drawing.Point(17, 75)
        Me.GroupBoxCred.Name = "GroupBoxCred"
        Me.GroupBoxCred.Size = New System.Drawing.Size(269, 253)
        Me.GroupBoxCred.TabIndex = 3
        Me.GroupBoxCred.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Cyan
        Me.Label10.Location = New System.Drawing.Point(38, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(193, 202)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(65, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(151, 28)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Special Thanks To:"
        '
        'GroupBoxAbout
        '
        Me.GroupBoxAbout.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxAbout.Controls.Add(Me.Label81)
        Me.GroupBoxAbout.Controls.Add(Me.LinkLabel1)
        Me.GroupBoxAbout.Controls.Add(Me.Label3)
        Me.GroupBoxAbout.Location = New System.Drawing.Point(17, 212)
        Me.GroupBoxAbout.Name = "GroupBoxAbout"
        Me.GroupBoxAbout.Size = New System.Drawing.Size(269, 208)
        Me.GroupBoxAbout.TabIndex = 2
        Me.GroupBoxAbout.TabStop = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(89, 119)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(111, 78)
        Me.Label81.TabIndex = 4
        Me.Label81.Text = "Thanks to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sam Sample" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "City : Sampletown" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Country" & _
            " ; Exampleland" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "+000.000.000.000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "support@toolsite.example"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(81, 97)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(113, 13)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.toolsite.example"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(42, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 73)
        Me.Label3.TabIndex = 2
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButExit
        '
        Me.ButExit.BackColor = System.Drawing.Color.Transparent
        Me.ButExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButExit.FlatAppearance.BorderSize = 0
        Me.ButExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.ButExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButExit.Location = New System.Drawing.Point(242, -1)
        Me.ButExit.Name = "ButExit"
        Me.ButExit.Size = New System.Drawing.Size(57, 5)
        Me.ButExit.TabIndex = 40
        Me.ButExit.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(51, 213)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "No Wifi"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(53, 554)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 14)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Twitter"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(123, 554)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 14)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Credits"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(199, 554)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 14)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "About"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(121, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 13)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Support"
        '
        'PanelChicken
        '
        Me.PanelChicken.BackColor = System.Drawing.Color.Black
        Me.PanelChicken.Controls.Add(Me.GroupBox1)
        Me.PanelChicken.Location = New System.Drawing.Point(642, 28)
        Me.PanelChicken.Name = "PanelChicken"
        Me.PanelChicken.Size = New System.Drawing.Size(10, 18)
        Me.PanelChicken.TabIndex = 46
        Me.PanelChicken.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButProceed)
        Me.GroupBox1.Controls.Add(Me.lblChick)
        Me.GroupBox1.Controls.Add(Me.LabelRed)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(26, 98)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(251, 229)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Chicken Baseband Version 3"
        '
        'ButProceed
        '
        Me.ButProceed.BackColor = System.Drawing.Color.ForestGreen
        Me.ButProceed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButProceed.Enabled = False
        Me.ButProceed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButProceed.Location = New System.Drawing.Point(70, 179)
        Me.ButProceed.Name = "ButProceed"
        Me.ButProceed.Size = New System.Drawing.Size(114, 23)
        Me.ButProceed.TabIndex = 3
        Me.ButProceed.Text = "Proceed"
        Me.ButProceed.UseVisualStyleBackColor = False
        '
        'lblChick
        '
        Me.lblChick.Location = New System.Drawing.Point(26, 208)
        Me.lblChick.Name = "lblChick"
        Me.lblChick.Size = New System.Drawing.Size(200, 13)
        Me.lblChick.TabIndex = 2
        Me.lblChick.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRed
        '
        Me.LabelRed.AllowDrop = True
        Me.LabelRed.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelRed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelRed.Location = New System.Drawing.Point(25, 29)
        Me.LabelRed.Name = "LabelRed"
        Me.LabelRed.Size = New System.Drawing.Size(200, 135)
        Me.LabelRed.TabIndex = 0
        Me.LabelRed.Text = "To perform offline baseband fetching please drag and dop redsn0w version here that" & _
            " supports baseband fetching." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Downgrade 6.15 to 5.13 is now suppo" & _
            "rted."
        Me.LabelRed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(112, 155)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 61)
        Me.Button1.TabIndex = 47
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(102, 213)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 13)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "ChickBaseband3"
        '
        'Txtredlink
        '
        Me.Txtredlink.Location = New System.Drawing.Point(681, -1)
        Me.Txtredlink.Name = "Txtredlink"
        Me.Txtredlink.Size = New System.Drawing.Size(137, 20)
        Me.Txtredlink.TabIndex = 50
        '
        'PanelUpdate
        '
        Me.PanelUpdate.BackColor = System.Drawing.Color.Black
        Me.PanelUpdate.BackgroundImage = CType(resources.GetObject("PanelUpdate.BackgroundImage"), System.Drawing.Image)
        Me.PanelUpdate.Controls.Add(Me.Labelupdatepre)
        Me.PanelUpdate.Controls.Add(Me.ProgressBar1)
        Me.PanelUpdate.Location = New System.Drawing.Point(526, 62)
        Me.PanelUpdate.Name = "PanelUpdate"
        Me.PanelUpdate.Size = New System.Drawing.Size(18, 23)
        Me.PanelUpdate.TabIndex = 51
        '
        'Labelupdatepre
        '
        Me.Labelupdatepre.ForeColor = System.Drawing.Color.White
        Me.Labelupdatepre.Location = New System.Drawing.Point(40, 231)
        Me.Labelupdatepre.Name = "Labelupdatepre"
        Me.Labelupdatepre.Size = New System.Drawing.Size(221, 13)
        Me.Labelupdatepre.TabIndex = 28
        Me.Labelupdatepre.Text = "Preparing for an updates......."
        Me.Labelupdatepre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(41, 250)
        Me.ProgressBar1.MarqueeAnimationSpeed = 50
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(220, 13)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 27
        Me.ProgressBar1.Visible = False
        '
        'PanelChecker
        '
        Me.PanelChecker.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelChecker.Controls.Add(Me.GroupCheck)
        Me.PanelChecker.Location = New System.Drawing.Point(550, 68)
        Me.PanelChecker.Name = "PanelChecker"
        Me.PanelChecker.Size = New System.Drawing.Size(18, 17)
        Me.PanelChecker.TabIndex = 52
        Me.PanelChecker.Visible = False
        '
        'GroupCheck
        '
        Me.GroupCheck.Controls.Add(Me.TabControl1)
        Me.GroupCheck.Controls.Add(Me.GroupBox2)
        Me.GroupCheck.ForeColor = System.Drawing.Color.Yellow
        Me.GroupCheck.Location = New System.Drawing.Point(9, 11)
        Me.GroupCheck.Name = "GroupCheck"
        Me.GroupCheck.Size = New System.Drawing.Size(282, 431)
        Me.GroupCheck.TabIndex = 0
        Me.GroupCheck.TabStop = False
        Me.GroupCheck.Text = "iPhone 3GS Serial Checker"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(9, 19)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(1, 1)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(264, 252)
        Me.TabControl1.TabIndex = 23
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.LabelStatus)
        Me.TabPage1.Controls.Add(Me.LabelICCID)
        Me.TabPage1.Controls.Add(Me.LabelI)
        Me.TabPage1.Controls.Add(Me.LabelModem)
        Me.TabPage1.Controls.Add(Me.LabelImei)
        Me.TabPage1.Controls.Add(Me.LabelBluetooth)
        Me.TabPage1.Controls.Add(Me.LabelWifi)
        Me.TabPage1.Controls.Add(Me.LabelModel)
        Me.TabPage1.Controls.Add(Me.LabelSerial)
        Me.TabPage1.Controls.Add(Me.LabelVersion)
        Me.TabPage1.Controls.Add(Me.LabelCapacity)
        Me.TabPage1.Controls.Add(Me.LabelDeviceType)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(256, 225)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "  Auto Check  "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'LabelStatus
        '
        Me.LabelStatus.AutoSize = True
        Me.LabelStatus.ForeColor = System.Drawing.Color.Gray
        Me.LabelStatus.Location = New System.Drawing.Point(12, 200)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(126, 13)
        Me.LabelStatus.TabIndex = 45
        Me.LabelStatus.Text = "Device is not connected!"
        '
        'LabelICCID
        '
        Me.LabelICCID.ForeColor = System.Drawing.Color.Yellow
        Me.LabelICCID.Location = New System.Drawing.Point(105, 156)
        Me.LabelICCID.Name = "LabelICCID"
        Me.LabelICCID.Size = New System.Drawing.Size(132, 13)
        Me.LabelICCID.TabIndex = 44
        Me.LabelICCID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelI
        '
        Me.LabelI.AutoSize = True
        Me.LabelI.ForeColor = System.Drawing.Color.White
        Me.LabelI.Location = New System.Drawing.Point(12, 158)
        Me.LabelI.Name = "LabelI"
        Me.LabelI.Size = New System.Drawing.Size(41, 13)
        Me.LabelI.TabIndex = 43
        Me.LabelI.Text = "ICCID :"
        '
        'LabelModem
        '
        Me.LabelModem.ForeColor = System.Drawing.Color.Yellow
        Me.LabelModem.Location = New System.Drawing.Point(105, 173)
        Me.LabelModem.Name = "LabelModem"
        Me.LabelModem.Size = New System.Drawing.Size(132, 13)
        Me.LabelModem.TabIndex = 42
        Me.LabelModem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelImei
        '
        Me.LabelImei.ForeColor = System.Drawing.Color.Yellow
        Me.LabelImei.Location = New System.Drawing.Point(105, 139)
        Me.LabelImei.Name = "LabelImei"
        Me.LabelImei.Size = New System.Drawing.Size(132, 13)
        Me.LabelImei.TabIndex = 41
        Me.LabelImei.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelBluetooth
        '
        Me.LabelBluetooth.ForeColor = System.Drawing.Color.Yellow
        Me.LabelBluetooth.Location = New System.Drawing.Point(105, 123)
        Me.LabelBluetooth.Name = "LabelBluetooth"
        Me.LabelBluetooth.Size = New System.Drawing.Size(132, 13)
        Me.LabelBluetooth.TabIndex = 40
        Me.LabelBluetooth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelWifi
        '
        Me.LabelWifi.ForeColor = System.Drawing.Color.Yellow
        Me.LabelWifi.Location = New System.Drawing.Point(105, 105)
        Me.LabelWifi.Name = "LabelWifi"
        Me.LabelWifi.Size = New System.Drawing.Size(132, 13)
        Me.LabelWifi.TabIndex = 39
        Me.LabelWifi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelModel
        '
        Me.LabelModel.ForeColor = System.Drawing.Color.Yellow
        Me.LabelModel.Location = New System.Drawing.Point(105, 87)
        Me.LabelModel.Name = "LabelModel"
        Me.LabelModel.Size = New System.Drawing.Size(131, 13)
        Me.LabelModel.TabIndex = 38
        Me.LabelModel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelSerial
        '
        Me.LabelSerial.ForeColor = System.Drawing.Color.Yellow
        Me.LabelSerial.Location = New System.Drawing.Point(105, 69)
        Me.LabelSerial.Name = "LabelSerial"
        Me.LabelSerial.Size = New System.Drawing.Size(131, 13)
        Me.LabelSerial.TabIndex = 37
        Me.LabelSerial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelVersion
        '
        Me.LabelVersion.ForeColor = System.Drawing.Color.Yellow
        Me.LabelVersion.Location = New System.Drawing.Point(105, 51)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(132, 13)
        Me.LabelVersion.TabIndex = 36
        Me.LabelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelCapacity
        '
        Me.LabelCapacity.ForeColor = System.Drawing.Color.Yellow
        Me.LabelCapacity.Location = New System.Drawing.Point(105, 33)
        Me.LabelCapacity.Name = "LabelCapacity"
        Me.LabelCapacity.Size = New System.Drawing.Size(132, 13)
        Me.LabelCapacity.TabIndex = 35
        Me.LabelCapacity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelDeviceType
        '
        Me.LabelDeviceType.ForeColor = System.Drawing.Color.Yellow
        Me.LabelDeviceType.Location = New System.Drawing.Point(105, 16)
        Me.LabelDeviceType.Name = "LabelDeviceType"
        Me.LabelDeviceType.Size = New System.Drawing.Size(132, 13)
        Me.LabelDeviceType.TabIndex = 34
        Me.LabelDeviceType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(13, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 13)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "Device Type:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(12, 173)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 13)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "Modem Firmware :"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(13, 123)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 13)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Bluetooth :"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(13, 105)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 13)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "Wi-Fi Address :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.White
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
