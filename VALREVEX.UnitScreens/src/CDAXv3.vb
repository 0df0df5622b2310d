' Builds the unit screen and registers its datapoint watchers, which are valrevexAlert objects
' bound to handler methods, together with its designer controls. Each registration goes into a
' numbered collection. Collections 0 up to the tab count match the tab pages by position, and
' NUMCHANNELS further collections follow, one per port's DS0 channel table. SetCollectionsNumber
' must run before any AddDpControl call. The cross-connect columns get their callbacks only after
' the tab walk has filled xConnectCols. The private fields hold the state that the alert handlers
' keep, such as assigned slots, ports and VTs, alarm flags and modes.
<System.CLSCompliant(False)> _
Partial Public Class CDAXv3
  Inherits UnitBaseControl

  Public CurrentVtOrTuLabel As String = "VT#"
  ''' <summary>
  ''' Four columns (upper bound 3), filled on tab page 1 in the order S, R, Q, P.
  ''' </summary>
  Public xConnectCols(3) As valrevexCrossConnect
  ''' <summary>
  ''' One alert per slot, index 0 to 6, created in the constructor's slot loop and kept so the
  ''' instances stay reachable after registration.
  ''' </summary>
  Public SlotAlertsArray(6) As valrevexAlert
  Public VtAlertsArray(6) As valrevexAlert
  ''' <summary>
  ''' Number of extra collections beyond the tab pages, one for each port's DS0 channel table.
  ''' </summary>
  Public Const NUMCHANNELS As Integer = 4
  Private m_FlashVersion As Integer = 0
  Private m_UnitOption As Integer = 0
  Private m_IsLocal As Boolean = True
  Private m_ChanAIS_Q As UInteger = 0
  Private m_ChanAIS_P As UInteger = 0
  Private m_LOS_Q As Boolean = False
  Private m_LOS_P As Boolean = False
  ''' <summary>
  ''' Five entries: "Priority 1" to "Priority 4" at indexes 0 to 3, then msgDoNotUse at index 4.
  ''' </summary>
  Public ValidPrioritiesArray(4) As String
  Private m_PdhTimingDisable As Boolean = False
  Private m_PortT1BitsEnabled(3) As Boolean
  ' m_PortFormat is declared in CDAXv3.13.vb.
  Private m_IsCompanion As Boolean = False
  Private m_UnitIsAsleep As Boolean = False
  Private m_PdhMode As Global.VALREVEX.UnitPdhMode = Nothing
  Private m_UnitE1Protection As Global.VALREVEX.UnitE1Protection = Nothing
  Private VTSlotRadioButtons(6) As RadioButton
  ''' <summary>
  ''' Starts at -1, outside the 0 to 6 range of VTSlotRadioButtons.
  ''' </summary>
  Private m_VTSlotCheckedIndex As Integer = -1
  Private DS0PortRadioButtons(3) As RadioButton
  Private m_DS0PortCheckedIndex As Integer = -1
  Private DS0Channels(3) As valrevexChTblCdax
  Private m_AssignedPorts(3) As Boolean
  Private m_AssignedSlots(6) As Boolean
  ''' <summary>
  ''' Per-slot VT values, reset to 0 for all seven slots in the constructor.
  ''' </summary>
  Private m_AssignedVts(6) As Short
  Private m_PaddleboardType As valrevexCrossConnect.PaddleBoardTypes = valrevexCrossConnect.PaddleBoardTypes.None
  Private m_TimingSource As String = ""
  Private SlotCheckboxesArray(6) As valrevexCheckBox
  Private m_OpticLevelAlarmQ As Boolean = False
  Private m_OpticLevelFailAlarmQ As Boolean = False
  Private m_OpticLevelAlarmP As Boolean = False
  Private m_OpticLevelFailAlarmP As Boolean = False
  ''' <summary>
  ''' Two entries, upper bound 1.
  ''' </summary>
  Private m_SfpPresent(1) As Boolean
  ' The unit's setup bits (UnitSetup alert): bit 0 rebinds the timing datapoint on new E1 firmware.
  Private m_UnitSetup As ULong = 0
  ' Values that stand in the designers and the code where literals belong: the T1 and E1 channel
  ' counts of the cross-connect columns, 13 (the item height of the combo boxes and the group of
  ' the slot alerts of the Jvt data tab), 21 (the label height, and the option of an E1 unit), and
  ' the Mode and Location group boxes' layout with and without the Evolution mode line.
  Private Const NumOfRowsT1 As Integer = 24
  Private Const NumOfRowsE1 As Integer = 30
  Private Const AlertsGroupIndex As Integer = 13
  Private Const m_E1Option As Integer = 21
  Private Const c_grbLocation_Location_X As Integer = 26
  Private Const c_grbMode_Height_with_Evol_Mode As Integer = 90
  Private Const c_grbMode_Height_without_Evol_Mode As Integer = 69
  Private Const c_grbLocation_Location_Y_with_Evol_Mode As Integer = 448
  Private Const c_grbLocation_Location_Y__without_Evol_Mode As Integer = 427
  Private Const c_grbUnit_Location_X As Integer = 352
  Private Const c_grbUnit_Location_Y_with_Evol_Mode As Integer = 358
  Private Const c_grbUnit_Location_Y__without_Evol_Mode As Integer = 360
  Private Const msgDoNotUse As String = "Do Not Use"
  Private Const m_msgDropPorts As String = "Drop Ports"
  Private Const m_msgJifPort As String = "JIF Port"
  ' The PRBS test datapoint's allowed values and tags (LoadPrbsTestArray).
  Private PrbsTestValuesArray As String()
  Private PrbsTestTagsArray As Byte()
  ' Ports by their index in xConnectCols and by the cross-connect columns' valrevexDpArrayIndex, as
  ' the code's comments number them; the two columns paired in mixed PDH mode (the E1 ports Q and P).
  Private Enum PortID
    S = 0
    R = 1
    P = 2
    Q = 3
  End Enum
  ''' <summary>
  ''' Index 2 is Q and 3 is P, the order in which the constructor fills xConnectCols, the DS0 radio
  ''' buttons and the DS0 channel tables.
  ''' </summary>
  Private Enum DpArrayIndex
    PORTS = 0
    PORTR = 1
    PORTQ = 2
    PORTP = 3
  End Enum
  Private Enum CrossConnectColumns
    C4And1 = 2
    C5And2 = 3
  End Enum

  ''' <summary>
  ''' Order matters here: the designer controls must exist before anything refers to them, and the
  ''' collection count must be set before the first AddDpControl.
  ''' </summary>
  Public Sub New()

    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    ' The cast reaches Label's Text property. Both SFP wavelength labels get the same
    ' one-character symbol, built from its character code.
    DirectCast(lblSfpWavelengthQ, Label).Text = Convert.ToChar(955)
    DirectCast(lblSfpWavelengthP, Label).Text = Convert.ToChar(955)

    'Added 9/6/07
    Mode_TextChanged(ModeS, Nothing)
    ' These calls, like the one for ModeS just above, run each Mode control's TextChanged handler
    ' once by hand with Nothing as the event argument. That applies whatever the handler derives
    ' from the initial text before any change arrives.
    Mode_TextChanged(ModeR, Nothing)
    Mode_TextChanged(ModeQ, Nothing)
    Mode_TextChanged(ModeP, Nothing)

    ' For example, i = 0 gives "Priority 1" and i = 3 gives "Priority 4".
    For i As Integer = 0 To 3
      ValidPrioritiesArray(i) = "Priority " & (i + 1)
    Next
    ValidPrioritiesArray(4) = msgDoNotUse

    ' All seven slots start unassigned with VT 0 until their alerts report otherwise.
    For i As Integer = 0 To 6
      m_AssignedVts(i) = 0
      m_AssignedSlots(i) = False
    Next

    Dim numTabs As Integer = Me.MainTabControl.TabPages.Count
    ' For example, with eight tab pages this creates twelve collections, and the DS0 channel
    ' tables use collections 8 to 11.
    SetCollectionsNumber(numTabs + NUMCHANNELS)
    'Add DataPid Controls to the collection(s)
    '------------------------------------------
    Dim newAlert As valrevexAlert
    ' The first argument of each alert differs by group, and the handler is called back for the
    ' named datapoint at the given index. The second AddDpControl argument selects the collection.
    newAlert = New valrevexAlert(1, "OpModeIsAsleep", 0, AddressOf Me.OnOpModeChangedAlert)
    AddDpControl(newAlert, 0)

    newAlert = New valrevexAlert(1, "FirmwareVersion", 0, AddressOf Me.OnFirmwareVerAlert)
    AddDpControl(newAlert, 0)

    'parent card optic level fail alarms - done for both CDAX and IDAX
    newAlert = New valrevexAlert(15, "OpticLevelFailAlarmQ", 0, AddressOf Me.OnOpticLevelFailAlertQ)
    ' The four optic alarm alerts all go into collection 4.
    AddDpControl(newAlert, 4)

    newAlert = New valrevexAlert(15, "OpticLevelFailAlarmP", 0, AddressOf Me.OnOpticLevelFailAlertP)
    AddDpControl(newAlert, 4)

    newAlert = New valrevexAlert(15, "OpticLevelAlertQ", 0, AddressOf Me.OnOpticLevelAlarmAlertQ)
    AddDpControl(newAlert, 4)

    newAlert = New valrevexAlert(15, "OpticLevelAlertP", 0, AddressOf Me.OnOpticLevelAlarmAlertP)
    AddDpControl(newAlert, 4)

    'Timing Source
    'Add alert to disable timing source text box
    newAlert = New valrevexAlert(2, "PdhTimingDisable", 0, AddressOf Me.OnTimingModeChanged)
    AddDpControl(newAlert, 3)

    'Unit Options
    newAlert = New valrevexAlert(2, "UnitSetup", 0, AddressOf Me.UnitSetupAlert)
    AddDpControl(newAlert, 3)

    'JvtData alerts
    '2/27/08: this was changed from "SfpPresent" to "SfpIsCompanion"
    newAlert = New valrevexAlert(15, "SfpIsCompanion", 0, AddressOf Me.SfpCompanionAlert)
    AddDpControl(newAlert, 4)
    ' The same datapoint name as the first alert, but with group 17, a different handler and
    ' collection 4.
    newAlert = New valrevexAlert(17, "OpModeIsAsleep", 0, AddressOf Me.ModeIsAsleepAlert)
    AddDpControl(newAlert, 4)

    'Add a couple of alerts to check for paddleboard compatibility
    newAlert = New valrevexAlert(14, "Paddleboard", 0, AddressOf PaddleboardTypeAlert)
    ' Collections 1, 3, 4 and 6 each get their own paddleboard alert instance, all calling
    ' PaddleboardTypeAlert.
    AddDpControl(newAlert, 1)
    newAlert = New valrevexAlert(14, "Paddleboard", 0, AddressOf PaddleboardTypeAlert)
    AddDpControl(newAlert, 3)
    newAlert = New valrevexAlert(14, "Paddleboard", 0, AddressOf PaddleboardTypeAlert)
    AddDpControl(newAlert, 4)
    newAlert = New valrevexAlert(14, "Paddleboard", 0, AddressOf PaddleboardTypeAlert)
    AddDpControl(newAlert, 6)

    'add the per-slot alerts
    For i As Integer = 0 To 6
      ' i is the slot index, 0 to 6, passed as the alert's index. Each slot gets SlotAssigned and
      ' SlotVt alerts in several groups and collections.
      AddDpControl(New valrevexAlert(1, "SlotAssigned", i, AddressOf Me.OnSlotAssignedAlert), 0)

      'added 12/20/05
      AddDpControl(New valrevexAlert(AlertsGroupIndex, "SlotAssigned", i, AddressOf Me.OnSlotAssignedAlert), 7)

      ' This instance and the VT one below are also kept in arrays, and both go into collection 7.
      SlotAlertsArray(i) = New valrevexAlert(0, "SlotAssigned", i, AddressOf Me.OnSlotAssignedAlert)
      AddDpControl(SlotAlertsArray(i), 7)

      VtAlertsArray(i) = New valrevexAlert(0, "SlotVt", i, AddressOf Me.OnVtChangedAlert)
      AddDpControl(VtAlertsArray(i), 7)

      ' To track Vt changes
      AddDpControl(New valrevexAlert(1, "SlotVt", i, AddressOf Me.OnVtChangedAlert), 0)

      AddDpControl(New valrevexAlert(3, "SlotVt", i, AddressOf Me.OnVtChangedAlert), 1)

      'Added 10/19/05
      AddDpControl(New valrevexAlert(3, "SlotAssigned", i, AddressOf Me.OnSlotAssignedAlert), 1)
    Next

    Dim jvtMember As valrevexAlert

    ' add the per port alerts
    For i As Integer = 0 To 3
      ' i is the port index, 0 to 3, in the same S, R, Q, P order as the port arrays.
      m_AssignedPorts(i) = False 'default to false

      AddDpControl(New valrevexAlert(1, "JvtPortEnabled", i, AddressOf Me.OnPortAssignedAlert), 0)

      AddDpControl(New valrevexAlert(1, "XpTest", i, AddressOf Me.T1TestModeAlert), 0)
      ' A single instance is shared by collection 2 and the four per-channel collections, numTabs
      ' to numTabs + 3, unlike the per-collection instances above.
      jvtMember = New valrevexAlert(4, "JvtPortEnabled", i, AddressOf Me.OnPortAssignedAlert)
      AddDpControl(jvtMember, 2)
      AddDpControl(jvtMember, numTabs)
      AddDpControl(jvtMember, numTabs + 1)
      AddDpControl(jvtMember, numTabs + 2)
      AddDpControl(jvtMember, numTabs + 3)

      '7/15/05 - added code to track enabled bits
      AddDpControl(New valrevexAlert(2, "T1BitsEnabled", i, AddressOf Me.T1BitsEnabledAlert), 3)

      '7/15/05 - added code to track DS3 mode selection
      AddDpControl(New valrevexAlert(2, "XpFormat", i, AddressOf Me.T1PortModeAlert), 3)
      ' XpFormat is watched from three groups, each with its own handler and collection: 3, 5 and
      ' 4.
      AddDpControl(New valrevexAlert(5, "XpFormat", i, AddressOf Me.TiePortModeAlert), 5)
      'CDAX 8/31/07 - added SFP check
      AddDpControl(New valrevexAlert(15, "XpFormat", i, AddressOf Me.SfpPortModeAlert), 4)

      'PRBS
      AddDpControl(New valrevexAlert(14, "PRBSTest", i, AddressOf Me.OnPRBSChanTestAlert), 1)
    Next

    Dim pageIndex As Integer = 0
    ' pageIndex counts pages in tab order, so the page position decides the collection and the
    ' case. Reordering the designer's tabs would send controls to the wrong branch.
    For Each page As TabPage In MainTabControl.TabPages
      Select Case pageIndex
        Case 0
          ' Only controls placed directly on the page and their immediate children are registered.
          ' Controls nested deeper are not.
          For Each ctrl As Control In page.Controls
            AddDpControl(ctrl, pageIndex)
            For Each innerCtrl As Control In ctrl.Controls
              AddDpControl(innerCtrl, pageIndex)
            Next
          Next
          ' Pages 0, 1 and 3 each register the same five mode and timing alerts in their own
          ' collection.
          AddDpControl(New valrevexAlert(3, "UnitMode", 0, AddressOf Me.PdhValueAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "TimingSource", 0, AddressOf Me.TimingSourceAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "PDHMode_v2_TIF", 0, AddressOf Me.PdhValueAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "PDHMode_v2_NoTIF", 0, AddressOf Me.PdhValueAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "PDHMode_v1", 0, AddressOf Me.PdhValueAlert), pageIndex)

          ' SlotCheckboxesArray is filled only when page 0 is reached.
          SlotCheckboxesArray(0) = SlotAssigned1
          SlotCheckboxesArray(1) = SlotAssigned2
          SlotCheckboxesArray(2) = SlotAssigned3
          SlotCheckboxesArray(3) = SlotAssigned4
          SlotCheckboxesArray(4) = SlotAssigned5
          SlotCheckboxesArray(5) = SlotAssigned6
          SlotCheckboxesArray(6) = SlotAssigned7

        Case 1     ' Timing/Assy

          AddDpControl(New valrevexAlert(3, "UnitMode", 0, AddressOf Me.PdhValueAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "TimingSource", 0, AddressOf Me.TimingSourceAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "PDHMode_v2_TIF", 0, AddressOf Me.PdhValueAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "PDHMode_v2_NoTIF", 0, AddressOf Me.PdhValueAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "PDHMode_v1", 0, AddressOf Me.PdhValueAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "LossStatusQ", 0, AddressOf Me.LosAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "LossStatusP", 0, AddressOf Me.LosAlert), pageIndex)
          AddDpControl(New valrevexAlert(3, "ChanAIS_Q", 0, AddressOf Me.ChanAISAlert), pageIndex)
          AddDpControl(New valrevexAlert(3, "ChanAIS_P", 0, AddressOf Me.ChanAISAlert), pageIndex)
          AddDpControl(New valrevexAlert(3, "AnySlotAssgnd", 0, AddressOf Me.OnSlotsAssgndAlert), pageIndex)

          'Add cross connection grid column to this page
          xConnectCols(0) = PortSColumn
          ' Array positions follow the S, R, Q, P order.
          xConnectCols(1) = PortRColumn
          xConnectCols(2) = PortQColumn
          xConnectCols(3) = PortPColumn

          ' Each column is registered in this page's collection and also hooked to
          ' CrossConnect_OnValueChange.
          For jvt As Integer = 0 To 3
            AddDpControl(xConnectCols(jvt), pageIndex)
            ' A change of one column's value (a download, a paste) repaints every column. The event is the
            ' datapoint-control contract's, which the column implements privately.
            AddHandler CType(xConnectCols(jvt), DatapointCustomControl).OnValueChanged, AddressOf CrossConnect_OnValueChange
          Next

        Case 2     ' DS0 data

          ' Radio buttons and channel tables are indexed in the same S, R, Q, P order, so index
          ' jvt refers to the same port in both arrays.
          DS0PortRadioButtons(0) = JvtPortS
          DS0PortRadioButtons(1) = JvtPortR
          DS0PortRadioButtons(2) = JvtPortQ
          DS0PortRadioButtons(3) = JvtPortP

          DS0Channels(0) = DS0ChannelsS
          DS0Channels(1) = DS0ChannelsR
          DS0Channels(2) = DS0ChannelsQ
          DS0Channels(3) = DS0ChannelsP

          AddDpControl(New valrevexAlert(4, "UnitMode", 0, AddressOf Me.PdhValueAlert), pageIndex)
          ' Each port's channel table gets its own collection with a UnitMode alert. For example,
          ' jvt = 2 puts the Q table and its alert in collection numTabs + 2.
          For jvt As Integer = 0 To 3
            AddDpControl(New valrevexAlert(4, "UnitMode", 0, AddressOf Me.PdhValueAlert), numTabs + jvt)
            AddDpControl(DS0Channels(jvt), numTabs + jvt)
          Next

        Case 3      ' high/low slot disable
          For Each ctrl As Control In page.Controls
            ' On page 3 only the children of the page's controls are registered, not the page's
            ' direct controls.
            For Each innerCtrl As Control In ctrl.Controls
              AddDpControl(innerCtrl, pageIndex)
            Next
          Next
          AddDpControl(New valrevexAlert(3, "UnitMode", 0, AddressOf Me.PdhValueAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "TimingSource", 0, AddressOf Me.TimingSourceAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "PDHMode_v2_TIF", 0, AddressOf Me.PdhValueAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "PDHMode_v2_NoTIF", 0, AddressOf Me.PdhValueAlert), pageIndex)
          AddDpControl(New valrevexAlert(1, "PDHMode_v1", 0, AddressOf Me.PdhValueAlert), pageIndex)

        Case 5      ' JvtData Tie Board data
          For Each ctrl As Control In page.Controls
            AddDpControl(ctrl, pageIndex)
            For Each innerCtrl As Control In ctrl.Controls
              AddDpControl(innerCtrl, pageIndex)
            Next
          Next

        Case 7      ' per-slot jvtVtStatus data
          ' Page 7 registers only jvtDataTable. Its radio buttons fill VTSlotRadioButtons for slot
          ' indexes 0 to 6.
          AddDpControl(jvtDataTable, pageIndex)
          VTSlotRadioButtons(0) = JvtSlot1
          VTSlotRadioButtons(1) = JvtSlot2
          VTSlotRadioButtons(2) = JvtSlot3
          VTSlotRadioButtons(3) = JvtSlot4
          VTSlotRadioButtons(4) = JvtSlot5
          VTSlotRadioButtons(5) = JvtSlot6
          VTSlotRadioButtons(6) = JvtSlot7

        ' Pages 4 and 6 use the same two-level walk as pages 0 and 5.
        Case 4
          For Each ctrl As Control In page.Controls
            AddDpControl(ctrl, pageIndex)
            For Each innerCtrl As Control In ctrl.Controls
              AddDpControl(innerCtrl, pageIndex)
            Next
          Next
        Case 6
          For Each ctrl As Control In page.Controls
            AddDpControl(ctrl, pageIndex)
            For Each innerCtrl As Control In ctrl.Controls
              AddDpControl(innerCtrl, pageIndex)
            Next
          Next
      End Select
      ' Incremented for every page, including pages that no case handles, so later pages keep
      ' their positions.
      pageIndex += 1
    Next

    ' Attached after all registrations, so page changes during construction do not reach the
    ' handler.
    AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

    ' All four PRBS test boxes share one handler, which must tell them apart by its sender.
    AddHandler PRBSTestS.TextChanged, AddressOf PRBSTest_TextChanged
    AddHandler PRBSTestR.TextChanged, AddressOf PRBSTest_TextChanged
    AddHandler PRBSTestQ.TextChanged, AddressOf PRBSTest_TextChanged
    AddHandler PRBSTestP.TextChanged, AddressOf PRBSTest_TextChanged

    ' Runs after the tab walk, because xConnectCols is filled only in the page 1 case. Every
    ' column gets the same cell-format override and drop-port callback.
    For Each entry As valrevexCrossConnect In xConnectCols
      entry.CellFormatOverride = AddressOf CrossConnectCellFormatOverride
      entry.GetDropPorts = AddressOf GetDropPort
    Next
  End Sub
End Class
