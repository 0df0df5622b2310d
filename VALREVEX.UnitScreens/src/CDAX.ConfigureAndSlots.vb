' Drives the configuration and slot side of the CDAX unit screen: loading a unit into the
' controls, ordering configure and undo batches, and keeping the slot, VT and cross-connect views
' in step with alerts. The Unit setter clears all per-unit state, picks SONET or SDH captions and
' then runs the tab-change routine. That routine redraws whichever tab is showing from the shared
' arrays m_AssignedSlots and m_AssignedVts and from m_PaddleboardType. Alert handlers write into
' that shared state first and redraw only the visible tab, so other tabs catch up the next time
' they are selected. Configure and Undo pass their arrays to SortConfig after the base call.
#Region "Option Statements"

Option Strict Off
Option Explicit On
Option Compare Binary

#End Region

#Region "Imports Statements"

Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

#End Region

Partial Public Class CDAX
    Inherits UnitBaseControl

#Region "Custom Events"

#Region "Events"

#Region "Events - Port Changed"

    '''<remarks>
    ''' this event passes on a Port Changed alert to event subscribers.
    '''</remarks>
    ' The delegate of PortChanged (the name VB gives an event's own delegate); nothing raises the event yet.
    Public Delegate Sub PortChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Event PortChanged As PortChangedEventHandler

#End Region

#End Region

#End Region

#Region "Custom Properties"

    ''' <summary>
    ''' sets flags for the unit link information
    ''' </summary>
    <System.CLSCompliant(False)> _
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            ' Reads pass straight through; all per-unit work happens in the setter.
            Return MyBase.Unit
        End Get
        Set(ByVal value As Service.Data.IUnit)
            ' The tab control stays hidden while the old unit's state is reset and the new one is
            ' loaded. The Finally block shows it again only when a unit was assigned, so passing
            ' Nothing leaves an empty screen.
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                jvtDataTable.valrevexGrpIndex = 0

                Dim i As Integer
                ' Indices 0 to 6 cover the seven slots. Each slot's radio button is unchecked and
                ' both alert arrays go back to group 0, matching the grid's group index set just
                ' above.
                For i = 0 To 6
                    VTSlotRadioButtons(i).Checked = False
                    SlotAlertsArray(i).SetGroupIndex(0)
                    VtAlertsArray(i).SetGroupIndex(0)
                Next
                ' The assignment arrays may not be allocated yet, so each is cleared only when
                ' present. Array.Clear resets the elements to their default values without
                ' reallocating the array.
                If m_AssignedSlots IsNot Nothing Then _
                    Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                If m_SfpPresent IsNot Nothing Then _
                    Array.Clear(m_SfpPresent, 0, m_SfpPresent.Length)
                Dim j As Integer
                ' All four port formats go back to XpMode.Off before the new unit's datapoints
                ' arrive.
                For j = 0 To 3
                    m_PortFormat(j) = XpMode.Off
                Next j
                If m_AssignedPorts IsNot Nothing Then _
                    Array.Clear(m_AssignedPorts, 0, m_AssignedPorts.Length)
                If m_AssignedVts IsNot Nothing Then _
                    Array.Clear(m_AssignedVts, 0, m_AssignedVts.Length)
                ' When tab 2 is showing, the remembered collection index is set here. The
                ' tab-change call at the end stores the current index for every tab anyway.
                If MainTabControl.SelectedIndex = 2 Then _
                        SelectedCollectionIndex = 2

                ' Version and timing-mode setup run before the base property is assigned.
                ' UpdateTimingModeDp(False) therefore sees the new version while MyBase.Unit still
                ' holds the previous unit.
                If value IsNot Nothing Then
                    m_FlashVersion = value.Version
                    UpdateTimingModeDp(False)
                End If
                MyBase.Unit = value

                ' Exit Property inside the Try still runs the Finally block, which keeps the tabs
                ' hidden for a Nothing unit.
                If value Is Nothing Then Exit Property
                m_IsLocal = value.IsLocal
                ' A local unit is always active. A remote unit counts as active only when its
                ' PathElements can be read and are not Nothing. Any exception while reading leaves
                ' isActive False, since m_IsLocal is False on this branch.
                Dim isActive As Boolean = m_IsLocal
                If Not m_IsLocal Then
                    Try
                        isActive = value.PathElements IsNot Nothing
                    Catch
                    End Try
                End If

                Dim valrevexCbx As valrevexCheckBox
                ' Set slot checkboxes' DisableText
                For Each valrevexCbx In SlotCheckboxesArray
                    ' Slot checkboxes show their disable text when the unit is not active.
                    valrevexCbx.valrevexDisableText = Not isActive
                Next

                ' Unit now returns the new value through MyBase, so Sdh() is read from the unit
                ' just assigned. The result chooses the captions and is pushed to each DS0 channel
                ' table.
                Dim isSdh As Boolean = Unit.Sdh()
                If isSdh Then ShowSdh() Else ShowSonet()

                Dim ch As valrevexChTblCdax
                For Each ch In DS0Channels
                    ch.IsSdh = isSdh
                Next

                ' Calling the tab handler directly, with no sender, redraws the already selected
                ' tab for the new unit.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)

            Catch ex As Exception
                ' Errors are reported, and the Finally block still restores visibility.
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = value IsNot Nothing
            End Try
        End Set
    End Property

