Imports ValrevexBaseControls
Imports ValrevexBaseControls.Controls
Imports ValrevexBaseControls.Controls.EnumColumn
Imports ValrevexBaseControls.Controls.valrevexCrossConnect
Imports ValrevexBaseControls.Controls.valrevexPM
Imports ValrevexBaseControls.Unit

Partial Public Class CDAXv3
    Inherits UnitBaseControl


#Region "Generic Code"

#Region "Component Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabMain = New System.Windows.Forms.TabPage()
        Me.grbTiming = New System.Windows.Forms.GroupBox()
        Me.TimingModeDrop = New valrevexCheckBox()
        Me.TimingSource = New valrevexLabel()
        Me.lblTimingSource = New valrevexHeader()
        Me.comboTimingMode = New valrevexComboBox()
        Me.lblTimingMode = New valrevexHeader()
        Me.grbDropPortInfo = New System.Windows.Forms.GroupBox()
        Me.lblMode = New valrevexHeader()
        Me.PriorityP = New valrevexComboBox()
        Me.PriorityQ = New valrevexComboBox()
        Me.PriorityR = New valrevexComboBox()
        Me.PriorityS = New valrevexComboBox()
        Me.SoyP = New valrevexComboBox()
        Me.SoyQ = New valrevexComboBox()
        Me.SoyR = New valrevexComboBox()
        Me.SoyS = New valrevexComboBox()
        Me.ForceP = New valrevexComboBox()
        Me.ForceQ = New valrevexComboBox()
        Me.ForceR = New valrevexComboBox()
        Me.ForceS = New valrevexComboBox()
        Me.lblForce = New valrevexHeader()
        Me.OutputP = New valrevexLabel()
        Me.StatusP = New valrevexLabel()
        Me.OutputQ = New valrevexLabel()
        Me.StatusQ = New valrevexLabel()
        Me.OutputR = New valrevexLabel()
        Me.StatusR = New valrevexLabel()
        Me.OutputS = New valrevexLabel()
        Me.StatusS = New valrevexLabel()
        Me.lblJvtP = New System.Windows.Forms.Label()
        Me.lblJvtQ = New System.Windows.Forms.Label()
        Me.lblJvtR = New System.Windows.Forms.Label()
        Me.lblJvtS = New System.Windows.Forms.Label()
        Me.lblStatus = New valrevexHeader()
        Me.lblOutput = New valrevexHeader()
        Me.lblSoy = New valrevexHeader()
        Me.lblPriority = New valrevexHeader()
        Me.XpTestP = New System.Windows.Forms.Label()
        Me.XpTestQ = New System.Windows.Forms.Label()
        Me.XpTestR = New System.Windows.Forms.Label()
        Me.XpTestS = New System.Windows.Forms.Label()
        Me.ModeP = New valrevexLabel()
        Me.ModeQ = New valrevexLabel()
        Me.ModeR = New valrevexLabel()
        Me.ModeS = New valrevexLabel()
        Me.grbSlotInfo = New System.Windows.Forms.GroupBox()
        Me.ClearXConnect = New valrevexCheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BerThreshold3 = New valrevexComboBox()
        Me.BerThreshold4 = New valrevexComboBox()
        Me.BerThreshold5 = New valrevexComboBox()
        Me.BerThreshold6 = New valrevexComboBox()
        Me.BerThreshold7 = New valrevexComboBox()
        Me.BerThreshold2 = New valrevexComboBox()
        Me.BerThreshold1 = New valrevexComboBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.XmtTestByte3 = New valrevexComboBox()
        Me.XmtTestByte4 = New valrevexComboBox()
        Me.XmtTestByte5 = New valrevexComboBox()
        Me.XmtTestByte6 = New valrevexComboBox()
        Me.XmtTestByte7 = New valrevexComboBox()
        Me.XmtTestByte2 = New valrevexComboBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.XmtTestByte1 = New valrevexComboBox()
        Me.RcvTestByte7 = New valrevexLabel()
        Me.RcvTestByte6 = New valrevexLabel()
        Me.RcvTestByte5 = New valrevexLabel()
        Me.RcvTestByte4 = New valrevexLabel()
        Me.RcvTestByte3 = New valrevexLabel()
        Me.RcvTestByte2 = New valrevexLabel()
        Me.RcvTestByte1 = New valrevexLabel()
        Me.FarBerCount7 = New valrevexLabel()
        Me.FarBerCount6 = New valrevexLabel()
        Me.FarBerCount5 = New valrevexLabel()
        Me.FarBerCount4 = New valrevexLabel()
        Me.FarBerCount3 = New valrevexLabel()
        Me.FarBerCount2 = New valrevexLabel()
        Me.FarBerCount1 = New valrevexLabel()
        Me.FarCvCount7 = New valrevexLabel()
        Me.FarCvCount6 = New valrevexLabel()
        Me.FarCvCount5 = New valrevexLabel()
        Me.FarCvCount4 = New valrevexLabel()
        Me.FarCvCount3 = New valrevexLabel()
        Me.FarCvCount2 = New valrevexLabel()
        Me.FarCvCount1 = New valrevexLabel()
        Me.BerCount7 = New valrevexLabel()
        Me.BerCount6 = New valrevexLabel()
        Me.BerCount5 = New valrevexLabel()
        Me.BerCount4 = New valrevexLabel()
        Me.BerCount3 = New valrevexLabel()
        Me.BerCount2 = New valrevexLabel()
        Me.BerCount1 = New valrevexLabel()
        Me.CvCount7 = New valrevexLabel()
        Me.CvCount6 = New valrevexLabel()
        Me.CvCount5 = New valrevexLabel()
        Me.CvCount4 = New valrevexLabel()
        Me.CvCount3 = New valrevexLabel()
        Me.CvCount2 = New valrevexLabel()
        Me.CvCount1 = New valrevexLabel()
        Me.SlotStatus7 = New valrevexLabel()
        Me.SlotStatus6 = New valrevexLabel()
        Me.SlotStatus5 = New valrevexLabel()
        Me.SlotStatus4 = New valrevexLabel()
        Me.SlotStatus3 = New valrevexLabel()
        Me.SlotStatus2 = New valrevexLabel()
        Me.SlotStatus1 = New valrevexLabel()
        Me.JvtVt7 = New valrevexLabel()
        Me.JvtVt6 = New valrevexLabel()
        Me.JvtVt5 = New valrevexLabel()
        Me.JvtVt4 = New valrevexLabel()
        Me.JvtVt3 = New valrevexLabel()
        Me.JvtVt2 = New valrevexLabel()
        Me.JvtVt1 = New valrevexLabel()
        Me.SlotAssigned7 = New valrevexCheckBox()
        Me.SlotAssigned6 = New valrevexCheckBox()
        Me.SlotAssigned5 = New valrevexCheckBox()
        Me.SlotAssigned4 = New valrevexCheckBox()
        Me.SlotAssigned3 = New valrevexCheckBox()
        Me.SlotAssigned2 = New valrevexCheckBox()
        Me.SlotAssigned1 = New valrevexCheckBox()
        Me.lblSlot7 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lblSlot5 = New System.Windows.Forms.Label()
        Me.lblSlot4 = New System.Windows.Forms.Label()
        Me.lblSlot3 = New System.Windows.Forms.Label()
        Me.lblSlot2 = New System.Windows.Forms.Label()
        Me.lblSlot1 = New System.Windows.Forms.Label()
        Me.lblFarCvCount = New valrevexHeader()
        Me.lblBerCount = New valrevexHeader()
        Me.lblCvCount = New valrevexHeader()
        Me.lblXmtTestByte = New valrevexHeader()
        Me.lblRcvTestByte = New valrevexHeader()
        Me.lblFarBerCount = New valrevexHeader()
        Me.lblSlotVt = New valrevexHeader()
        Me.lblSlotAssigned = New valrevexHeader()
        Me.lblBerThreshold = New valrevexHeader()
        Me.CvCntClrAll = New valrevexCheckBox()
        Me.FarCvCntClrAll = New valrevexCheckBox()
        Me.lblSlotStatus = New valrevexHeader()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.Node = New valrevexSpinBoxInt()
        Me.lblNode = New valrevexHeader()
        Me.Cluster = New valrevexSpinBoxInt()
        Me.lblCluster = New valrevexHeader()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.grbUnit = New System.Windows.Forms.GroupBox()
        Me.VCXOVoltage = New valrevexLabel()
        Me.lblVCXOVoltage = New valrevexHeader()
        Me.Temperature = New valrevexLabel()
        Me.UnitStatus = New valrevexLabel()
        Me.Paddleboard = New valrevexLabel()
        Me.lblPaddleboard = New valrevexHeader()
        Me.lblTemperature = New valrevexHeader()
        Me.lblUnitStatus = New valrevexHeader()
        Me.grbMode = New System.Windows.Forms.GroupBox()
        Me.EvolutionMode = New valrevexCheckBox()
        Me.comboPDH = New valrevexComboBox()
        Me.OpModeAwake = New valrevexComboBox()
        Me.lblUnitMode = New valrevexHeader()
        Me.OpModeSleep = New valrevexComboBox()
        Me.lblOpMode = New valrevexHeader()
        Me.TabCrossConnect = New System.Windows.Forms.TabPage()
        Me.grbCrossConnect = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ColumnChNums = New EnumColumn()
        Me.PortPColumn = New valrevexCrossConnect()
        Me.cmSlot = New System.Windows.Forms.ContextMenu()
        Me.bulkslot1 = New System.Windows.Forms.MenuItem()
        Me.bulkslot2 = New System.Windows.Forms.MenuItem()
        Me.bulkslot3 = New System.Windows.Forms.MenuItem()
        Me.bulkslot4 = New System.Windows.Forms.MenuItem()
        Me.bulkslot5 = New System.Windows.Forms.MenuItem()
        Me.bulkslot6 = New System.Windows.Forms.MenuItem()
        Me.bulkslot7 = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.bulkslotClear = New System.Windows.Forms.MenuItem()
        Me.cmPort = New System.Windows.Forms.ContextMenu()
        Me.ClearCh = New System.Windows.Forms.MenuItem()
        Me.ConnectCh = New System.Windows.Forms.MenuItem()
        Me.vc1 = New System.Windows.Forms.MenuItem()
        Me.Ch1 = New System.Windows.Forms.MenuItem()
        Me.Ch2 = New System.Windows.Forms.MenuItem()
        Me.Ch3 = New System.Windows.Forms.MenuItem()
        Me.Ch4 = New System.Windows.Forms.MenuItem()
        Me.Ch5 = New System.Windows.Forms.MenuItem()
        Me.Ch6 = New System.Windows.Forms.MenuItem()
        Me.Ch7 = New System.Windows.Forms.MenuItem()
        Me.Ch8 = New System.Windows.Forms.MenuItem()
        Me.Ch9 = New System.Windows.Forms.MenuItem()
        Me.Ch10 = New System.Windows.Forms.MenuItem()
        Me.Ch11 = New System.Windows.Forms.MenuItem()
        Me.Ch12 = New System.Windows.Forms.MenuItem()
        Me.Ch13 = New System.Windows.Forms.MenuItem()
        Me.Ch14 = New System.Windows.Forms.MenuItem()
        Me.Ch15 = New System.Windows.Forms.MenuItem()
        Me.Ch16 = New System.Windows.Forms.MenuItem()
        Me.Ch17 = New System.Windows.Forms.MenuItem()
        Me.Ch18 = New System.Windows.Forms.MenuItem()
        Me.Ch19 = New System.Windows.Forms.MenuItem()
        Me.Ch20 = New System.Windows.Forms.MenuItem()
        Me.Ch21 = New System.Windows.Forms.MenuItem()
        Me.Ch22 = New System.Windows.Forms.MenuItem()
        Me.Ch23 = New System.Windows.Forms.MenuItem()
        Me.Ch24 = New System.Windows.Forms.MenuItem()
        Me.HpCh = New System.Windows.Forms.MenuItem()
        Me.hp1 = New System.Windows.Forms.MenuItem()
        Me.Chp1 = New System.Windows.Forms.MenuItem()
        Me.Chp2 = New System.Windows.Forms.MenuItem()
        Me.Chp3 = New System.Windows.Forms.MenuItem()
        Me.Chp4 = New System.Windows.Forms.MenuItem()
        Me.Chp5 = New System.Windows.Forms.MenuItem()
        Me.Chp6 = New System.Windows.Forms.MenuItem()
        Me.Chp7 = New System.Windows.Forms.MenuItem()
        Me.Chp8 = New System.Windows.Forms.MenuItem()
        Me.Chp9 = New System.Windows.Forms.MenuItem()
        Me.Chp10 = New System.Windows.Forms.MenuItem()
        Me.Chp11 = New System.Windows.Forms.MenuItem()
        Me.Chp12 = New System.Windows.Forms.MenuItem()
        Me.Chp13 = New System.Windows.Forms.MenuItem()
        Me.Chp14 = New System.Windows.Forms.MenuItem()
        Me.Chp15 = New System.Windows.Forms.MenuItem()
        Me.Chp16 = New System.Windows.Forms.MenuItem()
        Me.Chp17 = New System.Windows.Forms.MenuItem()
        Me.Chp18 = New System.Windows.Forms.MenuItem()
        Me.Chp19 = New System.Windows.Forms.MenuItem()
        Me.Chp20 = New System.Windows.Forms.MenuItem()
        Me.Chp21 = New System.Windows.Forms.MenuItem()
        Me.Chp22 = New System.Windows.Forms.MenuItem()
        Me.Chp23 = New System.Windows.Forms.MenuItem()
        Me.Chp24 = New System.Windows.Forms.MenuItem()
        Me.Chp25 = New System.Windows.Forms.MenuItem()
        Me.Chp26 = New System.Windows.Forms.MenuItem()
        Me.Chp27 = New System.Windows.Forms.MenuItem()
        Me.Chp28 = New System.Windows.Forms.MenuItem()
        Me.Chp29 = New System.Windows.Forms.MenuItem()
        Me.Chp30 = New System.Windows.Forms.MenuItem()
        Me.sep1 = New System.Windows.Forms.MenuItem()
        Me.ClearPort = New System.Windows.Forms.MenuItem()
        Me.ConnectPort = New System.Windows.Forms.MenuItem()
        Me.Slot1 = New System.Windows.Forms.MenuItem()
        Me.Slot2 = New System.Windows.Forms.MenuItem()
        Me.Slot3 = New System.Windows.Forms.MenuItem()
        Me.Slot4 = New System.Windows.Forms.MenuItem()
        Me.Slot5 = New System.Windows.Forms.MenuItem()
        Me.Slot6 = New System.Windows.Forms.MenuItem()
        Me.Slot7 = New System.Windows.Forms.MenuItem()
        Me.HpPort = New System.Windows.Forms.MenuItem()
        Me.HpS = New System.Windows.Forms.MenuItem()
        Me.HpR = New System.Windows.Forms.MenuItem()
        Me.HpQ = New System.Windows.Forms.MenuItem()
        Me.HpP = New System.Windows.Forms.MenuItem()
        Me.HpPtmChA = New System.Windows.Forms.MenuItem()
        Me.PtmSiteChA = New System.Windows.Forms.MenuItem()
        Me.PtmSiteChACh1 = New System.Windows.Forms.MenuItem()
        Me.EndPtmPortQChA = New System.Windows.Forms.MenuItem()
        Me.PortQChACh1 = New System.Windows.Forms.MenuItem()
        Me.EndPtmPortPChA = New System.Windows.Forms.MenuItem()
        Me.PortPChACh1 = New System.Windows.Forms.MenuItem()
        Me.HpPtmChB = New System.Windows.Forms.MenuItem()
        Me.PtmSiteChB = New System.Windows.Forms.MenuItem()
        Me.PtmSiteChBCh1 = New System.Windows.Forms.MenuItem()
        Me.EndPtmPortQChB = New System.Windows.Forms.MenuItem()
        Me.PortQChBCh1 = New System.Windows.Forms.MenuItem()
        Me.EndPtmPortPChB = New System.Windows.Forms.MenuItem()
        Me.PortPChBCh1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.SetToNMS = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.SetToCleared = New System.Windows.Forms.MenuItem()
        Me.SetAllToCleared = New System.Windows.Forms.MenuItem()
        Me.ResetAllCleared = New System.Windows.Forms.MenuItem()
        Me.MenuClearedSeperator = New System.Windows.Forms.MenuItem()
        Me.SetToPRBS = New System.Windows.Forms.MenuItem()
        Me.SetAllToPRBS = New System.Windows.Forms.MenuItem()
        Me.ResetAllPRBS = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.ClearTable = New System.Windows.Forms.MenuItem()
        Me.PortQColumn = New valrevexCrossConnect()
        Me.PortRColumn = New valrevexCrossConnect()
        Me.PortSColumn = New valrevexCrossConnect()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabChannels = New System.Windows.Forms.TabPage()
        Me.grbChans = New System.Windows.Forms.GroupBox()
        Me.DS0ChannelsS = New valrevexChTblCdax()
        Me.DS0ChannelsP = New valrevexChTblCdax()
        Me.DS0ChannelsQ = New valrevexChTblCdax()
        Me.DS0ChannelsR = New valrevexChTblCdax()
        Me.grbPortSelection = New System.Windows.Forms.GroupBox()
        Me.JvtPortP = New System.Windows.Forms.RadioButton()
        Me.JvtPortQ = New System.Windows.Forms.RadioButton()
        Me.JvtPortR = New System.Windows.Forms.RadioButton()
        Me.JvtPortS = New System.Windows.Forms.RadioButton()
        Me.TabT1 = New System.Windows.Forms.TabPage()
        Me.grbT1Setup = New System.Windows.Forms.GroupBox()
        Me.FramingUS = New System.Windows.Forms.Label()
        Me.FramingS = New valrevexComboBox()
        Me.FramingUP = New System.Windows.Forms.Label()
        Me.FramingUQ = New System.Windows.Forms.Label()
        Me.FramingUR = New System.Windows.Forms.Label()
        Me.PdhTimingS = New valrevexComboBox()
        Me.PdhTimingQ = New valrevexComboBox()
        Me.PdhTimingR = New valrevexComboBox()
        Me.PdhTimingP = New valrevexComboBox()
        Me.lblPdhTiming = New valrevexHeader()
        Me.LBOS = New valrevexComboBox()
        Me.LBOQ = New valrevexComboBox()
        Me.LBOR = New valrevexComboBox()
        Me.LBOP = New valrevexComboBox()
        Me.LineCodeS = New valrevexComboBox()
        Me.LineCodeQ = New valrevexComboBox()
        Me.LineCodeR = New valrevexComboBox()
        Me.LineCodeP = New valrevexComboBox()
        Me.lblLineCode = New valrevexHeader()
        Me.lblLBO = New valrevexHeader()
        Me.FramingQ = New valrevexComboBox()
        Me.FramingR = New valrevexComboBox()
        Me.FramingP = New valrevexComboBox()
        Me.lblT1P = New System.Windows.Forms.Label()
        Me.lblT1Q = New System.Windows.Forms.Label()
        Me.lblT1R = New System.Windows.Forms.Label()
        Me.lblFraming = New valrevexHeader()
        Me.lblT1S = New System.Windows.Forms.Label()
        Me.grbT1Test = New System.Windows.Forms.GroupBox()
        Me.PRBSStatusR = New valrevexLabel()
        Me.PRBSStatusQ = New valrevexLabel()
        Me.PRBSStatusP = New valrevexLabel()
        Me.PRBSStatusS = New valrevexLabel()
        Me.InsertErrorP = New valrevexCheckBox()
        Me.InsertErrorQ = New valrevexCheckBox()
        Me.InsertErrorR = New valrevexCheckBox()
        Me.InsertErrorS = New valrevexCheckBox()
        Me.PRBSTestS = New valrevexComboBox()
        Me.ForceAisS = New valrevexComboBox()
        Me.LoopbackS = New valrevexComboBox()
        Me.PRBSCountP = New valrevexLabel()
        Me.PRBSCountQ = New valrevexLabel()
        Me.PRBSCountR = New valrevexLabel()
        Me.PRBSCountS = New valrevexLabel()
        Me.lblPRBSCount = New valrevexHeader()
        Me.PRBSTestP = New valrevexComboBox()
        Me.PRBSTestQ = New valrevexComboBox()
        Me.PRBSTestR = New valrevexComboBox()
        Me.lblPRBSTest = New valrevexHeader()
        Me.PRBSPatternS = New valrevexComboBox()
        Me.PRBSPatternP = New valrevexComboBox()
        Me.PRBSPatternQ = New valrevexComboBox()
        Me.PRBSPatternR = New valrevexComboBox()
        Me.lblPRBSPattern = New valrevexHeader()
        Me.ForceAisP = New valrevexComboBox()
        Me.ForceAisQ = New valrevexComboBox()
        Me.ForceAisR = New valrevexComboBox()
        Me.LoopbackP = New valrevexComboBox()
        Me.LoopbackQ = New valrevexComboBox()
        Me.LoopbackR = New valrevexComboBox()
        Me.lblLoopback = New valrevexHeader()
        Me.lblForceAis = New valrevexHeader()
        Me.PRBSPatternQ_Lbl = New valrevexLabel()
        Me.PRBSPatternP_Lbl = New valrevexLabel()
        Me.grbT1Monitor = New System.Windows.Forms.GroupBox()
        Me.CrcP = New valrevexLabel()
        Me.CrcQ = New valrevexLabel()
        Me.CrcR = New valrevexLabel()
        Me.CrcS = New valrevexLabel()
        Me.FasP = New valrevexLabel()
        Me.FasQ = New valrevexLabel()
        Me.FasR = New valrevexLabel()
        Me.FasS = New valrevexLabel()
        Me.ExzP = New valrevexLabel()
        Me.ExzQ = New valrevexLabel()
        Me.ExzR = New valrevexLabel()
        Me.ExzS = New valrevexLabel()
        Me.ClearCounts = New valrevexCheckBox()
        Me.BpvP = New valrevexLabel()
        Me.BpvQ = New valrevexLabel()
        Me.BpvR = New valrevexLabel()
        Me.BpvS = New valrevexLabel()
        Me.T1StatusP = New valrevexLabel()
        Me.T1StatusQ = New valrevexLabel()
        Me.T1StatusR = New valrevexLabel()
        Me.T1StatusS = New valrevexLabel()
        Me.AlertEnableS = New valrevexComboBox()
        Me.AlertEnableP = New valrevexComboBox()
        Me.AlertEnableQ = New valrevexComboBox()
        Me.AlertEnableR = New valrevexComboBox()
        Me.lblCrc = New valrevexHeader()
        Me.lblFas = New valrevexHeader()
        Me.lblExz = New valrevexHeader()
        Me.lblAlertEnable = New valrevexHeader()
        Me.lblT1Status = New valrevexHeader()
        Me.lblBpv = New valrevexHeader()
        Me.TabSfp = New System.Windows.Forms.TabPage()
        Me.grbSfpPortP = New System.Windows.Forms.GroupBox()
        Me.SfpBERFarP = New valrevexLabel()
        Me.SfpBERNearP = New valrevexLabel()
        Me.SfpCvFarP = New valrevexLabel()
        Me.SfpCvNearP = New valrevexLabel()
        Me.SfpForceAISP = New valrevexComboBox()
        Me.SfpLoopbackP = New valrevexComboBox()
        Me.lblSfpLoopbackP = New valrevexHeader()
        Me.lblSfpForceAISP = New valrevexHeader()
        Me.SfpClearCvP = New valrevexCheckBox()
        Me.SfpSendCvP = New valrevexCheckBox()
        Me.lblSfpCvFarP = New valrevexHeader()
        Me.lblSfpCvNearP = New valrevexHeader()
        Me.lblMessage1P = New System.Windows.Forms.Label()
        Me.lblMessage2P = New System.Windows.Forms.Label()
        Me.lblSfpConnectorP = New valrevexHeader()
        Me.lblSfpSerialNumP = New valrevexHeader()
        Me.lblSfpWavelengthP = New valrevexHeader()
        Me.SfpCodeP = New valrevexLabel()
        Me.SfpWavelengthP = New valrevexLabel()
        Me.SfpSerialNumP = New valrevexLabel()
        Me.lblSfpFiberP = New valrevexHeader()
        Me.SfpConnectorP = New valrevexLabel()
        Me.SfpDistanceP = New valrevexLabel()
        Me.SfpFiberP = New valrevexLabel()
        Me.SfpTemperatureP = New valrevexLabel()
        Me.lblsfpTemperatureP = New valrevexHeader()
        Me.SfpLaserCurrentP = New valrevexLabel()
        Me.lblSfpLaserCurrentP = New valrevexHeader()
        Me.SfpOpticLevelAlertP = New valrevexSpinBoxText()
        Me.SfpOpticLevelFailP = New valrevexSpinBoxText()
        Me.SfpOpticRcvLevelP = New valrevexLabel()
        Me.lblSfpOpticRcvLevelP = New valrevexHeader()
        Me.SFPStatusP = New valrevexLabel()
        Me.lblSFPStatusP = New valrevexHeader()
        Me.SfpOpticSigStatusP = New valrevexLabel()
        Me.lblSfpOpticSigStatusP = New valrevexHeader()
        Me.SfpOpticXmtLevelP = New valrevexLabel()
        Me.lblSfpOpticXmtLevelP = New valrevexHeader()
        Me.SfpVendorRevisionP = New valrevexLabel()
        Me.SfpVendorPartNumP = New valrevexLabel()
        Me.SfpVendorNameP = New valrevexLabel()
        Me.lblSfpVendorNameP = New valrevexHeader()
        Me.lblSfpVendorRevisionP = New valrevexHeader()
        Me.lblSfpVendorPartNumP = New valrevexHeader()
        Me.lblSfpOpticLevelFailP = New valrevexHeader()
        Me.lblSfpOpticLevelAlertP = New valrevexHeader()
        Me.lblSfpCodeP = New valrevexHeader()
        Me.lblSfpDistanceP = New valrevexHeader()
        Me.lblSfpLineP = New System.Windows.Forms.Label()
        Me.lblSfpBERNearP = New valrevexHeader()
        Me.lblSfpBERFarP = New valrevexHeader()
        Me.grbSfpPortQ = New System.Windows.Forms.GroupBox()
        Me.SfpBERFarQ = New valrevexLabel()
        Me.SfpBERNearQ = New valrevexLabel()
        Me.SfpCvFarQ = New valrevexLabel()
        Me.SfpCvNearQ = New valrevexLabel()
        Me.SfpForceAISQ = New valrevexComboBox()
        Me.SfpLoopbackQ = New valrevexComboBox()
        Me.lblSfpLineQ = New System.Windows.Forms.Label()
        Me.SfpClearCvQ = New valrevexCheckBox()
        Me.SfpSendCvQ = New valrevexCheckBox()
        Me.lblSfpCvFarQ = New valrevexHeader()
        Me.lblSfpCvNearQ = New valrevexHeader()
        Me.lblMessage2Q = New System.Windows.Forms.Label()
        Me.lblMessage1Q = New System.Windows.Forms.Label()
        Me.lblSfpSerialNumQ = New valrevexHeader()
        Me.lblSfpConnectorQ = New valrevexHeader()
        Me.SfpCodeQ = New valrevexLabel()
        Me.sfpWavelengthQ = New valrevexLabel()
        Me.SfpSerialNumQ = New valrevexLabel()
        Me.SfpTemperatureQ = New valrevexLabel()
        Me.lblSfpTemperatureQ = New valrevexHeader()
        Me.SfpOpticXmtLevelQ = New valrevexLabel()
        Me.lblSfpOpticXmtLevelQ = New valrevexHeader()
        Me.SfpLaserCurrentQ = New valrevexLabel()
        Me.lblSfpLaserCurrentQ = New valrevexHeader()
        Me.SfpOpticLevelAlertQ = New valrevexSpinBoxText()
        Me.SfpOpticLevelFailQ = New valrevexSpinBoxText()
        Me.SfpOpticRcvLevelQ = New valrevexLabel()
        Me.lblSfpOpticRcvLevelQ = New valrevexHeader()
        Me.SFPStatusQ = New valrevexLabel()
        Me.lblSFPStatusQ = New valrevexHeader()
        Me.SfpOpticSigStatusQ = New valrevexLabel()
        Me.lblSfpOpticSigStatusQ = New valrevexHeader()
        Me.SfpConnectorQ = New valrevexLabel()
        Me.lblSfpWavelengthQ = New valrevexHeader()
        Me.SfpDistanceQ = New valrevexLabel()
        Me.SfpFiberQ = New valrevexLabel()
        Me.SfpVendorRevisionQ = New valrevexLabel()
        Me.SfpVendorPartNumQ = New valrevexLabel()
        Me.SfpVendorNameQ = New valrevexLabel()
        Me.lblSfpVendorNameQ = New valrevexHeader()
        Me.lblSfpVendorRevisionQ = New valrevexHeader()
        Me.lblSfpVendorPartNumQ = New valrevexHeader()
        Me.lblSfpOpticLevelFailQ = New valrevexHeader()
        Me.lblSfpOpticLevelAlertQ = New valrevexHeader()
        Me.lblSfpCodeQ = New valrevexHeader()
        Me.lblSfpFiberQ = New valrevexHeader()
        Me.lblSfpDistanceQ = New valrevexHeader()
        Me.lblSfpLoopbackQ = New valrevexHeader()
        Me.lblSfpForceAISQ = New valrevexHeader()
        Me.lblSfpBERNearQ = New valrevexHeader()
        Me.lblSfpBERFarQ = New valrevexHeader()
        Me.TabTieInfo = New System.Windows.Forms.TabPage()
        Me.lblNoTie = New System.Windows.Forms.Label()
        Me.grbTie = New System.Windows.Forms.GroupBox()
        Me.FarJifPortP = New valrevexLabel()
        Me.FarJifPortQ = New valrevexLabel()
        Me.FarJifPortR = New valrevexLabel()
        Me.lblFarJifPort = New valrevexHeader()
        Me.FarJifPortS = New valrevexLabel()
        Me.FarVtP = New valrevexLabel()
        Me.FarVtQ = New valrevexLabel()
        Me.FarVtR = New valrevexLabel()
        Me.lblFarVT = New valrevexHeader()
        Me.FarVtS = New valrevexLabel()
        Me.FarSpeP = New valrevexLabel()
        Me.FarSpeQ = New valrevexLabel()
        Me.FarSpeR = New valrevexLabel()
        Me.lblFarSpe = New valrevexHeader()
        Me.FarSpeS = New valrevexLabel()
        Me.TieCableP = New valrevexLabel()
        Me.TieCableQ = New valrevexLabel()
        Me.TieCableR = New valrevexLabel()
        Me.TieCableS = New valrevexLabel()
        Me.lblTieCable = New valrevexHeader()
        Me.FarJvtP = New valrevexLabel()
        Me.FarJvtQ = New valrevexLabel()
        Me.FarJvtR = New valrevexLabel()
        Me.lblFarJvt = New valrevexHeader()
        Me.FarJvtS = New valrevexLabel()
        Me.TieNodeP = New valrevexLabel()
        Me.TieNodeQ = New valrevexLabel()
        Me.TieNodeR = New valrevexLabel()
        Me.lblFarNode = New valrevexHeader()
        Me.TieNodeS = New valrevexLabel()
        Me.TieRingP = New valrevexLabel()
        Me.TieRingQ = New valrevexLabel()
        Me.TieRingR = New valrevexLabel()
        Me.lblFarRing = New valrevexHeader()
        Me.TieRingS = New valrevexLabel()
        Me.lblTieP = New System.Windows.Forms.Label()
        Me.lblTieQ = New System.Windows.Forms.Label()
        Me.lblTieR = New System.Windows.Forms.Label()
        Me.lblTieS = New System.Windows.Forms.Label()
        Me.TabFormC = New System.Windows.Forms.TabPage()
        Me.lblFormCNotEnabled = New System.Windows.Forms.Label()
        Me.lblFormCNotAvail = New System.Windows.Forms.Label()
        Me.FormCRelay = New valrevexFormCRelay()
        Me.TabJvtData = New System.Windows.Forms.TabPage()
        Me.grbSlotFrameData = New System.Windows.Forms.GroupBox()
        Me.jvtDataTable = New valrevexJvtData()
        Me.lblNoAssigned = New System.Windows.Forms.Label()
        Me.pnlLegend = New System.Windows.Forms.Panel()
        Me.lblCh1 = New System.Windows.Forms.Label()
        Me.lblPsfr = New System.Windows.Forms.Label()
        Me.lblV5 = New System.Windows.Forms.Label()
        Me.lblV2 = New System.Windows.Forms.Label()
        Me.lblV1 = New System.Windows.Forms.Label()
        Me.grbSlotSelect = New System.Windows.Forms.GroupBox()
        Me.JvtSlot7 = New System.Windows.Forms.RadioButton()
        Me.JvtSlot6 = New System.Windows.Forms.RadioButton()
        Me.JvtSlot2 = New System.Windows.Forms.RadioButton()
        Me.JvtSlot5 = New System.Windows.Forms.RadioButton()
        Me.JvtSlot4 = New System.Windows.Forms.RadioButton()
        Me.JvtSlot3 = New System.Windows.Forms.RadioButton()
        Me.JvtSlot1 = New System.Windows.Forms.RadioButton()
        Me.MainTabControl.SuspendLayout()
        Me.TabMain.SuspendLayout()
        Me.grbTiming.SuspendLayout()
        Me.grbDropPortInfo.SuspendLayout()
        Me.grbSlotInfo.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Node, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cluster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbUnit.SuspendLayout()
        Me.grbMode.SuspendLayout()
        Me.TabCrossConnect.SuspendLayout()
        Me.grbCrossConnect.SuspendLayout()
        Me.TabChannels.SuspendLayout()
        Me.grbChans.SuspendLayout()
        Me.grbPortSelection.SuspendLayout()
        Me.TabT1.SuspendLayout()
        Me.grbT1Setup.SuspendLayout()
        Me.grbT1Test.SuspendLayout()
        Me.grbT1Monitor.SuspendLayout()
        Me.TabSfp.SuspendLayout()
        Me.grbSfpPortP.SuspendLayout()
        Me.grbSfpPortQ.SuspendLayout()
        Me.TabTieInfo.SuspendLayout()
        Me.grbTie.SuspendLayout()
        Me.TabFormC.SuspendLayout()
        Me.TabJvtData.SuspendLayout()
        Me.grbSlotFrameData.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbSlotSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(605, NumOfRowsT1)
        Me.lblUnitName.Text = "CDAX 86486-01"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 570)
        Me.lblHelp.Size = New System.Drawing.Size(605, 64)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabMain)
        Me.MainTabControl.Controls.Add(Me.TabCrossConnect)
        Me.MainTabControl.Controls.Add(Me.TabChannels)
        Me.MainTabControl.Controls.Add(Me.TabT1)
        Me.MainTabControl.Controls.Add(Me.TabSfp)
        Me.MainTabControl.Controls.Add(Me.TabTieInfo)
        Me.MainTabControl.Controls.Add(Me.TabFormC)
        Me.MainTabControl.Controls.Add(Me.TabJvtData)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, NumOfRowsT1)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(604, 548)
        Me.MainTabControl.TabIndex = 19
        Me.MainTabControl.Visible = False
        '
        'TabMain
        '
        Me.TabMain.Controls.Add(Me.grbTiming)
        Me.TabMain.Controls.Add(Me.grbDropPortInfo)
        Me.TabMain.Controls.Add(Me.grbSlotInfo)
        Me.TabMain.Controls.Add(Me.grbLocation)
        Me.TabMain.Controls.Add(Me.grbUnit)
        Me.TabMain.Controls.Add(Me.grbMode)
        Me.TabMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabMain.Location = New System.Drawing.Point(4, 23)
        Me.TabMain.Name = "TabMain"
        Me.TabMain.Size = New System.Drawing.Size(596, 521)
        Me.TabMain.TabIndex = 0
        Me.TabMain.Text = "Main"
        Me.TabMain.ToolTipText = "Main Unit Information"
        '
        'grbTiming
        '
        Me.grbTiming.Controls.Add(Me.TimingModeDrop)
        Me.grbTiming.Controls.Add(Me.TimingSource)
        Me.grbTiming.Controls.Add(Me.lblTimingSource)
        Me.grbTiming.Controls.Add(Me.comboTimingMode)
        Me.grbTiming.Controls.Add(Me.lblTimingMode)
        Me.grbTiming.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTiming.Location = New System.Drawing.Point(198, 358)
        Me.grbTiming.Name = "grbTiming"
        Me.grbTiming.Size = New System.Drawing.Size(154, 67)
        Me.grbTiming.TabIndex = 6
        Me.grbTiming.TabStop = False
        Me.grbTiming.Text = "Timing"
        '
        'TimingModeDrop
        '
        Me.TimingModeDrop.BackColor = System.Drawing.SystemColors.Window
        Me.TimingModeDrop.Location = New System.Drawing.Point(176, NumOfRowsT1)
        Me.TimingModeDrop.Name = "TimingModeDrop"
        Me.TimingModeDrop.Size = New System.Drawing.Size(16, m_E1Option)
        Me.TimingModeDrop.TabIndex = 546
        Me.TimingModeDrop.UseVisualStyleBackColor = False
        Me.TimingModeDrop.valrevexAllowCheckedWhenDisabled = False
        Me.TimingModeDrop.valrevexDisableBackColor = False
        Me.TimingModeDrop.valrevexDisableText = False
        Me.TimingModeDrop.valrevexDpName = "TimingModeDrop"
        Me.TimingModeDrop.valrevexGrpIndex = 1
        '
        'TimingSource
        '
        Me.TimingSource.BackColor = System.Drawing.SystemColors.Control
        Me.TimingSource.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TimingSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimingSource.ForeColor = System.Drawing.Color.Black
        Me.TimingSource.FormatToType = valrevexLabel.FormatType.None
        Me.TimingSource.Location = New System.Drawing.Point(51, 40)
        Me.TimingSource.Name = "TimingSource"
        Me.TimingSource.Size = New System.Drawing.Size(96, m_E1Option)
        Me.TimingSource.TabIndex = 109
        Me.TimingSource.Text = "-"
        Me.TimingSource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TimingSource.valrevexDisableBackColor = False
        Me.TimingSource.valrevexDisableText = False
        Me.TimingSource.valrevexDpName = "TimingSource"
        Me.TimingSource.valrevexGrpIndex = 1
        '
        'lblTimingSource
        '
        Me.lblTimingSource.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimingSource.Location = New System.Drawing.Point(6, 40)
        Me.lblTimingSource.Name = "lblTimingSource"
        Me.lblTimingSource.Size = New System.Drawing.Size(88, 19)
        Me.lblTimingSource.TabIndex = 387
        Me.lblTimingSource.Text = "Source"
        Me.lblTimingSource.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTimingSource.valrevexDpName = "TimingSource"
        Me.lblTimingSource.valrevexGrpIndex = 1
        '
        'comboTimingMode
        '
        Me.comboTimingMode.BackColor = System.Drawing.SystemColors.Window
        Me.comboTimingMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.comboTimingMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboTimingMode.ForeColor = System.Drawing.Color.Black
        Me.comboTimingMode.FormatToType = valrevexComboBox.FormatType.None
        Me.comboTimingMode.ItemHeight = AlertsGroupIndex
        Me.comboTimingMode.Location = New System.Drawing.Point(51, 18)
        Me.comboTimingMode.MaxDropDownItems = 20
        Me.comboTimingMode.Name = "comboTimingMode"
        Me.comboTimingMode.Size = New System.Drawing.Size(96, m_E1Option)
        Me.comboTimingMode.TabIndex = 543
        Me.comboTimingMode.ValuesToDiscard = Nothing
        Me.comboTimingMode.ValuesToKeep = Nothing
        Me.comboTimingMode.valrevexDisableText = False
        Me.comboTimingMode.valrevexDpAdditionalValue = Nothing
        Me.comboTimingMode.valrevexDpMax = CType(0, Long)
        Me.comboTimingMode.valrevexDpMin = CType(0, Long)
        Me.comboTimingMode.valrevexDpName = "TimingMode_TIF"
        Me.comboTimingMode.valrevexGrpIndex = 1
        '
        'lblTimingMode
        '
        Me.lblTimingMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimingMode.Location = New System.Drawing.Point(6, 20)
        Me.lblTimingMode.Name = "lblTimingMode"
        Me.lblTimingMode.Size = New System.Drawing.Size(88, 19)
        Me.lblTimingMode.TabIndex = 542
        Me.lblTimingMode.Text = "Mode"
        Me.lblTimingMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTimingMode.valrevexDpName = "TimingMode"
        Me.lblTimingMode.valrevexGrpIndex = 1
        '
        'grbDropPortInfo
        '
        Me.grbDropPortInfo.Controls.Add(Me.lblMode)
        Me.grbDropPortInfo.Controls.Add(Me.PriorityP)
        Me.grbDropPortInfo.Controls.Add(Me.PriorityQ)
        Me.grbDropPortInfo.Controls.Add(Me.PriorityR)
        Me.grbDropPortInfo.Controls.Add(Me.PriorityS)
        Me.grbDropPortInfo.Controls.Add(Me.SoyP)
        Me.grbDropPortInfo.Controls.Add(Me.SoyQ)
        Me.grbDropPortInfo.Controls.Add(Me.SoyR)
        Me.grbDropPortInfo.Controls.Add(Me.SoyS)
        Me.grbDropPortInfo.Controls.Add(Me.ForceP)
        Me.grbDropPortInfo.Controls.Add(Me.ForceQ)
        Me.grbDropPortInfo.Controls.Add(Me.ForceR)
        Me.grbDropPortInfo.Controls.Add(Me.ForceS)
        Me.grbDropPortInfo.Controls.Add(Me.lblForce)
        Me.grbDropPortInfo.Controls.Add(Me.OutputP)
        Me.grbDropPortInfo.Controls.Add(Me.StatusP)
        Me.grbDropPortInfo.Controls.Add(Me.OutputQ)
        Me.grbDropPortInfo.Controls.Add(Me.StatusQ)
        Me.grbDropPortInfo.Controls.Add(Me.OutputR)
        Me.grbDropPortInfo.Controls.Add(Me.StatusR)
        Me.grbDropPortInfo.Controls.Add(Me.OutputS)
        Me.grbDropPortInfo.Controls.Add(Me.StatusS)
        Me.grbDropPortInfo.Controls.Add(Me.lblJvtP)
        Me.grbDropPortInfo.Controls.Add(Me.lblJvtQ)
        Me.grbDropPortInfo.Controls.Add(Me.lblJvtR)
        Me.grbDropPortInfo.Controls.Add(Me.lblJvtS)
        Me.grbDropPortInfo.Controls.Add(Me.lblStatus)
        Me.grbDropPortInfo.Controls.Add(Me.lblOutput)
        Me.grbDropPortInfo.Controls.Add(Me.lblSoy)
        Me.grbDropPortInfo.Controls.Add(Me.lblPriority)
        Me.grbDropPortInfo.Controls.Add(Me.XpTestP)
        Me.grbDropPortInfo.Controls.Add(Me.XpTestQ)
        Me.grbDropPortInfo.Controls.Add(Me.XpTestR)
        Me.grbDropPortInfo.Controls.Add(Me.XpTestS)
        Me.grbDropPortInfo.Controls.Add(Me.ModeP)
        Me.grbDropPortInfo.Controls.Add(Me.ModeQ)
        Me.grbDropPortInfo.Controls.Add(Me.ModeR)
        Me.grbDropPortInfo.Controls.Add(Me.ModeS)
        Me.grbDropPortInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDropPortInfo.Location = New System.Drawing.Point(c_grbLocation_Location_X, 203)
        Me.grbDropPortInfo.Name = "grbDropPortInfo"
        Me.grbDropPortInfo.Size = New System.Drawing.Size(544, 155)
        Me.grbDropPortInfo.TabIndex = 2
        Me.grbDropPortInfo.TabStop = False
        Me.grbDropPortInfo.Text = "Drop Port Info"
        '
        'lblMode
        '
        Me.lblMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(6, NumOfRowsT1)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(88, 19)
        Me.lblMode.TabIndex = 73
        Me.lblMode.Text = "Mode"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMode.valrevexDpName = "XpMode"
        Me.lblMode.valrevexGrpIndex = 1
        '
        'PriorityP
        '
        Me.PriorityP.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityP.ForeColor = System.Drawing.Color.Black
        Me.PriorityP.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityP.ItemHeight = AlertsGroupIndex
        Me.PriorityP.Location = New System.Drawing.Point(430, 84)
        Me.PriorityP.MaxDropDownItems = 15
        Me.PriorityP.Name = "PriorityP"
        Me.PriorityP.Size = New System.Drawing.Size(104, m_E1Option)
        Me.PriorityP.TabIndex = 92
        Me.PriorityP.Text = "-"
        Me.PriorityP.ValuesToDiscard = Nothing
        Me.PriorityP.ValuesToKeep = Nothing
        Me.PriorityP.valrevexDisableText = True
        Me.PriorityP.valrevexDpAdditionalValue = Nothing
        Me.PriorityP.valrevexDpArrayIndex = 3
        Me.PriorityP.valrevexDpMax = CType(0, Long)
        Me.PriorityP.valrevexDpMin = CType(0, Long)
        Me.PriorityP.valrevexDpName = "XpPriority"
        Me.PriorityP.valrevexGrpIndex = 1
        '
        'PriorityQ
        '
        Me.PriorityQ.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityQ.ForeColor = System.Drawing.Color.Black
        Me.PriorityQ.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityQ.ItemHeight = AlertsGroupIndex
        Me.PriorityQ.Location = New System.Drawing.Point(320, 84)
        Me.PriorityQ.MaxDropDownItems = 15
        Me.PriorityQ.Name = "PriorityQ"
        Me.PriorityQ.Size = New System.Drawing.Size(104, m_E1Option)
        Me.PriorityQ.TabIndex = 91
        Me.PriorityQ.Text = "-"
        Me.PriorityQ.ValuesToDiscard = Nothing
        Me.PriorityQ.ValuesToKeep = Nothing
        Me.PriorityQ.valrevexDisableText = True
        Me.PriorityQ.valrevexDpAdditionalValue = Nothing
        Me.PriorityQ.valrevexDpArrayIndex = 2
        Me.PriorityQ.valrevexDpMax = CType(0, Long)
        Me.PriorityQ.valrevexDpMin = CType(0, Long)
        Me.PriorityQ.valrevexDpName = "XpPriority"
        Me.PriorityQ.valrevexGrpIndex = 1
        '
        'PriorityR
        '
        Me.PriorityR.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityR.ForeColor = System.Drawing.Color.Black
        Me.PriorityR.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityR.ItemHeight = AlertsGroupIndex
        Me.PriorityR.Location = New System.Drawing.Point(210, 84)
        Me.PriorityR.MaxDropDownItems = 15
        Me.PriorityR.Name = "PriorityR"
        Me.PriorityR.Size = New System.Drawing.Size(104, m_E1Option)
        Me.PriorityR.TabIndex = c_grbMode_Height_with_Evol_Mode
        Me.PriorityR.Text = "-"
        Me.PriorityR.ValuesToDiscard = Nothing
        Me.PriorityR.ValuesToKeep = Nothing
        Me.PriorityR.valrevexDisableText = True
        Me.PriorityR.valrevexDpAdditionalValue = Nothing
        Me.PriorityR.valrevexDpArrayIndex = 1
        Me.PriorityR.valrevexDpMax = CType(0, Long)
        Me.PriorityR.valrevexDpMin = CType(0, Long)
        Me.PriorityR.valrevexDpName = "XpPriority"
        Me.PriorityR.valrevexGrpIndex = 1
        '
        'PriorityS
        '
        Me.PriorityS.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityS.ForeColor = System.Drawing.Color.Black
        Me.PriorityS.FormatToType = valrevexComboBox.FormatType.None
        Me.PriorityS.ItemHeight = AlertsGroupIndex
        Me.PriorityS.Location = New System.Drawing.Point(100, 84)
        Me.PriorityS.MaxDropDownItems = 15
        Me.PriorityS.Name = "PriorityS"
        Me.PriorityS.Size = New System.Drawing.Size(104, m_E1Option)
        Me.PriorityS.TabIndex = 89
        Me.PriorityS.Text = "-"
        Me.PriorityS.ValuesToDiscard = Nothing
        Me.PriorityS.ValuesToKeep = Nothing
        Me.PriorityS.valrevexDisableText = True
        Me.PriorityS.valrevexDpAdditionalValue = Nothing
        Me.PriorityS.valrevexDpMax = CType(0, Long)
        Me.PriorityS.valrevexDpMin = CType(0, Long)
        Me.PriorityS.valrevexDpName = "XpPriority"
        Me.PriorityS.valrevexGrpIndex = 1
        '
        'SoyP
        '
        Me.SoyP.BackColor = System.Drawing.SystemColors.Control
        Me.SoyP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyP.ForeColor = System.Drawing.Color.Black
        Me.SoyP.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyP.Location = New System.Drawing.Point(430, 126)
        Me.SoyP.Name = "SoyP"
        Me.SoyP.Size = New System.Drawing.Size(104, m_E1Option)
        Me.SoyP.TabIndex = 97
        Me.SoyP.Text = "-"
        Me.SoyP.ValuesToDiscard = Nothing
        Me.SoyP.ValuesToKeep = Nothing
        Me.SoyP.valrevexDisableText = True
        Me.SoyP.valrevexDpAdditionalValue = Nothing
        Me.SoyP.valrevexDpArrayIndex = 3
        Me.SoyP.valrevexDpMax = CType(0, Long)
        Me.SoyP.valrevexDpMin = CType(0, Long)
        Me.SoyP.valrevexDpName = "XpSOY"
        Me.SoyP.valrevexGrpIndex = 1
        '
        'SoyQ
        '
        Me.SoyQ.BackColor = System.Drawing.SystemColors.Control
        Me.SoyQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyQ.ForeColor = System.Drawing.Color.Black
        Me.SoyQ.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyQ.Location = New System.Drawing.Point(320, 126)
        Me.SoyQ.Name = "SoyQ"
        Me.SoyQ.Size = New System.Drawing.Size(104, m_E1Option)
        Me.SoyQ.TabIndex = 96
        Me.SoyQ.Text = "-"
        Me.SoyQ.ValuesToDiscard = Nothing
        Me.SoyQ.ValuesToKeep = Nothing
        Me.SoyQ.valrevexDisableText = True
        Me.SoyQ.valrevexDpAdditionalValue = Nothing
        Me.SoyQ.valrevexDpArrayIndex = 2
        Me.SoyQ.valrevexDpMax = CType(0, Long)
        Me.SoyQ.valrevexDpMin = CType(0, Long)
        Me.SoyQ.valrevexDpName = "XpSOY"
        Me.SoyQ.valrevexGrpIndex = 1
        '
        'SoyR
        '
        Me.SoyR.BackColor = System.Drawing.SystemColors.Control
        Me.SoyR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyR.ForeColor = System.Drawing.Color.Black
        Me.SoyR.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyR.Location = New System.Drawing.Point(210, 126)
        Me.SoyR.Name = "SoyR"
        Me.SoyR.Size = New System.Drawing.Size(104, m_E1Option)
        Me.SoyR.TabIndex = 95
        Me.SoyR.Text = "-"
        Me.SoyR.ValuesToDiscard = Nothing
        Me.SoyR.ValuesToKeep = Nothing
        Me.SoyR.valrevexDisableText = True
        Me.SoyR.valrevexDpAdditionalValue = Nothing
        Me.SoyR.valrevexDpArrayIndex = 1
        Me.SoyR.valrevexDpMax = CType(0, Long)
        Me.SoyR.valrevexDpMin = CType(0, Long)
        Me.SoyR.valrevexDpName = "XpSOY"
        Me.SoyR.valrevexGrpIndex = 1
        '
        'SoyS
        '
        Me.SoyS.BackColor = System.Drawing.SystemColors.Control
        Me.SoyS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyS.ForeColor = System.Drawing.Color.Black
        Me.SoyS.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyS.Location = New System.Drawing.Point(100, 126)
        Me.SoyS.Name = "SoyS"
        Me.SoyS.Size = New System.Drawing.Size(104, m_E1Option)
        Me.SoyS.TabIndex = 94
        Me.SoyS.Text = "-"
        Me.SoyS.ValuesToDiscard = Nothing
        Me.SoyS.ValuesToKeep = Nothing
        Me.SoyS.valrevexDisableText = True
        Me.SoyS.valrevexDpAdditionalValue = Nothing
        Me.SoyS.valrevexDpMax = CType(0, Long)
        Me.SoyS.valrevexDpMin = CType(0, Long)
        Me.SoyS.valrevexDpName = "XpSOY"
        Me.SoyS.valrevexGrpIndex = 1
        '
        'ForceP
        '
        Me.ForceP.BackColor = System.Drawing.SystemColors.Control
        Me.ForceP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceP.ForeColor = System.Drawing.Color.Black
        Me.ForceP.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceP.ItemHeight = AlertsGroupIndex
        Me.ForceP.Location = New System.Drawing.Point(430, 105)
        Me.ForceP.MaxDropDownItems = 15
        Me.ForceP.Name = "ForceP"
        Me.ForceP.Size = New System.Drawing.Size(104, m_E1Option)
        Me.ForceP.TabIndex = 102
        Me.ForceP.Text = "-"
        Me.ForceP.ValuesToDiscard = Nothing
        Me.ForceP.ValuesToKeep = Nothing
        Me.ForceP.valrevexDisableText = True
        Me.ForceP.valrevexDpAdditionalValue = Nothing
        Me.ForceP.valrevexDpArrayIndex = 3
        Me.ForceP.valrevexDpMax = CType(0, Long)
        Me.ForceP.valrevexDpMin = CType(0, Long)
        Me.ForceP.valrevexDpName = "XpForce"
        Me.ForceP.valrevexGrpIndex = 1
        '
        'ForceQ
        '
        Me.ForceQ.BackColor = System.Drawing.SystemColors.Control
        Me.ForceQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceQ.ForeColor = System.Drawing.Color.Black
        Me.ForceQ.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceQ.ItemHeight = AlertsGroupIndex
        Me.ForceQ.Location = New System.Drawing.Point(320, 105)
        Me.ForceQ.MaxDropDownItems = 15
        Me.ForceQ.Name = "ForceQ"
        Me.ForceQ.Size = New System.Drawing.Size(104, m_E1Option)
        Me.ForceQ.TabIndex = 101
        Me.ForceQ.Text = "-"
        Me.ForceQ.ValuesToDiscard = Nothing
        Me.ForceQ.ValuesToKeep = Nothing
        Me.ForceQ.valrevexDisableText = True
        Me.ForceQ.valrevexDpAdditionalValue = Nothing
        Me.ForceQ.valrevexDpArrayIndex = 2
        Me.ForceQ.valrevexDpMax = CType(0, Long)
        Me.ForceQ.valrevexDpMin = CType(0, Long)
        Me.ForceQ.valrevexDpName = "XpForce"
        Me.ForceQ.valrevexGrpIndex = 1
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
    End Sub

#End Region

#End Region

End Class
