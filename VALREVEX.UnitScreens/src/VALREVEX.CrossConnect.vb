Option Explicit On

Imports System
Imports System.Drawing
Imports ValrevexControls

#Region "CDAX Unit Class"

Partial Public Class CDAXold
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabMain = New System.Windows.Forms.TabPage()
        Me.grbTiming = New System.Windows.Forms.GroupBox()
        Me.TimingModeDrop = New ValrevexControls.valrevexCheckBox()
        Me.TimingSource = New ValrevexControls.valrevexLabel()
        Me.lblTimingSource = New ValrevexControls.valrevexHeader()
        Me.TimingMode3 = New ValrevexControls.valrevexTextBox()
        Me.TimingMode = New ValrevexControls.valrevexComboBox()
        Me.lblTimingMode = New ValrevexControls.valrevexHeader()
        Me.grbDropPortInfo = New System.Windows.Forms.GroupBox()
        Me.ModeP = New ValrevexControls.valrevexLabel()
        Me.ModeQ = New ValrevexControls.valrevexLabel()
        Me.ModeR = New ValrevexControls.valrevexLabel()
        Me.ModeS = New ValrevexControls.valrevexLabel()
        Me.lblMode = New ValrevexControls.valrevexHeader()
        Me.PriorityP = New ValrevexControls.valrevexComboBox()
        Me.PriorityQ = New ValrevexControls.valrevexComboBox()
        Me.PriorityR = New ValrevexControls.valrevexComboBox()
        Me.PriorityS = New ValrevexControls.valrevexComboBox()
        Me.SoyP = New ValrevexControls.valrevexComboBox()
        Me.SoyQ = New ValrevexControls.valrevexComboBox()
        Me.SoyR = New ValrevexControls.valrevexComboBox()
        Me.SoyS = New ValrevexControls.valrevexComboBox()
        Me.ForceP = New ValrevexControls.valrevexComboBox()
        Me.ForceQ = New ValrevexControls.valrevexComboBox()
        Me.ForceR = New ValrevexControls.valrevexComboBox()
        Me.ForceS = New ValrevexControls.valrevexComboBox()
        Me.lblForce = New ValrevexControls.valrevexHeader()
        Me.OutputP = New ValrevexControls.valrevexLabel()
        Me.StatusP = New ValrevexControls.valrevexLabel()
        Me.OutputQ = New ValrevexControls.valrevexLabel()
        Me.StatusQ = New ValrevexControls.valrevexLabel()
        Me.OutputR = New ValrevexControls.valrevexLabel()
        Me.StatusR = New ValrevexControls.valrevexLabel()
        Me.OutputS = New ValrevexControls.valrevexLabel()
        Me.StatusS = New ValrevexControls.valrevexLabel()
        Me.lblJvtP = New System.Windows.Forms.Label()
        Me.lblJvtQ = New System.Windows.Forms.Label()
        Me.lblJvtR = New System.Windows.Forms.Label()
        Me.lblJvtS = New System.Windows.Forms.Label()
        Me.lblStatus = New ValrevexControls.valrevexHeader()
        Me.lblOutput = New ValrevexControls.valrevexHeader()
        Me.lblSoy = New ValrevexControls.valrevexHeader()
        Me.lblPriority = New ValrevexControls.valrevexHeader()
        Me.grbSlotInfo = New System.Windows.Forms.GroupBox()
        Me.ClearXConnect = New ValrevexControls.valrevexCheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BerThreshold3 = New ValrevexControls.valrevexComboBox()
        Me.BerThreshold4 = New ValrevexControls.valrevexComboBox()
        Me.BerThreshold5 = New ValrevexControls.valrevexComboBox()
        Me.BerThreshold6 = New ValrevexControls.valrevexComboBox()
        Me.BerThreshold7 = New ValrevexControls.valrevexComboBox()
        Me.BerThreshold2 = New ValrevexControls.valrevexComboBox()
        Me.BerThreshold1 = New ValrevexControls.valrevexComboBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.XmtTestByte3 = New ValrevexControls.valrevexComboBox()
        Me.XmtTestByte4 = New ValrevexControls.valrevexComboBox()
        Me.XmtTestByte5 = New ValrevexControls.valrevexComboBox()
        Me.XmtTestByte6 = New ValrevexControls.valrevexComboBox()
        Me.XmtTestByte7 = New ValrevexControls.valrevexComboBox()
        Me.XmtTestByte2 = New ValrevexControls.valrevexComboBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.XmtTestByte1 = New ValrevexControls.valrevexComboBox()
        Me.RcvTestByte7 = New ValrevexControls.valrevexLabel()
        Me.RcvTestByte6 = New ValrevexControls.valrevexLabel()
        Me.RcvTestByte5 = New ValrevexControls.valrevexLabel()
        Me.RcvTestByte4 = New ValrevexControls.valrevexLabel()
        Me.RcvTestByte3 = New ValrevexControls.valrevexLabel()
        Me.RcvTestByte2 = New ValrevexControls.valrevexLabel()
        Me.RcvTestByte1 = New ValrevexControls.valrevexLabel()
        Me.FarBerCount7 = New ValrevexControls.valrevexLabel()
        Me.FarBerCount6 = New ValrevexControls.valrevexLabel()
        Me.FarBerCount5 = New ValrevexControls.valrevexLabel()
        Me.FarBerCount4 = New ValrevexControls.valrevexLabel()
        Me.FarBerCount3 = New ValrevexControls.valrevexLabel()
        Me.FarBerCount2 = New ValrevexControls.valrevexLabel()
        Me.FarBerCount1 = New ValrevexControls.valrevexLabel()
        Me.FarCvCount7 = New ValrevexControls.valrevexLabel()
        Me.FarCvCount6 = New ValrevexControls.valrevexLabel()
        Me.FarCvCount5 = New ValrevexControls.valrevexLabel()
        Me.FarCvCount4 = New ValrevexControls.valrevexLabel()
        Me.FarCvCount3 = New ValrevexControls.valrevexLabel()
        Me.FarCvCount2 = New ValrevexControls.valrevexLabel()
        Me.FarCvCount1 = New ValrevexControls.valrevexLabel()
        Me.BerCount7 = New ValrevexControls.valrevexLabel()
        Me.BerCount6 = New ValrevexControls.valrevexLabel()
        Me.BerCount5 = New ValrevexControls.valrevexLabel()
        Me.BerCount4 = New ValrevexControls.valrevexLabel()
        Me.BerCount3 = New ValrevexControls.valrevexLabel()
        Me.BerCount2 = New ValrevexControls.valrevexLabel()
        Me.BerCount1 = New ValrevexControls.valrevexLabel()
        Me.CvCount7 = New ValrevexControls.valrevexLabel()
        Me.CvCount6 = New ValrevexControls.valrevexLabel()
        Me.CvCount5 = New ValrevexControls.valrevexLabel()
        Me.CvCount4 = New ValrevexControls.valrevexLabel()
        Me.CvCount3 = New ValrevexControls.valrevexLabel()
        Me.CvCount2 = New ValrevexControls.valrevexLabel()
        Me.CvCount1 = New ValrevexControls.valrevexLabel()
        Me.SlotStatus7 = New ValrevexControls.valrevexLabel()
        Me.SlotStatus6 = New ValrevexControls.valrevexLabel()
        Me.SlotStatus5 = New ValrevexControls.valrevexLabel()
        Me.SlotStatus4 = New ValrevexControls.valrevexLabel()
        Me.SlotStatus3 = New ValrevexControls.valrevexLabel()
        Me.SlotStatus2 = New ValrevexControls.valrevexLabel()
        Me.SlotStatus1 = New ValrevexControls.valrevexLabel()
        Me.JvtVt7 = New ValrevexControls.valrevexLabel()
        Me.JvtVt6 = New ValrevexControls.valrevexLabel()
        Me.JvtVt5 = New ValrevexControls.valrevexLabel()
        Me.JvtVt4 = New ValrevexControls.valrevexLabel()
        Me.JvtVt3 = New ValrevexControls.valrevexLabel()
        Me.JvtVt2 = New ValrevexControls.valrevexLabel()
        Me.JvtVt1 = New ValrevexControls.valrevexLabel()
        Me.SlotAssigned7 = New ValrevexControls.valrevexCheckBox()
        Me.SlotAssigned6 = New ValrevexControls.valrevexCheckBox()
        Me.SlotAssigned5 = New ValrevexControls.valrevexCheckBox()
        Me.SlotAssigned4 = New ValrevexControls.valrevexCheckBox()
        Me.SlotAssigned3 = New ValrevexControls.valrevexCheckBox()
        Me.SlotAssigned2 = New ValrevexControls.valrevexCheckBox()
        Me.SlotAssigned1 = New ValrevexControls.valrevexCheckBox()
        Me.lblSlot7 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lblSlot5 = New System.Windows.Forms.Label()
        Me.lblSlot4 = New System.Windows.Forms.Label()
        Me.lblSlot3 = New System.Windows.Forms.Label()
        Me.lblSlot2 = New System.Windows.Forms.Label()
        Me.lblSlot1 = New System.Windows.Forms.Label()
        Me.lblFarCvCount = New ValrevexControls.valrevexHeader()
        Me.lblBerCount = New ValrevexControls.valrevexHeader()
        Me.lblCvCount = New ValrevexControls.valrevexHeader()
        Me.lblXmtTestByte = New ValrevexControls.valrevexHeader()
        Me.lblRcvTestByte = New ValrevexControls.valrevexHeader()
        Me.lblFarBerCount = New ValrevexControls.valrevexHeader()
        Me.lblSlotVt = New ValrevexControls.valrevexHeader()
        Me.lblSlotAssigned = New ValrevexControls.valrevexHeader()
        Me.lblBerThreshold = New ValrevexControls.valrevexHeader()
        Me.CvCntClrAll = New ValrevexControls.valrevexCheckBox()
        Me.FarCvCntClrAll = New ValrevexControls.valrevexCheckBox()
        Me.lblSlotStatus = New ValrevexControls.valrevexHeader()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.Slot = New ValrevexControls.valrevexSpinBoxInt()
        Me.Shelf = New ValrevexControls.valrevexSpinBoxInt()
        Me.Rack = New ValrevexControls.valrevexSpinBoxInt()
        Me.lblSlot = New ValrevexControls.valrevexHeader()
        Me.lblShelf = New ValrevexControls.valrevexHeader()
        Me.lblRack = New ValrevexControls.valrevexHeader()
        Me.grbUnit = New System.Windows.Forms.GroupBox()
        Me.VCXOVoltage = New ValrevexControls.valrevexLabel()
        Me.lblVCXOVoltage = New ValrevexControls.valrevexHeader()
        Me.Temperature = New ValrevexControls.valrevexLabel()
        Me.UnitStatus = New ValrevexControls.valrevexLabel()
        Me.Paddleboard = New ValrevexControls.valrevexLabel()
        Me.lblPaddleboard = New ValrevexControls.valrevexHeader()
        Me.lblTemperature = New ValrevexControls.valrevexHeader()
        Me.lblUnitStatus = New ValrevexControls.valrevexHeader()
        Me.grbMode = New System.Windows.Forms.GroupBox()
        Me.OpModeAwake = New ValrevexControls.valrevexComboBox()
        Me.UnitMode = New ValrevexControls.valrevexLabel()
        Me.lblUnitMode = New ValrevexControls.valrevexHeader()
        Me.OpModeSleep = New ValrevexControls.valrevexComboBox()
        Me.lblOpMode = New ValrevexControls.valrevexHeader()
        Me.TabCrossConnect = New System.Windows.Forms.TabPage()
        Me.grbCrossConnect = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ColumnChNums = New EnumColumn()
        Me.PortPColumn = New ValrevexControls.valrevexCrossConnectOld()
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
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.SetToPRBS = New System.Windows.Forms.MenuItem()
        Me.SetAllToPRBS = New System.Windows.Forms.MenuItem()
        Me.ResetAllPRBS = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.ClearTable = New System.Windows.Forms.MenuItem()
        Me.PortQColumn = New ValrevexControls.valrevexCrossConnectOld()
        Me.PortRColumn = New ValrevexControls.valrevexCrossConnectOld()
        Me.PortSColumn = New ValrevexControls.valrevexCrossConnectOld()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabChannels = New System.Windows.Forms.TabPage()
        Me.grbChans = New System.Windows.Forms.GroupBox()
        Me.DS0ChannelsS = New ValrevexControls.valrevexChTblCdax()
        Me.DS0ChannelsP = New ValrevexControls.valrevexChTblCdax()
        Me.DS0ChannelsQ = New ValrevexControls.valrevexChTblCdax()
        Me.DS0ChannelsR = New ValrevexControls.valrevexChTblCdax()
        Me.grbPortSelection = New System.Windows.Forms.GroupBox()
        Me.JvtPortP = New System.Windows.Forms.RadioButton()
        Me.JvtPortQ = New System.Windows.Forms.RadioButton()
        Me.JvtPortR = New System.Windows.Forms.RadioButton()
        Me.JvtPortS = New System.Windows.Forms.RadioButton()
        Me.TabT1 = New System.Windows.Forms.TabPage()
        Me.grbT1Setup = New System.Windows.Forms.GroupBox()
        Me.FramingUS = New System.Windows.Forms.Label()
        Me.FramingS = New ValrevexControls.valrevexComboBox()
        Me.FramingUP = New System.Windows.Forms.Label()
        Me.FramingUQ = New System.Windows.Forms.Label()
        Me.FramingUR = New System.Windows.Forms.Label()
        Me.PdhTimingS = New ValrevexControls.valrevexComboBox()
        Me.PdhTimingQ = New ValrevexControls.valrevexComboBox()
        Me.PdhTimingR = New ValrevexControls.valrevexComboBox()
        Me.PdhTimingP = New ValrevexControls.valrevexComboBox()
        Me.lblPdhTiming = New ValrevexControls.valrevexHeader()
        Me.LBOS = New ValrevexControls.valrevexComboBox()
        Me.LBOQ = New ValrevexControls.valrevexComboBox()
        Me.LBOR = New ValrevexControls.valrevexComboBox()
        Me.LBOP = New ValrevexControls.valrevexComboBox()
        Me.LineCodeS = New ValrevexControls.valrevexComboBox()
        Me.LineCodeQ = New ValrevexControls.valrevexComboBox()
        Me.LineCodeR = New ValrevexControls.valrevexComboBox()
        Me.LineCodeP = New ValrevexControls.valrevexComboBox()
        Me.lblLineCode = New ValrevexControls.valrevexHeader()
        Me.lblLBO = New ValrevexControls.valrevexHeader()
        Me.FramingQ = New ValrevexControls.valrevexComboBox()
        Me.FramingR = New ValrevexControls.valrevexComboBox()
        Me.FramingP = New ValrevexControls.valrevexComboBox()
        Me.lblT1P = New System.Windows.Forms.Label()
        Me.lblT1Q = New System.Windows.Forms.Label()
        Me.lblT1R = New System.Windows.Forms.Label()
        Me.lblFraming = New ValrevexControls.valrevexHeader()
        Me.lblT1S = New System.Windows.Forms.Label()
        Me.grbT1Test = New System.Windows.Forms.GroupBox()
        Me.InsertErrorP = New ValrevexControls.valrevexCheckBox()
        Me.InsertErrorQ = New ValrevexControls.valrevexCheckBox()
        Me.InsertErrorR = New ValrevexControls.valrevexCheckBox()
        Me.InsertErrorS = New ValrevexControls.valrevexCheckBox()
        Me.PRBSTestS = New ValrevexControls.valrevexComboBox()
        Me.ForceAisS = New ValrevexControls.valrevexComboBox()
        Me.LoopbackS = New ValrevexControls.valrevexComboBox()
        Me.PRBSCountP = New ValrevexControls.valrevexLabel()
        Me.PRBSCountQ = New ValrevexControls.valrevexLabel()
        Me.PRBSCountR = New ValrevexControls.valrevexLabel()
        Me.PRBSCountS = New ValrevexControls.valrevexLabel()
        Me.lblPRBSCount = New ValrevexControls.valrevexHeader()
        Me.PRBSTestP = New ValrevexControls.valrevexComboBox()
        Me.PRBSTestQ = New ValrevexControls.valrevexComboBox()
        Me.PRBSTestR = New ValrevexControls.valrevexComboBox()
        Me.lblPRBSTest = New ValrevexControls.valrevexHeader()
        Me.PRBSPatternS = New ValrevexControls.valrevexComboBox()
        Me.PRBSPatternP = New ValrevexControls.valrevexComboBox()
        Me.PRBSPatternQ = New ValrevexControls.valrevexComboBox()
        Me.PRBSPatternR = New ValrevexControls.valrevexComboBox()
        Me.lblPRBSPattern = New ValrevexControls.valrevexHeader()
        Me.ForceAisP = New ValrevexControls.valrevexComboBox()
        Me.ForceAisQ = New ValrevexControls.valrevexComboBox()
        Me.ForceAisR = New ValrevexControls.valrevexComboBox()
        Me.LoopbackP = New ValrevexControls.valrevexComboBox()
        Me.LoopbackQ = New ValrevexControls.valrevexComboBox()
        Me.LoopbackR = New ValrevexControls.valrevexComboBox()
        Me.lblLoopback = New ValrevexControls.valrevexHeader()
        Me.lblForceAis = New ValrevexControls.valrevexHeader()
        Me.grbT1Monitor = New System.Windows.Forms.GroupBox()
        Me.CrcP = New ValrevexControls.valrevexLabel()
        Me.CrcQ = New ValrevexControls.valrevexLabel()
        Me.CrcR = New ValrevexControls.valrevexLabel()
        Me.CrcS = New ValrevexControls.valrevexLabel()
        Me.FasP = New ValrevexControls.valrevexLabel()
        Me.FasQ = New ValrevexControls.valrevexLabel()
        Me.FasR = New ValrevexControls.valrevexLabel()
        Me.FasS = New ValrevexControls.valrevexLabel()
        Me.ExzP = New ValrevexControls.valrevexLabel()
        Me.ExzQ = New ValrevexControls.valrevexLabel()
        Me.ExzR = New ValrevexControls.valrevexLabel()
        Me.ExzS = New ValrevexControls.valrevexLabel()
        Me.ClearCounts = New ValrevexControls.valrevexCheckBox()
        Me.BpvP = New ValrevexControls.valrevexLabel()
        Me.BpvQ = New ValrevexControls.valrevexLabel()
        Me.BpvR = New ValrevexControls.valrevexLabel()
        Me.BpvS = New ValrevexControls.valrevexLabel()
        Me.T1StatusP = New ValrevexControls.valrevexLabel()
        Me.T1StatusQ = New ValrevexControls.valrevexLabel()
        Me.T1StatusR = New ValrevexControls.valrevexLabel()
        Me.T1StatusS = New ValrevexControls.valrevexLabel()
        Me.AlertEnableS = New ValrevexControls.valrevexComboBox()
        Me.AlertEnableP = New ValrevexControls.valrevexComboBox()
        Me.AlertEnableQ = New ValrevexControls.valrevexComboBox()
        Me.AlertEnableR = New ValrevexControls.valrevexComboBox()
        Me.lblCrc = New ValrevexControls.valrevexHeader()
        Me.lblFas = New ValrevexControls.valrevexHeader()
        Me.lblExz = New ValrevexControls.valrevexHeader()
        Me.lblAlertEnable = New ValrevexControls.valrevexHeader()
        Me.lblT1Status = New ValrevexControls.valrevexHeader()
        Me.lblBpv = New ValrevexControls.valrevexHeader()
        Me.TabTieInfo = New System.Windows.Forms.TabPage()
        Me.lblNoTie = New System.Windows.Forms.Label()
        Me.grbTie = New System.Windows.Forms.GroupBox()
        Me.FarJifPortP = New ValrevexControls.valrevexLabel()
        Me.FarJifPortQ = New ValrevexControls.valrevexLabel()
        Me.FarJifPortR = New ValrevexControls.valrevexLabel()
        Me.lblFarJifPort = New ValrevexControls.valrevexHeader()
        Me.FarJifPortS = New ValrevexControls.valrevexLabel()
        Me.FarVtP = New ValrevexControls.valrevexLabel()
        Me.FarVtQ = New ValrevexControls.valrevexLabel()
        Me.FarVtR = New ValrevexControls.valrevexLabel()
        Me.lblFarVT = New ValrevexControls.valrevexHeader()
        Me.FarVtS = New ValrevexControls.valrevexLabel()
        Me.FarSpeP = New ValrevexControls.valrevexLabel()
        Me.FarSpeQ = New ValrevexControls.valrevexLabel()
        Me.FarSpeR = New ValrevexControls.valrevexLabel()
        Me.lblFarSpe = New ValrevexControls.valrevexHeader()
        Me.FarSpeS = New ValrevexControls.valrevexLabel()
        Me.TieCableP = New ValrevexControls.valrevexLabel()
        Me.TieCableQ = New ValrevexControls.valrevexLabel()
        Me.TieCableR = New ValrevexControls.valrevexLabel()
        Me.TieCableS = New ValrevexControls.valrevexLabel()
        Me.lblTieCable = New ValrevexControls.valrevexHeader()
        Me.FarJvtP = New ValrevexControls.valrevexLabel()
        Me.FarJvtQ = New ValrevexControls.valrevexLabel()
        Me.FarJvtR = New ValrevexControls.valrevexLabel()
        Me.lblFarJvt = New ValrevexControls.valrevexHeader()
        Me.FarJvtS = New ValrevexControls.valrevexLabel()
        Me.TieNodeP = New ValrevexControls.valrevexLabel()
        Me.TieNodeQ = New ValrevexControls.valrevexLabel()
        Me.TieNodeR = New ValrevexControls.valrevexLabel()
        Me.lblFarNode = New ValrevexControls.valrevexHeader()
        Me.TieNodeS = New ValrevexControls.valrevexLabel()
        Me.TieRingP = New ValrevexControls.valrevexLabel()
        Me.TieRingQ = New ValrevexControls.valrevexLabel()
        Me.TieRingR = New ValrevexControls.valrevexLabel()
        Me.lblFarRing = New ValrevexControls.valrevexHeader()
        Me.TieRingS = New ValrevexControls.valrevexLabel()
        Me.lblTieP = New System.Windows.Forms.Label()
        Me.lblTieQ = New System.Windows.Forms.Label()
        Me.lblTieR = New System.Windows.Forms.Label()
        Me.lblTieS = New System.Windows.Forms.Label()
        Me.TabJvtData = New System.Windows.Forms.TabPage()
        Me.grbSlotFrameData = New System.Windows.Forms.GroupBox()
        Me.jvtDataTable = New ValrevexControls.valrevexJvtData()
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
        Me.TabTieInfo.SuspendLayout()
        Me.grbTie.SuspendLayout()
        Me.TabJvtData.SuspendLayout()
        Me.grbSlotFrameData.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbSlotSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(602, 21)
        Me.lblUnitName.Text = "CDAX 86486-01"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 542)
        Me.lblHelp.Size = New System.Drawing.Size(602, 64)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabMain)
        Me.MainTabControl.Controls.Add(Me.TabCrossConnect)
        Me.MainTabControl.Controls.Add(Me.TabChannels)
        Me.MainTabControl.Controls.Add(Me.TabT1)
        Me.MainTabControl.Controls.Add(Me.TabTieInfo)
        Me.MainTabControl.Controls.Add(Me.TabJvtData)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 21)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(602, 606)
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
        Me.TabMain.Size = New System.Drawing.Size(594, 453)
        Me.TabMain.TabIndex = 0
        Me.TabMain.Text = "Main"
        Me.TabMain.ToolTipText = "Main Unit Information"
        '
        'grbTiming
        '
        Me.grbTiming.Controls.Add(Me.TimingModeDrop)
        Me.grbTiming.Controls.Add(Me.TimingSource)
        Me.grbTiming.Controls.Add(Me.lblTimingSource)
        Me.grbTiming.Controls.Add(Me.TimingMode3)
        Me.grbTiming.Controls.Add(Me.TimingMode)
        Me.grbTiming.Controls.Add(Me.lblTimingMode)
        Me.grbTiming.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTiming.Location = New System.Drawing.Point(192, 344)
        Me.grbTiming.Name = "grbTiming"
        Me.grbTiming.Size = New System.Drawing.Size(154, 59)
        Me.grbTiming.TabIndex = 6
        Me.grbTiming.TabStop = False
        Me.grbTiming.Text = "Timing"
        '
        'TimingModeDrop
        '
        Me.TimingModeDrop.BackColor = System.Drawing.SystemColors.Window
        Me.TimingModeDrop.Location = New System.Drawing.Point(176, 14)
        Me.TimingModeDrop.Name = "TimingModeDrop"
        Me.TimingModeDrop.Size = New System.Drawing.Size(16, 21)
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
        Me.TimingSource.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.TimingSource.Location = New System.Drawing.Point(51, 35)
        Me.TimingSource.Name = "TimingSource"
        Me.TimingSource.Size = New System.Drawing.Size(96, 21)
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
        Me.lblTimingSource.Location = New System.Drawing.Point(6, 35)
        Me.lblTimingSource.Name = "lblTimingSource"
        Me.lblTimingSource.Size = New System.Drawing.Size(88, 19)
        Me.lblTimingSource.TabIndex = 387
        Me.lblTimingSource.Text = "Source"
        Me.lblTimingSource.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTimingSource.valrevexDpName = "TimingSource"
        Me.lblTimingSource.valrevexGrpIndex = 1
        '
        'TimingMode3
        '
        Me.TimingMode3.BackColor = System.Drawing.SystemColors.Window
        Me.TimingMode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimingMode3.ForeColor = System.Drawing.Color.Black
        Me.TimingMode3.Location = New System.Drawing.Point(51, 15)
        Me.TimingMode3.MaxLength = 15
        Me.TimingMode3.Name = "TimingMode3"
        Me.TimingMode3.Size = New System.Drawing.Size(96, 21)
        Me.TimingMode3.TabIndex = 545
        Me.TimingMode3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TimingMode3.valrevexDisableText = False
        Me.TimingMode3.valrevexDpName = "TimingModeText"
        Me.TimingMode3.valrevexGrpIndex = 1
        '
        'TimingMode
        '
        Me.TimingMode.BackColor = System.Drawing.SystemColors.Window
        Me.TimingMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimingMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimingMode.ForeColor = System.Drawing.Color.Black
        Me.TimingMode.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.TimingMode.ItemHeight = 13
        Me.TimingMode.Location = New System.Drawing.Point(51, 15)
        Me.TimingMode.MaxDropDownItems = 20
        Me.TimingMode.Name = "TimingMode"
        Me.TimingMode.Size = New System.Drawing.Size(96, 21)
        Me.TimingMode.TabIndex = 543
        Me.TimingMode.ValuesToDiscard = Nothing
        Me.TimingMode.ValuesToKeep = Nothing
        Me.TimingMode.valrevexDisableText = False
        Me.TimingMode.valrevexDpAdditionalValue = Nothing
        Me.TimingMode.valrevexDpMax = 0
        Me.TimingMode.valrevexDpMin = 0
        Me.TimingMode.valrevexDpName = "TimingMode"
        Me.TimingMode.valrevexGrpIndex = 1
        '
        'lblTimingMode
        '
        Me.lblTimingMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimingMode.Location = New System.Drawing.Point(6, 15)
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
        Me.grbDropPortInfo.Controls.Add(Me.ModeP)
        Me.grbDropPortInfo.Controls.Add(Me.ModeQ)
        Me.grbDropPortInfo.Controls.Add(Me.ModeR)
        Me.grbDropPortInfo.Controls.Add(Me.ModeS)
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
        Me.grbDropPortInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDropPortInfo.Location = New System.Drawing.Point(8, 200)
        Me.grbDropPortInfo.Name = "grbDropPortInfo"
        Me.grbDropPortInfo.Size = New System.Drawing.Size(544, 143)
        Me.grbDropPortInfo.TabIndex = 2
        Me.grbDropPortInfo.TabStop = False
        Me.grbDropPortInfo.Text = "Drop Port Info"
        '
        'ModeP
        '
        Me.ModeP.BackColor = System.Drawing.SystemColors.Control
        Me.ModeP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ModeP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeP.ForeColor = System.Drawing.Color.Black
        Me.ModeP.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ModeP.Location = New System.Drawing.Point(430, 22)
        Me.ModeP.Name = "ModeP"
        Me.ModeP.Size = New System.Drawing.Size(104, 18)
        Me.ModeP.TabIndex = 77
        Me.ModeP.Text = "-"
        Me.ModeP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ModeP.valrevexDisableBackColor = False
        Me.ModeP.valrevexDisableText = False
        Me.ModeP.valrevexDpArrayIndex = 3
        Me.ModeP.valrevexDpName = "XpMode"
        Me.ModeP.valrevexGrpIndex = 1
        '
        'ModeQ
        '
        Me.ModeQ.BackColor = System.Drawing.SystemColors.Control
        Me.ModeQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ModeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeQ.ForeColor = System.Drawing.Color.Black
        Me.ModeQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ModeQ.Location = New System.Drawing.Point(320, 22)
        Me.ModeQ.Name = "ModeQ"
        Me.ModeQ.Size = New System.Drawing.Size(104, 18)
        Me.ModeQ.TabIndex = 76
        Me.ModeQ.Text = "-"
        Me.ModeQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ModeQ.valrevexDisableBackColor = False
        Me.ModeQ.valrevexDisableText = False
        Me.ModeQ.valrevexDpArrayIndex = 2
        Me.ModeQ.valrevexDpName = "XpMode"
        Me.ModeQ.valrevexGrpIndex = 1
        '
        'ModeR
        '
        Me.ModeR.BackColor = System.Drawing.SystemColors.Control
        Me.ModeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ModeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeR.ForeColor = System.Drawing.Color.Black
        Me.ModeR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ModeR.Location = New System.Drawing.Point(210, 22)
        Me.ModeR.Name = "ModeR"
        Me.ModeR.Size = New System.Drawing.Size(104, 18)
        Me.ModeR.TabIndex = 75
        Me.ModeR.Text = "-"
        Me.ModeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ModeR.valrevexDisableBackColor = False
        Me.ModeR.valrevexDisableText = False
        Me.ModeR.valrevexDpArrayIndex = 1
        Me.ModeR.valrevexDpName = "XpMode"
        Me.ModeR.valrevexGrpIndex = 1
        '
        'ModeS
        '
        Me.ModeS.BackColor = System.Drawing.SystemColors.Control
        Me.ModeS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ModeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeS.ForeColor = System.Drawing.Color.Black
        Me.ModeS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.ModeS.Location = New System.Drawing.Point(100, 22)
        Me.ModeS.Name = "ModeS"
        Me.ModeS.Size = New System.Drawing.Size(104, 18)
        Me.ModeS.TabIndex = 74
        Me.ModeS.Text = "-"
        Me.ModeS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ModeS.valrevexDisableBackColor = False
        Me.ModeS.valrevexDisableText = False
        Me.ModeS.valrevexDpName = "XpMode"
        Me.ModeS.valrevexGrpIndex = 1
        '
        'lblMode
        '
        Me.lblMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(6, 22)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(88, 18)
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
        Me.PriorityP.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PriorityP.ItemHeight = 13
        Me.PriorityP.Location = New System.Drawing.Point(430, 76)
        Me.PriorityP.MaxDropDownItems = 15
        Me.PriorityP.Name = "PriorityP"
        Me.PriorityP.Size = New System.Drawing.Size(104, 21)
        Me.PriorityP.TabIndex = 92
        Me.PriorityP.Text = "-"
        Me.PriorityP.ValuesToDiscard = Nothing
        Me.PriorityP.ValuesToKeep = Nothing
        Me.PriorityP.valrevexDisableText = True
        Me.PriorityP.valrevexDpAdditionalValue = Nothing
        Me.PriorityP.valrevexDpArrayIndex = 3
        Me.PriorityP.valrevexDpMax = 0
        Me.PriorityP.valrevexDpMin = 0
        Me.PriorityP.valrevexDpName = "XpPriority"
        Me.PriorityP.valrevexGrpIndex = 1
        '
        'PriorityQ
        '
        Me.PriorityQ.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityQ.ForeColor = System.Drawing.Color.Black
        Me.PriorityQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PriorityQ.ItemHeight = 13
        Me.PriorityQ.Location = New System.Drawing.Point(320, 76)
        Me.PriorityQ.MaxDropDownItems = 15
        Me.PriorityQ.Name = "PriorityQ"
        Me.PriorityQ.Size = New System.Drawing.Size(104, 21)
        Me.PriorityQ.TabIndex = 91
        Me.PriorityQ.Text = "-"
        Me.PriorityQ.ValuesToDiscard = Nothing
        Me.PriorityQ.ValuesToKeep = Nothing
        Me.PriorityQ.valrevexDisableText = True
        Me.PriorityQ.valrevexDpAdditionalValue = Nothing
        Me.PriorityQ.valrevexDpArrayIndex = 2
        Me.PriorityQ.valrevexDpMax = 0
        Me.PriorityQ.valrevexDpMin = 0
        Me.PriorityQ.valrevexDpName = "XpPriority"
        Me.PriorityQ.valrevexGrpIndex = 1
        '
        'PriorityR
        '
        Me.PriorityR.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityR.ForeColor = System.Drawing.Color.Black
        Me.PriorityR.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PriorityR.ItemHeight = 13
        Me.PriorityR.Location = New System.Drawing.Point(210, 76)
        Me.PriorityR.MaxDropDownItems = 15
        Me.PriorityR.Name = "PriorityR"
        Me.PriorityR.Size = New System.Drawing.Size(104, 21)
        Me.PriorityR.TabIndex = 90
        Me.PriorityR.Text = "-"
        Me.PriorityR.ValuesToDiscard = Nothing
        Me.PriorityR.ValuesToKeep = Nothing
        Me.PriorityR.valrevexDisableText = True
        Me.PriorityR.valrevexDpAdditionalValue = Nothing
        Me.PriorityR.valrevexDpArrayIndex = 1
        Me.PriorityR.valrevexDpMax = 0
        Me.PriorityR.valrevexDpMin = 0
        Me.PriorityR.valrevexDpName = "XpPriority"
        Me.PriorityR.valrevexGrpIndex = 1
        '
        'PriorityS
        '
        Me.PriorityS.BackColor = System.Drawing.SystemColors.Control
        Me.PriorityS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityS.ForeColor = System.Drawing.Color.Black
        Me.PriorityS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PriorityS.ItemHeight = 13
        Me.PriorityS.Location = New System.Drawing.Point(100, 76)
        Me.PriorityS.MaxDropDownItems = 15
        Me.PriorityS.Name = "PriorityS"
        Me.PriorityS.Size = New System.Drawing.Size(104, 21)
        Me.PriorityS.TabIndex = 89
        Me.PriorityS.Text = "-"
        Me.PriorityS.ValuesToDiscard = Nothing
        Me.PriorityS.ValuesToKeep = Nothing
        Me.PriorityS.valrevexDisableText = True
        Me.PriorityS.valrevexDpAdditionalValue = Nothing
        Me.PriorityS.valrevexDpMax = 0
        Me.PriorityS.valrevexDpMin = 0
        Me.PriorityS.valrevexDpName = "XpPriority"
        Me.PriorityS.valrevexGrpIndex = 1
        '
        'SoyP
        '
        Me.SoyP.BackColor = System.Drawing.SystemColors.Control
        Me.SoyP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyP.ForeColor = System.Drawing.Color.Black
        Me.SoyP.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SoyP.Location = New System.Drawing.Point(430, 118)
        Me.SoyP.Name = "SoyP"
        Me.SoyP.Size = New System.Drawing.Size(104, 21)
        Me.SoyP.TabIndex = 97
        Me.SoyP.Text = "-"
        Me.SoyP.ValuesToDiscard = Nothing
        Me.SoyP.ValuesToKeep = Nothing
        Me.SoyP.valrevexDisableText = True
        Me.SoyP.valrevexDpAdditionalValue = Nothing
        Me.SoyP.valrevexDpArrayIndex = 3
        Me.SoyP.valrevexDpMax = 0
        Me.SoyP.valrevexDpMin = 0
        Me.SoyP.valrevexDpName = "XpSOY"
        Me.SoyP.valrevexGrpIndex = 1
        '
        'SoyQ
        '
        Me.SoyQ.BackColor = System.Drawing.SystemColors.Control
        Me.SoyQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyQ.ForeColor = System.Drawing.Color.Black
        Me.SoyQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SoyQ.Location = New System.Drawing.Point(320, 118)
        Me.SoyQ.Name = "SoyQ"
        Me.SoyQ.Size = New System.Drawing.Size(104, 21)
        Me.SoyQ.TabIndex = 96
        Me.SoyQ.Text = "-"
        Me.SoyQ.ValuesToDiscard = Nothing
        Me.SoyQ.ValuesToKeep = Nothing
        Me.SoyQ.valrevexDisableText = True
        Me.SoyQ.valrevexDpAdditionalValue = Nothing
        Me.SoyQ.valrevexDpArrayIndex = 2
        Me.SoyQ.valrevexDpMax = 0
        Me.SoyQ.valrevexDpMin = 0
        Me.SoyQ.valrevexDpName = "XpSOY"
        Me.SoyQ.valrevexGrpIndex = 1
        '
        'SoyR
        '
        Me.SoyR.BackColor = System.Drawing.SystemColors.Control
        Me.SoyR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyR.ForeColor = System.Drawing.Color.Black
        Me.SoyR.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SoyR.Location = New System.Drawing.Point(210, 118)
        Me.SoyR.Name = "SoyR"
        Me.SoyR.Size = New System.Drawing.Size(104, 21)
        Me.SoyR.TabIndex = 95
        Me.SoyR.Text = "-"
        Me.SoyR.ValuesToDiscard = Nothing
        Me.SoyR.ValuesToKeep = Nothing
        Me.SoyR.valrevexDisableText = True
        Me.SoyR.valrevexDpAdditionalValue = Nothing
        Me.SoyR.valrevexDpArrayIndex = 1
        Me.SoyR.valrevexDpMax = 0
        Me.SoyR.valrevexDpMin = 0
        Me.SoyR.valrevexDpName = "XpSOY"
        Me.SoyR.valrevexGrpIndex = 1
        '
        'SoyS
        '
        Me.SoyS.BackColor = System.Drawing.SystemColors.Control
        Me.SoyS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyS.ForeColor = System.Drawing.Color.Black
        Me.SoyS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SoyS.Location = New System.Drawing.Point(100, 118)
        Me.SoyS.Name = "SoyS"
        Me.SoyS.Size = New System.Drawing.Size(104, 21)
        Me.SoyS.TabIndex = 94
        Me.SoyS.Text = "-"
        Me.SoyS.ValuesToDiscard = Nothing
        Me.SoyS.ValuesToKeep = Nothing
        Me.SoyS.valrevexDisableText = True
        Me.SoyS.valrevexDpAdditionalValue = Nothing
        Me.SoyS.valrevexDpMax = 0
        Me.SoyS.valrevexDpMin = 0
        Me.SoyS.valrevexDpName = "XpSOY"
        Me.SoyS.valrevexGrpIndex = 1
        '
        'ForceP
        '
        Me.ForceP.BackColor = System.Drawing.SystemColors.Control
        Me.ForceP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceP.ForeColor = System.Drawing.Color.Black
        Me.ForceP.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceP.ItemHeight = 13
        Me.ForceP.Location = New System.Drawing.Point(430, 97)
        Me.ForceP.MaxDropDownItems = 15
        Me.ForceP.Name = "ForceP"
        Me.ForceP.Size = New System.Drawing.Size(104, 21)
        Me.ForceP.TabIndex = 102
        Me.ForceP.Text = "-"
        Me.ForceP.ValuesToDiscard = Nothing
        Me.ForceP.ValuesToKeep = Nothing
        Me.ForceP.valrevexDisableText = True
        Me.ForceP.valrevexDpAdditionalValue = Nothing
        Me.ForceP.valrevexDpArrayIndex = 3
        Me.ForceP.valrevexDpMax = 0
        Me.ForceP.valrevexDpMin = 0
        Me.ForceP.valrevexDpName = "XpForce"
        Me.ForceP.valrevexGrpIndex = 1
        '
        'ForceQ
        '
        Me.ForceQ.BackColor = System.Drawing.SystemColors.Control
        Me.ForceQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceQ.ForeColor = System.Drawing.Color.Black
        Me.ForceQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceQ.ItemHeight = 13
        Me.ForceQ.Location = New System.Drawing.Point(320, 97)
        Me.ForceQ.MaxDropDownItems = 15
        Me.ForceQ.Name = "ForceQ"
        Me.ForceQ.Size = New System.Drawing.Size(104, 21)
        Me.ForceQ.TabIndex = 101
        Me.ForceQ.Text = "-"
        Me.ForceQ.ValuesToDiscard = Nothing
        Me.ForceQ.ValuesToKeep = Nothing
        Me.ForceQ.valrevexDisableText = True
        Me.ForceQ.valrevexDpAdditionalValue = Nothing
        Me.ForceQ.valrevexDpArrayIndex = 2
        Me.ForceQ.valrevexDpMax = 0
        Me.ForceQ.valrevexDpMin = 0
        Me.ForceQ.valrevexDpName = "XpForce"
        Me.ForceQ.valrevexGrpIndex = 1
        '
        'ForceR
        '
        Me.ForceR.BackColor = System.Drawing.SystemColors.Control
        Me.ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceR.ForeColor = System.Drawing.Color.Black
        Me.ForceR.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceR.ItemHeight = 13
        Me.ForceR.Location = New System.Drawing.Point(210, 97)
        Me.ForceR.MaxDropDownItems = 15
        Me.ForceR.Name = "ForceR"
        Me.ForceR.Size = New System.Drawing.Size(104, 21)
        Me.ForceR.TabIndex = 100
        Me.ForceR.Text = "-"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub
End Class
#End Region
