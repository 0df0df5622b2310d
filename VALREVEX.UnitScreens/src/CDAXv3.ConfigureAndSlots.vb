' Links this screen to a device unit and keeps its tabs in step with it. The Unit setter clears
' the cached slot, VT, port and SFP state, reads the unit's version and option, sets SDH, SONET or
' E1 labels and then refreshes the current tab. Alert handlers write device values into
' m_AssignedSlots, m_AssignedVts and m_PaddleboardType, and push them into controls only while the
' matching tab is shown; MainTabControl_SelectedIndexChanged reloads a tab from those same arrays
' when it is opened. Configure and Undo let the base class build the pending datapoint arrays, and
' SortConfig then reorders those arrays in place before they are returned. Dialogs in
' ConfigureValidate and ReassignCommPathElement gate location edits and the clearing of the last
' slot.
Imports VALREVEX
Imports VALREVEX.Service.Extensions
Imports ValrevexControls
Imports ValrevexDevControls

Partial Public Class CDAXv3
    Inherits UnitBaseControl

#Region "Properties"
    'Port Expansion, Digital
    ' The delegate of PortChanged (the name VB gives an event's own delegate); nothing raises the event yet.
    Public Delegate Sub PortChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Event PortChanged As PortChangedEventHandler

#End Region ' Propeties

    ''' <summary>
    ''' True only when the unit option equals m_E1Option and the flash version is at least 2. Both
    ''' values are stored by the Unit setter, so this reads False until a non-null unit has been
    ''' assigned; SortConfig uses it to choose the cross-connect reordering.
    ''' </summary>
    Private ReadOnly Property UsingNewE1Firmware As Boolean
        Get
            Return (m_UnitOption = m_E1Option And m_FlashVersion >= 2)
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing when xConnectCols is unset or portNum is outside it. With four columns, for
    ''' example, portNum 3 returns the last column's port, while 4 or -1 return Nothing.
    ''' </summary>
    Private Function GetDropPort(ByVal portNum As Integer) As DropPort
        If Not xConnectCols Is Nothing AndAlso portNum > -1 AndAlso xConnectCols.GetLength(0) > portNum Then
            Return xConnectCols(portNum).Port
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' The getter only forwards to the base, so Me.Unit in the setter reads the new unit only after
    ''' MyBase.Unit has been assigned below.
    ''' </summary>
    <CLSCompliant(False)>
    Protected Overrides Property Unit() As Service.Data.IUnit
        Get
            Return MyBase.Unit()
        End Get
        Set(ByVal value As Service.Data.IUnit)
            ' Any exception goes to TransferError, and the Finally block still shows the tab
            ' control again whenever a unit was given.
            Try

                ' Hidden while the cached state is reset, so half-loaded values are not drawn.
                MainTabControl.Visible = False

                Me.lblUnitName.Text = "Unit loading..."

                'hide extra ports lables
                Me.XpTestS.Visible = False
                Me.XpTestR.Visible = False
                Me.XpTestQ.Visible = False
                Me.XpTestP.Visible = False

                'Hide extra slots/VTs
                Me.jvtDataTable.valrevexGrpIndex = 0

                'Cleanup array, to reload from device
                Dim sloti As Integer
                ' Seven slots, indexed 0 to 6; VTSlotRadioButtons, SlotAlertsArray and
                ' VtAlertsArray must each hold at least seven entries.
                For sloti = 0 To 6
                    VTSlotRadioButtons(sloti).Checked = False
                    SlotAlertsArray(sloti).SetGroupIndex(0)
                    VtAlertsArray(sloti).SetGroupIndex(0)
                Next

                If Not m_AssignedSlots Is Nothing Then
                    ' Array.Clear sets boolean entries to False and numeric entries to 0, so the
                    ' cached state reads as unassigned until the device alerts arrive.
                    Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
                End If
                If Not m_SfpPresent Is Nothing Then
                    Array.Clear(m_SfpPresent, 0, m_SfpPresent.Length)
                End If

                Dim porti As Integer
                ' Four ports. m_PortFormat is indexed directly with no null check, unlike the
                ' arrays cleared around it.
                For porti = 0 To 3
                    m_PortFormat(porti) = XpMode.Off
                Next

                If Not m_AssignedPorts Is Nothing Then
                    Array.Clear(m_AssignedPorts, 0, m_AssignedPorts.Length)
                End If
                If Not m_AssignedVts Is Nothing Then
                    Array.Clear(m_AssignedVts, 0, m_AssignedVts.Length)
                End If

                'If MainTab is visible, load datatable if not done already
                If MainTabControl.SelectedIndex = 2 Then
                    Me.SelectedCollectionIndex = 2  '1.2.3 changed from (+3) to (2)
                End If

                ' For Nothing, the previous version and option are kept and the timing and
                ' evolution views are not updated.
                If Not value Is Nothing Then
                    'This is the only place to get the unit's flash version
                    m_FlashVersion = value.Version()
                    m_UnitOption = value.Option()
                    UpdateTimingModeDp(False)
                    UpdateEvolutionModeView()
                End If

                '1.1.4 Updated handling of Sdh
                MyBase.Unit = value

                ' The base unit has already been set to Nothing at this point, and the Finally
                ' block hides the tab control.
                If value Is Nothing Then
                    'Make sure, groupbox are disabled before physical connectivity established
                    Exit Property
                End If

                'Enable channel text fields depending on physical connectivity
                Me.m_IsLocal = value.IsLocal()
                ' A local unit always counts as connected. A remote unit counts as connected when
                ' PathElements returns an object; if that call throws, connected stays False,
                ' because it was initialised from m_IsLocal.
                Dim connected As Boolean = Me.m_IsLocal
                If Not Me.m_IsLocal Then
                    Try
                        connected = Not value.PathElements() Is Nothing
                    Catch
                    End Try
                End If
                Dim checkBox As valrevexCheckBox
                ' Every slot checkbox gets the same flag; text is disabled when the unit is not
                ' connected.
                For Each checkBox In Me.SlotCheckboxesArray
                    checkBox.valrevexDisableText = Not connected
                Next

                '1.2.0 - sdh parameters
                '1.5, Evolution E1 Support
                If Me.m_UnitOption = Me.m_E1Option Then
                    ShowSdh(True)
                    Me.FormCRelay.IsSdh = True
                Else
                    ' Reads through Me.Unit, which is why the base assignment above has to come
                    ' first.
                    Dim Sdh As Boolean = Me.Unit.Sdh()
                    If Sdh Then
                        ShowSdh()
                    Else
                        ShowSonet()
                    End If
                    'update update channel tables to use TUs instead of VTs
                    Dim ch As valrevexChTblCdax
                    For Each ch In Me.DS0Channels
                        ch.IsSdh = Sdh
                    Next
                    Me.FormCRelay.IsSdh = Sdh
                End If

                ' Runs the tab handler with empty arguments, so the current tab loads from the
                ' freshly cleared state for the new unit.
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)

            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                Me.MainTabControl.Visible = (Not value Is Nothing)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The base class fills the arrays first; SortConfig then reorders them. Both arrays are passed
    ''' ByRef so that SortConfig's rewrite reaches the caller.
    ''' </summary>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            Me.SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as Configure: the arrays the base builds for the undo are reordered by the
    ''' same rules before they are sent.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            Me.SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' IndicesArray holds one row per pending datapoint in four columns, where column 1 is compared
    ''' with group indices and column 2 with datapoint indices. ValuesArray holds the matching value
    ''' for each row. Nothing happens when either array is Nothing.
    ''' </summary>
    Private Sub SortConfig(ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Try
            Dim upperIdx As Integer
            'singularACK
            If Not IndicesArray Is Nothing AndAlso Not ValuesArray Is Nothing Then
                upperIdx = IndicesArray.GetUpperBound(0)
                '1.3 - SAK, Dir R/W to ReadOnly changes, Slot, Vt, Port cross-connect 'Reset' hack and SimpleClear
                Dim clearIdx As Integer = Me.Unit.DatapointIndexByName(0, "ClearXConnect")
                Dim idx As Integer
                For idx = IndicesArray.GetLowerBound(0) To upperIdx
                    ' Matches on the datapoint column only. The first row whose value text is
                    ' "Reset" is swapped into the lowest row, so the clear is sent before the
                    ' other writes.
                    If CType(IndicesArray.GetValue(idx, 2), Integer) = clearIdx Then
                        If ValuesArray.GetValue(idx).ToString() = "Reset" Then
                            SwapValues(idx, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                            Exit For
                        End If
                    End If
                Next
                'sort to make timing change at the end
                If Not AnySlotChecked() Then
                    Dim TimingModeDpId As Integer = Me.Unit.DatapointIndexByName(0, "TimingModeInt") '1.4 MainToTieChanges
                    upperIdx = IndicesArray.GetUpperBound(0) 'cache upper index
                    Dim dp As Integer
                    For dp = IndicesArray.GetLowerBound(0) To upperIdx - 1
                        If CType(IndicesArray.GetValue(dp, 2), Integer) = TimingModeDpId Then
                            SwapValues(dp, upperIdx, IndicesArray, ValuesArray)
                            Exit For
                        End If
                    Next
                End If


                'assign original (and singularAcks) to priorityList
                Dim priorityList As New List(Of DatapointConfig)
                ' Copies every row, in its current order, into DatapointConfig objects; every
                ' later step reorders this list rather than the arrays.
                Dim gcIdx As Integer
                For gcIdx = IndicesArray.GetLowerBound(0) To upperIdx
                    priorityList.Add(New DatapointConfig(IndicesArray, ValuesArray, gcIdx))
                Next

                '1.5 Evolution E1 CrossConnectClear, here deviceList holds MBPs
                If Me.UsingNewE1Firmware Then
                    Dim cc As Integer = Me.Unit.GroupIndexByName("CrossConnect")
                    Dim baseGrp As Integer = Me.Unit.GroupIndexByName("Base")
                    Dim pdh As Integer = Me.Unit.DatapointIndexByName(baseGrp, "PDHMode_v2_NoTIF")
                    Dim timingMaster As Integer = Me.Unit.DatapointIndexByName(baseGrp, "TimingMode_v2_NoTIF_Master")
                    Dim dpIndex As Func(Of DatapointConfig, Integer) = Function(c) CInt(c.indices(2))

                    'OrderByIndices, to retain configurations order within SortConfig
                    Dim start As List(Of DatapointConfig) = (From c In priorityList Where c.indices(1) <> cc AndAlso _
                                Not (c.indices(1) = baseGrp AndAlso (dpIndex(c) = pdh OrElse dpIndex(c) = timingMaster))).ToList()
                    Dim pdhList As List(Of DatapointConfig) = (From c In priorityList Where c.indices(1) = baseGrp AndAlso dpIndex(c) = pdh).ToList()
                    Dim timingList As List(Of DatapointConfig) = (From c In priorityList Where c.indices(1) = baseGrp AndAlso dpIndex(c) = timingMaster).ToList()
                    Dim crossConnectList As List(Of DatapointConfig) = (From c In priorityList Where c.indices(1) = cc).ToList()
                    ' Takes column 2 from the PDH, timing and cross-connect entries, in that
                    ' order, and keeps each distinct value once. Each value becomes the first
                    ' argument of the Start, Backup and Stop entries below.
                    Dim compiledMBP As List(Of ULong) = (From c In pdhList.Concat(timingList.Concat(crossConnectList)) Select CULng(c.indices(2))).Distinct().ToList()
                    '-----
                    Dim deviceList As List(Of ULong) = compiledMBP

                    'reset priorityList, start with cc Start
                    priorityList = start
                    For Each l As ULong In compiledMBP
                        priorityList.Add(New DatapointConfig(l, cc, Me.Unit.DatapointIndexByName(cc, "ConfigInd"), 0, "Start"))
                    Next
                    priorityList.AddRange(crossConnectList)
                    'backup MBP   '1.5 revision
                    For Each l As ULong In deviceList
                        priorityList.Add(New DatapointConfig(l, cc, Me.Unit.DatapointIndexByName(cc, "MultiByteProgram"), 0, "Backup"))
                    Next
                    'Pdh and TimingMode Master
                    priorityList.AddRange(pdhList)
                    priorityList.AddRange(timingList)
                    'program MBP  '1.5 revision
                    For Each l As ULong In compiledMBP
                        priorityList.Add(New DatapointConfig(l, cc, Me.Unit.DatapointIndexByName(cc, "ConfigInd"), 0, "Stop"))
                    Next
                End If
                'Discard original, and recreate from valid IndexStates
                'Re-create according to priorities
                Dim commPathBase As Integer = Me.Unit.GroupIndexByName("Base")
                Dim sleepDp As Integer = Me.Unit.DatapointIndexByName(commPathBase, "OpModeSleep")
                Dim awakeDp As Integer = Me.Unit.DatapointIndexByName(commPathBase, "OpModeAwake")
                ' Matched on the datapoint index alone, whatever the entry's group.
                Dim isOpMode As Func(Of DatapointConfig, Boolean) = Function(c) c.indices(2) = awakeDp OrElse c.indices(2) = sleepDp
                Dim firstPass As List(Of DatapointConfig) = priorityList.Where(isOpMode).ToList()
                'Move all OpModeAwake/Sleep dp's to the end of queue
                Dim secondPass As List(Of DatapointConfig) = (From c In priorityList Where Not isOpMode(c)).ToList()
                '1.1.5.5
                priorityList = secondPass.Concat(firstPass).ToList()
                ' Writes the reordered list back into the two arrays the caller passed in.
                DatapointConfig.FillArrays(priorityList, IndicesArray, ValuesArray)

            End If
        Catch ex As Exception
            ' Swaps made before an exception stay in the arrays.
            Me.TransferError(ex, Me.Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Exchanges rows i and j in all four index columns and in the value array. When i equals j the
    ''' arrays are left unchanged.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Dim tmpIdx As Object
        tmpIdx = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(tmpIdx, i, 0)
        tmpIdx = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(tmpIdx, i, 1)
        tmpIdx = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(tmpIdx, i, 2)
        tmpIdx = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(tmpIdx, i, 3)

        tmpIdx = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(tmpIdx, i)
    End Sub

    '1.1.2.3 Show warning if rack, shelf or slot is edited. Proceed with configuration.
    '1.2.0 #302, #295
    Protected Overrides Sub ConfigureValidate(ByRef Cancel As Boolean, ByRef UpdatePhysLocation As Boolean)
        ' VB's And evaluates both sides. A rack edit counts only for a remote unit, while a shelf
        ' or slot edit always counts. For a local unit where only the rack changed, the method
        ' exits without asking and leaves Cancel and UpdatePhysLocation as they were.
        Try
            If Me.UnitIsLocal = False And Me.Rack.IsEdited Then
            ElseIf Me.Shelf.IsEdited Then
            Else
                If Me.Slot.IsEdited Then
                Else
                    Exit Try
                End If
            End If
            Dim config As String = "You are attempting to change Rack, Shelf, and/or Slot configuration. "
            config += "This will cause the unit view to reload at the end of configuration and Undo function will not be " + _
                      "available for all previous configurations for this unit in this session. "
            config += "You will not be able to Undo last changes. Proceed?"
            ' Choosing OK sets UpdatePhysLocation and leaves Cancel unchanged; choosing Cancel
            ' sets Cancel and clears UpdatePhysLocation.
            If MsgBox(config, MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "Configure Rack, Shelf, Slot") = MsgBoxResult.Ok Then
                UpdatePhysLocation = True
            Else
                Cancel = True
                UpdatePhysLocation = False
            End If
        Catch ex As Exception
            ' On error the configuration continues without a location update.
            Cancel = False
            UpdatePhysLocation = False
        End Try
    End Sub

    ''' <summary>
    ''' Index is the zero-based slot, 0 to 6. The flag is always cached. Tabs 2 to 6 do nothing
    ''' here, because they read the cached array again when they are selected.
    ''' </summary>
    Public Sub OnSlotAssignedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            m_AssignedSlots(Index) = CType(Value, Boolean)

            'Optimize alert processing depending on what page has been selected
            Select Case MainTabControl.SelectedIndex
                Case 1  'Cross-Connect
                    Dim Xconnect As valrevexCrossConnect
                    ' Only columns that currently have a drop port are told about the slot.
                    For Each Xconnect In xConnectCols
                        If Not Xconnect.Port Is Nothing Then Xconnect.SlotAssigned(m_AssignedSlots(Index), Index)
                    Next

                Case 7  'Jvt Data, This updates the Checkboxes and radiobuttons clicked or unclicked 
                    ' whether the VT or slot are in conflict or not for vts assigned to one slot multiple times
                    RefreshJvtDataSlots()
                    UpdateVTSlotsView(Index)

                    '1.2.0 - #269, #271
                Case 2  'DS0 Channels
                Case 3  'T1
                Case 4  'SFP's
                Case 5  'TIE
                Case 6  'Monitor

                Case Else   'Configure
                    Exit Try  'Nothing needs to be done!
            End Select    'Selected MainTabControl index

        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

    Public Sub OnVtChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try    'This routine should execute only when a VT value changes in the datatable
            ' CType to Short throws when the value does not convert; TransferError then reports
            ' it, and the cached entry keeps its previous value.
            Me.m_AssignedVts(Index) = CType(Value, Short)

            'Optimize alert processing depending on what page has been selected
            Select Case MainTabControl.SelectedIndex
                Case 1  'Cross-Connect
                    Dim Xconnect As valrevexCrossConnect
                    For Each Xconnect In Me.xConnectCols
                        ' The port's slots are numbered from 1 while the cache is numbered from 0,
                        ' so Index 0 updates Slot(1).
                        If Not Xconnect.Port Is Nothing Then Xconnect.Port.Slot(Index + 1).SlotVt = m_AssignedVts(Index)
                    Next
                    Exit Select

                    '1.2.0 - #269, #271
                Case 2  'DS0 Channels
                Case 3  'T1
                Case 4  'SFP's
                Case 5  'TIE
                Case 6  'Monitor

                Case 7      '1.4; Refresh dataview per VT    'This updates the VT control whenever value changes
                    UpdateVTSlotsView(Index)    'This code updates the vcijvtdata control, once values have changed

                Case Else   'Configure
                    Exit Select  'Nothing needs to be done!
            End Select    'Selected MainTabControl index


        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".OnVtChangedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Also called by the Unit setter with empty arguments. It does nothing while no unit is set.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim currentTabPage As System.Windows.Forms.TabPage
        Dim thepageindex As Integer
        Try
            If Me.Unit Is Nothing Then Exit Try

            thepageindex = Me.MainTabControl.SelectedIndex

            Me.Cursor = Cursors.WaitCursor

            'Add code to efficiently load data into controls as tabs are selected for the first time.
            currentTabPage = MainTabControl.TabPages.Item(thepageindex)
            ' The page stays hidden, and the wait cursor stays on, until its controls are filled.
            ' DoEvents lets the hide draw before the slow work starts.
            currentTabPage.Visible = False
            Application.DoEvents()

            '1.1.4 - call Derived method first
            Me.SelectedCollectionIndex = thepageindex

            Select Case thepageindex
                Case 7  'jvtdata, timing changed to 7
                    '#308
                    RefreshJvtDataSlots()
                    For s As Integer = 0 To 6
                        UpdateVTSlotsView(s)
                    Next

                Case 1  'xconnect tab is selected (cross-connect tap)
                    'update module settings and local arrays 1st
                    Dim Port As DropPort = Nothing
                    Dim Slot As PortSlot = Nothing
                    Dim p As Integer
                    ' Each cross-connect column gets the cached paddleboard type, and then for
                    ' slots 1 to 7 its port's VT and slot flag from cache entries 0 to 6. Slots
                    ' the port does not have are skipped.
                    For Each xC As valrevexCrossConnect In Me.xConnectCols
                        xC.PaddleboardType = Me.m_PaddleboardType
                        Port = xC.Port
                        If Not Port Is Nothing Then
                            For p = 1 To 7
                                Slot = Port.Slot(CShort(p))
                                If Slot Is Nothing Then
                                Else
                                    Port.Slot((CShort(p))).SlotVt = Me.m_AssignedVts(p - 1)
                                    xC.SlotAssigned(Me.m_AssignedSlots(p - 1), p - 1)
                                End If
                            Next
                        End If
                    Next
                    '1.5.0; Redefined to handle Evolution E1 /Pdh options
                    Me.UpdateUnitModeForCrossConnect()  'Datapoint handler for cross-connect

                Case 3  'digital tab is selected (T1)
                    ' Loads the PRBS test array before the four T1 ports, 0 to 3, are refreshed.
                    LoadPrbsTestArray()
                    Dim upti As Integer
                    For upti = 0 To 3
                        UpdateT1Ports(upti)
                    Next

                Case 2  'DS0 channels selected
                    RefreshDS0RadioButtons()            'update selected slot/Vt or Ch

                Case 5  'tie selected
                    TieGroupBoxShowHide()

                Case 0  'configure tab is selected
                    'update slots1 to 7 CB's
                    Dim sloti As valrevexCheckBox
                    ' Passes False here, while SlotAssigned_CheckedChanged passes True for user
                    ' clicks.
                    For Each sloti In SlotCheckboxesArray
                        UpdateSlots(sloti, False)
                    Next

                Case 4  'SFP tab selected
                    ' Both SFPs, 0 and 1, get their controls shown or hidden and their
                    ' received-level colour updated.
                    ShowHideSfpControls(0)
                    ShowHideSfpControls(1)
                    UpdateOpticLevelReceivedBackColor(0)
                    UpdateOpticLevelReceivedBackColor(1)

                Case 6  'monitor tab selected
                    ShowHideFormCControls()
            End Select       'selected tap index changed
            currentTabPage.Visible = True
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
            ' currentTabPage can still be Nothing if the error came before it was assigned.
            If Not currentTabPage Is Nothing Then currentTabPage.Visible = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Public Sub PaddleboardTypeAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Dim pdl As valrevexCrossConnect.PaddleBoardTypes
        Dim partnum As Integer
        Dim xConnect As valrevexCrossConnect
        Try
            ' ValueTag turns the alert value into a part number; 80, 91 and 95 map to paddleboard
            ' types, and any other number maps to None.
            partnum = sender.ValueTag(Value)
            pdl = valrevexCrossConnect.PaddleBoardTypes.None

            Select Case partnum
                Case 80
                    pdl = valrevexCrossConnect.PaddleBoardTypes._80
                Case 91
                    pdl = valrevexCrossConnect.PaddleBoardTypes._91
                Case 95
                    '1.5 Evolution E1 override
                    pdl = valrevexCrossConnect.PaddleBoardTypes._95
                Case Else
                    pdl = valrevexCrossConnect.PaddleBoardTypes.None
            End Select

            ' Applies the type when it has changed, and also whenever the current type is None, so
            ' a None value is pushed out again. Example: a change from _91 to part 95 stores _95
            ' and refreshes the current tab.
            If Not Me.m_PaddleboardType = pdl OrElse _
                Me.m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None Then
                Me.m_PaddleboardType = pdl
                ' Only the visible tab is refreshed now; the cross-connect, T1, SFP and monitor
                ' tabs get the new type when they are next selected.
                Select Case Me.MainTabControl.SelectedIndex
                    Case 1  'Cross-Connect
                        For Each xConnect In Me.xConnectCols
                            xConnect.PaddleboardType = Me.m_PaddleboardType
                        Next
                    Case 3  'T1
                        Dim upti As Integer
                        For upti = 0 To 3
                            Me.UpdateT1Ports(upti)
                        Next
                    Case 4  'SFP's
                        ShowHideSfpControls(0)
                        ShowHideSfpControls(1)
                    Case 6
                        ShowHideFormCControls()
                End Select
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".PaddleboardTypeAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Leaves lblNoTie and grbTie unchanged, so they keep whatever the last ShowSdh call set.
    ''' </summary>
    Private Sub ShowSonet()
        '1.2.0 - sdh parameters
        Me.CurrentVtOrTuLabel = "VT#"
        Me.grbSlotInfo.Text = "JIFport Info"
        Me.lblSlotVt.Text = "VT#"
        Me.TabJvtData.Text = "Show VT"
        Me.TabChannels.Text = "DS0 Channels"
        Me.grbSlotSelect.Text = "VT"
        Me.grbSlotFrameData.Text = "VT Superframe"
        Me.TabT1.Text = "T1"
        Me.lblT1Status.Text = "T1 Status"
        Me.lblLBO.Text = "LBO"
        Me.lblV5.Text = "V5 = Start of VT Payload"
    End Sub

    ''' <summary>
    ''' With changeForE1Option, the labels read E1 and the tie group box is both hidden and
    ''' disabled. Otherwise it is hidden but enabled, with TU labels.
    ''' </summary>
    Private Sub ShowSdh(Optional ByVal changeForE1Option As Boolean = False)
        '1.2.0 - sdh parameters
        Me.CurrentVtOrTuLabel = "TU#"
        Me.grbSlotInfo.Text = "TIFport Info"
        Me.lblSlotVt.Text = "TU#"
        Me.TabJvtData.Text = "Show TU-11"
        Me.TabChannels.Text = "64 kb/s Channels"
        '1.5.0; Some of these could be TU-12 for E1, when user have dropped the last Slot /Port assignment
        If changeForE1Option Then
            Me.TabT1.Text = " E1"
            Me.grbSlotFrameData.Text = "TU-11 Multiframe"
            Me.lblT1Status.Text = "E1 Status"
            Me.lblLBO.Text = "CAS"
            Me.grbSlotSelect.Text = "TU-11"
            Me.lblV5.Text = "V5 = Start of VC-11"
            Me.lblNoTie.Text = "This tab is not applicable to TN1U/e systems"
            Me.grbTie.Visible = False
            Me.grbTie.Enabled = False
        Else
            Me.grbSlotFrameData.Text = "TU Multiframe"
            Me.grbSlotSelect.Text = "TU"
            Me.TabT1.Text = " T1"
            Me.lblT1Status.Text = "T1 Status"
            Me.lblLBO.Text = "LBO"
            Me.lblV5.Text = "V5 = Start of VT Payload"
            Me.lblNoTie.Text = "There are no Tie connectons"
            Me.grbTie.Visible = False
            Me.grbTie.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Exactly one of the Awake and Sleep controls is visible at a time, and the hidden one has its
    ''' text disabled.
    ''' </summary>
    Public Sub OnOpModeChangedAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim ActiveState As Boolean = CType(Value, Boolean)

            Me.OpModeAwake.Visible = ActiveState
            Me.OpModeAwake.valrevexDisableText = (Not ActiveState)

            Me.OpModeSleep.Visible = (Not ActiveState)
            Me.OpModeSleep.valrevexDisableText = ActiveState

        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnOpModeChangedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all seven slot checkboxes; the sender is cast to valrevexCheckBox before
    ''' UpdateSlots runs.
    ''' </summary>
    Private Sub SlotAssigned_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlotAssigned1.CheckedChanged, SlotAssigned2.CheckedChanged, SlotAssigned3.CheckedChanged, SlotAssigned4.CheckedChanged, SlotAssigned5.CheckedChanged, SlotAssigned6.CheckedChanged, SlotAssigned7.CheckedChanged
        Dim sloti As valrevexCheckBox
        Try
            sloti = CType(sender, valrevexCheckBox)
            UpdateSlots(sloti, True)
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".SlotAssigned_CheckedChanged")
        End Try
    End Sub

    Private Sub ReassignCommPathElement(ByVal cb As valrevexCheckBox) Handles SlotAssigned1.OnCbValueChanged, SlotAssigned2.OnCbValueChanged, SlotAssigned3.OnCbValueChanged, SlotAssigned4.OnCbValueChanged, SlotAssigned5.OnCbValueChanged, SlotAssigned6.OnCbValueChanged, SlotAssigned7.OnCbValueChanged
        'In the event that any slot is checked then Workstation user removes 
        ' this slot's comm path then NO OBJECT NULL will be sent to device
        '   - device [will not reprogram/ will not trigger datapoint or open a cc datapointupdate]
        Try
            ' For a local unit, unchecking the last slot needs confirmation: OK checks
            ' ClearXConnect, and Cancel reverts this checkbox's edit. Every other change clears
            ' ClearXConnect.
            Dim childControl As DatapointCustomControl = cb
            '1.1.5 - if local or redundant connection; Last slot condition - Confirmation dialog.
            If Me.m_IsLocal Then
                If Not AnySlotChecked() AndAlso childControl.IsEdited Then 'user clicked last button
                    Dim config As String = "Are you sure you want to unassign the last assigned slot? "
                    config += "All cross-connect assignments will be cleared and drop port will be disabled. "
                    config += "You will not be able to undo cleared cross-connections. Proceed?"
                    If MsgBox(config, MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "Clear Last Slot") = MsgBoxResult.Ok Then
                        ClearXConnect.Checked = True
                    Else
                        childControl.Cancel()
                        ClearXConnect.Checked = False
                    End If
                Else
                    ClearXConnect.Checked = False
                End If
            Else
                'Not m_IsLocal; ClearPathElement(User) code which flickers indirect /CA ports
                ClearPathElement(childControl, System.Array.IndexOf(Me.SlotCheckboxesArray, cb))
            End If
            '1.4 #239 Always update config tab
            UpdateTimingAndPDH(True, True)
        Catch ex As Exception
            Me.TransferError(ex, Me.Name & ".ReassignCommPathElement")
        End Try
    End Sub

End Class
