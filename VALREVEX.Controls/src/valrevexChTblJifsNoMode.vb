' Shows and edits the 24 channel rows of one port in a grid of unit type, status, AIS, output,
' priority (Left/Right) and force-offline. Init looks up datapoint indices by name for the port
' and group. RefreshFromArray reads the group data into per-channel received arrays and picks
' which columns to show from the port's JVT slot, mode and online state. Redraw and UpdateRowView
' turn those arrays into cell text. Menu and checkbox handlers change only the pending (Now)
' arrays and the edited flag. Configure turns pending-versus-received differences into config
' entries and stacks matching undo entries, and ConfigureDone, Undo and Cancel pop or drop that
' state.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Partial Public Class valrevexChTblJifsNoMode
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region "GridControl    "
    ''' <summary>
    ''' Internal port mode. Its numbering differs from the raw mode value that GetPortFormat maps
    ''' from: raw 0 is BulkDrop and raw 1 is BulkTie.
    ''' </summary>
    Private Enum JvtMode
        BulkTie = 0
        BulkDrop = 1
        ShareTie = 2
        ShareDrop = 3
        Invalid = 4
    End Enum

    ''' <summary>
    ''' Init uses this value minus one as the unit group index, so the default 3 reads group 2.
    ''' </summary>
    Private m_grpIndex As Integer = 3
    ''' <summary>
    ''' Selects the datapoint name suffix in Init and the element read from each JVT array in
    ''' RefreshFromArray. Values 0 to 3 also let priorities be counted and written.
    ''' </summary>
    Private m_PortIndex As Integer
    Private m_Initialized As Boolean = False
    ''' <summary>
    ''' Indices resolved by name in Init. They index the GroupData array in RefreshFromArray and are
    ''' written into config and undo entries.
    ''' </summary>
    Private dpChanTypeIndex As Integer
    Private dpChanStatusIndex As Integer
    Private dpOnlineIndex As Integer
    Private dpForceIndex As Integer
    Private dpAisIndex As Integer
    Private dpPriorityIndex As Integer
    Private dpClrChanTblIndex As Integer
    Private dpJvtOnlineIndex As Integer
    Private dpJvtModeIndex As Integer
    Private dpJvtSlotIndex As Integer
    ''' <summary>
    ''' Per-channel mode, all cmInvalid until UpdateChannelModeInfo changes a channel. An invalid
    ''' row shows blank AIS, output, priority and force cells and gets its single-channel menu items
    ''' disabled.
    ''' </summary>
    Private ModeNow(23) As CChanModeSlot.ChanModes '(active mode)
    ''' <summary>
    ''' Now arrays hold pending values that the menus and SetValue change, and Val arrays hold the
    ''' last received values. A channel counts as changed when its two entries differ. A True
    ''' priority is shown as Left and False as Right.
    ''' </summary>
    Private PriorityNow(23) As Boolean
    Private PriorityVal(23) As Boolean
    Private ForceNow(23) As Boolean
    Private ForceVal(23) As Boolean
    ''' <summary>
    ''' Display-only values from the last refresh. Nothing here edits or writes them.
    ''' </summary>
    Private AisVal(23) As Boolean
    Private OnlineVal(23) As Boolean
    ''' <summary>
    ''' Mirrors the clear-tables checkbox. Only its CheckedChanged handler sets it, so unchecking
    ''' the box is what clears it.
    ''' </summary>
    Private ClearChTable As Boolean = False
    ''' <summary>
    ''' Set by any pending change. RefreshFromArray returns at once while it is True, so incoming
    ''' data cannot overwrite edits.
    ''' </summary>
    Private m_IsEdited As Boolean
    Private IsNotActive As Boolean
    ''' <summary>
    ''' Parallel stacks. Each Configure adds one values array and one matching indices array, and
    ''' the newest entry sits at index Count of the one-based Collection.
    ''' </summary>
    Private UndoIndicesCollection As Collection = New Collection
    Private UndoValuesCollection As Collection = New Collection
    Private m_MsgUnassignedSlot As String = "No JIFport slot is assigned to this JVT"
    ''' <summary>
    ''' Picks the TIFport/CBUS wording for the unassigned-slot message, and only Init reads it.
    ''' </summary>
    Private m_IsSdh As Boolean = False
    ''' <summary>
    ''' Index of the priority datapoint's init datapoint, or -1 when Init finds none. A bulk
    ''' priority write needs it to be 0 or more.
    ''' </summary>
    Private m_dpBulkIndex As Integer = -1
    ''' <summary>
    ''' 0 means no bulk priority write is pending. Otherwise it holds the value from
    ''' GetBulkPriorityValue, 4 or 5.
    ''' </summary>
    Private m_BulkPriority As Integer = 0
    ''' <summary>
    ''' Every channel starts in cmInvalid mode, so until UpdateChannelModeInfo reports a mode the
    ''' setting cells stay blank and the per-channel menu items stay disabled.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()        ' Required by designer
        Dim x As Integer

        For x = 0 To ModeNow.GetUpperBound(0)
            ModeNow(x) = CChanModeSlot.ChanModes.cmInvalid
        Next

        PriorityColumn.ContextMenu = Me.cmPriority
        ForceColumn.ContextMenu = Me.cmForce

        ' Wire the menu events
        AddHandler cmPriority.MenuItems(0).Click, AddressOf Me.LeftPri_Click
        AddHandler cmPriority.MenuItems(1).Click, AddressOf Me.RightPri_Click
        AddHandler cmPriority.MenuItems(3).Click, AddressOf Me.LeftAll_Click
        AddHandler cmPriority.MenuItems(4).Click, AddressOf Me.RightAll_Click
        AddHandler cmForce.MenuItems(0).Click, AddressOf Me.ForceOn_Click
        AddHandler cmForce.MenuItems(1).Click, AddressOf Me.ForceOff_Click

        'Redefine slave msg location
        lblSlave.Location = New Point(52, 16)
    End Sub

