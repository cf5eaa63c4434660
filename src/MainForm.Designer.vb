Partial Public Class MainForm
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.TabCtrl = New System.Windows.Forms.TabControl
    Me.tabBasic = New System.Windows.Forms.TabPage
    Me.gbxHDMOD1_IRPower = New System.Windows.Forms.GroupBox
    Me.cmdHDMOD1_ApplyIRPower = New System.Windows.Forms.Button
    Me.cmdHDMOD1_GetIRPower = New System.Windows.Forms.Button
    Me.cmbHDMOD1IRPower = New System.Windows.Forms.ComboBox
    Me.lblHDMOD1PointMOD = New System.Windows.Forms.Label
    Me.cmbSelectSection_User = New System.Windows.Forms.ComboBox
    Me.lblHDMOD1Messages = New System.Windows.Forms.Label
    Me.txtNoteBoard = New System.Windows.Forms.TextBox
    Me.cmdHDMOD1_GetAll = New System.Windows.Forms.Button
    Me.gbxHDMOD1_SYS = New System.Windows.Forms.GroupBox
    Me.txtHDMOD1SerialNo_User = New System.Windows.Forms.TextBox
    Me.Label1 = New System.Windows.Forms.Label
    Me.txtHDMOD1HWVer_User = New System.Windows.Forms.TextBox
    Me.Label8 = New System.Windows.Forms.Label
    Me.txtHDMOD1SWVer_User = New System.Windows.Forms.TextBox
    Me.Label9 = New System.Windows.Forms.Label
    Me.cmdHDMOD1_SWUpdate = New System.Windows.Forms.Button
    Me.cmdHDMOD1_Reset = New System.Windows.Forms.Button
    Me.cmdHDMOD1_FactorySettings = New System.Windows.Forms.Button
    Me.gbxHDMOD1_MUX = New System.Windows.Forms.GroupBox
    Me.lblNITVersion = New System.Windows.Forms.Label
    Me.txtNITVersion = New System.Windows.Forms.TextBox
    Me.lblHDMOD1NETID = New System.Windows.Forms.Label
    Me.lblTSIDComments = New System.Windows.Forms.Label
    Me.lblHDMOD1NETIDComments = New System.Windows.Forms.Label
    Me.Label6 = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.lblONETIDComments = New System.Windows.Forms.Label
    Me.Label5 = New System.Windows.Forms.Label
    Me.cmbLCNProvider = New System.Windows.Forms.ComboBox
    Me.lblHDMOD1NETNameComments = New System.Windows.Forms.Label
    Me.cmbLCNEn = New System.Windows.Forms.ComboBox
    Me.lblLCNProvider = New System.Windows.Forms.Label
    Me.txtHDMOD1AudioPID = New System.Windows.Forms.TextBox
    Me.lblHDMOD1AudioPID = New System.Windows.Forms.Label
    Me.txtHDMOD1VideoPID = New System.Windows.Forms.TextBox
    Me.lblHDMOD1ServiceName = New System.Windows.Forms.Label
    Me.txtServiceName = New System.Windows.Forms.TextBox
    Me.lblHDMOD1VideoPID = New System.Windows.Forms.Label
    Me.txtHDMOD1PMTPID = New System.Windows.Forms.TextBox
    Me.lblHDMOD1PMTPID = New System.Windows.Forms.Label
    Me.txtLCN = New System.Windows.Forms.TextBox
    Me.txtNETName = New System.Windows.Forms.TextBox
    Me.lblLCNNo = New System.Windows.Forms.Label
    Me.lblNetwork = New System.Windows.Forms.Label
    Me.txtServiceID = New System.Windows.Forms.TextBox
    Me.txtTSID = New System.Windows.Forms.TextBox
    Me.lblHDMOD1Provider = New System.Windows.Forms.Label
    Me.lblTSID = New System.Windows.Forms.Label
    Me.txtProviderName = New System.Windows.Forms.TextBox
    Me.txtNetID = New System.Windows.Forms.TextBox
    Me.txtONetID = New System.Windows.Forms.TextBox
    Me.lblONETID = New System.Windows.Forms.Label
    Me.cmdHDMOD1_GetTS = New System.Windows.Forms.Button
    Me.cmdHDMOD1_ApplyTS = New System.Windows.Forms.Button
    Me.gbxHDMOD1_ENC = New System.Windows.Forms.GroupBox
    Me.txtHDMOD1FWVer = New System.Windows.Forms.TextBox
    Me.lblHDMOD1FWVer = New System.Windows.Forms.Label
    Me.lblHDMOD1OutVideoRes = New System.Windows.Forms.Label
    Me.cmbHDMOD1OutVideoRes = New System.Windows.Forms.ComboBox
    Me.lblHDMOD1SysStatus = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.txtHDMOD1SysStatus = New System.Windows.Forms.TextBox
    Me.txtHDMOD1ENCPlatform = New System.Windows.Forms.TextBox
    Me.cmbHDMOD1AudioMode = New System.Windows.Forms.ComboBox
    Me.HDMOD1ENCPlatform = New System.Windows.Forms.Label
    Me.lblHDMOD1HDCPMode = New System.Windows.Forms.Label
    Me.cmbHDMOD1HDCPMode = New System.Windows.Forms.ComboBox
    Me.Label277 = New System.Windows.Forms.Label
    Me.cmbHDMOD1MaxVideoBR = New System.Windows.Forms.ComboBox
    Me.Label257 = New System.Windows.Forms.Label
    Me.cmbHDMOD1AudioBR = New System.Windows.Forms.ComboBox
    Me.lblHDMOD1Source = New System.Windows.Forms.Label
    Me.cmbHDMOD1Source = New System.Windows.Forms.ComboBox
    Me.cmdHDMOD1_GetMedia = New System.Windows.Forms.Button
    Me.cmdHDMOD1_ApplyMedia = New System.Windows.Forms.Button
    Me.gbxHDMOD1_Tx = New System.Windows.Forms.GroupBox
    Me.cbxEnableRF = New System.Windows.Forms.CheckBox
    Me.lblHDMOD1TxFrequency = New System.Windows.Forms.Label
    Me.Label279 = New System.Windows.Forms.Label
    Me.cmbHDMOD1Bandwidth = New System.Windows.Forms.ComboBox
    Me.Label250 = New System.Windows.Forms.Label
    Me.Label251 = New System.Windows.Forms.Label
    Me.Label252 = New System.Windows.Forms.Label
    Me.lblHDMOD1MODGain = New System.Windows.Forms.Label
    Me.Label253 = New System.Windows.Forms.Label
    Me.cmbHDMOD1MODGain = New System.Windows.Forms.ComboBox
    Me.cmbHDMOD1CodeRate = New System.Windows.Forms.ComboBox
    Me.cmbHDMOD1Mode = New System.Windows.Forms.ComboBox
    Me.cmbHDMOD1Modulation = New System.Windows.Forms.ComboBox
    Me.cmbHDMOD1GuardInterval = New System.Windows.Forms.ComboBox
    Me.Label249 = New System.Windows.Forms.Label
    Me.Label248 = New System.Windows.Forms.Label
    Me.cmbHDMOD1TxChannel = New System.Windows.Forms.ComboBox
    Me.cmdHDMOD1_GetTx = New System.Windows.Forms.Button
    Me.cmdHDMOD1_ApplyTx = New System.Windows.Forms.Button
    Me.gbxATT = New System.Windows.Forms.GroupBox
    Me.cmbHDMOD1ATT = New System.Windows.Forms.ComboBox
    Me.cmdHDMOD1_ApplyATT = New System.Windows.Forms.Button
    Me.cmdHDMOD1_GetATT = New System.Windows.Forms.Button
    Me.tabAbout = New System.Windows.Forms.TabPage
    Me.lblHiddenGUIVersion = New System.Windows.Forms.Label
    Me.gbxProductFeatures = New System.Windows.Forms.GroupBox
    Me.txtUserDevInfSections = New System.Windows.Forms.TextBox
    Me.Label60 = New System.Windows.Forms.Label
    Me.Label69 = New System.Windows.Forms.Label
    Me.cbxAboutDevInfA01 = New System.Windows.Forms.CheckBox
    Me.Label67 = New System.Windows.Forms.Label
    Me.Label66 = New System.Windows.Forms.Label
    Me.Label68 = New System.Windows.Forms.Label
    Me.cbxAboutDevInfA06 = New System.Windows.Forms.CheckBox
    Me.cbxAboutDevInfA08 = New System.Windows.Forms.CheckBox
    Me.Label65 = New System.Windows.Forms.Label
    Me.cbxAboutDevInfA07 = New System.Windows.Forms.CheckBox
    Me.Label64 = New System.Windows.Forms.Label
    Me.cbxAboutDevInfA05 = New System.Windows.Forms.CheckBox
    Me.cbxAboutDevInfA03 = New System.Windows.Forms.CheckBox
    Me.cbxAboutDevInfA04 = New System.Windows.Forms.CheckBox
    Me.Label63 = New System.Windows.Forms.Label
    Me.Label61 = New System.Windows.Forms.Label
    Me.lblAboutVendorURL = New System.Windows.Forms.Label
    Me.lblAboutDescription = New System.Windows.Forms.Label
    Me.PictureBox2 = New System.Windows.Forms.PictureBox
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.lblUserGUIVersion = New System.Windows.Forms.Label
    Me.lblAboutModel = New System.Windows.Forms.Label
    Me.tabConfig = New System.Windows.Forms.TabPage
    Me.cmdCompleteDevice = New System.Windows.Forms.Button
    Me.txtDevInfVendor = New System.Windows.Forms.TextBox
    Me.txtDevInfSections = New System.Windows.Forms.TextBox
    Me.Label59 = New System.Windows.Forms.Label
    Me.cmdDeComposeDeviceInfoString = New System.Windows.Forms.Button
    Me.txtDevInfDescription = New System.Windows.Forms.TextBox
    Me.Label58 = New System.Windows.Forms.Label
    Me.txtDevInfModel = New System.Windows.Forms.TextBox
    Me.Label57 = New System.Windows.Forms.Label
    Me.txtDevInfVendorID = New System.Windows.Forms.TextBox
    Me.Label56 = New System.Windows.Forms.Label
    Me.Label55 = New System.Windows.Forms.Label
    Me.cmdComposeDeviceInfoString = New System.Windows.Forms.Button
    Me.cmbDevInfDevice2Set = New System.Windows.Forms.ComboBox
    Me.Label54 = New System.Windows.Forms.Label
    Me.cbxDevInfB16 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV16 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA16 = New System.Windows.Forms.CheckBox
    Me.Label50 = New System.Windows.Forms.Label
    Me.cbxDevInfB15 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV15 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA15 = New System.Windows.Forms.CheckBox
    Me.Label51 = New System.Windows.Forms.Label
    Me.cbxDevInfB10 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV10 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA10 = New System.Windows.Forms.CheckBox
    Me.Label52 = New System.Windows.Forms.Label
    Me.cbxDevInfB05 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV05 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA05 = New System.Windows.Forms.CheckBox
    Me.Label47 = New System.Windows.Forms.Label
    Me.cbxDevInfB14 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV14 = New System.Windows.Forms.ComboBox
    Me.cmdComposeAndApplyAll = New System.Windows.Forms.Button
    Me.cbxDevInfA14 = New System.Windows.Forms.CheckBox
    Me.Label48 = New System.Windows.Forms.Label
    Me.cbxDevInfB09 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV09 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA09 = New System.Windows.Forms.CheckBox
    Me.Label49 = New System.Windows.Forms.Label
    Me.cbxDevInfB04 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV04 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA04 = New System.Windows.Forms.CheckBox
    Me.Label44 = New System.Windows.Forms.Label
    Me.cbxDevInfB13 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV13 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA13 = New System.Windows.Forms.CheckBox
    Me.Label39 = New System.Windows.Forms.Label
    Me.Label45 = New System.Windows.Forms.Label
    Me.cbxDevInfB08 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV08 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA08 = New System.Windows.Forms.CheckBox
    Me.Label46 = New System.Windows.Forms.Label
    Me.cbxDevInfB03 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV03 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA03 = New System.Windows.Forms.CheckBox
    Me.Label41 = New System.Windows.Forms.Label
    Me.cbxDevInfB12 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV12 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA12 = New System.Windows.Forms.CheckBox
    Me.Label42 = New System.Windows.Forms.Label
    Me.cbxDevInfB07 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV07 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA07 = New System.Windows.Forms.CheckBox
    Me.Label43 = New System.Windows.Forms.Label
    Me.cbxDevInfB02 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV02 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA02 = New System.Windows.Forms.CheckBox
    Me.Label40 = New System.Windows.Forms.Label
    Me.cbxDevInfB11 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV11 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA11 = New System.Windows.Forms.CheckBox
    Me.cbxDevInfB06 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV06 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA06 = New System.Windows.Forms.CheckBox
    Me.Label12 = New System.Windows.Forms.Label
    Me.cbxDevInfB01 = New System.Windows.Forms.CheckBox
    Me.cmbDevInfV01 = New System.Windows.Forms.ComboBox
    Me.cbxDevInfA01 = New System.Windows.Forms.CheckBox
    Me.txtDeviceInfoString = New System.Windows.Forms.TextBox
    Me.cmdSystemGet = New System.Windows.Forms.Button
    Me.txtHDMOD1SerialNo = New System.Windows.Forms.TextBox
    Me.lblHDMOD1SerialNo = New System.Windows.Forms.Label
    Me.txtHDMOD1HWVer = New System.Windows.Forms.TextBox
    Me.lblHDMOD1HWVer = New System.Windows.Forms.Label
    Me.txtHDMOD1SWVer = New System.Windows.Forms.TextBox
    Me.lblHDMOD1SWVer = New System.Windows.Forms.Label
    Me.gbxAux = New System.Windows.Forms.GroupBox
    Me.cmdMainStartMonitorTimer = New System.Windows.Forms.Button
    Me.cmdHDMOD1_Reboot_Defaults = New System.Windows.Forms.Button
    Me.cmdHDMOD1_Reboot_Update = New System.Windows.Forms.Button
    Me.cmdMainOpenLogForm = New System.Windows.Forms.Button
    Me.cmdMainCloseLogForm = New System.Windows.Forms.Button
    Me.cmdMainStartMonitorTimer_38400 = New System.Windows.Forms.Button
    Me.txtMainMonitorErrorCounter = New System.Windows.Forms.TextBox
    Me.txtMainMonitorCounter = New System.Windows.Forms.TextBox
    Me.gbxTables = New System.Windows.Forms.GroupBox
    Me.cmbHDMOD1_Upload_Table = New System.Windows.Forms.ComboBox
    Me.cbxTableToENC4 = New System.Windows.Forms.CheckBox
    Me.cbxTableToENC3 = New System.Windows.Forms.CheckBox
    Me.cbxTableToENC2 = New System.Windows.Forms.CheckBox
    Me.cbxTableToENC1 = New System.Windows.Forms.CheckBox
    Me.cmdGetTableVersionAll = New System.Windows.Forms.Button
    Me.txtENC4TableVer = New System.Windows.Forms.TextBox
    Me.Label22 = New System.Windows.Forms.Label
    Me.txtENC3TableVer = New System.Windows.Forms.TextBox
    Me.Label14 = New System.Windows.Forms.Label
    Me.txtENC2TableVer = New System.Windows.Forms.TextBox
    Me.Label13 = New System.Windows.Forms.Label
    Me.cmdHDMOD1_Upload_Table = New System.Windows.Forms.Button
    Me.txtENC1TableVer = New System.Windows.Forms.TextBox
    Me.Label10 = New System.Windows.Forms.Label
    Me.Label265 = New System.Windows.Forms.Label
    Me.cmbHDMOD1ENCMode = New System.Windows.Forms.ComboBox
    Me.Label256 = New System.Windows.Forms.Label
    Me.cmbHDMOD1AudioGain = New System.Windows.Forms.ComboBox
    Me.Label259 = New System.Windows.Forms.Label
    Me.cmbHDMOD1AspectRatio = New System.Windows.Forms.ComboBox
    Me.Label261 = New System.Windows.Forms.Label
    Me.cmbHDMOD1AvrVideoBR = New System.Windows.Forms.ComboBox
    Me.gbxCalibrate = New System.Windows.Forms.GroupBox
    Me.cmbSelectSection = New System.Windows.Forms.ComboBox
    Me.Label62 = New System.Windows.Forms.Label
    Me.cmdHDMOD1MODTest = New System.Windows.Forms.Button
    Me.cmdHDMOD1MODRegRead2Byte = New System.Windows.Forms.Button
    Me.Label3 = New System.Windows.Forms.Label
    Me.cmbHDMOD1MODRegGroup = New System.Windows.Forms.ComboBox
    Me.cmdHDMOD1_Cx_Get = New System.Windows.Forms.Button
    Me.cmdHDMOD1_COFDMMode = New System.Windows.Forms.Button
    Me.cmdHDMOD1_SineMode = New System.Windows.Forms.Button
    Me.cmdHDMOD1_C2_Get = New System.Windows.Forms.Button
    Me.txtHDMOD1MODRegValue = New System.Windows.Forms.TextBox
    Me.txtHDMOD1MODRegAddress = New System.Windows.Forms.TextBox
    Me.Label11 = New System.Windows.Forms.Label
    Me.Label7 = New System.Windows.Forms.Label
    Me.cmdHDMOD1MODRegWrite = New System.Windows.Forms.Button
    Me.cmdHDMOD1MODRegRead1Byte = New System.Windows.Forms.Button
    Me.cmdHDMOD1_C3_Get = New System.Windows.Forms.Button
    Me.cmdHDMOD1_DC_I_Down = New System.Windows.Forms.Button
    Me.cmdHDMOD1_C3_Apply = New System.Windows.Forms.Button
    Me.cmdHDMOD1_DC_I_Up = New System.Windows.Forms.Button
    Me.Label17 = New System.Windows.Forms.Label
    Me.Label21 = New System.Windows.Forms.Label
    Me.cmbHDMOD1_DC_Step = New System.Windows.Forms.ComboBox
    Me.txtHDMOD1_C3 = New System.Windows.Forms.TextBox
    Me.txtHDMOD1_DC_I = New System.Windows.Forms.TextBox
    Me.cmdHDMOD1_C3_Up = New System.Windows.Forms.Button
    Me.Label15 = New System.Windows.Forms.Label
    Me.cmdHDMOD1_C3_Down = New System.Windows.Forms.Button
    Me.cmdHDMOD1_DC_I_Apply = New System.Windows.Forms.Button
    Me.cmdHDMOD1_DC_I_Get = New System.Windows.Forms.Button
    Me.cmdHDMOD1_C2_Apply = New System.Windows.Forms.Button
    Me.Label16 = New System.Windows.Forms.Label
    Me.Label19 = New System.Windows.Forms.Label
    Me.txtHDMOD1_C2 = New System.Windows.Forms.TextBox
    Me.cmdHDMOD1_DC_Q_Down = New System.Windows.Forms.Button
    Me.cmdHDMOD1_C2_Up = New System.Windows.Forms.Button
    Me.cmdHDMOD1_DC_Q_Up = New System.Windows.Forms.Button
    Me.cmdHDMOD1_C2_Down = New System.Windows.Forms.Button
    Me.txtHDMOD1_DC_Q = New System.Windows.Forms.TextBox
    Me.cmdHDMOD1_C1_Get = New System.Windows.Forms.Button
    Me.Label18 = New System.Windows.Forms.Label
    Me.cmdHDMOD1_C1_Apply = New System.Windows.Forms.Button
    Me.cmdHDMOD1_DC_Q_Apply = New System.Windows.Forms.Button
    Me.Label20 = New System.Windows.Forms.Label
    Me.cmdHDMOD1_DC_Q_Get = New System.Windows.Forms.Button
    Me.txtHDMOD1_C1 = New System.Windows.Forms.TextBox
    Me.cmdHDMOD1_C1_Down = New System.Windows.Forms.Button
    Me.cmbHDMOD1_Cx_Step = New System.Windows.Forms.ComboBox
    Me.cmdHDMOD1_C1_Up = New System.Windows.Forms.Button
    Me.tabProg = New System.Windows.Forms.TabPage
    Me.cmdCPUHexFile = New System.Windows.Forms.Button
    Me.txtCPUHexFilePath = New System.Windows.Forms.TextBox
    Me.cmdHDMOD1_ApplyATTLoop = New System.Windows.Forms.Button
    Me.cmbTestSelectCH = New System.Windows.Forms.ComboBox
    Me.cmdHDMOD1_ApplyTxCH60 = New System.Windows.Forms.Button
    Me.cmdHDMOD1_ApplyTxCH45 = New System.Windows.Forms.Button
    Me.cmdHDMOD1_ApplyTxCH8 = New System.Windows.Forms.Button
    Me.cmdHDMOD1_ApplyTxCH21 = New System.Windows.Forms.Button
    Me.Label38 = New System.Windows.Forms.Label
    Me.Label35 = New System.Windows.Forms.Label
    Me.Label30 = New System.Windows.Forms.Label
    Me.cbxProgEN_Activity = New System.Windows.Forms.CheckBox
    Me.cbxProgEN_ENC = New System.Windows.Forms.CheckBox
    Me.cbxProgEN_EDID = New System.Windows.Forms.CheckBox
    Me.indProgHostFactory = New System.Windows.Forms.Label
    Me.Label26 = New System.Windows.Forms.Label
    Me.indProgHostFW = New System.Windows.Forms.Label
    Me.cbxProgHostFW = New System.Windows.Forms.CheckBox
    Me.Label24 = New System.Windows.Forms.Label
    Me.indProgENCActivity4 = New System.Windows.Forms.Label
    Me.Label28 = New System.Windows.Forms.Label
    Me.indProgENCActivity3 = New System.Windows.Forms.Label
    Me.Label32 = New System.Windows.Forms.Label
    Me.indProgENCActivity2 = New System.Windows.Forms.Label
    Me.Label37 = New System.Windows.Forms.Label
    Me.indProgENCActivity1 = New System.Windows.Forms.Label
    Me.cmdEraseHost = New System.Windows.Forms.Button
    Me.indClearHost = New System.Windows.Forms.Label
    Me.cmdProgHost = New System.Windows.Forms.Button
    Me.indProgHost = New System.Windows.Forms.Label
    Me.cmdResetHost = New System.Windows.Forms.Button
    Me.indENCActivity = New System.Windows.Forms.Label
    Me.cmdGetENCActivity = New System.Windows.Forms.Button
    Me.cmdResetENC = New System.Windows.Forms.Button
    Me.indProgEDID1 = New System.Windows.Forms.Label
    Me.indProgEDID2 = New System.Windows.Forms.Label
    Me.indProgEDID3 = New System.Windows.Forms.Label
    Me.cmdProgAll = New System.Windows.Forms.Button
    Me.cmdProgHostFactory = New System.Windows.Forms.Button
    Me.cmdReleaseHost = New System.Windows.Forms.Button
    Me.cmdHoldHost = New System.Windows.Forms.Button
    Me.indResetHost = New System.Windows.Forms.Label
    Me.cmdReleaseENC = New System.Windows.Forms.Button
    Me.cmdHoldENC = New System.Windows.Forms.Button
    Me.cmbProgPointMOD = New System.Windows.Forms.ComboBox
    Me.txtProgHWVer = New System.Windows.Forms.TextBox
    Me.Label36 = New System.Windows.Forms.Label
    Me.Label27 = New System.Windows.Forms.Label
    Me.indProgENC4 = New System.Windows.Forms.Label
    Me.Label29 = New System.Windows.Forms.Label
    Me.indProgENC3 = New System.Windows.Forms.Label
    Me.cmdProgENC = New System.Windows.Forms.Button
    Me.Label31 = New System.Windows.Forms.Label
    Me.indProgENC2 = New System.Windows.Forms.Label
    Me.Label33 = New System.Windows.Forms.Label
    Me.indProgENC1 = New System.Windows.Forms.Label
    Me.Label23 = New System.Windows.Forms.Label
    Me.indProgEDID4 = New System.Windows.Forms.Label
    Me.Label25 = New System.Windows.Forms.Label
    Me.indResetENC = New System.Windows.Forms.Label
    Me.cmdProgEDID = New System.Windows.Forms.Button
    Me.Label34 = New System.Windows.Forms.Label
    Me.indProgENC = New System.Windows.Forms.Label
    Me.Label53 = New System.Windows.Forms.Label
    Me.indProgEDID = New System.Windows.Forms.Label
    Me.cbxProgEN_MOD4 = New System.Windows.Forms.CheckBox
    Me.cbxProgEN_MOD3 = New System.Windows.Forms.CheckBox
    Me.cbxProgEN_MOD2 = New System.Windows.Forms.CheckBox
    Me.cbxProgEN_MOD1 = New System.Windows.Forms.CheckBox
    Me.lblMainMSG = New System.Windows.Forms.Label
    Me.lblMainCurrentTask = New System.Windows.Forms.Label
    Me.lblMainAdapterStatus = New System.Windows.Forms.Label
    Me.picboxLogo1 = New System.Windows.Forms.PictureBox
    Me.lblMainComPort = New System.Windows.Forms.Label
    Me.cmbMainComPort = New System.Windows.Forms.ComboBox
    Me.cmdMainConnect = New System.Windows.Forms.Button
    Me.cmdMainDisconnect = New System.Windows.Forms.Button
    Me.picboxLogo2 = New System.Windows.Forms.PictureBox
    Me.picboxLogo3 = New System.Windows.Forms.PictureBox
    Me.picboxLogo4 = New System.Windows.Forms.PictureBox
    Me.picboxLogo5 = New System.Windows.Forms.PictureBox
    Me.picboxLogo6 = New System.Windows.Forms.PictureBox
    Me.picboxLogo7 = New System.Windows.Forms.PictureBox
    Me.picboxLogo8 = New System.Windows.Forms.PictureBox
    Me.picboxLogo9 = New System.Windows.Forms.PictureBox
    Me.picboxLogo10 = New System.Windows.Forms.PictureBox
    Me.picboxLogo11 = New System.Windows.Forms.PictureBox
    Me.lblHDMOD1_LeftLabel = New System.Windows.Forms.Label
    Me.cbxAdvancedMode = New System.Windows.Forms.CheckBox
    Me.TabCtrl.SuspendLayout()
    Me.tabBasic.SuspendLayout()
    Me.gbxHDMOD1_IRPower.SuspendLayout()
    Me.gbxHDMOD1_SYS.SuspendLayout()
    Me.gbxHDMOD1_MUX.SuspendLayout()
    Me.gbxHDMOD1_ENC.SuspendLayout()
    Me.gbxHDMOD1_Tx.SuspendLayout()
    Me.gbxATT.SuspendLayout()
    Me.tabAbout.SuspendLayout()
    Me.gbxProductFeatures.SuspendLayout()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tabConfig.SuspendLayout()
    Me.gbxAux.SuspendLayout()
    Me.gbxTables.SuspendLayout()
    Me.gbxCalibrate.SuspendLayout()
    Me.tabProg.SuspendLayout()
    CType(Me.picboxLogo1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picboxLogo2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picboxLogo3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picboxLogo4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picboxLogo5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picboxLogo6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picboxLogo7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picboxLogo8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picboxLogo9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picboxLogo10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.picboxLogo11, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'TabCtrl
    '
    Me.TabCtrl.Controls.Add(Me.tabBasic)
    Me.TabCtrl.Controls.Add(Me.tabAbout)
    Me.TabCtrl.Controls.Add(Me.tabConfig)
    Me.TabCtrl.Controls.Add(Me.tabProg)
    Me.TabCtrl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.TabCtrl.Location = New System.Drawing.Point(258, 6)
    Me.TabCtrl.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.TabCtrl.Name = "TabCtrl"
    Me.TabCtrl.SelectedIndex = 0
    Me.TabCtrl.Size = New System.Drawing.Size(1176, 917)
    Me.TabCtrl.TabIndex = 0
    Me.TabCtrl.Visible = False
    '
    'tabBasic
    '
    Me.tabBasic.Controls.Add(Me.gbxHDMOD1_IRPower)
    Me.tabBasic.Controls.Add(Me.lblHDMOD1PointMOD)
    Me.tabBasic.Controls.Add(Me.cmbSelectSection_User)
    Me.tabBasic.Controls.Add(Me.lblHDMOD1Messages)
    Me.tabBasic.Controls.Add(Me.txtNoteBoard)
    Me.tabBasic.Controls.Add(Me.cmdHDMOD1_GetAll)
    Me.tabBasic.Controls.Add(Me.gbxHDMOD1_SYS)
    Me.tabBasic.Controls.Add(Me.gbxHDMOD1_MUX)
    Me.tabBasic.Controls.Add(Me.gbxHDMOD1_ENC)
    Me.tabBasic.Controls.Add(Me.gbxHDMOD1_Tx)
    Me.tabBasic.Controls.Add(Me.gbxATT)
    Me.tabBasic.Location = New System.Drawing.Point(4, 33)
    Me.tabBasic.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.tabBasic.Name = "tabBasic"
    Me.tabBasic.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.tabBasic.Size = New System.Drawing.Size(1168, 880)
    Me.tabBasic.TabIndex = 17
    Me.tabBasic.Text = "System"
    Me.tabBasic.UseVisualStyleBackColor = True
    '
    'gbxHDMOD1_IRPower
    '
    Me.gbxHDMOD1_IRPower.Controls.Add(Me.cmdHDMOD1_ApplyIRPower)
    Me.gbxHDMOD1_IRPower.Controls.Add(Me.cmdHDMOD1_GetIRPower)
    Me.gbxHDMOD1_IRPower.Controls.Add(Me.cmbHDMOD1IRPower)
    Me.gbxHDMOD1_IRPower.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
    Me.gbxHDMOD1_IRPower.Location = New System.Drawing.Point(426, 732)
    Me.gbxHDMOD1_IRPower.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.gbxHDMOD1_IRPower.Name = "gbxHDMOD1_IRPower"
    Me.gbxHDMOD1_IRPower.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.gbxHDMOD1_IRPower.Size = New System.Drawing.Size(450, 80)
    Me.gbxHDMOD1_IRPower.TabIndex = 396
    Me.gbxHDMOD1_IRPower.TabStop = False
    Me.gbxHDMOD1_IRPower.Text = "IR Power Settings"
    '
    'cmdHDMOD1_ApplyIRPower
    '
    Me.cmdHDMOD1_ApplyIRPower.BackColor = System.Drawing.Color.Khaki
    Me.cmdHDMOD1_ApplyIRPower.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmdHDMOD1_ApplyIRPower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.cmdHDMOD1_ApplyIRPower.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmdHDMOD1_ApplyIRPower.Location = New System.Drawing.Point(288, 32)
    Me.cmdHDMOD1_ApplyIRPower.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.cmdHDMOD1_ApplyIRPower.Name = "cmdHDMOD1_ApplyIRPower"
    Me.cmdHDMOD1_ApplyIRPower.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmdHDMOD1_ApplyIRPower.Size = New System.Drawing.Size(136, 37)
    Me.cmdHDMOD1_ApplyIRPower.TabIndex = 394
    Me.cmdHDMOD1_ApplyIRPower.Text = "Apply"
    Me.cmdHDMOD1_ApplyIRPower.UseVisualStyleBackColor = False
    '
    'cmdHDMOD1_GetIRPower
    '
    Me.cmdHDMOD1_GetIRPower.BackColor = System.Drawing.Color.Khaki
    Me.cmdHDMOD1_GetIRPower.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmdHDMOD1_GetIRPower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.cmdHDMOD1_GetIRPower.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmdHDMOD1_GetIRPower.Location = New System.Drawing.Point(144, 32)
    Me.cmdHDMOD1_GetIRPower.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.cmdHDMOD1_GetIRPower.Name = "cmdHDMOD1_GetIRPower"
    Me.cmdHDMOD1_GetIRPower.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmdHDMOD1_GetIRPower.Size = New System.Drawing.Size(136, 37)
    Me.cmdHDMOD1_GetIRPower.TabIndex = 393
    Me.cmdHDMOD1_GetIRPower.Text = "Read"
    Me.cmdHDMOD1_GetIRPower.UseVisualStyleBackColor = False
    '
    'cmbHDMOD1IRPower
    '
    Me.cmbHDMOD1IRPower.BackColor = System.Drawing.SystemColors.Window
    Me.cmbHDMOD1IRPower.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbHDMOD1IRPower.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbHDMOD1IRPower.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.cmbHDMOD1IRPower.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbHDMOD1IRPower.Items.AddRange(New Object() {"9V OFF", "9V ON"})
    Me.cmbHDMOD1IRPower.Location = New System.Drawing.Point(16, 31)
    Me.cmbHDMOD1IRPower.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.cmbHDMOD1IRPower.Name = "cmbHDMOD1IRPower"
    Me.cmbHDMOD1IRPower.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbHDMOD1IRPower.Size = New System.Drawing.Size(108, 29)
    Me.cmbHDMOD1IRPower.TabIndex = 392
    '
    'lblHDMOD1PointMOD
    '
    Me.lblHDMOD1PointMOD.BackColor = System.Drawing.Color.LightSteelBlue
    Me.lblHDMOD1PointMOD.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblHDMOD1PointMOD.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
    Me.lblHDMOD1PointMOD.ForeColor = System.Drawing.Color.Blue
    Me.lblHDMOD1PointMOD.Location = New System.Drawing.Point(891, 499)
    Me.lblHDMOD1PointMOD.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblHDMOD1PointMOD.Name = "lblHDMOD1PointMOD"
    Me.lblHDMOD1PointMOD.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblHDMOD1PointMOD.Size = New System.Drawing.Size(264, 31)
    Me.lblHDMOD1PointMOD.TabIndex = 380
    Me.lblHDMOD1PointMOD.Text = "Selected Input"
    Me.lblHDMOD1PointMOD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'cmbSelectSection_User
    '
    Me.cmbSelectSection_User.BackColor = System.Drawing.SystemColors.Window
    Me.cmbSelectSection_User.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmbSelectSection_User.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbSelectSection_User.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.cmbSelectSection_User.ForeColor = System.Drawing.SystemColors.WindowText
    Me.cmbSelectSection_User.Items.AddRange(New Object() {"Modulator 1", "Modulator 2", "Modulator 3", "Modulator 4"})
    Me.cmbSelectSection_User.Location = New System.Drawing.Point(891, 529)
    Me.cmbSelectSection_User.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.cmbSelectSection_User.Name = "cmbSelectSection_User"
    Me.cmbSelectSection_User.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmbSelectSection_User.Size = New System.Drawing.Size(262, 29)
    Me.cmbSelectSection_User.TabIndex = 379
    '
    'lblHDMOD1Messages
    '
    Me.lblHDMOD1Messages.BackColor = System.Drawing.SystemColors.Control
    Me.lblHDMOD1Messages.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblHDMOD1Messages.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
    Me.lblHDMOD1Messages.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblHDMOD1Messages.Location = New System.Drawing.Point(884, 28)
    Me.lblHDMOD1Messages.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblHDMOD1Messages.Name = "lblHDMOD1Messages"
    Me.lblHDMOD1Messages.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblHDMOD1Messages.Size = New System.Drawing.Size(270, 31)
    Me.lblHDMOD1Messages.TabIndex = 377
    Me.lblHDMOD1Messages.Text = "Notes Board"
    Me.lblHDMOD1Messages.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'txtNoteBoard
    '
    Me.txtNoteBoard.AcceptsReturn = True
    Me.txtNoteBoard.BackColor = System.Drawing.SystemColors.Window
    Me.txtNoteBoard.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtNoteBoard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.txtNoteBoard.ForeColor = System.Drawing.Color.DarkRed
    Me.txtNoteBoard.Location = New System.Drawing.Point(884, 59)
    Me.txtNoteBoard.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.txtNoteBoard.MaxLength = 0
    Me.txtNoteBoard.Multiline = True
    Me.txtNoteBoard.Name = "txtNoteBoard"
    Me.txtNoteBoard.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtNoteBoard.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.txtNoteBoard.Size = New System.Drawing.Size(268, 339)
    Me.txtNoteBoard.TabIndex = 376
    Me.txtNoteBoard.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'cmdHDMOD1_GetAll
    '
    Me.cmdHDMOD1_GetAll.BackColor = System.Drawing.Color.DarkTurquoise
    Me.cmdHDMOD1_GetAll.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmdHDMOD1_GetAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.cmdHDMOD1_GetAll.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmdHDMOD1_GetAll.Location = New System.Drawing.Point(18, 825)
    Me.cmdHDMOD1_GetAll.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.cmdHDMOD1_GetAll.Name = "cmdHDMOD1_GetAll"
    Me.cmdHDMOD1_GetAll.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmdHDMOD1_GetAll.Size = New System.Drawing.Size(834, 37)
    Me.cmdHDMOD1_GetAll.TabIndex = 239
    Me.cmdHDMOD1_GetAll.Text = "Get All Parameters"
    Me.cmdHDMOD1_GetAll.UseVisualStyleBackColor = False
    '
    'gbxHDMOD1_SYS
    '
    Me.gbxHDMOD1_SYS.BackColor = System.Drawing.SystemColors.Control
    Me.gbxHDMOD1_SYS.Controls.Add(Me.txtHDMOD1SerialNo_User)
    Me.gbxHDMOD1_SYS.Controls.Add(Me.Label1)
    Me.gbxHDMOD1_SYS.Controls.Add(Me.txtHDMOD1HWVer_User)
    Me.gbxHDMOD1_SYS.Controls.Add(Me.Label8)
    Me.gbxHDMOD1_SYS.Controls.Add(Me.txtHDMOD1SWVer_User)
    Me.gbxHDMOD1_SYS.Controls.Add(Me.Label9)
    Me.gbxHDMOD1_SYS.Controls.Add(Me.cmdHDMOD1_SWUpdate)
    Me.gbxHDMOD1_SYS.Controls.Add(Me.cmdHDMOD1_Reset)
    Me.gbxHDMOD1_SYS.Controls.Add(Me.cmdHDMOD1_FactorySettings)
    Me.gbxHDMOD1_SYS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.gbxHDMOD1_SYS.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
    Me.gbxHDMOD1_SYS.ForeColor = System.Drawing.SystemColors.ControlText
    Me.gbxHDMOD1_SYS.Location = New System.Drawing.Point(888, 573)
    Me.gbxHDMOD1_SYS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.gbxHDMOD1_SYS.Name = "gbxHDMOD1_SYS"
    Me.gbxHDMOD1_SYS.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.gbxHDMOD1_SYS.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.gbxHDMOD1_SYS.Size = New System.Drawing.Size(270, 300)
    Me.gbxHDMOD1_SYS.TabIndex = 238
    Me.gbxHDMOD1_SYS.TabStop = False
    Me.gbxHDMOD1_SYS.Text = "System"
    '
    'txtHDMOD1SerialNo_User
    '
    Me.txtHDMOD1SerialNo_User.AcceptsReturn = True
    Me.txtHDMOD1SerialNo_User.BackColor = System.Drawing.SystemColors.Window
    Me.txtHDMOD1SerialNo_User.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtHDMOD1SerialNo_User.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.txtHDMOD1SerialNo_User.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtHDMOD1SerialNo_User.Location = New System.Drawing.Point(8, 69)
    Me.txtHDMOD1SerialNo_User.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.txtHDMOD1SerialNo_User.MaxLength = 0
    Me.txtHDMOD1SerialNo_User.Name = "txtHDMOD1SerialNo_User"
    Me.txtHDMOD1SerialNo_User.ReadOnly = True
    Me.txtHDMOD1SerialNo_User.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtHDMOD1SerialNo_User.Size = New System.Drawing.Size(250, 28)
    Me.txtHDMOD1SerialNo_User.TabIndex = 497
    Me.txtHDMOD1SerialNo_User.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.SystemColors.Control
    Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.Location = New System.Drawing.Point(8, 38)
    Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label1.Name = "Label1"
    Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label1.Size = New System.Drawing.Size(252, 31)
    Me.Label1.TabIndex = 496
    Me.Label1.Text = "Serial / LOT Number"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'txtHDMOD1HWVer_User
    '
    Me.txtHDMOD1HWVer_User.AcceptsReturn = True
    Me.txtHDMOD1HWVer_User.BackColor = System.Drawing.SystemColors.Window
    Me.txtHDMOD1HWVer_User.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtHDMOD1HWVer_User.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.txtHDMOD1HWVer_User.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtHDMOD1HWVer_User.Location = New System.Drawing.Point(140, 143)
    Me.txtHDMOD1HWVer_User.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.txtHDMOD1HWVer_User.MaxLength = 0
    Me.txtHDMOD1HWVer_User.Name = "txtHDMOD1HWVer_User"
    Me.txtHDMOD1HWVer_User.ReadOnly = True
    Me.txtHDMOD1HWVer_User.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtHDMOD1HWVer_User.Size = New System.Drawing.Size(118, 28)
    Me.txtHDMOD1HWVer_User.TabIndex = 495
    Me.txtHDMOD1HWVer_User.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label8
    '
    Me.Label8.BackColor = System.Drawing.SystemColors.Control
    Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8.Location = New System.Drawing.Point(136, 116)
    Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label8.Name = "Label8"
    Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label8.Size = New System.Drawing.Size(122, 31)
    Me.Label8.TabIndex = 494
    Me.Label8.Text = "HW Ver"
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'txtHDMOD1SWVer_User
    '
    Me.txtHDMOD1SWVer_User.AcceptsReturn = True
    Me.txtHDMOD1SWVer_User.BackColor = System.Drawing.SystemColors.Window
    Me.txtHDMOD1SWVer_User.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtHDMOD1SWVer_User.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.txtHDMOD1SWVer_User.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtHDMOD1SWVer_User.Location = New System.Drawing.Point(8, 143)
    Me.txtHDMOD1SWVer_User.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.txtHDMOD1SWVer_User.MaxLength = 0
    Me.txtHDMOD1SWVer_User.Name = "txtHDMOD1SWVer_User"
    Me.txtHDMOD1SWVer_User.ReadOnly = True
    Me.txtHDMOD1SWVer_User.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtHDMOD1SWVer_User.Size = New System.Drawing.Size(118, 28)
    Me.txtHDMOD1SWVer_User.TabIndex = 493
    Me.txtHDMOD1SWVer_User.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label9
    '
    Me.Label9.BackColor = System.Drawing.SystemColors.Control
    Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label9.Location = New System.Drawing.Point(8, 112)
    Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label9.Name = "Label9"
    Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label9.Size = New System.Drawing.Size(120, 31)
    Me.Label9.TabIndex = 492
    Me.Label9.Text = "SW Ver"
    Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'cmdHDMOD1_SWUpdate
    '
    Me.cmdHDMOD1_SWUpdate.BackColor = System.Drawing.Color.Khaki
    Me.cmdHDMOD1_SWUpdate.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmdHDMOD1_SWUpdate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.cmdHDMOD1_SWUpdate.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmdHDMOD1_SWUpdate.Location = New System.Drawing.Point(8, 264)
    Me.cmdHDMOD1_SWUpdate.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.cmdHDMOD1_SWUpdate.Name = "cmdHDMOD1_SWUpdate"
    Me.cmdHDMOD1_SWUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmdHDMOD1_SWUpdate.Size = New System.Drawing.Size(252, 37)
    Me.cmdHDMOD1_SWUpdate.TabIndex = 375
    Me.cmdHDMOD1_SWUpdate.Text = "SW Update"
    Me.cmdHDMOD1_SWUpdate.UseVisualStyleBackColor = False
    '
    'cmdHDMOD1_Reset
    '
    Me.cmdHDMOD1_Reset.BackColor = System.Drawing.Color.Khaki
    Me.cmdHDMOD1_Reset.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmdHDMOD1_Reset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.cmdHDMOD1_Reset.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmdHDMOD1_Reset.Location = New System.Drawing.Point(8, 224)
    Me.cmdHDMOD1_Reset.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.cmdHDMOD1_Reset.Name = "cmdHDMOD1_Reset"
    Me.cmdHDMOD1_Reset.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmdHDMOD1_Reset.Size = New System.Drawing.Size(252, 37)
    Me.cmdHDMOD1_Reset.TabIndex = 234
    Me.cmdHDMOD1_Reset.Text = "Reset System"
    Me.cmdHDMOD1_Reset.UseVisualStyleBackColor = False
    '
    'cmdHDMOD1_FactorySettings
    '
    Me.cmdHDMOD1_FactorySettings.BackColor = System.Drawing.Color.Khaki
    Me.cmdHDMOD1_FactorySettings.Cursor = System.Windows.Forms.Cursors.Default
    Me.cmdHDMOD1_FactorySettings.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.cmdHDMOD1_FactorySettings.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmdHDMOD1_FactorySettings.Location = New System.Drawing.Point(8, 184)
    Me.cmdHDMOD1_FactorySettings.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.cmdHDMOD1_FactorySettings.Name = "cmdHDMOD1_FactorySettings"
    Me.cmdHDMOD1_FactorySettings.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.cmdHDMOD1_FactorySettings.Size = New System.Drawing.Size(252, 37)
    Me.cmdHDMOD1_FactorySettings.TabIndex = 240
    Me.cmdHDMOD1_FactorySettings.Text = "Factory Defaults"
    Me.cmdHDMOD1_FactorySettings.UseVisualStyleBackColor = False
    '
    'gbxHDMOD1_MUX
    '
    Me.gbxHDMOD1_MUX.BackColor = System.Drawing.SystemColors.Control
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblNITVersion)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtNITVersion)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblHDMOD1NETID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblTSIDComments)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblHDMOD1NETIDComments)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.Label6)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.Label4)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblONETIDComments)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.Label5)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.cmbLCNProvider)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblHDMOD1NETNameComments)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.cmbLCNEn)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblLCNProvider)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtHDMOD1AudioPID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblHDMOD1AudioPID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtHDMOD1VideoPID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblHDMOD1ServiceName)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtServiceName)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblHDMOD1VideoPID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtHDMOD1PMTPID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblHDMOD1PMTPID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtLCN)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtNETName)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblLCNNo)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblNetwork)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtServiceID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtTSID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblHDMOD1Provider)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblTSID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtProviderName)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtNetID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.txtONetID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.lblONETID)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.cmdHDMOD1_GetTS)
    Me.gbxHDMOD1_MUX.Controls.Add(Me.cmdHDMOD1_ApplyTS)
    Me.gbxHDMOD1_MUX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.gbxHDMOD1_MUX.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
    Me.gbxHDMOD1_MUX.ForeColor = System.Drawing.SystemColors.ControlText
    Me.gbxHDMOD1_MUX.Location = New System.Drawing.Point(420, 25)
    Me.gbxHDMOD1_MUX.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.gbxHDMOD1_MUX.Name = "gbxHDMOD1_MUX"
    Me.gbxHDMOD1_MUX.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.gbxHDMOD1_MUX.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.gbxHDMOD1_MUX.Size = New System.Drawing.Size(456, 551)
    Me.gbxHDMOD1_MUX.TabIndex = 237
    Me.gbxHDMOD1_MUX.TabStop = False
    Me.gbxHDMOD1_MUX.Text = "Multiplexer"
    '
    'lblNITVersion
    '
    Me.lblNITVersion.BackColor = System.Drawing.SystemColors.Control
    Me.lblNITVersion.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblNITVersion.Enabled = False
    Me.lblNITVersion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.lblNITVersion.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblNITVersion.Location = New System.Drawing.Point(16, 200)
    Me.lblNITVersion.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblNITVersion.Name = "lblNITVersion"
    Me.lblNITVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblNITVersion.Size = New System.Drawing.Size(120, 31)
    Me.lblNITVersion.TabIndex = 385
    Me.lblNITVersion.Text = "NIT Version"
    Me.lblNITVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'txtNITVersion
    '
    Me.txtNITVersion.AcceptsReturn = True
    Me.txtNITVersion.BackColor = System.Drawing.SystemColors.Window
    Me.txtNITVersion.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtNITVersion.Enabled = False
    Me.txtNITVersion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.txtNITVersion.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtNITVersion.Location = New System.Drawing.Point(136, 200)
    Me.txtNITVersion.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.txtNITVersion.MaxLength = 0
    Me.txtNITVersion.Name = "txtNITVersion"
    Me.txtNITVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtNITVersion.Size = New System.Drawing.Size(192, 28)
    Me.txtNITVersion.TabIndex = 386
    Me.txtNITVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'lblHDMOD1NETID
    '
    Me.lblHDMOD1NETID.BackColor = System.Drawing.SystemColors.Control
    Me.lblHDMOD1NETID.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblHDMOD1NETID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.lblHDMOD1NETID.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblHDMOD1NETID.Location = New System.Drawing.Point(336, 43)
    Me.lblHDMOD1NETID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblHDMOD1NETID.Name = "lblHDMOD1NETID"
    Me.lblHDMOD1NETID.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblHDMOD1NETID.Size = New System.Drawing.Size(108, 31)
    Me.lblHDMOD1NETID.TabIndex = 384
    Me.lblHDMOD1NETID.Text = "ID"
    Me.lblHDMOD1NETID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblTSIDComments
    '
    Me.lblTSIDComments.BackColor = System.Drawing.SystemColors.Control
    Me.lblTSIDComments.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblTSIDComments.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.lblTSIDComments.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblTSIDComments.Location = New System.Drawing.Point(268, 277)
    Me.lblTSIDComments.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblTSIDComments.Name = "lblTSIDComments"
    Me.lblTSIDComments.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblTSIDComments.Size = New System.Drawing.Size(120, 31)
    Me.lblTSIDComments.TabIndex = 381
    Me.lblTSIDComments.Text = "(0 ~ 65535)"
    Me.lblTSIDComments.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblHDMOD1NETIDComments
    '
    Me.lblHDMOD1NETIDComments.BackColor = System.Drawing.SystemColors.Control
    Me.lblHDMOD1NETIDComments.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblHDMOD1NETIDComments.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.lblHDMOD1NETIDComments.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblHDMOD1NETIDComments.Location = New System.Drawing.Point(336, 154)
    Me.lblHDMOD1NETIDComments.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblHDMOD1NETIDComments.Name = "lblHDMOD1NETIDComments"
    Me.lblHDMOD1NETIDComments.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblHDMOD1NETIDComments.Size = New System.Drawing.Size(108, 31)
    Me.lblHDMOD1NETIDComments.TabIndex = 380
    Me.lblHDMOD1NETIDComments.Text = "(0 ~ 65535)"
    Me.lblHDMOD1NETIDComments.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label6
    '
    Me.Label6.BackColor = System.Drawing.SystemColors.Control
    Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label6.Location = New System.Drawing.Point(304, 351)
    Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label6.Name = "Label6"
    Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label6.Size = New System.Drawing.Size(132, 31)
    Me.Label6.TabIndex = 379
    Me.Label6.Text = "(31 ~ 8100)"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.SystemColors.Control
    Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.Location = New System.Drawing.Point(157, 351)
    Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label4.Name = "Label4"
    Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label4.Size = New System.Drawing.Size(132, 31)
    Me.Label4.TabIndex = 378
    Me.Label4.Text = "(31 ~ 8100)"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblONETIDComments
    '
    Me.lblONETIDComments.BackColor = System.Drawing.SystemColors.Control
    Me.lblONETIDComments.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblONETIDComments.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    Me.lblONETIDComments.ForeColor = System.Drawing.SystemColors.ControlText
    InitializeMultiplexerEncoderLayout()
    InitializeDvbtAboutLayout()
    InitializeDeviceInfoAuxLayout()
    InitializeTablesCalibrationLayout()
    InitializeProgTabLayout()
    InitializeMainWindowLayout()
  End Sub

End Class
