' Sets up a unit screen by registering data-point alerts and controls with AddDpControl under
' numbered groups. There is one group per page of MainTabControl, plus four more past the last
' page. SetCollectionsNumber reserves that count before any registration. Alerts for unit-wide
' values, the seven slots and the four ports come first, each tied to a handler method. Then each
' page is walked by position, and its controls are registered under that page's index while slot,
' port and channel arrays are filled for the handlers. The tab-change and PRBS text handlers are
' attached last.
Imports System.ComponentModel.Design

Imports Renvefen.ValrevexObjectsDN
Imports Renvefen.ValrevexObjectsDN.valrevexUtils
Imports VALREVEX.VALREVEX.valrevexXpModes
Imports VALREVEX.valrevexTimingModes
Imports VALREVEX.PaddleboardTypes

<CLSCompliant(False)> Public Class CDAX
	Inherits UnitBaseControl

	Private CurrentVtOrTuLabel As String = "VT#"
	''' <summary>
	''' Array bounds are upper bounds, so this holds four columns, one per port, filled on tab 1 in
	''' the order S, R, Q, P.
	''' </summary>
	Private xConnectCols(3) As valrevexCrossConnect
	''' <summary>
	''' Seven entries, one per slot; these are the same alert objects registered under group 7 in
	''' the constructor, kept so they can be reached later.
	''' </summary>
	Private SlotAlertsArray(6) As valrevexAlert
	Private VtAlertsArray(6) As valrevexAlert
	' Values that stand in the designers and the code where literals belong: the T1 and E1 channel
	' counts of the cross-connect columns (valrevexCrossConnect has the same 24 and 30), and 13, the
	' item height of the combo boxes and the group of the slot alerts of the Jvt data tab.
	Private Const NumOfRowsT1 As Integer = 24
	Private Const NumOfRowsE1 As Integer = 30
	Private Const AlertsGroupIndex As Integer = 13
	' The priority that takes a port out of the timing list, and the timing texts shown for a unit
	' timed from its drop ports or from its JIF port.
	Private Const msgDoNotUse As String = "Do Not Use"
	Private Const m_msgDropPorts As String = "Drop Ports"
	Private Const m_msgJifPort As String = "JIF Port"
	' The PRBS test datapoint's allowed values and tags (LoadPrbsTestArray).
	Private PrbsTestValuesArray As String()
	Private PrbsTestTagsArray As Byte()
	Private m_FlashVersion As Integer = 0
	Private m_IsLocal As Boolean = True
	''' <summary>
	''' Five entries: "Priority 1" to "Priority 4" at indexes 0 to 3, then the Do Not Use text at
	''' index 4.
	''' </summary>
	Private ValidPrioritiesArray(4) As String
	Private m_PdhTimingDisable As Boolean = False
	Private m_PortT1BitsEnabled(3) As Boolean
	''' <summary>The port formats GetPortFormat reads from a port's XpFormat code.</summary>
	Public Enum XpMode
		Off
		T1
		SFP
		Tie
		Other
	End Enum
	Private m_PortFormat(3) As XpMode
	Private m_IsCompanion As Boolean = False
	Private m_UnitIsAsleep As Boolean = False
	Private m_PdhMode As Global.VALREVEX.UnitPdhMode
	Private VTSlotRadioButtons(6) As RadioButton
	''' <summary>
	''' -1 means no slot radio button has been recorded as checked.
	''' </summary>
	Private m_VTSlotCheckedIndex As Integer = -1
	Private DS0PortRadioButtons(3) As RadioButton
	''' <summary>
	''' -1 means no port radio button has been recorded as checked.
	''' </summary>
	Private m_DS0PortCheckedIndex As Integer = -1
	Private DS0Channels(3) As valrevexChTblCdax
	Private m_AssignedPorts(3) As Boolean
	Private m_AssignedSlots(6) As Boolean
	''' <summary>
	''' One VT number per slot; the constructor starts every slot at 0.
	''' </summary>
	Private m_AssignedVts(6) As Short
	Private m_PaddleboardType As valrevexCrossConnect.PaddleBoardTypes = CType(3, valrevexCrossConnect.PaddleBoardTypes)
	Private SlotCheckboxesArray(6) As valrevexCheckBox
	Private m_OpticLevelAlarmQ As Boolean = False
	Private m_OpticLevelFailAlarmQ As Boolean = False
	Private m_OpticLevelAlarmP As Boolean = False
	Private m_OpticLevelFailAlarmP As Boolean = False
	Private m_SfpPresent(1) As Boolean

	Public Sub New()
		MyBase.New()

		InitializeComponent()

		DirectCast(lblSfpWavelengthQ, Label).Text = CStr(Convert.ToChar(955)) 'Lambda
		DirectCast(lblSfpWavelengthP, Label).Text = CStr(Convert.ToChar(955)) 'Lambda

		' pr runs 0 to 3, so index 0 gets "Priority 1" and index 3 gets "Priority 4".
		For pr As Integer = 0 To 3
			ValidPrioritiesArray(pr) = "Priority " & CStr(pr + 1)
		Next
		ValidPrioritiesArray(4) = msgDoNotUse

		For sl As Integer = 0 To 6
			m_AssignedVts(sl) = 0
			m_AssignedSlots(sl) = False
		Next

		'We use this to get the actual page count
		Dim pglen As Integer = MainTabControl.TabPages.Count
		'So we can reserve the proper space (int, float, and events collections)
		SetCollectionsNumber(pglen + 4)

		'Events
		AddDpControl(New valrevexAlert(1, "OpModeIsAsleep", 0, AddressOf OnOpModeChangedAlert), 0)
		' OpModeIsAsleep is watched twice with different handlers: here in group 0 and below in
		' group 4 through ModeIsAsleepAlert.
		AddDpControl(New valrevexAlert(1, "FirmwareVersion", 0, AddressOf OnFirmwareVerAlert), 0)
		AddDpControl(New valrevexAlert(15, "OpticLevelFailAlarmQ", 0, AddressOf OnOpticLevelFailAlertQ), 4)
		AddDpControl(New valrevexAlert(15, "OpticLevelFailAlarmP", 0, AddressOf OnOpticLevelFailAlertP), 4)
		AddDpControl(New valrevexAlert(15, "OpticLevelAlertQ", 0, AddressOf OnOpticLevelAlarmAlertQ), 4)
		AddDpControl(New valrevexAlert(15, "OpticLevelAlertP", 0, AddressOf OnOpticLevelAlarmAlertP), 4)
		AddDpControl(New valrevexAlert(2, "PdhTimingDisable", 0, AddressOf OnTimingModeChanged), 3)
		AddDpControl(New valrevexAlert(2, "UnitMode", 0, AddressOf PdhValueAlert), 3)
		AddDpControl(New valrevexAlert(15, "SfpIsCompanion", 0, AddressOf SfpCompanionAlert), 4)
		AddDpControl(New valrevexAlert(17, "OpModeIsAsleep", 0, AddressOf ModeIsAsleepAlert), 4)
		AddDpControl(New valrevexAlert(14, "Paddleboard", 0, AddressOf PaddleboardTypeAlert), 1)
		' Each Paddleboard registration is a separate alert object, so groups 1, 3, 4 and 6 each
		' get their own.
		AddDpControl(New valrevexAlert(14, "Paddleboard", 0, AddressOf PaddleboardTypeAlert), 3)
		AddDpControl(New valrevexAlert(14, "Paddleboard", 0, AddressOf PaddleboardTypeAlert), 4)
		AddDpControl(New valrevexAlert(14, "Paddleboard", 0, AddressOf PaddleboardTypeAlert), 6)

		For wb As Integer = 0 To 6
			' For each slot wb from 0 to 6, group 7 receives three SlotAssigned or SlotVt alerts:
			' the AlertsGroupIndex one and the two kept in the arrays.
			AddDpControl(New valrevexAlert(1, "SlotAssigned", wb, AddressOf OnSlotAssignedAlert), 0)
			AddDpControl(New valrevexAlert(3, "SlotAssigned", wb, AddressOf OnSlotAssignedAlert), 1)
			AddDpControl(New valrevexAlert(AlertsGroupIndex, "SlotAssigned", wb, AddressOf OnSlotAssignedAlert), 7)
			'Fix for T1 CC#20683
			SlotAlertsArray(wb) = New valrevexAlert(0, "SlotAssigned", wb, AddressOf OnSlotAssignedAlert)
			AddDpControl(SlotAlertsArray(wb), 7)
			VtAlertsArray(wb) = New valrevexAlert(0, "SlotVt", wb, AddressOf OnVtChangedAlert)
			AddDpControl(VtAlertsArray(wb), 7)
			'endTempfix
			AddDpControl(New valrevexAlert(1, "SlotVt", wb, AddressOf OnVtChangedAlert), 0)
			AddDpControl(New valrevexAlert(3, "SlotVt", wb, AddressOf OnVtChangedAlert), 1)
		Next

		For wa As Integer = 0 To 3			 'CDAX&MDAX Port monitoring
			m_AssignedPorts(wa) = False
			AddDpControl(New valrevexAlert(1, "JvtPortEnabled", wa, AddressOf OnPortAssignedAlert), 0)
			' One port-enabled alert object is shared by groups 2 and pglen to pglen+3. A port's
			' change reaches each of those groups through the same instance, and every extra group
			' holds all four ports' alerts.
			Dim valrevexAltPrtAsgn As New valrevexAlert(4, "JvtPortEnabled", wa, AddressOf OnPortAssignedAlert)
			AddDpControl(valrevexAltPrtAsgn, 2)
			AddDpControl(valrevexAltPrtAsgn, pglen)		'JvtData tab affected
			AddDpControl(valrevexAltPrtAsgn, pglen + 1)	'Ds0 tab affected
			AddDpControl(valrevexAltPrtAsgn, pglen + 2)
			AddDpControl(valrevexAltPrtAsgn, pglen + 3)
			AddDpControl(New valrevexAlert(2, "T1BitsEnabled", wa, AddressOf T1BitsEnabledAlert), 3)	'not needed but sends with TU number
			AddDpControl(New valrevexAlert(2, "XpFormat", wa, AddressOf T1PortModeAlert), 3)
			AddDpControl(New valrevexAlert(5, "XpFormat", wa, AddressOf TiePortModeAlert), 5)
			AddDpControl(New valrevexAlert(15, "XpFormat", wa, AddressOf SfpPortModeAlert), 4)


			AddDpControl(New valrevexAlert(14, "PRBSTest", wa, AddressOf OnPRBSChanTestAlert), 1)
		Next

		'Controls
		Dim tabNo As Integer = 0
		' tabNo follows page order in the collection, so each Select case is bound to a page
		' position. Moving pages in the designer changes which branch a page gets, and a page past
		' index 7 registers nothing.
		For Each pg As TabPage In MainTabControl.TabPages
			Select Case tabNo
				Case 0
					For Each ctl As Control In pg.Controls
						' Only direct children and their children are registered; controls nested
						' deeper are not walked.
						AddDpControl(ctl, tabNo)
						'everything on the control tab is a dpcontrol
						For Each subctl As Control In ctl.Controls
							AddDpControl(subctl, tabNo)
						Next
					Next
					' SlotCheckboxesArray is indexed 0 to 6 for SlotAssigned1 to SlotAssigned7.
					SlotCheckboxesArray.SetValue(SlotAssigned1, 0)
					SlotCheckboxesArray.SetValue(SlotAssigned2, 1)
					SlotCheckboxesArray.SetValue(SlotAssigned3, 2)
					SlotCheckboxesArray.SetValue(SlotAssigned4, 3)
					SlotCheckboxesArray.SetValue(SlotAssigned5, 4)
					SlotCheckboxesArray.SetValue(SlotAssigned6, 5)
					SlotCheckboxesArray.SetValue(SlotAssigned7, 6)
				Case 1
					AddDpControl(New valrevexAlert(3, "UnitMode", 0, AddressOf PdhValueAlert), tabNo)
					AddDpControl(New valrevexAlert(3, "AnySlotAssgnd", 0, AddressOf OnSlotsAssgndAlert), tabNo)
					'0 is Port 1
					xConnectCols(0) = PortSColumn
					xConnectCols(1) = PortRColumn
					xConnectCols(2) = PortQColumn
					xConnectCols(3) = PortPColumn
					For wa As Integer = 0 To 3
						AddDpControl(xConnectCols(wa), tabNo)
					Next
				Case 2
					'0 is Port 1
					DS0PortRadioButtons(0) = JvtPortS
					DS0PortRadioButtons(1) = JvtPortR
					DS0PortRadioButtons(2) = JvtPortQ
					DS0PortRadioButtons(3) = JvtPortP
					DS0Channels(0) = DS0ChannelsS
					DS0Channels(1) = DS0ChannelsR
					DS0Channels(2) = DS0ChannelsQ
					DS0Channels(3) = DS0ChannelsP
					' Each channel table goes under its own extra group past the last page. For
					' example, with eight pages, port S is in group 8 and port P in group 11. The
					' radio buttons of this tab are only stored, not registered.
					For wa As Integer = 0 To 3
						AddDpControl(DS0Channels(wa), pglen + wa)
					Next
				Case 3
					'everything on Port tabs is a dpcontrol
					For Each ctl As Control In pg.Controls
						' Unlike tabs 0, 4, 5 and 6, only the children of this page's controls are
						' registered, not the page's direct controls.
						For Each subctl As Control In ctl.Controls
							AddDpControl(subctl, tabNo)
						Next
					Next
				Case 5
					For Each ctl As Control In pg.Controls
						AddDpControl(ctl, tabNo)
						For Each subctl As Control In ctl.Controls
							AddDpControl(subctl, tabNo)
						Next
					Next
				Case 7
					' Only the data table is registered on this tab; the seven slot radio buttons
					' are kept in VTSlotRadioButtons for later use.
					AddDpControl(jvtDataTable, tabNo)
					VTSlotRadioButtons(0) = JvtSlot1
					VTSlotRadioButtons(1) = JvtSlot2
					VTSlotRadioButtons(2) = JvtSlot3
					VTSlotRadioButtons(3) = JvtSlot4
					VTSlotRadioButtons(4) = JvtSlot5
					VTSlotRadioButtons(5) = JvtSlot6
					VTSlotRadioButtons(6) = JvtSlot7
				Case 4
					For Each ctl As Control In pg.Controls
						AddDpControl(ctl, tabNo)
						For Each subctl As Control In ctl.Controls
							AddDpControl(subctl, tabNo)
						Next
					Next
				Case 6
					For Each ctl As Control In pg.Controls
						AddDpControl(ctl, tabNo)
						For Each subctl As Control In ctl.Controls
							AddDpControl(subctl, tabNo)
						Next
					Next
			End Select
			tabNo += 1
		Next
		' These handlers are attached only after every registration, so they see fully filled
		' arrays.
		AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
		' All four PRBS test fields share one TextChanged handler.
		AddHandler DirectCast(PRBSTestS, Control).TextChanged, AddressOf PRBSTest_TextChanged
		AddHandler DirectCast(PRBSTestR, Control).TextChanged, AddressOf PRBSTest_TextChanged
		AddHandler DirectCast(PRBSTestQ, Control).TextChanged, AddressOf PRBSTest_TextChanged
		AddHandler DirectCast(PRBSTestP, Control).TextChanged, AddressOf PRBSTest_TextChanged
	End Sub

End Class
