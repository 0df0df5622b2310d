' Builds a tabbed unit screen whose constructor wires designer controls and data-point alerts to
' the pages of MainTabControl. Each alert pairs a name and a port index with a callback, and is
' registered through AddDpControl under one or more page indexes. Unit-level alerts use port index
' 0, and per-port alerts are made for ports 0 to 8. Next, every control that sits one level inside
' each page is registered under that page's index. Handlers for the tab control, the port radio
' buttons and various text and mouse events are attached last.
Imports VALREVEX

Partial Public Class Eth100
  Inherits UnitBaseControl
  Dim first As Boolean = True
  Dim second As Boolean = True
  Dim DisablePortTabs As Boolean = False
  ''' <summary>
  ''' Each array declared with bound 8 holds nine entries, indexes 0 to 8, one per port number; the
  ''' constructor loop fills every slot.
  ''' </summary>
  Dim alertsMdiMod(8) As valrevexAlert
  Dim alertsMdiMod1(8) As valrevexAlert
  Dim alertsPortSelect(8) As valrevexAlert
  Dim alertsCurrentPort(8) As valrevexAlert
  Dim alertsSfpStatus3(8) As valrevexAlert
  Dim alertsRcvStatus(8) As valrevexAlert
  Dim alertsPortAssigned(8) As valrevexAlert
  Dim alertsAlarmEnabled(8) As valrevexAlert
  Dim alertsSftStatus(8) As valrevexAlert
  ''' <summary>
  ''' The a-suffixed radio buttons fill the details array and the plain ones fill the stats array,
  ''' both indexed by port number.
  ''' </summary>
  Dim PortDetailsRadioButtons(8) As RadioButton
  Dim PortStatRadioButtons(8) As RadioButton
  Dim m_PdlbrdForLanMac As Boolean = False
  ' The unit-level alerts New creates (firmware version, paddleboard, module types).
  Dim alertFlshVer As valrevexAlert
  Dim alertPdlbrd As valrevexAlert
  Dim alertModA As valrevexAlert
  Dim alertModB As valrevexAlert

  ''' <summary>
  ''' MainTabControl page indexes of the port pages. Eth100 has no port properties or QvLan page:
  ''' those two match no page.
  ''' </summary>
  Private Enum PortTabNumbers
    ''' <summary>
    ''' These must equal the positions of the pages in MainTabControl, the same indexes the
    ''' constructor passes to AddDpControl for port-level alerts.
    ''' </summary>
    PortDetails = 4
    PortStats = 5
    PortProperties = -1
    PortQvLan = -2
  End Enum

  Public Sub New()
    ' This call is required by the Windows Form Designer.
    InitializeComponent()

    PortDetailsRadioButtons(0) = Port0a
    PortDetailsRadioButtons(1) = Port1a
    PortDetailsRadioButtons(2) = Port2a
    PortDetailsRadioButtons(3) = Port3a
    PortDetailsRadioButtons(4) = Port4a
    PortDetailsRadioButtons(5) = Port5a
    PortDetailsRadioButtons(6) = Port6a
    PortDetailsRadioButtons(7) = Port7a
    PortDetailsRadioButtons(8) = Port8a

    PortStatRadioButtons(0) = Port0
    PortStatRadioButtons(1) = Port1
    PortStatRadioButtons(2) = Port2
    PortStatRadioButtons(3) = Port3
    PortStatRadioButtons(4) = Port4
    PortStatRadioButtons(5) = Port5
    PortStatRadioButtons(6) = Port6
    PortStatRadioButtons(7) = Port7
    PortStatRadioButtons(8) = Port8
    ' Add any initialization after the InitializeComponent() call.

    SetCollectionsNumber(MainTabControl.TabPages.Count)
    ' A single alert instance is registered under pages 0 and 3 to 7 rather than one alert per
    ' page.
    alertFlshVer = New valrevexAlert(2, "Firmware Version", 0, AddressOf OnFlashVerChanged)
    AddDpControl(alertFlshVer, 0)
    AddDpControl(alertFlshVer, 3)
    AddDpControl(alertFlshVer, 4)
    AddDpControl(alertFlshVer, 5)
    AddDpControl(alertFlshVer, 6)
    AddDpControl(alertFlshVer, 7)
    ' This alert is stored in no field and is registered on page 2 only. Its callback,
    ' OnPdlbrdChanged, is distinct from OnPaddleboardChanged, which serves the plain PaddleBoard
    ' alert.
    AddDpControl(New valrevexAlert(1, "PaddleBoardForLanMac", 0, AddressOf OnPdlbrdChanged), 2)
    alertPdlbrd = New valrevexAlert(1, "PaddleBoard", 0, AddressOf OnPaddleboardChanged)
    AddDpControl(alertPdlbrd, 0)
    AddDpControl(alertPdlbrd, 3)
    AddDpControl(alertPdlbrd, 4)
    AddDpControl(alertPdlbrd, 5)
    alertModA = New valrevexAlert(1, "TypeA", 0, AddressOf OnModuleATypeChanged)
    AddDpControl(alertModA, 0)
    AddDpControl(alertModA, 3)
    AddDpControl(alertModA, 4)
    AddDpControl(alertModA, 5)
    alertModB = New valrevexAlert(1, "TypeB", 0, AddressOf OnModuleBTypeChanged)
    AddDpControl(alertModB, 0)
    AddDpControl(alertModB, 3)
    AddDpControl(alertModB, 4)
    AddDpControl(alertModB, 5)
    ' One alert is made for each name and port 0 to 8. Pages 4 and 5 are the details and stats
    ' pages of PortTabNumbers.
    For i As Integer = 0 To 8
      alertsAlarmEnabled(i) = New valrevexAlert(5, "AlarmEnabled", i, AddressOf OnAlarmEnabledChanged)
      AddDpControl(alertsAlarmEnabled(i), 3)
      AddDpControl(alertsAlarmEnabled(i), 4)
      alertsMdiMod(i) = New valrevexAlert(5, "MdiMode", i, AddressOf OnMdiModeChanged)
      AddDpControl(alertsMdiMod(i), 3)
      ' MdiMode1 shares OnMdiModeChanged with MdiMode, so that callback runs for a change to
      ' either name.
      alertsMdiMod1(i) = New valrevexAlert(4, "MdiMode1", i, AddressOf OnMdiModeChanged)
      AddDpControl(alertsMdiMod1(i), 3)
      alertsPortSelect(i) = New valrevexAlert(5, "PortSelect", i, AddressOf OnPortSelectChanged)
      AddDpControl(alertsPortSelect(i), 3)
      ' PortSelect, CurrentPort1, SfpStatus3 and RcvStatus all route to OnPortSelectChanged. Only
      ' CurrentPort1 is also registered on the stats page, index 5.
      alertsCurrentPort(i) = New valrevexAlert(4, "CurrentPort1", i, AddressOf OnPortSelectChanged)
      AddDpControl(alertsCurrentPort(i), 3)
      AddDpControl(alertsCurrentPort(i), 5)
      alertsSfpStatus3(i) = New valrevexAlert(4, "SfpStatus3", i, AddressOf OnPortSelectChanged)
      AddDpControl(alertsSfpStatus3(i), 3)
      alertsRcvStatus(i) = New valrevexAlert(4, "RcvStatus", i, AddressOf OnPortSelectChanged)
      AddDpControl(alertsRcvStatus(i), 3)

      ' PortAssigned and SfpStatus are registered only on the details and stats pages, 4 and 5.
      alertsPortAssigned(i) = New valrevexAlert(5, "PortAssigned", i, AddressOf OnPortAssignedChanged)
      AddDpControl(alertsPortAssigned(i), 4)
      AddDpControl(alertsPortAssigned(i), 5)

      alertsSftStatus(i) = New valrevexAlert(4, "SfpStatus", i, AddressOf OnSfpStatusChanged)
      AddDpControl(alertsSftStatus(i), 4)
      AddDpControl(alertsSftStatus(i), 5)
    Next

    ' y is the page's position, so the third page gets 2.
    Dim y As Integer = 0
    ' Controls placed straight on a page, or nested more than one level below a direct child, are
    ' not reached. Reordering pages shifts y for every later page away from the fixed indexes
    ' above and in PortTabNumbers.
    For Each tb As TabPage In MainTabControl.TabPages
      For Each ctrl As Control In tb.Controls
        For Each actrl As Control In ctrl.Controls
          AddDpControl(actrl, y)
        Next
      Next
      y = y + 1
    Next

    AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
    ' GetUpperBound(0) is 8, so buttons 1 to 8 get handlers here, while Port0a at index 0 does
    ' not.
    For irb As Integer = 1 To PortDetailsRadioButtons.GetUpperBound(0)
      PortDetailsRadioButtonMngHandlers(irb, True)

    Next

    ' These handlers are attached in code, like the MouseEnter ones below, so a Handles clause for
    ' any of them would make it run twice per event.
    AddHandler Rber.TextChanged, AddressOf Rber_TextChanged
    AddHandler Lber.TextChanged, AddressOf Lber_TextChanged
    AddHandler Paddleboard.MouseDown, AddressOf Paddleboard_MouseDown
    AddHandler Paddleboard.TextChanged, AddressOf Paddleboard_TextChanged
    AddHandler RUseOutAv.TextChanged, AddressOf RUseOutAv_TextChanged
    AddHandler RUseInAv.TextChanged, AddressOf RUseInAv_TextChanged
    AddHandler LUseOutAv.TextChanged, AddressOf LUseOutAv_TextChanged
    AddHandler LUseInAv.TextChanged, AddressOf LUseInAv_TextChanged
    AddHandler RUseInPk.TextChanged, AddressOf RUseInPk_TextChanged
    AddHandler LUseInPk.TextChanged, AddressOf LUseInPk_TextChanged
    AddHandler RUseOutPk.TextChanged, AddressOf RUseOutPk_TextChanged
    AddHandler LUseOutPk.TextChanged, AddressOf LUseOutPk_TextChanged
    ' Joined from the second Sub New (Eth100.RatesDistModes.vb).
    ' MouseEnter handlers are attached here rather than by Handles clauses. If a Handles
    ' clause were also added for one of these, that handler would run twice per event.
    AddHandler LanMode8.MouseEnter, AddressOf LanMode8_MouseEnter
    AddHandler LanMode7.MouseEnter, AddressOf LanMode7_MouseEnter
    AddHandler LanMode6.MouseEnter, AddressOf LanMode6_MouseEnter
    AddHandler LanMode5.MouseEnter, AddressOf LanMode5_MouseEnter
    AddHandler LanMode4.MouseEnter, AddressOf LanMode4_MouseEnter
    AddHandler LanMode3.MouseEnter, AddressOf LanMode3_MouseEnter
    AddHandler LanMode2.MouseEnter, AddressOf LanMode2_MouseEnter
    AddHandler LanMode1.MouseEnter, AddressOf LanMode1_MouseEnter
    AddHandler LanDist2.MouseEnter, AddressOf LanDist2_MouseEnter
    AddHandler LanDist3.MouseEnter, AddressOf LanDist3_MouseEnter
    AddHandler LanDist4.MouseEnter, AddressOf LanDist4_MouseEnter
    AddHandler LanDist5.MouseEnter, AddressOf LanDist5_MouseEnter
    AddHandler LanDist6.MouseEnter, AddressOf LanDist6_MouseEnter
    AddHandler LanDist7.MouseEnter, AddressOf LanDist7_MouseEnter
    AddHandler LanDist8.MouseEnter, AddressOf LanDist8_MouseEnter
    AddHandler LanDist1.MouseEnter, AddressOf LanDist1_MouseEnter
    ' Each of the eight LanMode, LanDist and LanRate controls gets its own numbered handler rather
    ' than one shared handler.
    AddHandler LanRate8.MouseEnter, AddressOf LanRate8_MouseEnter
    AddHandler LanRate7.MouseEnter, AddressOf LanRate7_MouseEnter
    AddHandler LanRate6.MouseEnter, AddressOf LanRate6_MouseEnter
    AddHandler LanRate5.MouseEnter, AddressOf LanRate5_MouseEnter
    AddHandler LanRate4.MouseEnter, AddressOf LanRate4_MouseEnter
    AddHandler LanRate3.MouseEnter, AddressOf LanRate3_MouseEnter
    AddHandler LanRate2.MouseEnter, AddressOf LanRate2_MouseEnter
    AddHandler LanRate1.MouseEnter, AddressOf LanRate1_MouseEnter
  End Sub

End Class
