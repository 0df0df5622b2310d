' Partial WinForms unit screen whose constructor connects value alerts and tab-page controls to
' numbered collections through AddDpControl, with callbacks for slot, VT, port, format, timing and
' PRBS changes. It fills the priority labels and clears the slot and port assignment tables. It
' sizes the collections to the tab-page count plus four, registers the per-slot and per-port
' alerts, then walks the tab pages by position to register their controls. While walking the pages
' it builds arrays where index 0..3 means ports S, R, Q, P and 0..6 means slots 1..7.
' SetCollectionsNumber runs before any AddDpControl call, so indexes up to NumTabPages + 3 exist
' when used.
<CLSCompliant(False)> Partial Public Class CDAXold
    Inherits UnitBaseControl

    ' The screen's state, declared as CDAX declares the same fields (CDAX.vb).
    Private CurrentVtOrTuLabel As String = "VT#"
    ''' <summary>
    ''' Four columns, filled on tab 1 in the order S, R, Q, P, so index 0 is port S, as in the other
    ''' port arrays.
    ''' </summary>
    Private xConnectCols(3) As valrevexCrossConnectOld
    ''' <summary>
    ''' Seven group-0 SlotAssigned alerts, one per slot, kept so they can be reached after the
    ''' constructor registers them.
    ''' </summary>
    Private SlotAlertsArray(6) As valrevexAlert
    Private VtAlertsArray(6) As valrevexAlert
    Private m_FlashVersion As Integer = 0
    Private m_IsLocal As Boolean = True
    ''' <summary>
    ''' Five entries: "Priority 1" to "Priority 4" at indexes 0..3, and msgDoNotUse at index 4.
    ''' </summary>
    Private ValidPrioritiesArray(4) As String
    Private m_PdhTimingDisable As Boolean = False
    Private m_PortT1BitsEnabled(3) As Boolean
    ' Per port: its format is T1, its format is a tie.
    Private m_PortFormatT1(3) As Boolean
    Private m_PortFormatTie(3) As Boolean
    Private VTSlotRadioButtons(6) As RadioButton
    ''' <summary>
    ''' -1 lies outside 0..6, so at start it matches no entry of VTSlotRadioButtons; the same holds
    ''' for the port index below with 0..3.
    ''' </summary>
    Private m_VTSlotCheckedIndex As Integer = -1
    Private DS0PortRadioButtons(3) As RadioButton
    Private m_DS0PortCheckedIndex As Integer = -1
    Private DS0Channels(3) As valrevexChTblCdax
    Private m_AssignedPorts(3) As Boolean
    Private m_AssignedSlots(6) As Boolean
    ''' <summary>
    ''' One Short per slot, set to 0 for all seven in the constructor.
    ''' </summary>
    Private m_AssignedVts(6) As Short
    Private SlotCheckboxesArray(6) As valrevexCheckBox
    ' Values that stand in the designers and the code where literals belong: the T1 and E1 channel
    ' counts of the cross-connect columns, and 13, the item height of the combo boxes and the group
    ' of the slot alerts of the Jvt data tab (as in CDAX).
    Private Const NumOfRowsT1 As Integer = 24
    Private Const NumOfRowsE1 As Integer = 30
    Private Const AlertsGroupIndex As Integer = 13
    Private Const msgDoNotUse As String = "Do Not Use"
    Private Const m_msgDropPorts As String = "Drop Ports"
    Private Const m_msgJifPort As String = "JIF Port"
    ' The tab pages in MainTabControl's order (VALREVEX.CrossConnect.vb), under the names the code uses.
    Private Enum TabPageKey
        ConfigUnit = 0
        PortSelect = 1
        CDAXchnls = 2
        ''' <summary>
        ''' TabDS0Channels and TabJvtData share values with CDAXchnls and JvtData, so each pair
        ''' names the same page.
        ''' </summary>
        TabDS0Channels = 2
        T1Ports = 3
        Ties = 4
        JvtData = 5
        TabJvtData = 5
    End Enum


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim i, j, NumTabPages As Integer
        ' Example: i = 2 gives "Priority 3".
        For i = 0 To 3
            ValidPrioritiesArray(i) = "Priority " & CStr(i + 1)
        Next
        ValidPrioritiesArray(4) = msgDoNotUse
        For i = 0 To 6
            m_AssignedVts(i) = 0
            m_AssignedSlots(i) = False
        Next
        ' First increase the number of collections to handle all the alerts
        NumTabPages = Me.MainTabControl.TabPages.Count
        ' The four collections after the tab pages, NumTabPages to NumTabPages + 3, each receive
        ' all four JvtPortEnabled alerts and one port's channel table.
        SetCollectionsNumber(NumTabPages + 4)

        AddDpControl(New valrevexAlert(1, "OpModeIsAsleep", 0, New ValueAlert(AddressOf OnOpModeChangedAlert)), 0)

        AddDpControl(New valrevexAlert(1, "FirmwareVersion", 0, New ValueAlert(AddressOf OnFirmwareVerAlert)), 0)

        ' Every slot gets SlotAssigned alerts in groups 1, 3, AlertsGroupIndex and 0, and SlotVt
        ' alerts in groups 0, 1 and 3, split over collections 0, 1 and 5.
        For i = 0 To 6
            AddDpControl(New valrevexAlert(1, "SlotAssigned", i, New ValueAlert(AddressOf OnSlotAssignedAlert)), 0)
            AddDpControl(New valrevexAlert(3, "SlotAssigned", i, New ValueAlert(AddressOf OnSlotAssignedAlert)), 1)
            AddDpControl(New valrevexAlert(Me.AlertsGroupIndex, "SlotAssigned", i, New ValueAlert(AddressOf OnSlotAssignedAlert)), 5)
            SlotAlertsArray(i) = New valrevexAlert(0, "SlotAssigned", i, New ValueAlert(AddressOf OnSlotAssignedAlert))
            AddDpControl(SlotAlertsArray(i), 5)

            VtAlertsArray(i) = New valrevexAlert(0, "SlotVt", i, New ValueAlert(AddressOf OnVtChangedAlert))
            AddDpControl(VtAlertsArray(i), 5)

            AddDpControl(New valrevexAlert(1, "SlotVt", i, New ValueAlert(AddressOf OnVtChangedAlert)), 0)
            AddDpControl(New valrevexAlert(3, "SlotVt", i, New ValueAlert(AddressOf OnVtChangedAlert)), 1)
        Next
        For i = 0 To 3
            m_AssignedPorts(i) = False
            Dim NewAlert = New valrevexAlert(1, "JvtPortEnabled", i, New ValueAlert(AddressOf OnPortAssignedAlert))
            AddDpControl(NewAlert, 0)
            ' One alert object per port is shared by collection 2 and all four extra collections
            ' rather than a new one for each.
            Dim p1 As New valrevexAlert(4, "JvtPortEnabled", i, New ValueAlert(AddressOf OnPortAssignedAlert))
            AddDpControl(p1, 2)
            AddDpControl(p1, NumTabPages)
            AddDpControl(p1, NumTabPages + 1)
            AddDpControl(p1, NumTabPages + 2)
            AddDpControl(p1, NumTabPages + 3)
            AddDpControl(New valrevexAlert(2, "XpFormatT1", i, New ValueAlert(AddressOf T1PortModeAlert)), 3)

            AddDpControl(New valrevexAlert(2, "T1BitsEnabled", i, New ValueAlert(AddressOf T1BitsEnabledAlert)), 3)

            AddDpControl(New valrevexAlert(5, "XpModeTie", i, New ValueAlert(AddressOf TiePortModeAlert)), 4)

            ' Monitor the PRBSTest bit for each port
            AddDpControl(New valrevexAlert(14, "PRBSTest", i, New ValueAlert(AddressOf OnPRBSChanTestAlert)), 1)
        Next

        ' Since the tabpages are mixed now, we need to do it slightly differently
        i = 0
        For Each t As System.Windows.Forms.TabPage In Me.MainTabControl.TabPages
            ' Pages are picked by position; a page at position 6 or later matches no Case and
            ' registers nothing.
            Select Case i
                Case 0
                    ' Both the page's direct children and their children are registered, one level
                    ' deep only.
                    For Each ctrl1 As System.Windows.Forms.Control In t.Controls
                        AddDpControl(ctrl1, i)
                        For Each ctrl2 As System.Windows.Forms.Control In ctrl1.Controls
                            AddDpControl(ctrl2, i)
                        Next
                    Next
                    SlotCheckboxesArray(0) = SlotAssigned1
                    SlotCheckboxesArray(1) = SlotAssigned2
                    SlotCheckboxesArray(2) = SlotAssigned3
                    SlotCheckboxesArray(3) = SlotAssigned4
                    SlotCheckboxesArray(4) = SlotAssigned5
                    SlotCheckboxesArray(5) = SlotAssigned6
                    SlotCheckboxesArray(6) = SlotAssigned7
                Case 1
                    AddDpControl(New valrevexAlert(3, "UnitMode", 0, New ValueAlert(AddressOf PdhValueAlert)), i)
                    AddDpControl(New valrevexAlert(3, "AnySlotAssgnd", 0, New ValueAlert(AddressOf OnSlotsAssgndAlert)), i)

                    xConnectCols(0) = PortSColumn
                    xConnectCols(1) = PortRColumn
                    xConnectCols(2) = PortQColumn
                    xConnectCols(3) = PortPColumn

                    For j = 0 To 3
                        AddDpControl(xConnectCols(j), i)
                    Next

                ' Nothing from this page goes into collection 2 here; each channel table goes into
                ' its own extra collection, e.g. DS0ChannelsQ at j = 2 goes into NumTabPages + 2.
                Case 2
                    DS0PortRadioButtons(0) = JvtPortS
                    DS0PortRadioButtons(1) = JvtPortR
                    DS0PortRadioButtons(2) = JvtPortQ
                    DS0PortRadioButtons(3) = JvtPortP
                    DS0Channels(0) = DS0ChannelsS
                    DS0Channels(1) = DS0ChannelsR
                    DS0Channels(2) = DS0ChannelsQ
                    DS0Channels(3) = DS0ChannelsP
                    For j = 0 To 3
                        AddDpControl(DS0Channels(j), NumTabPages + j)
                    Next
                Case 3

                    ' The literal 3 equals i on this branch.
                    AddDpControl(New valrevexAlert(2, "PdhTimingDisable", 0, New ValueAlert(AddressOf OnTimingModeChanged)), 3)

                    ' Only the grandchildren are registered here; the page's direct children are
                    ' not, unlike pages 0 and 4.
                    For Each ctrl1 As System.Windows.Forms.Control In t.Controls
                        For Each ctrl2 As System.Windows.Forms.Control In ctrl1.Controls
                            AddDpControl(ctrl2, i)
                        Next
                    Next

                Case 4
                    For Each ctrl1 As System.Windows.Forms.Control In t.Controls
                        AddDpControl(ctrl1, i)
                        For Each ctrl2 As System.Windows.Forms.Control In ctrl1.Controls
                            AddDpControl(ctrl2, i)
                        Next
                    Next
                Case 5
                    AddDpControl(JvtDataTable, i)
                    VTSlotRadioButtons(0) = JvtSlot1
                    VTSlotRadioButtons(1) = JvtSlot2
                    VTSlotRadioButtons(2) = JvtSlot3
                    VTSlotRadioButtons(3) = JvtSlot4
                    VTSlotRadioButtons(4) = JvtSlot5
                    VTSlotRadioButtons(5) = JvtSlot6
                    VTSlotRadioButtons(6) = JvtSlot7
            End Select

            ' Keeps i equal to the position of the next page for the Select above.
            i += 1
        Next
        AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged

        ' All four PRBS controls share one handler, in the same S, R, Q, P order as the port
        ' arrays.
        AddHandler CType(PRBSTestS, System.Windows.Forms.Control).TextChanged, AddressOf PRBSTest_TextChanged
        AddHandler CType(PRBSTestR, System.Windows.Forms.Control).TextChanged, AddressOf PRBSTest_TextChanged
        AddHandler CType(PRBSTestQ, System.Windows.Forms.Control).TextChanged, AddressOf PRBSTest_TextChanged
        AddHandler CType(PRBSTestP, System.Windows.Forms.Control).TextChanged, AddressOf PRBSTest_TextChanged

    End Sub

End Class
