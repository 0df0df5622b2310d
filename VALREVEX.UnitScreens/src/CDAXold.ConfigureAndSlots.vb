' Keeps a unit screen in step with its unit: it rebuilds the screen when a unit is assigned,
' reorders configuration rows after Configure and Undo, asks for confirmation before a Rack, Shelf
' or Slot change, and reacts to alerts for slot assignment, VT number, operating mode and firmware
' version. The members share state: m_AssignedSlots and m_AssignedVts hold the latest alert value
' for each slot, indexed 0 to 6, and the tab refreshes read them. Alert handlers redraw only the
' tab that is currently active. Other tabs catch up when MainTabControl_SelectedIndexChanged runs,
' and the Unit setter calls it directly. Slot checkboxes drive per-slot enabling through
' UpdateSlots and then the choice of timing-mode control through UpdateTimingMode.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class CDAXold
    Inherits UnitBaseControl

    ' The delegate of PortChanged (the name VB gives an event's own delegate); nothing raises the event yet.
    Public Delegate Sub PortChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Event PortChanged As PortChangedEventHandler

#Region "Properties"

    ''' <summary>
    ''' The setter clears per-slot state, then rebuilds the screen for the incoming unit. The tab
    ''' control stays hidden throughout, and the Finally block shows it again only when the value is
    ''' not Nothing. Any exception goes to TransferError, and a unit that was only partly applied is
    ''' still shown.
    ''' </summary>
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As IUnit)
            Try
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."

                PRBSTestS.ValueToRemoveInNms = "PRBS Unframed T1"
                PRBSTestR.ValueToRemoveInNms = "PRBS Unframed T1"
                PRBSTestQ.ValueToRemoveInNms = "PRBS Unframed T1"
                PRBSTestP.ValueToRemoveInNms = "PRBS Unframed T1"

                ' Resets the group index for slots 0 to 6 and unchecks their VT radio buttons, so
                ' that no selection carries over from the previous unit.
                jvtDataTable.valrevexGrpIndex = 0
                For i As Integer = 0 To 6
                    VTSlotRadioButtons(i).Checked = False
                    SlotAlertsArray(i).SetGroupIndex(0)
                    VtAlertsArray(i).SetGroupIndex(0)
                Next
                ' The arrays are zeroed in place rather than reallocated, so they keep their
                ' earlier lengths. An array that is Nothing is skipped.
                If m_AssignedSlots IsNot Nothing Then Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                If m_PortFormatT1 IsNot Nothing Then Array.Clear(m_PortFormatT1, 0, m_PortFormatT1.Length)
                If m_AssignedPorts IsNot Nothing Then Array.Clear(m_AssignedPorts, 0, m_AssignedPorts.Length)
                If m_AssignedVts IsNot Nothing Then Array.Clear(m_AssignedVts, 0, m_AssignedVts.Length)
                If MainTabControl.SelectedIndex = TabPageKey.PortSelect Then SelectedCollectionIndex = TabPageKey.PortSelect

                ' The firmware version and the timing mode datapoint are set before MyBase.Unit is
                ' assigned. This call passes False, while OnFirmwareVerAlert passes True.
                If value IsNot Nothing Then
                    m_FlashVersion = value.Version()
                    UpdateTimingModeDp(False)
                End If

                MyBase.Unit = value

                ' Exit Property still runs the Finally block, and because value is Nothing that
                ' block leaves the tab control hidden.
                If value Is Nothing Then
                    Exit Property
                End If

                m_IsLocal = value.IsLocal()
                ' isRemote starts as m_IsLocal, so a local unit always enables the slot
                ' checkboxes. For a non-local unit it becomes True only when PathElements returns
                ' something other than Nothing. If PathElements throws, the exception is swallowed
                ' and isRemote stays False.
                Dim isRemote As Boolean = m_IsLocal
                If Not m_IsLocal Then
                    Try
                        isRemote = (value.PathElements() IsNot Nothing)
                    Catch
                    End Try
                End If
                For Each slotBox As valrevexCheckBox In SlotCheckboxesArray
                    slotBox.Enabled = isRemote
                Next

                ' Reads the flag through the Unit getter, which now returns the unit just
                ' assigned. The same flag picks the SDH or SONET wording and is copied to every
                ' DS0 channel table.
                Dim IsSDH As Boolean = Unit.Sdh()
                If IsSDH Then
                    ShowSdh()
                Else
                    ShowSonet()
                End If

                For Each ds0 As valrevexChTblCdax In DS0Channels
                    ds0.IsSdh = IsSDH
                Next

                ' Called directly with Nothing arguments to refresh whichever tab is selected
                ' against the new unit. The handler does not use sender or e.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = (value IsNot Nothing)
            End Try
        End Set
    End Property

