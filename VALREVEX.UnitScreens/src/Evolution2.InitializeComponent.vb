Partial Public Class Evolution2
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.tabMain = New System.Windows.Forms.TabPage()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.grbFrequencySync = New System.Windows.Forms.GroupBox()
        Me.SyncFrom = New valrevexComboBox()
        Me.lblSyncFrom = New valrevexHeader()
        Me.grbMonitor = New System.Windows.Forms.GroupBox()
        Me.WanSignalStatus = New valrevexLabel()
        Me.lblWanSignalStatus = New valrevexHeader()
        Me.UnitStatus = New valrevexLabel()
        Me.lblUnitStatus = New valrevexHeader()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.LanSignalStatus = New valrevexLabel()
        Me.lblLanSignalStatus = New valrevexHeader()
        Me.SfpTemperature = New valrevexLabel()
        Me.lblSfpTemperature = New valrevexHeader()
        Me.grbOptics = New System.Windows.Forms.GroupBox()
        Me.FiberDistance = New valrevexLabel()
        Me.SfpDistance = New valrevexLabel()
        Me.Wavelength = New valrevexLabel()
        Me.FiberType = New valrevexLabel()
        Me.XmtLevel = New valrevexLabel()
        Me.lblXmtLvl = New valrevexHeader()
        Me.OpticLevelFailAt = New valrevexSpinBoxText()
        Me.OpticLevelAlarmAt = New valrevexSpinBoxText()
        Me.FiberRate = New valrevexLabel()
        Me.lblFotId = New valrevexHeader()
        Me.LaserCurrent = New valrevexLabel()
        Me.OpticRcvLevel = New valrevexLabel()
        Me.lblOpticRcvLevel = New valrevexHeader()
        Me.lblLaserCurrent = New valrevexHeader()
        Me.lblOpticLevelFail = New valrevexHeader()
        Me.lblOpticLevelAlm = New valrevexHeader()
        Me.grbCbwPorts = New System.Windows.Forms.GroupBox()
        Me.StatusR = New valrevexLabel()
        Me.CbwPortR = New valrevexLabel()
        Me.NodeR = New valrevexLabel()
        Me.CbwPortL = New valrevexLabel()
        Me.NodeL = New valrevexLabel()
        Me.RingR = New valrevexLabel()
        Me.RingL = New valrevexLabel()
        Me.StatusL = New valrevexLabel()
        Me.lblEnable = New valrevexHeader()
        Me.lblStatus = New valrevexHeader()
        Me.lblNode = New valrevexHeader()
        Me.lblRing = New valrevexHeader()
        Me.EnableL = New valrevexCheckBox()
        Me.EnableR = New valrevexCheckBox()
        Me.lblCbwPort = New valrevexHeader()
        Me.lblCbwR = New System.Windows.Forms.Label()
        Me.lblCbwL = New System.Windows.Forms.Label()
        Me.tabWis = New System.Windows.Forms.TabPage()
        Me.grbVtuStatusAndTests = New System.Windows.Forms.GroupBox()
        Me.TabVts = New System.Windows.Forms.TabControl()
        Me.tabStatus = New System.Windows.Forms.TabPage()
        Me.lblCbwRPortDisabledStatus = New System.Windows.Forms.Label()
        Me.lblCbwLPortDisabledStatus = New System.Windows.Forms.Label()
        Me.pnlStatusRight = New System.Windows.Forms.Panel()
        Me.lblVtStatusCol3 = New System.Windows.Forms.Label()
        Me.lblCbwStatusCol3 = New System.Windows.Forms.Label()
        Me.CbwStatus29 = New valrevexLabel()
        Me.lblVtStatus29 = New System.Windows.Forms.Label()
        Me.lblVtStatus30 = New System.Windows.Forms.Label()
        Me.lblVtStatus33 = New System.Windows.Forms.Label()
        Me.lblVtStatus56 = New System.Windows.Forms.Label()
        Me.lblVtStatus39 = New System.Windows.Forms.Label()
        Me.lblVtStatus50 = New System.Windows.Forms.Label()
        Me.lblVtStatus31 = New System.Windows.Forms.Label()
        Me.lblVtStatus52 = New System.Windows.Forms.Label()
        Me.lblVtStatus37 = New System.Windows.Forms.Label()
        Me.lblVtStatus46 = New System.Windows.Forms.Label()
        Me.lblVtStatus34 = New System.Windows.Forms.Label()
        Me.lblVtStatus55 = New System.Windows.Forms.Label()
        Me.lblVtStatus40 = New System.Windows.Forms.Label()
        Me.lblVtStatus49 = New System.Windows.Forms.Label()
        Me.lblVtStatus35 = New System.Windows.Forms.Label()
        Me.lblVtStatus54 = New System.Windows.Forms.Label()
        Me.lblVtStatus41 = New System.Windows.Forms.Label()
        Me.lblVtStatus48 = New System.Windows.Forms.Label()
        Me.lblVtStatus32 = New System.Windows.Forms.Label()
        Me.lblVtStatus51 = New System.Windows.Forms.Label()
        Me.lblVtStatus38 = New System.Windows.Forms.Label()
        Me.lblVtStatus45 = New System.Windows.Forms.Label()
        Me.lblVtStatus36 = New System.Windows.Forms.Label()
        Me.lblVtStatus53 = New System.Windows.Forms.Label()
        Me.lblVtStatus42 = New System.Windows.Forms.Label()
        Me.lblVtStatus47 = New System.Windows.Forms.Label()
        Me.CbwStatus30 = New valrevexLabel()
        Me.lblVtStatus44 = New System.Windows.Forms.Label()
        Me.lblWanStatusCol3 = New System.Windows.Forms.Label()
        Me.lblVtStatus43 = New System.Windows.Forms.Label()
        Me.WanStatus29 = New valrevexLabel()
        Me.WanStatus56 = New valrevexLabel()
        Me.WanStatus30 = New valrevexLabel()
        Me.WanStatus55 = New valrevexLabel()
        Me.CbwStatus31 = New valrevexLabel()
        Me.CbwStatus56 = New valrevexLabel()
        Me.CbwStatus32 = New valrevexLabel()
        Me.CbwStatus55 = New valrevexLabel()
        Me.WanStatus31 = New valrevexLabel()
        Me.WanStatus54 = New valrevexLabel()
        Me.WanStatus32 = New valrevexLabel()
        Me.WanStatus53 = New valrevexLabel()
        Me.CbwStatus33 = New valrevexLabel()
        Me.CbwStatus54 = New valrevexLabel()
        Me.CbwStatus34 = New valrevexLabel()
        Me.CbwStatus53 = New valrevexLabel()
        Me.WanStatus33 = New valrevexLabel()
        Me.WanStatus52 = New valrevexLabel()
        Me.WanStatus34 = New valrevexLabel()
        Me.WanStatus51 = New valrevexLabel()
        Me.CbwStatus35 = New valrevexLabel()
        Me.CbwStatus52 = New valrevexLabel()
        Me.CbwStatus36 = New valrevexLabel()
        Me.CbwStatus51 = New valrevexLabel()
        Me.WanStatus35 = New valrevexLabel()
        Me.WanStatus50 = New valrevexLabel()
        Me.WanStatus36 = New valrevexLabel()
        Me.WanStatus49 = New valrevexLabel()
        Me.CbwStatus37 = New valrevexLabel()
        Me.CbwStatus50 = New valrevexLabel()
        Me.CbwStatus38 = New valrevexLabel()
        Me.CbwStatus49 = New valrevexLabel()
        Me.WanStatus37 = New valrevexLabel()
        Me.WanStatus48 = New valrevexLabel()
        Me.WanStatus38 = New valrevexLabel()
        Me.WanStatus47 = New valrevexLabel()
        Me.CbwStatus39 = New valrevexLabel()
        Me.CbwStatus48 = New valrevexLabel()
        Me.CbwStatus40 = New valrevexLabel()
        Me.CbwStatus47 = New valrevexLabel()
        Me.WanStatus39 = New valrevexLabel()
        Me.WanStatus46 = New valrevexLabel()
        Me.WanStatus40 = New valrevexLabel()
        Me.WanStatus45 = New valrevexLabel()
        Me.CbwStatus41 = New valrevexLabel()
        Me.CbwStatus46 = New valrevexLabel()
        Me.CbwStatus42 = New valrevexLabel()
        Me.CbwStatus45 = New valrevexLabel()
        Me.WanStatus41 = New valrevexLabel()
        Me.lblVtStatusCol4 = New System.Windows.Forms.Label()
        Me.WanStatus42 = New valrevexLabel()
        Me.WanStatus44 = New valrevexLabel()
        Me.lblCbwStatusCol4 = New System.Windows.Forms.Label()
        Me.WanStatus43 = New valrevexLabel()
        Me.CbwStatus43 = New valrevexLabel()
        Me.lblWanStatusCol4 = New System.Windows.Forms.Label()
        Me.CbwStatus44 = New valrevexLabel()
        Me.pnlStatusLeft = New System.Windows.Forms.Panel()
        Me.lblVtStatusCol1 = New System.Windows.Forms.Label()
        Me.lblCbwStatusCol1 = New System.Windows.Forms.Label()
        Me.CbwStatus1 = New valrevexLabel()
        Me.lblVtStatus1 = New System.Windows.Forms.Label()
        Me.lblVtStatus2 = New System.Windows.Forms.Label()
        Me.lblVtStatus5 = New System.Windows.Forms.Label()
        Me.lblVtStatus11 = New System.Windows.Forms.Label()
        Me.lblVtStatus3 = New System.Windows.Forms.Label()
        Me.lblVtStatus9 = New System.Windows.Forms.Label()
        Me.lblVtStatus6 = New System.Windows.Forms.Label()
        Me.lblVtStatus12 = New System.Windows.Forms.Label()
        Me.lblVtStatus7 = New System.Windows.Forms.Label()
        Me.lblVtStatus13 = New System.Windows.Forms.Label()
        Me.lblVtStatus4 = New System.Windows.Forms.Label()
        Me.lblVtStatus10 = New System.Windows.Forms.Label()
        Me.lblVtStatus8 = New System.Windows.Forms.Label()
        Me.lblVtStatus14 = New System.Windows.Forms.Label()
        Me.CbwStatus2 = New valrevexLabel()
        Me.lblWanStatusCol1 = New System.Windows.Forms.Label()
        Me.WanStatus1 = New valrevexLabel()
        Me.WanStatus2 = New valrevexLabel()
        Me.CbwStatus3 = New valrevexLabel()
        Me.CbwStatus4 = New valrevexLabel()
        Me.WanStatus3 = New valrevexLabel()
        Me.WanStatus4 = New valrevexLabel()
        Me.CbwStatus5 = New valrevexLabel()
        Me.CbwStatus6 = New valrevexLabel()
        Me.WanStatus5 = New valrevexLabel()
        Me.WanStatus6 = New valrevexLabel()
        Me.CbwStatus7 = New valrevexLabel()
        Me.CbwStatus8 = New valrevexLabel()
        Me.WanStatus7 = New valrevexLabel()
        Me.WanStatus8 = New valrevexLabel()
        Me.CbwStatus9 = New valrevexLabel()
        Me.CbwStatus10 = New valrevexLabel()
        Me.WanStatus9 = New valrevexLabel()
        Me.WanStatus10 = New valrevexLabel()
        Me.CbwStatus11 = New valrevexLabel()
        Me.CbwStatus12 = New valrevexLabel()
        Me.WanStatus11 = New valrevexLabel()
        Me.WanStatus12 = New valrevexLabel()
        Me.CbwStatus13 = New valrevexLabel()
        Me.CbwStatus14 = New valrevexLabel()
        Me.WanStatus13 = New valrevexLabel()
        Me.WanStatus14 = New valrevexLabel()
        Me.lblCbwStatusCol2 = New System.Windows.Forms.Label()
        Me.CbwStatus15 = New valrevexLabel()
        Me.lblVtStatus15 = New System.Windows.Forms.Label()
        Me.lblVtStatus16 = New System.Windows.Forms.Label()
        Me.lblVtStatus19 = New System.Windows.Forms.Label()
        Me.lblVtStatus25 = New System.Windows.Forms.Label()
        Me.lblVtStatus17 = New System.Windows.Forms.Label()
        Me.lblVtStatus23 = New System.Windows.Forms.Label()
        Me.lblVtStatus20 = New System.Windows.Forms.Label()
        Me.lblVtStatus26 = New System.Windows.Forms.Label()
        Me.lblVtStatus21 = New System.Windows.Forms.Label()
        Me.lblVtStatus27 = New System.Windows.Forms.Label()
        Me.lblVtStatus18 = New System.Windows.Forms.Label()
        Me.lblVtStatus24 = New System.Windows.Forms.Label()
        Me.lblVtStatus22 = New System.Windows.Forms.Label()
        Me.lblVtStatus28 = New System.Windows.Forms.Label()
        Me.CbwStatus16 = New valrevexLabel()
        Me.lblWanStatusCol2 = New System.Windows.Forms.Label()
        Me.WanStatus15 = New valrevexLabel()
        Me.WanStatus16 = New valrevexLabel()
        Me.lblVtStatusCol2 = New System.Windows.Forms.Label()
        Me.CbwStatus17 = New valrevexLabel()
        Me.CbwStatus18 = New valrevexLabel()
        Me.WanStatus17 = New valrevexLabel()
        Me.WanStatus18 = New valrevexLabel()
        Me.CbwStatus19 = New valrevexLabel()
        Me.CbwStatus20 = New valrevexLabel()
        Me.WanStatus19 = New valrevexLabel()
        Me.WanStatus20 = New valrevexLabel()
        Me.CbwStatus21 = New valrevexLabel()
        Me.CbwStatus22 = New valrevexLabel()
        Me.WanStatus21 = New valrevexLabel()
        Me.WanStatus22 = New valrevexLabel()
        Me.CbwStatus23 = New valrevexLabel()
        Me.CbwStatus24 = New valrevexLabel()
        Me.WanStatus23 = New valrevexLabel()
        Me.WanStatus24 = New valrevexLabel()
        Me.CbwStatus25 = New valrevexLabel()
        Me.CbwStatus26 = New valrevexLabel()
        Me.WanStatus25 = New valrevexLabel()
        Me.WanStatus26 = New valrevexLabel()
        Me.CbwStatus27 = New valrevexLabel()
        Me.CbwStatus28 = New valrevexLabel()
        Me.WanStatus27 = New valrevexLabel()
        Me.WanStatus28 = New valrevexLabel()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.lblCbwRangeStatusRight = New System.Windows.Forms.Label()
        Me.lblCbwRangeStatusLeft = New System.Windows.Forms.Label()
        Me.tabTestSetup = New System.Windows.Forms.TabPage()
        Me.lblCbwRPortDisabledTest = New System.Windows.Forms.Label()
        Me.lblCbwLPortDisabledTest = New System.Windows.Forms.Label()
        Me.pnlTestRight = New System.Windows.Forms.Panel()
        Me.lblVtTestCol3 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR28 = New valrevexComboBox()
        Me.lblCbwTestCol3 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR28 = New valrevexComboBox()
        Me.lblVt29 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR14 = New valrevexComboBox()
        Me.lblVt30 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR14 = New valrevexComboBox()
        Me.lblVt33 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR26 = New valrevexComboBox()
        Me.lblVt39 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR26 = New valrevexComboBox()
        Me.lblVt31 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR12 = New valrevexComboBox()
        Me.lblVt37 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR12 = New valrevexComboBox()
        Me.lblVt34 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR20 = New valrevexComboBox()
        Me.lblVt40 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR20 = New valrevexComboBox()
        Me.lblVt35 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR6 = New valrevexComboBox()
        Me.lblVt41 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR6 = New valrevexComboBox()
        Me.lblVt32 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR27 = New valrevexComboBox()
        Me.lblVt38 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR27 = New valrevexComboBox()
        Me.lblVt36 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR13 = New valrevexComboBox()
        Me.lblVt42 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR13 = New valrevexComboBox()
        Me.lblWanTestCol3 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR25 = New valrevexComboBox()
        Me.lblCbwTestCol4 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR25 = New valrevexComboBox()
        Me.lblWanTestCol4 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR11 = New valrevexComboBox()
        Me.lblVtTestCol4 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR11 = New valrevexComboBox()
        Me.lblVt43 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR19 = New valrevexComboBox()
        Me.lblVt44 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR19 = New valrevexComboBox()
        Me.lblVt47 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR5 = New valrevexComboBox()
        Me.lblVt53 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR5 = New valrevexComboBox()
        Me.lblVt45 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR24 = New valrevexComboBox()
        Me.lblVt51 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR24 = New valrevexComboBox()
        Me.lblVt48 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR10 = New valrevexComboBox()
        Me.lblVt54 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR10 = New valrevexComboBox()
        Me.lblVt49 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR23 = New valrevexComboBox()
        Me.lblVt55 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR23 = New valrevexComboBox()
        Me.lblVt46 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR9 = New valrevexComboBox()
        Me.lblVt52 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR9 = New valrevexComboBox()
        Me.lblVt50 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupR18 = New valrevexComboBox()
        Me.lblVt56 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR18 = New valrevexComboBox()
        Me.VtWanTestSetupR1 = New valrevexComboBox()
        Me.VtCbwTestSetupR4 = New valrevexComboBox()
        Me.VtCbwTestSetupR1 = New valrevexComboBox()
        Me.VtWanTestSetupR4 = New valrevexComboBox()
        Me.VtWanTestSetupR15 = New valrevexComboBox()
        Me.VtCbwTestSetupR22 = New valrevexComboBox()
        Me.VtCbwTestSetupR15 = New valrevexComboBox()
        Me.VtWanTestSetupR22 = New valrevexComboBox()
        Me.VtWanTestSetupR2 = New valrevexComboBox()
        Me.VtCbwTestSetupR8 = New valrevexComboBox()
        Me.VtCbwTestSetupR2 = New valrevexComboBox()
        Me.VtWanTestSetupR8 = New valrevexComboBox()
        Me.VtWanTestSetupR16 = New valrevexComboBox()
        Me.VtCbwTestSetupR17 = New valrevexComboBox()
        Me.VtCbwTestSetupR16 = New valrevexComboBox()
        Me.VtWanTestSetupR17 = New valrevexComboBox()
        Me.VtWanTestSetupR7 = New valrevexComboBox()
        Me.VtCbwTestSetupR3 = New valrevexComboBox()
        Me.VtCbwTestSetupR7 = New valrevexComboBox()
        Me.VtWanTestSetupR3 = New valrevexComboBox()
        Me.VtWanTestSetupR21 = New valrevexComboBox()
        Me.VtCbwTestSetupR21 = New valrevexComboBox()
        Me.pnlTestLeft = New System.Windows.Forms.Panel()
        Me.lblWanTestCol1 = New System.Windows.Forms.Label()
        Me.lblCbwTestCol1 = New System.Windows.Forms.Label()
        Me.lblVt1 = New System.Windows.Forms.Label()
        Me.lblVt2 = New System.Windows.Forms.Label()
        Me.lblVt5 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupL28 = New valrevexComboBox()
        Me.lblVt11 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL28 = New valrevexComboBox()
        Me.lblVt3 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupL14 = New valrevexComboBox()
        Me.lblVt9 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL14 = New valrevexComboBox()
        Me.lblVt6 = New System.Windows.Forms.Label()
        Me.lblVt12 = New System.Windows.Forms.Label()
        Me.lblVt7 = New System.Windows.Forms.Label()
        Me.lblVt13 = New System.Windows.Forms.Label()
        Me.lblVt4 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupL26 = New valrevexComboBox()
        Me.lblVt10 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL26 = New valrevexComboBox()
        Me.lblVt8 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupL12 = New valrevexComboBox()
        Me.lblVt14 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL12 = New valrevexComboBox()
        Me.lblVtTestCol1 = New System.Windows.Forms.Label()
        Me.lblCbwTestCol2 = New System.Windows.Forms.Label()
        Me.lblVt15 = New System.Windows.Forms.Label()
        Me.lblVt16 = New System.Windows.Forms.Label()
        Me.lblVt19 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupL20 = New valrevexComboBox()
        Me.lblVt25 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL20 = New valrevexComboBox()
        Me.lblVt17 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupL6 = New valrevexComboBox()
        Me.lblVt23 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL6 = New valrevexComboBox()
        Me.lblVt20 = New System.Windows.Forms.Label()
        Me.lblVt26 = New System.Windows.Forms.Label()
        Me.lblVt21 = New System.Windows.Forms.Label()
        Me.lblVt27 = New System.Windows.Forms.Label()
        Me.lblVt18 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupL27 = New valrevexComboBox()
        Me.lblVt24 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL27 = New valrevexComboBox()
        Me.lblVt22 = New System.Windows.Forms.Label()
        Me.VtCbwTestSetupL13 = New valrevexComboBox()
        Me.lblVt28 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL13 = New valrevexComboBox()
        Me.lblWanTestCol2 = New System.Windows.Forms.Label()
        Me.lblVtTestCol2 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL1 = New valrevexComboBox()
        Me.VtWanTestSetupL2 = New valrevexComboBox()
        Me.VtCbwTestSetupL1 = New valrevexComboBox()
        Me.VtCbwTestSetupL25 = New valrevexComboBox()
        Me.VtWanTestSetupL15 = New valrevexComboBox()
        Me.VtWanTestSetupL25 = New valrevexComboBox()
        Me.VtCbwTestSetupL15 = New valrevexComboBox()
        Me.VtCbwTestSetupL11 = New valrevexComboBox()
        Me.VtWanTestSetupL7 = New valrevexComboBox()
        Me.VtWanTestSetupL11 = New valrevexComboBox()
        Me.VtCbwTestSetupL2 = New valrevexComboBox()
        Me.VtWanTestSetupL16 = New valrevexComboBox()
        Me.VtCbwTestSetupL16 = New valrevexComboBox()
        Me.VtCbwTestSetupL7 = New valrevexComboBox()
        Me.VtWanTestSetupL21 = New valrevexComboBox()
        Me.VtCbwTestSetupL19 = New valrevexComboBox()
        Me.VtCbwTestSetupL21 = New valrevexComboBox()
        Me.VtWanTestSetupL19 = New valrevexComboBox()
        Me.VtWanTestSetupL3 = New valrevexComboBox()
        Me.VtCbwTestSetupL5 = New valrevexComboBox()
        Me.VtCbwTestSetupL3 = New valrevexComboBox()
        Me.VtWanTestSetupL5 = New valrevexComboBox()
        Me.VtWanTestSetupL17 = New valrevexComboBox()
        Me.VtCbwTestSetupL17 = New valrevexComboBox()
        Me.VtWanTestSetupL8 = New valrevexComboBox()
        Me.VtCbwTestSetupL8 = New valrevexComboBox()
        Me.VtWanTestSetupL22 = New valrevexComboBox()
        Me.VtCbwTestSetupL24 = New valrevexComboBox()
        Me.VtCbwTestSetupL22 = New valrevexComboBox()
        Me.VtWanTestSetupL24 = New valrevexComboBox()
        Me.VtWanTestSetupL4 = New valrevexComboBox()
        Me.VtCbwTestSetupL10 = New valrevexComboBox()
        Me.VtCbwTestSetupL4 = New valrevexComboBox()
        Me.VtWanTestSetupL10 = New valrevexComboBox()
        Me.VtWanTestSetupL18 = New valrevexComboBox()
        Me.VtCbwTestSetupL18 = New valrevexComboBox()
        Me.VtWanTestSetupL9 = New valrevexComboBox()
        Me.VtCbwTestSetupL9 = New valrevexComboBox()
        Me.VtWanTestSetupL23 = New valrevexComboBox()
        Me.VtCbwTestSetupL23 = New valrevexComboBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.lblCbwRangeTestRight = New System.Windows.Forms.Label()
        Me.lblCbwRangeTestLeft = New System.Windows.Forms.Label()
        Me.grbWisDiagnostics = New System.Windows.Forms.GroupBox()
        Me.ValrevexComboBox1 = New valrevexComboBox()
        Me.ClearCvCounters = New valrevexCheckBox()
        Me.StsLine = New valrevexLabel()
        Me.StsSection = New valrevexLabel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.BerL = New valrevexLabel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BerS = New valrevexLabel()
        Me.CvL = New valrevexLabel()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.CvS = New valrevexLabel()
        Me.lblB3BerThreshold = New valrevexHeader()
        Me.tabEthernet = New System.Windows.Forms.TabPage()
        Me.grbPseudoStp = New System.Windows.Forms.GroupBox()
        Me.EtherType = New valrevexLabel()
        Me.LocalEuMacAddress = New valrevexLabel()
        Me.PseudoStpWanStatus = New valrevexLabel()
        Me.lblPseudoStpWanStatus = New valrevexHeader()
        Me.PseudoStpLanStatus = New valrevexLabel()
        Me.lblPseudoStpLanStatus = New valrevexHeader()
        Me.PseudoSTP = New valrevexComboBox()
        Me.lblPseudoSTP = New valrevexHeader()
        Me.RemoteEuMacAddress = New valrevexMAC()
        Me.VLanId = New valrevexSpinBoxInt()
        Me.lblVlanId = New valrevexHeader()
        Me.lblEtherType = New valrevexHeader()
        Me.lblLocalEuMacAddress = New valrevexHeader()
        Me.lblRemoteEuMacAddress = New valrevexHeader()
        Me.grbMPLS = New System.Windows.Forms.GroupBox()
        Me.PWLabelOut = New valrevexSpinBoxInt()
        Me.PWLabelIn = New valrevexSpinBoxInt()
        Me.TunnelLabelOut = New valrevexSpinBoxInt()
        Me.TunnelLabelIn = New valrevexSpinBoxInt()
        Me.lblPWLabelOut = New valrevexHeader()
        Me.lblTunnelLabelOut = New valrevexHeader()
        Me.lblPWLabelIn = New valrevexHeader()
        Me.lblTunnelLabelIn = New valrevexHeader()
        Me.EthernetEnable = New valrevexCheckBox()
        Me.TabLans = New System.Windows.Forms.TabControl()
        Me.tabLan1 = New System.Windows.Forms.TabPage()
        Me.grbPortSecurityLan1 = New System.Windows.Forms.GroupBox()
        Me.LanOffOnDisconnectEnable = New valrevexCheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ValrevexCheckBox1 = New valrevexCheckBox()
        Me.lblLanGoodFramesOut1 = New valrevexHeader()
        Me.lblLanDiscardedFramesOut1 = New valrevexHeader()
        Me.lblLanGoodFramesIn1 = New valrevexHeader()
        Me.LanGoodFramesOut1 = New valrevexLabel()
        Me.lblLanDiscardedFramesIn1 = New valrevexHeader()
        Me.LanDiscardedFramesOut1 = New valrevexLabel()
        Me.LanGoodFramesIn1 = New valrevexLabel()
        Me.LanDiscardedFramesIn1 = New valrevexLabel()
        Me.LanPortStatusLan1 = New valrevexLabel()
        Me.lblLanPortStatusLan1 = New valrevexHeader()
        Me.grbBasicLan1 = New System.Windows.Forms.GroupBox()
        Me.LanXoverSet1 = New valrevexLabel()
        Me.LanRateSet1 = New valrevexComboBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.lblInUse = New System.Windows.Forms.Label()
        Me.LanXoverInUse1 = New valrevexLabel()
        Me.LanRateInUse1 = New valrevexLabel()
        Me.lblLanXoverSet1 = New valrevexHeader()
        Me.lblLanRateSet1 = New valrevexHeader()
        Me.tabLan2 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabFirmware = New System.Windows.Forms.TabPage()
        Me.grbFirmware = New System.Windows.Forms.GroupBox()
        Me.grbPackage2 = New System.Windows.Forms.GroupBox()
        Me.BootPackage2 = New valrevexCheckBox()
        Me.Reboot2 = New valrevexCheckBox()
        Me.Package2Status = New valrevexLabel()
        Me.lblPackage2Status = New valrevexHeader()
        Me.Package2Version = New valrevexLabel()
        Me.lblPackage2Version = New valrevexHeader()
        Me.grbPackage1 = New System.Windows.Forms.GroupBox()
        Me.BootPackage1 = New valrevexCheckBox()
        Me.Reboot1 = New valrevexCheckBox()
        Me.Package1Status = New valrevexLabel()
        Me.lblPackage1Status = New valrevexHeader()
        Me.Package1Version = New valrevexLabel()
        Me.lblPackage1Version = New valrevexHeader()
        Me.MainTabControl.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbFrequencySync.SuspendLayout()
        Me.grbMonitor.SuspendLayout()
        Me.grbOptics.SuspendLayout()
        Me.grbCbwPorts.SuspendLayout()
        Me.tabWis.SuspendLayout()
        Me.grbVtuStatusAndTests.SuspendLayout()
        Me.TabVts.SuspendLayout()
        Me.tabStatus.SuspendLayout()
        Me.pnlStatusRight.SuspendLayout()
        Me.pnlStatusLeft.SuspendLayout()
        Me.tabTestSetup.SuspendLayout()
        Me.pnlTestRight.SuspendLayout()
        Me.pnlTestLeft.SuspendLayout()
        Me.grbWisDiagnostics.SuspendLayout()
        Me.tabEthernet.SuspendLayout()
        Me.grbPseudoStp.SuspendLayout()
        CType(Me.VLanId, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMPLS.SuspendLayout()
        CType(Me.PWLabelOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PWLabelIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TunnelLabelOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TunnelLabelIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabLans.SuspendLayout()
        Me.tabLan1.SuspendLayout()
        Me.grbPortSecurityLan1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grbBasicLan1.SuspendLayout()
        Me.tabLan2.SuspendLayout()
        Me.tabFirmware.SuspendLayout()
        Me.grbFirmware.SuspendLayout()
        Me.grbPackage2.SuspendLayout()
        Me.grbPackage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(668, 24)
        Me.lblUnitName.Text = "Evolution (86900-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 561)
        Me.lblHelp.Size = New System.Drawing.Size(668, 60)
        Me.lblHelp.TabIndex = 73
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.tabMain)
        Me.MainTabControl.Controls.Add(Me.tabWis)
        Me.MainTabControl.Controls.Add(Me.tabEthernet)
        Me.MainTabControl.Controls.Add(Me.tabFirmware)
        Me.MainTabControl.Location = New System.Drawing.Point(4, 27)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(662, 536)
        Me.MainTabControl.TabIndex = 129
        '
        'tabMain
        '
        Me.tabMain.BackColor = System.Drawing.SystemColors.Control
        Me.tabMain.Controls.Add(Me.grbAddress)
        Me.tabMain.Controls.Add(Me.grbFrequencySync)
        Me.tabMain.Controls.Add(Me.grbMonitor)
        Me.tabMain.Controls.Add(Me.grbOptics)
        Me.tabMain.Controls.Add(Me.grbCbwPorts)
        Me.tabMain.Location = New System.Drawing.Point(4, 23)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMain.Size = New System.Drawing.Size(654, 509)
        Me.tabMain.TabIndex = 0
        Me.tabMain.Text = "Main"
        '
        'grbAddress
        '
        Me.grbAddress.Controls.Add(Me.Slot)
        Me.grbAddress.Controls.Add(Me.Shelf)
        Me.grbAddress.Controls.Add(Me.Rack)
        Me.grbAddress.Controls.Add(Me.lblSlot)
        Me.grbAddress.Controls.Add(Me.lblShelf)
        Me.grbAddress.Controls.Add(Me.lblRack)
        Me.grbAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbAddress.Location = New System.Drawing.Point(6, 353)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(321, 60)
        Me.grbAddress.TabIndex = 443
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(264, 24)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(46, 21)
        Me.Slot.TabIndex = 120
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = 1
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(156, 24)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(46, 21)
        Me.Shelf.TabIndex = 118
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(44, 24)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(46, 21)
        Me.Rack.TabIndex = 116
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(228, 24)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(56, 21)
        Me.lblSlot.TabIndex = 119
        Me.lblSlot.Text = "Slot "
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(114, 24)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(48, 21)
        Me.lblShelf.TabIndex = 117
        Me.lblShelf.Text = "Shelf "
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(6, 24)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(48, 21)
        Me.lblRack.TabIndex = 115
        Me.lblRack.Text = "Rack "
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbFrequencySync
        '
        Me.grbFrequencySync.Controls.Add(Me.SyncFrom)
        Me.grbFrequencySync.Controls.Add(Me.lblSyncFrom)
        Me.grbFrequencySync.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFrequencySync.Location = New System.Drawing.Point(390, 146)
        Me.grbFrequencySync.Name = "grbFrequencySync"
        Me.grbFrequencySync.Size = New System.Drawing.Size(255, 68)
        Me.grbFrequencySync.TabIndex = 442
        Me.grbFrequencySync.TabStop = False
        Me.grbFrequencySync.Text = "Frequency Sync"
        '
        'SyncFrom
        '
        Me.SyncFrom.BackColor = System.Drawing.SystemColors.Window
        Me.SyncFrom.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SyncFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SyncFrom.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncFrom.ForeColor = System.Drawing.Color.Black
        Me.SyncFrom.FormatToType = CType(0, valrevexComboBox.FormatType)
        Me.SyncFrom.ItemHeight = 13
        Me.SyncFrom.Location = New System.Drawing.Point(118, 20)
        Me.SyncFrom.Name = "SyncFrom"
        Me.SyncFrom.Size = New System.Drawing.Size(130, 21)
        Me.SyncFrom.TabIndex = 31
        Me.SyncFrom.ValuesToDiscard = Nothing
        Me.SyncFrom.ValuesToKeep = Nothing
        Me.SyncFrom.valrevexDisableText = False
        Me.SyncFrom.valrevexDpAdditionalValue = Nothing
        Me.SyncFrom.valrevexDpMax = 0
        Me.SyncFrom.valrevexDpMin = 0
        Me.SyncFrom.valrevexDpName = "SyncFrom"
        Me.SyncFrom.valrevexGrpIndex = 1
        '
        'lblSyncFrom
        '
        Me.lblSyncFrom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncFrom.Location = New System.Drawing.Point(8, 20)
        Me.lblSyncFrom.Name = "lblSyncFrom"
        Me.lblSyncFrom.Size = New System.Drawing.Size(136, 21)
        Me.lblSyncFrom.TabIndex = 30
        Me.lblSyncFrom.Text = "Sync From"
        Me.lblSyncFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncFrom.valrevexDpName = "SyncFrom"
        Me.lblSyncFrom.valrevexGrpIndex = 1
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.WanSignalStatus)
        Me.grbMonitor.Controls.Add(Me.lblWanSignalStatus)
        Me.grbMonitor.Controls.Add(Me.UnitStatus)
        Me.grbMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbMonitor.Controls.Add(Me.LanSignalStatus)
        Me.grbMonitor.Controls.Add(Me.lblLanSignalStatus)
        Me.grbMonitor.Controls.Add(Me.SfpTemperature)
        Me.grbMonitor.Controls.Add(Me.lblSfpTemperature)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbMonitor.Location = New System.Drawing.Point(343, 274)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(302, 139)
        Me.grbMonitor.TabIndex = 38
        Me.grbMonitor.TabStop = False
        Me.grbMonitor.Text = "Monitor"
        '
        'WanSignalStatus
        '
        Me.WanSignalStatus.BackColor = System.Drawing.SystemColors.Control
        Me.WanSignalStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WanSignalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WanSignalStatus.ForeColor = System.Drawing.Color.Black
        Me.WanSignalStatus.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.WanSignalStatus.Location = New System.Drawing.Point(138, 17)
        Me.WanSignalStatus.Name = "WanSignalStatus"
        Me.WanSignalStatus.Size = New System.Drawing.Size(153, 21)
        Me.WanSignalStatus.TabIndex = 39
        Me.WanSignalStatus.Text = "-"
        Me.WanSignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WanSignalStatus.valrevexDisableBackColor = False
        Me.WanSignalStatus.valrevexDisableText = False
        Me.WanSignalStatus.valrevexDpName = "WanSignalStatus"
        Me.WanSignalStatus.valrevexGrpIndex = 1
        '
        'lblWanSignalStatus
        '
        Me.lblWanSignalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWanSignalStatus.Location = New System.Drawing.Point(7, 17)
        Me.lblWanSignalStatus.Name = "lblWanSignalStatus"
        Me.lblWanSignalStatus.Size = New System.Drawing.Size(137, 21)
        Me.lblWanSignalStatus.TabIndex = 38
        Me.lblWanSignalStatus.Text = "WAN Signal Status"
        Me.lblWanSignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWanSignalStatus.valrevexDpName = "WanSignalStatus"
        Me.lblWanSignalStatus.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.UnitStatus.Location = New System.Drawing.Point(138, 40)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(153, 21)
        Me.UnitStatus.TabIndex = 37
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(7, 40)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(137, 21)
        Me.lblUnitStatus.TabIndex = 36
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.UnitTemperature.Location = New System.Drawing.Point(138, 108)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(153, 21)
        Me.UnitTemperature.TabIndex = 37
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 108)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(137, 21)
        Me.lblUnitTemperature.TabIndex = 36
        Me.lblUnitTemperature.Text = "Unit Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'LanSignalStatus
        '
        Me.LanSignalStatus.BackColor = System.Drawing.SystemColors.Control
        Me.LanSignalStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LanSignalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LanSignalStatus.ForeColor = System.Drawing.Color.Black
        Me.LanSignalStatus.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.LanSignalStatus.Location = New System.Drawing.Point(138, 63)
        Me.LanSignalStatus.Name = "LanSignalStatus"
        Me.LanSignalStatus.Size = New System.Drawing.Size(153, 21)
        Me.LanSignalStatus.TabIndex = 37
        Me.LanSignalStatus.Text = "-"
        Me.LanSignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LanSignalStatus.valrevexDisableBackColor = False
        Me.LanSignalStatus.valrevexDisableText = False
        Me.LanSignalStatus.valrevexDpName = "LanSignalStatus"
        Me.LanSignalStatus.valrevexGrpIndex = 1
        '
        'lblLanSignalStatus
        '
        Me.lblLanSignalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanSignalStatus.Location = New System.Drawing.Point(7, 63)
        Me.lblLanSignalStatus.Name = "lblLanSignalStatus"
        Me.lblLanSignalStatus.Size = New System.Drawing.Size(137, 21)
        Me.lblLanSignalStatus.TabIndex = 36
        Me.lblLanSignalStatus.Text = "LAN Signal Status"
        Me.lblLanSignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLanSignalStatus.valrevexDpName = "LanSignalStatus"
        Me.lblLanSignalStatus.valrevexGrpIndex = 1
        '
        'SfpTemperature
        '
        Me.SfpTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.SfpTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpTemperature.ForeColor = System.Drawing.Color.Black
        Me.SfpTemperature.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpTemperature.Location = New System.Drawing.Point(138, 85)
        Me.SfpTemperature.Name = "SfpTemperature"
        Me.SfpTemperature.Size = New System.Drawing.Size(153, 21)
        Me.SfpTemperature.TabIndex = 37
        Me.SfpTemperature.Text = "-"
        Me.SfpTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpTemperature.valrevexDisableBackColor = False
        Me.SfpTemperature.valrevexDisableText = False
        Me.SfpTemperature.valrevexDpName = "SfpTemperature"
        Me.SfpTemperature.valrevexGrpIndex = 1
        '
        'lblSfpTemperature
        '
        Me.lblSfpTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSfpTemperature.Location = New System.Drawing.Point(7, 85)
        Me.lblSfpTemperature.Name = "lblSfpTemperature"
        Me.lblSfpTemperature.Size = New System.Drawing.Size(137, 21)
        Me.lblSfpTemperature.TabIndex = 36
        Me.lblSfpTemperature.Text = "SFP Temperature"
        Me.lblSfpTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSfpTemperature.valrevexDpName = "SfpTemperature"
        Me.lblSfpTemperature.valrevexGrpIndex = 1
        '
        'grbOptics
        '
        Me.grbOptics.Controls.Add(Me.FiberDistance)
        Me.grbOptics.Controls.Add(Me.SfpDistance)
        Me.grbOptics.Controls.Add(Me.Wavelength)
        Me.grbOptics.Controls.Add(Me.FiberType)
        Me.grbOptics.Controls.Add(Me.XmtLevel)
        Me.grbOptics.Controls.Add(Me.lblXmtLvl)
        Me.grbOptics.Controls.Add(Me.OpticLevelFailAt)
        Me.grbOptics.Controls.Add(Me.OpticLevelAlarmAt)
        Me.grbOptics.Controls.Add(Me.FiberRate)
        Me.grbOptics.Controls.Add(Me.lblFotId)
        Me.grbOptics.Controls.Add(Me.LaserCurrent)
        Me.grbOptics.Controls.Add(Me.OpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.lblOpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.lblLaserCurrent)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelFail)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelAlm)
        Me.grbOptics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOptics.Location = New System.Drawing.Point(5, 13)
        Me.grbOptics.Name = "grbOptics"
        Me.grbOptics.Size = New System.Drawing.Size(640, 108)
        Me.grbOptics.TabIndex = 441
        Me.grbOptics.TabStop = False
        Me.grbOptics.Text = " Fibre-Optic Transceiver"
        '
        'FiberDistance
        '
        Me.FiberDistance.BackColor = System.Drawing.SystemColors.Control
        Me.FiberDistance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FiberDistance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiberDistance.ForeColor = System.Drawing.Color.Black
        Me.FiberDistance.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.FiberDistance.Location = New System.Drawing.Point(447, 66)
        Me.FiberDistance.Name = "FiberDistance"
        Me.FiberDistance.Size = New System.Drawing.Size(54, 21)
        Me.FiberDistance.TabIndex = 18
        Me.FiberDistance.Text = "-"
        Me.FiberDistance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FiberDistance.valrevexDisableBackColor = False
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
        Call InitializeComponentPart9()
        Call InitializeComponentPart10()
        Call InitializeComponentPart11()
        Call InitializeComponentPart12()
    End Sub

End Class
