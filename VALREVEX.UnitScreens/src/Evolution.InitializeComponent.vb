Imports System.ComponentModel
Imports ValrevexBaseUnit

Partial Class Evolution
    Inherits UnitBaseControl


    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.tabMain = New System.Windows.Forms.TabPage()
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
        Me.SfpTemperature = New valrevexLabel()
        Me.lblSfpTemperature = New valrevexHeader()
        Me.grbOptics = New System.Windows.Forms.GroupBox()
        Me.SfpDistance = New valrevexLabel()
        Me.Wavelength = New valrevexLabel()
        Me.FiberMode = New valrevexLabel()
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
        Me.grbPseudoStp = New System.Windows.Forms.GroupBox()
        Me.LocalEuMacAddress = New valrevexMAC()
        Me.RemoteEuMacAddress = New valrevexMAC()
        Me.ESC1SB1 = New valrevexSpinBoxInt()
        Me.VLanId = New valrevexSpinBoxInt()
        Me.lblVlanId = New valrevexHeader()
        Me.lblEtherType = New valrevexHeader()
        Me.lblLocalEuMacAddress = New valrevexHeader()
        Me.TaggedEnable = New valrevexCheckBox()
        Me.PseudoStpEnable = New valrevexCheckBox()
        Me.lblRemoteEuMacAddress = New valrevexHeader()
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
        Me.TabVts = New System.Windows.Forms.TabControl()
        Me.tabStatus = New System.Windows.Forms.TabPage()
        Me.lblCbwRPortDisabledStatus = New System.Windows.Forms.Label()
        Me.lblCbwLPortDisabledStatus = New System.Windows.Forms.Label()
        Me.pnlStatusRight = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ValrevexLabel88 = New valrevexLabel()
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
        Me.ValrevexLabel87 = New valrevexLabel()
        Me.lblVtStatus44 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblVtStatus43 = New System.Windows.Forms.Label()
        Me.ValrevexLabel86 = New valrevexLabel()
        Me.ValrevexLabel13 = New valrevexLabel()
        Me.ValrevexLabel85 = New valrevexLabel()
        Me.ValrevexLabel14 = New valrevexLabel()
        Me.ValrevexLabel84 = New valrevexLabel()
        Me.ValrevexLabel15 = New valrevexLabel()
        Me.ValrevexLabel83 = New valrevexLabel()
        Me.ValrevexLabel16 = New valrevexLabel()
        Me.ValrevexLabel82 = New valrevexLabel()
        Me.ValrevexLabel89 = New valrevexLabel()
        Me.ValrevexLabel81 = New valrevexLabel()
        Me.ValrevexLabel90 = New valrevexLabel()
        Me.ValrevexLabel80 = New valrevexLabel()
        Me.ValrevexLabel91 = New valrevexLabel()
        Me.ValrevexLabel79 = New valrevexLabel()
        Me.ValrevexLabel92 = New valrevexLabel()
        Me.ValrevexLabel78 = New valrevexLabel()
        Me.ValrevexLabel93 = New valrevexLabel()
        Me.ValrevexLabel77 = New valrevexLabel()
        Me.ValrevexLabel94 = New valrevexLabel()
        Me.ValrevexLabel76 = New valrevexLabel()
        Me.ValrevexLabel95 = New valrevexLabel()
        Me.ValrevexLabel75 = New valrevexLabel()
        Me.ValrevexLabel96 = New valrevexLabel()
        Me.ValrevexLabel74 = New valrevexLabel()
        Me.ValrevexLabel97 = New valrevexLabel()
        Me.ValrevexLabel73 = New valrevexLabel()
        Me.ValrevexLabel98 = New valrevexLabel()
        Me.ValrevexLabel72 = New valrevexLabel()
        Me.ValrevexLabel99 = New valrevexLabel()
        Me.ValrevexLabel71 = New valrevexLabel()
        Me.ValrevexLabel100 = New valrevexLabel()
        Me.ValrevexLabel70 = New valrevexLabel()
        Me.ValrevexLabel101 = New valrevexLabel()
        Me.ValrevexLabel69 = New valrevexLabel()
        Me.ValrevexLabel102 = New valrevexLabel()
        Me.ValrevexLabel68 = New valrevexLabel()
        Me.ValrevexLabel103 = New valrevexLabel()
        Me.ValrevexLabel67 = New valrevexLabel()
        Me.ValrevexLabel104 = New valrevexLabel()
        Me.ValrevexLabel66 = New valrevexLabel()
        Me.ValrevexLabel105 = New valrevexLabel()
        Me.ValrevexLabel65 = New valrevexLabel()
        Me.ValrevexLabel106 = New valrevexLabel()
        Me.ValrevexLabel12 = New valrevexLabel()
        Me.ValrevexLabel107 = New valrevexLabel()
        Me.ValrevexLabel11 = New valrevexLabel()
        Me.ValrevexLabel108 = New valrevexLabel()
        Me.ValrevexLabel10 = New valrevexLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ValrevexLabel9 = New valrevexLabel()
        Me.ValrevexLabel109 = New valrevexLabel()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.ValrevexLabel110 = New valrevexLabel()
        Me.ValrevexLabel112 = New valrevexLabel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ValrevexLabel111 = New valrevexLabel()
        Me.pnlStatusLeft = New System.Windows.Forms.Panel()
        Me.lblvt = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ValrevexLabel4 = New valrevexLabel()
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
        Me.ValrevexLabel3 = New valrevexLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ValrevexLabel2 = New valrevexLabel()
        Me.ValrevexLabel1 = New valrevexLabel()
        Me.ValrevexLabel20 = New valrevexLabel()
        Me.ValrevexLabel19 = New valrevexLabel()
        Me.ValrevexLabel18 = New valrevexLabel()
        Me.ValrevexLabel17 = New valrevexLabel()
        Me.ValrevexLabel24 = New valrevexLabel()
        Me.ValrevexLabel23 = New valrevexLabel()
        Me.ValrevexLabel22 = New valrevexLabel()
        Me.ValrevexLabel21 = New valrevexLabel()
        Me.ValrevexLabel28 = New valrevexLabel()
        Me.ValrevexLabel27 = New valrevexLabel()
        Me.ValrevexLabel26 = New valrevexLabel()
        Me.ValrevexLabel25 = New valrevexLabel()
        Me.ValrevexLabel32 = New valrevexLabel()
        Me.ValrevexLabel31 = New valrevexLabel()
        Me.ValrevexLabel30 = New valrevexLabel()
        Me.ValrevexLabel29 = New valrevexLabel()
        Me.ValrevexLabel36 = New valrevexLabel()
        Me.ValrevexLabel35 = New valrevexLabel()
        Me.ValrevexLabel34 = New valrevexLabel()
        Me.ValrevexLabel33 = New valrevexLabel()
        Me.ValrevexLabel40 = New valrevexLabel()
        Me.ValrevexLabel39 = New valrevexLabel()
        Me.ValrevexLabel38 = New valrevexLabel()
        Me.ValrevexLabel37 = New valrevexLabel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ValrevexLabel64 = New valrevexLabel()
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
        Me.ValrevexLabel63 = New valrevexLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ValrevexLabel62 = New valrevexLabel()
        Me.ValrevexLabel61 = New valrevexLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ValrevexLabel60 = New valrevexLabel()
        Me.ValrevexLabel59 = New valrevexLabel()
        Me.ValrevexLabel58 = New valrevexLabel()
        Me.ValrevexLabel57 = New valrevexLabel()
        Me.ValrevexLabel56 = New valrevexLabel()
        Me.ValrevexLabel55 = New valrevexLabel()
        Me.ValrevexLabel54 = New valrevexLabel()
        Me.ValrevexLabel53 = New valrevexLabel()
        Me.ValrevexLabel52 = New valrevexLabel()
        Me.ValrevexLabel51 = New valrevexLabel()
        Me.ValrevexLabel50 = New valrevexLabel()
        Me.ValrevexLabel49 = New valrevexLabel()
        Me.ValrevexLabel48 = New valrevexLabel()
        Me.ValrevexLabel47 = New valrevexLabel()
        Me.ValrevexLabel46 = New valrevexLabel()
        Me.ValrevexLabel45 = New valrevexLabel()
        Me.ValrevexLabel44 = New valrevexLabel()
        Me.ValrevexLabel43 = New valrevexLabel()
        Me.ValrevexLabel42 = New valrevexLabel()
        Me.ValrevexLabel41 = New valrevexLabel()
        Me.ValrevexLabel8 = New valrevexLabel()
        Me.ValrevexLabel7 = New valrevexLabel()
        Me.ValrevexLabel6 = New valrevexLabel()
        Me.ValrevexLabel5 = New valrevexLabel()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.tabTestSetup = New System.Windows.Forms.TabPage()
        Me.lblCbwRPortDisabledTest = New System.Windows.Forms.Label()
        Me.lblCbwLPortDisabledTest = New System.Windows.Forms.Label()
        Me.pnlTestRight = New System.Windows.Forms.Panel()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox112 = New valrevexComboBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR28 = New valrevexComboBox()
        Me.lblVt29 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox84 = New valrevexComboBox()
        Me.lblVt30 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR14 = New valrevexComboBox()
        Me.lblVt33 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox111 = New valrevexComboBox()
        Me.lblVt39 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR26 = New valrevexComboBox()
        Me.lblVt31 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox83 = New valrevexComboBox()
        Me.lblVt37 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR12 = New valrevexComboBox()
        Me.lblVt34 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox110 = New valrevexComboBox()
        Me.lblVt40 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR20 = New valrevexComboBox()
        Me.lblVt35 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox82 = New valrevexComboBox()
        Me.lblVt41 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR6 = New valrevexComboBox()
        Me.lblVt32 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox109 = New valrevexComboBox()
        Me.lblVt38 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR27 = New valrevexComboBox()
        Me.lblVt36 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox81 = New valrevexComboBox()
        Me.lblVt42 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR13 = New valrevexComboBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox108 = New valrevexComboBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR25 = New valrevexComboBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox80 = New valrevexComboBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR11 = New valrevexComboBox()
        Me.lblVt43 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox107 = New valrevexComboBox()
        Me.lblVt44 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR19 = New valrevexComboBox()
        Me.lblVt47 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox79 = New valrevexComboBox()
        Me.lblVt53 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR5 = New valrevexComboBox()
        Me.lblVt45 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox106 = New valrevexComboBox()
        Me.lblVt51 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR24 = New valrevexComboBox()
        Me.lblVt48 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox78 = New valrevexComboBox()
        Me.lblVt54 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR10 = New valrevexComboBox()
        Me.lblVt49 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox105 = New valrevexComboBox()
        Me.lblVt55 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR23 = New valrevexComboBox()
        Me.lblVt46 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox77 = New valrevexComboBox()
        Me.lblVt52 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR9 = New valrevexComboBox()
        Me.lblVt50 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox104 = New valrevexComboBox()
        Me.lblVt56 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupR18 = New valrevexComboBox()
        Me.VtWanTestSetupR1 = New valrevexComboBox()
        Me.ValrevexComboBox76 = New valrevexComboBox()
        Me.ValrevexComboBox71 = New valrevexComboBox()
        Me.VtWanTestSetupR4 = New valrevexComboBox()
        Me.VtWanTestSetupR15 = New valrevexComboBox()
        Me.ValrevexComboBox103 = New valrevexComboBox()
        Me.ValrevexComboBox99 = New valrevexComboBox()
        Me.VtWanTestSetupR22 = New valrevexComboBox()
        Me.VtWanTestSetupR2 = New valrevexComboBox()
        Me.ValrevexComboBox75 = New valrevexComboBox()
        Me.ValrevexComboBox72 = New valrevexComboBox()
        Me.VtWanTestSetupR8 = New valrevexComboBox()
        Me.VtWanTestSetupR16 = New valrevexComboBox()
        Me.ValrevexComboBox102 = New valrevexComboBox()
        Me.ValrevexComboBox100 = New valrevexComboBox()
        Me.VtWanTestSetupR17 = New valrevexComboBox()
        Me.VtWanTestSetupR7 = New valrevexComboBox()
        Me.ValrevexComboBox74 = New valrevexComboBox()
        Me.ValrevexComboBox73 = New valrevexComboBox()
        Me.VtWanTestSetupR3 = New valrevexComboBox()
        Me.VtWanTestSetupR21 = New valrevexComboBox()
        Me.ValrevexComboBox101 = New valrevexComboBox()
        Me.pnlTestLeft = New System.Windows.Forms.Panel()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.lblVt1 = New System.Windows.Forms.Label()
        Me.lblVt2 = New System.Windows.Forms.Label()
        Me.lblVt5 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox56 = New valrevexComboBox()
        Me.lblVt11 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL28 = New valrevexComboBox()
        Me.lblVt3 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox28 = New valrevexComboBox()
        Me.lblVt9 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL14 = New valrevexComboBox()
        Me.lblVt6 = New System.Windows.Forms.Label()
        Me.lblVt12 = New System.Windows.Forms.Label()
        Me.lblVt7 = New System.Windows.Forms.Label()
        Me.lblVt13 = New System.Windows.Forms.Label()
        Me.lblVt4 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox55 = New valrevexComboBox()
        Me.lblVt10 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL26 = New valrevexComboBox()
        Me.lblVt8 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox27 = New valrevexComboBox()
        Me.lblVt14 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL12 = New valrevexComboBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.lblVt15 = New System.Windows.Forms.Label()
        Me.lblVt16 = New System.Windows.Forms.Label()
        Me.lblVt19 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox54 = New valrevexComboBox()
        Me.lblVt25 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL20 = New valrevexComboBox()
        Me.lblVt17 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox26 = New valrevexComboBox()
        Me.lblVt23 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL6 = New valrevexComboBox()
        Me.lblVt20 = New System.Windows.Forms.Label()
        Me.lblVt26 = New System.Windows.Forms.Label()
        Me.lblVt21 = New System.Windows.Forms.Label()
        Me.lblVt27 = New System.Windows.Forms.Label()
        Me.lblVt18 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox53 = New valrevexComboBox()
        Me.lblVt24 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL27 = New valrevexComboBox()
        Me.lblVt22 = New System.Windows.Forms.Label()
        Me.ValrevexComboBox25 = New valrevexComboBox()
        Me.lblVt28 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL13 = New valrevexComboBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.VtWanTestSetupL1 = New valrevexComboBox()
        Me.VtWanTestSetupL2 = New valrevexComboBox()
        Me.ValrevexComboBox15 = New valrevexComboBox()
        Me.ValrevexComboBox52 = New valrevexComboBox()
        Me.VtWanTestSetupL15 = New valrevexComboBox()
        Me.VtWanTestSetupL25 = New valrevexComboBox()
        Me.ValrevexComboBox43 = New valrevexComboBox()
        Me.ValrevexComboBox24 = New valrevexComboBox()
        Me.VtWanTestSetupL7 = New valrevexComboBox()
        Me.VtWanTestSetupL11 = New valrevexComboBox()
        Me.ValrevexComboBox16 = New valrevexComboBox()
        Me.VtWanTestSetupL16 = New valrevexComboBox()
        Me.ValrevexComboBox44 = New valrevexComboBox()
        Me.ValrevexComboBox17 = New valrevexComboBox()
        Me.VtWanTestSetupL21 = New valrevexComboBox()
        Me.ValrevexComboBox51 = New valrevexComboBox()
        Me.ValrevexComboBox45 = New valrevexComboBox()
        Me.VtWanTestSetupL19 = New valrevexComboBox()
        Me.VtWanTestSetupL3 = New valrevexComboBox()
        Me.ValrevexComboBox23 = New valrevexComboBox()
        Me.ValrevexComboBox18 = New valrevexComboBox()
        Me.VtWanTestSetupL5 = New valrevexComboBox()
        Me.VtWanTestSetupL17 = New valrevexComboBox()
        Me.ValrevexComboBox46 = New valrevexComboBox()
        Me.VtWanTestSetupL8 = New valrevexComboBox()
        Me.ValrevexComboBox19 = New valrevexComboBox()
        Me.VtWanTestSetupL22 = New valrevexComboBox()
        Me.ValrevexComboBox50 = New valrevexComboBox()
        Me.ValrevexComboBox47 = New valrevexComboBox()
        Me.VtWanTestSetupL24 = New valrevexComboBox()
        Me.VtWanTestSetupL4 = New valrevexComboBox()
        Me.ValrevexComboBox22 = New valrevexComboBox()
        Me.ValrevexComboBox20 = New valrevexComboBox()
        Me.VtWanTestSetupL10 = New valrevexComboBox()
        Me.VtWanTestSetupL18 = New valrevexComboBox()
        Me.ValrevexComboBox48 = New valrevexComboBox()
        Me.VtWanTestSetupL9 = New valrevexComboBox()
        Me.ValrevexComboBox21 = New valrevexComboBox()
        Me.VtWanTestSetupL23 = New valrevexComboBox()
        Me.ValrevexComboBox49 = New valrevexComboBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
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
        Me.tabLanPorts = New System.Windows.Forms.TabPage()
        Me.TabLans = New System.Windows.Forms.TabControl()
        Me.tabLan1 = New System.Windows.Forms.TabPage()
        Me.grbPortSecurityLan1 = New System.Windows.Forms.GroupBox()
        Me.LanOffOnDisconnectEnable = New valrevexCheckBox()
        Me.grbRateLimitingLan1 = New System.Windows.Forms.GroupBox()
        Me.LanOutputRateLimit1 = New valrevexComboBox()
        Me.LanInputRateLimit1 = New valrevexComboBox()
        Me.lblLanInputRateLimit1 = New valrevexHeader()
        Me.lblLanOutputRateLimit1 = New valrevexHeader()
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LanInputTaggingLan1 = New valrevexLabel()
        Me.LanDefaultVlanID1 = New valrevexSpinBoxInt()
        Me.LanOutputTagging1 = New valrevexComboBox()
        Me.lblLanDefaultVlanID1 = New valrevexHeader()
        Me.lblLanOutputTagging1 = New valrevexHeader()
        Me.lblLanInputTaggingLan1 = New valrevexHeader()
        Me.LanTrunkModeEnable1 = New valrevexCheckBox()
        Me.grbPriorityLan1 = New System.Windows.Forms.GroupBox()
        Me.LanForcePriority1 = New valrevexComboBox()
        Me.LanDefaultPriority1 = New valrevexComboBox()
        Me.lblLanDefaultPriority1 = New valrevexHeader()
        Me.lblLanForcePriority1 = New valrevexHeader()
        Me.grbBasicLan1 = New System.Windows.Forms.GroupBox()
        Me.LanRateSet1 = New valrevexComboBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.lblInUse = New System.Windows.Forms.Label()
        Me.LanRateInUse1 = New valrevexLabel()
        Me.lblLanRateSet1 = New valrevexHeader()
        Me.LanPortEnableLan1 = New valrevexCheckBox()
        Me.LanPortStatusLan1 = New valrevexLabel()
        Me.lblLanPortStatusLan1 = New valrevexHeader()
        Me.lblLanPortEnableLan1 = New valrevexHeader()
        Me.tabLan2 = New System.Windows.Forms.TabPage()
        Me.grbPortSecurityLan2 = New System.Windows.Forms.GroupBox()
        Me.LanOffOnDisconnectEnable2 = New valrevexCheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LanOutputRateLimit = New valrevexComboBox()
        Me.LanInputRateLimit2 = New valrevexComboBox()
        Me.lblLanInputRateLimit2 = New valrevexHeader()
        Me.lblLanOutputRateLimit = New valrevexHeader()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ValrevexCheckBox2 = New valrevexCheckBox()
        Me.lblLanGoodFramesOut2 = New valrevexHeader()
        Me.lblLanDiscardedFramesOut2 = New valrevexHeader()
        Me.lblLanGoodFramesIn2 = New valrevexHeader()
        Me.LanGoodFramesOut2 = New valrevexLabel()
        Me.lblLanDiscardedFramesIn2 = New valrevexHeader()
        Me.LanDiscardedFramesOut2 = New valrevexLabel()
        Me.LanGoodFramesIn2 = New valrevexLabel()
        Me.LanDiscardedFramesIn2 = New valrevexLabel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.LanInputTaggingLan2 = New valrevexLabel()
        Me.LanDefaultVlanID2 = New valrevexSpinBoxInt()
        Me.LanOutputTagging2 = New valrevexComboBox()
        Me.lblLanDefaultVlanID2 = New valrevexHeader()
        Me.lblLanOutputTagging2 = New valrevexHeader()
        Me.lblLanInputTaggingLan2 = New valrevexHeader()
        Me.LanTrunkModeEnable2 = New valrevexCheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LanForcePriority2 = New valrevexComboBox()
        Me.LanDefaultPriority2 = New valrevexComboBox()
        Me.lblLanDefaultPriority2 = New valrevexHeader()
        Me.lblLanForcePriority2 = New valrevexHeader()
        Me.grbBasicLan2 = New System.Windows.Forms.GroupBox()
        Me.LanRateSet2 = New valrevexComboBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.LanRateInUse2 = New valrevexLabel()
        Me.lblLanRateSet2 = New valrevexHeader()
        Me.LanPortEnableLan2 = New valrevexCheckBox()
        Me.LanPortStatusLan2 = New valrevexLabel()
        Me.lblLanPortStatusLan2 = New valrevexHeader()
        Me.lblLanPortEnableLan2 = New valrevexHeader()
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
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.MainTabControl.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.grbFrequencySync.SuspendLayout()
        Me.grbMonitor.SuspendLayout()
        Me.grbOptics.SuspendLayout()
        Me.grbPseudoStp.SuspendLayout()
        CType(Me.ESC1SB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VLanId, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbCbwPorts.SuspendLayout()
        Me.tabWis.SuspendLayout()
        Me.TabVts.SuspendLayout()
        Me.tabStatus.SuspendLayout()
        Me.pnlStatusRight.SuspendLayout()
        Me.pnlStatusLeft.SuspendLayout()
        Me.tabTestSetup.SuspendLayout()
        Me.pnlTestRight.SuspendLayout()
        Me.pnlTestLeft.SuspendLayout()
        Me.grbWisDiagnostics.SuspendLayout()
        Me.tabLanPorts.SuspendLayout()
        Me.TabLans.SuspendLayout()
        Me.tabLan1.SuspendLayout()
        Me.grbPortSecurityLan1.SuspendLayout()
        Me.grbRateLimitingLan1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LanDefaultVlanID1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPriorityLan1.SuspendLayout()
        Me.grbBasicLan1.SuspendLayout()
        Me.tabLan2.SuspendLayout()
        Me.grbPortSecurityLan2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.LanDefaultVlanID2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.grbBasicLan2.SuspendLayout()
        Me.tabFirmware.SuspendLayout()
        Me.grbFirmware.SuspendLayout()
        Me.grbPackage2.SuspendLayout()
        Me.grbPackage1.SuspendLayout()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(676, 24)
        Me.lblUnitName.Text = "Evolution (86900-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 549)
        Me.lblHelp.Size = New System.Drawing.Size(676, 60)
        Me.lblHelp.TabIndex = 73
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.tabMain)
        Me.MainTabControl.Controls.Add(Me.tabWis)
        Me.MainTabControl.Controls.Add(Me.tabLanPorts)
        Me.MainTabControl.Controls.Add(Me.tabFirmware)
        Me.MainTabControl.Location = New System.Drawing.Point(4, 27)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(664, 519)
        Me.MainTabControl.TabIndex = 129
        '
        'tabMain
        '
        Me.tabMain.BackColor = System.Drawing.SystemColors.Control
        Me.tabMain.Controls.Add(Me.grbAddress)
        Me.tabMain.Controls.Add(Me.grbFrequencySync)
        Me.tabMain.Controls.Add(Me.grbMonitor)
        Me.tabMain.Controls.Add(Me.grbOptics)
        Me.tabMain.Controls.Add(Me.grbPseudoStp)
        Me.tabMain.Controls.Add(Me.grbCbwPorts)
        Me.tabMain.Location = New System.Drawing.Point(4, 23)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMain.Size = New System.Drawing.Size(656, 492)
        Me.tabMain.TabIndex = 0
        Me.tabMain.Text = "Main"
        '
        'grbFrequencySync
        '
        Me.grbFrequencySync.Controls.Add(Me.SyncFrom)
        Me.grbFrequencySync.Controls.Add(Me.lblSyncFrom)
        Me.grbFrequencySync.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFrequencySync.Location = New System.Drawing.Point(365, 122)
        Me.grbFrequencySync.Name = "grbFrequencySync"
        Me.grbFrequencySync.Size = New System.Drawing.Size(280, 68)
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
        Me.SyncFrom.Location = New System.Drawing.Point(136, 22)
        Me.SyncFrom.Name = "SyncFrom"
        Me.SyncFrom.Size = New System.Drawing.Size(137, 21)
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
        Me.grbMonitor.Controls.Add(Me.SfpTemperature)
        Me.grbMonitor.Controls.Add(Me.lblSfpTemperature)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbMonitor.Location = New System.Drawing.Point(343, 324)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(302, 122)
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
        Me.UnitStatus.Location = New System.Drawing.Point(138, 39)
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
        Me.lblUnitStatus.Location = New System.Drawing.Point(7, 39)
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
        Me.UnitTemperature.Location = New System.Drawing.Point(138, 83)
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
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 83)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(137, 21)
        Me.lblUnitTemperature.TabIndex = 36
        Me.lblUnitTemperature.Text = "Unit Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'SfpTemperature
        '
        Me.SfpTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.SfpTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpTemperature.ForeColor = System.Drawing.Color.Black
        Me.SfpTemperature.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpTemperature.Location = New System.Drawing.Point(138, 61)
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
        Me.lblSfpTemperature.Location = New System.Drawing.Point(7, 61)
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
        Me.grbOptics.Controls.Add(Me.SfpDistance)
        Me.grbOptics.Controls.Add(Me.Wavelength)
        Me.grbOptics.Controls.Add(Me.FiberMode)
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
        Me.grbOptics.Location = New System.Drawing.Point(5, 8)
        Me.grbOptics.Name = "grbOptics"
        Me.grbOptics.Size = New System.Drawing.Size(640, 108)
        Me.grbOptics.TabIndex = 441
        Me.grbOptics.TabStop = False
        Me.grbOptics.Text = " Fibre-Optic Transceiver"
        '
        'SfpDistance
        '
        Me.SfpDistance.BackColor = System.Drawing.SystemColors.Control
        Me.SfpDistance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SfpDistance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SfpDistance.ForeColor = System.Drawing.Color.Black
        Me.SfpDistance.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.SfpDistance.Location = New System.Drawing.Point(569, 66)
        Me.SfpDistance.Name = "SfpDistance"
        Me.SfpDistance.Size = New System.Drawing.Size(64, 21)
        Me.SfpDistance.TabIndex = 17
        Me.SfpDistance.Text = "-"
        Me.SfpDistance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SfpDistance.valrevexDisableBackColor = False
        Me.SfpDistance.valrevexDisableText = False
        Me.SfpDistance.valrevexDpName = "LinkMode"
        Me.SfpDistance.valrevexGrpIndex = 1
        '
        'Wavelength
        '
        Me.Wavelength.BackColor = System.Drawing.SystemColors.Control
        Me.Wavelength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Wavelength.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wavelength.ForeColor = System.Drawing.Color.Black
        Me.Wavelength.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.Wavelength.Location = New System.Drawing.Point(501, 66)
        Me.Wavelength.Name = "Wavelength"
        Me.Wavelength.Size = New System.Drawing.Size(68, 21)
        Me.Wavelength.TabIndex = 16
        Me.Wavelength.Text = "-"
        Me.Wavelength.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Wavelength.valrevexDisableBackColor = False
        Me.Wavelength.valrevexDisableText = False
        Me.Wavelength.valrevexDpName = "LaserWavelength"
        Me.Wavelength.valrevexGrpIndex = 1
        '
        'FiberMode
        '
        Me.FiberMode.BackColor = System.Drawing.SystemColors.Control
        Me.FiberMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FiberMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiberMode.ForeColor = System.Drawing.Color.Black
        Me.FiberMode.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.FiberMode.Location = New System.Drawing.Point(446, 66)
        Me.FiberMode.Name = "FiberMode"
        Me.FiberMode.Size = New System.Drawing.Size(55, 21)
        Me.FiberMode.TabIndex = 15
        Me.FiberMode.Text = "-"
        Me.FiberMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FiberMode.valrevexDisableBackColor = False
        Me.FiberMode.valrevexDisableText = False
        Me.FiberMode.valrevexDpName = "FiberMode"
        Me.FiberMode.valrevexGrpIndex = 1
        '
        'XmtLevel
        '
        Me.XmtLevel.BackColor = System.Drawing.SystemColors.Control
        Me.XmtLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel.ForeColor = System.Drawing.Color.Black
        Me.XmtLevel.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.XmtLevel.Location = New System.Drawing.Point(501, 21)
        Me.XmtLevel.Name = "XmtLevel"
        Me.XmtLevel.Size = New System.Drawing.Size(132, 21)
        Me.XmtLevel.TabIndex = 12
        Me.XmtLevel.Text = "-"
        Me.XmtLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtLevel.valrevexDisableBackColor = True
        Me.XmtLevel.valrevexDisableText = False
        Me.XmtLevel.valrevexDpName = "OpticXmtLevel"
        Me.XmtLevel.valrevexGrpIndex = 1
        '
        'lblXmtLvl
        '
        Me.lblXmtLvl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtLvl.Location = New System.Drawing.Point(368, 21)
        Me.lblXmtLvl.Name = "lblXmtLvl"
        Me.lblXmtLvl.Size = New System.Drawing.Size(135, 21)
        Me.lblXmtLvl.TabIndex = 11
        Me.lblXmtLvl.Text = "Optic Xmt Level"
        Me.lblXmtLvl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLvl.valrevexDpName = "OpticXmtLevel"
        Me.lblXmtLvl.valrevexGrpIndex = 1
        '
        'OpticLevelFailAt
        '
        Me.OpticLevelFailAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelFailAt.Location = New System.Drawing.Point(169, 65)
        Me.OpticLevelFailAt.Name = "OpticLevelFailAt"
        Me.OpticLevelFailAt.Size = New System.Drawing.Size(132, 21)
        Me.OpticLevelFailAt.TabIndex = 8
        Me.OpticLevelFailAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelFailAt.valrevexDpName = "OpticLevelFailAt"
        Me.OpticLevelFailAt.valrevexGrpIndex = 1
        '
        'OpticLevelAlarmAt
        '
        Me.OpticLevelAlarmAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelAlarmAt.Location = New System.Drawing.Point(169, 43)
        Me.OpticLevelAlarmAt.Name = "OpticLevelAlarmAt"
        Me.OpticLevelAlarmAt.Size = New System.Drawing.Size(132, 21)
        Me.OpticLevelAlarmAt.TabIndex = 6
        Me.OpticLevelAlarmAt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelAlarmAt.valrevexDpName = "OpticLevelAlarmAt"
        Me.OpticLevelAlarmAt.valrevexGrpIndex = 1
        '
        'FiberRate
        '
        Me.FiberRate.BackColor = System.Drawing.SystemColors.Control
        Me.FiberRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FiberRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiberRate.ForeColor = System.Drawing.Color.Black
        Me.FiberRate.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.FiberRate.Location = New System.Drawing.Point(408, 66)
        Me.FiberRate.Name = "FiberRate"
        Me.FiberRate.Size = New System.Drawing.Size(38, 21)
        Me.FiberRate.TabIndex = 14
        Me.FiberRate.Text = "-"
        Me.FiberRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FiberRate.valrevexDisableBackColor = False
        Me.FiberRate.valrevexDisableText = False
        Me.FiberRate.valrevexDpName = "FiberRate"
        Me.FiberRate.valrevexGrpIndex = 1
        '
        'lblFotId
        '
        Me.lblFotId.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotId.Location = New System.Drawing.Point(368, 66)
        Me.lblFotId.Name = "lblFotId"
        Me.lblFotId.Size = New System.Drawing.Size(53, 21)
        Me.lblFotId.TabIndex = 13
        Me.lblFotId.Text = "Type"
        Me.lblFotId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFotId.valrevexDpName = "FiberMode"
        Me.lblFotId.valrevexGrpIndex = 1
        '
        'LaserCurrent
        '
        Me.LaserCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.LaserCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LaserCurrent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaserCurrent.ForeColor = System.Drawing.Color.Black
        Me.LaserCurrent.FormatToType = CType(0, valrevexLabel.FormatType)
        Me.LaserCurrent.Location = New System.Drawing.Point(501, 43)
        Me.LaserCurrent.Name = "LaserCurrent"
        Me.LaserCurrent.Size = New System.Drawing.Size(132, 21)
        Me.LaserCurrent.TabIndex = 10
        Me.LaserCurrent.Text = "-"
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
        InitializeComponentPart12()
        InitializeComponentPart13()
    End Sub

End Class