#End Region

#Region "Configure and Undo"

    ''' <summary>
    ''' After the base call, SortConfig reorders the rows in place. Arrays are reference types, so
    ''' its SetValue calls reach the caller's arrays even though SortConfig takes them ByVal.
    ''' </summary>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)

            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Undo applies the same row reordering as Configure.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)

            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' Reorders a configuration batch in three passes. IndicesArray holds one row per entry, and
    ''' column 2 of that row is the datapoint index, which is matched against indices looked up by
    ''' name on Unit. ValuesArray holds the value for the row with the same index. If either array
    ''' is Nothing, the method returns without changes. An exception goes to TransferError and
    ''' leaves the rows as far as they were sorted.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub

            Dim i As Integer
            Dim upbound As Integer = IndicesArray.GetUpperBound(0)
            Dim clearXConnectIndex As Integer = Unit.DatapointIndexByName(0, "ClearXConnect")
            ' Pass 1 swaps the first ClearXConnect row whose value is "Reset" into the first row.
            ' It is a swap, not a shift: with rows 0 to 3 and the match at row 2, the match moves
            ' to row 0 and the old row 0 moves to row 2. Only the first match is moved.
            For i = IndicesArray.GetLowerBound(0) To upbound
                If CInt(IndicesArray.GetValue(i, 2)) = clearXConnectIndex _
                    AndAlso ValuesArray.GetValue(i).ToString = "Reset" Then
                    SwapValues(i, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                    Exit For
                End If
            Next

            ' Pass 2 runs only when no slot checkbox is checked, and it swaps the first
            ' TimingModeInt row into the last row. The loop stops one row early because a match
            ' already in the last row needs no move. The pass never displaces a row placed by pass
            ' 1, because that row is not a timing mode row.
            If Not AnySlotChecked() Then
                Dim timingModeIndex As Integer = Unit.DatapointIndexByName(0, "TimingModeInt")
                upbound = IndicesArray.GetUpperBound(0)
                For i = IndicesArray.GetLowerBound(0) To upbound - 1
                    If CInt(IndicesArray.GetValue(i, 2)) = timingModeIndex Then
                        SwapValues(i, upbound, IndicesArray, ValuesArray)
                        Exit For
                    End If
                Next
            End If

            ' Pass 3 matches both the Sleep and the Awake datapoints but moves only rows whose
            ' value is "Awake". It can undo pass 2: with rows 0 to 4, timing mode at row 4 and
            ' Awake at row 2, Awake moves to row 4 and the timing mode row moves to row 2.
            Dim opModeSleepIndex As Integer = Unit.DatapointIndexByName(0, "OpModeSleep")
            Dim opModeAwakeIndex As Integer = Unit.DatapointIndexByName(0, "OpModeAwake")
            upbound = IndicesArray.GetUpperBound(0)
            ' The rows are scanned from the end, so an entry already moved is not met again.
            ' Each "Awake" entry is swapped into the current last row, and the tail then
            ' shrinks by one. With rows 0 to 4 and Awake at rows 1 and 3, they end up in rows
            ' 4 and 3. This pass runs after the timing mode pass, so Awake entries take the
            ' final rows.
            For i = upbound To IndicesArray.GetLowerBound(0) Step -1
                If CInt(IndicesArray.GetValue(i, 2)) = opModeSleepIndex OrElse CInt(IndicesArray.GetValue(i, 2)) = opModeAwakeIndex Then
                    If ValuesArray.GetValue(i).ToString = "Awake" Then
                        SwapValues(i, upbound, IndicesArray, ValuesArray)
                        upbound -= 1
                    End If
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Exchanges rows i and j across columns 0 to 3 of IndicesArray and the matching ValuesArray
    ''' elements, so each index row stays paired with its value. IndicesArray needs at least four
    ''' columns. When i equals j, nothing changes.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Dim Obj As Object
        Obj = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(Obj, i, 0)
        Obj = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(Obj, i, 1)
        Obj = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(Obj, i, 2)
        Obj = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(Obj, i, 3)

        Obj = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(Obj, i)
    End Sub

#End Region

#Region "Physical Address"

    ''' <summary>
    ''' VB's And binds tighter than OrElse, so the condition reads as (Not UnitIsLocal And
    ''' Rack.IsEdited) OrElse Shelf.IsEdited OrElse Slot.IsEdited. A Rack edit prompts only for a
    ''' non-local unit, while a Shelf or Slot edit always prompts. When no such edit is pending,
    ''' both ByRef flags keep the values passed in.
    ''' </summary>
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        Try

            If (Not UnitIsLocal) And (Rack.IsEdited) OrElse
                Shelf.IsEdited OrElse
                Slot.IsEdited Then
                Dim msg As String
                msg = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
                msg &= "This will cause the unit view to reload at the end of configuration and Undo function will not be available for all previous configurations for this unit in this session. "
                msg &= "You will not be able to Undo last changes. Proceed?"
                If MsgBox(msg, CType(MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, MsgBoxStyle), "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                    UpdatePhysLocation = True
                Else
                    Cancel = True
                    UpdatePhysLocation = False
                End If
            End If
        Catch ex As Exception
            ' On an exception both flags are cleared, so configuration goes ahead without a
            ' physical location update instead of being cancelled.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

#End Region

#Region "Alerts"

    ''' <summary>
    ''' Index is the 0-based slot position in m_AssignedSlots, and Value must convert to Boolean.
    ''' Only a changed value is stored. When another tab is active, only the array changes; the JVT
    ''' data view catches up when MainTabControl_SelectedIndexChanged next runs for that tab, which
    ''' redraws all seven slots.
    ''' </summary>
    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim slotAssigned As Boolean = CBool(Value)
            If m_AssignedSlots(Index) <> slotAssigned Then
                m_AssignedSlots(Index) = slotAssigned
                '5-5-2011
                'tab pages port select and x-connect update w/m_AssignedSlots(), change only if active tab page!
                '    updating without checking causes more square boxes to show up when other tabs frequently visited
                Select Case Me.MainTabControl.SelectedIndex      'TabJvtData active
                    Case TabPageKey.JvtData
                        RefreshJvtDataSlots()
                        UpdateVTSlotsView(Index)    'DS0 to VT Slot grouping
                End Select 'MainTabControl.SelectedIndex
            End If 'm_AssignedSlots(Index) <> slotAssigned
        Catch ex As Exception
            TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Value converts to Short and is stored only when it changes. Index is 0-based while port
    ''' slots are 1-based, so Index 0 updates port.Slot(1). On any other tab, the tab refresh later
    ''' copies all seven m_AssignedVts entries.
    ''' </summary>
    Public Sub OnVtChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim vt As Short = CShort(Value)
            If m_AssignedVts(Index) <> vt Then
                m_AssignedVts(Index) = vt
                Select Case Me.MainTabControl.SelectedIndex
                    Case TabPageKey.CDAXchnls
                        For Each xconn As valrevexCrossConnectOld In xConnectCols
                            If xconn.Port IsNot Nothing Then xconn.Port.Slot(CShort(Index + 1)).SlotVt = vt
                        Next
                    Case TabPageKey.JvtData         'TabJvtData active
                        UpdateVTSlotsView(Index)
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnVtChangedAlert")
        End Try
    End Sub

#End Region

#Region "MainTab"

    ''' <summary>
    ''' Hides the selected page while it is rebuilt, and DoEvents lets pending window messages run
    ''' before the slower refresh. The handler does nothing when no unit is set. The Catch block
    ''' shows the page again and restores the cursor, so a failed refresh does not leave a hidden
    ''' page or a wait cursor.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim selectedTabPage As TabPage = Nothing
        Try
            'selected tab index
            If Unit Is Nothing Then Exit Sub

            Dim tabIndex As Integer = MainTabControl.SelectedIndex
            Cursor = Cursors.WaitCursor
            selectedTabPage = MainTabControl.TabPages.Item(tabIndex)
            selectedTabPage.Visible = False
            System.Windows.Forms.Application.DoEvents()

            ' TabPageKey values are used directly as tab indices, so SelectedCollectionIndex
            ' follows the tab position.
            SelectedCollectionIndex = tabIndex

            Select Case tabIndex
                Case TabPageKey.JvtData
                    'TabPageKey.TabJvtData select VT Slots radio buttons
                    RefreshJvtDataSlots()
                    For iSlot As Integer = 0 To 6
                        UpdateVTSlotsView(iSlot)
                    Next
                ' Port slots 1 to 7 read m_AssignedVts entries 0 to 6. A port that is Nothing and
                ' a slot that is Nothing are both skipped.
                Case TabPageKey.CDAXchnls
                    'TabPageKey.TabDS0Channels   connect DS0 cross-connects to first physical port on each Slot
                    Dim port As Global.VALREVEX.DropPort = Nothing
                    Dim portSlot As Global.VALREVEX.PortSlot = Nothing
                    For Each xconn As valrevexCrossConnectOld In xConnectCols
                        port = xconn.Port
                        If port Is Nothing Then Continue For
                        For iSlot As Integer = 1 To 7
                            portSlot = port.Slot(CShort(iSlot))
                            If portSlot Is Nothing Then
                            Else
                                port.Slot(CShort(iSlot)).SlotVt = CShort(m_AssignedVts(iSlot - 1))
                            End If
                        Next iSlot
                    Next
                Case TabPageKey.T1Ports
                    For iPort As Integer = 0 To 3
                        UpdateT1Ports(iPort)
                    Next
                Case TabPageKey.PortSelect
                    RefreshDS0RadioButtons()
                Case TabPageKey.Ties
                    TieGroupBoxShowHide()
                ' Passes resetEdited as False, so simply visiting this tab does not cancel a
                ' pending TimingMode edit.
                Case TabPageKey.ConfigUnit
                    For Each slotBox As valrevexCheckBox In SlotCheckboxesArray
                        UpdateSlots(slotBox, False)
                    Next
            End Select

            selectedTabPage.Visible = True
            Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
            If selectedTabPage IsNot Nothing Then selectedTabPage.Visible = True
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' ShowSdh writes the same controls with SDH wording. The Unit setter calls only one of the
    ''' two, so every control set in one must also be set in the other, or text from the previous
    ''' unit stays on screen.
    ''' </summary>
    Private Sub ShowSonet()
        CurrentVtOrTuLabel = "VT#"
        grbSlotInfo.Text = "JIFport Info"
        lblSlotVt.Text = "VT#"
        TabJvtData.Text = "Show VT"
        TabChannels.Text = "DS0 Channels"
        grbSlotSelect.Text = "VT"
        grbSlotFrameData.Text = "VT Superframe"
        grbPortSelection.Text = "JVT"
    End Sub

    Private Sub ShowSdh()
        CurrentVtOrTuLabel = "TU#"
        grbSlotInfo.Text = "TIFport Info"
        lblSlotVt.Text = "TU#"
        TabJvtData.Text = "Show TU-11"
        TabChannels.Text = "64 kb/s Channels"
        grbSlotSelect.Text = "TU"
        grbSlotFrameData.Text = "TU Multiframe"
        grbPortSelection.Text = "CBUS"
    End Sub

#End Region

#Region "OpMode"

    ''' <summary>
    ''' Exactly one of the two controls is visible, and the hidden one has its text disabled. A
    ''' Value of True shows OpModeAwake.
    ''' </summary>
    Public Sub OnOpModeChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim awake As Boolean = CBool(Value)
            OpModeAwake.Visible = awake
            OpModeAwake.valrevexDisableText = Not awake
            OpModeSleep.Visible = Not awake
            OpModeSleep.valrevexDisableText = awake
        Catch ex As Exception
            TransferError(ex, Name & ".OnOpModeChangedAlert")
        End Try
    End Sub

#End Region

#Region "Slot Checkboxes"

    ''' <summary>
    ''' Calls UpdateSlots with resetEdited left at True. When no slot is checked and no slot edit is
    ''' pending, this cancels a pending TimingMode edit.
    ''' </summary>
    Private Sub SlotAssigned_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SlotAssigned1.CheckedChanged, SlotAssigned2.CheckedChanged, SlotAssigned3.CheckedChanged, SlotAssigned4.CheckedChanged, SlotAssigned5.CheckedChanged, SlotAssigned6.CheckedChanged, SlotAssigned7.CheckedChanged
        Try
            Dim slotBox As valrevexCheckBox = CType(sender, valrevexCheckBox)
            UpdateSlots(slotBox)
        Catch ex As Exception
            TransferError(ex, Name & ".SlotAssigned_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' For a local unit, when no slot is checked and this box holds an edit, the user is asked to
    ''' confirm. OK checks ClearXConnect; Cancel reverts the box with dp.Cancel and unchecks
    ''' ClearXConnect; every other change unchecks ClearXConnect. A non-local unit instead passes
    ''' the box's position in SlotCheckboxesArray to ClearPathElement. Both paths then call
    ''' UpdateTimingMode with hasBeenEdited True.
    ''' </summary>
    Private Sub ReassignCommPathElement(ByVal cb As valrevexCheckBox) Handles SlotAssigned1.OnCbValueChanged, SlotAssigned2.OnCbValueChanged, SlotAssigned3.OnCbValueChanged, SlotAssigned4.OnCbValueChanged, SlotAssigned5.OnCbValueChanged, SlotAssigned6.OnCbValueChanged, SlotAssigned7.OnCbValueChanged
        Try
            Dim dp As DatapointCustomControl = cb
            If m_IsLocal Then
                'check for clear all X-connects with any/all selected slots
                If Not AnySlotChecked() AndAlso dp.IsEdited Then
                    Dim msg As String = "Are you sure you want to unassign the last assigned slot? "
                    msg &= "All cross-connect assignments will be cleared and drop port will be disabled. "
                    msg &= "You will not be able to undo cleared cross-connections. Proceed?"
                    If MsgBox(msg, CType(MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, MsgBoxStyle), "Clear Last Slot") = MsgBoxResult.Ok Then
                        ClearXConnect.Checked = True
                    Else
                        dp.Cancel()
                        ClearXConnect.Checked = False
                    End If
                Else
                    ClearXConnect.Checked = False
                End If
            Else
                ClearPathElement(dp, Array.IndexOf(SlotCheckboxesArray, cb))
            End If
            UpdateTimingMode(True, True)
        Catch ex As Exception
            TransferError(ex, Name & ".ReassignCommPathElement")
        End Try
    End Sub

    ''' <summary>
    ''' The label's valrevexDpArrayIndex picks the slot, 0 to 6. This runs only for a checked slot
    ''' with non-empty text. A ValueTag of 1, 2 or 3 disables that slot's counters, so 2 disables
    ''' them while 0 or 4 enables them. An unchecked slot is left alone here, because UpdateSlots
    ''' already disabled its counters.
    ''' </summary>
    Private Sub SlotStatus_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SlotStatus1.TextChanged, SlotStatus2.TextChanged, SlotStatus3.TextChanged, SlotStatus4.TextChanged, SlotStatus5.TextChanged, SlotStatus6.TextChanged, SlotStatus7.TextChanged
        Try
            Dim v As valrevexLabel = CType(sender, valrevexLabel)
            If SlotCheckboxesArray Is Nothing OrElse SlotCheckboxesArray(v.valrevexDpArrayIndex) Is Nothing Then Exit Sub

            If SlotCheckboxesArray(v.valrevexDpArrayIndex).Checked AndAlso Not v.Text = "" Then
                Dim tmpValue As Integer = v.ValueTag(v.Text)
                Dim disable As Boolean = (tmpValue > 0 And tmpValue < 4)
                Select Case v.valrevexDpArrayIndex
                    Case 0
                        CvCount1.valrevexDisableText = disable
                        BerCount1.valrevexDisableText = disable
                        FarCvCount1.valrevexDisableText = disable
                        FarBerCount1.valrevexDisableText = disable
                        RcvTestByte1.valrevexDisableText = disable
                    Case 1
                        CvCount2.valrevexDisableText = disable
                        BerCount2.valrevexDisableText = disable
                        FarCvCount2.valrevexDisableText = disable
                        FarBerCount2.valrevexDisableText = disable
                        RcvTestByte2.valrevexDisableText = disable
                    Case 2
                        CvCount3.valrevexDisableText = disable
                        BerCount3.valrevexDisableText = disable
                        FarCvCount3.valrevexDisableText = disable
                        FarBerCount3.valrevexDisableText = disable
                        RcvTestByte3.valrevexDisableText = disable
                    Case 3
                        CvCount4.valrevexDisableText = disable
                        BerCount4.valrevexDisableText = disable
                        FarCvCount4.valrevexDisableText = disable
                        FarBerCount4.valrevexDisableText = disable
                        RcvTestByte4.valrevexDisableText = disable
                    Case 4
                        CvCount5.valrevexDisableText = disable
                        BerCount5.valrevexDisableText = disable
                        FarCvCount5.valrevexDisableText = disable
                        FarBerCount5.valrevexDisableText = disable
                        RcvTestByte5.valrevexDisableText = disable
                    Case 5
                        CvCount6.valrevexDisableText = disable
                        BerCount6.valrevexDisableText = disable
                        FarCvCount6.valrevexDisableText = disable
                        FarBerCount6.valrevexDisableText = disable
                        RcvTestByte6.valrevexDisableText = disable
                    Case 6
                        CvCount7.valrevexDisableText = disable
                        BerCount7.valrevexDisableText = disable
                        FarCvCount7.valrevexDisableText = disable
                        FarBerCount7.valrevexDisableText = disable
                        RcvTestByte7.valrevexDisableText = disable
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".SlotStatus_TextChanged")
        End Try
    End Sub

    ''' <summary>
    ''' If SlotCheckboxesArray or one of its elements is Nothing, the exception is swallowed. The
    ''' function then returns True only when a box before the failing one was checked, and False
    ''' otherwise.
    ''' </summary>
    Private Function AnySlotChecked() As Boolean
        Dim ret As Boolean = False
        Try
            For Each slotBox As valrevexCheckBox In SlotCheckboxesArray
                If slotBox.Checked Then
                    ret = True
                    Exit For
                End If
            Next
        Catch
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' The BER threshold, VT and transmit test byte fields follow the checkbox both ways. The
    ''' counters are only forced off when the box is unchecked; when it is checked,
    ''' SlotStatus_TextChanged decides. RcvTestByte_TextChanged is then called with that slot's
    ''' control, and UpdateTimingMode runs last with resetEdited.
    ''' </summary>
    Private Sub UpdateSlots(ByVal slotBox As valrevexCheckBox, Optional ByVal resetEdited As Boolean = True)
        Try
            Dim disable As Boolean = Not slotBox.Checked

            'Port enable
            Select Case slotBox.valrevexDpArrayIndex
                Case 0
                    BerThreshold1.valrevexDisableText = disable
                    JvtVt1.valrevexDisableText = disable
                    XmtTestByte1.valrevexDisableText = disable
                    If disable = True Then
                        CvCount1.valrevexDisableText = disable
                        BerCount1.valrevexDisableText = disable
                        FarCvCount1.valrevexDisableText = disable
                        FarBerCount1.valrevexDisableText = disable
                        RcvTestByte1.valrevexDisableText = disable
                    End If
                    SlotStatus1.valrevexDisableText = disable
                    RcvTestByte_TextChanged(RcvTestByte1, Nothing)
                Case 1
                    BerThreshold2.valrevexDisableText = disable
                    JvtVt2.valrevexDisableText = disable
                    XmtTestByte2.valrevexDisableText = disable
                    If disable = True Then
                        CvCount2.valrevexDisableText = disable
                        BerCount2.valrevexDisableText = disable
                        FarCvCount2.valrevexDisableText = disable
                        FarBerCount2.valrevexDisableText = disable
                        RcvTestByte2.valrevexDisableText = disable
                    End If
                    SlotStatus2.valrevexDisableText = disable
                    RcvTestByte_TextChanged(RcvTestByte2, Nothing)
                Case 2
                    BerThreshold3.valrevexDisableText = disable
                    JvtVt3.valrevexDisableText = disable
                    XmtTestByte3.valrevexDisableText = disable
                    If disable = True Then
                        CvCount3.valrevexDisableText = disable
                        BerCount3.valrevexDisableText = disable
                        FarCvCount3.valrevexDisableText = disable
                        FarBerCount3.valrevexDisableText = disable
                        RcvTestByte3.valrevexDisableText = disable
                    End If
                    SlotStatus3.valrevexDisableText = disable
                    RcvTestByte_TextChanged(RcvTestByte3, Nothing)
                Case 3
                    BerThreshold4.valrevexDisableText = disable
                    JvtVt4.valrevexDisableText = disable
                    XmtTestByte4.valrevexDisableText = disable
                    If disable = True Then
                        CvCount4.valrevexDisableText = disable
                        BerCount4.valrevexDisableText = disable
                        FarCvCount4.valrevexDisableText = disable
                        FarBerCount4.valrevexDisableText = disable
                        RcvTestByte4.valrevexDisableText = disable
                    End If
                    SlotStatus4.valrevexDisableText = disable
                    RcvTestByte_TextChanged(RcvTestByte4, Nothing)
                Case 4
                    BerThreshold5.valrevexDisableText = disable
                    JvtVt5.valrevexDisableText = disable
                    XmtTestByte5.valrevexDisableText = disable
                    If disable = True Then
                        CvCount5.valrevexDisableText = disable
                        BerCount5.valrevexDisableText = disable
                        FarCvCount5.valrevexDisableText = disable
                        FarBerCount5.valrevexDisableText = disable
                        RcvTestByte5.valrevexDisableText = disable
                    End If
                    SlotStatus5.valrevexDisableText = disable
                    RcvTestByte_TextChanged(RcvTestByte5, Nothing)
                Case 5
                    BerThreshold6.valrevexDisableText = disable
                    JvtVt6.valrevexDisableText = disable
                    XmtTestByte6.valrevexDisableText = disable
                    If disable = True Then
                        CvCount6.valrevexDisableText = disable
                        BerCount6.valrevexDisableText = disable
                        FarCvCount6.valrevexDisableText = disable
                        FarBerCount6.valrevexDisableText = disable
                        RcvTestByte6.valrevexDisableText = disable
                    End If
                    SlotStatus6.valrevexDisableText = disable
                    RcvTestByte_TextChanged(RcvTestByte6, Nothing)
                Case 6
                    BerThreshold7.valrevexDisableText = disable
                    JvtVt7.valrevexDisableText = disable
                    XmtTestByte7.valrevexDisableText = disable
                    If disable = True Then
                        CvCount7.valrevexDisableText = disable
                        BerCount7.valrevexDisableText = disable
                        FarCvCount7.valrevexDisableText = disable
                        FarBerCount7.valrevexDisableText = disable
                        RcvTestByte7.valrevexDisableText = disable
                    End If
                    SlotStatus7.valrevexDisableText = disable
                    RcvTestByte_TextChanged(RcvTestByte7, Nothing)
            End Select
            UpdateTimingMode(resetEdited)
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateSlots")
        End Try
    End Sub

    ''' <summary>
    ''' Shows TimingMode when no slot is checked and TimingMode3 when any slot is checked. dpEdited
    ''' is True when any slot checkbox holds a pending edit.
    ''' </summary>
    Private Sub UpdateTimingMode(ByVal resetEdited As Boolean, Optional ByVal hasBeenEdited As Boolean = False)
        Try
            Dim timingModeType As Boolean = AnySlotChecked()
            TimingMode.Visible = Not timingModeType
            TimingMode3.Visible = timingModeType

            Dim drop As DatapointCustomControl = TimingMode
            Dim jif As DatapointCustomControl = TimingMode3
            Dim dpEdited As Boolean = False
            For Each slotBox As valrevexCheckBox In SlotCheckboxesArray
                Dim dp As DatapointCustomControl = slotBox
                If dp.IsEdited Then
                    dpEdited = True
                    Exit For
                End If
            Next
            ' When slots are checked but none is edited, a pending TimingMode edit is cancelled
            ' and the method returns before the TimingMode3 check, so a TimingMode3 edit is kept.
            ' In every other case, empty TimingMode text ends the method with nothing changed.
            If timingModeType And Not dpEdited Then
                If drop.IsEdited Then drop.Cancel()
                Exit Sub
            ElseIf TimingMode.Text = "" Then
                Exit Sub
            End If

            ' A slot edit that leaves no slot checked shows m_msgDropPorts and, for a non-local
            ' unit, checks TimingModeDrop. A slot edit that leaves some slot checked shows
            ' m_msgJifPort and unchecks TimingModeDrop. With no slot edits, a pending TimingMode
            ' edit is cancelled only when resetEdited is True.
            If dpEdited And Not timingModeType Then
                ' In this part of the class only ReassignCommPathElement passes hasBeenEdited as
                ' True. That clears the list selection before the message text is written.
                If hasBeenEdited Then TimingMode.SelectedIndex = -1
                TimingMode.Text = m_msgDropPorts
                If Not m_IsLocal Then TimingModeDrop.Checked = True
            ElseIf dpEdited And timingModeType Then
                TimingMode.Text = m_msgJifPort
                TimingModeDrop.Checked = False
            Else
                If resetEdited AndAlso drop.IsEdited Then drop.Cancel()
                TimingModeDrop.Checked = False
            End If

            ' Reached from all three branches, and it discards any pending TimingMode3 edit.
            ' Unlike the other handlers, this method drops errors without calling TransferError.
            If jif.IsEdited Then jif.Cancel()
        Catch
        End Try
    End Sub

#End Region

#Region "UnitVer"

    ''' <summary>
    ''' Value converts to Integer. Only a version that differs is stored, and only then is
    ''' UpdateTimingModeDp called with True.
    ''' </summary>
    Public Sub OnFirmwareVerAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim version As Integer = CInt(Value)
            If version <> m_FlashVersion Then
                m_FlashVersion = version
                UpdateTimingModeDp(True)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnFirmwareVerAlert")
        End Try
    End Sub

#End Region

End Class
