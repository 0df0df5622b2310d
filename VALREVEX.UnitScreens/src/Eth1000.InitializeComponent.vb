Partial Class Eth1000
	Inherits UnitBaseControl

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.MainTabControl = New System.Windows.Forms.TabControl()
		Me.TabMain = New System.Windows.Forms.TabPage()
		Me.grbTdmMonitor = New System.Windows.Forms.GroupBox()
		Me.lblTdm2Latency = New System.Windows.Forms.Label()
		Me.lblTdm3Latency = New System.Windows.Forms.Label()
		Me.lblTdm4Latency = New System.Windows.Forms.Label()
		Me.lblTdm1Latency = New System.Windows.Forms.Label()
		Me.HopLimit4 = New valrevexLabel()
		Me.HopLimit3 = New valrevexLabel()
		Me.HopLimit2 = New valrevexLabel()
		Me.HopLimit1 = New valrevexLabel()
		Me.lblHopLimit = New valrevexHeader()
		Me.lblFarMacAddr = New valrevexHeader()
		Me.lblFarUnit = New valrevexHeader()
		Me.lblHopsSeen = New valrevexHeader()
		Me.lblLatencyPk = New valrevexHeader()
		Me.lblLatencyNow = New valrevexHeader()
		Me.ValrevexGbeLatency4 = New valrevexGbeLatency()
		Me.ValrevexGbeLatency3 = New valrevexGbeLatency()
		Me.ValrevexGbeLatency2 = New valrevexGbeLatency()
		Me.ValrevexGbeLatency1 = New valrevexGbeLatency()
		Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
		Me.UnitStatus = New valrevexLabel()
		Me.lblUnitTemperature = New valrevexHeader()
		Me.UnitTemperature = New valrevexLabel()
		Me.lblUnitStatus = New valrevexHeader()
		Me.grbLocation = New System.Windows.Forms.GroupBox()
		Me.Rack = New valrevexSpinBoxInt()
		Me.Shelf = New valrevexSpinBoxInt()
		Me.lblRack = New valrevexHeader()
		Me.lblShelf = New valrevexHeader()
		Me.lblSlot = New valrevexHeader()
		Me.Slot = New valrevexSpinBoxInt()
		Me.FwVersion1 = New valrevexLabel()
		Me.grbPorts = New System.Windows.Forms.GroupBox()
		Me.BerThresh = New valrevexComboBox()
		Me.lblBerThresh = New valrevexHeader()
		Me.ValrevexGbePortInfo1 = New valrevexGbePortInfo()
		Me.grbPaddleboard = New System.Windows.Forms.GroupBox()
		Me.StatusB2 = New System.Windows.Forms.Label()
		Me.StatusA2 = New System.Windows.Forms.Label()
		Me.TypeA1 = New valrevexLabel()
		Me.pbStatus = New valrevexLabel()
		Me.StatusB1 = New valrevexLabel()
		Me.TypeB1 = New valrevexLabel()
		Me.Paddleboard = New valrevexLabel()
		Me.lblPaddleboard = New valrevexHeader()
		Me.ModAb = New Global.VALREVEX.etComb()
		Me.lblExpA1 = New valrevexHeader()
		Me.lblExpB5 = New valrevexHeader()
		Me.StatusA1 = New valrevexLabel()
		Me.grbPeaks = New System.Windows.Forms.GroupBox()
		Me.PeakValid = New valrevexLabel()
		Me.lblPeakValid = New valrevexHeader()
		Me.PeakRatePeriod = New valrevexComboBox()
		Me.lblPeakRatePeriod = New valrevexHeader()
		Me.clrCV = New valrevexCheckBox()
		Me.clrPkHist = New valrevexCheckBox()
		Me.clrAll = New valrevexCheckBox()
		Me.grbSlots = New System.Windows.Forms.GroupBox()
		Me.NumSlots4m = New valrevexLabel()
		Me.Topology4m = New valrevexLabel()
		Me.NumSlots3m = New valrevexLabel()
		Me.Topology3m = New valrevexLabel()
		Me.NumSlots2m = New valrevexLabel()
		Me.Topology2m = New valrevexLabel()
		Me.NumSlots1m = New valrevexLabel()
		Me.Topology1m = New valrevexLabel()
		Me.TabTdm = New System.Windows.Forms.TabPage()
		Me.grbLoadDefaults = New System.Windows.Forms.GroupBox()
		Me.ldflt1 = New valrevexLabel()
		Me.FwVersion2 = New valrevexLabel()
		Me.cmdLoadDefaults = New System.Windows.Forms.Button()
		Me.LoadDefaults9 = New valrevexComboBox()
		Me.grbSecurity = New System.Windows.Forms.GroupBox()
		Me.SecurityMode1 = New valrevexComboBox()
		Me.grbNetworkSetup = New System.Windows.Forms.GroupBox()
		Me.FrameMode = New valrevexComboBox()
		Me.lblFrameMode = New valrevexHeader()
		Me.lblPortMode = New valrevexHeader()
		Me.LinePortMode = New valrevexComboBox()
		Me.grbTdmSetup = New System.Windows.Forms.GroupBox()
		Me.E100Mode_4 = New valrevexCheckBox()
		Me.E100Mode_3 = New valrevexCheckBox()
		Me.E100Mode_2 = New valrevexCheckBox()
		Me.lblEther100Mode = New valrevexHeader()
		Me.E100Mode_1 = New valrevexCheckBox()
		Me.lblTdm4 = New System.Windows.Forms.Label()
		Me.lblTdm3 = New System.Windows.Forms.Label()
		Me.lblTdm2 = New System.Windows.Forms.Label()
		Me.lblTdm1 = New System.Windows.Forms.Label()
		Me.Topology4 = New valrevexComboBox()
		Me.Topology3 = New valrevexComboBox()
		Me.Topology2 = New valrevexComboBox()
		Me.lblTopology = New valrevexHeader()
		Me.Topology1x = New valrevexComboBox()
		Me.ValrevexGbeTdmIn1 = New valrevexGbeTdmIn()
		Me.ValrevexGbeTdmSlots1 = New valrevexGbeTdmSlots()
		Me.NumSlots4 = New valrevexComboBox()
		Me.NumSlots3 = New valrevexComboBox()
		Me.NumSlots2 = New valrevexComboBox()
		Me.lblNumSlots = New valrevexHeader()
		Me.NumSlots1 = New valrevexComboBox()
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
		Me.FwVersion3 = New valrevexLabel()
		Me.clrCvCounts = New valrevexCheckBox()
		Me.lblNumSlots4 = New valrevexLabel()
		Me.lblNumSlots3 = New valrevexLabel()
		Me.lblPortMode1 = New valrevexLabel()
		Me.ValrevexGbeLineL = New valrevexGbeLine()
		Me.ValrevexGbeLineR = New valrevexGbeLine()
		Me.TabSummary = New System.Windows.Forms.TabPage()
		Me.grbEther = New System.Windows.Forms.GroupBox()
		Me.CopyPort = New valrevexCheckBox()
		Me.ValrevexGbeStatus1 = New valrevexGbeStatus()
		Me.ValrevexGbeSummaryEth1 = New valrevexGbeSummaryEth()
		Me.ValrevexGbeSummary1 = New valrevexGbeSummary()
		Me.grbLearnSetup = New System.Windows.Forms.GroupBox()
		Me.FwVersion4 = New valrevexLabel()
		Me.ValrevexGbeIntruder1 = New valrevexGbeIntruder()
		Me.ValrevexGbeSecCount1 = New valrevexGbeSecCount()
		Me.LanEntries = New valrevexLabel()
		Me.lblLanEntries = New valrevexHeader()
		Me.SecurityStatus8 = New valrevexLabel()
		Me.SecurityStatus7 = New valrevexLabel()
		Me.SecurityStatus6 = New valrevexLabel()
		Me.SecurityStatus5 = New valrevexLabel()
		Me.SecurityStatus4 = New valrevexLabel()
		Me.SecurityStatus3 = New valrevexLabel()
		Me.SecurityStatus2 = New valrevexLabel()
		Me.SecurityStatus1 = New valrevexLabel()
		Me.ValrevexGbeLearn1 = New valrevexGbeLearn()
		Me.TabDetails = New System.Windows.Forms.TabPage()
		Me.grbOutputRateLimit = New System.Windows.Forms.GroupBox()
		Me.FwVersion5 = New valrevexLabel()
		Me.OutRateLimit = New valrevexComboBox()
		Me.lblOutRateLimit = New valrevexHeader()
		Me.grbPortStatus = New System.Windows.Forms.GroupBox()
		Me.lblPortStatus = New valrevexHeader()
		Me.ValrevexGbePortStatus1 = New valrevexGbePortStatus()
		Me.grbRateLimit = New System.Windows.Forms.GroupBox()
		Me.ValrevexGbeInRateLimit1 = New valrevexGbeInRateLimit()
		Me.grbPriorityAlg = New System.Windows.Forms.GroupBox()
		Me.ValrevexGbeEType1 = New valrevexGbeEType()
		Me.ValrevexGbePriority1 = New valrevexGbePriority()
		Me.grbPortConfig = New System.Windows.Forms.GroupBox()
		Me.ValrevexEt100EthPortLine1 = New valrevexEt100EthPortLine()
		Me.MdiSelected = New valrevexLabel()
		Me.lblInUse = New System.Windows.Forms.Label()
		Me.RateSelected = New valrevexLabel()
		Me.grbPortSel1 = New System.Windows.Forms.GroupBox()
		Me.PortSelect2 = New valrevexGbePortSelect()
		Me.grbSfpStatus = New System.Windows.Forms.GroupBox()
		Me.ValrevexSfpStatus1 = New valrevexSfpStatus()
		Me.ValrevexGbeSfpStatus1 = New valrevexGbeSfpStatus()
		Me.TabQvLans = New System.Windows.Forms.TabPage()
		Me.grbPortSel2 = New System.Windows.Forms.GroupBox()
		Me.PortSelect3 = New valrevexGbePortSelect()
		Me.grbPvlanMembers = New System.Windows.Forms.GroupBox()
		Me.Pvpanel = New System.Windows.Forms.Panel()
		Me.PvlanMembers4 = New valrevexGbePvlanMembers()
		Me.PvlanMembers3 = New valrevexGbePvlanMembers()
		Me.PvlanMembers2 = New valrevexGbePvlanMembers()
		Me.PvlanMembers1 = New valrevexGbePvlanMembers()
		Me.PvlanInclude1 = New valrevexGbePvlanInclude()
		Me.PvlanInclude3 = New valrevexGbePvlanInclude()
		Me.PvlanInclude4 = New valrevexGbePvlanInclude()
		Me.PvlanInclude5 = New valrevexGbePvlanInclude()
		Me.PvlanInclude6 = New valrevexGbePvlanInclude()
		Me.PvlanInclude7 = New valrevexGbePvlanInclude()
		Me.PvlanInclude8 = New valrevexGbePvlanInclude()
		Me.PvlanInclude2 = New valrevexGbePvlanInclude()
		Me.lblVlanNote1 = New System.Windows.Forms.Label()
		Me.lblVlanNote = New System.Windows.Forms.Label()
		Me.grbPortType = New System.Windows.Forms.GroupBox()
		Me.lblPvid = New valrevexHeader()
		Me.PortType = New valrevexLabel()
		Me.lblPortType = New valrevexHeader()
		Me.DfltQvid1 = New valrevexSpinBoxInt()
		Me.DfltQvid8 = New valrevexSpinBoxInt()
		Me.lblDfltQvid = New valrevexHeader()
		Me.DfltQvid7 = New valrevexSpinBoxInt()
		Me.DfltQvid6 = New valrevexSpinBoxInt()
		Me.DfltQvid5 = New valrevexSpinBoxInt()
		Me.DfltQvid4 = New valrevexSpinBoxInt()
		Me.Pvid = New valrevexLabel()
		Me.pvidGroup = New System.Windows.Forms.Label()
		Me.DfltQvid3 = New valrevexSpinBoxInt()
		Me.DfltQvid2 = New valrevexSpinBoxInt()
		Me.grbDefaultId = New System.Windows.Forms.GroupBox()
		Me.lblPort = New valrevexHeader()
		Me.lblDefaultQvId = New valrevexHeader()
		Me.DefaultQvid9 = New valrevexSpinBoxInt()
		Me.DefaultQvid = New valrevexLabel()
		Me.grbFiltering = New System.Windows.Forms.GroupBox()
		Me.FwVersion6 = New valrevexLabel()
		Me.ValrevexGbeQvFilter1 = New valrevexGbeQvFilter()
		Me.grbQVLanStaticMembers = New System.Windows.Forms.GroupBox()
		Me.lblDfltQvlan = New System.Windows.Forms.Label()
		Me.clrQvMembers = New valrevexCheckBox()
		Me.QvPanel = New System.Windows.Forms.Panel()
		Me.lblEgressMode3 = New System.Windows.Forms.Label()
		Me.lblEgressMode2 = New System.Windows.Forms.Label()
		Me.lblEgressMode1 = New System.Windows.Forms.Label()
		Me.lblQvid3 = New System.Windows.Forms.Label()
		Me.lblQvid2 = New System.Windows.Forms.Label()
		Me.lblQvid1 = New System.Windows.Forms.Label()
		Me.QvLanMembers1 = New valrevexGbeQvLanMembers()
		Me.QvLanMembers8 = New valrevexGbeQvLanMembers()
		Me.QvLanMembers7 = New valrevexGbeQvLanMembers()
		Me.QvLanMembers6 = New valrevexGbeQvLanMembers()
		Me.QvLanMembers5 = New valrevexGbeQvLanMembers()
		Me.QvLanMembers4 = New valrevexGbeQvLanMembers()
		Me.QvLanMembers3 = New valrevexGbeQvLanMembers()
		Me.QvLanMembers2 = New valrevexGbeQvLanMembers()
		Me.TabControlQinQ = New System.Windows.Forms.TabControl()
		Me.tabPvlans = New System.Windows.Forms.TabPage()
		Me.tabQvlansQ = New System.Windows.Forms.TabPage()
		Me.QvRange2 = New valrevexGbeQvRange()
		Me.QvRange1 = New valrevexGbeQvRange()
		Me.QvInclude1 = New valrevexGbeQvInclude()
		Me.QvInclude8 = New valrevexGbeQvInclude()
		Me.QvInclude7 = New valrevexGbeQvInclude()
		Me.QvInclude6 = New valrevexGbeQvInclude()
		Me.QvInclude5 = New valrevexGbeQvInclude()
		Me.QvInclude4 = New valrevexGbeQvInclude()
		Me.QvInclude3 = New valrevexGbeQvInclude()
		Me.QvInclude2 = New valrevexGbeQvInclude()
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
		Me.FwVersion7 = New valrevexLabel()
		Me.lblStatsMode = New valrevexHeader()
		Me.StatsMode = New valrevexComboBox()
		Me.grbPortSel = New System.Windows.Forms.GroupBox()
		Me.PortSelect1 = New valrevexGbePortSelect()
		Me.grbPortConfig01 = New System.Windows.Forms.GroupBox()
		Me.clrCounters = New valrevexCheckBox()
		Me.grbFrameCounts = New System.Windows.Forms.GroupBox()
		Me.Multi = New System.Windows.Forms.PictureBox()
		Me.ValrevexGbeStats1 = New valrevexGbeStats()
		Me.TabMacTable = New System.Windows.Forms.TabPage()
		Me.grbMacSetup1 = New System.Windows.Forms.GroupBox()
		Me.AtuEntries = New valrevexLabel()
		Me.lblAtuEntries = New valrevexHeader()
		Me.lblMacEntries = New valrevexHeader()
		Me.MacEntries = New valrevexLabel()
		Me.AgingTime = New valrevexComboBox()
		Me.lblAgingTime = New valrevexHeader()
		Me.clrAllMac = New valrevexCheckBox()
		Me.FwVersion8 = New valrevexLabel()
		Me.MacTabControl = New System.Windows.Forms.TabControl()
		Me.tpAllowed = New System.Windows.Forms.TabPage()
		Me.grbAllowedSel = New System.Windows.Forms.GroupBox()
		Me.PortSelect4 = New valrevexGbePortSelect()
		Me.grbAllowed = New System.Windows.Forms.GroupBox()
		Me.ValrevexGbeMacAllowed8 = New valrevexGbeMacAllowed()
		Me.ValrevexGbeMacAllowed7 = New valrevexGbeMacAllowed()
		Me.ValrevexGbeMacAllowed6 = New valrevexGbeMacAllowed()
		Me.ValrevexGbeMacAllowed5 = New valrevexGbeMacAllowed()
		Me.ValrevexGbeMacAllowed4 = New valrevexGbeMacAllowed()
		Me.ValrevexGbeMacAllowed3 = New valrevexGbeMacAllowed()
		Me.ValrevexGbeMacAllowed2 = New valrevexGbeMacAllowed()
		Me.lblQvid = New System.Windows.Forms.Label()
		Me.lblMacAllowed = New System.Windows.Forms.Label()
		Me.ValrevexGbeMacAllowed1 = New valrevexGbeMacAllowed()
		Me.cmdAdd = New System.Windows.Forms.Button()
		Me.cmdEdit = New System.Windows.Forms.Button()
		Me.cmdDelete = New System.Windows.Forms.Button()
		Me.PortTypeM = New valrevexLabel()
		Me.grbEdit = New System.Windows.Forms.GroupBox()
		Me.GbeAddressToAdd1 = New Global.VALREVEX.gbeAddressToAdd()
		Me.tpMacTable = New System.Windows.Forms.TabPage()
		Me.grbMacTable = New System.Windows.Forms.GroupBox()
		Me.ValrevexGbeMacTable1 = New valrevexGbeMacTable()
		Me.QvidSelect = New valrevexSpinBoxInt()
		Me.lblQvidSelect = New System.Windows.Forms.Label()
		Me.FilterByQvlan = New valrevexCheckBox()
		Me.CurrentPvid = New valrevexLabel()
		Me.PvLanSelect = New valrevexSpinBoxInt()
		Me.cmdNext = New System.Windows.Forms.Button()
		Me.cmdPrev = New System.Windows.Forms.Button()
		Me.PvIdSelect = New System.Windows.Forms.Label()
		Me.clrMacTbl = New valrevexCheckBox()
		Me.grbMacToDelete = New System.Windows.Forms.GroupBox()
		Me.cmdCancel = New System.Windows.Forms.Button()
		Me.ValrevexGbeMacDelete1 = New valrevexGbeMacDelete()
		Me.PvlanInDot1QMode = New valrevexLabel()
		Me.clrQvlan = New valrevexCheckBox()
		Me.TabTraffPass = New System.Windows.Forms.TabPage()
		Me.grbTrafficPassed = New System.Windows.Forms.GroupBox()
		Me.FwVersion9 = New valrevexLabel()
		Me.ValrevexGbeTraffPassed1 = New valrevexGbeTraffPassed()
		Me.grbTdmSel = New System.Windows.Forms.GroupBox()
		Me.TdmSel4 = New System.Windows.Forms.RadioButton()
		Me.TdmSel3 = New System.Windows.Forms.RadioButton()
		Me.TdmSel2 = New System.Windows.Forms.RadioButton()
		Me.TdmSel1 = New System.Windows.Forms.RadioButton()
		Me.clrQueueCounts = New valrevexCheckBox()
		Me.TabTraffLost = New System.Windows.Forms.TabPage()
		Me.grbTrafficLost = New System.Windows.Forms.GroupBox()
		Me.FwVersion10 = New valrevexLabel()
		Me.ValrevexGbeTraffLost1 = New valrevexGbeTraffLost()
		Me.grbTdmSelect = New System.Windows.Forms.GroupBox()
		Me.Tdm4 = New System.Windows.Forms.RadioButton()
		Me.Tdm3 = New System.Windows.Forms.RadioButton()
		Me.Tdm2 = New System.Windows.Forms.RadioButton()
		Me.Tdm1 = New System.Windows.Forms.RadioButton()
		Me.clrQueueCounts1 = New valrevexCheckBox()
		Me.TabAdvanced = New System.Windows.Forms.TabPage()
		Me.grbAdvancedMessage = New System.Windows.Forms.GroupBox()
		Me.lblMessage2 = New System.Windows.Forms.Label()
		Me.lblMessage1 = New System.Windows.Forms.Label()
		Me.grbPTunkAssignments = New System.Windows.Forms.GroupBox()
		Me.FwVersion11 = New valrevexLabel()
		Me.cmdSetDefaults = New valrevexCheckBox()
		Me.ValrevexGbePTrunk1 = New valrevexGbePTrunk()
		Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
		Me.cmdPreset = New System.Windows.Forms.Button()
		Me.EtherType = New valrevexSpinBoxInt()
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
		Me.grbPortSel2.SuspendLayout()
		Me.grbPvlanMembers.SuspendLayout()
		Me.Pvpanel.SuspendLayout()
		Me.grbPortType.SuspendLayout()
		CType(Me.DfltQvid1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DfltQvid8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DfltQvid7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DfltQvid6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DfltQvid5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DfltQvid4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DfltQvid3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.DfltQvid2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grbDefaultId.SuspendLayout()
		CType(Me.DefaultQvid9, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grbFiltering.SuspendLayout()
		Me.grbQVLanStaticMembers.SuspendLayout()
		Me.QvPanel.SuspendLayout()
		Me.TabControlQinQ.SuspendLayout()
		Me.tabQvlansQ.SuspendLayout()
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
		Me.lblUnitName.Size = New System.Drawing.Size(704, 24)
		Me.lblUnitName.Text = "Ether-1000 (86498-01)"
		'
		'lblHelp
		'
		Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblHelp.Location = New System.Drawing.Point(0, 647)
		Me.lblHelp.Size = New System.Drawing.Size(704, 47)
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
		Me.MainTabControl.Size = New System.Drawing.Size(688, 610)
		Me.MainTabControl.TabIndex = 340
		Me.MainTabControl.Visible = False
		'
		'TabMain
		'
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
		Me.TabMain.Size = New System.Drawing.Size(680, 583)
		Me.TabMain.TabIndex = 0
		Me.TabMain.Text = "Main"
		Me.TabMain.UseVisualStyleBackColor = True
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
		Me.HopLimit4.FormatToType = valrevexLabel.FormatType.Hexadecimal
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
		Me.HopLimit4.valrevexGrpIndex = 1
		'
		'HopLimit3
		'
		Me.HopLimit3.BackColor = System.Drawing.SystemColors.Control
		Me.HopLimit3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.HopLimit3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HopLimit3.ForeColor = System.Drawing.Color.Black
		Me.HopLimit3.FormatToType = valrevexLabel.FormatType.Hexadecimal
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
		Me.HopLimit3.valrevexGrpIndex = 1
		'
		'HopLimit2
		'
		Me.HopLimit2.BackColor = System.Drawing.SystemColors.Control
		Me.HopLimit2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.HopLimit2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HopLimit2.ForeColor = System.Drawing.Color.Black
		Me.HopLimit2.FormatToType = valrevexLabel.FormatType.Hexadecimal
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
		Me.HopLimit2.valrevexGrpIndex = 1
		'
		'HopLimit1
		'
		Me.HopLimit1.BackColor = System.Drawing.SystemColors.Control
		Me.HopLimit1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.HopLimit1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HopLimit1.ForeColor = System.Drawing.Color.Black
		Me.HopLimit1.FormatToType = valrevexLabel.FormatType.Hexadecimal
		Me.HopLimit1.Location = New System.Drawing.Point(94, 127)
		Me.HopLimit1.Name = "HopLimit1"
		Me.HopLimit1.Size = New System.Drawing.Size(126, 19)
		Me.HopLimit1.TabIndex = 869
		Me.HopLimit1.Text = "-"
		Me.HopLimit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.HopLimit1.valrevexDisableBackColor = False
		Me.HopLimit1.valrevexDisableText = False
		Me.HopLimit1.valrevexDpName = "HopLimit"
		Me.HopLimit1.valrevexGrpIndex = 1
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
		Me.lblHopLimit.valrevexGrpIndex = 1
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
		Me.lblFarMacAddr.valrevexGrpIndex = 2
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
		Me.lblFarUnit.valrevexGrpIndex = 2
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
		Me.lblHopsSeen.valrevexGrpIndex = 2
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
		Me.lblLatencyPk.valrevexGrpIndex = 2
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
		Me.lblLatencyNow.valrevexGrpIndex = 2
		'
		'ValrevexGbeLatency4
		'
		Me.ValrevexGbeLatency4.Location = New System.Drawing.Point(482, 29)
		Me.ValrevexGbeLatency4.Name = "ValrevexGbeLatency4"
		Me.ValrevexGbeLatency4.Size = New System.Drawing.Size(130, 100)
		Me.ValrevexGbeLatency4.TabIndex = 494
		Me.ValrevexGbeLatency4.vcidpArrayIndex = 3
		Me.ValrevexGbeLatency4.valrevexGrpIndex = 2
		'
		'ValrevexGbeLatency3
		'
		Me.ValrevexGbeLatency3.Location = New System.Drawing.Point(352, 29)
		Me.ValrevexGbeLatency3.Name = "ValrevexGbeLatency3"
		Me.ValrevexGbeLatency3.Size = New System.Drawing.Size(130, 100)
		Me.ValrevexGbeLatency3.TabIndex = 493
		Me.ValrevexGbeLatency3.vcidpArrayIndex = 2
		Me.ValrevexGbeLatency3.valrevexGrpIndex = 2
		'
		'ValrevexGbeLatency2
		'
		Me.ValrevexGbeLatency2.Location = New System.Drawing.Point(222, 29)
		Me.ValrevexGbeLatency2.Name = "ValrevexGbeLatency2"
		Me.ValrevexGbeLatency2.Size = New System.Drawing.Size(130, 100)
		Me.ValrevexGbeLatency2.TabIndex = 492
		Me.ValrevexGbeLatency2.vcidpArrayIndex = 1
		Me.ValrevexGbeLatency2.valrevexGrpIndex = 2
		'
		'ValrevexGbeLatency1
		'
		Me.ValrevexGbeLatency1.Location = New System.Drawing.Point(92, 29)
		Me.ValrevexGbeLatency1.Name = "ValrevexGbeLatency1"
		Me.ValrevexGbeLatency1.Size = New System.Drawing.Size(130, 100)
		Me.ValrevexGbeLatency1.TabIndex = 491
		Me.ValrevexGbeLatency1.valrevexGrpIndex = 2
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
		Me.UnitStatus.FormatToType = valrevexLabel.FormatType.Hexadecimal
		Me.UnitStatus.Location = New System.Drawing.Point(120, 14)
		Me.UnitStatus.Name = "UnitStatus"
		Me.UnitStatus.Size = New System.Drawing.Size(176, 18)
		Me.UnitStatus.TabIndex = 616
		Me.UnitStatus.Text = "-"
		Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.UnitStatus.valrevexDisableBackColor = False
		Me.UnitStatus.valrevexDisableText = False
		Me.UnitStatus.valrevexDpName = "UnitStatus"
		Me.UnitStatus.valrevexGrpIndex = 2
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
		Me.lblUnitTemperature.valrevexGrpIndex = 2
		'
		'UnitTemperature
		'
		Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
		Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
		Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.Hexadecimal
		Me.UnitTemperature.Location = New System.Drawing.Point(120, 32)
		Me.UnitTemperature.Name = "UnitTemperature"
		Me.UnitTemperature.Size = New System.Drawing.Size(176, 18)
		Me.UnitTemperature.TabIndex = 613
		Me.UnitTemperature.Text = "-"
		Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.UnitTemperature.valrevexDisableBackColor = False
		Me.UnitTemperature.valrevexDisableText = False
		Me.UnitTemperature.valrevexDpName = "UnitTemperature"
		Me.UnitTemperature.valrevexGrpIndex = 2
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
		Me.lblUnitStatus.valrevexGrpIndex = 2
		'
		'grbLocation
		'
		Me.grbLocation.Controls.Add(Me.Rack)
		Me.grbLocation.Controls.Add(Me.Shelf)
		Me.grbLocation.Controls.Add(Me.lblRack)
		Me.grbLocation.Controls.Add(Me.lblShelf)
		Me.grbLocation.Controls.Add(Me.lblSlot)
		Me.grbLocation.Controls.Add(Me.Slot)
		Me.grbLocation.Controls.Add(Me.FwVersion1)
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
		Me.Rack.valrevexDpMax = 64
		Me.Rack.valrevexDpMin = 1
		Me.Rack.valrevexDpName = "Rack"
		Me.Rack.valrevexGrpIndex = 1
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
		Me.Shelf.valrevexDpMax = 64
		Me.Shelf.valrevexDpMin = 1
		Me.Shelf.valrevexDpName = "Shelf"
		Me.Shelf.valrevexGrpIndex = 1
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
		Me.lblRack.valrevexGrpIndex = 1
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
		Me.lblShelf.valrevexGrpIndex = 1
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
		Me.lblSlot.valrevexGrpIndex = 1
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
		Me.Slot.valrevexDpMax = 15
		Me.Slot.valrevexDpMin = 1
		Me.Slot.valrevexDpName = "Slot"
		Me.Slot.valrevexGrpIndex = 1
		'
		'FwVersion1
		'
		Me.FwVersion1.BackColor = System.Drawing.SystemColors.Control
		Me.FwVersion1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.FwVersion1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FwVersion1.ForeColor = System.Drawing.Color.Black
		Me.FwVersion1.FormatToType = valrevexLabel.FormatType.Hexadecimal
		Me.FwVersion1.Location = New System.Drawing.Point(239, 20)
		Me.FwVersion1.Name = "FwVersion1"
		Me.FwVersion1.Size = New System.Drawing.Size(48, 21)
		Me.FwVersion1.TabIndex = 253
		Me.FwVersion1.Text = "-"
		Me.FwVersion1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.FwVersion1.valrevexDisableBackColor = False
		Me.FwVersion1.valrevexDisableText = False
		Me.FwVersion1.valrevexDpName = "Firmware Version"
		Me.FwVersion1.valrevexGrpIndex = 1
		Me.FwVersion1.Visible = False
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
		Me.BerThresh.FormatToType = valrevexComboBox.FormatType.None
		Me.BerThresh.ItemHeight = 13
		Me.BerThresh.Location = New System.Drawing.Point(58, 212)
		Me.BerThresh.MaxDropDownItems = 15
		Me.BerThresh.Name = "BerThresh"
		Me.BerThresh.Size = New System.Drawing.Size(66, 21)
		Me.BerThresh.TabIndex = 581
		Me.BerThresh.valrevexDisableText = False
		Me.BerThresh.valrevexDpAdditionalValue = "-"
		Me.BerThresh.valrevexDpMax = 15
		Me.BerThresh.valrevexDpMin = 1
		Me.BerThresh.valrevexDpName = "B3BerThreshold"
		Me.BerThresh.valrevexGrpIndex = 1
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
		Me.lblBerThresh.valrevexGrpIndex = 1
		'
		'ValrevexGbePortInfo1
		'
		Me.ValrevexGbePortInfo1.Location = New System.Drawing.Point(2, 12)
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
	End Sub
End Class
