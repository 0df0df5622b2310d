Partial Class CIO
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabStatus = New System.Windows.Forms.TabPage()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.XmtChannels = New valrevexComboBox()
        Me.lblXmtChannels = New valrevexHeader()
        Me.grbIOBoardStatus = New System.Windows.Forms.GroupBox()
        Me.lblBoard4 = New System.Windows.Forms.Label()
        Me.ForeignAlert4 = New valrevexLabel()
        Me.UnitIOBoard4 = New valrevexLabel()
        Me.FarIoBoardType4 = New valrevexLabel()
        Me.IoBoardType4 = New valrevexLabel()
        Me.lblBoard3 = New System.Windows.Forms.Label()
        Me.ForeignAlert3 = New valrevexLabel()
        Me.UnitIOBoard3 = New valrevexLabel()
        Me.FarIoBoardType3 = New valrevexLabel()
        Me.IoBoardType3 = New valrevexLabel()
        Me.lblBoard2 = New System.Windows.Forms.Label()
        Me.ForeignAlert2 = New valrevexLabel()
        Me.UnitIOBoard2 = New valrevexLabel()
        Me.FarIoBoardType2 = New valrevexLabel()
        Me.IoBoardType2 = New valrevexLabel()
        Me.lblBoard1 = New System.Windows.Forms.Label()
        Me.ForeignAlert1 = New valrevexLabel()
        Me.UnitIOBoard1 = New valrevexLabel()
        Me.FarIoBoardType1 = New valrevexLabel()
        Me.IoBoardType1 = New valrevexLabel()
        Me.lblForeignAlert = New valrevexHeader()
        Me.lblUnitIOBoard = New valrevexHeader()
        Me.lblFarIoBoardType = New valrevexHeader()
        Me.lblIoBoardType = New valrevexHeader()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.grbBC96Setup = New System.Windows.Forms.GroupBox()
        Me.XmtBC96 = New valrevexSpinBoxInt()
        Me.lblXmtBC96 = New valrevexHeader()
        Me.ActualBC96 = New valrevexLabel()
        Me.RcvBC96 = New valrevexSpinBoxInt()
        Me.lblRcvBC96 = New valrevexHeader()
        Me.AIS = New valrevexLabel()
        Me.lblActualBC96 = New valrevexHeader()
        Me.grbStatusNMS = New System.Windows.Forms.GroupBox()
        Me.UnitTemperature = New valrevexLabel()
        Me.TestMode = New valrevexLabel()
        Me.UnitAlarm = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.lblTestMode = New valrevexHeader()
        Me.lblUnitAlarm = New valrevexHeader()
        Me.TabCIn = New System.Windows.Forms.TabPage()
        Me.grbSwitchIO = New System.Windows.Forms.GroupBox()
        Me.lblSep3 = New System.Windows.Forms.Label()
        Me.lblSep0 = New System.Windows.Forms.Label()
        Me.lblSep2 = New System.Windows.Forms.Label()
        Me.lblSep1 = New System.Windows.Forms.Label()

        Me.AlertEnable2 = New valrevexCheckBox()
        Me.AlertEnable3 = New valrevexCheckBox()
        Me.AlertEnable4 = New valrevexCheckBox()
        Me.AlertEnable5 = New valrevexCheckBox()
        Me.AlertEnable6 = New valrevexCheckBox()
        Me.AlertEnable7 = New valrevexCheckBox()
        Me.AlertEnable8 = New valrevexCheckBox()
        Me.AlertEnable9 = New valrevexCheckBox()
        Me.AlertEnable10 = New valrevexCheckBox()
        Me.AlertEnable11 = New valrevexCheckBox()
        Me.AlertEnable12 = New valrevexCheckBox()
        Me.AlertEnable13 = New valrevexCheckBox()
        Me.AlertEnable14 = New valrevexCheckBox()
        Me.AlertEnable15 = New valrevexCheckBox()
        Me.AlertEnable16 = New valrevexCheckBox()
        Me.AlertEnable1 = New valrevexCheckBox()
        Me.CctMode2 = New valrevexCheckBox()
        Me.CctMode3 = New valrevexCheckBox()
        Me.CctMode4 = New valrevexCheckBox()
        Me.CctMode5 = New valrevexCheckBox()
        Me.CctMode6 = New valrevexCheckBox()
        Me.CctMode7 = New valrevexCheckBox()
        Me.CctMode8 = New valrevexCheckBox()
        Me.CctMode9 = New valrevexCheckBox()
        Me.CctMode10 = New valrevexCheckBox()
        Me.CctMode11 = New valrevexCheckBox()
        Me.CctMode12 = New valrevexCheckBox()
        Me.CctMode13 = New valrevexCheckBox()
        Me.CctMode14 = New valrevexCheckBox()
        Me.CctMode15 = New valrevexCheckBox()
        Me.CctMode16 = New valrevexCheckBox()
        Me.CctMode1 = New valrevexCheckBox()
        Me.CctDelay16 = New valrevexComboBox()
        Me.CctDelay15 = New valrevexComboBox()
        Me.CctDelay14 = New valrevexComboBox()
        Me.CctDelay13 = New valrevexComboBox()
        Me.CctDelay12 = New valrevexComboBox()
        Me.CctDelay11 = New valrevexComboBox()
        Me.CctDelay10 = New valrevexComboBox()
        Me.CctDelay9 = New valrevexComboBox()
        Me.CctDelay8 = New valrevexComboBox()
        Me.CctDelay7 = New valrevexComboBox()
        Me.CctDelay6 = New valrevexComboBox()
        Me.CctDelay5 = New valrevexComboBox()
        Me.CctDelay4 = New valrevexComboBox()
        Me.CctDelay3 = New valrevexComboBox()
        Me.CctDelay2 = New valrevexComboBox()
        Me.CctDelay1 = New valrevexComboBox()
        Me.InputStatus3 = New valrevexLabel()
        Me.InputStatus4 = New valrevexLabel()
        Me.InputStatus5 = New valrevexLabel()
        Me.InputStatus6 = New valrevexLabel()
        Me.InputStatus7 = New valrevexLabel()
        Me.InputStatus8 = New valrevexLabel()
        Me.InputStatus9 = New valrevexLabel()
        Me.InputStatus10 = New valrevexLabel()
        Me.InputStatus11 = New valrevexLabel()
        Me.InputStatus12 = New valrevexLabel()
        Me.InputStatus13 = New valrevexLabel()
        Me.InputStatus14 = New valrevexLabel()
        Me.InputStatus15 = New valrevexLabel()
        Me.InputStatus16 = New valrevexLabel()
        Me.InputStatus2 = New valrevexLabel()
        Me.InputStatus1 = New valrevexLabel()
        Me.lblXmtStatus = New valrevexHeader()
        Me.XmtStatus3 = New valrevexLabel()
        Me.XmtStatus4 = New valrevexLabel()
        Me.XmtStatus5 = New valrevexLabel()
        Me.XmtStatus6 = New valrevexLabel()
        Me.XmtStatus7 = New valrevexLabel()
        Me.XmtStatus8 = New valrevexLabel()
        Me.XmtStatus9 = New valrevexLabel()
        Me.XmtStatus10 = New valrevexLabel()
        Me.XmtStatus11 = New valrevexLabel()
        Me.XmtStatus12 = New valrevexLabel()
        Me.XmtStatus13 = New valrevexLabel()
        Me.XmtStatus14 = New valrevexLabel()
        Me.XmtStatus15 = New valrevexLabel()
        Me.XmtStatus16 = New valrevexLabel()
        Me.XmtStatus2 = New valrevexLabel()
        Me.XmtStatus1 = New valrevexLabel()
        Me.lblForeignAlarm = New valrevexHeader()
        Me.CctForce16 = New valrevexComboBox()
        Me.CctForce15 = New valrevexComboBox()
        Me.CctForce14 = New valrevexComboBox()
        Me.CctForce13 = New valrevexComboBox()
        Me.CctForce12 = New valrevexComboBox()
        Me.CctForce11 = New valrevexComboBox()
        Me.CctForce10 = New valrevexComboBox()
        Me.CctForce9 = New valrevexComboBox()
        Me.CctForce8 = New valrevexComboBox()
        Me.CctForce7 = New valrevexComboBox()
        Me.CctForce6 = New valrevexComboBox()
        Me.CctForce5 = New valrevexComboBox()
        Me.CctForce4 = New valrevexComboBox()
        Me.CctForce3 = New valrevexComboBox()
        Me.CctForce2 = New valrevexComboBox()
        Me.CctForce1 = New valrevexComboBox()
        Me.lblCctForce = New valrevexHeader()
        Me.ExtInput3 = New valrevexLabel()
        Me.ExtInput4 = New valrevexLabel()
        Me.ExtInput5 = New valrevexLabel()
        Me.ExtInput6 = New valrevexLabel()
        Me.ExtInput7 = New valrevexLabel()
        Me.ExtInput8 = New valrevexLabel()
        Me.ExtInput9 = New valrevexLabel()
        Me.ExtInput10 = New valrevexLabel()
        Me.ExtInput11 = New valrevexLabel()
        Me.ExtInput12 = New valrevexLabel()
        Me.ExtInput13 = New valrevexLabel()
        Me.ExtInput14 = New valrevexLabel()
        Me.ExtInput15 = New valrevexLabel()
        Me.ExtInput16 = New valrevexLabel()
        Me.ExtInput2 = New valrevexLabel()
        Me.ExtInput1 = New valrevexLabel()
        Me.lblExtInput = New valrevexHeader()
        Me.lblInput2 = New System.Windows.Forms.Label()
        Me.lblInput3 = New System.Windows.Forms.Label()
        Me.lblInput4 = New System.Windows.Forms.Label()
        Me.lblInput5 = New System.Windows.Forms.Label()
        Me.lblInput6 = New System.Windows.Forms.Label()
        Me.lblInput7 = New System.Windows.Forms.Label()
        Me.lblInput8 = New System.Windows.Forms.Label()
        Me.lblInput9 = New System.Windows.Forms.Label()
        Me.lblInput10 = New System.Windows.Forms.Label()
        Me.lblInput11 = New System.Windows.Forms.Label()
        Me.lblInput12 = New System.Windows.Forms.Label()
        Me.lblInput13 = New System.Windows.Forms.Label()
        Me.lblInput14 = New System.Windows.Forms.Label()
        Me.lblInput15 = New System.Windows.Forms.Label()
        Me.lblInput16 = New System.Windows.Forms.Label()
        Me.lblInput1 = New System.Windows.Forms.Label()
        Me.lblSW = New System.Windows.Forms.Label()
        Me.lblInputStatus = New valrevexHeader()
        Me.lblCctMode = New valrevexHeader()
        Me.lblCctDelay = New valrevexHeader()
        Me.TabCOut = New System.Windows.Forms.TabPage()
        Me.grbCout = New System.Windows.Forms.GroupBox()
        Me.lblCctFailMode = New valrevexHeader()
        Me.lblSep4 = New System.Windows.Forms.Label()
        Me.lblSep5 = New System.Windows.Forms.Label()
        Me.lblSep6 = New System.Windows.Forms.Label()
        Me.lblSep7 = New System.Windows.Forms.Label()
        Me.CctFailMode16 = New valrevexComboBox()
        Me.CctFailMode15 = New valrevexComboBox()
        Me.CctFailMode14 = New valrevexComboBox()
        Me.CctFailMode13 = New valrevexComboBox()
        Me.CctFailMode12 = New valrevexComboBox()
        Me.CctFailMode11 = New valrevexComboBox()
        Me.CctFailMode10 = New valrevexComboBox()
        Me.CctFailMode9 = New valrevexComboBox()
        Me.CctFailMode8 = New valrevexComboBox()
        Me.CctFailMode7 = New valrevexComboBox()
        Me.CctFailMode6 = New valrevexComboBox()
        Me.CctFailMode5 = New valrevexComboBox()
        Me.CctFailMode4 = New valrevexComboBox()
        Me.CctFailMode3 = New valrevexComboBox()
        Me.CctFailMode2 = New valrevexComboBox()
        Me.CctFailMode1 = New valrevexComboBox()
        Me.CctModeOut2 = New valrevexCheckBox()
        Me.CctModeOut3 = New valrevexCheckBox()
        Me.CctModeOut4 = New valrevexCheckBox()
        Me.CctModeOut5 = New valrevexCheckBox()
        Me.CctModeOut6 = New valrevexCheckBox()
        Me.CctModeOut7 = New valrevexCheckBox()
        Me.CctModeOut8 = New valrevexCheckBox()
        Me.CctModeOut9 = New valrevexCheckBox()
        Me.CctModeOut10 = New valrevexCheckBox()
        Me.CctModeOut11 = New valrevexCheckBox()
        Me.CctModeOut12 = New valrevexCheckBox()
        Me.CctModeOut13 = New valrevexCheckBox()
        Me.CctModeOut14 = New valrevexCheckBox()
        Me.CctModeOut15 = New valrevexCheckBox()
        Me.CctModeOut16 = New valrevexCheckBox()
        Me.CctModeOut1 = New valrevexCheckBox()
        Me.CctDelayOut16 = New valrevexComboBox()
        Me.CctDelayOut15 = New valrevexComboBox()
        Me.CctDelayOut14 = New valrevexComboBox()
        Me.CctDelayOut13 = New valrevexComboBox()
        Me.CctDelayOut12 = New valrevexComboBox()
        Me.CctDelayOut11 = New valrevexComboBox()
        Me.CctDelayOut10 = New valrevexComboBox()
        Me.CctDelayOut9 = New valrevexComboBox()
        Me.CctDelayOut8 = New valrevexComboBox()
        Me.CctDelayOut7 = New valrevexComboBox()
        Me.CctDelayOut6 = New valrevexComboBox()
        Me.CctDelayOut5 = New valrevexComboBox()
        Me.CctDelayOut4 = New valrevexComboBox()
        Me.CctDelayOut3 = New valrevexComboBox()
        Me.CctDelayOut2 = New valrevexComboBox()
        Me.CctDelayOut1 = New valrevexComboBox()
        Me.lblRcvStatus = New valrevexHeader()
        Me.RcvStatus3 = New valrevexLabel()
        Me.RcvStatus4 = New valrevexLabel()
        Me.RcvStatus5 = New valrevexLabel()
        Me.RcvStatus6 = New valrevexLabel()
        Me.RcvStatus7 = New valrevexLabel()
        Me.RcvStatus8 = New valrevexLabel()
        Me.RcvStatus9 = New valrevexLabel()
        Me.RcvStatus10 = New valrevexLabel()
        Me.RcvStatus11 = New valrevexLabel()
        Me.RcvStatus12 = New valrevexLabel()
        Me.RcvStatus13 = New valrevexLabel()
        Me.RcvStatus14 = New valrevexLabel()
        Me.RcvStatus15 = New valrevexLabel()
        Me.RcvStatus16 = New valrevexLabel()
        Me.RcvStatus2 = New valrevexLabel()
        Me.RcvStatus1 = New valrevexLabel()
        Me.CctForceOut16 = New valrevexComboBox()
        Me.CctForceOut15 = New valrevexComboBox()
        Me.CctForceOut14 = New valrevexComboBox()
        Me.CctForceOut13 = New valrevexComboBox()
        Me.CctForceOut12 = New valrevexComboBox()
        Me.CctForceOut11 = New valrevexComboBox()
        Me.CctForceOut10 = New valrevexComboBox()
        Me.CctForceOut9 = New valrevexComboBox()
        Me.CctForceOut8 = New valrevexComboBox()
        Me.CctForceOut7 = New valrevexComboBox()
        Me.CctForceOut6 = New valrevexComboBox()
        Me.CctForceOut5 = New valrevexComboBox()
        Me.CctForceOut4 = New valrevexComboBox()
        Me.CctForceOut3 = New valrevexComboBox()
        Me.CctForceOut2 = New valrevexComboBox()
        Me.CctForceOut1 = New valrevexComboBox()
        Me.lblCctForceOut = New valrevexHeader()
        Me.OutputStatus3 = New valrevexLabel()
        Me.OutputStatus4 = New valrevexLabel()
        Me.OutputStatus5 = New valrevexLabel()
        Me.OutputStatus6 = New valrevexLabel()
        Me.OutputStatus7 = New valrevexLabel()
        Me.OutputStatus8 = New valrevexLabel()
        Me.OutputStatus9 = New valrevexLabel()
        Me.OutputStatus10 = New valrevexLabel()
        Me.OutputStatus11 = New valrevexLabel()
        Me.OutputStatus12 = New valrevexLabel()
        Me.OutputStatus13 = New valrevexLabel()
        Me.OutputStatus14 = New valrevexLabel()
        Me.OutputStatus15 = New valrevexLabel()
        Me.OutputStatus16 = New valrevexLabel()
        Me.OutputStatus2 = New valrevexLabel()
        Me.OutputStatus1 = New valrevexLabel()
        Me.lblOutputStatus = New valrevexHeader()
        Me.lblOutput2 = New System.Windows.Forms.Label()
        Me.lblOutput3 = New System.Windows.Forms.Label()
        Me.lblOutput4 = New System.Windows.Forms.Label()
        Me.lblOutput5 = New System.Windows.Forms.Label()
        Me.lblOutput6 = New System.Windows.Forms.Label()
        Me.lblOutput7 = New System.Windows.Forms.Label()
        Me.lblOutput8 = New System.Windows.Forms.Label()
        Me.lblOutput9 = New System.Windows.Forms.Label()
        Me.lblOutput10 = New System.Windows.Forms.Label()
        Me.lblOutput11 = New System.Windows.Forms.Label()
        Me.lblOutput12 = New System.Windows.Forms.Label()
        Me.lblOutput13 = New System.Windows.Forms.Label()
        Me.lblOutput14 = New System.Windows.Forms.Label()
        Me.lblOutput15 = New System.Windows.Forms.Label()
        Me.lblOutput16 = New System.Windows.Forms.Label()
        Me.lblOutput1 = New System.Windows.Forms.Label()
        Me.lblSWOut = New System.Windows.Forms.Label()
        Me.lblCctModeOut = New valrevexHeader()
        Me.lblCctDelayOut = New valrevexHeader()
        Me.FarEndState4 = New System.Windows.Forms.Label()
        Me.FarEndState1 = New System.Windows.Forms.Label()
        Me.FarEndState3 = New System.Windows.Forms.Label()
        Me.FarEndState2 = New System.Windows.Forms.Label()
        Me.MainTabControl.SuspendLayout()
        Me.TabStatus.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbIOBoardStatus.SuspendLayout()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbBC96Setup.SuspendLayout()
        CType(Me.XmtBC96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RcvBC96, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbStatusNMS.SuspendLayout()
        Me.TabCIn.SuspendLayout()
        Me.grbSwitchIO.SuspendLayout()
        Me.TabCOut.SuspendLayout()
        Me.grbCout.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(504, 24)
        Me.lblUnitName.TabIndex = 319
        Me.lblUnitName.Text = "Contact IO (86463-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 427)
        Me.lblHelp.Size = New System.Drawing.Size(500, 45)
        Me.lblHelp.TabIndex = 320
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabStatus)
        Me.MainTabControl.Controls.Add(Me.TabCIn)
        Me.MainTabControl.Controls.Add(Me.TabCOut)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(500, 404)
        Me.MainTabControl.TabIndex = 16
        '
        'TabStatus
        '
        Me.TabStatus.Controls.Add(Me.grbChannelSetup)
        Me.TabStatus.Controls.Add(Me.grbIOBoardStatus)
        Me.TabStatus.Controls.Add(Me.grbAddress)
        Me.TabStatus.Controls.Add(Me.grbBC96Setup)
        Me.TabStatus.Controls.Add(Me.grbStatusNMS)
        Me.TabStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabStatus.Name = "TabStatus"
        Me.TabStatus.Size = New System.Drawing.Size(492, 377)
        Me.TabStatus.TabIndex = 0
        Me.TabStatus.Text = "Main"
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.XmtChannels)
        Me.grbChannelSetup.Controls.Add(Me.lblXmtChannels)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.Location = New System.Drawing.Point(16, 10)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(226, 64)
        Me.grbChannelSetup.TabIndex = 1
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'XmtChannels
        '
        Me.XmtChannels.BackColor = System.Drawing.SystemColors.Window
        Me.XmtChannels.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtChannels.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtChannels.ForeColor = System.Drawing.Color.Black
        Me.XmtChannels.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtChannels.ItemHeight = 13
        Me.XmtChannels.Location = New System.Drawing.Point(136, 26)
        Me.XmtChannels.MaxDropDownItems = 26
        Me.XmtChannels.Name = "XmtChannels"
        Me.XmtChannels.Size = New System.Drawing.Size(80, 21)
        Me.XmtChannels.TabIndex = 3
        Me.XmtChannels.valrevexDisableText = False
        Me.XmtChannels.valrevexDpAdditionalValue = "-"
        Me.XmtChannels.valrevexDpFillType = 1
        Me.XmtChannels.valrevexDpMax = 24
        Me.XmtChannels.valrevexDpMin = 1
        Me.XmtChannels.valrevexDpName = "Channel"
        Me.XmtChannels.valrevexGrpIndex = 1
        '
        'lblXmtChannels
        '
        Me.lblXmtChannels.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtChannels.Location = New System.Drawing.Point(7, 26)
        Me.lblXmtChannels.Name = "lblXmtChannels"
        Me.lblXmtChannels.Size = New System.Drawing.Size(136, 21)
        Me.lblXmtChannels.TabIndex = 2
        Me.lblXmtChannels.Text = "Channel"
        Me.lblXmtChannels.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtChannels.valrevexDpName = "Channel"
        Me.lblXmtChannels.valrevexGrpIndex = 1
        '
        'grbIOBoardStatus
        '
        Me.grbIOBoardStatus.Controls.Add(Me.lblBoard4)
        Me.grbIOBoardStatus.Controls.Add(Me.ForeignAlert4)
        Me.grbIOBoardStatus.Controls.Add(Me.UnitIOBoard4)
        Me.grbIOBoardStatus.Controls.Add(Me.FarIoBoardType4)
        Me.grbIOBoardStatus.Controls.Add(Me.IoBoardType4)
        Me.grbIOBoardStatus.Controls.Add(Me.lblBoard3)
        Me.grbIOBoardStatus.Controls.Add(Me.ForeignAlert3)
        Me.grbIOBoardStatus.Controls.Add(Me.UnitIOBoard3)
        Me.grbIOBoardStatus.Controls.Add(Me.FarIoBoardType3)
        Me.grbIOBoardStatus.Controls.Add(Me.IoBoardType3)
        Me.grbIOBoardStatus.Controls.Add(Me.lblBoard2)
        Me.grbIOBoardStatus.Controls.Add(Me.ForeignAlert2)
        Me.grbIOBoardStatus.Controls.Add(Me.UnitIOBoard2)
        Me.grbIOBoardStatus.Controls.Add(Me.FarIoBoardType2)
        Me.grbIOBoardStatus.Controls.Add(Me.IoBoardType2)
        Me.grbIOBoardStatus.Controls.Add(Me.lblBoard1)
        Me.grbIOBoardStatus.Controls.Add(Me.ForeignAlert1)
        Me.grbIOBoardStatus.Controls.Add(Me.UnitIOBoard1)
        Me.grbIOBoardStatus.Controls.Add(Me.FarIoBoardType1)
        Me.grbIOBoardStatus.Controls.Add(Me.IoBoardType1)
        Me.grbIOBoardStatus.Controls.Add(Me.lblForeignAlert)
        Me.grbIOBoardStatus.Controls.Add(Me.lblUnitIOBoard)
        Me.grbIOBoardStatus.Controls.Add(Me.lblFarIoBoardType)
        Me.grbIOBoardStatus.Controls.Add(Me.lblIoBoardType)
        Me.grbIOBoardStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbIOBoardStatus.Location = New System.Drawing.Point(16, 106)
        Me.grbIOBoardStatus.Name = "grbIOBoardStatus"
        Me.grbIOBoardStatus.Size = New System.Drawing.Size(464, 130)
        Me.grbIOBoardStatus.TabIndex = 11
        Me.grbIOBoardStatus.TabStop = False
        Me.grbIOBoardStatus.Text = " I/O Board Status"
        '
        'lblBoard4
        '
        Me.lblBoard4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoard4.Location = New System.Drawing.Point(368, 16)
        Me.lblBoard4.Name = "lblBoard4"
        Me.lblBoard4.Size = New System.Drawing.Size(88, 16)
        Me.lblBoard4.TabIndex = 15
        Me.lblBoard4.Text = "Board 4"
        Me.lblBoard4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ForeignAlert4
        '
        Me.ForeignAlert4.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlert4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlert4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlert4.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlert4.FormatToType = valrevexLabel.FormatType.None
        Me.ForeignAlert4.Location = New System.Drawing.Point(368, 102)
        Me.ForeignAlert4.Name = "ForeignAlert4"
        Me.ForeignAlert4.Size = New System.Drawing.Size(88, 21)
        Me.ForeignAlert4.TabIndex = 35
        Me.ForeignAlert4.Text = "-"
        Me.ForeignAlert4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlert4.valrevexDisableBackColor = False
        Me.ForeignAlert4.valrevexDisableText = False
        Me.ForeignAlert4.valrevexDpName = "AlertStatus4"
        Me.ForeignAlert4.valrevexGrpIndex = 1
        '
        'UnitIOBoard4
        '
        Me.UnitIOBoard4.BackColor = System.Drawing.SystemColors.Control
        Me.UnitIOBoard4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitIOBoard4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitIOBoard4.ForeColor = System.Drawing.Color.Black
        Me.UnitIOBoard4.FormatToType = valrevexLabel.FormatType.None
        Me.UnitIOBoard4.Location = New System.Drawing.Point(368, 79)
        Me.UnitIOBoard4.Name = "UnitIOBoard4"
        Me.UnitIOBoard4.Size = New System.Drawing.Size(88, 21)
        Me.UnitIOBoard4.TabIndex = 30
        Me.UnitIOBoard4.Text = "-"
        Me.UnitIOBoard4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitIOBoard4.valrevexDisableBackColor = False
        Me.UnitIOBoard4.valrevexDisableText = False
        Me.UnitIOBoard4.valrevexDpName = "UnitIOBoard4"
        Me.UnitIOBoard4.valrevexGrpIndex = 1
        '
        'FarIoBoardType4
        '
        Me.FarIoBoardType4.BackColor = System.Drawing.SystemColors.Control
        Me.FarIoBoardType4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarIoBoardType4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarIoBoardType4.ForeColor = System.Drawing.Color.Black
        Me.FarIoBoardType4.FormatToType = valrevexLabel.FormatType.None
        Me.FarIoBoardType4.Location = New System.Drawing.Point(368, 56)
        Me.FarIoBoardType4.Name = "FarIoBoardType4"
        Me.FarIoBoardType4.Size = New System.Drawing.Size(88, 21)
        Me.FarIoBoardType4.TabIndex = 5
        Me.FarIoBoardType4.Text = "-"
        Me.FarIoBoardType4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarIoBoardType4.valrevexDisableBackColor = False
        Me.FarIoBoardType4.valrevexDisableText = False
        Me.FarIoBoardType4.valrevexDpName = "FarIoBoardType4"
        Me.FarIoBoardType4.valrevexGrpIndex = 1
        '
        'IoBoardType4
        '
        Me.IoBoardType4.BackColor = System.Drawing.SystemColors.Control
        Me.IoBoardType4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IoBoardType4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IoBoardType4.ForeColor = System.Drawing.Color.Black
        Me.IoBoardType4.FormatToType = valrevexLabel.FormatType.None
        Me.IoBoardType4.Location = New System.Drawing.Point(368, 33)
        Me.IoBoardType4.Name = "IoBoardType4"
        Me.IoBoardType4.Size = New System.Drawing.Size(88, 21)
        Me.IoBoardType4.TabIndex = 20
        Me.IoBoardType4.Text = "-"
        Me.IoBoardType4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IoBoardType4.valrevexDisableBackColor = False
        Me.IoBoardType4.valrevexDisableText = False
        Me.IoBoardType4.valrevexDpArrayIndex = 3
        Me.IoBoardType4.valrevexDpName = "IoBoardType"
        Me.IoBoardType4.valrevexGrpIndex = 1
        '
        'lblBoard3
        '
        Me.lblBoard3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoard3.Location = New System.Drawing.Point(280, 16)
        Me.lblBoard3.Name = "lblBoard3"
        Me.lblBoard3.Size = New System.Drawing.Size(88, 16)
        Me.lblBoard3.TabIndex = 14
        Me.lblBoard3.Text = "Board 3"
        Me.lblBoard3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ForeignAlert3
        '
        Me.ForeignAlert3.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlert3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlert3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlert3.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlert3.FormatToType = valrevexLabel.FormatType.None
        Me.ForeignAlert3.Location = New System.Drawing.Point(280, 102)
        Me.ForeignAlert3.Name = "ForeignAlert3"
        Me.ForeignAlert3.Size = New System.Drawing.Size(88, 21)
        Me.ForeignAlert3.TabIndex = 34
        Me.ForeignAlert3.Text = "-"
        Me.ForeignAlert3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlert3.valrevexDisableBackColor = False
        Me.ForeignAlert3.valrevexDisableText = False
        Me.ForeignAlert3.valrevexDpName = "AlertStatus3"
        Me.ForeignAlert3.valrevexGrpIndex = 1
        '
        'UnitIOBoard3
        '
        Me.UnitIOBoard3.BackColor = System.Drawing.SystemColors.Control
        Me.UnitIOBoard3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitIOBoard3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitIOBoard3.ForeColor = System.Drawing.Color.Black
        Me.UnitIOBoard3.FormatToType = valrevexLabel.FormatType.None
        Me.UnitIOBoard3.Location = New System.Drawing.Point(280, 79)
        Me.UnitIOBoard3.Name = "UnitIOBoard3"
        Me.UnitIOBoard3.Size = New System.Drawing.Size(88, 21)
        Me.UnitIOBoard3.TabIndex = 29
        Me.UnitIOBoard3.Text = "-"
        Me.UnitIOBoard3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitIOBoard3.valrevexDisableBackColor = False
        Me.UnitIOBoard3.valrevexDisableText = False
        Me.UnitIOBoard3.valrevexDpName = "UnitIOBoard3"
        Me.UnitIOBoard3.valrevexGrpIndex = 1
        '
        'FarIoBoardType3
        '
        Me.FarIoBoardType3.BackColor = System.Drawing.SystemColors.Control
        Me.FarIoBoardType3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarIoBoardType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarIoBoardType3.ForeColor = System.Drawing.Color.Black
        Me.FarIoBoardType3.FormatToType = valrevexLabel.FormatType.None
        Me.FarIoBoardType3.Location = New System.Drawing.Point(280, 56)
        Me.FarIoBoardType3.Name = "FarIoBoardType3"
        Me.FarIoBoardType3.Size = New System.Drawing.Size(88, 21)
        Me.FarIoBoardType3.TabIndex = 24
        Me.FarIoBoardType3.Text = "-"
        Me.FarIoBoardType3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarIoBoardType3.valrevexDisableBackColor = False
        Me.FarIoBoardType3.valrevexDisableText = False
        Me.FarIoBoardType3.valrevexDpName = "FarIoBoardType3"
        Me.FarIoBoardType3.valrevexGrpIndex = 1
        '
        'IoBoardType3
        '
        Me.IoBoardType3.BackColor = System.Drawing.SystemColors.Control
        Me.IoBoardType3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IoBoardType3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IoBoardType3.ForeColor = System.Drawing.Color.Black
        Me.IoBoardType3.FormatToType = valrevexLabel.FormatType.None
        Me.IoBoardType3.Location = New System.Drawing.Point(280, 33)
        Me.IoBoardType3.Name = "IoBoardType3"
        Me.IoBoardType3.Size = New System.Drawing.Size(88, 21)
        Me.IoBoardType3.TabIndex = 19
        Me.IoBoardType3.Text = "-"
        Me.IoBoardType3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IoBoardType3.valrevexDisableBackColor = False
        Me.IoBoardType3.valrevexDisableText = False
        Me.IoBoardType3.valrevexDpArrayIndex = 2
        Me.IoBoardType3.valrevexDpName = "IoBoardType"
        Me.IoBoardType3.valrevexGrpIndex = 1
        '
        'lblBoard2
        '
        Me.lblBoard2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoard2.Location = New System.Drawing.Point(192, 16)
        Me.lblBoard2.Name = "lblBoard2"
        Me.lblBoard2.Size = New System.Drawing.Size(88, 16)
        Me.lblBoard2.TabIndex = 13
        Me.lblBoard2.Text = "Board 2"
        Me.lblBoard2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ForeignAlert2
        '
        Me.ForeignAlert2.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlert2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlert2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlert2.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlert2.FormatToType = valrevexLabel.FormatType.None
        Me.ForeignAlert2.Location = New System.Drawing.Point(192, 102)
        Me.ForeignAlert2.Name = "ForeignAlert2"
        Me.ForeignAlert2.Size = New System.Drawing.Size(88, 21)
        Me.ForeignAlert2.TabIndex = 33
        Me.ForeignAlert2.Text = "-"
        Me.ForeignAlert2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlert2.valrevexDisableBackColor = False
        Me.ForeignAlert2.valrevexDisableText = False
        Me.ForeignAlert2.valrevexDpName = "AlertStatus2"
        Me.ForeignAlert2.valrevexGrpIndex = 1
        '
        'UnitIOBoard2
        '
        Me.UnitIOBoard2.BackColor = System.Drawing.SystemColors.Control
        Me.UnitIOBoard2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitIOBoard2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitIOBoard2.ForeColor = System.Drawing.Color.Black
        Me.UnitIOBoard2.FormatToType = valrevexLabel.FormatType.None
        Me.UnitIOBoard2.Location = New System.Drawing.Point(192, 79)
        Me.UnitIOBoard2.Name = "UnitIOBoard2"
        Me.UnitIOBoard2.Size = New System.Drawing.Size(88, 21)
        Me.UnitIOBoard2.TabIndex = 28
        Me.UnitIOBoard2.Text = "-"
        Me.UnitIOBoard2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitIOBoard2.valrevexDisableBackColor = False
        Me.UnitIOBoard2.valrevexDisableText = False
        Me.UnitIOBoard2.valrevexDpName = "UnitIOBoard2"
        Me.UnitIOBoard2.valrevexGrpIndex = 1
        '
        'FarIoBoardType2
        '
        Me.FarIoBoardType2.BackColor = System.Drawing.SystemColors.Control
        Me.FarIoBoardType2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarIoBoardType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarIoBoardType2.ForeColor = System.Drawing.Color.Black
        Me.FarIoBoardType2.FormatToType = valrevexLabel.FormatType.None
        Me.FarIoBoardType2.Location = New System.Drawing.Point(192, 56)
        Me.FarIoBoardType2.Name = "FarIoBoardType2"
        Me.FarIoBoardType2.Size = New System.Drawing.Size(88, 21)
        Me.FarIoBoardType2.TabIndex = 23
        Me.FarIoBoardType2.Text = "-"
        Me.FarIoBoardType2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarIoBoardType2.valrevexDisableBackColor = False
        Me.FarIoBoardType2.valrevexDisableText = False
        Me.FarIoBoardType2.valrevexDpName = "FarIoBoardType2"
        Me.FarIoBoardType2.valrevexGrpIndex = 1
        '
        'IoBoardType2
        '
        Me.IoBoardType2.BackColor = System.Drawing.SystemColors.Control
        Me.IoBoardType2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IoBoardType2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IoBoardType2.ForeColor = System.Drawing.Color.Black
        Me.IoBoardType2.FormatToType = valrevexLabel.FormatType.None
        Me.IoBoardType2.Location = New System.Drawing.Point(192, 33)
        Me.IoBoardType2.Name = "IoBoardType2"
        Me.IoBoardType2.Size = New System.Drawing.Size(88, 21)
        Me.IoBoardType2.TabIndex = 18
        Me.IoBoardType2.Text = "-"
        Me.IoBoardType2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IoBoardType2.valrevexDisableBackColor = False
        Me.IoBoardType2.valrevexDisableText = False
        Me.IoBoardType2.valrevexDpArrayIndex = 1
        Me.IoBoardType2.valrevexDpName = "IoBoardType"
        Me.IoBoardType2.valrevexGrpIndex = 1
        '
        'lblBoard1
        '
        Me.lblBoard1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoard1.Location = New System.Drawing.Point(104, 16)
        Me.lblBoard1.Name = "lblBoard1"
        Me.lblBoard1.Size = New System.Drawing.Size(88, 16)
        Me.lblBoard1.TabIndex = 12
        Me.lblBoard1.Text = "Board 1"
        Me.lblBoard1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ForeignAlert1
        '
        Me.ForeignAlert1.BackColor = System.Drawing.SystemColors.Control
        Me.ForeignAlert1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ForeignAlert1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeignAlert1.ForeColor = System.Drawing.Color.Black
        Me.ForeignAlert1.FormatToType = valrevexLabel.FormatType.None
        Me.ForeignAlert1.Location = New System.Drawing.Point(104, 102)
        Me.ForeignAlert1.Name = "ForeignAlert1"
        Me.ForeignAlert1.Size = New System.Drawing.Size(88, 21)
        Me.ForeignAlert1.TabIndex = 32
        Me.ForeignAlert1.Text = "-"
        Me.ForeignAlert1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ForeignAlert1.valrevexDisableBackColor = False
        Me.ForeignAlert1.valrevexDisableText = False
        Me.ForeignAlert1.valrevexDpName = "AlertStatus1"
        Me.ForeignAlert1.valrevexGrpIndex = 1
        '
        'UnitIOBoard1
        '
        Me.UnitIOBoard1.BackColor = System.Drawing.SystemColors.Control
        Me.UnitIOBoard1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitIOBoard1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitIOBoard1.ForeColor = System.Drawing.Color.Black
        Me.UnitIOBoard1.FormatToType = valrevexLabel.FormatType.None
        Me.UnitIOBoard1.Location = New System.Drawing.Point(104, 79)
        Me.UnitIOBoard1.Name = "UnitIOBoard1"
        Me.UnitIOBoard1.Size = New System.Drawing.Size(88, 21)
        Me.UnitIOBoard1.TabIndex = 27
        Me.UnitIOBoard1.Text = "-"
        Me.UnitIOBoard1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitIOBoard1.valrevexDisableBackColor = False
        Me.UnitIOBoard1.valrevexDisableText = False
        Me.UnitIOBoard1.valrevexDpName = "UnitIOBoard1"
        Me.UnitIOBoard1.valrevexGrpIndex = 1
        '
        'FarIoBoardType1
        '
        Me.FarIoBoardType1.BackColor = System.Drawing.SystemColors.Control
        Me.FarIoBoardType1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarIoBoardType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarIoBoardType1.ForeColor = System.Drawing.Color.Black
        Me.FarIoBoardType1.FormatToType = valrevexLabel.FormatType.None
        Me.FarIoBoardType1.Location = New System.Drawing.Point(104, 56)
        Me.FarIoBoardType1.Name = "FarIoBoardType1"
        Me.FarIoBoardType1.Size = New System.Drawing.Size(88, 21)
        Me.FarIoBoardType1.TabIndex = 22
        Me.FarIoBoardType1.Text = "-"
        Me.FarIoBoardType1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarIoBoardType1.valrevexDisableBackColor = False
        Me.FarIoBoardType1.valrevexDisableText = False
        Me.FarIoBoardType1.valrevexDpName = "FarIoBoardType1"
        Me.FarIoBoardType1.valrevexGrpIndex = 1
        '
        'IoBoardType1
        '
        Me.IoBoardType1.BackColor = System.Drawing.SystemColors.Control
        Me.IoBoardType1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IoBoardType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IoBoardType1.ForeColor = System.Drawing.Color.Black
        Me.IoBoardType1.FormatToType = valrevexLabel.FormatType.None
        Me.IoBoardType1.Location = New System.Drawing.Point(104, 33)
        Me.IoBoardType1.Name = "IoBoardType1"
        Me.IoBoardType1.Size = New System.Drawing.Size(88, 21)
        Me.IoBoardType1.TabIndex = 17
        Me.IoBoardType1.Text = "-"
        Me.IoBoardType1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IoBoardType1.valrevexDisableBackColor = False
        Me.IoBoardType1.valrevexDisableText = False
        Me.IoBoardType1.valrevexDpName = "IoBoardType"
        Me.IoBoardType1.valrevexGrpIndex = 1
        '
        'lblForeignAlert
        '
        Me.lblForeignAlert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForeignAlert.Location = New System.Drawing.Point(7, 102)
        Me.lblForeignAlert.Name = "lblForeignAlert"
        Me.lblForeignAlert.Size = New System.Drawing.Size(121, 21)
        Me.lblForeignAlert.TabIndex = 31
        Me.lblForeignAlert.Text = "Alert Status"
        Me.lblForeignAlert.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForeignAlert.valrevexDpName = "AlertStatus1"
        Me.lblForeignAlert.valrevexGrpIndex = 1
        '
        'lblUnitIOBoard
        '
        Me.lblUnitIOBoard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitIOBoard.Location = New System.Drawing.Point(7, 79)
        Me.lblUnitIOBoard.Name = "lblUnitIOBoard"
        Me.lblUnitIOBoard.Size = New System.Drawing.Size(121, 21)
        Me.lblUnitIOBoard.TabIndex = 26
        Me.lblUnitIOBoard.Text = "Unit I/O"
        Me.lblUnitIOBoard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitIOBoard.valrevexDpName = "UnitIOBoard1"
        Me.lblUnitIOBoard.valrevexGrpIndex = 1
        '
        'lblFarIoBoardType
        '
        Me.lblFarIoBoardType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarIoBoardType.Location = New System.Drawing.Point(7, 56)
        Me.lblFarIoBoardType.Name = "lblFarIoBoardType"
        Me.lblFarIoBoardType.Size = New System.Drawing.Size(121, 21)
        Me.lblFarIoBoardType.TabIndex = 21
        Me.lblFarIoBoardType.Text = "Far End"
        Me.lblFarIoBoardType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarIoBoardType.valrevexDpName = "FarIoBoardType"
        Me.lblFarIoBoardType.valrevexGrpIndex = 1
        '
        'lblIoBoardType
        '
        Me.lblIoBoardType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIoBoardType.Location = New System.Drawing.Point(7, 33)
        Me.lblIoBoardType.Name = "lblIoBoardType"
        Me.lblIoBoardType.Size = New System.Drawing.Size(121, 21)
        Me.lblIoBoardType.TabIndex = 16
        Me.lblIoBoardType.Text = "Local"
        Me.lblIoBoardType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIoBoardType.valrevexDpName = "IoBoardType"
        Me.lblIoBoardType.valrevexGrpIndex = 1
        '
        'grbAddress
        '
        Me.grbAddress.Controls.Add(Me.Slot)
        Me.grbAddress.Controls.Add(Me.Shelf)
        Me.grbAddress.Controls.Add(Me.Rack)
        Me.grbAddress.Controls.Add(Me.lblSlot)
        Me.grbAddress.Controls.Add(Me.lblShelf)
        Me.grbAddress.Controls.Add(Me.lblRack)
        Me.grbAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAddress.Location = New System.Drawing.Point(16, 244)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(216, 89)
        Me.grbAddress.TabIndex = 36
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(128, 63)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(80, 21)
        Me.Slot.TabIndex = 42
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = 1
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(128, 40)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(80, 21)
        Me.Shelf.TabIndex = 40
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(128, 17)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(80, 21)
        Me.Rack.TabIndex = 38
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(7, 63)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(130, 21)
        Me.lblSlot.TabIndex = 41
        Me.lblSlot.Text = "Slot Number"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(7, 40)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(130, 21)
        Me.lblShelf.TabIndex = 39
        Me.lblShelf.Text = "Shelf Number"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
        '
    End Sub

End Class
