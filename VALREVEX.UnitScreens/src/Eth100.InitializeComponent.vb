Partial Public Class Eth100
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.TabEt100Main = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PeakValid = New valrevexLabel
        Me.lblPeakValid = New valrevexHeader
        Me.PeakRatePeriod = New valrevexComboBox
        Me.lblPeakRatePeriod = New valrevexHeader
        Me.clrCV = New valrevexCheckBox
        Me.clrPkHist = New valrevexCheckBox
        Me.clrAll = New valrevexCheckBox
        Me.grbPaddleboard = New System.Windows.Forms.GroupBox
        Me.pbStatus = New valrevexLabel
        Me.StatusB1 = New valrevexLabel
        Me.StatusA1 = New valrevexLabel
        Me.TypeB1 = New valrevexLabel
        Me.TypeA1 = New valrevexLabel
        Me.Paddleboard = New valrevexLabel
        Me.lblPaddleboard = New valrevexHeader
        Me.ModAb = New Global.VALREVEX.etComb
        Me.lblExpA1 = New valrevexHeader
        Me.lblExpB5 = New valrevexHeader
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox
        Me.UnitStatus = New valrevexLabel
        Me.lblUnitTemperature = New valrevexHeader
        Me.UnitTemperature = New valrevexLabel
        Me.lblUnitStatus = New valrevexHeader
        Me.grbRingMonitor = New System.Windows.Forms.GroupBox
        Me.lblLatency = New valrevexHeader
        Me.lblFarUnit = New valrevexHeader
        Me.lblNetRight = New System.Windows.Forms.Label
        Me.lblNetLeft = New System.Windows.Forms.Label
        Me.lblHopsSeen = New valrevexHeader
        Me.LatencyLR = New valrevexLabel
        Me.TotalHops = New valrevexLabel
        Me.lblTotalHops = New valrevexHeader
        Me.HopsRight = New valrevexLabel
        Me.HopsLeft = New valrevexLabel
        Me.lblPkLatency = New valrevexHeader
        Me.LatencyPkLR = New valrevexLabel
        Me.LatencyRL = New valrevexLabel
        Me.LatencyPkRL = New valrevexLabel
        Me.FarR = New System.Windows.Forms.Label
        Me.FarRight = New valrevexLabel
        Me.FarL = New System.Windows.Forms.Label
        Me.FarLeft = New valrevexLabel
        Me.grbLocation = New System.Windows.Forms.GroupBox
        Me.Slot = New valrevexSpinBoxInt
        Me.Rack = New valrevexSpinBoxInt
        Me.Shelf = New valrevexSpinBoxInt
        Me.lblRack = New valrevexHeader
        Me.lblShelf = New valrevexHeader
        Me.lblSlot = New valrevexHeader
        Me.grbSetup = New System.Windows.Forms.GroupBox
        Me.FrameMode = New valrevexComboBox
        Me.Topology = New valrevexComboBox
        Me.lblTopology = New valrevexHeader
        Me.NumSlots = New valrevexComboBox
        Me.LinePortMode = New valrevexComboBox
        Me.LinePortMode1 = New valrevexComboBox
        Me.lblPortMode = New valrevexHeader
        Me.grbPorts = New System.Windows.Forms.GroupBox
        Me.Port0MII = New valrevexComboBox
        Me.DropUseInAv = New valrevexLabel
        Me.BerThresh = New valrevexComboBox
        Me.BerR = New System.Windows.Forms.Label
        Me.lblUnit = New System.Windows.Forms.Label
        Me.lblNode = New System.Windows.Forms.Label
        Me.lblRing = New System.Windows.Forms.Label
        Me.lblRateOutPk = New System.Windows.Forms.Label
        Me.lblRateOutAv = New System.Windows.Forms.Label
        Me.lblRateInPk = New System.Windows.Forms.Label
        Me.lblRateInAv = New System.Windows.Forms.Label
        Me.lblCv = New System.Windows.Forms.Label
        Me.lblBer = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.btnUsageOutMode = New System.Windows.Forms.CheckBox
        Me.btnUsageInMode = New System.Windows.Forms.CheckBox
        Me.lblBerThresh = New valrevexHeader
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblRight = New System.Windows.Forms.Label
        Me.lblLeft = New System.Windows.Forms.Label
        Me.Rnode = New valrevexLabel
        Me.Rring = New valrevexLabel
        Me.Rber = New valrevexLabel
        Me.Rcnt = New valrevexLabel
        Me.StatusR = New valrevexLabel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Lnode = New valrevexLabel
        Me.Lring = New valrevexLabel
        Me.Lcnt = New valrevexLabel
        Me.StatusL = New valrevexLabel
        Me.Rtype = New valrevexLabel
        Me.Ltype = New valrevexLabel
        Me.DropUseInPk = New valrevexLabel
        Me.DropUseOutAv = New valrevexLabel
        Me.DropUseOutPk = New valrevexLabel
        Me.DropUseOutPkPct = New System.Windows.Forms.Label
        Me.DropUseOutAvPct = New System.Windows.Forms.Label
        Me.DropUseInPkPct = New System.Windows.Forms.Label
        Me.DropUseInAvPct = New System.Windows.Forms.Label
        Me.LUseInPk = New valrevexLabel
        Me.LUseOutAv = New valrevexLabel
        Me.LUseOutPk = New valrevexLabel
        Me.LUseOutPkPct = New System.Windows.Forms.Label
        Me.LUseOutAvPct = New System.Windows.Forms.Label
        Me.LUseInPkPct = New System.Windows.Forms.Label
        Me.RUseInPk = New valrevexLabel
        Me.RUseInAv = New valrevexLabel
        Me.RUseOutAv = New valrevexLabel
        Me.RUseOutPk = New valrevexLabel
        Me.RUseOutPkPct = New System.Windows.Forms.Label
        Me.RUseOutAvPct = New System.Windows.Forms.Label
        Me.RUseInPkPct = New System.Windows.Forms.Label
        Me.RUseInAvPct = New System.Windows.Forms.Label
        Me.lblDrop = New System.Windows.Forms.Label
        Me.DropPortType = New valrevexLabel
        Me.LUseInAv = New valrevexLabel
        Me.LUseInAvPct = New System.Windows.Forms.Label
        Me.BerL = New System.Windows.Forms.Label
        Me.Lber = New valrevexLabel
        Me.TabLine = New System.Windows.Forms.TabPage
        Me.grbLineRight = New System.Windows.Forms.GroupBox
        Me.SlotStatusR1 = New valrevexLabel
        Me.MacRt = New System.Windows.Forms.Label
        Me.MacLft = New System.Windows.Forms.Label
        Me.MacStatR = New valrevexLabel
        Me.MacStatL = New valrevexLabel
        Me.lblMacAddr = New valrevexHeader
        Me.MacRight = New valrevexLabel
        Me.MacMe = New valrevexLabel
        Me.MacLeft = New valrevexLabel
        Me.cmdIncH4R = New System.Windows.Forms.Button
        Me.XmtH4R6 = New System.Windows.Forms.Label
        Me.XmtH4R5 = New System.Windows.Forms.Label
        Me.XmtH4R4 = New System.Windows.Forms.Label
        Me.XmtH4R3 = New System.Windows.Forms.Label
        Me.XmtH4R2 = New System.Windows.Forms.Label
        Me.XmtH4R1 = New System.Windows.Forms.Label
        Me.lblFarCvR = New valrevexHeader
        Me.lblFarBerR = New valrevexHeader
        Me.lblLocCvR = New valrevexHeader
        Me.lblLocBerR = New valrevexHeader
        Me.lblRcvH4R = New valrevexHeader
        Me.lblSlotStatusR = New valrevexHeader
        Me.lblTestR = New System.Windows.Forms.Label
        Me.clrCvCounts = New valrevexCheckBox
        Me.FarCvR6 = New valrevexLabel
        Me.FarCvR5 = New valrevexLabel
        Me.FarCvR4 = New valrevexLabel
        Me.FarCvR3 = New valrevexLabel
        Me.FarBerR4 = New valrevexLabel
        Me.FarBerR3 = New valrevexLabel
        Me.FarBerR2 = New valrevexLabel
        Me.FarCvR2 = New valrevexLabel
        Me.Label7 = New System.Windows.Forms.Label
        Me.FarBerR1 = New valrevexLabel
        Me.FarCvR1 = New valrevexLabel
        Me.LocCvR3 = New valrevexLabel
        Me.LocBerR6 = New valrevexLabel
        Me.LocBerR3 = New valrevexLabel
        Me.RcvH4R6 = New valrevexLabel
        Me.RcvH4R5 = New valrevexLabel
        Me.RcvH4R4 = New valrevexLabel
        Me.RcvH4R3 = New valrevexLabel
        Me.RcvH4R2 = New valrevexLabel
        Me.RcvH4R1 = New valrevexLabel
        Me.RcvF2R6 = New valrevexLabel
        Me.RcvF2R5 = New valrevexLabel
        Me.RcvF2R4 = New valrevexLabel
        Me.RcvF2R3 = New valrevexLabel
        Me.RcvF2R2 = New valrevexLabel
        Me.RcvF2R1 = New valrevexLabel
        Me.Label14 = New System.Windows.Forms.Label
        Me.SlotStatusR6 = New valrevexLabel
        Me.SlotStatusR5 = New valrevexLabel
        Me.SlotStatusR4 = New valrevexLabel
        Me.SlotStatusR3 = New valrevexLabel
        Me.lblSLot6R = New System.Windows.Forms.Label
        Me.lblSlot5R = New System.Windows.Forms.Label
        Me.lblSlot4R = New System.Windows.Forms.Label
        Me.lblSlot3R = New System.Windows.Forms.Label
        Me.lblSlot2R = New System.Windows.Forms.Label
        Me.lblSlot1R = New System.Windows.Forms.Label
        Me.lblPortSlotR = New System.Windows.Forms.Label
        Me.LocBerR2 = New valrevexLabel
        Me.LocCvR2 = New valrevexLabel
        Me.SlotStatusR2 = New valrevexLabel
        Me.Label24 = New System.Windows.Forms.Label
        Me.LocBerR1 = New valrevexLabel
        Me.LocCvR1 = New valrevexLabel
        Me.LocCvR4 = New valrevexLabel
        Me.LocBerR5 = New valrevexLabel
        Me.LocBerR4 = New valrevexLabel
        Me.lblF2R = New valrevexHeader
        Me.LocCvR5 = New valrevexLabel
        Me.FarBerR6 = New valrevexLabel
        Me.FarBerR5 = New valrevexLabel
        Me.LocCvR6 = New valrevexLabel
        Me.XmtH4R = New valrevexComboBox
        Me.grbLineLeft = New System.Windows.Forms.GroupBox
        Me.Lineportmode2 = New valrevexLabel
        Me.Topology2 = New valrevexLabel
        Me.NumSlots1 = New valrevexLabel
        Me.lblPortSlotL = New System.Windows.Forms.Label
        Me.cmdIncH4L = New System.Windows.Forms.Button
        Me.XmtH4L6 = New System.Windows.Forms.Label
        Me.XmtH4L5 = New System.Windows.Forms.Label
        Me.XmtH4L4 = New System.Windows.Forms.Label
        Me.XmtH4L3 = New System.Windows.Forms.Label
        Me.XmtH4L2 = New System.Windows.Forms.Label
        Me.XmtH4L1 = New System.Windows.Forms.Label
        Me.lblFarCvL = New valrevexHeader
        Me.lblFarBerL = New valrevexHeader
        Me.lblLocCvL = New valrevexHeader
        Me.lblLocBerL = New valrevexHeader
        Me.lblRcvH4L = New valrevexHeader
        Me.lblSlotStatusL = New valrevexHeader
        Me.lblTestL = New System.Windows.Forms.Label
        Me.FarCvL6 = New valrevexLabel
        Me.FarCvL5 = New valrevexLabel
        Me.FarCvL4 = New valrevexLabel
        Me.FarCvL3 = New valrevexLabel
        Me.FarBerL4 = New valrevexLabel
        Me.FarBerL3 = New valrevexLabel
        Me.FarBerL2 = New valrevexLabel
        Me.FarCvL2 = New valrevexLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.FarBerL1 = New valrevexLabel
        Me.FarCvL1 = New valrevexLabel
        Me.LocCvL4 = New valrevexLabel
        Me.LocCvL3 = New valrevexLabel
        Me.LocBerL6 = New valrevexLabel
        Me.LocBerL5 = New valrevexLabel
        Me.LocBerL4 = New valrevexLabel
        Me.LocBerL3 = New valrevexLabel
        Me.RcvH4L6 = New valrevexLabel
        Me.RcvH4L5 = New valrevexLabel
        Me.RcvH4L4 = New valrevexLabel
        Me.RcvH4L3 = New valrevexLabel
        Me.RcvH4L2 = New valrevexLabel
        Me.RcvH4L1 = New valrevexLabel
        Me.RcvF2L6 = New valrevexLabel
        Me.RcvF2L5 = New valrevexLabel
        Me.RcvF2L4 = New valrevexLabel
        Me.RcvF2L3 = New valrevexLabel
        Me.RcvF2L2 = New valrevexLabel
        Me.RcvF2L1 = New valrevexLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.SlotStatusL6 = New valrevexLabel
        Me.SlotStatusL5 = New valrevexLabel
        Me.SlotStatusL4 = New valrevexLabel
        Me.SlotStatusL3 = New valrevexLabel
        Me.lblSlot6L = New System.Windows.Forms.Label
        Me.lblSlot5L = New System.Windows.Forms.Label
        Me.lblSlot4L = New System.Windows.Forms.Label
        Me.lblSlot3L = New System.Windows.Forms.Label
        Me.lblSLot2L = New System.Windows.Forms.Label
        Me.lblSlot1L = New System.Windows.Forms.Label
        Me.LocBerL2 = New valrevexLabel
        Me.LocCvL2 = New valrevexLabel
        Me.SlotStatusL2 = New valrevexLabel
        Me.Label32 = New System.Windows.Forms.Label
        Me.LocBerL1 = New valrevexLabel
        Me.LocCvL1 = New valrevexLabel
        Me.SlotStatusL1 = New valrevexLabel
        Me.lblF2L = New valrevexHeader
        Me.FarBerL6 = New valrevexLabel
        Me.FarBerL5 = New valrevexLabel
        Me.LocCvL6 = New valrevexLabel
        Me.LocCvL5 = New valrevexLabel
        Me.XmtH4L = New valrevexComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Topology1 = New valrevexLabel
        Me.TabMacTable = New System.Windows.Forms.TabPage
        Me.grbLanMacTable = New System.Windows.Forms.GroupBox
        Me.clrLanMacTbl = New valrevexCheckBox
        Me.LanEntries = New valrevexLabel
        Me.LanAgingTime = New valrevexComboBox
        Me.lblLanAgingTime = New valrevexHeader
        Me.lblLanEntries = New valrevexHeader
        Me.grbWanMacTable = New System.Windows.Forms.GroupBox
        Me.clrMacTbl = New valrevexCheckBox
        Me.Entries = New valrevexLabel
        Me.AgingTime = New valrevexComboBox
        Me.lblAgeingTime = New valrevexHeader
        Me.lblEntries = New valrevexHeader
        Me.TabEther = New System.Windows.Forms.TabPage
        Me.grbEther = New System.Windows.Forms.GroupBox
        Me.copyP1 = New valrevexCheckBox
        Me.lblMirrorTo = New valrevexHeader
        Me.IncludeIn8 = New valrevexCheckBox
        Me.IncludeIn7 = New valrevexCheckBox
        Me.IncludeIn6 = New valrevexCheckBox
        Me.IncludeIn5 = New valrevexCheckBox
        Me.IncludeIn4 = New valrevexCheckBox
        Me.IncludeIn3 = New valrevexCheckBox
        Me.IncludeIn2 = New valrevexCheckBox
        Me.IncludeIn1 = New valrevexCheckBox
        Me.lblInclude1 = New System.Windows.Forms.Label
        Me.lblInclude = New valrevexHeader
        Me.MonitorMode8 = New valrevexCheckBox
        Me.MonitorMode7 = New valrevexCheckBox
        Me.MonitorMode6 = New valrevexCheckBox
        Me.MonitorMode5 = New valrevexCheckBox
        Me.MonitorMode4 = New valrevexCheckBox
        Me.MonitorMode3 = New valrevexCheckBox
        Me.MonitorMode2 = New valrevexCheckBox
        Me.MonitorMode1 = New valrevexCheckBox
        Me.lblUse = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LanType3 = New valrevexLabel
        Me.LanType7 = New valrevexLabel
        Me.LanType6 = New valrevexLabel
        Me.LanType5 = New valrevexLabel
        Me.LanType4 = New valrevexLabel
        Me.lblVLanId = New valrevexHeader
        Me.lblMonitorMode = New valrevexHeader
        Me.PortStatus = New valrevexHeader
        Me.lblAlmEnable = New valrevexHeader
        Me.lblAssigned = New valrevexHeader
        Me.AlmEnable8 = New valrevexCheckBox
        Me.AlmEnable7 = New valrevexCheckBox
        Me.AlmEnable6 = New valrevexCheckBox
        Me.AlmEnable5 = New valrevexCheckBox
        Me.AlmEnable4 = New valrevexCheckBox
        Me.AlmEnable3 = New valrevexCheckBox
        Me.AlmEnable2 = New valrevexCheckBox
        Me.Assigned8 = New valrevexCheckBox
        Me.Assigned7 = New valrevexCheckBox
        Me.Assigned6 = New valrevexCheckBox
        Me.Assigned5 = New valrevexCheckBox
        Me.Assigned4 = New valrevexCheckBox
        Me.Assigned3 = New valrevexCheckBox
        Me.Assigned2 = New valrevexCheckBox
        Me.lblLanTypeSelected = New System.Windows.Forms.Label
        Me.lblPort8 = New System.Windows.Forms.Label
        Me.lblPort7 = New System.Windows.Forms.Label
        Me.lblPort6 = New System.Windows.Forms.Label
        Me.lblPort5 = New System.Windows.Forms.Label
        Me.lblPort4 = New System.Windows.Forms.Label
        Me.lblPort3 = New System.Windows.Forms.Label
        Me.lblPort2 = New System.Windows.Forms.Label
        Me.lblPort1 = New System.Windows.Forms.Label
        Me.lblPort = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.MirrorTo8 = New valrevexComboBox
        Me.MirrorTo7 = New valrevexComboBox
        Me.MirrorTo6 = New valrevexComboBox
        Me.MirrorTo5 = New valrevexComboBox
        Me.MirrorTo4 = New valrevexComboBox
        Me.VLanId6 = New valrevexComboBox
        Me.VLanId5 = New valrevexComboBox
        Me.VLanId4 = New valrevexComboBox
        Me.VLanId3 = New valrevexComboBox
        Me.VLanId2 = New valrevexComboBox
        Me.PortStatus6 = New valrevexLabel
        Me.PortStatus5 = New valrevexLabel
        Me.PortStatus4 = New valrevexLabel
        Me.PortStatus3 = New valrevexLabel
        Me.AlmEnable1 = New valrevexCheckBox
        Me.Assigned1 = New valrevexCheckBox
        Me.VLanId1 = New valrevexComboBox
        Me.PortStatus7 = New valrevexLabel
        Me.VLanId8 = New valrevexComboBox
        Me.VLanId7 = New valrevexComboBox
        Me.MirrorTo3 = New valrevexComboBox
        Me.MirrorTo2 = New valrevexComboBox
        Me.lblMirror = New System.Windows.Forms.Label
        Me.MirrorTo1 = New valrevexComboBox
        Me.LanType1 = New valrevexLabel
        Me.LanType2 = New valrevexLabel
        Me.LanSfp2 = New valrevexLabel
        Me.LanSfp3 = New valrevexLabel
        Me.LanSfp4 = New valrevexLabel
        Me.LanSfp5 = New valrevexLabel
        Me.LanSfp6 = New valrevexLabel
        Me.LanSfp7 = New valrevexLabel
        Me.LanSfp1 = New valrevexLabel
        Me.PortStatus2 = New valrevexLabel
        Me.LanType8 = New valrevexLabel
        Me.LanSfp8 = New valrevexLabel
        Me.LanMode1 = New System.Windows.Forms.Label
        Me.LanDist1 = New valrevexLabel
        Me.LanMode2 = New System.Windows.Forms.Label
        Me.LanMode3 = New System.Windows.Forms.Label
        Me.LanMode4 = New System.Windows.Forms.Label
        Me.LanMode5 = New System.Windows.Forms.Label
        Me.LanMode6 = New System.Windows.Forms.Label
        Me.LanMode7 = New System.Windows.Forms.Label
        Me.LanMode8 = New System.Windows.Forms.Label
        Me.LanDist8 = New valrevexLabel
        Me.LanDist7 = New valrevexLabel
        Me.LanDist6 = New valrevexLabel
        Me.LanDist5 = New valrevexLabel
        Me.LanDist4 = New valrevexLabel
        Me.LanDist3 = New valrevexLabel
        Me.LanDist2 = New valrevexLabel
        Me.PortStatus1 = New valrevexLabel
        Me.PortStatus8 = New valrevexLabel
        Me.LanRate2 = New System.Windows.Forms.Label
        Me.LanRate3 = New System.Windows.Forms.Label
        Me.LanRate4 = New System.Windows.Forms.Label
        Me.LanRate5 = New System.Windows.Forms.Label
        Me.LanRate6 = New System.Windows.Forms.Label
        Me.LanRate7 = New System.Windows.Forms.Label
        Me.LanRate1 = New System.Windows.Forms.Label
        Me.LanRate8 = New System.Windows.Forms.Label
        Me.grbEtherPort0 = New System.Windows.Forms.GroupBox
        Me.ValrevexHeader1 = New valrevexHeader
        Me.ValrevexHeader2 = New valrevexHeader
        Me.ValrevexHeader3 = New valrevexHeader
        Me.ValrevexHeader4 = New valrevexHeader
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LanType0 = New valrevexLabel
        Me.VLanId0 = New valrevexComboBox
        Me.PortStatus0 = New valrevexLabel
        Me.LanMode0 = New System.Windows.Forms.Label
        Me.LanRate0 = New System.Windows.Forms.Label
        Me.AlmEnable0 = New valrevexCheckBox
        Me.Assigned0 = New valrevexCheckBox
        Me.TabDetails = New System.Windows.Forms.TabPage
        Me.grbPortStatus = New System.Windows.Forms.GroupBox
        Me.lblPortStatus = New valrevexHeader
        Me.LinkStatus = New valrevexLabel
        Me.grbRateLimit = New System.Windows.Forms.GroupBox
        Me.InRateLimit = New valrevexComboBox
        Me.InRateLimitMode = New valrevexComboBox
        Me.OutRateLimit = New valrevexComboBox
        Me.lblOutRateLimit = New valrevexHeader
        Me.lblInRateLimit = New valrevexHeader
        Me.grbPriorityAlg = New System.Windows.Forms.GroupBox
        Me.lblDlftSource = New System.Windows.Forms.Label
        Me.DfltSource = New valrevexComboBox
        Me.PriorityMapping = New valrevexComboBox
        Me.PrioritySource = New valrevexComboBox
        Me.lblPriorityMapping = New valrevexHeader
        Me.lblPrioritySource = New valrevexHeader
        Me.grbQVLanStaticMembers = New System.Windows.Forms.GroupBox
        Me.lblVtuEntries = New valrevexHeader
        Me.QvFilter = New valrevexCheckBox
        Me.VtuEntries = New valrevexLabel
        Me.ValrevexQvLanMembers1 = New valrevexQvLanMembers
        Me.clrQvMembers = New valrevexCheckBox
        Me.grbPortConfig = New System.Windows.Forms.GroupBox
        Me.ValrevexEt100EthPortLine1 = New valrevexEt100EthPortLine
        Me.MdiSelected = New valrevexLabel
        Me.lblInUse = New System.Windows.Forms.Label
        Me.RateSelected = New valrevexLabel
        Me.grbPortSel1 = New System.Windows.Forms.GroupBox
        Me.Port8a = New System.Windows.Forms.RadioButton
        Me.Port7a = New System.Windows.Forms.RadioButton
        Me.Port6a = New System.Windows.Forms.RadioButton
        Me.Port5a = New System.Windows.Forms.RadioButton
        Me.Port4a = New System.Windows.Forms.RadioButton
        Me.Port3a = New System.Windows.Forms.RadioButton
        Me.Port2a = New System.Windows.Forms.RadioButton
        Me.Port1a = New System.Windows.Forms.RadioButton
        Me.Port0a = New System.Windows.Forms.RadioButton
        Me.grbSfpStatus = New System.Windows.Forms.GroupBox
        Me.ValrevexSfpStatus1 = New valrevexSfpStatus
        Me.TabPortStats = New System.Windows.Forms.TabPage
        Me.grbPortSel = New System.Windows.Forms.GroupBox
        Me.Port10 = New System.Windows.Forms.RadioButton
        Me.Port0 = New System.Windows.Forms.RadioButton
        Me.Port8 = New System.Windows.Forms.RadioButton
        Me.Port7 = New System.Windows.Forms.RadioButton
        Me.Port6 = New System.Windows.Forms.RadioButton
        Me.Port5 = New System.Windows.Forms.RadioButton
        Me.Port4 = New System.Windows.Forms.RadioButton
        Me.Port3 = New System.Windows.Forms.RadioButton
        Me.Port2 = New System.Windows.Forms.RadioButton
        Me.Port1 = New System.Windows.Forms.RadioButton
        Me.grbFrameCounts0 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblAlignmentErrors0 = New valrevexHeader
        Me.lblFragments0 = New valrevexHeader
        Me.lblFcsErrors0 = New valrevexHeader
        Me.lblJabber0 = New valrevexHeader
        Me.lblShortPkts0 = New valrevexHeader
        Me.lblLongPkts0 = New valrevexHeader
        Me.lblLateCollisions0 = New valrevexHeader
        Me.lblCollisions0 = New valrevexHeader
        Me.AlignmentErrors0 = New valrevexLabel
        Me.Fragments0 = New valrevexLabel
        Me.FcsErrors0 = New valrevexLabel
        Me.Jabber0 = New valrevexLabel
        Me.ShortPkts0 = New valrevexLabel
        Me.LongPkts0 = New valrevexLabel
        Me.ExtCollisions0 = New valrevexLabel
        Me.lblExtCollisions0 = New valrevexHeader
        Me.Collisions0 = New valrevexLabel
        Me.LateCollisions0 = New valrevexLabel
        Me.grbPortConfig01 = New System.Windows.Forms.GroupBox
        Me.clrCounters = New valrevexCheckBox
        Me.grbStatsIn0 = New System.Windows.Forms.GroupBox
        Me.lblOctetMaxIn0 = New valrevexHeader
        Me.lblOctet1023In0 = New valrevexHeader
        Me.lblOctet511In0 = New valrevexHeader
        Me.lblOctet255In0 = New valrevexHeader
        Me.lblOctet127In0 = New valrevexHeader
        Me.lblOctet64In0 = New valrevexHeader
        Me.lblMulticastIn0 = New valrevexHeader
        Me.lblBroadcastIn0 = New valrevexHeader
        Me.lblDiscardIn0 = New valrevexHeader
        Me.lblPktsIn0 = New valrevexHeader
        Me.lblOctetsIn0 = New valrevexHeader
        Me.OctetMaxIn0 = New valrevexLabel
        Me.Octet1023In0 = New valrevexLabel
        Me.Octet511In0 = New valrevexLabel
        Me.Octet255In0 = New valrevexLabel
        Me.Octet127In0 = New valrevexLabel
        Me.Octet64In0 = New valrevexLabel
        Me.MulticastIn0 = New valrevexLabel
        Me.BroadcastIn0 = New valrevexLabel
        Me.DiscardsIn0 = New valrevexLabel
        Me.PktsIn0 = New valrevexLabel
        Me.OctetsIn0 = New valrevexLabel
        Me.grbStatsOut0 = New System.Windows.Forms.GroupBox
        Me.Octet511Out0 = New valrevexLabel
        Me.lblOctet64Out0 = New valrevexHeader
        Me.Octet1023Out0 = New valrevexLabel
        Me.Octet64Out0 = New valrevexLabel
        Me.Octet255Out0 = New valrevexLabel
        Me.Octet127Out0 = New valrevexLabel
        Me.OctetMaxOut0 = New valrevexLabel
        Me.lblBroadcastOut0 = New valrevexHeader
        Me.lblDiscardOut0 = New valrevexHeader
        Me.lblPktsOut0 = New valrevexHeader
        Me.lblOctetsOut0 = New valrevexHeader
        Me.BroadcastOut0 = New valrevexLabel
        Me.DiscardsOut0 = New valrevexLabel
        Me.PktsOut0 = New valrevexLabel
        Me.OctetsOut0 = New valrevexLabel
        Me.lblMulticastOut0 = New valrevexHeader
        Me.MulticastOut0 = New valrevexLabel
        Me.lblOctet511Out0 = New valrevexHeader
        Me.lblOctet1023Out0 = New valrevexHeader
        Me.lblOctet255Out0 = New valrevexHeader
        Me.lblOctetMaxOut0 = New valrevexHeader
        Me.lblOctet127Out0 = New valrevexHeader
        Me.Multi = New System.Windows.Forms.PictureBox
        Me.TabTraffPass = New System.Windows.Forms.TabPage
        Me.grbTrafficPassed = New System.Windows.Forms.GroupBox
        Me.ValrevexQTraffPassed1 = New valrevexQTraffPassed
        Me.clrQueueCounts = New valrevexCheckBox
        Me.TabTraffLost = New System.Windows.Forms.TabPage
        Me.grpTrafficLost = New System.Windows.Forms.GroupBox
        Me.ValrevexQTraffLost1 = New valrevexQTraffLost
        Me.clrQueueCounts1 = New valrevexCheckBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblPort0MII = New System.Windows.Forms.Panel
        Me.cmdPreset = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.MainTabControl.SuspendLayout()
        Me.TabEt100Main.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grbPaddleboard.SuspendLayout()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbRingMonitor.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSetup.SuspendLayout()
        Me.grbPorts.SuspendLayout()
        Me.TabLine.SuspendLayout()
        Me.grbLineRight.SuspendLayout()
        Me.grbLineLeft.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabMacTable.SuspendLayout()
        Me.grbLanMacTable.SuspendLayout()
        Me.grbWanMacTable.SuspendLayout()
        Me.TabEther.SuspendLayout()
        Me.grbEther.SuspendLayout()
        Me.grbEtherPort0.SuspendLayout()
        Me.TabDetails.SuspendLayout()
        Me.grbPortStatus.SuspendLayout()
        Me.grbRateLimit.SuspendLayout()
        Me.grbPriorityAlg.SuspendLayout()
        Me.grbQVLanStaticMembers.SuspendLayout()
        Me.grbPortConfig.SuspendLayout()
        Me.grbPortSel1.SuspendLayout()
        Me.grbSfpStatus.SuspendLayout()
        Me.TabPortStats.SuspendLayout()
        Me.grbPortSel.SuspendLayout()
        Me.grbFrameCounts0.SuspendLayout()
        Me.grbPortConfig01.SuspendLayout()
        Me.grbStatsIn0.SuspendLayout()
        Me.grbStatsOut0.SuspendLayout()
        CType(Me.Multi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabTraffPass.SuspendLayout()
        Me.grbTrafficPassed.SuspendLayout()
        Me.TabTraffLost.SuspendLayout()
        Me.grpTrafficLost.SuspendLayout()
        Me.lblPort0MII.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(501, 24)
        Me.lblUnitName.Text = "Ether-100 (86418-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Size = New System.Drawing.Size(501, 47)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabEt100Main)
        Me.MainTabControl.Controls.Add(Me.TabLine)
        Me.MainTabControl.Controls.Add(Me.TabMacTable)
        Me.MainTabControl.Controls.Add(Me.TabEther)
        Me.MainTabControl.Controls.Add(Me.TabDetails)
        Me.MainTabControl.Controls.Add(Me.TabPortStats)
        Me.MainTabControl.Controls.Add(Me.TabTraffPass)
        Me.MainTabControl.Controls.Add(Me.TabTraffLost)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.ImageList = Me.ImageList1
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(501, 396)
        Me.MainTabControl.TabIndex = 340
        Me.MainTabControl.Visible = False
        '
        'TabEt100Main
        '
        Me.TabEt100Main.Controls.Add(Me.GroupBox1)
        Me.TabEt100Main.Controls.Add(Me.grbPaddleboard)
        Me.TabEt100Main.Controls.Add(Me.grbUnitMonitor)
        Me.TabEt100Main.Controls.Add(Me.grbRingMonitor)
        Me.TabEt100Main.Controls.Add(Me.grbLocation)
        Me.TabEt100Main.Controls.Add(Me.grbSetup)
        Me.TabEt100Main.Controls.Add(Me.grbPorts)
        Me.TabEt100Main.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabEt100Main.Location = New System.Drawing.Point(4, 23)
        Me.TabEt100Main.Name = "TabEt100Main"
        Me.TabEt100Main.Size = New System.Drawing.Size(493, 369)
        Me.TabEt100Main.TabIndex = 0
        Me.TabEt100Main.Text = "Main"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PeakValid)
        Me.GroupBox1.Controls.Add(Me.lblPeakValid)
        Me.GroupBox1.Controls.Add(Me.PeakRatePeriod)
        Me.GroupBox1.Controls.Add(Me.lblPeakRatePeriod)
        Me.GroupBox1.Controls.Add(Me.clrCV)
        Me.GroupBox1.Controls.Add(Me.clrPkHist)
        Me.GroupBox1.Controls.Add(Me.clrAll)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox1.Location = New System.Drawing.Point(270, 118)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(219, 100)
        Me.GroupBox1.TabIndex = 344
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Peaks and Counters Control"
        '
        'PeakValid
        '
        Me.PeakValid.BackColor = System.Drawing.SystemColors.Control
        Me.PeakValid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeakValid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeakValid.ForeColor = System.Drawing.Color.Black
        Me.PeakValid.FormatToType = valrevexLabel.FormatType.None
        Me.PeakValid.Location = New System.Drawing.Point(117, 33)
        Me.PeakValid.Name = "PeakValid"
        Me.PeakValid.Size = New System.Drawing.Size(96, 19)
        Me.PeakValid.TabIndex = 868
        Me.PeakValid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeakValid.valrevexDisableBackColor = False
        Me.PeakValid.valrevexDisableText = False
        Me.PeakValid.valrevexDpName = "PeakValid"
        Me.PeakValid.valrevexGrpIndex = CType(1, Short)
        '
        'lblPeakValid
        '
        Me.lblPeakValid.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeakValid.Location = New System.Drawing.Point(6, 33)
        Me.lblPeakValid.Name = "lblPeakValid"
        Me.lblPeakValid.Size = New System.Drawing.Size(96, 19)
        Me.lblPeakValid.TabIndex = 867
        Me.lblPeakValid.Text = "Last Clear Peaks"
        Me.lblPeakValid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeakValid.valrevexDpName = "PeakValid"
        Me.lblPeakValid.valrevexGrpIndex = CType(1, Short)
        '
        'PeakRatePeriod
        '
        Me.PeakRatePeriod.BackColor = System.Drawing.SystemColors.Window
        Me.PeakRatePeriod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PeakRatePeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PeakRatePeriod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeakRatePeriod.ForeColor = System.Drawing.Color.Black
        Me.PeakRatePeriod.FormatToType = valrevexComboBox.FormatType.None
        Me.PeakRatePeriod.ItemHeight = 13
        Me.PeakRatePeriod.Location = New System.Drawing.Point(117, 14)
        Me.PeakRatePeriod.MaxDropDownItems = 24
        Me.PeakRatePeriod.Name = "PeakRatePeriod"
        Me.PeakRatePeriod.Size = New System.Drawing.Size(96, 19)
        Me.PeakRatePeriod.TabIndex = 866
        Me.PeakRatePeriod.valrevexDisableText = False
        Me.PeakRatePeriod.valrevexDpAdditionalValue = "-"
        Me.PeakRatePeriod.valrevexDpMax = 15
        Me.PeakRatePeriod.valrevexDpMin = 1
        Me.PeakRatePeriod.valrevexDpName = "PeakPeriod"
        Me.PeakRatePeriod.valrevexGrpIndex = CType(2, Short)
        '
        'lblPeakRatePeriod
        '
        Me.lblPeakRatePeriod.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeakRatePeriod.Location = New System.Drawing.Point(6, 14)
        Me.lblPeakRatePeriod.Name = "lblPeakRatePeriod"
        Me.lblPeakRatePeriod.Size = New System.Drawing.Size(96, 19)
        Me.lblPeakRatePeriod.TabIndex = 865
        Me.lblPeakRatePeriod.Text = "Peaks for Last"
        Me.lblPeakRatePeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeakRatePeriod.valrevexDpName = "PeakPeriod"
        Me.lblPeakRatePeriod.valrevexGrpIndex = CType(2, Short)
        '
        'clrCV
        '
        Me.clrCV.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrCV.BackColor = System.Drawing.SystemColors.Control
        Me.clrCV.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrCV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrCV.ForeColor = System.Drawing.Color.Black
        Me.clrCV.Location = New System.Drawing.Point(6, 76)
        Me.clrCV.Name = "clrCV"
        Me.clrCV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrCV.Size = New System.Drawing.Size(96, 18)
        Me.clrCV.TabIndex = 864
        Me.clrCV.Text = "Clear CV Counts"
        Me.clrCV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrCV.UseVisualStyleBackColor = False
        Me.clrCV.valrevexDisableBackColor = False
        Me.clrCV.valrevexDisableText = False
        Me.clrCV.valrevexDpName = "ClrCvCount"
        Me.clrCV.valrevexGrpIndex = CType(1, Short)
        Me.clrCV.Visible = False
        '
        'clrPkHist
        '
        Me.clrPkHist.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrPkHist.BackColor = System.Drawing.SystemColors.Control
        Me.clrPkHist.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrPkHist.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrPkHist.ForeColor = System.Drawing.Color.Black
        Me.clrPkHist.Location = New System.Drawing.Point(117, 56)
        Me.clrPkHist.Name = "clrPkHist"
        Me.clrPkHist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrPkHist.Size = New System.Drawing.Size(96, 18)
        Me.clrPkHist.TabIndex = 863
        Me.clrPkHist.Text = "Clear Peaks"
        Me.clrPkHist.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrPkHist.UseVisualStyleBackColor = False
        Me.clrPkHist.valrevexDisableBackColor = False
        Me.clrPkHist.valrevexDisableText = False
        Me.clrPkHist.valrevexDpName = "ClrHistory"
        Me.clrPkHist.valrevexGrpIndex = CType(1, Short)
        Me.clrPkHist.Visible = False
        '
        'clrAll
        '
        Me.clrAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrAll.BackColor = System.Drawing.SystemColors.Control
        Me.clrAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrAll.ForeColor = System.Drawing.Color.Black
        Me.clrAll.Location = New System.Drawing.Point(117, 76)
        Me.clrAll.Name = "clrAll"
        Me.clrAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrAll.Size = New System.Drawing.Size(96, 18)
        Me.clrAll.TabIndex = 615
        Me.clrAll.Text = "Clear All"
        Me.clrAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrAll.UseVisualStyleBackColor = False
        Me.clrAll.valrevexDisableBackColor = False
        Me.clrAll.valrevexDisableText = False
        Me.clrAll.valrevexDpName = "ClrAll"
        Me.clrAll.valrevexGrpIndex = CType(1, Short)
        Me.clrAll.Visible = False
        '
        'grbPaddleboard
        '
        Me.grbPaddleboard.Controls.Add(Me.pbStatus)
        Me.grbPaddleboard.Controls.Add(Me.StatusB1)
        Me.grbPaddleboard.Controls.Add(Me.StatusA1)
        Me.grbPaddleboard.Controls.Add(Me.TypeB1)
        Me.grbPaddleboard.Controls.Add(Me.TypeA1)
        Me.grbPaddleboard.Controls.Add(Me.Paddleboard)
        Me.grbPaddleboard.Controls.Add(Me.lblPaddleboard)
        Me.grbPaddleboard.Controls.Add(Me.ModAb)
        Me.grbPaddleboard.Controls.Add(Me.lblExpA1)
        Me.grbPaddleboard.Controls.Add(Me.lblExpB5)
        Me.grbPaddleboard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPaddleboard.Location = New System.Drawing.Point(270, 220)
        Me.grbPaddleboard.Name = "grbPaddleboard"
        Me.grbPaddleboard.Size = New System.Drawing.Size(219, 74)
        Me.grbPaddleboard.TabIndex = 27
        Me.grbPaddleboard.TabStop = False
        Me.grbPaddleboard.Text = "Paddleboard Ports"
        '
        'pbStatus
        '
        Me.pbStatus.BackColor = System.Drawing.SystemColors.Control
        Me.pbStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pbStatus.ForeColor = System.Drawing.Color.Black
        Me.pbStatus.FormatToType = valrevexLabel.FormatType.None
        Me.pbStatus.Location = New System.Drawing.Point(156, 12)
        Me.pbStatus.Name = "pbStatus"
        Me.pbStatus.Size = New System.Drawing.Size(57, 18)
        Me.pbStatus.TabIndex = 63
        Me.pbStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pbStatus.valrevexDisableBackColor = False
        Me.pbStatus.valrevexDisableText = False
        Me.pbStatus.valrevexDpName = "Port0Status"
        Me.pbStatus.valrevexGrpIndex = CType(1, Short)
        '
        'StatusB1
        '
        Me.StatusB1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusB1.ForeColor = System.Drawing.Color.Black
        Me.StatusB1.FormatToType = valrevexLabel.FormatType.None
        Me.StatusB1.Location = New System.Drawing.Point(156, 48)
        Me.StatusB1.Name = "StatusB1"
        Me.StatusB1.Size = New System.Drawing.Size(57, 18)
        Me.StatusB1.TabIndex = 55
        Me.StatusB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusB1.valrevexDisableBackColor = False
        Me.StatusB1.valrevexDisableText = False
        Me.StatusB1.valrevexDpName = "ModuleStatusB"
        Me.StatusB1.valrevexGrpIndex = CType(1, Short)
        '
        'StatusA1
        '
        Me.StatusA1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusA1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusA1.ForeColor = System.Drawing.Color.Black
        Me.StatusA1.FormatToType = valrevexLabel.FormatType.None
        Me.StatusA1.Location = New System.Drawing.Point(156, 30)
        Me.StatusA1.Name = "StatusA1"
        Me.StatusA1.Size = New System.Drawing.Size(57, 18)
        Me.StatusA1.TabIndex = 54
        Me.StatusA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusA1.valrevexDisableBackColor = False
        Me.StatusA1.valrevexDisableText = False
        Me.StatusA1.valrevexDpName = "ModuleStatusA"
        Me.StatusA1.valrevexGrpIndex = CType(1, Short)
        '
        'TypeB1
        '
        Me.TypeB1.BackColor = System.Drawing.SystemColors.Control
        Me.TypeB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TypeB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeB1.ForeColor = System.Drawing.Color.Black
        Me.TypeB1.FormatToType = valrevexLabel.FormatType.None
        Me.TypeB1.Location = New System.Drawing.Point(128, 48)
        Me.TypeB1.Name = "TypeB1"
        Me.TypeB1.Size = New System.Drawing.Size(28, 18)
        Me.TypeB1.TabIndex = 41
        Me.TypeB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TypeB1.valrevexDisableBackColor = False
        Me.TypeB1.valrevexDisableText = False
        Me.TypeB1.valrevexDpName = "TypeB"
        Me.TypeB1.valrevexGrpIndex = CType(1, Short)
        '
        'TypeA1
        '
        Me.TypeA1.BackColor = System.Drawing.SystemColors.Control
        Me.TypeA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TypeA1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeA1.ForeColor = System.Drawing.Color.Black
        Me.TypeA1.FormatToType = valrevexLabel.FormatType.None
        Me.TypeA1.Location = New System.Drawing.Point(128, 30)
        Me.TypeA1.Name = "TypeA1"
        Me.TypeA1.Size = New System.Drawing.Size(28, 18)
        Me.TypeA1.TabIndex = 39
        Me.TypeA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TypeA1.valrevexDisableBackColor = False
        Me.TypeA1.valrevexDisableText = False
        Me.TypeA1.valrevexDpName = "TypeA"
        Me.TypeA1.valrevexGrpIndex = CType(1, Short)
        '
        'Paddleboard
        '
        Me.Paddleboard.BackColor = System.Drawing.SystemColors.Control
        Me.Paddleboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Paddleboard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paddleboard.ForeColor = System.Drawing.Color.Black
        Me.Paddleboard.FormatToType = valrevexLabel.FormatType.None
        Me.Paddleboard.Location = New System.Drawing.Point(128, 12)
        Me.Paddleboard.Name = "Paddleboard"
        Me.Paddleboard.Size = New System.Drawing.Size(28, 18)
        Me.Paddleboard.TabIndex = 35
        Me.Paddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Paddleboard.valrevexDisableBackColor = False
        Me.Paddleboard.valrevexDisableText = False
        Me.Paddleboard.valrevexDpName = "PaddleBoard"
        Me.Paddleboard.valrevexGrpIndex = CType(1, Short)
        '
        'lblPaddleboard
        '
        Me.lblPaddleboard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaddleboard.Location = New System.Drawing.Point(8, 12)
        Me.lblPaddleboard.Name = "lblPaddleboard"
        Me.lblPaddleboard.Size = New System.Drawing.Size(114, 18)
        Me.lblPaddleboard.TabIndex = 36
        Me.lblPaddleboard.Text = "Paddleboard"
        Me.lblPaddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaddleboard.valrevexDpName = "PaddleBoard"
        Me.lblPaddleboard.valrevexGrpIndex = CType(1, Short)
        '
        'ModAb
        '
        Me.ModAb.disableColor = System.Drawing.SystemColors.ControlDark
        Me.ModAb.enableColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ModAb.Location = New System.Drawing.Point(4, 25)
        Me.ModAb.Name = "ModAb"
        Me.ModAb.Size = New System.Drawing.Size(24, 36)
        Me.ModAb.TabIndex = 85
        Me.ModAb.valrevexEnabled = False
        Me.ModAb.valrevexHeight = 36
        Me.ModAb.valrevexWidth = 24
        '
        'lblExpA1
        '
        Me.lblExpA1.Enabled = False
        Me.lblExpA1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpA1.Location = New System.Drawing.Point(8, 30)
        Me.lblExpA1.Name = "lblExpA1"
        Me.lblExpA1.Size = New System.Drawing.Size(120, 18)
        Me.lblExpA1.TabIndex = 40
        Me.lblExpA1.Text = "     Module A (1-4)"
        Me.lblExpA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpA1.valrevexDpName = "TypeA"
        Me.lblExpA1.valrevexGrpIndex = CType(1, Short)
        '
        'lblExpB5
        '
        Me.lblExpB5.Enabled = False
        Me.lblExpB5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpB5.Location = New System.Drawing.Point(8, 48)
        Me.lblExpB5.Name = "lblExpB5"
        Me.lblExpB5.Size = New System.Drawing.Size(120, 18)
        Me.lblExpB5.TabIndex = 42
        Me.lblExpB5.Text = "     Module B (5-8)"
        Me.lblExpB5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpB5.valrevexDpName = "TypeB"
        Me.lblExpB5.valrevexGrpIndex = CType(1, Short)
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.UnitStatus)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(270, 303)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(219, 56)
        Me.grbUnitMonitor.TabIndex = 343
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = "Unit Monitor"
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(92, 14)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(121, 18)
        Me.UnitStatus.TabIndex = 616
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = CType(1, Short)
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 32)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(78, 18)
        Me.lblUnitTemperature.TabIndex = 612
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = CType(1, Short)
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(92, 32)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(121, 18)
        Me.UnitTemperature.TabIndex = 613
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = CType(1, Short)
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(78, 18)
        Me.lblUnitStatus.TabIndex = 615
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = CType(1, Short)
        '
        'grbRingMonitor
        '
        Me.grbRingMonitor.Controls.Add(Me.lblLatency)
        Me.grbRingMonitor.Controls.Add(Me.lblFarUnit)
        Me.grbRingMonitor.Controls.Add(Me.lblNetRight)
        Me.grbRingMonitor.Controls.Add(Me.lblNetLeft)
        Me.grbRingMonitor.Controls.Add(Me.lblHopsSeen)
        Me.grbRingMonitor.Controls.Add(Me.LatencyLR)
        Me.grbRingMonitor.Controls.Add(Me.TotalHops)
        Me.grbRingMonitor.Controls.Add(Me.lblTotalHops)
        Me.grbRingMonitor.Controls.Add(Me.HopsRight)
        Me.grbRingMonitor.Controls.Add(Me.HopsLeft)
        Me.grbRingMonitor.Controls.Add(Me.lblPkLatency)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
    End Sub

End Class