#End Region

    ''' <summary>
    ''' Port number used for the datapoint suffix and for indexing the JVT arrays.
    ''' </summary>
    <System.ComponentModel.Description("The subscription group index for this datapoint"), _
    System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0)> _
            Public Property PortIndex() As Integer
        Get
            Return m_PortIndex
        End Get
        Set(ByVal Value As Integer)
            m_PortIndex = Value
            ' Changing the port after a successful refresh clears all per-channel state and hides
            ' the setting columns through Reset. The next RefreshFromArray loads the new port.
            If m_Initialized Then Me.Reset()
        End Set
    End Property

    ''' <summary>
    ''' Setting the group does not call Reset. Init reads the new value the next time it runs.
    ''' </summary>
    <System.ComponentModel.Description("The subscription group index for this datapoint"), _
    System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return m_grpIndex
        End Get
        Set(ByVal Value As Integer)
            m_grpIndex = Value
        End Set
    End Property

    ''' <summary>
    ''' Always hands back Nothing, as GetIndicesArray does. This control's writes come from
    ''' Configure and Undo instead.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

#Region " Edit Variables "

    Public Property IsSdh() As Boolean
        Get
            Return m_IsSdh
        End Get
        Set(ByVal Value As Boolean)
            m_IsSdh = Value
        End Set
    End Property
#End Region

#Region " Custom Control Events "
    ' Events to control value change, edit condition change, and error passing
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
#End Region

#Region " Custom Control Properties "
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexChTblJifsNoMode
        End Get
    End Property
    ''' <summary>
    ''' Returns the raw one-based value, while Init subtracts one before its lookups.
    ''' </summary>
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return m_grpIndex
        End Get
    End Property
    ''' <summary>
    ''' BothSides is ignored. GetConfigureCount supplies the count and may also set m_BulkPriority
    ''' as a side effect.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return CShort(GetConfigureCount())
    End Function
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property
    ''' <summary>
    ''' Reports the length of the newest undo values array, or 0 with an empty stack. Example: a
    ''' Configure that changed 2 forces and 3 priorities stacks 5 values, so this returns 5.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            'The undo value will be different depending on the group
            Dim i As Short

            If Me.UndoValuesCollection.Count = 0 Then
                i = 0
            Else
                i = CShort(CType(Me.UndoValuesCollection(Me.UndoValuesCollection.Count), Array).Length)
            End If

            Return i
        End Get
    End Property
    ''' <summary>
    ''' Builds 48 rows, 24 from each of the two 24-element arrays. Rows 0 to 23 pair the force
    ''' datapoint with channel i, and rows 24 to 47 pair the priority datapoint with channel i. Each
    ''' datapoint index is stored plus one, and SetValue subtracts one before comparing.
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        ' Sets all Datapoint and array indices for the control
        ' Returning a 2 dimensional array as follows:
        '       (*,0) - Datapoint indices; (*,1) - Array indices
        Get
            Dim idxArray As Array = Nothing
            Try
                Dim i As Integer
                Dim Rows As Integer = Me.PriorityVal.Length + Me.ForceVal.Length
                idxArray = Array.CreateInstance(System.Type.GetType("System.Int32"), Rows, 2)
                For i = 0 To 23
                    idxArray.SetValue(dpForceIndex + 1, i, 0)
                    idxArray.SetValue(i, i, 1)
                    idxArray.SetValue(dpPriorityIndex + 1, 24 + i, 0)
                    idxArray.SetValue(i, 24 + i, 1)
                Next

                DatapointAndArrayIndices = idxArray
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                DatapointAndArrayIndices = Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Always returns 0 whatever value is passed.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        ValueTag = 0
    End Function
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.Config   ' Configuration access
        End Get
    End Property
#End Region

