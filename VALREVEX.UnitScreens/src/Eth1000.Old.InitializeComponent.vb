<System.CLSCompliant(False)>
Partial Public Class Eth1000
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabMain = New System.Windows.Forms.TabPage()
        Me.grbTdmMonitor = New System.Windows.Forms.GroupBox()
        Me.lblTdm2Latency = New System.Windows.Forms.Label()
        Me.lblTdm3Latency = New System.Windows.Forms.Label()
        Me.lblTdm4Latency = New System.Windows.Forms.Label()
        Me.lblTdm1Latency = New System.Windows.Forms.Label()
        Me.HopLimit4 = New VALREVEXTypes.valrevexLabel()
        Me.HopLimit3 = New VALREVEXTypes.valrevexLabel()
        Me.HopLimit2 = New VALREVEXTypes.valrevexLabel()
        Me.HopLimit1 = New VALREVEXTypes.valrevexLabel()
        Me.lblHopLimit = New VALREVEXTypes.valrevexHeader()
        Me.lblFarMacAddr = New VALREVEXTypes.valrevexHeader()
        Me.lblFarUnit = New VALREVEXTypes.valrevexHeader()
        Me.lblHopsSeen = New VALREVEXTypes.valrevexHeader()
        Me.lblLatencyPk = New VALREVEXTypes.valrevexHeader()
        Me.lblLatencyNow = New VALREVEXTypes.valrevexHeader()
        Me.ValrevexGbeLatency4 = New VALREVEXTypes.valrevexGbeLatency()
        Me.ValrevexGbeLatency3 = New VALREVEXTypes.valrevexGbeLatency()
        Me.ValrevexGbeLatency2 = New VALREVEXTypes.valrevexGbeLatency()
        Me.ValrevexGbeLatency1 = New VALREVEXTypes.valrevexGbeLatency()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.UnitStatus = New VALREVEXTypes.valrevexLabel()
        Me.lblUnitTemperature = New VALREVEXTypes.valrevexHeader()
        Me.UnitTemperature = New VALREVEXTypes.valrevexLabel()
        Me.lblUnitStatus = New VALREVEXTypes.valrevexHeader()
        Me.grbLocation = New System.Windows.Forms.GroupBox()
        Me.Rack = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.Shelf = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.lblRack = New VALREVEXTypes.valrevexHeader()
        Me.lblShelf = New VALREVEXTypes.valrevexHeader()
        Me.lblSlot = New VALREVEXTypes.valrevexHeader()
        Me.Slot = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.grbPorts = New System.Windows.Forms.GroupBox()
        Me.BerThresh = New VALREVEXTypes.valrevexComboBox()
        Me.lblBerThresh = New VALREVEXTypes.valrevexHeader()
        Me.ValrevexGbePortInfo1 = New VALREVEXTypes.valrevexGbePortInfo()
        Me.grbPaddleboard = New System.Windows.Forms.GroupBox()
        Me.StatusB2 = New System.Windows.Forms.Label()
        Me.StatusA2 = New System.Windows.Forms.Label()
        Me.TypeA1 = New VALREVEXTypes.valrevexLabel()
        Me.pbStatus = New VALREVEXTypes.valrevexLabel()
        Me.StatusB1 = New VALREVEXTypes.valrevexLabel()
        Me.TypeB1 = New VALREVEXTypes.valrevexLabel()
        Me.Paddleboard = New VALREVEXTypes.valrevexLabel()
        Me.lblPaddleboard = New VALREVEXTypes.valrevexHeader()
        Me.ModAb = New Global.VALREVEX.etComb()
        Me.lblExpA1 = New VALREVEXTypes.valrevexHeader()
        Me.lblExpB5 = New VALREVEXTypes.valrevexHeader()
        Me.StatusA1 = New VALREVEXTypes.valrevexLabel()
        Me.grbPeaks = New System.Windows.Forms.GroupBox()
        Me.PeakValid = New VALREVEXTypes.valrevexLabel()
        Me.lblPeakValid = New VALREVEXTypes.valrevexHeader()
        Me.PeakRatePeriod = New VALREVEXTypes.valrevexComboBox()
        Me.lblPeakRatePeriod = New VALREVEXTypes.valrevexHeader()
        Me.clrCV = New VALREVEXTypes.valrevexCheckBox()
        Me.clrPkHist = New VALREVEXTypes.valrevexCheckBox()
        Me.clrAll = New VALREVEXTypes.valrevexCheckBox()
        Me.grbSlots = New System.Windows.Forms.GroupBox()
        Me.NumSlots4m = New VALREVEXTypes.valrevexLabel()
        Me.Topology4m = New VALREVEXTypes.valrevexLabel()
        Me.NumSlots3m = New VALREVEXTypes.valrevexLabel()
        Me.Topology3m = New VALREVEXTypes.valrevexLabel()
        Me.NumSlots2m = New VALREVEXTypes.valrevexLabel()
        Me.Topology2m = New VALREVEXTypes.valrevexLabel()
        Me.NumSlots1m = New VALREVEXTypes.valrevexLabel()
        Me.Topology1m = New VALREVEXTypes.valrevexLabel()
        Me.TabTdm = New System.Windows.Forms.TabPage()
        Me.grbLoadDefaults = New System.Windows.Forms.GroupBox()
        Me.cmdLoadDefaults = New VALREVEXTypes.valrevexCheckBox()
        Me.grbSecurity = New System.Windows.Forms.GroupBox()
        Me.SecurityMode1 = New VALREVEXTypes.valrevexComboBox()
        Me.grbNetworkSetup = New System.Windows.Forms.GroupBox()
        Me.FrameMode = New VALREVEXTypes.valrevexComboBox()
        Me.lblFrameMode = New VALREVEXTypes.valrevexHeader()
        Me.lblPortMode = New VALREVEXTypes.valrevexHeader()
        Me.LinePortMode = New VALREVEXTypes.valrevexComboBox()
        Me.grbTdmSetup = New System.Windows.Forms.GroupBox()
        Me.E100Mode_4 = New VALREVEXTypes.valrevexCheckBox()
        Me.E100Mode_3 = New VALREVEXTypes.valrevexCheckBox()
        Me.E100Mode_2 = New VALREVEXTypes.valrevexCheckBox()
        Me.lblEther100Mode = New VALREVEXTypes.valrevexHeader()
        Me.E100Mode_1 = New VALREVEXTypes.valrevexCheckBox()
        Me.lblTdm4 = New System.Windows.Forms.Label()
        Me.lblTdm3 = New System.Windows.Forms.Label()
        Me.lblTdm2 = New System.Windows.Forms.Label()
        Me.lblTdm1 = New System.Windows.Forms.Label()
        Me.Topology4 = New VALREVEXTypes.valrevexComboBox()
        Me.Topology3 = New VALREVEXTypes.valrevexComboBox()
        Me.Topology2 = New VALREVEXTypes.valrevexComboBox()
        Me.lblTopology = New VALREVEXTypes.valrevexHeader()
        Me.Topology1x = New VALREVEXTypes.valrevexComboBox()
        Me.GbeTdmSlotsContainer = New GbeTdmSlots()
        Me.ValrevexGbeTdmIn1 = New VALREVEXTypes.valrevexGbeTdmIn()
        Me.TabLine = New System.Windows.Forms.TabPage()
        Me.grbSide = New System.Windows.Forms.GroupBox()
        Me.RightButton = New System.Windows.Forms.RadioButton()
        Me.LeftButton = New System.Windows.Forms.RadioButton()
        Me.grbTdm = New System.Windows.Forms.GroupBox()
        Me.Tdm2Sel = New System.Windows.Forms.RadioButton()
        Me.Tdm1Sel = New System.Windows.Forms.RadioButton()
        Me.Tdm4Sel = New System.Windows.Forms.RadioButton()
        Me.Tdm3Sel = New System.Windows.Forms.RadioButton()
        Me.grbLine = New System.Windows.Forms.GroupBox()
        Me.clrCvCounts = New VALREVEXTypes.valrevexCheckBox()
        Me.lblPortMode1 = New VALREVEXTypes.valrevexLabel()
        Me.ValrevexGbeLineL = New VALREVEXTypes.valrevexGbeLine()
        Me.ValrevexGbeLineR = New VALREVEXTypes.valrevexGbeLine()
        Me.TabSummary = New System.Windows.Forms.TabPage()
        Me.grbEther = New System.Windows.Forms.GroupBox()
        Me.CopyPort = New VALREVEXTypes.valrevexCheckBox()
        Me.ValrevexGbeStatus1 = New VALREVEXTypes.valrevexGbeStatus()
        Me.ValrevexGbeSummaryEth1 = New VALREVEXTypes.valrevexGbeSummaryEth()
        Me.ValrevexGbeSummary1 = New VALREVEXTypes.valrevexGbeSummary()
        Me.grbLearnSetup = New System.Windows.Forms.GroupBox()
        Me.ValrevexGbeIntruder1 = New VALREVEXTypes.valrevexGbeIntruder()
        Me.ValrevexGbeSecCount1 = New VALREVEXTypes.valrevexGbeSecCount()
        Me.LanEntries = New VALREVEXTypes.valrevexLabel()
        Me.lblLanEntries = New VALREVEXTypes.valrevexHeader()
        Me.SecurityStatus8 = New VALREVEXTypes.valrevexLabel()
        Me.SecurityStatus7 = New VALREVEXTypes.valrevexLabel()
        Me.SecurityStatus6 = New VALREVEXTypes.valrevexLabel()
        Me.SecurityStatus5 = New VALREVEXTypes.valrevexLabel()
        Me.SecurityStatus4 = New VALREVEXTypes.valrevexLabel()
        Me.SecurityStatus3 = New VALREVEXTypes.valrevexLabel()
        Me.SecurityStatus2 = New VALREVEXTypes.valrevexLabel()
        Me.SecurityStatus1 = New VALREVEXTypes.valrevexLabel()
        Me.ValrevexGbeLearn1 = New VALREVEXTypes.valrevexGbeLearn()
        Me.TabDetails = New System.Windows.Forms.TabPage()
        Me.grbOutputRateLimit = New System.Windows.Forms.GroupBox()
        Me.OutRateLimit = New VALREVEXTypes.valrevexComboBox()
        Me.lblOutRateLimit = New VALREVEXTypes.valrevexHeader()
        Me.grbPortStatus = New System.Windows.Forms.GroupBox()
        Me.lblPortStatus = New VALREVEXTypes.valrevexHeader()
        Me.ValrevexGbePortStatus1 = New VALREVEXTypes.valrevexGbePortStatus()
        Me.grbRateLimit = New System.Windows.Forms.GroupBox()
        Me.ValrevexGbeInRateLimit1 = New VALREVEXTypes.valrevexGbeInRateLimit()
        Me.grbPriorityAlg = New System.Windows.Forms.GroupBox()
        Me.ValrevexGbeEType1 = New VALREVEXTypes.valrevexGbeEType()
        Me.ValrevexGbePriority1 = New VALREVEXTypes.valrevexGbePriority()
        Me.grbPortConfig = New System.Windows.Forms.GroupBox()
        Me.ValrevexEt100EthPortLine1 = New VALREVEXTypes.valrevexEt100EthPortLine()
        Me.MdiSelected = New VALREVEXTypes.valrevexLabel()
        Me.lblInUse = New System.Windows.Forms.Label()
        Me.RateSelected = New VALREVEXTypes.valrevexLabel()
        Me.grbPortSel1 = New System.Windows.Forms.GroupBox()
        Me.PortSelect2 = New VALREVEXTypes.valrevexGbePortSelect()
        Me.grbSfpStatus = New System.Windows.Forms.GroupBox()
        Me.ValrevexSfpStatus1 = New VALREVEXTypes.valrevexSfpStatus()
        Me.ValrevexGbeSfpStatus1 = New VALREVEXTypes.valrevexGbeSfpStatus()
        Me.TabQvLans = New System.Windows.Forms.TabPage()
        Me.grbPvlanMembers = New System.Windows.Forms.GroupBox()
        Me.GbePvLanMembers1 = New GbePvLanMembers()
        Me.GbePvLanMembers2 = New GbePvLanMembers()
        Me.GbePvLanMembers3 = New GbePvLanMembers()
        Me.GbePvLanMembers4 = New GbePvLanMembers()
        Me.GbePvLanMembers5 = New GbePvLanMembers()
        Me.GbePvLanMembers6 = New GbePvLanMembers()
        Me.GbePvLanMembers7 = New GbePvLanMembers()
        Me.GbePvLanMembers8 = New GbePvLanMembers()
        Me.grbPortSel2 = New System.Windows.Forms.GroupBox()
        Me.PortSelect3 = New VALREVEXTypes.valrevexGbePortSelect()
        Me.lblVlanNote1 = New System.Windows.Forms.Label()
        Me.lblVlanNote = New System.Windows.Forms.Label()
        Me.grbPortType = New System.Windows.Forms.GroupBox()
        Me.lblPvid = New VALREVEXTypes.valrevexHeader()
        Me.PortType = New VALREVEXTypes.valrevexLabel()
        Me.lblPortType = New VALREVEXTypes.valrevexHeader()
        Me.DfltQvid1 = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.DfltQvid8 = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.lblDfltQvid = New VALREVEXTypes.valrevexHeader()
        Me.DfltQvid7 = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.DfltQvid6 = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.DfltQvid5 = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.DfltQvid4 = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.Pvid = New VALREVEXTypes.valrevexLabel()
        Me.pvidGroup = New System.Windows.Forms.Label()
        Me.DfltQvid3 = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.DfltQvid2 = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.grbFiltering = New System.Windows.Forms.GroupBox()
        Me.ValrevexGbeQvFilter1 = New VALREVEXTypes.valrevexGbeQvFilter()
        Me.grbQVLanStaticMembers = New System.Windows.Forms.GroupBox()
        Me.lblDfltQvlan = New System.Windows.Forms.Label()
        Me.clrQvMembers = New VALREVEXTypes.valrevexCheckBox()
        Me.QvPanel = New System.Windows.Forms.Panel()
        Me.QvLanMembers1 = New VALREVEXTypes.valrevexGbeQvLanMembers()
        Me.lblEgressMode3 = New System.Windows.Forms.Label()
        Me.lblEgressMode2 = New System.Windows.Forms.Label()
        Me.lblEgressMode1 = New System.Windows.Forms.Label()
        Me.lblQvid3 = New System.Windows.Forms.Label()
        Me.lblQvid2 = New System.Windows.Forms.Label()
        Me.lblQvid1 = New System.Windows.Forms.Label()
        Me.QvLanMembers8 = New VALREVEXTypes.valrevexGbeQvLanMembers()
        Me.QvLanMembers7 = New VALREVEXTypes.valrevexGbeQvLanMembers()
        Me.QvLanMembers6 = New VALREVEXTypes.valrevexGbeQvLanMembers()
        Me.QvLanMembers5 = New VALREVEXTypes.valrevexGbeQvLanMembers()
        Me.QvLanMembers4 = New VALREVEXTypes.valrevexGbeQvLanMembers()
        Me.QvLanMembers3 = New VALREVEXTypes.valrevexGbeQvLanMembers()
        Me.QvLanMembers2 = New VALREVEXTypes.valrevexGbeQvLanMembers()
        Me.grbDefaultId = New System.Windows.Forms.GroupBox()
        Me.lblPort = New VALREVEXTypes.valrevexHeader()
        Me.lblDefaultQvId = New VALREVEXTypes.valrevexHeader()
        Me.DefaultQvid9 = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.DefaultQvid = New VALREVEXTypes.valrevexLabel()
        Me.TabPortStats = New System.Windows.Forms.TabPage()
        Me.hide2d = New System.Windows.Forms.Panel()
        Me.hide2b = New System.Windows.Forms.Panel()
        Me.hide1d = New System.Windows.Forms.Panel()
        Me.hibe1b = New System.Windows.Forms.Panel()
        Me.hide1c = New System.Windows.Forms.Panel()
        Me.hide1a = New System.Windows.Forms.Panel()
        Me.Hide2c = New System.Windows.Forms.Panel()
        Me.Hide2a = New System.Windows.Forms.Panel()
        Me.grbStatsMode = New System.Windows.Forms.GroupBox()
        Me.lblStatsMode = New VALREVEXTypes.valrevexHeader()
        Me.StatsMode = New VALREVEXTypes.valrevexComboBox()
        Me.grbPortSel = New System.Windows.Forms.GroupBox()
        Me.PortSelect1 = New VALREVEXTypes.valrevexGbePortSelect()
        Me.grbPortConfig01 = New System.Windows.Forms.GroupBox()
        Me.clrCounters = New VALREVEXTypes.valrevexCheckBox()
        Me.grbFrameCounts = New System.Windows.Forms.GroupBox()
        Me.Multi = New System.Windows.Forms.PictureBox()
        Me.ValrevexGbeStats1 = New VALREVEXTypes.valrevexGbeStats()
        Me.TabMacTable = New System.Windows.Forms.TabPage()
        Me.grbMacSetup1 = New System.Windows.Forms.GroupBox()
        Me.AtuEntries = New VALREVEXTypes.valrevexLabel()
        Me.lblAtuEntries = New VALREVEXTypes.valrevexHeader()
        Me.lblMacEntries = New VALREVEXTypes.valrevexHeader()
        Me.MacEntries = New VALREVEXTypes.valrevexLabel()
        Me.AgingTime = New VALREVEXTypes.valrevexComboBox()
        Me.lblAgingTime = New VALREVEXTypes.valrevexHeader()
        Me.clrAllMac = New VALREVEXTypes.valrevexCheckBox()
        Me.MacTabControl = New System.Windows.Forms.TabControl()
        Me.tpAllowed = New System.Windows.Forms.TabPage()
        Me.grbAllowedSel = New System.Windows.Forms.GroupBox()
        Me.PortSelect4 = New VALREVEXTypes.valrevexGbePortSelect()
        Me.grbAllowed = New System.Windows.Forms.GroupBox()
        Me.ValrevexGbeMacAllowed8 = New VALREVEXTypes.valrevexGbeMacAllowed()
        Me.ValrevexGbeMacAllowed7 = New VALREVEXTypes.valrevexGbeMacAllowed()
        Me.ValrevexGbeMacAllowed6 = New VALREVEXTypes.valrevexGbeMacAllowed()
        Me.ValrevexGbeMacAllowed5 = New VALREVEXTypes.valrevexGbeMacAllowed()
        Me.ValrevexGbeMacAllowed4 = New VALREVEXTypes.valrevexGbeMacAllowed()
        Me.ValrevexGbeMacAllowed3 = New VALREVEXTypes.valrevexGbeMacAllowed()
        Me.ValrevexGbeMacAllowed2 = New VALREVEXTypes.valrevexGbeMacAllowed()
        Me.lblQvid = New System.Windows.Forms.Label()
        Me.lblMacAllowed = New System.Windows.Forms.Label()
        Me.ValrevexGbeMacAllowed1 = New VALREVEXTypes.valrevexGbeMacAllowed()
        Me.cmdAdd = New System.Windows.Forms.Button()
        Me.cmdEdit = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.PortTypeM = New VALREVEXTypes.valrevexLabel()
        Me.grbEdit = New System.Windows.Forms.GroupBox()
        Me.GbeAddressToAdd1 = New Global.VALREVEX.gbeAddressToAdd()
        Me.tpMacTable = New System.Windows.Forms.TabPage()
        Me.grbMacTable = New System.Windows.Forms.GroupBox()
        Me.ValrevexGbeMacTable1 = New VALREVEXTypes.valrevexGbeMacTable()
        Me.QvidSelect = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.lblQvidSelect = New System.Windows.Forms.Label()
        Me.FilterByQvlan = New VALREVEXTypes.valrevexCheckBox()
        Me.CurrentPvid = New VALREVEXTypes.valrevexLabel()
        Me.PvLanSelect = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdPrev = New System.Windows.Forms.Button()
        Me.PvIdSelect = New System.Windows.Forms.Label()
        Me.clrMacTbl = New VALREVEXTypes.valrevexCheckBox()
        Me.grbMacToDelete = New System.Windows.Forms.GroupBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.ValrevexGbeMacDelete1 = New VALREVEXTypes.valrevexGbeMacDelete()
        Me.PvlanInDot1QMode = New VALREVEXTypes.valrevexLabel()
        Me.clrQvlan = New VALREVEXTypes.valrevexCheckBox()
        Me.TabTraffPass = New System.Windows.Forms.TabPage()
        Me.grbTrafficPassed = New System.Windows.Forms.GroupBox()
        Me.ValrevexGbeTraffPassed1 = New VALREVEXTypes.valrevexGbeTraffPassed()
        Me.grbTdmSel = New System.Windows.Forms.GroupBox()
        Me.TdmSel4 = New System.Windows.Forms.RadioButton()
        Me.TdmSel3 = New System.Windows.Forms.RadioButton()
        Me.TdmSel2 = New System.Windows.Forms.RadioButton()
        Me.TdmSel1 = New System.Windows.Forms.RadioButton()
        Me.clrQueueCounts = New VALREVEXTypes.valrevexCheckBox()
        Me.TabTraffLost = New System.Windows.Forms.TabPage()
        Me.grbTrafficLost = New System.Windows.Forms.GroupBox()
        Me.ValrevexGbeTraffLost1 = New VALREVEXTypes.valrevexGbeTraffLost()
        Me.grbTdmSelect = New System.Windows.Forms.GroupBox()
        Me.Tdm4 = New System.Windows.Forms.RadioButton()
        Me.Tdm3 = New System.Windows.Forms.RadioButton()
        Me.Tdm2 = New System.Windows.Forms.RadioButton()
        Me.Tdm1 = New System.Windows.Forms.RadioButton()
        Me.clrQueueCounts1 = New VALREVEXTypes.valrevexCheckBox()
        Me.TabAdvanced = New System.Windows.Forms.TabPage()
        Me.grbAdvancedMessage = New System.Windows.Forms.GroupBox()
        Me.lblMessage2 = New System.Windows.Forms.Label()
        Me.lblMessage1 = New System.Windows.Forms.Label()
        Me.grbPTunkAssignments = New System.Windows.Forms.GroupBox()
        Me.cmdSetDefaults = New VALREVEXTypes.valrevexCheckBox()
        Me.ValrevexGbePTrunk1 = New VALREVEXTypes.valrevexGbePTrunk()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdPreset = New System.Windows.Forms.Button()
        Me.EtherType = New VALREVEXTypes.valrevexSpinBoxInt()
        Me.MainTabControl.SuspendLayout()
        Me.TabMain.SuspendLayout()
        Me.grbTdmMonitor.SuspendLayout()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPorts.SuspendLayout()
        Me.grbPaddleboard.SuspendLayout()
        Me.grbPeaks.SuspendLayout()
        Me.grbSlots.SuspendLayout()
        Me.TabTdm.SuspendLayout()
        Me.grbLoadDefaults.SuspendLayout()
        Me.grbSecurity.SuspendLayout()
        Me.grbNetworkSetup.SuspendLayout()
        Me.grbTdmSetup.SuspendLayout()
        Me.TabLine.SuspendLayout()
        Me.grbSide.SuspendLayout()
        Me.grbTdm.SuspendLayout()
        Me.grbLine.SuspendLayout()
        Me.TabSummary.SuspendLayout()
        Me.grbEther.SuspendLayout()
        Me.grbLearnSetup.SuspendLayout()
        Me.TabDetails.SuspendLayout()
        Me.grbOutputRateLimit.SuspendLayout()
        Me.grbPortStatus.SuspendLayout()
        Me.grbRateLimit.SuspendLayout()
        Me.grbPriorityAlg.SuspendLayout()
        Me.grbPortConfig.SuspendLayout()
        Me.grbPortSel1.SuspendLayout()
        Me.grbSfpStatus.SuspendLayout()
        Me.TabQvLans.SuspendLayout()
        Me.grbPvlanMembers.SuspendLayout()
        Me.grbPortSel2.SuspendLayout()
        Me.grbPortType.SuspendLayout()
        CType(Me.DfltQvid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DfltQvid8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DfltQvid7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DfltQvid6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DfltQvid5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DfltQvid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DfltQvid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DfltQvid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbFiltering.SuspendLayout()
        Me.grbQVLanStaticMembers.SuspendLayout()
        Me.QvPanel.SuspendLayout()
        Me.grbDefaultId.SuspendLayout()
        CType(Me.DefaultQvid9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPortStats.SuspendLayout()
        Me.grbStatsMode.SuspendLayout()
        Me.grbPortSel.SuspendLayout()
        Me.grbPortConfig01.SuspendLayout()
        Me.grbFrameCounts.SuspendLayout()
        CType(Me.Multi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabMacTable.SuspendLayout()
        Me.grbMacSetup1.SuspendLayout()
        Me.MacTabControl.SuspendLayout()
        Me.tpAllowed.SuspendLayout()
        Me.grbAllowedSel.SuspendLayout()
        Me.grbAllowed.SuspendLayout()
        Me.grbEdit.SuspendLayout()
        Me.tpMacTable.SuspendLayout()
        Me.grbMacTable.SuspendLayout()
        CType(Me.QvidSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PvLanSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMacToDelete.SuspendLayout()
        Me.TabTraffPass.SuspendLayout()
        Me.grbTrafficPassed.SuspendLayout()
        Me.grbTdmSel.SuspendLayout()
        Me.TabTraffLost.SuspendLayout()
        Me.grbTrafficLost.SuspendLayout()
        Me.grbTdmSelect.SuspendLayout()
        Me.TabAdvanced.SuspendLayout()
        Me.grbAdvancedMessage.SuspendLayout()
        Me.grbPTunkAssignments.SuspendLayout()
        CType(Me.EtherType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(700, 24)
        Me.lblUnitName.Text = "Ether-1000 (86498-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 647)
        Me.lblHelp.Size = New System.Drawing.Size(700, 47)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabMain)
        Me.MainTabControl.Controls.Add(Me.TabTdm)
        Me.MainTabControl.Controls.Add(Me.TabLine)
        Me.MainTabControl.Controls.Add(Me.TabSummary)
        Me.MainTabControl.Controls.Add(Me.TabDetails)
        Me.MainTabControl.Controls.Add(Me.TabQvLans)
        Me.MainTabControl.Controls.Add(Me.TabPortStats)
        Me.MainTabControl.Controls.Add(Me.TabMacTable)
        Me.MainTabControl.Controls.Add(Me.TabTraffPass)
        Me.MainTabControl.Controls.Add(Me.TabTraffLost)
        Me.MainTabControl.Controls.Add(Me.TabAdvanced)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.ImageList = Me.ImageList1
        Me.MainTabControl.Location = New System.Drawing.Point(8, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(690, 610)
        Me.MainTabControl.TabIndex = 340
        Me.MainTabControl.Visible = False
        '
        'TabMain
        '
        Me.TabMain.BackColor = System.Drawing.SystemColors.Control
        Me.TabMain.Controls.Add(Me.grbTdmMonitor)
        Me.TabMain.Controls.Add(Me.grbUnitMonitor)
        Me.TabMain.Controls.Add(Me.grbLocation)
        Me.TabMain.Controls.Add(Me.grbPorts)
        Me.TabMain.Controls.Add(Me.grbPaddleboard)
        Me.TabMain.Controls.Add(Me.grbPeaks)
        Me.TabMain.Controls.Add(Me.grbSlots)
        Me.TabMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabMain.Location = New System.Drawing.Point(4, 23)
        Me.TabMain.Name = "TabMain"
        Me.TabMain.Size = New System.Drawing.Size(682, 583)
        Me.TabMain.TabIndex = 0
        Me.TabMain.Text = "Main"
        '
        'grbTdmMonitor
        '
        Me.grbTdmMonitor.Controls.Add(Me.lblTdm2Latency)
        Me.grbTdmMonitor.Controls.Add(Me.lblTdm3Latency)
        Me.grbTdmMonitor.Controls.Add(Me.lblTdm4Latency)
        Me.grbTdmMonitor.Controls.Add(Me.lblTdm1Latency)
        Me.grbTdmMonitor.Controls.Add(Me.HopLimit4)
        Me.grbTdmMonitor.Controls.Add(Me.HopLimit3)
        Me.grbTdmMonitor.Controls.Add(Me.HopLimit2)
        Me.grbTdmMonitor.Controls.Add(Me.HopLimit1)
        Me.grbTdmMonitor.Controls.Add(Me.lblHopLimit)
        Me.grbTdmMonitor.Controls.Add(Me.lblFarMacAddr)
        Me.grbTdmMonitor.Controls.Add(Me.lblFarUnit)
        Me.grbTdmMonitor.Controls.Add(Me.lblHopsSeen)
        Me.grbTdmMonitor.Controls.Add(Me.lblLatencyPk)
        Me.grbTdmMonitor.Controls.Add(Me.lblLatencyNow)
        Me.grbTdmMonitor.Controls.Add(Me.ValrevexGbeLatency4)
        Me.grbTdmMonitor.Controls.Add(Me.ValrevexGbeLatency3)
        Me.grbTdmMonitor.Controls.Add(Me.ValrevexGbeLatency2)
        Me.grbTdmMonitor.Controls.Add(Me.ValrevexGbeLatency1)
        Me.grbTdmMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTdmMonitor.Location = New System.Drawing.Point(4, 388)
        Me.grbTdmMonitor.Name = "grbTdmMonitor"
        Me.grbTdmMonitor.Size = New System.Drawing.Size(644, 154)
        Me.grbTdmMonitor.TabIndex = 350
        Me.grbTdmMonitor.TabStop = False
        Me.grbTdmMonitor.Text = "Network Monitor"
        '
        'lblTdm2Latency
        '
        Me.lblTdm2Latency.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTdm2Latency.Location = New System.Drawing.Point(222, 12)
        Me.lblTdm2Latency.Name = "lblTdm2Latency"
        Me.lblTdm2Latency.Size = New System.Drawing.Size(130, 18)
        Me.lblTdm2Latency.TabIndex = 965
        Me.lblTdm2Latency.Text = "TDM pipe #2"
        Me.lblTdm2Latency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTdm3Latency
        '
        Me.lblTdm3Latency.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTdm3Latency.Location = New System.Drawing.Point(352, 12)
        Me.lblTdm3Latency.Name = "lblTdm3Latency"
        Me.lblTdm3Latency.Size = New System.Drawing.Size(130, 18)
        Me.lblTdm3Latency.TabIndex = 964
        Me.lblTdm3Latency.Text = "TDM pipe #3"
        Me.lblTdm3Latency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTdm4Latency
        '
        Me.lblTdm4Latency.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTdm4Latency.Location = New System.Drawing.Point(482, 12)
        Me.lblTdm4Latency.Name = "lblTdm4Latency"
        Me.lblTdm4Latency.Size = New System.Drawing.Size(130, 18)
        Me.lblTdm4Latency.TabIndex = 963
        Me.lblTdm4Latency.Text = "TDM pipe #4"
        Me.lblTdm4Latency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTdm1Latency
        '
        Me.lblTdm1Latency.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTdm1Latency.Location = New System.Drawing.Point(92, 12)
        Me.lblTdm1Latency.Name = "lblTdm1Latency"
        Me.lblTdm1Latency.Size = New System.Drawing.Size(130, 18)
        Me.lblTdm1Latency.TabIndex = 962
        Me.lblTdm1Latency.Text = "TDM pipe #1"
        Me.lblTdm1Latency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HopLimit4
        '
        Me.HopLimit4.BackColor = System.Drawing.SystemColors.Control
        Me.HopLimit4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HopLimit4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HopLimit4.ForeColor = System.Drawing.Color.Black
        Me.HopLimit4.FormatToType = VALREVEXTypes.valrevexLabel.FormatType.None
        Me.HopLimit4.Location = New System.Drawing.Point(484, 127)
        Me.HopLimit4.Name = "HopLimit4"
        Me.HopLimit4.Size = New System.Drawing.Size(126, 19)
        Me.HopLimit4.TabIndex = 872
        Me.HopLimit4.Text = "-"
        Me.HopLimit4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HopLimit4.valrevexDisableBackColor = False
        Me.HopLimit4.valrevexDisableText = False
        Me.HopLimit4.valrevexDpArrayIndex = 3
        Me.HopLimit4.valrevexDpName = "HopLimit"
        Me.HopLimit4.valrevexGrpIndex = CType(1, Short)
        '
        'HopLimit3
        '
        Me.HopLimit3.BackColor = System.Drawing.SystemColors.Control
        Me.HopLimit3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HopLimit3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HopLimit3.ForeColor = System.Drawing.Color.Black
        Me.HopLimit3.FormatToType = VALREVEXTypes.valrevexLabel.FormatType.None
        Me.HopLimit3.Location = New System.Drawing.Point(354, 127)
        Me.HopLimit3.Name = "HopLimit3"
        Me.HopLimit3.Size = New System.Drawing.Size(126, 19)
        Me.HopLimit3.TabIndex = 871
        Me.HopLimit3.Text = "-"
        Me.HopLimit3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HopLimit3.valrevexDisableBackColor = False
        Me.HopLimit3.valrevexDisableText = False
        Me.HopLimit3.valrevexDpArrayIndex = 2
        Me.HopLimit3.valrevexDpName = "HopLimit"
        Me.HopLimit3.valrevexGrpIndex = CType(1, Short)
        '
        'HopLimit2
        '
        Me.HopLimit2.BackColor = System.Drawing.SystemColors.Control
        Me.HopLimit2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HopLimit2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HopLimit2.ForeColor = System.Drawing.Color.Black
        Me.HopLimit2.FormatToType = VALREVEXTypes.valrevexLabel.FormatType.None
        Me.HopLimit2.Location = New System.Drawing.Point(224, 127)
        Me.HopLimit2.Name = "HopLimit2"
        Me.HopLimit2.Size = New System.Drawing.Size(126, 19)
        Me.HopLimit2.TabIndex = 870
        Me.HopLimit2.Text = "-"
        Me.HopLimit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HopLimit2.valrevexDisableBackColor = False
        Me.HopLimit2.valrevexDisableText = False
        Me.HopLimit2.valrevexDpArrayIndex = 1
        Me.HopLimit2.valrevexDpName = "HopLimit"
        Me.HopLimit2.valrevexGrpIndex = CType(1, Short)
        '
        'HopLimit1
        '
        Me.HopLimit1.BackColor = System.Drawing.SystemColors.Control
        Me.HopLimit1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HopLimit1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HopLimit1.ForeColor = System.Drawing.Color.Black
        Me.HopLimit1.FormatToType = VALREVEXTypes.valrevexLabel.FormatType.None
        Me.HopLimit1.Location = New System.Drawing.Point(94, 127)
        Me.HopLimit1.Name = "HopLimit1"
        Me.HopLimit1.Size = New System.Drawing.Size(126, 19)
        Me.HopLimit1.TabIndex = 869
        Me.HopLimit1.Text = "-"
        Me.HopLimit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HopLimit1.valrevexDisableBackColor = False
        Me.HopLimit1.valrevexDisableText = False
        Me.HopLimit1.valrevexDpName = "HopLimit"
        Me.HopLimit1.valrevexGrpIndex = CType(1, Short)
        '
        'lblHopLimit
        '
        Me.lblHopLimit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHopLimit.Location = New System.Drawing.Point(6, 127)
        Me.lblHopLimit.Name = "lblHopLimit"
        Me.lblHopLimit.Size = New System.Drawing.Size(86, 19)
        Me.lblHopLimit.TabIndex = 605
        Me.lblHopLimit.Text = "Total Hops"
        Me.lblHopLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHopLimit.valrevexDpName = "HopLimit"
        Me.lblHopLimit.valrevexGrpIndex = CType(1, Short)
        '
        'lblFarMacAddr
        '
        Me.lblFarMacAddr.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarMacAddr.Location = New System.Drawing.Point(6, 111)
        Me.lblFarMacAddr.Name = "lblFarMacAddr"
        Me.lblFarMacAddr.Size = New System.Drawing.Size(86, 15)
        Me.lblFarMacAddr.TabIndex = 598
        Me.lblFarMacAddr.Text = "Adjacent MAC"
        Me.lblFarMacAddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarMacAddr.valrevexDpName = "MacAddrL"
        Me.lblFarMacAddr.valrevexGrpIndex = CType(2, Short)
        '
        'lblFarUnit
        '
        Me.lblFarUnit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarUnit.Location = New System.Drawing.Point(6, 96)
        Me.lblFarUnit.Name = "lblFarUnit"
        Me.lblFarUnit.Size = New System.Drawing.Size(86, 15)
        Me.lblFarUnit.TabIndex = 584
        Me.lblFarUnit.Text = "Farthest Unit"
        Me.lblFarUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarUnit.valrevexDpName = "FarLeft"
        Me.lblFarUnit.valrevexGrpIndex = CType(2, Short)
        '
        'lblHopsSeen
        '
        Me.lblHopsSeen.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHopsSeen.Location = New System.Drawing.Point(6, 81)
        Me.lblHopsSeen.Name = "lblHopsSeen"
        Me.lblHopsSeen.Size = New System.Drawing.Size(86, 15)
        Me.lblHopsSeen.TabIndex = 583
        Me.lblHopsSeen.Text = "Hops Seen"
        Me.lblHopsSeen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHopsSeen.valrevexDpName = "RingHopsL"
        Me.lblHopsSeen.valrevexGrpIndex = CType(2, Short)
        '
        'lblLatencyPk
        '
        Me.lblLatencyPk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatencyPk.Location = New System.Drawing.Point(6, 66)
        Me.lblLatencyPk.Name = "lblLatencyPk"
        Me.lblLatencyPk.Size = New System.Drawing.Size(86, 15)
        Me.lblLatencyPk.TabIndex = 582
        Me.lblLatencyPk.Text = "Latency Peak"
        Me.lblLatencyPk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLatencyPk.valrevexDpName = "LatencyPkRL"
        Me.lblLatencyPk.valrevexGrpIndex = CType(2, Short)
        '
        'lblLatencyNow
        '
        Me.lblLatencyNow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLatencyNow.Location = New System.Drawing.Point(6, 51)
        Me.lblLatencyNow.Name = "lblLatencyNow"
        Me.lblLatencyNow.Size = New System.Drawing.Size(86, 15)
        Me.lblLatencyNow.TabIndex = 581
        Me.lblLatencyNow.Text = "Latency Now"
        Me.lblLatencyNow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLatencyNow.valrevexDpName = "LatencyRL"
        Me.lblLatencyNow.valrevexGrpIndex = CType(2, Short)
        '
        'ValrevexGbeLatency4
        '
        Me.ValrevexGbeLatency4.Location = New System.Drawing.Point(482, 29)
        Me.ValrevexGbeLatency4.Name = "ValrevexGbeLatency4"
        Me.ValrevexGbeLatency4.Size = New System.Drawing.Size(130, 100)
        Me.ValrevexGbeLatency4.TabIndex = 494
        Me.ValrevexGbeLatency4.vcidpArrayIndex = CType(3, Short)
        Me.ValrevexGbeLatency4.valrevexGrpIndex = CType(2, Short)
        '
        'ValrevexGbeLatency3
        '
        Me.ValrevexGbeLatency3.Location = New System.Drawing.Point(352, 29)
        Me.ValrevexGbeLatency3.Name = "ValrevexGbeLatency3"
        Me.ValrevexGbeLatency3.Size = New System.Drawing.Size(130, 100)
        Me.ValrevexGbeLatency3.TabIndex = 493
        Me.ValrevexGbeLatency3.vcidpArrayIndex = CType(2, Short)
        Me.ValrevexGbeLatency3.valrevexGrpIndex = CType(2, Short)
        '
        'ValrevexGbeLatency2
        '
        Me.ValrevexGbeLatency2.Location = New System.Drawing.Point(222, 29)
        Me.ValrevexGbeLatency2.Name = "ValrevexGbeLatency2"
        Me.ValrevexGbeLatency2.Size = New System.Drawing.Size(130, 100)
        Me.ValrevexGbeLatency2.TabIndex = 492
        Me.ValrevexGbeLatency2.vcidpArrayIndex = CType(1, Short)
        Me.ValrevexGbeLatency2.valrevexGrpIndex = CType(2, Short)
        '
        'ValrevexGbeLatency1
        '
        Me.ValrevexGbeLatency1.Location = New System.Drawing.Point(92, 29)
        Me.ValrevexGbeLatency1.Name = "ValrevexGbeLatency1"
        Me.ValrevexGbeLatency1.Size = New System.Drawing.Size(130, 100)
        Me.ValrevexGbeLatency1.TabIndex = 491
        Me.ValrevexGbeLatency1.valrevexGrpIndex = CType(2, Short)
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.UnitStatus)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(344, 330)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(304, 56)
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
        Me.UnitStatus.FormatToType = VALREVEXTypes.valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(120, 14)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(176, 18)
        Me.UnitStatus.TabIndex = 616
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = CType(2, Short)
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 32)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(82, 18)
        Me.lblUnitTemperature.TabIndex = 612
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = CType(2, Short)
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = VALREVEXTypes.valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(120, 32)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(176, 18)
        Me.UnitTemperature.TabIndex = 613
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = CType(2, Short)
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(82, 18)
        Me.lblUnitStatus.TabIndex = 615
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = CType(2, Short)
        '
        'grbLocation
        '
        Me.grbLocation.Controls.Add(Me.Rack)
        Me.grbLocation.Controls.Add(Me.Shelf)
        Me.grbLocation.Controls.Add(Me.lblRack)
        Me.grbLocation.Controls.Add(Me.lblShelf)
        Me.grbLocation.Controls.Add(Me.lblSlot)
        Me.grbLocation.Controls.Add(Me.Slot)
        Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbLocation.Location = New System.Drawing.Point(4, 330)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(304, 56)
        Me.grbLocation.TabIndex = 340
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(45, 20)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(48, 21)
        Me.Rack.TabIndex = 251
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = CType(64, Byte)
        Me.Rack.valrevexDpMin = CType(1, Byte)
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = CType(1, Short)
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(144, 20)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(48, 21)
        Me.Shelf.TabIndex = 249
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = CType(64, Byte)
        Me.Shelf.valrevexDpMin = CType(1, Byte)
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = CType(1, Short)
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(8, 20)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(33, 21)
        Me.lblRack.TabIndex = 252
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = CType(1, Short)
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(105, 20)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(34, 21)
        Me.lblShelf.TabIndex = 250
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = CType(1, Short)
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(204, 20)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(30, 21)
        Me.lblSlot.TabIndex = 248
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = CType(1, Short)
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(239, 20)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(48, 21)
        Me.Slot.TabIndex = 247
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = CType(15, Byte)
        Me.Slot.valrevexDpMin = CType(1, Byte)
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = CType(1, Short)
        '
        'grbPorts
        '
        Me.grbPorts.Controls.Add(Me.BerThresh)
        Me.grbPorts.Controls.Add(Me.lblBerThresh)
        Me.grbPorts.Controls.Add(Me.ValrevexGbePortInfo1)
        Me.grbPorts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPorts.Location = New System.Drawing.Point(4, -1)
        Me.grbPorts.Name = "grbPorts"
        Me.grbPorts.Size = New System.Drawing.Size(644, 246)
        Me.grbPorts.TabIndex = 21
        Me.grbPorts.TabStop = False
        Me.grbPorts.Text = "Unit Info"
        '
        'BerThresh
        '
        Me.BerThresh.BackColor = System.Drawing.SystemColors.Window
        Me.BerThresh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BerThresh.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerThresh.ForeColor = System.Drawing.Color.Black
        Me.BerThresh.FormatToType = VALREVEXTypes.valrevexComboBox.FormatType.None
        Me.BerThresh.ItemHeight = 13
        Me.BerThresh.Location = New System.Drawing.Point(58, 212)
        Me.BerThresh.MaxDropDownItems = 15
        Me.BerThresh.Name = "BerThresh"
        Me.BerThresh.Size = New System.Drawing.Size(66, 21)
        Me.BerThresh.TabIndex = 581
        Me.BerThresh.valrevexDisableText = False
        Me.BerThresh.valrevexDpAdditionalValue = "-"
        Me.BerThresh.valrevexDpMax = CType(15, Byte)
        Me.BerThresh.valrevexDpMin = CType(1, Byte)
        Me.BerThresh.valrevexDpName = "B3BerThreshold"
        Me.BerThresh.valrevexGrpIndex = CType(1, Short)
        '
        'lblBerThresh
        '
        Me.lblBerThresh.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBerThresh.Location = New System.Drawing.Point(6, 215)
        Me.lblBerThresh.Name = "lblBerThresh"
        Me.lblBerThresh.Size = New System.Drawing.Size(54, 18)
        Me.lblBerThresh.TabIndex = 580
        Me.lblBerThresh.Text = "Alarm @"
        Me.lblBerThresh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBerThresh.valrevexDpName = "B3BerThreshold"
        Me.lblBerThresh.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexGbePortInfo1
        '
        Me.ValrevexGbePortInfo1.Location = New System.Drawing.Point(2, 12)
        Me.ValrevexGbePortInfo1.Name = "ValrevexGbePortInfo1"
        Me.ValrevexGbePortInfo1.Size = New System.Drawing.Size(624, 211)
        Me.ValrevexGbePortInfo1.TabIndex = 582
        Me.ValrevexGbePortInfo1.valrevexGrpIndex = CType(2, Short)
        '
        'grbPaddleboard
        '
        Me.grbPaddleboard.Controls.Add(Me.StatusB2)
        Me.grbPaddleboard.Controls.Add(Me.StatusA2)
        Me.grbPaddleboard.Controls.Add(Me.TypeA1)
        Me.grbPaddleboard.Controls.Add(Me.pbStatus)
        Me.grbPaddleboard.Controls.Add(Me.StatusB1)
        Me.grbPaddleboard.Controls.Add(Me.TypeB1)
        Me.grbPaddleboard.Controls.Add(Me.Paddleboard)
        Me.grbPaddleboard.Controls.Add(Me.lblPaddleboard)
        Me.grbPaddleboard.Controls.Add(Me.ModAb)
        Me.grbPaddleboard.Controls.Add(Me.lblExpA1)
        Me.grbPaddleboard.Controls.Add(Me.lblExpB5)
        Me.grbPaddleboard.Controls.Add(Me.StatusA1)
        Me.grbPaddleboard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPaddleboard.Location = New System.Drawing.Point(344, 248)
        Me.grbPaddleboard.Name = "grbPaddleboard"
        Me.grbPaddleboard.Size = New System.Drawing.Size(304, 80)
        Me.grbPaddleboard.TabIndex = 27
        Me.grbPaddleboard.TabStop = False
        Me.grbPaddleboard.Text = "Paddleboard Ports"
        '
        'StatusB2
        '
        Me.StatusB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusB2.Location = New System.Drawing.Point(176, 50)
        Me.StatusB2.Name = "StatusB2"
        Me.StatusB2.Size = New System.Drawing.Size(120, 18)
        Me.StatusB2.TabIndex = 87
        Me.StatusB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusA2
        '
        Me.StatusA2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusA2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusA2.Location = New System.Drawing.Point(176, 32)
        Me.StatusA2.Name = "StatusA2"
        Me.StatusA2.Size = New System.Drawing.Size(120, 18)
        Me.StatusA2.TabIndex = 86
        Me.StatusA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TypeA1
        '
        Me.TypeA1.BackColor = System.Drawing.SystemColors.Control
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
