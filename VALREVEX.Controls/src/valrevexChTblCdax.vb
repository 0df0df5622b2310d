' Shows a per-channel table for one port of a unit: each channel's unit type, status, output,
' priority and force-offline state. The user edits priority and force through right-click menus.
' The host first calls Init with the unit object, which resolves datapoint indices by name using
' the port's letter suffix, and then pushes group snapshots through RefreshFromArray; these
' refreshes are ignored while an edit is pending. Edits land in the PriorityNow and ForceNow
' arrays and are compared against PriorityVal and ForceVal, which hold the last values read or
' confirmed. Configure turns the differences into index and value arrays for the write and pushes
' the old values onto paired undo stacks, and ConfigureDone, Cancel and Undo then settle or
' discard that pending state.
Imports VALREVEX.Defs
Imports VALREVEX.Service.Enums
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Dto
Imports VALREVEX.Service.Extensions

''' <summary>
''' The host reaches most members through the DatapointCustomControl interface, because they are
''' private explicit implementations; PortIndex, valrevexGrpIndex, IsSdh and UnitMode are the public
''' settings.
''' </summary>
<System.CLSCompliant(False)> _
Public Class valrevexChTblCdax
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Wires the context-menu items by position, so the item order InitializeComponent builds in
    ''' cmPriority and cmForce must match these indices. Priority items 0 to 3 set one channel,
    ''' items 5 and 6 set every channel, and item 4 gets no handler.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        '-- binding events to the menu items
        AddHandler cmPriority.MenuItems(0).Click, New System.EventHandler(AddressOf LeftPri_Click)
        AddHandler cmPriority.MenuItems(1).Click, New System.EventHandler(AddressOf RightPri_Click)
        AddHandler cmPriority.MenuItems(2).Click, New System.EventHandler(AddressOf PTMLeftPri_Click)
        AddHandler cmPriority.MenuItems(3).Click, New System.EventHandler(AddressOf PTMRightPri_Click)

        ' The all-channel handlers also set m_BulkPriority, so Configure can send a single bulk
        ' value instead of one entry per channel.
        AddHandler cmPriority.MenuItems(5).Click, New System.EventHandler(AddressOf LeftAll_Click)
        AddHandler cmPriority.MenuItems(6).Click, New System.EventHandler(AddressOf RightAll_Click)

        ' Force item 0 writes "Forced" into the clicked channel and item 1 writes "-".
        AddHandler cmForce.MenuItems(0).Click, New System.EventHandler(AddressOf ForceOn_Click)
        AddHandler cmForce.MenuItems(1).Click, New System.EventHandler(AddressOf ForceOff_Click)
    End Sub

    ''' <summary>
    ''' Port combination decoded from the JvtMode value by GetPortFormat. It decides the row count,
    ''' which message ShowSlaveMsg shows, and whether the output, priority and force columns are
    ''' refreshed. Off means no slot is assigned, and any code not listed becomes Other.
    ''' </summary>
    Private Enum XpMode
        T1E1
        BulkTie
        BulkDrop
        ShareTie
        ShareDrop
        Optic
        Other
        Off
    End Enum

