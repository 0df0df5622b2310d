''' <summary>
''' Builds a unit screen whose tabs and per-port panels are each backed by a numbered collection of
''' data-point controls, filled through AddDpControl while the form is constructed. The constructor
''' sizes the collections to the tab count plus four. It then registers alerts and on-screen
''' controls into them and fills parallel arrays indexed S=0, R=1, Q=2, P=3, so later code can reach
''' a port's slot combobox, radio buttons, channel tables and error fields by index. Handlers for
''' mode, receive, status, tie-cable, slot and tab-change events are attached only after all
''' registration is done. Layout constants give two positions for the Unit tab groups, with and
''' without an extra mode row.
''' </summary>
Public Class JIFS
    Inherits UnitBaseControl

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Index 0 holds a dash and indices 1 to 7 hold "Slot #1" to "Slot #7", so a slot number
        ' maps straight to its display text; index 3, for example, gives "Slot #3".
        Me.ValidSlotsArray(0) = "-"
        Dim i As Integer
        ' i is declared outside the loop because it is reused later as the port index when the DS0
        ' channel tables are wired.
        For i = 1 To 7
            Me.ValidSlotsArray(i) = "Slot #" & i
        Next i

        ' The tab count is read before any registration because the port collections start right
        ' after the tab collections; a port's collection index is num_pages_0 plus the port
        ' number.
        Dim num_pages_0 As Integer = Me.MainTabControl.TabPages.Count

        ' One collection for each tab plus one for each port. With four tabs, the port
        ' collections are 4 to 7.
        SetCollectionsNumber(num_pages_0 + 4)

        ' The sleep-mode alert goes only to collection 0, the first tab, and is registered once
        ' rather than per port.
        Me.AddDpControl(New valrevexAlert(1, "OpModeIsAsleep", 0, AddressOf Me.OnOpModeChangedAlert), 0)

        Dim cur_alert As valrevexAlert
        Dim port_num As Integer
        ' Ports 0 to 3 follow the same S, R, Q, P order used by all the per-port arrays below.
        For port_num = 0 To 3
            Me.AddDpControl(New valrevexAlert(1, "JvtSlotAssigned", port_num, AddressOf Me.OnSlotAssignedAlert), 0)

            ' A single alert instance is shared by collection 1 and all four port collections, so
            ' the same object is registered five times. Per port, the first constructor argument
            ' varies with the target collection: 1 for collection 0, 3 for collection 1 and the
            ' ports, 4 for collection 2, and 2 for collection 3.
            cur_alert = New valrevexAlert(3, "JvtSlotAssigned", port_num, AddressOf Me.OnSlotAssignedAlert)
            Me.AddDpControl(cur_alert, 1)
            Me.AddDpControl(cur_alert, num_pages_0)
            Me.AddDpControl(cur_alert, num_pages_0 + 1)
            Me.AddDpControl(cur_alert, num_pages_0 + 2)
            Me.AddDpControl(cur_alert, num_pages_0 + 3)

            Me.AddDpControl(New valrevexAlert(4, "JvtSlotAssigned", port_num, AddressOf Me.OnSlotAssignedAlert), 2)

            ' The tie-mode alerts are also kept in TieModeAlertsArray by port number, so other
            ' code can reach a port's JvtMode alert directly instead of searching collection 2.
            Me.TieModeAlertsArray(port_num) = New valrevexAlert(4, "JvtMode", port_num, AddressOf Me.TieModeChangedAlert)
            Me.AddDpControl(Me.TieModeAlertsArray(port_num), 2)

            Me.AddDpControl(New valrevexAlert(2, "JvtSlotAssigned", port_num, AddressOf Me.OnSlotAssignedAlert), 3)

        Next port_num

        ' tnum follows the TabPages order and doubles as the collection index, so each branch
        ' below depends on the tab order: tab 0 holds group boxes, tab 1 the channel tables, tab 2
        ' nested containers, and tab 3 the data table.
        Dim tnum As Integer = 0
        For Each tab As TabPage In Me.MainTabControl.TabPages
            If tnum = 0 Then
                ' The loop variable is typed GroupBox, so every control placed directly on the
                ' first tab must be a GroupBox; any other control type makes the For Each cast
                ' throw.
                For Each ctrl As GroupBox In tab.Controls
                    ' grbMain's controls are registered from an explicit list rather than by
                    ' walking its children. A control added to that group box is therefore not
                    ' registered unless it is also added to this list.
                    If ctrl.Name = "grbMain" Then
                        Me.AddDpControl(Me.ModeS, tnum)
                        Me.AddDpControl(Me.ModeR, tnum)
                        Me.AddDpControl(Me.ModeQ, tnum)
                        Me.AddDpControl(Me.ModeP, tnum)
                        Me.AddDpControl(Me.PriorityS, tnum)
                        Me.AddDpControl(Me.PriorityR, tnum)
                        Me.AddDpControl(Me.PriorityQ, tnum)
                        Me.AddDpControl(Me.PriorityP, tnum)
                        Me.AddDpControl(Me.SlotS, tnum)
                        Me.AddDpControl(Me.SlotR, tnum)
                        Me.AddDpControl(Me.SlotQ, tnum)
                        Me.AddDpControl(Me.SlotP, tnum)
                        Me.AddDpControl(Me.StatusS, tnum)
                        Me.AddDpControl(Me.StatusR, tnum)
                        Me.AddDpControl(Me.StatusQ, tnum)
                        Me.AddDpControl(Me.StatusP, tnum)
                        Me.AddDpControl(Me.OutputS, tnum)
                        Me.AddDpControl(Me.OutputR, tnum)
                        Me.AddDpControl(Me.OutputQ, tnum)
                        Me.AddDpControl(Me.OutputP, tnum)
                        Me.AddDpControl(Me.VtS, tnum)
                        Me.AddDpControl(Me.VtR, tnum)
                        Me.AddDpControl(Me.VtQ, tnum)
                        Me.AddDpControl(Me.VtP, tnum)
                        Me.AddDpControl(Me.SoyS, tnum)
                        Me.AddDpControl(Me.SoyR, tnum)
                        Me.AddDpControl(Me.SoyQ, tnum)
                        Me.AddDpControl(Me.SoyP, tnum)
                        Me.AddDpControl(Me.ForceS, tnum)
                        Me.AddDpControl(Me.ForceR, tnum)
                        Me.AddDpControl(Me.ForceQ, tnum)
                        Me.AddDpControl(Me.ForceP, tnum)
                        Me.AddDpControl(Me.XmtS, tnum)
                        Me.AddDpControl(Me.XmtR, tnum)
                        Me.AddDpControl(Me.XmtQ, tnum)
                        Me.AddDpControl(Me.XmtP, tnum)
                        Me.AddDpControl(Me.RcvS, tnum)
                        Me.AddDpControl(Me.RcvR, tnum)
                        Me.AddDpControl(Me.RcvQ, tnum)
                        Me.AddDpControl(Me.RcvP, tnum)
                        Me.AddDpControl(Me.LocCntS, tnum)
                        Me.AddDpControl(Me.LocCntS2, tnum)
                        Me.AddDpControl(Me.LocCntR, tnum)
                        Me.AddDpControl(Me.LocCntR2, tnum)
                        Me.AddDpControl(Me.LocCntQ, tnum)
                        Me.AddDpControl(Me.LocCntQ2, tnum)
                        Me.AddDpControl(Me.LocCntP, tnum)
                        Me.AddDpControl(Me.LocCntP2, tnum)
                        Me.AddDpControl(Me.LocBerS, tnum)
                        Me.AddDpControl(Me.LocBerR, tnum)
                        Me.AddDpControl(Me.LocBerQ, tnum)
                        Me.AddDpControl(Me.LocBerP, tnum)
                        Me.AddDpControl(Me.LocBerS2, tnum)
                        Me.AddDpControl(Me.LocBerR2, tnum)
                        Me.AddDpControl(Me.LocBerQ2, tnum)
                        Me.AddDpControl(Me.LocBerP2, tnum)
                        Me.AddDpControl(Me.ThreshS, tnum)
                        Me.AddDpControl(Me.ThreshR, tnum)
                        Me.AddDpControl(Me.ThreshQ, tnum)
                        Me.AddDpControl(Me.ThreshP, tnum)
                        Me.AddDpControl(Me.FarCntS, tnum)
                        Me.AddDpControl(Me.FarCntR, tnum)
                        Me.AddDpControl(Me.FarCntQ, tnum)
                        Me.AddDpControl(Me.FarCntP, tnum)
                        Me.AddDpControl(Me.FarCntS2, tnum)
                        Me.AddDpControl(Me.FarCntR2, tnum)
                        Me.AddDpControl(Me.FarCntQ2, tnum)
                        Me.AddDpControl(Me.FarCntP2, tnum)
                        Me.AddDpControl(Me.FarBerS, tnum)
                        Me.AddDpControl(Me.FarBerR, tnum)
                        Me.AddDpControl(Me.FarBerQ, tnum)
                        Me.AddDpControl(Me.FarBerP, tnum)
                        Me.AddDpControl(Me.FarBerS2, tnum)
                        Me.AddDpControl(Me.FarBerR2, tnum)
                        Me.AddDpControl(Me.FarBerQ2, tnum)
                        Me.AddDpControl(Me.FarBerP2, tnum)
                        Me.AddDpControl(Me.rstBerAll, tnum)
                        Me.AddDpControl(Me.lblRTest, tnum)
                        Me.AddDpControl(Me.lblJvtSlot, tnum)
                        Me.AddDpControl(Me.lblSoy, tnum)
                        Me.AddDpControl(Me.lblFarCnt, tnum)
                        Me.AddDpControl(Me.lblFarBer, tnum)
                        Me.AddDpControl(Me.lblThreshold, tnum)
                        Me.AddDpControl(Me.lblLocCnt, tnum)
                        Me.AddDpControl(Me.lblLocBer, tnum)
                        Me.AddDpControl(Me.lblStatus, tnum)
                        Me.AddDpControl(Me.lblOutput, tnum)
                        Me.AddDpControl(Me.lblForce, tnum)
                        Me.AddDpControl(Me.lblXTest, tnum)
                        Me.AddDpControl(Me.lblPriority, tnum)
                        Me.AddDpControl(Me.lblJvtMode, tnum)
                        Me.AddDpControl(Me.lblJvtP, tnum)
                        Me.AddDpControl(Me.lblJvtQ, tnum)
                        Me.AddDpControl(Me.lblJvtR, tnum)
                        Me.AddDpControl(Me.lblJvtS, tnum)
                        Me.AddDpControl(Me.lblJvtVt, tnum)
                    Else
                        ' Other group boxes on the first tab register only their direct children;
                        ' controls nested deeper are not reached.
                        For Each noname As Control In ctrl.Controls
                            Me.AddDpControl(noname, tnum)
                        Next
                    End If
                Next
                ' The slot comboboxes are stored in S, R, Q, P order once the first tab's group
                ' boxes have been registered.
                Me.SlotComboboxesArray(0) = Me.SlotS
                Me.SlotComboboxesArray(1) = Me.SlotR
                Me.SlotComboboxesArray(2) = Me.SlotQ
                Me.SlotComboboxesArray(3) = Me.SlotP
            ElseIf tnum = 1 Then
                Me.DS0PortRadioButtons(0) = Me.JvtS1
                Me.DS0PortRadioButtons(1) = Me.JvtR1
                Me.DS0PortRadioButtons(2) = Me.JvtQ1
                Me.DS0PortRadioButtons(3) = Me.JvtP1
                Me.DS0Channels(0) = Me.DS0ChannelsS
                Me.DS0Channels(1) = Me.DS0ChannelsR
                Me.DS0Channels(2) = Me.DS0ChannelsQ
                Me.DS0Channels(3) = Me.DS0ChannelsP
                Me.DS0Channels2(0) = Me.DS0ChannelsS2
                Me.DS0Channels2(1) = Me.DS0ChannelsR2
                Me.DS0Channels2(2) = Me.DS0ChannelsQ2
                Me.DS0Channels2(3) = Me.DS0ChannelsP2
                ' Each port's channel table goes into its own port collection, not tab 1's; with
                ' four tabs, port 2 (Q) lands in collection 4 + 2 = 6. Only the direct children of
                ' the second table are registered, not the table itself.
                For i = 0 To 3
                    Me.AddDpControl(Me.DS0Channels(i), num_pages_0 + i)
                    For Each ctrl As Control In Me.DS0Channels2(i).Controls
                        Me.AddDpControl(ctrl, num_pages_0 + i)
                    Next
                Next
            ElseIf tnum = 3 Then
                ' The data table on the fourth tab is registered as one control, without its
                ' children.
                Me.AddDpControl(Me.jvtDataTable, tnum)
                Me.VTSlotRadioButtons(0) = Me.JvtS
                Me.VTSlotRadioButtons(1) = Me.JvtR
                Me.VTSlotRadioButtons(2) = Me.JvtQ
                Me.VTSlotRadioButtons(3) = Me.JvtP
            ElseIf tnum = 2 Then
                ' Controls sitting directly on this tab are treated as containers, and only their
                ' children are registered; the containers themselves are skipped.
                For Each ctrl As Control In tab.Controls
                    For Each noname As Control In ctrl.Controls
                        Me.AddDpControl(noname, tnum)
                    Next
                Next
            End If
            ' tnum must advance for every tab, including tabs with no branch, or later tabs would
            ' be registered under the wrong collection.
            tnum += 1
        Next

        ' Labels are grouped in fours with ports in S, R, Q, P order: local BER 0-3, local count
        ' 4-7, far BER 8-11, far count 12-15. So index = group * 4 + port; FarCntQ is 3 * 4 + 2 =
        ' 14.
        Me.m_ErrorFieldsLabels(0) = Me.LocBerS
        Me.m_ErrorFieldsLabels(1) = Me.LocBerR
        Me.m_ErrorFieldsLabels(2) = Me.LocBerQ
        Me.m_ErrorFieldsLabels(3) = Me.LocBerP
        Me.m_ErrorFieldsLabels(4) = Me.LocCntS
        Me.m_ErrorFieldsLabels(5) = Me.LocCntR
        Me.m_ErrorFieldsLabels(6) = Me.LocCntQ
        Me.m_ErrorFieldsLabels(7) = Me.LocCntP
        Me.m_ErrorFieldsLabels(8) = Me.FarBerS
        Me.m_ErrorFieldsLabels(9) = Me.FarBerR
        Me.m_ErrorFieldsLabels(10) = Me.FarBerQ
        Me.m_ErrorFieldsLabels(11) = Me.FarBerP
        Me.m_ErrorFieldsLabels(12) = Me.FarCntS
        Me.m_ErrorFieldsLabels(13) = Me.FarCntR
        Me.m_ErrorFieldsLabels(14) = Me.FarCntQ
        Me.m_ErrorFieldsLabels(15) = Me.FarCntP

        ' Runs parallel to m_ErrorFieldsLabels: the same index holds the matching "2" control, so
        ' entry 14 here is FarCntQ2, beside FarCntQ there.
        Me.m_ErrorFieldsBerCvs(0) = Me.LocBerS2
        Me.m_ErrorFieldsBerCvs(1) = Me.LocBerR2
        Me.m_ErrorFieldsBerCvs(2) = Me.LocBerQ2
        Me.m_ErrorFieldsBerCvs(3) = Me.LocBerP2
        Me.m_ErrorFieldsBerCvs(4) = Me.LocCntS2
        Me.m_ErrorFieldsBerCvs(5) = Me.LocCntR2
        Me.m_ErrorFieldsBerCvs(6) = Me.LocCntQ2
        Me.m_ErrorFieldsBerCvs(7) = Me.LocCntP2
        Me.m_ErrorFieldsBerCvs(8) = Me.FarBerS2
        Me.m_ErrorFieldsBerCvs(9) = Me.FarBerR2
        Me.m_ErrorFieldsBerCvs(10) = Me.FarBerQ2
        Me.m_ErrorFieldsBerCvs(11) = Me.FarBerP2
        Me.m_ErrorFieldsBerCvs(12) = Me.FarCntS2
        Me.m_ErrorFieldsBerCvs(13) = Me.FarCntR2
        Me.m_ErrorFieldsBerCvs(14) = Me.FarCntQ2
        Me.m_ErrorFieldsBerCvs(15) = Me.FarCntP2

        ' The handlers the two AddHandler fragments (JIFS.NewWithOutputHandlers.vb, JIFS.NewWithSlotHandlers.vb) attached; each Mode
        ' handler reads its Mode label, so it is attached to that label's TextChanged.
        AddHandler ModeP.TextChanged, AddressOf ModeP_Changed
        ' One Rcv_TextChanged handler serves all four Rcv labels, so anything port-specific in it
        ' has to come from the sender argument.
        AddHandler RcvP.TextChanged, AddressOf Rcv_TextChanged
        AddHandler StatusP.TextChanged, AddressOf StatusP_TextChanged
        AddHandler ModeQ.TextChanged, AddressOf ModeQ_Changed
        AddHandler RcvQ.TextChanged, AddressOf Rcv_TextChanged
        AddHandler StatusQ.TextChanged, AddressOf StatusQ_TextChanged
        AddHandler ModeR.TextChanged, AddressOf ModeR_Changed
        AddHandler RcvR.TextChanged, AddressOf Rcv_TextChanged
        AddHandler StatusR.TextChanged, AddressOf StatusR_TextChanged
        AddHandler ModeS.TextChanged, AddressOf ModeS_Changed
        AddHandler RcvS.TextChanged, AddressOf Rcv_TextChanged
        AddHandler StatusS.TextChanged, AddressOf StatusS_TextChanged
        AddHandler TieCableP.TextChanged, AddressOf TieCableP_TextChanged
        AddHandler TieCableQ.TextChanged, AddressOf TieCableQ_TextChanged
        AddHandler TieCableR.TextChanged, AddressOf TieCableR_TextChanged
        AddHandler TieCableS.TextChanged, AddressOf TieCableS_TextChanged
        AddHandler SlotS.DropDown, AddressOf SlotS_DropDown
        ' ReassignCommPathElement is likewise shared by all four slot comboboxes, while their
        ' DropDown and TextChanged handlers are separate per port.
        AddHandler SlotS.OnCbValueChanged, AddressOf ReassignCommPathElement
        AddHandler SlotS.TextChanged, AddressOf SlotS_Changed
        AddHandler SlotR.DropDown, AddressOf SlotR_DropDown
        AddHandler SlotR.OnCbValueChanged, AddressOf ReassignCommPathElement
        AddHandler SlotR.TextChanged, AddressOf SlotR_Changed
        AddHandler SlotQ.DropDown, AddressOf SlotQ_DropDown
        AddHandler SlotQ.OnCbValueChanged, AddressOf ReassignCommPathElement
        AddHandler SlotQ.TextChanged, AddressOf SlotQ_Changed
        AddHandler SlotP.DropDown, AddressOf SlotP_DropDown
        AddHandler SlotP.OnCbValueChanged, AddressOf ReassignCommPathElement
        AddHandler SlotP.TextChanged, AddressOf SlotP_Changed

        ' The tab-change handler is attached last, after every collection and per-port array has
        ' been filled.
        AddHandler Me.MainTabControl.SelectedIndexChanged, AddressOf Me.MainTabControl_SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Holds four flags indexed by port in S, R, Q, P order. A Visual Basic array bound is the
    ''' upper index, so (3) gives elements 0 to 3.
    ''' </summary>
    Private m_AssignedSlots(3) As Boolean

    Private VTSlotRadioButtons(3) As RadioButton
    ''' <summary>
    ''' -1 lies outside the 0 to 3 range of VTSlotRadioButtons and marks that no button index has
    ''' been recorded yet.
    ''' </summary>
    Private m_VTSlotCheckedIndex As Integer = -1

    Private DS0PortRadioButtons(3) As RadioButton
    Private DS0Channels(3) As valrevexChTblJifs
    Private DS0Channels2(3) As Global.VALREVEX.ChTblJifs2
    ''' <summary>
    ''' Starts at the same -1 value, outside the 0 to 3 range of DS0PortRadioButtons.
    ''' </summary>
    Private m_DS0PortCheckedIndex As Integer = -1

    Private TieModeAlertsArray(3) As valrevexAlert
    ''' <summary>
    ''' Has eight entries, 0 to 7, filled in the constructor with the dash and the seven slot names.
    ''' </summary>
    Private ValidSlotsArray(7) As String
    Private SlotComboboxesArray(3) As valrevexComboBox

    Private m_ErrorFieldsLabels(15) As valrevexLabel
    ''' <summary>
    ''' Both error-field arrays have sixteen entries, matching the group * 4 + port layout built in
    ''' the constructor.
    ''' </summary>
    Private m_ErrorFieldsBerCvs(15) As Global.VALREVEX.valrevexBerCvJifShare

    ''' <summary>
    ''' Lowest decimal digit of the unit's DisplayOption and its firmware version (set in Unit).
    ''' </summary>
    Private m_UnitLowerOption As Byte
    Private m_UnitVersion As UInteger

    ' Layout of the Unit tab: the mode group grows by the evolution-mode row (EvolutionMode at
    ' y 37, 21 high), and the location and unit groups below it move down with it.
    Private Const c_grbMode_Height_with_Evol_Mode As Integer = 64
    ''' <summary>
    ''' Each with/without pair differs by 24 (64 - 40, 402 - 378, 368 - 344), so the mode group and
    ''' both groups below it move by the same amount when the row is added or removed.
    ''' c_grbUnit_Location_X has no pair because only vertical positions change.
    ''' </summary>
    Private Const c_grbMode_Height_without_Evol_Mode As Integer = 40
    Private Const c_grbLocation_Location_Y_with_Evol_Mode As Integer = 402
    Private Const c_grbLocation_Location_Y__without_Evol_Mode As Integer = 378
    Private Const c_grbUnit_Location_X As Integer = 269
    Private Const c_grbUnit_Location_Y_with_Evol_Mode As Integer = 368
    Private Const c_grbUnit_Location_Y__without_Evol_Mode As Integer = 344

End Class