#Region "Public Custom Control Methods"
    ''' <summary>
    ''' Obj of Nothing exits quietly. Any failure, including an Obj that cannot be cast to IUnit,
    ''' disables the control, and that makes RefreshFromArray, Redraw and SetValue do nothing.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        'Initializes control
        Try
            Dim unit As IUnit = CType(Obj, IUnit)
            If unit Is Nothing Then
                Exit Sub  'Not a valid object
            End If
            ' The loading message appears only before the first successful refresh, on a wider
            ' 350-pixel label.
            If Me.m_Initialized = False Then Me.ShowSlaveMsg(True, "Channel Unit Information is loading...", False, 350) 'Create the text
            'Find the dp's we need
            Dim channum As Char = Chr(Asc("S") - Me.m_PortIndex)
            Dim grpInd As Integer = m_grpIndex - 1
            dpChanTypeIndex = unit.DatapointIndexByName(grpInd, "ChanType" & channum)
            dpChanStatusIndex = unit.DatapointIndexByName(grpInd, "ChanStatus" & channum)
            dpOnlineIndex = unit.DatapointIndexByName(grpInd, "ChanOnline" & channum)
            dpAisIndex = unit.DatapointIndexByName(grpInd, "ChanAis" & channum)
            dpForceIndex = unit.DatapointIndexByName(grpInd, "ChanForce" & channum)
            ' The clear-tables and JVT datapoints carry no port suffix. The JVT ones are arrays
            ' indexed by port.
            dpClrChanTblIndex = unit.DatapointIndexByName(grpInd, "ClrChanTables")
            'Get the JVT info
            dpJvtOnlineIndex = unit.DatapointIndexByName(grpInd, "JvtOnline")
            dpJvtModeIndex = unit.DatapointIndexByName(grpInd, "JvtMode")
            dpJvtSlotIndex = unit.DatapointIndexByName(grpInd, "JvtSlotAssigned")
            'Get the current priority datapoint & see if datapoint has an init name.  Doesn't matter if it's the left or right priority.. either way it includes the option to set to the opposite side. E.g. if priorities are set to all left in store & this control is Left, we'll still be able to set from withing this control (not the store's)
            Dim thisDp As IDatapoint = Nothing
            dpPriorityIndex = unit.DatapointIndexByName(grpInd, "ChanPriority" & channum)
            thisDp = unit.Datapoint(grpInd, dpPriorityIndex)
            ' If the priority datapoint names an init datapoint, its index becomes m_dpBulkIndex.
            ' That is what lets GetConfigureCount and Configure send one bulk priority entry
            ' instead of one entry per channel.
            If Not thisDp Is Nothing Then
                If Not thisDp.InitDpName Is Nothing Then
                    m_dpBulkIndex = unit.DatapointIndexByName(grpInd, thisDp.InitDpName)
                End If
                thisDp = Nothing
            End If
            If Me.IsSdh Then
                m_MsgUnassignedSlot = "No TIFport slot is assigned to this CBUS"
            Else
                m_MsgUnassignedSlot = "No JIFport slot is assigned to this JVT"
            End If
            ' RefreshFromArray returns while m_IsEdited is True, so this load is skipped if an
            ' edit is still pending. The flag is cleared only afterwards.
            If Not Data Is Nothing Then Me.RefreshFromArray(Data)
            m_IsEdited = False
            ' If the box was checked, unchecking it runs cmdClrTbls_CheckedChanged, and that
            ' clears ClearChTable.
            cmdClrTbls.Checked = False
        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' GroupData holds one element per datapoint index, and each element is itself an array. JVT
    ''' datapoints are indexed by port and per-channel ones by channel 0 to 23.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' Disabled controls and pending edits are left alone. Edits stay until ConfigureDone,
            ' Undo or Cancel clears m_IsEdited.
            If Not Me.Enabled Or m_IsEdited Then Exit Sub

            If Not GroupData Is Nothing Then
                System.Windows.Forms.Application.DoEvents()

                Dim numVals As System.Array = CType(GroupData.GetValue(dpJvtSlotIndex), System.Array)
                Dim jvtSlot As Boolean = CBool(numVals.GetValue(Me.m_PortIndex))
                ' With no assigned slot, the message is shown and nothing more is read.
                ' m_Initialized keeps its earlier value and Redraw is not called.
                If jvtSlot = False Then
                    Me.ShowSlaveMsg(True, Me.m_MsgUnassignedSlot, False, 125) 'No slot is assigned
                    Exit Sub
                End If
                numVals = CType(GroupData.GetValue(dpJvtModeIndex), System.Array)
                ' Example: raw mode 2 maps to ShareDrop. An unknown value maps to Invalid, which
                ' when online shows only the unit type and status columns.
                Dim portMode As valrevexChTblJifsNoMode.JvtMode = Me.GetPortFormat(CInt(numVals.GetValue(Me.m_PortIndex))) ' Map the jvt mode
                numVals = CType(GroupData.GetValue(dpJvtOnlineIndex), System.Array)
                Dim jvtOnline As Boolean = CBool(numVals.GetValue(Me.m_PortIndex))

                ' The label and the four setting columns are chosen separately. Tie modes always
                ' show the label, an offline JVT shows the companion message, and otherwise the
                ' label is hidden. The AIS, output, priority and force columns show only for
                ' ShareDrop and ShareTie. So BulkDrop online shows unit type and status, ShareDrop
                ' online shows all six columns, and ShareTie shows the label plus the four setting
                ' columns.
                If portMode = JvtMode.BulkTie Or portMode = JvtMode.ShareTie Then  'Not show content in tie mode
                    Me.ShowSlaveMsg(True, "No information on channel units available in TIE modes", portMode = JvtMode.ShareDrop Or portMode = JvtMode.ShareTie, 125)
                ElseIf Not jvtOnline Then 'JVT offline
                    Me.ShowSlaveMsg(True, "See companion unit for channel information", portMode = JvtMode.ShareDrop Or portMode = JvtMode.ShareTie, 125)
                Else
                    Me.ShowSlaveMsg(False, "", portMode = JvtMode.ShareDrop Or portMode = JvtMode.ShareTie, 125)
                End If

                ' Unit type and status are filled only when the JVT is online and no label hides
                ' them, which means online drop modes or Invalid. Grid rows are one-based, hence i
                ' + 1.
                If jvtOnline = True And Not Me.lblSlave.Visible Then
                    'Get the field values
                    numVals = CType(GroupData.GetValue(dpChanTypeIndex), System.Array)
                    Dim chanType As System.Array = numVals
                    numVals = CType(GroupData.GetValue(dpChanStatusIndex), System.Array)
                    Dim chanStatus As System.Array = numVals
                    For i As Integer = 0 To 23
                        Me.UnitTypeColumn.Item(i + 1) = chanType.GetValue(i).ToString
                        Me.StatusColumn.Item(i + 1) = chanStatus.GetValue(i).ToString
                        Me.StatusColumn.RowColor(i + 1) = Me.GetStatusColor(Me.StatusColumn.Item(i + 1))
                    Next
                End If
                ' Settings load for ShareDrop and both tie modes but not for BulkDrop. Each
                ' channel's Now and Val are set equal, so right after a refresh no channel counts
                ' as changed.
                If portMode = JvtMode.ShareDrop Or portMode = JvtMode.BulkTie Or portMode = JvtMode.ShareTie Then
                    'Only display additional info if in Drop mode or if Settings are being edited, i.e. in tie mode
                    numVals = CType(GroupData.GetValue(dpOnlineIndex), System.Array)
                    Dim onlineArr As System.Array = numVals
                    numVals = CType(GroupData.GetValue(dpForceIndex), System.Array)
                    Dim forceArr As System.Array = numVals
                    numVals = CType(GroupData.GetValue(dpAisIndex), System.Array)
                    Dim aisArr As System.Array = numVals
                    numVals = CType(GroupData.GetValue(dpPriorityIndex), System.Array)
                    Dim priorityArr As System.Array = numVals
                    For i As Integer = 0 To 23
                        Me.ForceNow(i) = CBool(forceArr.GetValue(i))
                        Me.ForceVal(i) = Me.ForceNow(i)
                        Me.PriorityNow(i) = CBool(priorityArr.GetValue(i))
                        Me.PriorityVal(i) = Me.PriorityNow(i)
                        Me.OnlineVal(i) = CBool(onlineArr.GetValue(i))
                        Me.AisVal(i) = CBool(aisArr.GetValue(i))
                    Next
                End If

                ' The flag is set only after a full read, because Redraw returns while
                ' m_Initialized is False. An exception resets the flag, so a partial read is never
                ' drawn.
                Me.m_Initialized = True
                Me.Redraw()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
            m_Initialized = False
        End Try
    End Sub

    ''' <summary>
    ''' Raw values 0 to 3 map to BulkDrop, BulkTie, ShareDrop and ShareTie in that order. Any other
    ''' value, such as 7, gives Invalid.
    ''' </summary>
    Private Function GetPortFormat(ByVal newVal As Integer) As valrevexChTblJifsNoMode.JvtMode
        'Returns the port format based on the newVal value
        Try
            Select Case newVal
                Case 0
                    GetPortFormat = JvtMode.BulkDrop
                Case 1
                    GetPortFormat = JvtMode.BulkTie
                Case 2
                    GetPortFormat = JvtMode.ShareDrop
                Case 3
                    GetPortFormat = JvtMode.ShareTie
                Case Else
                    GetPortFormat = JvtMode.Invalid
            End Select
        Catch
            GetPortFormat = JvtMode.Invalid
        End Try
    End Function

    ''' <summary>
    ''' With a pending edit, the received values overwrite the pending ones, grid edit marks are
    ''' cleared and any bulk priority is dropped. With nothing pending, nothing changes.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        'In cases when you DON'T want to send Undo commands... (Currently doing when setting priority/force All
        Try
            If (Me.m_IsEdited) Then

                If Me.ForceColumn.Enabled Then Me.ForceColumn.CancelEdited()
                If Me.PriorityColumn.Enabled Then Me.PriorityColumn.CancelEdited()
                'Copy control fields to NOW fields
                For x As Integer = 0 To 23
                    Me.ForceNow(x) = Me.ForceVal(x)
                    Me.PriorityNow(x) = Me.PriorityVal(x)
                Next
                Me.m_BulkPriority = 0
                Me.m_IsEdited = False
                ' Unchecking runs the CheckedChanged handler, which clears ClearChTable.
                ' m_IsEdited is already False there, so the handler does not recompute it.
                Me.cmdClrTbls.Checked = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Cancel")
        End Try

    End Sub

    ''' <summary>
    ''' Writes entries in a fixed order: each changed force, then priorities for ports 0 to 3, then
    ''' clear tables. This is the same order in which GetConfigureCount counts them. It also stacks
    ''' undo entries holding the received values for the same channels. Both output arrays stay
    ''' Nothing when no edit is pending.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing

        If Me.m_IsEdited = False Then
            Exit Sub
        End If

        Try
            ' GetConfigureCount must run before the loops below, because it sets m_BulkPriority
            ' when all pending priorities agree and the array sizes depend on that. Example: 2
            ' changed forces plus all 24 priorities set to Left, with an init datapoint present,
            ' gives 3 entries.
            Dim cfgcount As Integer = Me.GetConfigureCount()
            Dim idx As Integer
            Dim undoCnt As Integer = Me.GetUndoCount()
            ' ConfigIndices is N by 2. Column 0 holds the datapoint index and column 1 the array
            ' index: the port for the bulk entry, the channel for force and priority entries, and
            ' 0 for clear tables.
            ConfigIndices = Array.CreateInstance(System.Type.GetType("System.Int32"), cfgcount, 2)
            ConfigValues = Array.CreateInstance(System.Type.GetType("System.Object"), cfgcount)
            ' Undo arrays are sized separately by GetUndoCount, because undo always lists
            ' priorities per channel and never in bulk.
            Dim undoArrayIndices As Array = Array.CreateInstance(System.Type.GetType("System.Int32"), undoCnt, 2)
            Dim undoValues As Array = Array.CreateInstance(System.Type.GetType("System.Object"), undoCnt)

            idx = 0
            'First the forces...
            For i As Integer = 0 To 23
                If Me.ForceNow(i) <> Me.ForceVal(i) Then
                    ConfigIndices.SetValue(Me.dpForceIndex, idx, 0)
                    ConfigIndices.SetValue(i, idx, 1)
                    ConfigValues.SetValue(Me.ForceNow(i), idx)
                    idx += 1
                End If
            Next
            'Now the priorities (DS0 only)
            If Me.m_PortIndex >= 0 AndAlso Me.m_PortIndex < 4 Then
                If Me.m_BulkPriority > 0 AndAlso Me.m_dpBulkIndex >= 0 Then
                    ' The bulk entry goes to the init datapoint found in Init, with the port
                    ' number as its array index. The value is 4 for Right or 5 for Left. Without
                    ' an init datapoint each changed channel is written.
                    ConfigIndices.SetValue(Me.m_dpBulkIndex, idx, 0)
                    ConfigIndices.SetValue(Me.m_PortIndex, idx, 1)
                    ConfigValues.SetValue(Me.m_BulkPriority, idx)
                    idx += 1
                Else
                    For i As Integer = 0 To 23
                        If Me.PriorityNow(i) <> Me.PriorityVal(i) Then
                            ConfigIndices.SetValue(Me.dpPriorityIndex, idx, 0)
                            ConfigIndices.SetValue(i, idx, 1)
                            ConfigValues.SetValue(Me.PriorityNow(i), idx)
                            idx += 1
                        End If
                    Next
                End If

            End If
            ' This entry writes the checkbox state, which is True whenever its handler has set
            ' ClearChTable. No undo entry is made for it.
            If Me.ClearChTable Then
                ConfigIndices.SetValue(Me.dpClrChanTblIndex, idx, 0)
                ConfigIndices.SetValue(0, idx, 1)
                ConfigValues.SetValue(Me.cmdClrTbls.Checked, idx)
                idx += 1
            End If

            'Now the undo values
            idx = 0
            'First the forces...
            For i As Integer = 0 To 23
                If Me.ForceVal(i) <> Me.ForceNow(i) Then
                    undoArrayIndices.SetValue(Me.dpForceIndex, idx, 0)
                    undoArrayIndices.SetValue(i, idx, 1)
                    undoValues.SetValue(Me.ForceVal(i), idx)
                    idx += 1
                End If
            Next
            'Now the priorities (DS0 only)
            If Me.m_PortIndex >= 0 AndAlso Me.m_PortIndex < 4 Then
                'No bulk priority needed for undo values.... we'll track each change separately
                For i As Integer = 0 To 23
                    If Me.PriorityNow(i) <> Me.PriorityVal(i) Then
                        undoArrayIndices.SetValue(Me.dpPriorityIndex, idx, 0)
                        undoArrayIndices.SetValue(i, idx, 1)
                        undoValues.SetValue(Me.PriorityVal(i), idx)
                        idx += 1
                    End If
                Next
            End If

            'Update undo collections
            Me.UndoValuesCollection.Add(undoValues, Nothing, Nothing, Nothing)
            Me.UndoIndicesCollection.Add(undoArrayIndices, Nothing, Nothing, Nothing)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Returns 0 when nothing is edited or on any exception. Otherwise it returns exactly the
    ''' number of entries Configure will write, and it may set m_BulkPriority as a side effect.
    ''' </summary>
    Private Function GetConfigureCount() As Integer
        Try
            If Not Me.m_IsEdited Then
                Return 0
            End If

            Dim changeCount As Integer = 0
            For i As Integer = 0 To 23
                If Me.ForceNow(i) <> Me.ForceVal(i) Then
                    changeCount += 1
                End If
            Next
            ' Priorities count only for ports 0 to 3. A bulk value already set by LeftAll_Click or
            ' RightAll_Click counts as a single entry when the init datapoint exists.
            If Me.m_PortIndex >= 0 AndAlso Me.m_PortIndex < 4 Then
                'Ds0 only
                If Me.m_BulkPriority > 0 AndAlso Me.m_dpBulkIndex >= 0 Then
                    changeCount += 1
                Else
                    ' cnt counts channels whose pending priority differs from channel 0's, and
                    ' firstRow counts channels that differ from the received value. Without an
                    ' init datapoint the count stays per channel: three changed channels add 3.
                    Dim firstRow As Integer = 0
                    Dim cnt As Integer = 0
                    Dim firstVal As Boolean = Me.PriorityNow(0)
                    For i As Integer = 0 To 23
                        If firstVal <> Me.PriorityNow(i) Then
                            cnt += 1
                        End If
                        If Me.PriorityNow(i) <> Me.PriorityVal(i) Then
                            firstRow += 1
                        End If
                    Next
                    ' If all 24 pending priorities agree, at least one differs from the received
                    ' value and Init found the init datapoint, the change counts as one bulk
                    ' entry. Example: received all Left except Ch5 Right; setting only Ch5 to Left
                    ' gives cnt = 0 and firstRow = 1, so one bulk entry with value 5 is sent
                    ' instead of a per-channel write.
                    If firstRow > 0 AndAlso cnt = 0 AndAlso Me.m_dpBulkIndex >= 0 Then
                        firstRow = 1   'All values changed for all 24 channels.. send as bulk change
                        Me.m_BulkPriority = Me.GetBulkPriorityValue(Me.PriorityNow(0))
                    End If
                    changeCount += firstRow
                End If
            End If

            If Me.ClearChTable Then
                changeCount += 1
            End If
            Return changeCount
        Catch
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' True, shown as Left, gives 5, and False, shown as Right, gives 4. A nonzero result is what
    ''' marks a bulk write as pending.
    ''' </summary>
    Private Function GetBulkPriorityValue(ByVal priority As Boolean) As Integer
        If priority = False Then
            Return 4
        ElseIf priority = True Then
            Return 5
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Counts one per changed force and, for ports 0 to 3 only, one per changed priority.
    ''' </summary>
    Private Function GetUndoCount() As Integer
        Try
            If Not Me.m_IsEdited Then
                Return 0
            End If

            Dim changeCount As Integer = 0
            For i As Integer = 0 To 23
                If Me.ForceNow(i) <> Me.ForceVal(i) Then
                    changeCount += 1
                End If
            Next
            ' Unlike GetConfigureCount, this never collapses priorities into a bulk entry.
            ' Flipping all 24 priorities adds 24 here but only 1 there.
            If Me.m_PortIndex >= 0 AndAlso Me.m_PortIndex < 4 Then
                For i As Integer = 0 To 23
                    If Me.PriorityNow(i) <> Me.PriorityVal(i) Then
                        changeCount += 1
                    End If
                Next
            End If
            Return changeCount
        Catch
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Acts only while an edit is pending. Results other than Ack and Nak change nothing, and
    ''' errors are swallowed.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        'Not sure if this is correct action on timeout... but will send Undo on Nak and Timeout
        Try
            If Me.m_IsEdited Then
                ' On Ack the grid's edit marks and the edit state are dropped. On Nak the newest
                ' undo values entry is removed.
                Select Case Result
                    Case ConfigureResult.Ack
                        If Me.ForceColumn.Enabled Then Me.ForceColumn.CancelEdited()
                        If Me.PriorityColumn.Enabled Then Me.PriorityColumn.CancelEdited()
                        Me.cmdClrTbls.Checked = False
                        System.Windows.Forms.Application.DoEvents() 'Required after checkbox value change
                        Me.m_BulkPriority = 0
                        ' Clearing the flag lets the next RefreshFromArray load new values into
                        ' the received arrays. Until then, Val still holds the values from before
                        ' the change.
                        Me.m_IsEdited = False
                    ' The pending values and the edited flag are kept, so the user's edits stay
                    ' visible and can be configured again.
                    Case ConfigureResult.Nak
                        'Remove undo command from stack
                        If Me.UndoValuesCollection.Count > 0 Then
                            Me.UndoValuesCollection.Remove(Me.UndoValuesCollection.Count)
                        End If
                        If Me.UndoIndicesCollection.Count > 0 Then
                            Me.UndoIndicesCollection.Remove(Me.UndoIndicesCollection.Count)
                        End If
                End Select
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Pops the newest values and indices pair and hands it back, or leaves both Nothing when the
    ''' stack is empty. After a pop, pending edits, the bulk value and the clear-tables box are
    ''' discarded as in Cancel. Errors are ignored.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing

        Try
            If Me.UndoValuesCollection.Count > 0 Then
                Values = CType(Me.UndoValuesCollection(Me.UndoValuesCollection.Count), System.Array)
                Me.UndoValuesCollection.Remove(Me.UndoValuesCollection.Count)
                ArrayIndices = CType(Me.UndoIndicesCollection(Me.UndoIndicesCollection.Count), System.Array)
                Me.UndoIndicesCollection.Remove(Me.UndoIndicesCollection.Count)

                If Me.ForceColumn.Enabled Then Me.ForceColumn.CancelEdited()
                If Me.PriorityColumn.Enabled Then Me.PriorityColumn.CancelEdited()
                Me.m_BulkPriority = 0
                Me.m_IsEdited = False
                Me.cmdClrTbls.Checked = False
            End If
        Catch
            'Removed addition errors from event logs during Undo
        End Try
    End Sub

    'Sets the values back to sender's status
    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            If Me.Enabled Then
                ' DatapointIndex is one-based here, matching DatapointAndArrayIndices, which
                ' stores each index plus one. Example: a DatapointIndex of dpForceIndex + 1
                ' selects the force branch. Any other index is ignored.
                Select Case DatapointIndex - 1
                    Case dpForceIndex
                        ' Only a real change marks the control edited and raises OnValueChange.
                        ' The cell text is rewritten only while the row differs from the received
                        ' value; otherwise UpdateRowView sets it on the next redraw.
                        If Me.ForceNow(ArrayIndex) <> CBool(Value) Then
                            Me.ForceNow(ArrayIndex) = CBool(Value)
                            If Me.ForceColumn.Enabled Then
                                Me.ForceColumn.RowEdited(ArrayIndex + 1) = (Me.ForceNow(ArrayIndex) <> Me.ForceVal(ArrayIndex))
                                If Me.ForceColumn.RowEdited(ArrayIndex + 1) Then
                                    If Me.ForceNow(ArrayIndex) Then
                                        Me.ForceColumn.Item(ArrayIndex + 1) = "Forced"
                                    Else
                                        Me.ForceColumn.Item(ArrayIndex + 1) = "-"
                                    End If
                                End If
                            End If
                            Me.m_IsEdited = True
                            RaiseEvent OnValueChange()
                        End If
                    Case Me.dpPriorityIndex
                        ' Same rules as for force, with True shown as Left and False as Right.
                        ' m_BulkPriority is not touched, so GetConfigureCount decides again
                        ' whether the priorities form a bulk write.
                        If Me.PriorityNow(ArrayIndex) <> CBool(Value) Then
                            Me.PriorityNow(ArrayIndex) = CBool(Value)
                            If Me.PriorityColumn.Enabled Then
                                Me.PriorityColumn.RowEdited(ArrayIndex + 1) = (Me.PriorityNow(ArrayIndex) <> Me.PriorityVal(ArrayIndex))
                                If Me.PriorityColumn.RowEdited(ArrayIndex + 1) Then
                                    If Me.PriorityNow(ArrayIndex) Then
                                        Me.PriorityColumn.Item(ArrayIndex + 1) = "Left"
                                    Else
                                        Me.PriorityColumn.Item(ArrayIndex + 1) = "Right"
                                    End If
                                End If
                            End If
                            Me.m_IsEdited = True
                            RaiseEvent OnValueChange()
                        End If
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the control to its look before any refresh: forces off, priorities True (Left), AIS
    ''' and online off, and only unit type and status visible. m_IsEdited and the bulk value are
    ''' cleared but the undo stacks are kept. m_Initialized is cleared in Finally, so even a failed
    ''' reset keeps Redraw idle until the next full refresh.
    ''' </summary>
    Private Sub Reset()
        'change these values to the original state
        Try
            'Turn these off
            For i As Integer = 0 To 23
                Me.ForceNow(i) = False
                Me.ForceVal(i) = False
                Me.PriorityNow(i) = True
                Me.PriorityVal(i) = True
                Me.OnlineVal(i) = False
                Me.AisVal(i) = False
            Next

            'Show the columns
            Me.lblSlave.Visible = False
            Me.UnitTypeColumn.Reset()
            Me.StatusColumn.Reset()
            Me.lblName.Visible = False
            Me.UnitTypeColumn.Visible = True
            Me.lblStatus.Visible = False
            Me.StatusColumn.Visible = True
            Me.UnitTypeColumn.Enabled = True
            Me.StatusColumn.Enabled = True
            Me.AisColumn.Reset()
            Me.OutputColumn.Reset()
            Me.PriorityColumn.Reset()
            Me.ForceColumn.Reset()
            Me.lblAis.Visible = False
            Me.AisColumn.Visible = False
            Me.lblOp.Visible = False
            Me.OutputColumn.Visible = False
            Me.lblPriority.Visible = False
            Me.PriorityColumn.Visible = False
            Me.lblForce.Visible = False
            Me.ForceColumn.Visible = False

            'Undo values
            Me.m_BulkPriority = 0
            Me.m_IsEdited = False
            Me.cmdClrTbls.Checked = False
            ' Restores the JIF wording whatever IsSdh is, since Init is where the SDH wording is
            ' chosen.
            Me.m_MsgUnassignedSlot = "No JIFport slot is assigned to this JVT"
        Catch
        Finally
            Me.m_Initialized = False
        End Try
    End Sub

    'Draws the OK condition.  Group specific
    Private Sub ResetData()
        ' Clears only the received arrays, setting received priorities to False where Reset sets
        ' True, and empties all six columns. Pending Now values, m_IsEdited and ModeNow are left
        ' as they are.
        Try
            For idx As Integer = 0 To 23
                Me.ForceVal(idx) = False
                Me.PriorityVal(idx) = False
                Me.OnlineVal(idx) = False
                Me.AisVal(idx) = False
            Next
            Me.UnitTypeColumn.Reset()
            Me.StatusColumn.Reset()
            Me.AisColumn.Reset()
            Me.OutputColumn.Reset()
            Me.PriorityColumn.Reset()
            Me.ForceColumn.Reset()

            'Undo values
            Me.m_BulkPriority = 0
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Returns while the control is disabled or before a refresh has succeeded. Otherwise it copies
    ''' CDR rows and then rebuilds every row's cells through UpdateRowView.
    ''' </summary>
    Private Sub Redraw(Optional ByVal init As Boolean = False)
        Try
            If Me.Enabled = False OrElse Me.m_Initialized = False Then
                Exit Sub
            End If

            If Me.UnitTypeColumn.Enabled AndAlso Me.StatusColumn.Enabled Then
                'Get the lowest DS1 types and copy them to the per channel rows
                For idx As Integer = 1 To 6
                    If UnitTypeColumn.Item(idx) = "CDR" Then
                        Me.UnitTypeColumn.Item(idx + 6) = "CDR"
                        Me.UnitTypeColumn.Item(idx + 12) = "CDR"
                        Me.UnitTypeColumn.Item(idx + 18) = "CDR"
                        Me.StatusColumn.Item(idx + 6) = Me.StatusColumn.Item(idx)
                        Me.StatusColumn.Item(idx + 12) = Me.StatusColumn.Item(idx)
                        Me.StatusColumn.Item(idx + 18) = Me.StatusColumn.Item(idx)
                        Me.StatusColumn.RowColor(idx + 6) = Me.StatusColumn.RowColor(idx)
                        Me.StatusColumn.RowColor(idx + 12) = Me.StatusColumn.RowColor(idx)
                        Me.StatusColumn.RowColor(idx + 18) = Me.StatusColumn.RowColor(idx)
                    End If
                Next
            End If

            ' Passing the plain column color means every unit-type cell ends up in that color,
            ' which also clears any red set by UpdateChannelModeInfo.
            For x As Integer = 0 To 23
                UpdateRowView(x + 1, GridBase.CustomColors.Column)
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    ''' <summary>
    ''' row is one-based and the arrays are read at row - 1. Priority and force cells marked as
    ''' edited are never overwritten, so pending changes stay visible through redraws.
    ''' </summary>
    Private Sub UpdateRowView(ByVal row As Integer, ByVal thruColor As GridBase.CustomColors)
        'Assumes datapoints match labels
        Try
            ' An invalid channel mode blanks the AIS, output and unedited priority and force
            ' cells. The unit-type cell takes thruColor unless it shows "-"; UpdateChannelModeInfo
            ' passes Red and Redraw passes the column color.
            If Me.ModeNow(row - 1) = CChanModeSlot.ChanModes.cmInvalid Then
                Me.AisColumn.Item(row) = ""
                Me.OutputColumn.Item(row) = ""
                If Not Me.PriorityColumn.RowEdited(row) Then Me.PriorityColumn.Item(row) = ""
                If Not Me.ForceColumn.RowEdited(row) Then Me.ForceColumn.Item(row) = ""


                If Me.UnitTypeColumn.Item(row) <> "-" Then
                    Me.UnitTypeColumn.RowColor(row) = thruColor
                Else
                    Me.UnitTypeColumn.RowColor(row) = GridBase.CustomColors.Column
                End If
            Else
                'Eval lost sync
                Me.UnitTypeColumn.RowColor(row) = GridBase.CustomColors.Column

                'priority
                If Not Me.PriorityColumn.RowEdited(row) Then
                    If Me.PriorityNow(row - 1) Then
                        Me.PriorityColumn.Item(row) = "Left"
                    Else
                        Me.PriorityColumn.Item(row) = "Right"
                    End If
                    ' Usually False, since Now and Val match after a refresh. It becomes True when
                    ' Now changed while the cell was blank, for example after LeftAll_Click
                    ' skipped a blank row that later turned valid.
                    Me.PriorityColumn.RowEdited(row) = (Me.PriorityVal(row - 1) <> Me.PriorityNow(row - 1))
                End If

                'force
                If Not Me.ForceColumn.RowEdited(row) Then
                    If Me.ForceNow(row - 1) Then
                        Me.ForceColumn.Item(row) = "Forced"
                    Else
                        Me.ForceColumn.Item(row) = "-"
                    End If
                    ' Same pattern for force: text from the pending value, edit mark from whether
                    ' it differs from the received one.
                    Me.ForceColumn.RowEdited(row) = (Me.ForceNow(row - 1) <> Me.ForceVal(row - 1))
                End If

                'ais
                If Me.AisVal(row - 1) Then
                    Me.AisColumn.Item(row) = "AIS"
                Else
                    Me.AisColumn.Item(row) = "-"
                End If

                'online (Output)
                If Me.OnlineVal(row - 1) Then
                    Me.OutputColumn.Item(row) = "On-line"
                Else
                    Me.OutputColumn.Item(row) = "-"
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The message label and the unit type and status columns are mutually exclusive. showCols
    ''' separately shows and enables the AIS, output, priority and force columns and their headings.
    ''' A disabled priority or force column also makes Cancel, ConfigureDone, Undo and SetValue skip
    ''' its edit marks, because those check Enabled.
    ''' </summary>
    Private Sub ShowSlaveMsg(ByVal showLabel As Boolean, ByVal msg As String, ByVal showCols As Boolean, Optional ByVal lblWidth As Integer = 125)
        Try
            Me.lblSlave.Width = lblWidth
            Me.lblSlave.Text = msg
            Me.lblSlave.Visible = showLabel
            Me.lblName.Visible = Not showLabel
            Me.UnitTypeColumn.Visible = Not showLabel
            Me.UnitTypeColumn.Enabled = Not showLabel
            Me.lblStatus.Visible = Not showLabel
            Me.StatusColumn.Visible = Not showLabel
            Me.StatusColumn.Enabled = Not showLabel
            Me.lblAis.Visible = showCols
            Me.AisColumn.Visible = showCols
            Me.AisColumn.Enabled = showCols
            Me.lblOp.Visible = showCols
            Me.OutputColumn.Visible = showCols
            Me.OutputColumn.Enabled = showCols
            Me.lblPriority.Visible = showCols
            Me.PriorityColumn.Visible = showCols
            Me.PriorityColumn.Enabled = showCols
            Me.lblForce.Visible = showCols
            Me.ForceColumn.Visible = showCols
            Me.ForceColumn.Enabled = showCols
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dead and Alarm give red, Alert orange, Test blue and OK green. "-" and any other text give
    ''' the plain column color.
    ''' </summary>
    Private Function GetStatusColor(ByVal status As String) As GridBase.CustomColors
        Try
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

    ''' <summary>
    ''' Channels outside 0 to 23 are ignored, and an unchanged mode causes no redraw. A changed row
    ''' is redrawn at once with red as thruColor, which shows only while the mode is invalid and the
    ''' unit type is not "-".
    ''' </summary>
    Public Sub UpdateChannelModeInfo(ByVal chanIndex As Integer, ByVal chanMode As CChanModeSlot.ChanModes)
        Try
            If chanIndex > -1 And chanIndex <= Me.ModeNow.GetUpperBound(0) Then
                If Me.ModeNow(chanIndex) <> chanMode Then
                    Me.ModeNow(chanIndex) = chanMode
                    Me.UpdateRowView(chanIndex + 1, GridBase.CustomColors.Red)
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateChannelModeInfo")
        End Try
    End Sub

#Region "Right click context menu events for setting force and priority"

#Region "Selection help desc changed events"
    'Declares help description events for the grid column cells
    Private Sub UnitTypeColumn_SelectionChanged(ByVal Row As Int32) Handles UnitTypeColumn.SelectionChanged
        ' Row serves as both the grid row and the channel number, so the first channel reads
        ' "CH#1". A negative row clears the help text.
        Try
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                Dim desc As String = "CH#" & Row & ": "
                Select Case Me.UnitTypeColumn.Item(Row)
                    Case ""
                        desc &= "Not dropped"
                    Case "-"
                        desc &= "No DS0 unit"
                    Case Else
                        desc &= Me.UnitTypeColumn.Item(Row)
                End Select
                RaiseEvent OnHelpDescriptionChange(desc)
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UnitTypeColumn_SelectionChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Same wording rules as the unit type column, applied to the status text.
    ''' </summary>
    Private Sub StatusColumn_SelectionChanged(ByVal Row As Int32) Handles StatusColumn.SelectionChanged
        Try
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                Dim desc As String = "CH#" & Row & ": "
                Select Case Me.StatusColumn.Item(Row)
                    Case ""
                        desc &= "Not dropped"
                    Case "-"
                        desc &= "No DS0 unit"
                    Case Else
                        desc &= Me.StatusColumn.Item(Row)
                End Select
                RaiseEvent OnHelpDescriptionChange(desc)
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".StatusColumn_SelectionChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Any text other than blank or "-" counts as AIS declared, since UpdateRowView writes only
    ''' "AIS" or "-" in a valid row.
    ''' </summary>
    Private Sub AisColumn_SelectionChanged(ByVal Row As Int32) Handles AisColumn.SelectionChanged
        Try
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                Dim desc As String = "CH#" & Row & ": "
                Select Case Me.AisColumn.Item(Row)
                    Case ""
                        desc &= "Not dropped"
                    Case "-"
                        desc &= "No channel AIS"
                    Case Else
                        desc &= "Channel AIS declared"
                End Select
                RaiseEvent OnHelpDescriptionChange(desc)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AisColumn_SelectionChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Blank means the row is not dropped, "-" means standing by and any other text (UpdateRowView
    ''' writes "On-line") means dropping.
    ''' </summary>
    Private Sub OutputColumn_SelectionChanged(ByVal Row As Int32) Handles OutputColumn.SelectionChanged
        Try
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                Dim desc As String = "CH#" & Row & ": "
                Select Case Me.OutputColumn.Item(Row)
                    Case ""
                        desc &= "Not dropped"
                    Case "-"
                        desc &= "This channel is standing by to drop traffic"
                    Case Else
                        desc &= "This channel is dropping traffic"
                End Select
                RaiseEvent OnHelpDescriptionChange(desc)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OutputColumn_SelectionChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Describes the shown side, Left or Right, and always adds the right-click hint. A negative
    ''' row clears the text.
    ''' </summary>
    Private Sub PriorityColumn_SelectionChanged(ByVal Row As Int32) Handles PriorityColumn.SelectionChanged
        Try
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                Dim desc As String = "CH#" & Row & ": "
                Select Case Me.PriorityColumn.Item(Row)
                    Case ""
                        desc &= "Not dropped"
                    Case "-"
                        desc &= "No DS0 unit"
                    Case Else
                        desc &= Me.PriorityColumn.Item(Row) & " channel normally drops traffic"
                End Select
                desc &= ControlChars.CrLf & ControlChars.CrLf & "Use Right-Click to edit"
                RaiseEvent OnHelpDescriptionChange(desc)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OutputColumn_SelectionChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Here a blank cell reads as no DS0 unit, while the other columns treat blank as not dropped.
    ''' </summary>
    Private Sub ForceColumn_SelectionChanged(ByVal Row As Int32) Handles ForceColumn.SelectionChanged
        Try
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                Dim desc As String = "CH#" & Row & ": "
                Select Case Me.ForceColumn.Item(Row)
                    Case ""
                        desc &= "No DS0 unit"
                    Case "Forced"
                        desc &= "is forced offline (Test mode)"
                    Case Else
                        desc &= "is not forced offline"
                End Select
                desc &= ControlChars.CrLf & ControlChars.CrLf & "Use Right-Click to edit"
                RaiseEvent OnHelpDescriptionChange(desc)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OutputColumn_SelectionChanged")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Retitles items 0 and 1 with the clicked channel and enables them only when that channel's
    ''' mode is valid. The all-channel items 3 and 4 stay enabled either way.
    ''' </summary>
    Private Sub cmPriority_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmPriority.Popup
        Try
            Dim row As Integer
            Dim ctxMenu As System.Windows.Forms.ContextMenu = CType(sender, System.Windows.Forms.ContextMenu)
            row = Me.PriorityColumn.ClickedRow

            ctxMenu.MenuItems(0).Text = "Set Ch" & row & " priority to Left"
            ctxMenu.MenuItems(1).Text = "Set Ch" & row & " priority to Right"
            Dim ena As Boolean
            ena = Me.ModeNow(row - 1) <> CChanModeSlot.ChanModes.cmInvalid
            ctxMenu.MenuItems(0).Enabled = ena
            ctxMenu.MenuItems(1).Enabled = ena
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmPriorityPopup")
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the force menu: both items name the clicked channel and depend on its mode
    ''' being valid.
    ''' </summary>
    Private Sub cmForce_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmForce.Popup
        Try
            Dim row As Integer
            Dim ctxMenu As System.Windows.Forms.ContextMenu = CType(sender, System.Windows.Forms.ContextMenu)
            row = Me.ForceColumn.ClickedRow

            ctxMenu.MenuItems(0).Text = "Enable Force Offline for Ch" & row
            ctxMenu.MenuItems(1).Text = "Disable Force Offline for Ch" & row
            Dim ena As Boolean
            ena = Me.ModeNow(row - 1) <> CChanModeSlot.ChanModes.cmInvalid
            ctxMenu.MenuItems(0).Enabled = ena
            ctxMenu.MenuItems(1).Enabled = ena
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".cmForcePopup")
        End Try
    End Sub

    ''' <summary>
    ''' Sets one channel's pending priority and its cell, and raises OnValueChange only if the
    ''' channel now differs from the received value. Such a change drops any bulk value from the All
    ''' commands, though GetConfigureCount may derive one again if all 24 still agree.
    ''' </summary>
    Private Sub LeftPri_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim idx As Integer = Me.PriorityColumn.ClickedRow - 1

            Me.PriorityNow(idx) = True
            Me.PriorityColumn.Item(idx + 1) = "Left"
            Me.PriorityColumn.RowEdited(idx + 1) = (Me.PriorityNow(idx) <> Me.PriorityVal(idx))
            If Me.PriorityColumn.RowEdited(idx + 1) Then
                Me.m_BulkPriority = 0
                Me.m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".LeftPriClick")
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of LeftPri_Click with False, shown as Right.
    ''' </summary>
    Private Sub RightPri_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim idx As Integer = Me.PriorityColumn.ClickedRow - 1

            Me.PriorityNow(idx) = False
            Me.PriorityColumn.Item(idx + 1) = "Right"
            Me.PriorityColumn.RowEdited(idx + 1) = (Me.PriorityNow(idx) <> Me.PriorityVal(idx))
            If Me.PriorityColumn.RowEdited(idx + 1) Then
                Me.m_BulkPriority = 0
                Me.m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RightPriClick")
        End Try
    End Sub

    ''' <summary>
    ''' Sets every pending priority to Left (True), but only rows whose cell has text get new text
    ''' and an edit mark. m_IsEdited is recomputed from all pending differences, so choosing Left
    ''' when everything is already Left leaves nothing pending. Otherwise the bulk value 5 is
    ''' stored, and it is sent only when an init datapoint exists.
    ''' </summary>
    Private Sub LeftAll_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            For i As Integer = 0 To 23
                Me.PriorityNow(i) = True
                If Me.PriorityColumn.Item(i + 1) <> "" Then
                    Me.PriorityColumn.Item(i + 1) = "Left"
                    Me.PriorityColumn.RowEdited(i + 1) = (Me.PriorityNow(i) <> Me.PriorityVal(i))
                End If
            Next
            Me.m_IsEdited = Me.checkForChanConfig()
            If Me.m_IsEdited Then
                Me.m_BulkPriority = Me.GetBulkPriorityValue(True)
                RaiseEvent OnValueChange()
            Else
                Me.m_BulkPriority = 0
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".LeftAll_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of LeftAll_Click with False, shown as Right, which gives the bulk value 4.
    ''' </summary>
    Private Sub RightAll_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            For i As Integer = 0 To 23
                Me.PriorityNow(i) = False
                If Me.PriorityColumn.Item(i + 1) <> "" Then
                    Me.PriorityColumn.Item(i + 1) = "Right"
                    Me.PriorityColumn.RowEdited(i + 1) = (Me.PriorityNow(i) <> Me.PriorityVal(i))
                End If
            Next
            Me.m_IsEdited = Me.checkForChanConfig()
            If Me.m_IsEdited Then
                Me.m_BulkPriority = Me.GetBulkPriorityValue(False)
                RaiseEvent OnValueChange()
            Else
                Me.m_BulkPriority = 0
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RightAll_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Turns on the pending force for the clicked channel. Forces are always written per channel,
    ''' so no bulk value is involved.
    ''' </summary>
    Private Sub ForceOn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim idx As Integer = Me.ForceColumn.ClickedRow - 1

            Me.ForceNow(idx) = True
            Me.ForceColumn.Item(idx + 1) = "Forced"
            Me.ForceColumn.RowEdited(idx + 1) = (Me.ForceNow(idx) <> Me.ForceVal(idx))
            If Me.ForceColumn.RowEdited(idx + 1) Then
                Me.m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ForceOnClick")
        End Try
    End Sub

    ''' <summary>
    ''' Turns off the pending force for the clicked channel, raising OnValueChange only if that
    ''' differs from the received value.
    ''' </summary>
    Private Sub ForceOff_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mnuitem As System.Windows.Forms.MenuItem
        Dim ctxMenu As System.Windows.Forms.ContextMenu
        Try
            Dim idx As Integer = Me.ForceColumn.ClickedRow - 1

            Me.ForceNow(idx) = False
            Me.ForceColumn.Item(idx + 1) = "-"
            Me.ForceColumn.RowEdited(idx + 1) = (Me.ForceNow(idx) <> Me.ForceVal(idx))
            If Me.ForceColumn.RowEdited(idx + 1) Then
                Me.m_IsEdited = True
                RaiseEvent OnValueChange()
            End If

            mnuitem = CType(sender, System.Windows.Forms.MenuItem)
            ctxMenu = mnuitem.GetContextMenu()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ForceOffClick")
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Checking the box tints it and marks a clear-tables write as pending. Unchecking recomputes
    ''' m_IsEdited from the remaining differences, so force and priority edits stay pending.
    ''' Unchecks by Init, Cancel, ConfigureDone, Undo and Reset also run this handler when they
    ''' change the box.
    ''' </summary>
    Private Sub cmdClrTbls_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClrTbls.CheckedChanged
        Try
            Me.ClearChTable = Me.cmdClrTbls.Checked
            If Me.cmdClrTbls.Checked Then
                Me.cmdClrTbls.BackColor = Color.Wheat
                Me.m_IsEdited = True
                RaiseEvent OnValueChange()
            Else
                Me.cmdClrTbls.BackColor = System.Drawing.SystemColors.Control
                If Me.m_IsEdited Then
                    Me.m_IsEdited = Me.checkForChanConfig()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' True when a clear-tables write or any force or priority difference is pending. On an
    ''' exception it keeps the current flag.
    ''' </summary>
    Private Function checkForChanConfig() As Boolean
        Try
            If Me.ClearChTable Then
                'val changed
                Return True
            End If

            For idx As Integer = 0 To 23
                If Me.PriorityNow(idx) <> Me.PriorityVal(idx) Then
                    Return True
                End If
                If Me.ForceNow(idx) <> Me.ForceVal(idx) Then
                    Return True
                End If
            Next

            ' When nothing differs, no change is pending.
            Return False
        Catch
            Return Me.m_IsEdited
        End Try
    End Function

#End Region

End Class