#End Region

    '-- private members used for displaying   
    Private m_grpIndex As Integer = 15   ' The unit's configuration subscription group
    ''' <summary>
    ''' Indexes the per-port JvtMode and JvtOnline arrays in the group data, picks the datapoint
    ''' name suffix in Init, and is the array index used for the bulk priority write.
    ''' </summary>
    Private m_PortIndex As Integer       ' The index of the Jvt Port to which the control belongs
    ''' <summary>
    ''' False until a RefreshFromArray pass completes. While False, Init shows the loading message
    ''' and setting PortIndex skips Reset; Reset and a failed refresh set it back to False.
    ''' </summary>
    Private m_Initialized As Boolean = False
    ''' <summary>
    ''' Found in Init from the InitDpName of the priority datapoint. Configure writes m_BulkPriority
    ''' to it at array index m_PortIndex instead of writing per-channel priorities.
    ''' </summary>
    Private m_dpBulkIndex As Integer   ' The index of the bulk priority datapoint
    ''' <summary>
    ''' Kept so GetOnlineColor can ask the ChanOutput datapoint for the status of a shown output
    ''' text.
    ''' </summary>
    Private m_dpOnline As IDatapoint = Nothing ' the jvt channel unit dpOnline datapoint
    ''' <summary>
    ''' These are zero-based datapoint positions within the group, resolved by name in Init. They
    ''' index GroupData in RefreshFromArray and go into Configure's index arrays as they are, while
    ''' DatapointAndArrayIndices reports them plus one.
    ''' </summary>
    Private dpChanTypeIndex As Integer
    Private dpChanStatusIndex As Integer
    Private dpChanDroppedIndex As Integer
    Private dpPriorityIndex As Integer
    Private dpForceIndex As Integer
    Private dpOnlineIndex As Integer
    Private dpClrChanTblIndex As Integer
    Private dpJvtModeIndex As Integer
    Private dpJvtOnlineIndex As Integer
    Private dpJvtSideIndex As Integer
    ''' <summary>
    ''' Starts as Off so that the first refresh with any other mode counts as a change and sizes the
    ''' columns.
    ''' </summary>
    Private m_PortMode As XpMode = XpMode.Off  ' holds the current Jvt port combination
    Private m_JvtOnline As Boolean = False   ' holds the current Jvt online status
    ''' <summary>
    ''' Read from element 0 of JvtSideLeft. SetValue updates the grid only while this is True, and
    ''' for force only while the port is also online.
    ''' </summary>
    Private m_JvtSideLeft As Boolean = True   ' holds the JvtSideLeft status
    ''' <summary>
    ''' Pending per-channel values, held as the strings shown in the grid. The 30 entries cover the
    ''' largest row count GetCurrentNumberOfRows can return.
    ''' </summary>
    Private PriorityNow(29) As String
    ''' <summary>
    ''' Values last read from the unit or confirmed by a successful write. A row is pending when its
    ''' Now entry differs from its Val entry.
    ''' </summary>
    Private PriorityVal(29) As String
    Private ForceNow(29) As String
    Private ForceVal(29) As String
    ''' <summary>
    ''' Gates Configure and GetConfigureCount. While it is True, RefreshFromArray leaves the table
    ''' untouched, so a server refresh cannot overwrite pending edits.
    ''' </summary>
    Private m_IsEdited As Boolean  ' set true when the edit flag is raised
    ''' <summary>
    ''' Mirrors cmdClrTbls.Checked. When True, Configure adds one write of True to ClrChanTables at
    ''' array index 0.
    ''' </summary>
    Private ClearChTable As Boolean = False
    ''' <summary>
    ''' Zero means no bulk write. A non-zero code from GetBulkPriorityValue makes Configure send one
    ''' bulk priority entry instead of per-channel priority entries, and any single-channel priority
    ''' change sets it back to zero.
    ''' </summary>
    Private m_BulkPriority As Integer = 0
    '-- private members used for undo functionality
    Private UndoIndicesCollection As New Collection
    ''' <summary>
    ''' Paired stacks with one entry per Configure call: a values array and a two-column index
    ''' array. A VB Collection is one-based, so Item(Count) is the newest entry; every push and pop
    ''' touches both stacks so they stay in step.
    ''' </summary>
    Private UndoValuesCollection As New Collection
    '-- private members used for reporting slave unit
    Private m_MsgUnassignedSlot As String = "No JIFport slot is assigned to this JVT"
    ''' <summary>
    ''' These texts are what the menus write into PriorityNow and also the keys GetBulkPriorityValue
    ''' matches. Changing one changes both the stored value and the bulk code lookup.
    ''' </summary>
    Private m_MsgLeftPri As String = "Left"
    Private m_MsgRightPri As String = "Right"
    Private m_MsgLeftPTMPri As String = "Left PTM"
    Private m_MsgRightPTMPri As String = "Right PTM"
    ''' <summary>
    ''' Only E1 changes behavior: with a T1E1 or Optic port it raises the row count to 30. It also
    ''' picks between the two T1E1 messages in RefreshFromArray.
    ''' </summary>
    Private m_PdhMode As UnitPdhMode = UnitPdhMode.Sonet ' indicate current JVT mode: T1/E1
    Private m_IsSdh As Boolean = False

    ' raised when a datapoint value is edited
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ' help text for the selected cell
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

#Region " Interface Members to CONTROL - general functions/properties implementation"
    '=====================================================================================================================================
    ' Implementations of valrevexCustomControl.PortIndex     ' CONTROL FUNCTIONS/PROPERTIES
    <System.ComponentModel.Description("The subscription group index for this datapoint")> _
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Category("_VistaNET")> Public Property PortIndex() As Integer
        Get
            Return m_PortIndex
        End Get
        Set(ByVal Val As Integer)
            m_PortIndex = Val
            ' Changing the port after the first refresh clears all cached values and the display
            ' through Reset, because every resolved index and cached value belongs to the old
            ' port. Init must run again to resolve the new port's datapoints.
            If m_Initialized Then
                Reset()
            End If
        End Set
    End Property

    'Implementations of valrevexCustomControl.valrevexGrpIndex
    ' CONTROL FUNCTIONS/PROPERTIES
    <System.ComponentModel.Description("The subscription group index for this datapoint")> _
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Category("_VistaNET")> Public Property valrevexGrpIndex() As Integer
        Get
            Return m_grpIndex
        End Get
        Set(ByVal Val As Integer)
            ' Stored one-based, and Init subtracts one before every lookup, so the default of 15
            ' selects zero-based group 14.
            m_grpIndex = Val
        End Set
    End Property

    'Implementations of valrevexCustomControl.GetValueArray and
    '                   valrevexCustomControl.GetIndicesArray
    ' GROUP FIELD FUNCTIONS
    Public Sub GetValueArray(ByRef Values As System.Array)
        ' This control has no flat group value array, so both getters hand back Nothing.
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    ''' <summary>
    ''' Only Init reads this, to choose the unassigned-slot message, so it must be set before Init
    ''' for the SDH wording to appear.
    ''' </summary>
    Public Property IsSdh() As Boolean
        Get
            Return m_IsSdh
        End Get
        Set(ByVal value As Boolean)
            m_IsSdh = value
        End Set
    End Property

#Region "IDatapointCustomControl interface"

    'Implementations of valrevexCustomControl.OnError
    ' error notification via OnError event handler 
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ' Implementations of valrevexCustomControl.ControlType
    Private ReadOnly Property IDatapointCustomControl_ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.ChTblCdax
        End Get
    End Property

    ' Implementations of DatapointCustomControl.GroupIndex
    ' Data group index
    Private ReadOnly Property IDatapointCustomControl_GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return m_grpIndex
        End Get
    End Property

    ' Implementations of DatapointCustomControl.IsEdited
    ' datapoint value edit indicator
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ' Implementations of DatapointCustomControl.ConfigureCount
    ' instantiate configuration undo to be used
    Private Function IDatapointCustomControl_ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ' BothSides is not used. The count comes from GetConfigureCount, which may also set
        ' m_BulkPriority as a side effect.
        Return CShort(GetConfigureCount())
    End Function

    ' Implementations of DatapointCustomControl.UndoCount
    ' Current number of changes that can undo
    Private ReadOnly Property IDatapointCustomControl_UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            ' Reports the length of the newest undo values array, that is, how many datapoint
            ' cells the next Undo would restore, not how many undo steps are stacked.
            If UndoValuesCollection.Count = 0 Then
                Return 0
            Else
                Return CShort(CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array).Length)
            End If
        End Get
    End Property

    ' Implementations of DatapointCustomControl.DatapointAndArrayIndices
    ' Properties for tie and drop functions
    Private ReadOnly Property IDatapointCustomControl_DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim AndArrayIndices As System.Array = Nothing
            Dim ArrayItemCount As Integer
            Dim ItemValue As Integer
            Dim ChCount As Integer
            Dim ch As Integer
            Try

                ' !! THIS IS TO CHECK APPLICABLE DATAPOINT INDICES
                '   YOU MAY CHANGE ACCORDINGLY !!
                '=============================================================
                ArrayItemCount = PriorityVal.Length + ForceVal.Length
                ' The array has room for 30 force rows plus 30 priority rows, but only the first
                ' two times the row count are filled; rows past that keep the Int32 default.
                ' Column 0 holds the datapoint index plus one and column 1 the channel. With 24
                ' rows, rows 0–23 pair force with channels 0–23 and rows 24–47 pair priority with
                ' the same channels.
                AndArrayIndices = Array.CreateInstance(Type.GetType("System.Int32"), ArrayItemCount, 2)
                ChCount = GetCurrentNumberOfRows()
                For ch = 0 To ChCount - 1
                    ' The plus one matches SetValue, which subtracts one from the DatapointIndex
                    ' it receives before comparing it with dpForceIndex and dpPriorityIndex.
                    ItemValue = dpForceIndex + 1
                    AndArrayIndices.SetValue(ItemValue, ch, 0)
                    AndArrayIndices.SetValue(ch, ch, 1)
                    ItemValue = dpPriorityIndex + 1
                    AndArrayIndices.SetValue(ItemValue, ChCount + ch, 0)
                    AndArrayIndices.SetValue(ch, ChCount + ch, 1)
                Next
                '=============================================================
                Return AndArrayIndices

            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property

    ' Implementation of DatapointCustomControl.ValueTag
    ' Function to covert a value to be used for setting a datapoint value
    '   Provide facility to substitute value in table (eg. X to 0)
    Public Function ValueTag(ByVal Val As Object) As Byte
        ' Returns 0 for any value; no substitution is done.
        Return 0
    End Function

    ' Implementations of DatapointCustomControl.Access
    Private ReadOnly Property IDatapointCustomControl_Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadWrite
        End Get
    End Property

    ' Implementations of DatapointCustomControl.Init
    ' Object to link control with system and Array to initialize the spreadsheet.
    Private Sub IDatapointCustomControl_Init(ByVal Obj As Object, ByVal data As System.Array) Implements valrevexCustomControl.Init
        Dim pUnit As IUnit
        Dim pGroupIndex As Integer
        Dim pDp As IDatapoint

        Dim channelIndex As Char

        ' Obj must be an IUnit, and a Nothing unit returns before anything is resolved. Any
        ' exception disables the whole control and is passed on through PassError, so the control
        ' stays unusable until Reset sets Enabled back to True.
        Try
            pUnit = Obj
            If pUnit Is Nothing Then Exit Sub
            If Not m_Initialized Then
                ShowSlaveMsg(True, "Channel Unit Information is loading...", False, 350)
            End If
            ' The name suffix is one letter that counts down from Chr(83) as m_PortIndex rises.
            ' Each port therefore resolves its own ChanDropped, ChanType, ChanStatus, ChanForce,
            ' ChanOutput and ChanPriority datapoints.
            channelIndex = Chr(83 - m_PortIndex)

            pGroupIndex = m_grpIndex - 1    ' pGroupIndex is zero based
            dpJvtModeIndex = pUnit.DatapointIndexByName(pGroupIndex, "JvtMode")
            dpJvtOnlineIndex = pUnit.DatapointIndexByName(pGroupIndex, "JvtOnline")
            dpJvtSideIndex = pUnit.DatapointIndexByName(pGroupIndex, "JvtSideLeft")
            dpChanDroppedIndex = pUnit.DatapointIndexByName(pGroupIndex, "ChanDropped" & channelIndex)
            dpChanTypeIndex = pUnit.DatapointIndexByName(pGroupIndex, "ChanType" & channelIndex)
            dpChanStatusIndex = pUnit.DatapointIndexByName(pGroupIndex, "ChanStatus" & channelIndex)
            dpForceIndex = pUnit.DatapointIndexByName(pGroupIndex, "ChanForce" & channelIndex)
            dpOnlineIndex = pUnit.DatapointIndexByName(pGroupIndex, "ChanOutput" & channelIndex)
            m_dpOnline = pUnit.Datapoint(m_grpIndex - 1, dpOnlineIndex)
            dpClrChanTblIndex = pUnit.DatapointIndexByName(pGroupIndex, "ClrChanTables")

            pDp = Nothing
            dpPriorityIndex = pUnit.DatapointIndexByName(pGroupIndex, "ChanPriority" & channelIndex)
            ' The bulk index is taken from the priority datapoint's InitDpName, so it is set only
            ' when that datapoint exists; otherwise m_dpBulkIndex keeps its earlier value.
            pDp = pUnit.Datapoint(pGroupIndex, dpPriorityIndex)
            If pDp IsNot Nothing Then
                m_dpBulkIndex = pUnit.DatapointIndexByName(pGroupIndex, pDp.InitDpName)
                pDp = Nothing
            End If

            If IsSdh Then
                m_MsgUnassignedSlot = "No TIFport slot is assigned to this CBUS"
            Else
                m_MsgUnassignedSlot = "No JIFport slot is assigned to this JVT"
            End If
            ' The initial snapshot goes through the same gate as later refreshes, so it has no
            ' effect while the control is disabled or already edited.
            If data IsNot Nothing Then RefreshFromArray(data)
            '-- the following is to ensure control GUI appearance and config property settings
            m_IsEdited = False
            cmdClrTbls.Checked = False
        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    ' Implementations of DatapointCustomControl.RefreshFromArray
    ' Refresh data on a per subscription basis
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' Refreshes only when the control is enabled, no edit is pending and data is present.
            ' A pending edit therefore freezes the table until ConfigureDone, Cancel or Undo
            ' clears m_IsEdited.
            If Me.Enabled And Not m_IsEdited AndAlso GroupData IsNot Nothing Then
                Dim ch As Integer = 0
                ' JvtMode, JvtOnline and JvtSideLeft are arrays inside the group data. The first
                ' two are indexed by port; the side flag is read from element 0 only.
                Dim jvtModes As System.Array = GroupData.GetValue(dpJvtModeIndex)
                Dim jvtMode As Integer = jvtModes.GetValue(m_PortIndex)
                Dim newPortMode = GetPortFormat(jvtMode)
                ' The row count is recomputed only here, when the port mode changes, using the
                ' m_PdhMode current at that moment; all four visible columns are sized together.
                If newPortMode <> m_PortMode Then
                    m_PortMode = newPortMode
                    ch = GetCurrentNumberOfRows()
                    ColumnChNums.NumberOfRows = ch
                    PriorityColumn.NumberOfRows = ch
                    ForceColumn.NumberOfRows = ch
                    OutputColumn.NumberOfRows = ch
                End If
                ' An unassigned port shows the message with every column hidden and skips the
                ' rest. The value arrays and m_Initialized are left as they were.
                If m_PortMode = XpMode.Off Then
                    ShowSlaveMsg(True, m_MsgUnassignedSlot, False)
                    Exit Sub
                End If

                ' is the Jvt port online ?
                Dim jvtOnline As System.Array = GroupData.GetValue(dpJvtOnlineIndex)
                m_JvtOnline = jvtOnline.GetValue(m_PortIndex)
                Dim jvtSide As System.Array = GroupData.GetValue(dpJvtSideIndex)
                m_JvtSideLeft = jvtSide.GetValue(0)

                ' This chain picks what to show. Optic, T1E1 and ShareTie hide the unit details
                ' but keep the editable columns, and BulkTie hides everything. An offline port
                ' points to the companion unit, and otherwise the full table shows; in those last
                ' two cases the editable columns appear only for ShareDrop or ShareTie.
                If m_PortMode = XpMode.Optic Then
                    ShowSlaveMsg(True, String.Format("No information on channel units available in {0} mode", XpMode.Optic.ToString), True)
                ElseIf (m_PortMode = XpMode.T1E1) Then
                    ' In Sonet mode the text says PDH; otherwise it names the UnitMode value, such
                    ' as E1.
                    If m_PdhMode = UnitPdhMode.Sonet Then
                        ShowSlaveMsg(True, String.Format("No information on channel units available in PDH mode", New Object() {}), True)
                    Else
                        ShowSlaveMsg(True, String.Format("No information on channel units available in {0} mode", Me.UnitMode.ToString), True)
                    End If
                ElseIf (m_PortMode = XpMode.ShareTie) Then
                    ShowSlaveMsg(True, "No information on channel units available in TIE modes", True)
                ElseIf (m_PortMode = XpMode.BulkTie) Then
                    ShowSlaveMsg(True, "No information on channel units available in TIE modes", False)
                ElseIf m_JvtOnline = False Then
                    ShowSlaveMsg(True, "See companion unit for channel information",
                                 m_PortMode = XpMode.ShareDrop Or m_PortMode = XpMode.ShareTie)
                Else
                    ShowSlaveMsg(False, "", m_PortMode = XpMode.ShareDrop Or m_PortMode = XpMode.ShareTie)
                End If


                '-- validate channel type and staus -------------------
                Dim newVal As System.Array
                ' Unit type and status are filled only when the port is online and the message
                ' label is hidden, which is the full-table case of the chain above.
                If m_JvtOnline And Not lblSlave.Visible Then
                    Dim isDropped As System.Array = GroupData.GetValue(dpChanDroppedIndex)
                    Dim chansType As System.Array = GroupData.GetValue(dpChanTypeIndex)
                    Dim chansStatus As System.Array = GroupData.GetValue(dpChanStatusIndex)
                    Dim chanUnitName As String = ""
                    Dim dropped As Boolean = False
                    ' This loop always covers 24 channels, whatever row count the current mode
                    ' gives.
                    For ch = 0 To 23

                        '-- This has been implemented prior to JiF revision #32
                        dropped = System.Convert.ToBoolean(isDropped.GetValue(ch))
                        chanUnitName = chansType.GetValue(ch).ToString
                        ' A dropped channel shows its type as it is. A channel that is not dropped
                        ' but reports a type longer than one character gets a trailing asterisk,
                        ' which the help text explains. Anything else becomes a blank in both
                        ' columns.
                        If dropped Then
                            UnitTypeColumn.Item(ch + 1) = chanUnitName
                            StatusColumn.Item(ch + 1) = chansStatus.GetValue(ch).ToString
                        ElseIf chanUnitName.Length > 1 Then
                            UnitTypeColumn.Item(ch + 1) = chanUnitName & "*"
                            StatusColumn.Item(ch + 1) = chansStatus.GetValue(ch).ToString
                        Else
                            UnitTypeColumn.Item(ch + 1) = " "
                            StatusColumn.Item(ch + 1) = " "
                        End If
                        StatusColumn.RowColor(ch + 1) = GetStatusColor(StatusColumn.Item(ch + 1))
                    Next
                    ' for CDR in quad spans, display the 1st channel if the companion device has been dropped

                    For ch = 1 To 6
                        If UnitTypeColumn.Item(ch).Contains("CDR") Then
                            dropped = System.Convert.ToBoolean(isDropped.GetValue(ch + 5))
                            If dropped Then
                                UnitTypeColumn.Item(ch + 6) = "CDR"
                            Else
                                UnitTypeColumn.Item(ch + 6) = "CDR*"
                            End If
                            dropped = System.Convert.ToBoolean(isDropped.GetValue(ch + 11))
                            If dropped Then
                                UnitTypeColumn.Item(ch + 12) = "CDR"
                            Else
                                UnitTypeColumn.Item(ch + 12) = "CDR*"
                            End If
                            dropped = System.Convert.ToBoolean(isDropped.GetValue(ch + 17))
                            If dropped Then
                                UnitTypeColumn.Item(ch + 18) = "CDR"
                            Else
                                UnitTypeColumn.Item(ch + 18) = "CDR*"
                            End If

                            StatusColumn.Item(ch + 6) = StatusColumn.Item(ch)
                            StatusColumn.Item(ch + 12) = StatusColumn.Item(ch)
                            StatusColumn.Item(ch + 18) = StatusColumn.Item(ch)
                            StatusColumn.RowColor(ch + 6) = StatusColumn.RowColor(ch)
                            StatusColumn.RowColor(ch + 12) = StatusColumn.RowColor(ch)
                            StatusColumn.RowColor(ch + 18) = StatusColumn.RowColor(ch)
                        End If
                    Next

                End If

                '-- refresh group datapoints --------------------------
                newVal = GroupData.GetValue(dpPriorityIndex)
                Dim newForce As System.Array = GroupData.GetValue(dpForceIndex)

                ' Each Val and Now pair is set to the same value, so after a refresh nothing
                ' counts as pending. This runs even when the message label hides the columns.
                ch = GetCurrentNumberOfRows()
                For k As Integer = 0 To ch - 1
                    PriorityVal(k) = newVal.GetValue(k).ToString()    ' keep original values
                    PriorityNow(k) = PriorityVal(k)
                    ForceNow(k) = newForce.GetValue(k).ToString()
                    ForceVal(k) = ForceNow(k)
                Next

                ' Output values and the priority and force grid text are refreshed only in these
                ' modes. In bulk and other modes the arrays are updated, but the columns keep
                ' their previous contents.
                If m_PortMode = XpMode.ShareDrop OrElse m_PortMode = XpMode.ShareTie OrElse m_PortMode = XpMode.T1E1 OrElse m_PortMode = XpMode.Optic Then
                    Dim newOutput As System.Array = GroupData.GetValue(dpOnlineIndex)
                    ' retrieve and set online data refresh from the array
                    For k As Integer = 0 To ch - 1
                        OutputColumn.Item(k + 1) = newOutput.GetValue(k).ToString()
                        OutputColumn.RowColor(k + 1) = GetOnlineColor(OutputColumn.Item(k + 1))
                    Next

                    UpdatePriorityColumnDisplay()
                    UpdateForceColumnDisplay()
                End If

                ' Reached only after a full pass outside Off mode; an exception clears it again.
                m_Initialized = True
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
            m_Initialized = False
        End Try
    End Sub

    ' Eliminate functional duplication to the main class
    Private Function GetPortFormat(ByVal newVal As Integer) As XpMode
        ' Codes 0–5 and 7 map to named modes, and 6 or any other number maps to Other. Other
        ' reaches the online and offline branches in RefreshFromArray and never shows the editable
        ' columns. For example, JvtMode 3 gives ShareTie.
        Try
            Select Case newVal
                Case 0
                    Return XpMode.BulkDrop
                Case 1
                    Return XpMode.BulkTie
                Case 2
                    Return XpMode.ShareDrop
                Case 3
                    Return XpMode.ShareTie
                Case 4
                    Return XpMode.T1E1
                Case 5
                    Return XpMode.Optic
                Case 7
                    Return XpMode.Off
                Case Else
                    Return XpMode.Other
            End Select
        Catch ex As Exception
            Return XpMode.Off
        End Try
    End Function

    ' Implementations of DatapointCustomControl.Cancel
    ' Cancel configure functionality
    Private Sub IDatapointCustomControl_Cancel() Implements DatapointCustomControl.Cancel
        Dim i As Integer
        Dim ch As Integer
        Try
            ' Restores each row's pending value from its stored value and puts it back into the
            ' grid, then clears the edit marks and the bulk choice. If the box was checked,
            ' unchecking it runs cmdClrTbls_CheckedChanged, which copies the state into
            ' ClearChTable; because m_IsEdited is already False there, it skips the recheck.
            If m_IsEdited Then
                ch = GetCurrentNumberOfRows()
                For i = 0 To ch - 1
                    PriorityNow(i) = PriorityVal(i)
                    PriorityColumn.Item(i + 1) = PriorityNow(i)
                    ForceNow(i) = ForceVal(i)
                    ForceColumn.Item(i + 1) = ForceNow(i)
                Next
                PriorityColumn.CancelEdited()
                ForceColumn.CancelEdited()
                m_BulkPriority = 0
                m_IsEdited = False
                cmdClrTbls.Checked = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Cancel")
        End Try
    End Sub

    ' Implementations of DatapointCustomControl.Configure
    ' generates ConfigValues() and Indices() used to configure a unit with
    '   Write() in the subscription class  
    Private Sub IDatapointCustomControl_Configure(ByVal BothSides As Boolean, _
           ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) _
           Implements DatapointCustomControl.Configure
        ' Both outputs start as Nothing, and that is what the caller gets when nothing is edited.
        ConfigValues = Nothing
        ConfigIndices = Nothing
        ' shouldn't configure datapoints unless IsEdited is set
        If Not m_IsEdited Then Exit Sub

        Try
            '-- get the total count ----------------------------------
            Dim ConfigCount As Integer = GetConfigureCount()
            ' The undo count always counts per-channel changes, even when the write itself uses
            ' the bulk entry, so Undo restores each channel individually.
            Dim sCount As Integer = GetUndoCount()

            ' instantiate arrays to be used for configure undo
            ConfigIndices = Array.CreateInstance(Type.GetType("System.Int32"), ConfigCount, 2)
            ConfigValues = Array.CreateInstance(Type.GetType("System.Object"), ConfigCount)

            Dim sIndices As Array
            Dim sValues As Array

            sIndices = Array.CreateInstance(Type.GetType("System.Int32"), sCount, 2)
            sValues = Array.CreateInstance(Type.GetType("System.Object"), sCount)

            Dim i As Integer = 0
            Dim ch As Integer = 0
            Dim tempNow As String
            Dim tempVal As String
            Dim k As Integer

            ch = GetCurrentNumberOfRows()

            '-- file configure values arrays -----------------------------
            For k = 0 To ch - 1
                tempNow = ForceNow(k)
                tempVal = ForceVal(k)

                If tempNow <> tempVal Then
                    ConfigIndices.SetValue(dpForceIndex, i, 0)
                    ConfigIndices.SetValue(k, i, 1)
                    ConfigValues.SetValue(ForceNow(k), i)
                    i = i + 1
                End If
            Next

            ' The bulk entry addresses the port rather than a channel, writing the numeric code at
            ' array index m_PortIndex.
            If m_BulkPriority > 0 Then
                ConfigIndices.SetValue(m_dpBulkIndex, i, 0)
                ConfigIndices.SetValue(m_PortIndex, i, 1)
                ConfigValues.SetValue(m_BulkPriority, i)
                i = i + 1
            Else
                For k = 0 To ch - 1
                    tempNow = PriorityNow(k)
                    tempVal = PriorityVal(k)

                    If tempNow <> tempVal Then
                        ConfigIndices.SetValue(dpPriorityIndex, i, 0)
                        ConfigIndices.SetValue(k, i, 1)
                        ConfigValues.SetValue(PriorityNow(k), i)
                        i = i + 1
                    End If
                Next
            End If
            '-----------------------
            If ClearChTable Then
                ' ClrChanTables is written as True at array index 0, after all channel entries.
                ConfigIndices.SetValue(dpClrChanTblIndex, i, 0)
                ConfigIndices.SetValue(0, i, 1)
                ConfigValues.SetValue(True, i)
                i = i + 1
            End If

            '-- prepare undo values and indices arrays -------------------------
            i = 0
            For k = 0 To ch - 1
                tempNow = ForceNow(k)
                tempVal = ForceVal(k)

                If tempNow <> tempVal Then
                    sIndices.SetValue(dpForceIndex, i, 0)
                    sIndices.SetValue(k, i, 1)
                    sValues.SetValue(ForceVal(k), i)
                    i = i + 1
                End If
                tempNow = PriorityNow(k)
                tempVal = PriorityVal(k)

                If tempNow <> tempVal Then
                    sIndices.SetValue(dpPriorityIndex, i, 0)
                    sIndices.SetValue(k, i, 1)
                    sValues.SetValue(PriorityVal(k), i)
                    i = i + 1
                End If
            Next
            '-- add to undo collections -----------------------------------------
            UndoValuesCollection.Add(sValues)
            UndoIndicesCollection.Add(sIndices)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    '   Called by IDatapointCustomControl_Configure
    Private Function GetConfigureCount() As Integer
        Dim i As Integer
        Dim temp As String
        Dim tempPrio, tempNow As String
        Dim changeFromNow As Integer
        Dim sameAsNow As Integer
        Dim ch As Integer
        Try
            ' the datapoint values aren't edited 
            If Not m_IsEdited Then
                Return 0
            End If

            i = 0
            '' be advised !! control's property may not mean a number of rows. 
            '' The value is not reliable to use. We have to assign the value first.

            ch = GetCurrentNumberOfRows()
            ' Counts one entry for each force row whose pending value differs from its stored
            ' value.
            For k As Integer = 0 To ch - 1
                temp = ForceNow(k)
                tempNow = ForceVal(k)

                If temp <> tempNow Then
                    i = i + 1
                End If
            Next

            If m_BulkPriority > 0 Then
                '-- bypass priority dp count with bulk priority
                i = i + 1
            Else
                ' sameAsNow counts rows whose pending priority differs from row 0, and
                ' changeFromNow counts rows that differ from their stored value. If at least one
                ' row changed and no row differs from row 0, the count collapses to one bulk entry
                ' and m_BulkPriority is set here. Example: rows 0–23 all Left with 3 of them
                ' changed gives 1; if row 5 were Right instead, the count stays at the number of
                ' changed rows.
                changeFromNow = 0
                sameAsNow = 0
                tempPrio = PriorityNow(0)
                For k As Integer = 0 To ch - 1
                    If tempPrio <> PriorityNow(k) Then
                        sameAsNow = sameAsNow + 1
                    End If
                    tempNow = PriorityNow(k)
                    temp = PriorityVal(k)

                    If tempNow <> temp Then
                        changeFromNow = changeFromNow + 1
                    End If
                Next
                If changeFromNow > 0 AndAlso sameAsNow = 0 Then
                    changeFromNow = 1
                    m_BulkPriority = GetBulkPriorityValue(PriorityNow(0))
                End If
                i = i + changeFromNow
                '------------------------------------------------
            End If
            If ClearChTable Then
                i = i + 1
            End If

            Return i
        Catch
            Return 0
        End Try
    End Function

    '   Called by IDatapointCustomControl_Configure
    Private Function GetUndoCount() As Integer
        Dim i As Integer
        Dim temp As String
        Dim tempNow As String
        Dim ch As Integer
        Try
            ' the datapoint values aren't edited 
            If Not m_IsEdited Then
                Return 0
            End If

            i = 0
            ch = GetCurrentNumberOfRows()
            ' Counts force and priority differences per row with no bulk collapsing, matching the
            ' undo fill loop in Configure one for one.
            For k As Integer = 0 To ch - 1
                temp = ForceNow(k)
                tempNow = ForceVal(k)

                If temp <> tempNow Then
                    i = i + 1
                End If
                temp = PriorityNow(k)
                tempNow = PriorityVal(k)

                If temp <> tempNow Then
                    i = i + 1
                End If
            Next

            Return i
        Catch
            Return 0
        End Try
    End Function

    ' Implementations of DatapointCustomControl.ConfigureDone
    ' Cleanup after configure sent to server
    Private Sub IDatapointCustomControl_ConfigureDone(ByVal Result As ConfigureResult) _
        Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited Then
                ' On success, only the rows the columns mark as edited move their pending value
                ' into the stored value, and then all edit state is cleared. The undo entry
                ' Configure pushed stays on the stacks for a later Undo.
                If Result = ConfigureResult.success Then
                    Dim ch As Integer = GetCurrentNumberOfRows()

                    For i As Integer = 0 To ch - 1
                        If PriorityColumn.RowEdited(i + 1) Then
                            PriorityVal(i) = PriorityNow(i)
                        End If
                        If ForceColumn.RowEdited(i + 1) Then
                            ForceVal(i) = ForceNow(i)
                        End If
                    Next

                    ForceColumn.CancelEdited()
                    PriorityColumn.CancelEdited()
                    m_BulkPriority = 0
                    m_IsEdited = False
                    cmdClrTbls.Checked = False
                    ClearChTable = False
                ElseIf Result = ConfigureResult.Failed Then
                    '-- Remove the last object in the collection
                    '   this has been added in IDatapointCustomControl_Configure subroutine
                    If UndoValuesCollection.Count > 0 Then
                        ' Drops the undo values and indices sets that Configure stored for this write.
                        UndoValuesCollection.Remove(UndoValuesCollection.Count)
                    End If
                    ' The indices stack is popped separately so that both stacks stay in step. The
                    ' pending edits and m_IsEdited remain set, so the user can configure again.
                    If UndoIndicesCollection.Count > 0 Then
                        UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                    End If
                Else    ' ConfigureResult.Cancelled

                End If
            End If

        Catch
        End Try
    End Sub

    ' Implementations of DatapointCustomControl.Undo
    ' Undo for 1 configure
    Private Sub IDatapointCustomControl_Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) _
        Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
        Try
            ' Check if the UndoValuesCollection has an item
            If UndoValuesCollection.Count > 0 Then
                ' Pops the newest values and indices pair and hands it back for the caller to
                ' write. The stored value arrays are not changed here; a later RefreshFromArray,
                ' unblocked now that m_IsEdited is False, reloads both arrays.
                Values = UndoValuesCollection.Item(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)

                ArrayIndices = UndoIndicesCollection.Item(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)

                ForceColumn.CancelEdited()
                PriorityColumn.CancelEdited()
                m_BulkPriority = 0
                m_IsEdited = False
                cmdClrTbls.Checked = False
                ClearChTable = False
            End If
        Catch
        End Try
    End Sub

    ' Implementations of DatapointCustomControl.SerValue
    ' set internal variables for configure function and performs 
    ' data validation/verification before sent Values to data table.
    Private Sub IDatapointCustomControl_SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Dim strVal As String
        Dim pbulkVal As String
        Try
            ' To add any minor data validation
            ' to add slightest changes made by user
            Select Case DatapointIndex - 1
                Case dpForceIndex
                    strVal = Value.ToString
                    '--- Checking for dp's changed value ----------------------------------------
                    If ForceNow(ArrayIndex) <> strVal Then
                        ' minor validation for channel force values
                        If Not strVal.StartsWith(" ") Then
                            ForceNow(ArrayIndex) = strVal
                            ' This is where you check that you need to update the display.
                            If ForceNow(ArrayIndex) <> ForceVal(ArrayIndex) Then
                                ' The pending value and the edit flag are set even when the grid
                                ' is left unchanged, which happens when the port is offline or not
                                ' on the left side.
                                If m_JvtOnline And m_JvtSideLeft Then
                                    ForceColumn.RowEdited(ArrayIndex + 1) = True
                                    ForceColumn.Item(ArrayIndex + 1) = strVal
                                End If
                                m_IsEdited = True
                                RaiseEvent OnValueChange()
                            End If
                        End If
                    End If

                Case dpPriorityIndex
                    pbulkVal = Value.ToString
                    '--- Checking for dp's changed value ----------------------------------------
                    If PriorityNow(ArrayIndex) <> pbulkVal Then
                        ' minor validation for channel priority values
                        If pbulkVal <> " " Then
                            If pbulkVal <> "-" Then
                                PriorityNow(ArrayIndex) = pbulkVal
                                '-- refresh bulk priority selection back to default
                                m_BulkPriority = 0

                                ' This is where you check that you need to update the display.
                                If PriorityNow(ArrayIndex) <> PriorityVal(ArrayIndex) Then
                                    ' The grid shows the change only on the left side, but the
                                    ' pending value still counts for Configure.
                                    If m_JvtSideLeft Then
                                        PriorityColumn.RowEdited(ArrayIndex + 1) = True
                                        PriorityColumn.Item(ArrayIndex + 1) = pbulkVal
                                    End If

                                    m_IsEdited = True
                                    RaiseEvent OnValueChange()
                                End If
                            End If
                        End If
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ' Implementations of DatapointCustomControl.Reset
    ' trap error and ensure that control is reset to a state with "No Units"
    Private Sub Reset()
        Dim i As Integer
        Dim ch As Integer
        Try
            ' reset
            ch = GetCurrentNumberOfRows()
            ' Clears the cached values using the row count of the mode being left, before
            ' m_PortMode changes. It then returns every column and label to the startup layout,
            ' with unit type and status visible and the editable columns hidden.
            For i = 0 To ch - 1
                ForceNow(i) = ""
                ForceVal(i) = ""
                PriorityNow(i) = ""
                PriorityVal(i) = ""
            Next
            '-- reset the mode, which by default to be default mode
            m_PortMode = XpMode.Off
            m_PdhMode = UnitPdhMode.Sonet

            m_JvtOnline = False
            lblSlave.Visible = False
            UnitTypeColumn.Reset()
            StatusColumn.Reset()
            lblName.Visible = False
            UnitTypeColumn.Visible = True
            lblStatus.Visible = False
            StatusColumn.Visible = True
            UnitTypeColumn.Enabled = True
            StatusColumn.Enabled = True
            OutputColumn.Reset()
            PriorityColumn.Reset()
            ForceColumn.Reset()
            lblOp.Visible = False
            OutputColumn.Visible = False
            lblPriority.Visible = False
            PriorityColumn.Visible = False
            lblForce.Visible = False
            ForceColumn.Visible = False

            m_BulkPriority = 0
            m_IsEdited = False
            cmdClrTbls.Checked = False
            cmdClrTbls.Visible = True
            cmdClrTbls.Enabled = True
            ClearChTable = False
            ' Restores the non-SDH message; Init chooses again from IsSdh.
            m_MsgUnassignedSlot = "No JIFport slot is assigned to this JVT"
            Me.Enabled = True
        Catch
        Finally
            ' Always cleared, even on an exception. The next Init then shows the loading message,
            ' and PortIndex changes skip Reset until a refresh succeeds.
            m_Initialized = False
        End Try
    End Sub

    ' Implementations of DatapointCustomControl.ResetData
    ' reset the data without change visual appearance
    Private Sub IDatapointCustomControl_ResetData()
        Dim i As Integer
        Dim ch As Integer
        Try
            ' reset
            ch = GetCurrentNumberOfRows()
            ' Only the stored values are cleared; pending values, m_IsEdited and the layout are
            ' kept. Any pending value that is not empty now differs from its stored value.
            For i = 0 To ch - 1
                ' DPU to reset only priority and force values
                ForceVal(i) = ""
                PriorityVal(i) = ""
            Next
            UnitTypeColumn.Reset()
            StatusColumn.Reset()
            OutputColumn.Reset()
            PriorityColumn.Reset()
            ForceColumn.Reset()

            m_BulkPriority = 0
        Catch
        End Try
    End Sub

    Private Sub ShowSlaveMsg(ByVal showLabel As Boolean, ByVal msg As String, ByVal showCols As Boolean,
                             Optional ByVal lblWidth As Integer = 150)
        ' showLabel swaps the message label against the unit type, status and clear-table
        ' controls. showCols alone decides the output, priority and force columns, so a message
        ' can appear together with the editable columns. The label height follows ColumnChNums so
        ' that it covers the table.
        Try
            lblSlave.Width = lblWidth
            lblSlave.Height = ColumnChNums.Height
            lblSlave.Text = msg
            lblSlave.Visible = showLabel

            lblName.Visible = Not showLabel
            UnitTypeColumn.Visible = Not showLabel
            UnitTypeColumn.Enabled = Not showLabel
            lblStatus.Visible = Not showLabel
            StatusColumn.Visible = Not showLabel
            StatusColumn.Enabled = Not showLabel
            cmdClrTbls.Visible = Not showLabel
            cmdClrTbls.Enabled = Not showLabel

            lblOp.Visible = showCols
            OutputColumn.Visible = showCols
            OutputColumn.Enabled = showCols
            lblPriority.Visible = showCols
            PriorityColumn.Visible = showCols
            PriorityColumn.Enabled = showCols
            lblForce.Visible = showCols
            ForceColumn.Visible = showCols
            ForceColumn.Enabled = showCols
        Catch
        End Try
    End Sub

    ' Called by IDatapointCustomControl_RefreshFromArray
    Private Function GetStatusColor(ByVal status As String) As GridBase.CustomColors
        Try
            ' Maps status text to a row color; "-", blank and unknown texts keep the plain column
            ' color.
            Select Case status
                Case "-"
                    Return GridBase.CustomColors.Column
                Case "Dead"
                    Return GridBase.CustomColors.Red
                Case "Alarm"
                    Return GridBase.CustomColors.Red
                Case "Alert"
                    Return GridBase.CustomColors.Orange
                Case "Test"
                    Return GridBase.CustomColors.Blue
                Case "OK"
                    Return GridBase.CustomColors.Green
                Case Else
                    Return GridBase.CustomColors.Column
            End Select
        Catch
            Return GridBase.CustomColors.Column
        End Try
    End Function

    ' Called by IDatapointCustomControl_RefreshFromArray
    Private Function GetOnlineColor(ByVal rowText As String) As GridBase.CustomColors
        Try
            ' Colors a row by the status the ChanOutput datapoint reports for the shown text:
            ' cornsilk for a discrepancy, orange for standby and the plain column color otherwise.
            ' With no datapoint resolved, it returns the plain color.
            If m_dpOnline Is Nothing Then Return GridBase.CustomColors.Column
            Dim valueStatus As DatapointValueStatus = 0
            '-- assess the priority type from rowText. m_dpOnline will return a value in the following ranges. 
            'Online(0x08) || Input(0x20) || Primary(0x40) || Secondary(0x80);
            If rowText IsNot Nothing AndAlso rowText <> "" Then
                valueStatus = m_dpOnline.ValueStatus(rowText)
            End If

            Select Case valueStatus
                Case DatapointValueStatus.Descrepancy
                    Return GridBase.CustomColors.Cornsilk
                Case DatapointValueStatus.Standby
                    Return GridBase.CustomColors.Orange
                Case Else
                    Return GridBase.CustomColors.Column
            End Select

        Catch
            Return GridBase.CustomColors.Column
        End Try
    End Function

    ' Called by IDatapointCustomControl_RefreshFromArray
    Private Sub UpdateForceColumnDisplay()
        Try
            ' Grid rows are one-based and the arrays zero-based, so row k shows entry k - 1. A row
            ' whose value starts with a space becomes read-only, which also keeps
            ' ForceColumn_MouseUp from opening the menu.
            Dim ch As Integer = GetCurrentNumberOfRows()

            For k As Integer = 1 To ch
                ForceColumn.Item(k) = ForceNow(k - 1)
                If ForceNow(k - 1).StartsWith(" ") Then
                    ForceColumn.RowReadOnly(k) = True
                Else
                    ForceColumn.RowReadOnly(k) = False
                End If
            Next
        Catch
        End Try
    End Sub

    ' Called by IDatapointCustomControl_RefreshFromArray
    Private Sub UpdatePriorityColumnDisplay()
        Try
            ' A blank or "-" makes the row read-only, matching the values SetValue ignores, and
            ' stops PriorityColumn_MouseUp from opening the menu.
            Dim ch As Integer = GetCurrentNumberOfRows()

            For k As Integer = 1 To ch
                PriorityColumn.Item(k) = PriorityNow(k - 1)

                Select Case PriorityNow(k - 1)

                    Case " ", "-"
                        PriorityColumn.RowReadOnly(k) = True

                    Case Else
                        PriorityColumn.RowReadOnly(k) = False
                End Select
            Next
        Catch
        End Try
    End Sub

    ' Called by IDatapointCustomControl_Configure
    Private Function GetBulkPriorityValue(ByVal strPriority As String) As Integer
        ' Left = 5, Right = 4, LPtm = 7, RPtm = 6
        Select Case strPriority
            ' Matches against the same message texts the menus store, so any other text, such as
            ' "-", returns 0, which Configure treats as no bulk write.
            Case m_MsgLeftPri
                Return 5
            Case m_MsgRightPri
                Return 4
            Case m_MsgLeftPTMPri
                Return 7
            Case m_MsgRightPTMPri
                Return 6
            Case Else
                Return 0
        End Select
    End Function

#End Region

#End Region

    Public Property UnitMode As UnitPdhMode
        Get
            ' Only stored here. GetCurrentNumberOfRows reads it on every call, while the column
            ' sizes follow only at the next port mode change in RefreshFromArray.
            Return m_PdhMode
        End Get
        Set(ByVal Val As UnitPdhMode)
            If m_PdhMode <> Val Then
                m_PdhMode = Val
            End If
        End Set
    End Property

    ' Get the number of channel rows for the current mode
    Private Function GetCurrentNumberOfRows() As Integer
        ' Gives 30 rows only for an E1 unit on a T1E1 or Optic port and 24 for every other
        ' combination. Every per-row loop uses this value, and the value arrays hold 30 entries to
        ' cover the larger case.
        Dim rows As Integer = 24
        If m_PdhMode = UnitPdhMode.E1 Then
            If m_PortMode = XpMode.T1E1 OrElse m_PortMode = XpMode.Optic Then
                rows = 30
            Else
                rows = 24
            End If
        Else
            rows = 24
        End If
        Return rows
    End Function

    Private Sub cmdClrTbls_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClrTbls.CheckedChanged
        Try
            ' ClearChTable is updated first because checkForChanConfig returns True while it is
            ' set. Checking the box always marks the control edited, while unchecking it rechecks
            ' the arrays, so the flag stays set only if a priority or force change is still
            ' pending.
            ClearChTable = cmdClrTbls.Checked
            If cmdClrTbls.Checked Then
                cmdClrTbls.BackColor = Color.Wheat
                m_IsEdited = True
                RaiseEvent OnValueChange()
            Else
                cmdClrTbls.BackColor = SystemColors.Control
                If m_IsEdited Then
                    m_IsEdited = checkForChanConfig()
                End If
            End If
        Catch
        End Try
    End Sub

    Private Function checkForChanConfig() As Boolean
        Dim ch As Integer
        ' Reports a pending change when the clear-table request is set or any row's pending
        ' priority or force differs from its stored value. On an exception it returns the current
        ' flag unchanged.
        Try
            If ClearChTable Then
                Return True
            End If

            '-- check the priority settings
            ch = GetCurrentNumberOfRows()
            For i As Integer = 0 To ch - 1
                If PriorityNow(i) <> PriorityVal(i) Then
                    Return True
                End If
                If ForceNow(i) <> ForceVal(i) Then
                    Return True
                End If
            Next
            ' When no row differs, no change is pending.
            Return False
        Catch
            Return m_IsEdited
        End Try
    End Function

    '----- The following section handles the priority in each channel
    Private Sub PriorityColumn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PriorityColumn.MouseUp
        Dim selsChn As Integer
        If e.Button = MouseButtons.Right Then
            ' ClickedRow is a one-based grid row. The menu texts name that row, and the click
            ' handlers read ClickedRow again to find it.
            selsChn = PriorityColumn.ClickedRow
            ' read-only channel doesn't not invok pop-up menu to activate. 
            If PriorityColumn.RowReadOnly(selsChn) Then Exit Sub

            cmPriority.MenuItems(0).Text = "Set Ch" & selsChn & " priority to Left"
            cmPriority.MenuItems(1).Text = "Set Ch" & selsChn & " priority to Right"
            cmPriority.MenuItems(2).Text = "Set Ch" & selsChn & " priority to Left PTM"
            cmPriority.MenuItems(3).Text = "Set Ch" & selsChn & " priority to Right PTM"
            cmPriority.Show(PriorityColumn, New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub ForceColumn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ForceColumn.MouseUp
        Dim selsChn As Integer
        If e.Button = MouseButtons.Right Then
            ' Same flow as the priority menu: read-only rows get no menu, and the texts name the
            ' one-based row.
            selsChn = ForceColumn.ClickedRow
            ' read-only channel doesn't not invok pop-up menu to activate. 
            If ForceColumn.RowReadOnly(selsChn) Then Exit Sub

            cmForce.MenuItems(0).Text = "Enable Force Offline for Ch" & selsChn
            cmForce.MenuItems(1).Text = "Disable Force Offline for Ch" & selsChn
            cmForce.Show(ForceColumn, New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub LeftPri_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            ' ClickedRow minus one gives the array index. RowEdited follows the comparison, so
            ' picking the stored value again clears the row's mark, but this handler only sets
            ' m_IsEdited and never clears it.
            Dim selsChn As Integer = PriorityColumn.ClickedRow - 1
            PriorityNow(selsChn) = m_MsgLeftPri
            PriorityColumn.Item(selsChn + 1) = m_MsgLeftPri

            PriorityColumn.RowEdited(selsChn + 1) = (PriorityNow(selsChn) <> PriorityVal(selsChn))
            If PriorityColumn.RowEdited(selsChn + 1) Then
                '-- refresh bulk priority selection back to default
                m_BulkPriority = 0
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".LeftPriClick")
        End Try
    End Sub

    Private Sub RightPri_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            ' Same flow as LeftPri_Click, using the Right text.
            Dim selsChn As Integer = PriorityColumn.ClickedRow - 1
            PriorityNow(selsChn) = m_MsgRightPri
            PriorityColumn.Item(selsChn + 1) = m_MsgRightPri
            PriorityColumn.RowEdited(selsChn + 1) = (PriorityNow(selsChn) <> PriorityVal(selsChn))
            If PriorityColumn.RowEdited(selsChn + 1) Then
                '-- refresh bulk priority selection back to default
                m_BulkPriority = 0
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RightPriClick")
        End Try
    End Sub

    Private Sub PTMLeftPri_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            ' Same flow as LeftPri_Click, using the Left PTM text.
            Dim selsChn As Integer = PriorityColumn.ClickedRow - 1
            PriorityNow(selsChn) = m_MsgLeftPTMPri
            PriorityColumn.Item(selsChn + 1) = m_MsgLeftPTMPri
            PriorityColumn.RowEdited(selsChn + 1) = (PriorityNow(selsChn) <> PriorityVal(selsChn))
            If PriorityColumn.RowEdited(selsChn + 1) Then
                '-- refresh bulk priority selection back to default
                m_BulkPriority = 0
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".PTMLeftPri_Click")
        End Try
    End Sub

    Private Sub PTMRightPri_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            ' Same flow as LeftPri_Click, using the Right PTM text.
            Dim selsChn As Integer = PriorityColumn.ClickedRow - 1
            PriorityNow(selsChn) = m_MsgRightPTMPri
            PriorityColumn.Item(selsChn + 1) = m_MsgRightPTMPri
            PriorityColumn.RowEdited(selsChn + 1) = (PriorityNow(selsChn) <> PriorityVal(selsChn))
            If PriorityColumn.RowEdited(selsChn + 1) Then
                '-- refresh bulk priority selection back to default
                m_BulkPriority = 0
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".PTMRightPri_Click")
        End Try
    End Sub

    Private Sub LeftAll_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim k As Integer
        Dim ch As Integer
        Try
            ' Every row's pending priority becomes Left, read-only rows included, but only
            ' writable rows show it and get an edit mark. checkForChanConfig then decides
            ' m_IsEdited, and if anything is pending, m_BulkPriority takes the Left code so
            ' Configure sends one bulk entry.
            ch = GetCurrentNumberOfRows()
            For k = 0 To ch - 1
                PriorityNow(k) = m_MsgLeftPri
                ' not read-only at selected channel
                If PriorityColumn.RowReadOnly(k + 1) = False Then
                    PriorityColumn.Item(k + 1) = m_MsgLeftPri
                    PriorityColumn.RowEdited(k + 1) = (PriorityNow(k) <> PriorityVal(k))
                End If
            Next
            m_IsEdited = checkForChanConfig()
            If m_IsEdited Then
                m_BulkPriority = GetBulkPriorityValue(m_MsgLeftPri)
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".LeftAll_Click")
        End Try
    End Sub

    Private Sub RightAll_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim k As Integer
        Dim ch As Integer
        Try

            ' Same flow as LeftAll_Click, using the Right text and its bulk code.
            ch = GetCurrentNumberOfRows()
            For k = 0 To ch - 1
                PriorityNow(k) = m_MsgRightPri
                ' not read-only at selected channel
                If PriorityColumn.RowReadOnly(k + 1) = False Then
                    PriorityColumn.Item(k + 1) = m_MsgRightPri
                    PriorityColumn.RowEdited(k + 1) = (PriorityNow(k) <> PriorityVal(k))
                End If
            Next
            m_IsEdited = checkForChanConfig()
            If m_IsEdited Then
                m_BulkPriority = GetBulkPriorityValue(m_MsgRightPri)
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RightAll_Click")
        End Try
    End Sub

    '----- The following section handles the force switch in each channel
    Private Sub ForceOn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim selsChn As Integer
        Try
            ' "Forced" and "-" are the two force texts that ForceColumn_SelectionChanged treats as
            ' editable.
            selsChn = ForceColumn.ClickedRow - 1
            ForceNow(selsChn) = "Forced"
            ForceColumn.Item(selsChn + 1) = ForceNow(selsChn)
            ForceColumn.RowEdited(selsChn + 1) = (ForceNow(selsChn) <> ForceVal(selsChn))
            If ForceColumn.RowEdited(selsChn + 1) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ForceOnClick")
        End Try
    End Sub

    Private Sub ForceOff_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim selsChn As Integer
        Dim cMenu As ContextMenu
        Dim item As MenuItem
        Try
            ' Writes "-", the not-forced text, and raises the edit flag only when it differs from
            ' the stored value.
            selsChn = ForceColumn.ClickedRow - 1
            ForceNow(selsChn) = "-"
            ForceColumn.Item(selsChn + 1) = ForceNow(selsChn)
            ForceColumn.RowEdited(selsChn + 1) = (ForceNow(selsChn) <> ForceVal(selsChn))
            If ForceColumn.RowEdited(selsChn + 1) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
            item = DirectCast(sender, MenuItem)
            cMenu = item.GetContextMenu

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ForceOffClick")
        End Try
    End Sub

    ' event handler for unit type column
    Private Sub UnitTypeColumn_SelectionChanged(ByVal Row As Integer) Handles UnitTypeColumn.SelectionChanged
        Try
            '-- init the text
            Dim helpText As String
            ' handle if there is focus loss
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                helpText = ""
                If UnitTypeColumn.Item(Row) IsNot Nothing Then
                    helpText = "CH#" & Row
                    Select Case UnitTypeColumn.Item(Row)
                        Case " "
                            helpText = helpText & " is not dropped"
                        Case "-"
                            helpText = helpText & ": The unit is not present"
                        Case Else
                            helpText = helpText & ": " & UnitTypeColumn.Item(Row)
                            If UnitTypeColumn.Item(Row).EndsWith("*") Then
                                helpText = helpText & vbNewLine & "NOTE: This channel is not dropped"
                            End If
                    End Select
                End If
                RaiseEvent OnHelpDescriptionChange(helpText)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UnitTypeColumn_SelectionChanged")
        End Try


    End Sub

    ' event handler for status column
    Private Sub StatusColumn_SelectionChanged(ByVal Row As Integer) Handles StatusColumn.SelectionChanged
        Try
            '-- init the text
            Dim helpText As String
            ' handle if there is focus loss
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                helpText = "CH#" & Row
                Select Case StatusColumn.Item(Row)
                    Case " "
                        helpText = helpText & " is not dropped"
                    Case "-"
                        helpText = helpText & ": The unit is not present."
                    Case Else
                        helpText = helpText & ": " & StatusColumn.Item(Row)

                End Select
                RaiseEvent OnHelpDescriptionChange(helpText)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".StatusColumn_SelectionChanged")
        End Try


    End Sub

    '-- the following subs handles its OnHelpDescriptionChange event
    Private Sub OutputColumn_SelectionChanged(ByVal Row As Integer) Handles OutputColumn.SelectionChanged
        Try
            '-- init the text
            Dim helpText As String
            ' handle if there is focus loss
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                helpText = "CH#" & Row
                ' A trailing space changes the meaning of an output text, so "Left" and "Left "
                ' describe different sources. "Right" depends on m_JvtSideLeft, and any text not
                ' listed gets a question mark.
                Select Case OutputColumn.Item(Row)
                    Case "Left"
                        helpText = helpText & " traffic is being output from this unit and sourced from the normal priority left CDAX"
                    Case "Left "
                        helpText = helpText & " traffic is being output from this unit and sourced from the alternate (back-up) non-priority right CDAX"
                    Case "Right"
                        If m_JvtSideLeft Then
                            helpText = helpText & " traffic is being output from the right unit and sourced from the" _
                                                                        & " alternate (back-up) non-priority right CDAX"
                        Else
                            helpText = helpText & " traffic is being output from this stand-by unit (since the left" _
                                                                        & " CDAX port is not OK)"
                        End If
                    Case "Right "
                        helpText = helpText & "  traffic is being output from this unit and sourced from the alternate (back-up) non-priority left CDAX"
                    Case "Standby"
                        helpText = helpText & " traffic output switch is in standby mode"
                    Case " "
                        helpText = helpText & " is not dropped"
                    Case Else
                        helpText = helpText & "?"
                End Select
                RaiseEvent OnHelpDescriptionChange(helpText)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OutputColumn_SelectionChanged")
        End Try
    End Sub

    Private Sub PriorityColumn_SelectionChanged(ByVal Row As Integer) Handles PriorityColumn.SelectionChanged
        Try
            '-- init the text
            Dim helpText As String
            ' handle if there is focus loss
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                helpText = "CH#" & Row
                ' Blank and "-" match the read-only rows set by UpdatePriorityColumnDisplay; any
                ' other value adds a right-click hint.
                Select Case PriorityColumn.Item(Row)
                    Case " "
                        helpText = helpText & " is not dropped"
                    Case "-"
                        helpText = helpText & ": Priority setting is not applicable"
                    Case Else
                        helpText = helpText & ": " & PriorityColumn.Item(Row) & " priority"
                        helpText = helpText & vbNewLine & vbNewLine & "Use Right-Click to edit"
                End Select
                RaiseEvent OnHelpDescriptionChange(helpText)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OutputColumn_SelectionChanged")
        End Try


    End Sub

    Private Sub ForceColumn_SelectionChanged(ByVal Row As Integer) Handles ForceColumn.SelectionChanged
        Try
            '-- init the text
            Dim helpText As String
            ' handle if there is focus loss
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                helpText = "CH#" & Row
                ' Only "Forced" and "-" get the right-click hint; any other text that is not blank
                ' is reported as not applicable.
                Select Case ForceColumn.Item(Row)
                    Case " "
                        helpText = helpText & " is not dropped"
                    Case "Forced"
                        helpText = helpText & ": Forced offline"
                        helpText = helpText & vbNewLine & vbNewLine & "Use Right-Click to edit"
                    Case "-"
                        helpText = helpText & ": Not forced offline"
                        helpText = helpText & vbNewLine & vbNewLine & "Use Right-Click to edit"
                    Case Else
                        helpText = helpText & ": Force setting is not applicable"
                End Select
                RaiseEvent OnHelpDescriptionChange(helpText)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OutputColumn_SelectionChanged")
        End Try


    End Sub

End Class