#End Region

#Region "Configure"

    ''' <summary>
    ''' The base class runs first, then SortConfig reorders the same arrays. Array is a reference
    ''' type, so swaps made through SortConfig's ByVal parameters change the arrays the caller
    ''' holds.
    ''' </summary>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same ordering step as Configure to the arrays produced by the base Undo.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' Reorders a configure batch in three passes. IndicesArray holds one row per datapoint with
    ''' four columns, and column 2 is the datapoint index; ValuesArray holds the matching values.
    ''' Every move goes through SwapValues so rows and values stay paired. Nothing happens if either
    ''' array is missing.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As Array, ByVal ValuesArray As Array)
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub

            Dim ub As Integer = IndicesArray.GetUpperBound(0)

            ' move the clear port to the top of the array so it is processed first
            Dim dwpIndexClear As Integer = Unit.DatapointIndexByName(0, "ClearXConnect")
            ' First pass: only the first ClearXConnect row whose value is "Reset" is moved, by
            ' swapping it with the lowest row. Example: rows A, Clear, B become Clear, A, B.
            For i As Integer = IndicesArray.GetLowerBound(0) To ub
                If CInt(IndicesArray.GetValue(i, 2)) = dwpIndexClear AndAlso ValuesArray.GetValue(i).ToString = "Reset" Then
                    SwapValues(i, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                    Exit For
                End If
            Next

            ' need to make sure timing mode datapoint is processed last
            If Not AnySlotChecked() Then
                ' check if slots are assigned
                Dim dwpIndexTimingMode As Integer = Unit.DatapointIndexByName(0, "TimingModeInt")
                ' Second pass, run only when no slot checkbox is checked: the first TimingModeInt
                ' row below the last position is swapped with the last row. A row already in last
                ' place is left where it is.
                ub = IndicesArray.GetUpperBound(0)
                For i As Integer = IndicesArray.GetLowerBound(0) To ub - 1
                    If CInt(IndicesArray.GetValue(i, 2)) = dwpIndexTimingMode Then
                        SwapValues(i, ub, IndicesArray, ValuesArray)
                        Exit For
                    End If
                Next
            End If

            ' need to make sure the op mode awake datapoint is processed last
            ' No special methods availbale to Undo an Awake entry, currently, One must set the rack config and Awake(OpModeSleep) again all together.
            Dim dwpIndexSleep As Integer = Unit.DatapointIndexByName(0, "OpModeSleep")
            Dim dwpIndexWake As Integer = Unit.DatapointIndexByName(0, "OpModeAwake")
            ub = IndicesArray.GetUpperBound(0)
            ' Third pass scans backward and swaps every Awake row of OpModeSleep or OpModeAwake
            ' into a shrinking tail, so all Awake rows end up last. Example with ub = 2 and rows
            ' W(Awake), X, Y: i = 2 and i = 1 do nothing, then i = 0 swaps W with Y, giving Y, X,
            ' W, and ub becomes 1. A row pulled forward from the tail was already examined and was
            ' not Awake. If the timing-mode row sat last, an Awake swap moves it to the Awake
            ' row's old position.
            For i As Integer = ub To IndicesArray.GetLowerBound(0) Step -1
                If CInt(IndicesArray.GetValue(i, 2)) = dwpIndexSleep OrElse CInt(IndicesArray.GetValue(i, 2)) = dwpIndexWake Then
                    If ValuesArray.GetValue(i).ToString = "Awake" Then
                        SwapValues(i, ub, IndicesArray, ValuesArray)
                        ub -= 1
                    End If
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Swaps rows i and j across index columns 0 to 3 and the matching values. IndicesArray must
    ''' therefore be two-dimensional with at least four columns.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Dim v As Object = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(v, i, 0)
        v = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(v, i, 1)
        v = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(v, i, 2)
        v = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(v, i, 3)
        v = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(v, i)
    End Sub

    ''' <summary>
    ''' Asks for confirmation when the rack is edited on a non-local unit, or when shelf or slot is
    ''' edited on any unit. OK sets the physical-location flag; Cancel stops configuration and
    ''' clears that flag. Without such edits, both ByRef flags keep the caller's values.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try
            If (UnitIsLocal = False And Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited Then
                Dim msg As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg = msg & "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg = msg & "You will not be able to Undo last changes. Proceed?"
                If MsgBox(msg, vbOKCancel + vbExclamation, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' On any error both flags are set False, so configuration goes ahead without a
            ' physical-location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>
    ''' Stores the slot value at its zero-based Index before any redraw, so hidden tabs pick it up
    ''' later in MainTabControl_SelectedIndexChanged. Only tab 1 (cross-connect columns) and tab 7
    ''' (VT slot views) redraw at once.
    ''' </summary>
    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            m_AssignedSlots(Index) = Value
            Select Case MainTabControl.SelectedIndex
                Case 1
                    For Each ch As valrevexCrossConnect In xConnectCols
                        If ch.Port IsNot Nothing Then ch.SlotAssigned(m_AssignedSlots(Index), Index)
                    Next
                Case 7
                    RefreshJvtDataSlots()
                    UpdateVTSlotsView(Index)
                Case Else
                    ' nothing to do
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the VT as a Short. If Value cannot convert, CShort throws before the assignment, so
    ''' the Catch reports it and the array is unchanged. The zero-based Index maps to the one-based
    ''' port slot Index + 1, so Index 0 updates Slot(1).
    ''' </summary>
    Public Sub OnVtChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            m_AssignedVts(Index) = CShort(Value)
            Select Case MainTabControl.SelectedIndex
                Case 1
                    For Each cx As valrevexCrossConnect In xConnectCols
                        If cx.Port IsNot Nothing Then cx.Port.Slot(CShort(Index + 1)).SlotVt = m_AssignedVts(Index)
                    Next
                Case 7
                    UpdateVTSlotsView(Index)
                Case Else
                    ' nothing to do
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".OnVtChangedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Redraws the selected tab from the shared state. The page is hidden and Application.DoEvents
    ''' lets pending messages run before the refresh. The page and cursor are restored on both the
    ''' normal and the error path. With no unit loaded, the method returns before touching the
    ''' cursor.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim selectedTab As TabPage = Nothing
        Try
            If Unit Is Nothing Then Exit Sub
            Dim idx As Integer = MainTabControl.SelectedIndex
            Cursor = Cursors.WaitCursor
            selectedTab = MainTabControl.TabPages(idx)
            selectedTab.Visible = False
            Application.DoEvents()

            ' keep track of selected tab between units
            SelectedCollectionIndex = idx
            Select Case idx
                ' Tab 1: every cross-connect column gets the current paddleboard type. For columns
                ' with a port, slots 1 to 7 load from the zero-based arrays; for example, Slot(3)
                ' takes m_AssignedVts(2) and m_AssignedSlots(2). Slots that come back Nothing are
                ' skipped.
                Case 1
                    Dim pTmp As DropPort = Nothing
                    Dim sTmp As PortSlot = Nothing
                    For Each FC As valrevexCrossConnect In xConnectCols
                        FC.PaddleboardType = m_PaddleboardType
                        pTmp = FC.Port
                        If pTmp Is Nothing Then _
                            Continue For
                        For i As Integer = 1 To 7
                            sTmp = CType(pTmp.Slot(CShort(i)), PortSlot)
                            If sTmp Is Nothing Then _
                                Continue For
                            pTmp.Slot(CShort(i)).SlotVt = m_AssignedVts(i - 1)
                            FC.SlotAssigned(m_AssignedSlots(i - 1), i - 1)
                        Next
                    Next
                ' Tab 7 refreshes slot data and then all seven VT slot views, indices 0 to 6.
                Case 7
                    RefreshJvtDataSlots()
                    For i As Integer = 0 To 6
                        UpdateVTSlotsView(i)
                    Next
                Case 3 ' Test Tab - need to load this PRBS array only once when test tab clicked and slot Digital 1 assigned
                    LoadPrbsTestArray()
                    For i As Integer = 0 To 3 ' set initial view
                        UpdateT1Ports(i)
                    Next
                ' Tabs 2, 5, 4 and 6 each call their own refresh routine; tab 4 runs the SFP
                ' refresh for both sides 0 and 1.
                Case 2
                    RefreshDS0RadioButtons()
                Case 5
                    TieGroupBoxShowHide()
                ' Tab 0 reapplies each slot checkbox's state with resetEdited False. That False is
                ' passed on as the first argument of UpdateTimingMode.
                Case 0
                    For Each valrevexCb As valrevexCheckBox In SlotCheckboxesArray
                        UpdateSlots(valrevexCb, False)
                    Next
                Case 4
                    ShowHideSfpControls(0) : ShowHideSfpControls(1)
                    UpdateOpticLevelReceivedBackColor(0)
                    UpdateOpticLevelReceivedBackColor(1)
                Case 6
                    ShowHideFormCControls()
            End Select

            selectedTab.Visible = True
            Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
            ' Restores the page and cursor after reporting, so a failure does not leave the tab
            ' hidden or the wait cursor showing.
            If selectedTab IsNot Nothing Then selectedTab.Visible = True
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Maps the alert value to a paddleboard type through the sender's ValueTag. Tags 80, 91 and 95
    ''' select the matching members, and any other tag selects None; for example, a tag of 91
    ''' selects _91.
    ''' </summary>
    Public Sub PaddleboardTypeAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim ppm As Integer = sender.ValueTag(Value)
            Dim ptTmp As valrevexCrossConnect.PaddleBoardTypes = valrevexCrossConnect.PaddleBoardTypes.None
            Select Case ppm
                Case 80 : ptTmp = valrevexCrossConnect.PaddleBoardTypes._80
                Case 91 : ptTmp = valrevexCrossConnect.PaddleBoardTypes._91
                Case 95 : ptTmp = valrevexCrossConnect.PaddleBoardTypes._95
                Case Else : ptTmp = valrevexCrossConnect.PaddleBoardTypes.None
            End Select
            ' The type is applied when it differs from the stored one, or whenever the stored type
            ' is None, so the None case redraws on every alert. Only the visible tab among 1, 3, 4
            ' and 6 is redrawn; tab 1 reads m_PaddleboardType again when it is selected.
            If m_PaddleboardType <> ptTmp OrElse m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None Then
                m_PaddleboardType = ptTmp
                Select Case MainTabControl.SelectedIndex
                    Case 1
                        For Each cx As valrevexCrossConnect In xConnectCols
                            cx.PaddleboardType = m_PaddleboardType
                        Next
                    Case 3
                        For i As Integer = 0 To 3
                            UpdateT1Ports(i)
                        Next
                    Case 4
                        ShowHideSfpControls(0) : ShowHideSfpControls(1)
                    Case 6
                        ShowHideFormCControls()
                    Case Else
                        ' nothing to do
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".PdhValueAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Sets the SONET captions. The Unit setter chooses this method or ShowSdh from Unit.Sdh() on
    ''' every load.
    ''' </summary>
    Private Sub ShowSonet()
        CurrentVtOrTuLabel = "VT#"
        grbSlotInfo.Text = "JIFport Info"
        lblSlotVt.Text = "VT#"
        TabJvtData.Text = "Show VT"
        TabChannels.Text = "DS0 Channels"
        grbSlotSelect.Text = "VT"
        grbSlotFrameData.Text = "VT Superframe"
    End Sub

    ''' <summary>
    ''' Mirrors ShowSonet with SDH wording. Both methods must set the same controls, or captions
    ''' from the previous unit would remain.
    ''' </summary>
    Private Sub ShowSdh()
        CurrentVtOrTuLabel = "TU#"
        grbSlotInfo.Text = "TIFport Info"
        lblSlotVt.Text = "TU#"
        TabJvtData.Text = "Show TU-11"
        TabChannels.Text = "64 kb/s Channels"
        grbSlotSelect.Text = "TU"
        grbSlotFrameData.Text = "TU Multiframe"
    End Sub

    ''' <summary>
    ''' Reads Value as a Boolean, so exactly one of the two op-mode controls is visible and the
    ''' hidden one gets its disable text. A value that cannot convert is caught and reported, and
    ''' both controls stay as they were.
    ''' </summary>
    Public Sub OnOpModeChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim isAwake As Boolean = CType(Value, Boolean)
            OpModeAwake.Visible = isAwake
            OpModeAwake.valrevexDisableText = Not isAwake
            OpModeSleep.Visible = Not isAwake
            OpModeSleep.valrevexDisableText = isAwake
        Catch ex As Exception
            TransferError(ex, Name & ".OnOpModeChangedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Handles all seven slot checkboxes and reapplies that slot's field states with resetEdited at
    ''' its default True.
    ''' </summary>
    Private Sub SlotAssigned_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotAssigned1.CheckedChanged, SlotAssigned2.CheckedChanged, SlotAssigned3.CheckedChanged, SlotAssigned4.CheckedChanged, SlotAssigned5.CheckedChanged, SlotAssigned6.CheckedChanged, SlotAssigned7.CheckedChanged
        Try
            Dim valrevexCB As valrevexCheckBox = CType(sender, valrevexCheckBox)
            UpdateSlots(valrevexCB)
        Catch ex As Exception
            TransferError(ex, Name & ".SlotAssigned_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Runs when a slot checkbox value changes. On a local unit, only an edit that leaves no slot
    ''' checked asks for confirmation; every other local case takes the Else branch. A remote unit
    ''' clears the path element for the checkbox's position in SlotCheckboxesArray instead. Both
    ''' paths end with UpdateTimingMode(True, True).
    ''' </summary>
    Private Sub ReassignCommPathElement(ByVal cb As valrevexCheckBox) Handles SlotAssigned1.OnCbValueChanged, SlotAssigned2.OnCbValueChanged, SlotAssigned3.OnCbValueChanged, SlotAssigned4.OnCbValueChanged, SlotAssigned5.OnCbValueChanged, SlotAssigned6.OnCbValueChanged, SlotAssigned7.OnCbValueChanged
        Try
            Dim dpCB As DatapointCustomControl = CType(cb, DatapointCustomControl)

            If m_IsLocal Then
                ' Clear Cross-Connects on last Slot uncheck
                If Not AnySlotChecked() AndAlso dpCB.IsEdited Then
                    Dim msg As String = "Are you sure you want to unassign the last assigned slot? "
                    msg = msg & "All cross-connect assignments will be cleared and drop port will be disabled. "
                    msg = msg & "You will not be able to undo cleared cross-connections. Proceed?"
                    If MsgBox(msg, vbOKCancel + vbExclamation, "Clear Last Slot") = MsgBoxResult.Ok Then
                        ClearXConnect.Checked = True  ' performs clear port operation and slot reassign
                    Else
                        dpCB.Cancel()
                        ClearXConnect.Checked = False  ' reverses clear port operation
                    End If
                Else
                    ClearXConnect.Checked = False  ' corrects for incorrect clear port operation
                End If
            Else
                ' Array.IndexOf returns -1 when the checkbox is not in the array, and that -1 is
                ' passed on unchanged.
                ClearPathElement(dpCB, Array.IndexOf(SlotCheckboxesArray, cb))
            End If

            UpdateTimingMode(True, True)
        Catch ex As Exception
            TransferError(ex, Name & ".ReassignCommPathElement")
        End Try
    End Sub

    ''' <summary>
    ''' The label's array index picks the slot. Nothing changes unless that slot's checkbox is
    ''' checked and the text is not empty, so unchecked slots keep the state set by UpdateSlots.
    ''' </summary>
    Private Sub SlotStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotStatus1.TextChanged, SlotStatus2.TextChanged, SlotStatus3.TextChanged, SlotStatus4.TextChanged, SlotStatus5.TextChanged, SlotStatus6.TextChanged, SlotStatus7.TextChanged
        Try
            Dim slotStatusLbl As valrevexLabel = CType(sender, valrevexLabel)
            If SlotCheckboxesArray Is Nothing OrElse SlotCheckboxesArray(slotStatusLbl.valrevexDpArrayIndex) Is Nothing Then Return
            If SlotCheckboxesArray(slotStatusLbl.valrevexDpArrayIndex).Checked AndAlso slotStatusLbl.Text <> "" Then
                Dim testEnabled As Boolean
                ' The label text is mapped to a number through ValueTag. testEnabled is True only
                ' for 1, 2 or 3, so 0 or 4 gives False, and that value is written directly into
                ' the disable text of the slot's five receive fields.
                Dim statusValue As Integer = slotStatusLbl.ValueTag(slotStatusLbl.Text)
                ' Set next four valrevexDisableTexts for each slot if receive status OOS/LOS (test is disabled if there is no signal)
                testEnabled = (statusValue > 0 And statusValue < 4) ' (OK or OOS/AIS) or (OK or OOS/LOS)
                Select Case slotStatusLbl.valrevexDpArrayIndex
                    Case 0 ' set disable text for slot values and receive test byte values
                        CvCount1.valrevexDisableText = testEnabled : BerCount1.valrevexDisableText = testEnabled : FarCvCount1.valrevexDisableText = testEnabled : FarBerCount1.valrevexDisableText = testEnabled : RcvTestByte1.valrevexDisableText = testEnabled
                    Case 1
                        CvCount2.valrevexDisableText = testEnabled : BerCount2.valrevexDisableText = testEnabled : FarCvCount2.valrevexDisableText = testEnabled : FarBerCount2.valrevexDisableText = testEnabled : RcvTestByte2.valrevexDisableText = testEnabled
                    Case 2
                        CvCount3.valrevexDisableText = testEnabled : BerCount3.valrevexDisableText = testEnabled : FarCvCount3.valrevexDisableText = testEnabled : FarBerCount3.valrevexDisableText = testEnabled : RcvTestByte3.valrevexDisableText = testEnabled
                    Case 3
                        CvCount4.valrevexDisableText = testEnabled : BerCount4.valrevexDisableText = testEnabled : FarCvCount4.valrevexDisableText = testEnabled : FarBerCount4.valrevexDisableText = testEnabled : RcvTestByte4.valrevexDisableText = testEnabled
                    Case 4
                        CvCount5.valrevexDisableText = testEnabled : BerCount5.valrevexDisableText = testEnabled : FarCvCount5.valrevexDisableText = testEnabled : FarBerCount5.valrevexDisableText = testEnabled : RcvTestByte5.valrevexDisableText = testEnabled
                    Case 5
                        CvCount6.valrevexDisableText = testEnabled : BerCount6.valrevexDisableText = testEnabled : FarCvCount6.valrevexDisableText = testEnabled : FarBerCount6.valrevexDisableText = testEnabled : RcvTestByte6.valrevexDisableText = testEnabled
                    Case 6
                        CvCount7.valrevexDisableText = testEnabled : BerCount7.valrevexDisableText = testEnabled : FarCvCount7.valrevexDisableText = testEnabled : FarBerCount7.valrevexDisableText = testEnabled : RcvTestByte7.valrevexDisableText = testEnabled
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".SlotStatus_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True as soon as one slot checkbox is checked. If SlotCheckboxesArray is Nothing, the
    ''' For Each throws, the empty Catch absorbs it, and the initial False is returned.
    ''' </summary>
    Private Function AnySlotChecked() As Boolean
        AnySlotChecked = False
        Try
            For Each valrevexCb As valrevexCheckBox In SlotCheckboxesArray
                If valrevexCb.Checked Then Return True
            Next
        Catch
        End Try
    End Function

    ''' <summary>
    ''' Sets a slot's field states from its checkbox. The three transmit-side fields and the status
    ''' label always follow the checkbox. The five receive fields are only forced into their
    ''' disabled text when the checkbox is unchecked; when it is checked, SlotStatus_TextChanged
    ''' sets them. Each case then calls RcvTestByte_TextChanged for that slot's receive byte.
    ''' </summary>
    Private Sub UpdateSlots(ByVal slot As valrevexCheckBox, Optional ByVal resetEdited As Boolean = True)
        Try
            Dim disable As Boolean = Not slot.Checked
            Select Case slot.valrevexDpArrayIndex
                Case 0 ' set disable text for slot values and receive test byte values
                    BerThreshold1.valrevexDisableText = disable : JvtVt1.valrevexDisableText = disable : XmtTestByte1.valrevexDisableText = disable
                    ' In a single-line If, every colon-separated statement belongs to the If, so
                    ' all five assignments run only when the slot is unchecked.
                    If disable Then _
                        CvCount1.valrevexDisableText = disable : BerCount1.valrevexDisableText = disable : FarCvCount1.valrevexDisableText = disable : FarBerCount1.valrevexDisableText = disable : RcvTestByte1.valrevexDisableText = disable
                    ' set disable text for slot status
                    SlotStatus1.valrevexDisableText = disable
                    RcvTestByte_TextChanged(RcvTestByte1, Nothing)
                Case 1
                    BerThreshold2.valrevexDisableText = disable : JvtVt2.valrevexDisableText = disable : XmtTestByte2.valrevexDisableText = disable
                    If disable Then _
                        CvCount2.valrevexDisableText = disable : BerCount2.valrevexDisableText = disable : FarCvCount2.valrevexDisableText = disable : FarBerCount2.valrevexDisableText = disable : RcvTestByte2.valrevexDisableText = disable
                    SlotStatus2.valrevexDisableText = disable : RcvTestByte_TextChanged(RcvTestByte2, Nothing)
                Case 2
                    BerThreshold3.valrevexDisableText = disable : JvtVt3.valrevexDisableText = disable : XmtTestByte3.valrevexDisableText = disable
                    If disable Then _
                        CvCount3.valrevexDisableText = disable : BerCount3.valrevexDisableText = disable : FarCvCount3.valrevexDisableText = disable : FarBerCount3.valrevexDisableText = disable : RcvTestByte3.valrevexDisableText = disable
                    SlotStatus3.valrevexDisableText = disable : RcvTestByte_TextChanged(RcvTestByte3, Nothing)
                Case 3
                    BerThreshold4.valrevexDisableText = disable : JvtVt4.valrevexDisableText = disable : XmtTestByte4.valrevexDisableText = disable
                    If disable Then _
                        CvCount4.valrevexDisableText = disable : BerCount4.valrevexDisableText = disable : FarCvCount4.valrevexDisableText = disable : FarBerCount4.valrevexDisableText = disable : RcvTestByte4.valrevexDisableText = disable
                    SlotStatus4.valrevexDisableText = disable : RcvTestByte_TextChanged(RcvTestByte4, Nothing)
                Case 4
                    BerThreshold5.valrevexDisableText = disable : JvtVt5.valrevexDisableText = disable : XmtTestByte5.valrevexDisableText = disable
                    If disable Then _
                        CvCount5.valrevexDisableText = disable : BerCount5.valrevexDisableText = disable : FarCvCount5.valrevexDisableText = disable : FarBerCount5.valrevexDisableText = disable : RcvTestByte5.valrevexDisableText = disable
                    SlotStatus5.valrevexDisableText = disable : RcvTestByte_TextChanged(RcvTestByte5, Nothing)
                Case 5
                    BerThreshold6.valrevexDisableText = disable : JvtVt6.valrevexDisableText = disable : XmtTestByte6.valrevexDisableText = disable
                    If disable Then _
                        CvCount6.valrevexDisableText = disable : BerCount6.valrevexDisableText = disable : FarCvCount6.valrevexDisableText = disable : FarBerCount6.valrevexDisableText = disable : RcvTestByte6.valrevexDisableText = disable
                    SlotStatus6.valrevexDisableText = disable : RcvTestByte_TextChanged(RcvTestByte6, Nothing)
                Case 6
                    BerThreshold7.valrevexDisableText = disable : JvtVt7.valrevexDisableText = disable : XmtTestByte7.valrevexDisableText = disable
                    If disable Then _
                        CvCount7.valrevexDisableText = disable : BerCount7.valrevexDisableText = disable : FarCvCount7.valrevexDisableText = disable : FarBerCount7.valrevexDisableText = disable : RcvTestByte7.valrevexDisableText = disable
                    SlotStatus7.valrevexDisableText = disable : RcvTestByte_TextChanged(RcvTestByte7, Nothing)
            End Select
            ' Runs once per updated slot with resetEdited passed through. Tab 0 passes False, and
            ' the checkbox handler uses the default True.
            UpdateTimingMode(resetEdited, False)
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateSlots")
        End Try
    End Sub

#End Region

End Class
