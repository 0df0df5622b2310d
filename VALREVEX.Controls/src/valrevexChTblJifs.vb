' Displays and edits a 24-channel table for one port of a unit. Received group data fills the
' unit-type and status columns and the per-channel mode, priority and force-offline values.
' Context-menu clicks and SetValue edit only the Now arrays, while the Val arrays keep what the
' device last reported, so every pending edit is a channel where the two differ. Init looks up the
' datapoint indices for this port and group, RefreshFromArray reads the arrays and chooses which
' columns or which message to show, and Redraw paints each row through UpdateRowView. Configure
' turns the differences into index/value pairs, collapsing uniform modes or priorities into single
' bulk writes, and pushes the reverse pairs onto undo stacks. ConfigureDone and Undo later keep or
' pop those stacks.
Option Strict On
Imports System.ComponentModel
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
Imports valrevexObjects
''' <summary>
''' The host reaches most members only through the DatapointCustomControl and valrevexCustomControl
''' interfaces, since they are declared Private and exposed only by their Implements clauses.
''' </summary>
Public Class valrevexChTblJifs
    Implements DatapointCustomControl

    ''' <summary>
    ''' Binds each column's context menu and each menu item's handler by fixed item position, so
    ''' reordering the designer's menu items changes which handler an item runs; cmMode item 3 and
    ''' cmPriority item 2 get no handler.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The Popup handlers relabel these menus with the clicked channel before they open, and
        ' the click handlers read the same ClickedRow to pick the channel they edit.
        ModeColumn.ContextMenu = cmMode
        PriorityColumn.ContextMenu = cmPriority
        ForceColumn.ContextMenu = cmForce

        AddHandler Me.cmMode.MenuItems(0).Click, AddressOf Me.ThruMode_Click
        AddHandler Me.cmMode.MenuItems(1).Click, AddressOf Me.DropMode_Click
        AddHandler Me.cmMode.MenuItems(2).Click, AddressOf Me.PtmMode_Click

        AddHandler Me.cmMode.MenuItems(4).Click, AddressOf Me.ThruAll_Click
        AddHandler Me.cmMode.MenuItems(5).Click, AddressOf Me.DropAll_Click

        AddHandler Me.cmPriority.MenuItems(0).Click, AddressOf Me.LeftPri_Click
        AddHandler Me.cmPriority.MenuItems(1).Click, AddressOf Me.RightPri_Click

        AddHandler Me.cmPriority.MenuItems(3).Click, AddressOf Me.LeftAll_Click
        AddHandler Me.cmPriority.MenuItems(4).Click, AddressOf Me.RightAll_Click

        AddHandler Me.cmForce.MenuItems(0).Click, AddressOf Me.ForceOn_Click
        AddHandler Me.cmForce.MenuItems(1).Click, AddressOf Me.ForceOff_Click

        ' Puts the message label where ShowSlaveMsg shows it in place of the unit-type and status
        ' columns.
        lblSlave.Location = New Point(52, 16)
    End Sub


    ''' <summary>
    ''' Handed to the host unchanged through GroupIndex, while Init uses it one lower for its
    ''' datapoint lookups.
    ''' </summary>
    Private m_grpIndex As Integer = 3
    ''' <summary>
    ''' Ports 0 to 2 can edit mode and priority; port 3 takes the path where dpSetModeIndex is -1
    ''' and Configure writes no mode or priority pairs.
    ''' </summary>
    Private m_PortIndex As Integer
    ''' <summary>
    ''' Becomes True only after RefreshFromArray completes a pass; Reset and a failed refresh clear
    ''' it, and Redraw and cmMode_Popup do nothing while it is False.
    ''' </summary>
    Private m_Initialized As Boolean = False

    ''' <summary>
    ''' Zero-based positions within the group data array, found by name in Init. RefreshFromArray
    ''' reads GroupData at these positions, Configure writes them into column 0 of its index table,
    ''' and DatapointAndArrayIndices reports the force, priority and mode ones plus one.
    ''' </summary>
    Private dpChanTypeIndex As Integer
    Private dpChanStatusIndex As Integer
    Private dpSetModeIndex As Integer
    Private dpOnlineIndex As Integer
    Private dpModeIndex As Integer
    Private dpForceIndex As Integer
    Private dpAisIndex As Integer
    Private dpPriorityIndex As Integer
    Private dpClrChanTblIndex As Integer
    Private dpBulkModeIndex As Integer
    Private dpBulkPriorityIndex As Integer
    Private dpFlashVersionIndex As Integer
    Private dpJvtOnlineIndex As Integer
    Private dpJvtModeIndex As Integer
    Private dpJvtSlotIndex As Integer
    Private dpJvtStatusIndex As Integer

    ''' <summary>
    ''' Per-channel state for channels 0 to 23: Now holds what the user has set, Val holds the value
    ''' last read from GroupData. RefreshFromArray sets both to the received value, edits change
    ''' only Now, and Cancel copies Val back into Now.
    ''' </summary>
    Private ModeNow(23) As String
    Private ModeVal(23) As String
    Private PriorityNow(23) As Boolean
    Private PriorityVal(23) As Boolean
    Private ForceNow(23) As Boolean
    Private ForceVal(23) As Boolean
    ''' <summary>
    ''' Display-only values from the last refresh; the control never edits them or writes them back.
    ''' </summary>
    Private AisVal(23) As Boolean
    Private OnlineVal(23) As Boolean
    ''' <summary>
    ''' Read from element 0 of the flash version datapoint; cmMode_Popup tests it to decide whether
    ''' PTM can be chosen.
    ''' </summary>
    Private VersionVal As Single
    Private JvtStatusVal As Boolean

    ''' <summary>
    ''' Set by GetConfigureCount to Drop or Thru, or to Left or Right, when an edit leaves all 24
    ''' channels uniform, and then read by Configure; an empty string means per-channel writes.
    ''' UndoMode and UndoPriority carry the same decision for the received values, set by
    ''' GetUndoCount.
    ''' </summary>
    Private BulkMode As String
    Private BulkPriority As String
    Private UndoPriority As String
    Private UndoMode As String

    ''' <summary>
    ''' Mirrors the clear-tables toggle. It counts as an edit on its own in checkForChanConfig and
    ''' adds one pair in Configure.
    ''' </summary>
    Private ClearChTable As Boolean = False
    Private m_IsEdited As Boolean


    Private IsNotActive As Boolean
    ''' <summary>
    ''' Parallel stacks: Configure adds one values array and one indices array per send, and Undo or
    ''' a Cancelled ConfigureDone removes the last of each. Collection is one-based, so Item(Count)
    ''' is the top entry.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection
    ''' <summary>
    ''' Text shown when the port has no slot assigned; Init swaps it by IsSdh and Reset restores
    ''' this default.
    ''' </summary>
    Private m_MsgUnassignedSlot As String = "No JIFport slot is assigned to this JVT"

    Private m_IsSdh As Boolean = False

    ''' <summary>
    ''' Raised after each user or SetValue edit that changes state, so the host can recount and
    ''' offer sending.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    ''' <summary>
    ''' Errors are caught in each method and raised here with a Name.Method tag instead of being
    ''' thrown to the host.
    ''' </summary>
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    <CategoryAttribute("_VistaNET")> _
    <DescriptionAttribute("The subscription group index for this datapoint")> _
    <DefaultValueAttribute(0)> _
    Public Property PortIndex() As Integer
        Get
            Return m_PortIndex
        End Get
        Set(ByVal Value As Integer)
            m_PortIndex = Value
            ' A new port after the first refresh wipes all arrays and columns, because the Now and
            ' Val data belong to the old port; Init must run again to look up the new port's
            ' datapoints.
            If m_Initialized Then
                Reset() ' reset all the data on the form
            End If
        End Set
    End Property

    <CategoryAttribute("_VistaNET")> _
    <DescriptionAttribute("The subscription group index for this datapoint")> _
    <DefaultValueAttribute(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return m_grpIndex
        End Get
        Set(ByVal Value As Integer)
            m_grpIndex = Value
        End Set
    End Property
    '

    Public Sub GetValueArray(ByRef Values As System.Array)
        ' Always hands back Nothing, so a caller gets no flat value list from this control.
        Values = Nothing
    End Sub

    ''' <summary>
    ''' Always hands back Nothing; the per-channel index table comes from DatapointAndArrayIndices
    ''' instead.
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    Public Property IsSdh() As Boolean
        Get
            Return m_IsSdh
        End Get
        Set(value As Boolean)
            m_IsSdh = value
        End Set
    End Property

    '------------------------------------------------------------------------------------
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.JifsClrChTbls
        End Get
    End Property
    '------------------------------------------------------------------------------------
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Me.m_grpIndex
        End Get
    End Property
    '-------------------------------------------------------------------------------
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ' BothSides is ignored. GetConfigureCount also sets BulkMode and BulkPriority as a side
        ' effect of counting.
        Return CShort(GetConfigureCount())
    End Function

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property
    '------------------------------------------------------------------------------------
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            ' Reports the length of the last pushed undo values array, which is the pair Undo
            ' would hand out next; 0 when the stack is empty.
            If UndoValuesCollection.Count <> 0 Then
                Dim Values As System.Array = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array)
                Return CShort(Values.Length)
            Else
                Return 0
            End If
        End Get
    End Property

    '---------------------------------------------------------------------------------------------------------
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim Ind As System.Array = Nothing
            Dim Size As Integer

            Try
                ' Each array has 24 elements, so the table has 72 rows: rows 0 to 23 name the
                ' force datapoint per channel, 24 to 47 priority, 48 to 71 mode. Column 0 holds
                ' the datapoint index plus one, the one-based form that SetValue subtracts one
                ' from, and column 1 the channel; channel 5 appears on rows 5, 29 and 53.
                Size = ModeVal.Length + PriorityVal.Length + ForceVal.Length

                Ind = System.Array.CreateInstance(System.Type.GetType("System.Int32"), Size, 2)
                For n As Integer = 0 To 23
                    Ind.SetValue(dpForceIndex + 1, n, 0)
                    Ind.SetValue(n, n, 1)

                    Ind.SetValue(dpPriorityIndex + 1, 24 + n, 0)
                    Ind.SetValue(n, 24 + n, 1)

                    Ind.SetValue(dpModeIndex + 1, 48 + n, 0)
                    Ind.SetValue(n, 48 + n, 1)
                Next

                Return Ind

            Catch ex As Exception
                ' On failure the host gets Nothing along with the error event.
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                Return Nothing
            End Try

        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        ' Returns 0 whatever value is passed.
        Return CByte(0)
    End Function
    '------------------------------------------------------------------------------------
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadWriteAccess
        End Get
    End Property

    '------------------------------------------------------------------------------------
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            ' get the datapoint indexes
            Dim ports As Global.VALREVEX.Service.Data.IUnit = CType(Obj, Global.VALREVEX.Service.Data.IUnit)
            If ports Is Nothing Then
                Exit Sub
            End If

            If Me.m_Initialized = False Then
                ' Before the first refresh the grid stays hidden behind a wide loading label.
                ShowSlaveMsg(True, "Channel Unit Information is loading...", False, 350)
            End If

            ' Each port reads its own set of per-channel datapoints through a one-letter name
            ' suffix: each step up in m_PortIndex moves one character down from Chr(83), so ports
            ' 0 to 3 get four distinct letters.
            Dim col As Char = Chr(83 - m_PortIndex)
            ' valrevexGrpIndex is one-based, but DatapointIndexByName takes a zero-based group. The
            ' default 3 becomes group 2.
            Dim GrpIndex As Integer = m_grpIndex - 1

            dpChanTypeIndex = ports.DatapointIndexByName(GrpIndex, "ChanType" & col)
            dpChanStatusIndex = ports.DatapointIndexByName(GrpIndex, "ChanStatus" & col)

            ' Port 3 gets no set-mode lookup; Configure's mode and priority writes are guarded by
            ' m_PortIndex below 3, so -1 is never written.
            If m_PortIndex = 3 Then
                dpSetModeIndex = -1 ' Jvt does not set mode
            Else
                dpSetModeIndex = ports.DatapointIndexByName(GrpIndex, "SetChanMode" & col)
            End If

            dpBulkModeIndex = ports.DatapointIndexByName(GrpIndex, "MultiMode" & col)
            dpBulkPriorityIndex = ports.DatapointIndexByName(GrpIndex, "MultiPriority" & col)
            dpOnlineIndex = ports.DatapointIndexByName(GrpIndex, "ChanOnline" & col)
            dpAisIndex = ports.DatapointIndexByName(GrpIndex, "ChanAis" & col)
            dpModeIndex = ports.DatapointIndexByName(GrpIndex, "ChanMode" & col)
            dpForceIndex = ports.DatapointIndexByName(GrpIndex, "ChanForce" & col)
            dpPriorityIndex = ports.DatapointIndexByName(GrpIndex, "ChanPriority" & col)
            ' These names carry no port suffix, so every port shares them; RefreshFromArray picks
            ' this port's entry from the Jvt arrays by m_PortIndex.
            dpClrChanTblIndex = ports.DatapointIndexByName(GrpIndex, "ClrChanTables")
            dpFlashVersionIndex = ports.DatapointIndexByName(GrpIndex, "FlashVersion")
            dpJvtOnlineIndex = ports.DatapointIndexByName(GrpIndex, "JvtOnline")
            dpJvtModeIndex = ports.DatapointIndexByName(GrpIndex, "JvtMode")
            dpJvtSlotIndex = ports.DatapointIndexByName(GrpIndex, "JvtSlotAssigned")
            dpJvtStatusIndex = ports.DatapointIndexByName(GrpIndex, "JvtStatus")

            If IsSdh Then
                m_MsgUnassignedSlot = "No TIFport slot is assigned to this CBUS"
            Else
                m_MsgUnassignedSlot = "No JIFport slot is assigned to this JVT"
            End If

            ' Init may run with no data; the loading label then stays until a later
            ' RefreshFromArray call.
            If Not (Data Is Nothing) Then
                RefreshFromArray(Data)
            End If

            ' reset the flag on init 
            m_IsEdited = False
            cmdClrTbls.Checked = False

        Catch ex As Exception
            ' A failed lookup or refresh disables the control, which stops RefreshFromArray,
            ' Redraw and SetValue from acting until Enabled is set again.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub
    '------------------------------------------------------------------------------------

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' if the control is enabled (i.e. visible) we update else we don't refresh the data (it is invisible any way)
            If Me.Enabled = True And (m_IsEdited = False) And (Not GroupData Is Nothing) Then
                ' let pending messages be processed first, otherwise the control may become unresponsive
                System.Windows.Forms.Application.DoEvents()

                ' Slot, mode and online flags are arrays over ports, read at m_PortIndex. With no
                ' slot the message replaces the grid and the method returns before m_Initialized
                ' is set, so Redraw and the mode menu stay inactive.
                Dim SlotAssigned As Boolean = CBool(CType(GroupData.GetValue(dpJvtSlotIndex), System.Array).GetValue(m_PortIndex))

                If Not SlotAssigned Then
                    ShowSlaveMsg(True, m_MsgUnassignedSlot, False, 125)
                    Exit Sub
                End If
                Dim Mode As Integer = CInt(CType(GroupData.GetValue(dpJvtModeIndex), System.Array).GetValue(m_PortIndex))
                Dim JvtOnline As Boolean = CBool(CType(GroupData.GetValue(dpJvtOnlineIndex), System.Array).GetValue(m_PortIndex))

                ' Modes 192 and 128 both show the TIE message, and only 128 also shows the edit
                ' columns. Otherwise the edit columns appear for mode 0 or 128 on ports 0 to 2:
                ' port 1 online in mode 0 shows the full grid, while port 3 online in mode 0 shows
                ' only unit type and status.
                If Mode = 192 OrElse Mode = 128 Then
                    ShowSlaveMsg(True, "No information on channel units available in TIE modes", (Mode = 128))
                ElseIf Not JvtOnline Then
                    ShowSlaveMsg(True, "See companion unit for channel information", ((Mode = 0) OrElse (Mode = 128)) AndAlso (m_PortIndex < 3))
                Else
                    ShowSlaveMsg(False, "", ((Mode = 0) OrElse (Mode = 128)) AndAlso (m_PortIndex < 3))
                End If

                ' Unit type and status are copied only when the label is hidden, which after the
                ' branch above means online and not in a TIE mode; grid rows are one-based and the
                ' arrays zero-based, so channel 0 lands on row 1.
                If JvtOnline = True AndAlso lblSlave.Visible = False Then
                    Dim ChanTypes As System.Array = CType(GroupData.GetValue(dpChanTypeIndex), System.Array)
                    Dim ChanStatus As System.Array = CType(GroupData.GetValue(dpChanStatusIndex), System.Array)

                    For n As Integer = 0 To 23
                        UnitTypeColumn(n + 1) = ChanTypes.GetValue(n).ToString
                        StatusColumn(n + 1) = ChanStatus.GetValue(n).ToString
                        StatusColumn.RowColor(n + 1) = GetStatusColor(StatusColumn(n + 1))
                    Next
                End If

                ' Editable values load under the same mode and port test that shows the edit
                ' columns, and both Now and Val take the received value. Because this whole block
                ' runs only while m_IsEdited is False, a periodic refresh cannot overwrite edits
                ' that have not been sent or cancelled.
                If (Mode = 0 OrElse Mode = 128) AndAlso m_PortIndex < 3 Then
                    JvtStatusVal = CBool(CType(GroupData.GetValue(dpJvtStatusIndex), System.Array).GetValue(m_PortIndex))
                    VersionVal = CSng(CType(GroupData.GetValue(dpFlashVersionIndex), System.Array).GetValue(0))
                    Dim Online As System.Array = CType(GroupData.GetValue(dpOnlineIndex), System.Array)
                    Dim ModeG As System.Array = CType(GroupData.GetValue(dpModeIndex), System.Array)
                    Dim Force As System.Array = CType(GroupData.GetValue(dpForceIndex), System.Array)
                    Dim Ais As System.Array = CType(GroupData.GetValue(dpAisIndex), System.Array)
                    Dim Priority As System.Array = CType(GroupData.GetValue(dpPriorityIndex), System.Array)

                    For j As Integer = 0 To 23
                        ForceNow(j) = CBool(Force.GetValue(j))
                        ForceVal(j) = ForceNow(j)
                        PriorityNow(j) = CBool(Priority.GetValue(j))
                        PriorityVal(j) = PriorityNow(j)
                        ModeVal(j) = ModeG.GetValue(j).ToString
                        ModeNow(j) = ModeVal(j)
                        OnlineVal(j) = CBool(Online.GetValue(j))
                        AisVal(j) = CBool(Ais.GetValue(j))
                    Next
                End If

                ' set the flags accordingly
                m_Initialized = True

                ' Redraw runs even when the edit columns are hidden; its disabled-column branch
                ' then only resets the unit-type colors.
                Redraw()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
            ' Clearing the flag keeps Redraw and the mode menu inactive until a refresh succeeds.
            m_Initialized = False
        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            ' If the control has been totally Initialized then proceed
            If m_IsEdited Then
                ' Cancel returns every Now value to Val. Only the mode column is rewritten
                ' directly, and UpdateRowView then refreshes the priority and force cells of rows
                ' whose edited mark is clear.
                If ForceColumn.Enabled Then
                    ForceColumn.CancelEdited()
                End If
                If PriorityColumn.Enabled Then
                    PriorityColumn.CancelEdited()
                End If
                If ModeColumn.Enabled Then
                    ModeColumn.CancelEdited()
                End If

                For n As Integer = 0 To 23
                    ForceNow(n) = ForceVal(n)
                    PriorityNow(n) = PriorityVal(n)
                    ModeNow(n) = ModeVal(n)
                    If ModeColumn.Enabled Then
                        ModeColumn(n + 1) = ModeNow(n)
                        UpdateRowView(n + 1, ModeNow(n))
                    End If

                Next
                m_IsEdited = False
                ' Unchecking the toggle when it was checked raises cmdClrTbls_CheckedChanged,
                ' which clears ClearChTable as well.
                cmdClrTbls.Checked = False
            End If


        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Cancel")
        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        Dim i, cnt, NumBytes As Integer
        Dim PortValues, PortIndices As System.Array
        Dim OpMode, OpPriority As Boolean

        ConfigValues = Nothing
        ConfigIndices = Nothing

        ' With nothing edited both outputs stay Nothing and no undo entry is pushed.
        If Not m_IsEdited Then
            Exit Sub
        End If

        Try

            ' Find out the size of the values array and create the output
            NumBytes = GetConfigureCount()
            cnt = GetUndoCount()

            ' Index tables are N by 2: column 0 the datapoint index, column 1 the channel, or 0
            ' for group-wide datapoints such as the bulk and clear-tables ones.
            ConfigIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), NumBytes, 2)
            ConfigValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), NumBytes)
            PortIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), cnt, 2)

            PortValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), cnt)

            i = 0
            ' Go through the valrevex grid to see what has been changed
            For n As Integer = 0 To 23
                ' Force differences are written per channel; the cell value is the new Boolean.
                If ForceNow(n) <> ForceVal(n) Then

                    ConfigIndices.SetValue(dpForceIndex, i, 0)
                    ConfigIndices.SetValue(CObj(n), i, 1)
                    ConfigValues.SetValue(ForceNow(n), i)

                    i = i + 1
                End If
            Next


            If (m_PortIndex >= 0) AndAlso (m_PortIndex < 3) Then

                ' A bulk write covers all 24 channels with one pair at array index 0, and the
                ' per-channel loop below then skips whichever of mode or priority went out in
                ' bulk; if both did, the loop is skipped entirely.
                If BulkMode <> "" Then
                    ConfigIndices.SetValue(dpBulkModeIndex, i, 0)
                    ConfigIndices.SetValue(0, i, 1)
                    ConfigValues.SetValue(BulkMode, i)

                    i = i + 1
                End If
                If BulkPriority <> "" Then
                    ConfigIndices.SetValue(dpBulkPriorityIndex, i, 0)
                    ConfigIndices.SetValue(0, i, 1)
                    ConfigValues.SetValue(BulkPriority, i)

                    i = i + 1
                End If

                If BulkMode = "" Or BulkPriority = "" Then
                    For n As Integer = 0 To 23
                        OpMode = False
                        If BulkMode = "" Then
                            OpMode = (ModeNow(n) <> ModeVal(n))
                        End If

                        OpPriority = False
                        If BulkPriority = "" Then
                            OpPriority = (PriorityNow(n) <> PriorityVal(n))
                        End If

                        ' A channel whose mode or priority changed gets one combined set-mode
                        ' value: 2 if its priority is Left, plus 1 for Drop or 5 for PTM, and 0
                        ' for Thru. Drop with Left gives 3, PTM with Right gives 5, Thru with Left
                        ' gives 2.
                        If OpMode = True Or OpPriority = True Then
                            ConfigIndices.SetValue(dpSetModeIndex, i, 0)
                            ConfigIndices.SetValue(n, i, 1)
                            Dim data As Integer = 0
                            If OpMode = True And OpPriority = True Then
                                If PriorityNow(n) Then data = data + 2
                                Select Case ModeNow(n)
                                    Case "Drop"
                                        data = data + 1
                                    Case "PTM"
                                        data = data + 5
                                End Select
                            ElseIf OpMode = True Then
                                ' Only the mode part is sent per channel here, so the priority
                                ' weight comes from a bulk Left priority or the channel's own
                                ' current priority.
                                If (BulkPriority = "Left") OrElse PriorityNow(n) Then
                                    data = data + 2 ' priority left
                                End If

                                Select Case ModeNow(n)
                                    Case "Drop"
                                        data = data + 1
                                    Case "PTM"
                                        data = data + 5
                                End Select

                            ElseIf OpPriority Then
                                ' Only priority changed on this channel; the mode weight comes
                                ' from a bulk Drop, or else from the channel's current mode.
                                If PriorityNow(n) Then
                                    data = data + 2
                                End If
                                If BulkMode = "Drop" Then
                                    data = data + 1 ' drop
                                Else ' Mode Now
                                    Select Case ModeNow(n)
                                        Case "Drop"
                                            data = data + 1
                                        Case "PTM"
                                            data = data + 5
                                    End Select
                                End If
                            End If
                            ConfigValues.SetValue(data, i)
                            i = i + 1
                        End If
                    Next
                End If
            End If


            ' The clear-tables pair carries the toggle state, which is checked whenever
            ' ClearChTable is set.
            If ClearChTable Then
                ConfigIndices.SetValue(dpClrChanTblIndex, i, 0)
                ConfigIndices.SetValue(0, i, 1)
                ConfigValues.SetValue(cmdClrTbls.Checked, i)

                i = i + 1
            End If

            ' approach to building the undo data
            i = 0

            ' Undo pairs carry the received Val side for the same datapoints, so sending them
            ' restores the state before this Configure; the clear-tables write has no undo pair.
            For n As Integer = 0 To 23
                If ForceVal(n) <> ForceNow(n) Then
                    PortIndices.SetValue(dpForceIndex, i, 0)
                    PortIndices.SetValue(n, i, 1)

                    PortValues.SetValue(ForceVal(n), i)

                    i = i + 1
                End If
            Next

            If (m_PortIndex >= 0) AndAlso (m_PortIndex < 3) Then
                ' UndoMode and UndoPriority are set only when all 24 received values were uniform
                ' and that part changed, in which case one bulk pair restores them.
                If UndoMode <> "" Then
                    PortIndices.SetValue(dpBulkModeIndex, i, 0)
                    PortIndices.SetValue(0, i, 1)
                    PortValues.SetValue(UndoMode, i)

                    i = i + 1
                End If
                If UndoPriority <> "" Then
                    PortIndices.SetValue(dpBulkPriorityIndex, i, 0)
                    PortIndices.SetValue(0, i, 1)
                    PortValues.SetValue(UndoPriority, i)

                    i = i + 1
                End If

                If UndoMode = "" Or UndoPriority = "" Then
                    For n As Integer = 0 To 23
                        OpMode = False
                        If UndoMode = "" Then
                            OpMode = (ModeNow(n) <> ModeVal(n))
                        End If

                        OpPriority = False
                        If UndoPriority = "" Then
                            OpPriority = (PriorityNow(n) <> PriorityVal(n))
                        End If

                        If (OpMode = True) Or (OpPriority = True) Then
                            PortIndices.SetValue(dpSetModeIndex, i, 0)
                            PortIndices.SetValue(n, i, 1)
                            Dim data As Int32 = 0

                            ' Restored values use the same weights as the forward encoding but
                            ' from the Val arrays; a channel received as Drop with Right priority
                            ' is restored with 1.
                            If PriorityVal(n) Then
                                data += 2
                            End If

                            Select Case ModeVal(n)
                                Case "Drop"
                                    data += 1
                                Case "PTM"
                                    data += 5
                            End Select

                            PortValues.SetValue(data, i)
                            i = i + 1
                        End If
                    Next

                End If
            End If

            ' The undo arrays are pushed before the host knows the outcome; a Cancelled
            ' ConfigureDone pops them again.
            UndoValuesCollection.Add(PortValues)
            UndoIndicesCollection.Add(PortIndices)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Function GetConfigureCount() As Integer
        ' Must stay in step with Configure's write loops, since Configure sizes its output arrays
        ' from this count and any extra write would fall past the end.
        Dim c As Integer
        Try
            If Not m_IsEdited Then
                Return 0
            Else
                c = 0
                Dim pcnt, NewPriCnt, ppri, NewModeCnt, ppmd, pci As Integer
                Dim PriChanged, ModChanged As Boolean
                ppmd = 0
                ppri = 0
                pci = 0
                pcnt = 0
                NewPriCnt = 0
                NewModeCnt = 0
                PriChanged = False
                ModChanged = False
                BulkMode = ""
                BulkPriority = ""

                ' For ports 0 to 2 the loop gathers totals over the current values (Left
                ' priorities, Drop modes, Thru modes) and counts of channels that differ from the
                ' received values.
                If (m_PortIndex >= 0) AndAlso (m_PortIndex < 3) Then
                    For icnt As Integer = 0 To 23
                        If ForceNow(icnt) <> ForceVal(icnt) Then
                            c = c + 1
                        End If

                        If PriorityNow(icnt) Then
                            ppri = ppri + 1
                        End If
                        If ModeNow(icnt) = "Drop" Then
                            pcnt = pcnt + 1
                        ElseIf ModeNow(icnt) = "Thru" Then
                            ppmd = ppmd + 1
                        End If
                        If PriorityNow(icnt) <> PriorityVal(icnt) Then
                            pci = pci + 1
                            PriChanged = True
                        End If
                        If ModeNow(icnt) <> ModeVal(icnt) Then
                            NewModeCnt = NewModeCnt + 1
                            ModChanged = True
                        End If
                        ' A channel changed in both mode and priority is counted in both
                        ' NewModeCnt and pci, but Configure sends it as a single set-mode pair, so
                        ' NewPriCnt subtracts it once.
                        If (ModeNow(icnt) <> ModeVal(icnt)) And (PriorityNow(icnt) <> PriorityVal(icnt)) Then
                            NewPriCnt = NewPriCnt + 1
                        End If
                    Next
                    ' if all channel priorities are set to a single value 
                    If ppri = 24 And PriChanged Then
                        pci = 1
                        NewPriCnt = 0
                        BulkPriority = "Left"
                    ElseIf ppri = 0 And PriChanged Then
                        pci = 1
                        NewPriCnt = 0
                        BulkPriority = "Right"
                    End If
                    ' if all channel modes are set to a single value
                    If pcnt = 24 And ModChanged Then
                        NewModeCnt = 1
                        NewPriCnt = 0
                        BulkMode = "Drop"
                    ElseIf ppmd = 24 And ModChanged Then
                        NewModeCnt = 1
                        NewPriCnt = 0
                        BulkMode = "Thru"
                    End If
                    ' The total if priorties and modes is one dpset message and possibly more dpMode messages
                    c = c + NewModeCnt + pci - NewPriCnt

                End If

                ' The clear-tables pair is counted on every port.
                If ClearChTable Then
                    c = c + 1
                End If

                Return c
            End If

        Catch ex As Exception
            ' Any error counts as nothing to send.
            Return 0
        End Try
    End Function
    '------------------------------------------------------------------------------------
    Private Function GetUndoCount() As Integer
        Dim c As Integer
        Try
            ' Counts the undo pairs the way GetConfigureCount counts forward pairs, but the
            ' uniformity test looks at the received Val arrays, because the undo restores them.
            If Not (m_IsEdited) Then
                Return 0
            Else
                c = 0
                Dim pri_cnt, NewPriCnt, pri, NewModeCnt, ppmd, ptri As Integer
                Dim PChanged, ModChanged As Boolean

                UndoMode = ""
                UndoPriority = ""

                If (m_PortIndex >= 0) AndAlso (m_PortIndex < 3) Then
                    ppmd = 0
                    ptri = 0
                    pri = 0
                    pri_cnt = 0
                    NewPriCnt = 0
                    NewModeCnt = 0
                    PChanged = False
                    ModChanged = False
                    For icnt As Integer = 0 To 23

                        If ForceVal(icnt) <> ForceNow(icnt) Then
                            c += 1
                        End If

                        If PriorityVal(icnt) Then
                            pri += 1
                        End If

                        If ModeVal(icnt) = "Drop" Then
                            ppmd += 1
                        ElseIf ModeVal(icnt) = "Thru" Then
                            ptri += 1
                        End If

                        If PriorityNow(icnt) <> PriorityVal(icnt) Then
                            pri_cnt = pri_cnt + 1
                            PChanged = True
                        End If

                        If ModeNow(icnt) <> ModeVal(icnt) Then
                            NewModeCnt = NewModeCnt + 1
                            ModChanged = True
                        End If

                        If (ModeNow(icnt) <> ModeVal(icnt)) And (PriorityNow(icnt) <> PriorityVal(icnt)) Then
                            NewPriCnt = NewPriCnt + 1
                        End If
                    Next
                    ' Example: all 24 channels were received as Left and the user set some to
                    ' Right; one bulk Left pair undoes them all, whatever the per-channel edits
                    ' were.
                    If pri = 24 And PChanged = True Then
                        pri_cnt = 1
                        NewPriCnt = 0
                        UndoPriority = "Left"
                    ElseIf pri = 0 And PChanged = True Then
                        pri_cnt = 1
                        NewPriCnt = 0
                        UndoPriority = "Right"
                    End If
                    If ppmd = 24 And ModChanged = True Then
                        NewModeCnt = 1
                        NewPriCnt = 0
                        UndoMode = "Drop"
                    ElseIf ptri = 24 And ModChanged Then
                        NewModeCnt = 1
                        NewPriCnt = 0
                        UndoMode = "Thru"
                    End If
                    ' Force differences plus mode changes plus priority changes, minus channels
                    ' counted twice; the clear-tables write adds nothing here.
                    c = c + NewModeCnt + pri_cnt - NewPriCnt
                End If
                Return c
            End If

        Catch ex As Exception
            Return 0
        End Try
    End Function
    '-------------------------------------------------------------------------------
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            ' Acts only while edits are pending.
            If m_IsEdited = True Then
                Select Case Result
                    Case ConfigureResult.StageSuccessful
                        ' do not get rid of the undo(s) 
                        ' note that the values are up to date with what is graphically displayed
                        If ForceColumn.Enabled Then
                            ForceColumn.CancelEdited()
                        End If
                        If PriorityColumn.Enabled Then
                            PriorityColumn.CancelEdited()
                        End If

                        If ModeColumn.Enabled Then
                            ModeColumn.CancelEdited()
                        End If
                        cmdClrTbls.Checked = False
                        System.Windows.Forms.Application.DoEvents()
                        m_IsEdited = False
                    Case ConfigureResult.Cancelled
                        If UndoValuesCollection.Count > 0 Then
                            ' Drops the undo values and indices arrays that Configure pushed for
                            ' the attempt that was cancelled.
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If UndoIndicesCollection.Count > 0 Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If

                End Select
            End If
        Catch
        End Try
    End Sub
    '-------------------------------------------------------------------------------
    Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
        Try
            ' Hands the host the latest undo pair to send and drops it from both stacks. The Now
            ' arrays keep the user's values, and the next RefreshFromArray replaces them once
            ' m_IsEdited is False.
            If UndoValuesCollection.Count > 0 Then
                Values = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection.Item(UndoIndicesCollection.Count), Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                ' ok now everything is undone - then we should set everthing to unedited mode 
                If ForceColumn.Enabled Then
                    ForceColumn.CancelEdited()
                End If
                If PriorityColumn.Enabled Then
                    PriorityColumn.CancelEdited()
                End If
                If ModeColumn.Enabled Then
                    ModeColumn.CancelEdited()
                End If
                m_IsEdited = False
                cmdClrTbls.Checked = False
            End If
        Catch
        End Try
    End Sub

    '-------------------------------------------------------------------------------
    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            ' If the control has been totally Initialized  then proceed
            If (Me.Enabled = True) Then
                ' Which datapoint index is it referring to 

                Select Case (DatapointIndex - 1)
                    ' The Case values are the fields set by Init, compared at run time; any other
                    ' datapoint is ignored.
                    Case dpModeIndex
                        ' first check the status against the current display status 
                        If ModeNow(ArrayIndex) <> Value.ToString Then
                            ModeNow(ArrayIndex) = Value.ToString
                            If ModeColumn.Enabled Then
                                ModeColumn.RowEdited(ArrayIndex + 1) = (ModeNow(ArrayIndex) <> ModeVal(ArrayIndex))
                                If ModeColumn.RowEdited(ArrayIndex + 1) Then
                                    ModeColumn(ArrayIndex + 1) = ModeNow(ArrayIndex)
                                End If
                            End If
                            m_IsEdited = True
                            RaiseEvent OnValueChange()
                        End If

                    Case dpForceIndex
                        ' first check the status against the current display status 
                        If ForceNow(ArrayIndex) <> CBool(Value) Then
                            ForceNow(ArrayIndex) = CBool(Value)
                            If ForceColumn.Enabled Then
                                ForceColumn.RowEdited(ArrayIndex + 1) = (ForceNow(ArrayIndex) <> ForceVal(ArrayIndex))
                                If ForceColumn.RowEdited(ArrayIndex + 1) Then
                                    If ForceNow(ArrayIndex) Then
                                        ForceColumn(ArrayIndex + 1) = "Forced"
                                    Else
                                        ForceColumn(ArrayIndex + 1) = "-"
                                    End If
                                End If
                            End If
                            m_IsEdited = True
                            RaiseEvent OnValueChange()
                        End If

                    Case dpPriorityIndex
                        ' first check the status against the current display status 
                        If PriorityNow(ArrayIndex) <> CBool(Value) Then
                            PriorityNow(ArrayIndex) = CBool(Value)
                            If PriorityColumn.Enabled Then
                                PriorityColumn.RowEdited(ArrayIndex + 1) = (PriorityNow(ArrayIndex) <> PriorityVal(ArrayIndex))
                                If PriorityColumn.RowEdited(ArrayIndex + 1) Then
                                    If PriorityNow(ArrayIndex) Then
                                        PriorityColumn(ArrayIndex + 1) = "Left"
                                    Else
                                        PriorityColumn(ArrayIndex + 1) = "Right"
                                    End If
                                End If
                            End If
                            m_IsEdited = True
                            RaiseEvent OnValueChange()
                        End If

                End Select
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub
    '-------------------------------------------------------------------------------------------------
    Private Sub Reset()
        ' Restores the state for a new port: Now and Val both Left priority with no force and
        ' empty modes, edit columns hidden, and m_Initialized cleared in Finally even if a column
        ' reset throws.
        Try

            VersionVal = 0
            JvtStatusVal = False
            For n As Integer = 0 To 23
                ForceNow(n) = False
                ForceVal(n) = False
                PriorityNow(n) = True
                PriorityVal(n) = True
                OnlineVal(n) = False
                AisVal(n) = False
                ModeVal(n) = ""
                ModeNow(n) = ""
            Next

            ' Hides the message label and shows unit type and status, while the edit columns stay
            ' hidden until a refresh shows them.
            lblSlave.Visible = False

            UnitTypeColumn.Reset()
            StatusColumn.Reset()

            lblName.Visible = False
            UnitTypeColumn.Visible = True

            lblStatus.Visible = False
            StatusColumn.Visible = True

            UnitTypeColumn.Enabled = True
            StatusColumn.Enabled = True
            AisColumn.Reset()
            OutputColumn.Reset()
            ModeColumn.Reset()
            PriorityColumn.Reset()
            ForceColumn.Reset()
            lblAis.Visible = False
            AisColumn.Visible = False
            lblOp.Visible = False
            OutputColumn.Visible = False
            lblMode.Visible = False
            ModeColumn.Visible = False
            lblPriority.Visible = False
            PriorityColumn.Visible = False
            lblForce.Visible = False
            ForceColumn.Visible = False
            m_IsEdited = False
            cmdClrTbls.Checked = False

            m_MsgUnassignedSlot = "No JIFport slot is assigned to this JVT"

        Catch ex As Exception
        Finally
            m_Initialized = False
        End Try

    End Sub
    '-------------------------------------------------------------------------------
    Private Sub ResetData()
        ' Clears only the received values and column contents, leaving the Now arrays and
        ' m_Initialized unchanged; PriorityVal becomes Right here, where Reset makes it Left.
        Try
            For n As Integer = 0 To 23
                ForceVal(n) = False
                PriorityVal(n) = False
                OnlineVal(n) = False
                AisVal(n) = False
                ModeVal(n) = ""
            Next

            UnitTypeColumn.Reset()
            StatusColumn.Reset()

            AisColumn.Reset()
            OutputColumn.Reset()
            ModeColumn.Reset()
            PriorityColumn.Reset()
            ForceColumn.Reset()
        Catch
        End Try
    End Sub
    '-------------------------------------------------------------------------------
    Private Sub Redraw(Optional ByVal isInit As Boolean = False)
        Try
            ' if the control is enabled (i.e. visible) we update else we don't refresh the data (it is invisible any way)
            If (Me.Enabled = True And m_Initialized = True) Then
                Dim i As Integer

                ' A CDR unit in rows 1 to 6 has its type, status and color copied to the rows 6,
                ' 12 and 18 further down; a CDR in row 2 also fills rows 8, 14 and 20, overwriting
                ' what RefreshFromArray put there.
                If (UnitTypeColumn.Enabled) AndAlso (StatusColumn.Enabled) Then

                    For i = 1 To 6
                        If UnitTypeColumn(i) = "CDR" Then
                            UnitTypeColumn(i + 6) = "CDR"
                            UnitTypeColumn(i + 12) = "CDR"
                            UnitTypeColumn(i + 18) = "CDR"

                            StatusColumn(i + 6) = StatusColumn(i)
                            StatusColumn(i + 12) = StatusColumn(i)
                            StatusColumn(i + 18) = StatusColumn(i)

                            StatusColumn.RowColor(i + 6) = StatusColumn.RowColor(i)
                            StatusColumn.RowColor(i + 12) = StatusColumn.RowColor(i)
                            StatusColumn.RowColor(i + 18) = StatusColumn.RowColor(i)

                        End If
                    Next
                End If

                ' Mode cells the user edited keep their edited text; every row's other cells are
                ' then repainted for its current mode.
                If ModeColumn.Enabled Then
                    For i = 0 To 23
                        If Not ModeColumn.RowEdited(i + 1) Then
                            ModeColumn(i + 1) = ModeNow(i)
                        End If
                        UpdateRowView(i + 1, ModeNow(i))
                    Next

                Else
                    ' With no edit columns, rows 1 to NumberOfRows - 1 of the unit-type column
                    ' lose any red set earlier by UpdateRowView.
                    For n As Integer = 1 To UnitTypeColumn.NumberOfRows - 1
                        UnitTypeColumn.RowColor(n) = GridBase.CustomColors.Column
                    Next
                End If

            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    Private Sub UpdateRowView(ByVal row As Integer, ByVal mode As String)
        ' row is the one-based grid row, so the arrays are read at row - 1. A Thru row has no
        ' per-channel values to show: AIS and output go blank, priority and force go blank unless
        ' edited, and the unit-type cell turns red when a unit is listed. Other modes fill each
        ' cell from the arrays.
        Try
            If mode = "Thru" Then

                AisColumn(row) = ""
                OutputColumn(row) = ""
                If Not PriorityColumn.RowEdited(row) Then PriorityColumn(row) = ""
                If Not ForceColumn.RowEdited(row) Then ForceColumn(row) = ""
                If UnitTypeColumn(row) <> "-" Then
                    UnitTypeColumn.RowColor(row) = GridBase.CustomColors.Red
                Else
                    UnitTypeColumn.RowColor(row) = GridBase.CustomColors.Column
                End If

            Else
                UnitTypeColumn.RowColor(row) = GridBase.CustomColors.Column
                If Not PriorityColumn.RowEdited(row) Then
                    If PriorityNow(row - 1) Then
                        PriorityColumn(row) = "Left"
                    Else
                        PriorityColumn(row) = "Right"
                    End If
                    ' The edited mark is recomputed because the cell was just rewritten from Now,
                    ' which may already differ from Val.
                    PriorityColumn.RowEdited(row) = (PriorityVal(row - 1) <> PriorityNow(row - 1))
                End If

                If Not ForceColumn.RowEdited(row) Then
                    If ForceNow(row - 1) Then
                        ForceColumn(row) = "Forced"
                    Else
                        ForceColumn(row) = "-"
                    End If
                    ForceColumn.RowEdited(row) = (ForceNow(row - 1) <> ForceVal(row - 1))
                End If

                ' When JvtStatusVal is set, every non-Thru row shows AIS regardless of its own
                ' flag.
                If AisVal(row - 1) Or JvtStatusVal Then
                    AisColumn(row) = "AIS"
                Else
                    AisColumn(row) = "-"
                End If

                If OnlineVal(row - 1) Then
                    OutputColumn(row) = "On-line"
                Else
                    OutputColumn(row) = "-"
                End If
            End If

        Catch

        End Try
    End Sub

    Private Sub ShowSlaveMsg(ByVal showLabel As Boolean, ByVal msg As String, ByVal showCols As Boolean, Optional ByVal lblWidth As Integer = 125)
        ' showLabel trades the label for the unit-type and status columns, and showCols separately
        ' shows and enables the five edit columns with their headings. Cancel, ConfigureDone,
        ' Undo, SetValue and Redraw test those Enabled flags, so hidden columns are also not read
        ' or written.
        Try
            lblSlave.Width = lblWidth
            lblSlave.Text = msg
            lblSlave.Visible = showLabel

            lblName.Visible = Not showLabel
            UnitTypeColumn.Visible = Not showLabel
            UnitTypeColumn.Enabled = Not showLabel

            lblStatus.Visible = Not showLabel
            StatusColumn.Visible = Not showLabel
            StatusColumn.Enabled = Not showLabel

            lblAis.Visible = showCols
            AisColumn.Visible = showCols
            AisColumn.Enabled = showCols

            lblOp.Visible = showCols
            OutputColumn.Visible = showCols
            OutputColumn.Enabled = showCols

            lblMode.Visible = showCols
            ModeColumn.Visible = showCols
            ModeColumn.Enabled = showCols

            lblPriority.Visible = showCols
            PriorityColumn.Visible = showCols
            PriorityColumn.Enabled = showCols

            lblForce.Visible = showCols
            ForceColumn.Visible = showCols
            ForceColumn.Enabled = showCols
        Catch
        End Try
    End Sub

    Private Function GetStatusColor(ByVal status As String) As GridBase.CustomColors
        Try
            ' Dead and Alarm share red, and any unlisted text uses the plain column color.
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

    Private Sub UnitTypeColumn_SelectionChanged(ByVal Row As Integer) Handles UnitTypeColumn.SelectionChanged
        Try
            Dim help As String
            ' A row below zero means no selection and clears the help text; otherwise the text
            ' starts with CH# and the one-based row number.
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else

                help = "CH#" & Row & ": "

                Select Case UnitTypeColumn(Row)
                    Case ""
                        help &= "Not dropped"
                    Case "-"
                        help &= "No DS0 unit"
                    Case Else
                        help &= UnitTypeColumn(Row)
                End Select

                RaiseEvent OnHelpDescriptionChange(help)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UnitTypeColumn_SelectionChanged")
        End Try
    End Sub
    Private Sub StatusColumn_SelectionChanged(ByVal Row As Integer) Handles StatusColumn.SelectionChanged
        Try
            Dim help As String
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else

                help = "CH#" & Row & ": "

                Select Case StatusColumn(Row)
                    Case ""
                        help &= "Not dropped"
                    Case "-"
                        help &= "No DS0 unit"
                    Case Else
                        help &= StatusColumn(Row)
                End Select

                RaiseEvent OnHelpDescriptionChange(help)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".StatusColumn_SelectionChanged")
        End Try
    End Sub
    Private Sub AisColumn_SelectionChanged(ByVal Row As Integer) Handles AisColumn.SelectionChanged
        Try
            Dim help As String
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else

                help = "CH#" & Row & ": "

                ' An empty cell is a Thru row that UpdateRowView blanked.
                Select Case AisColumn(Row)
                    Case ""
                        help &= "Not dropped"
                    Case "-"
                        help &= "No channel AIS"
                    Case Else
                        help &= "Channel AIS declared"
                End Select

                RaiseEvent OnHelpDescriptionChange(help)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AisColumn_SelectionChanged")
        End Try
    End Sub
    Private Sub OutputColumn_SelectionChanged(ByVal Row As Integer) Handles OutputColumn.SelectionChanged
        Try
            Dim help As String
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else

                help = "CH#" & Row & ": "

                ' Help text keys on the cell text: blank for Thru rows, - or On-line otherwise.
                Select Case OutputColumn(Row)
                    Case ""
                        help &= "Not dropped"
                    Case "-"
                        help &= "This channel is dropping traffic"
                    Case Else
                        help &= "This channel is standing by to drop traffic"
                End Select

                RaiseEvent OnHelpDescriptionChange(help)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OutputColumn_SelectionChanged")
        End Try
    End Sub
    Private Sub ModeColumn_SelectionChanged(ByVal Row As Integer) Handles ModeColumn.SelectionChanged
        Try
            Dim help As String
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else

                help = "CH#" & Row

                ' Any mode text other than the three known ones reports as Invalid, including the
                ' empty mode that Reset leaves.
                Select Case ModeColumn(Row)
                    Case "Drop"
                        help &= " is dropped at this node"
                    Case "Thru"
                        help &= " is passed through"
                    Case "PTM"
                        help &= " is dropped at this node (PTM unit)"
                    Case Else
                        help &= " mode is Invalid"
                End Select

                help &= vbCrLf & vbCrLf & "Use Right-Click to edit"


                RaiseEvent OnHelpDescriptionChange(help)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OutputColumn_SelectionChanged")
        End Try
    End Sub
    Private Sub PriorityColumn_SelectionChanged(ByVal Row As Integer) Handles PriorityColumn.SelectionChanged
        Try
            Dim help As String
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else

                help = "CH#" & Row & ": "

                ' Blank cells belong to Thru rows; Left or Right is named in the text.
                Select Case PriorityColumn(Row)
                    Case ""
                        help &= "Not dropped"
                    Case "-"
                        help &= "No DS0 unit"
                    Case Else
                        help &= PriorityColumn(Row) & " channel normally drops traffic"
                End Select

                help &= vbCrLf & vbCrLf & "Use Right-Click to edit"

                RaiseEvent OnHelpDescriptionChange(help)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OutputColumn_SelectionChanged")
        End Try
    End Sub

    Private Sub ForceColumn_SelectionChanged(ByVal Row As Integer) Handles ForceColumn.SelectionChanged
        Try
            Dim help As String
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                help = "CH#" & Row & ": "

                ' Only the exact text Forced reports the forced state; - and any other text report
                ' not forced.
                Select Case ForceColumn(Row)
                    Case ""
                        help &= "Not dropped"
                    Case "Forced"
                        help &= "is forced offline (Test mode)"
                    Case Else
                        help &= "is not forced offline"
                End Select

                help &= vbCrLf & vbCrLf & "Use Right-Click to edit"

                RaiseEvent OnHelpDescriptionChange(help)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OutputColumn_SelectionChanged")
        End Try
    End Sub

    Private Sub cmMode_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmMode.Popup
        Try
            ' Labels carry the clicked one-based row, and only after the first refresh; before
            ' that the items keep their designer text.
            If m_Initialized = True Then
                Dim chan As Integer
                Dim ContextMenu As ContextMenu
                ContextMenu = CType(sender, ContextMenu)
                chan = ModeColumn.ClickedRow
                ContextMenu.MenuItems(0).Text = "Set Ch" & chan & " mode to Thru"
                ContextMenu.MenuItems(1).Text = "Set Ch" & chan & " mode to Drop"
                ContextMenu.MenuItems(2).Text = "Set Ch" & chan & " mode to PTM"
                ' PTM can be chosen only when the flash version read at refresh exceeds this
                ' threshold; after Reset VersionVal is 0, so the item is disabled.
                If VersionVal > 1.03 Then
                    ContextMenu.MenuItems(2).Enabled = True
                Else
                    ContextMenu.MenuItems(2).Enabled = False
                End If
            End If
        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".cmModePopup")
        End Try
    End Sub


    Private Sub cmPriority_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmPriority.Popup
        Try
            Dim chan As Integer
            Dim ContextMenu As ContextMenu
            ContextMenu = CType(sender, ContextMenu)
            chan = PriorityColumn.ClickedRow
            ContextMenu.MenuItems(0).Text = "Set Ch" & chan & " priority to Left"
            ContextMenu.MenuItems(1).Text = "Set Ch" & chan & " priority to Right"
            Dim OnOff As Boolean
            ' Priority cannot be set on a channel currently in Thru; ClickedRow is one-based, so
            ' row 1 reads ModeNow(0).
            OnOff = (ModeNow(chan - 1) <> "Thru")
            ContextMenu.MenuItems(0).Enabled = OnOff
            ContextMenu.MenuItems(1).Enabled = OnOff

        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".cmPriorityPopup")
        End Try
    End Sub
    Private Sub cmForce_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmForce.Popup
        Try
            Dim chan As Integer
            Dim ContextMenu As ContextMenu
            ContextMenu = CType(sender, ContextMenu)
            chan = ForceColumn.ClickedRow
            ContextMenu.MenuItems(0).Text = "Enable Force Offline for Ch" & chan
            ContextMenu.MenuItems(1).Text = "Disable Force Offline for Ch" & chan
            Dim OnOff As Boolean
            ' Force follows the same rule: both items are disabled while the channel's current
            ' mode is Thru.
            OnOff = (ModeNow(chan - 1) <> "Thru")
            ContextMenu.MenuItems(0).Enabled = OnOff
            ContextMenu.MenuItems(1).Enabled = OnOff

        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".cmForcePopup")
        End Try
    End Sub

    '------------------------------------------------------------------------------------
    Private Sub ThruMode_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim chan As Integer
            'channel numbers
            chan = ModeColumn.ClickedRow - 1
            ModeNow(chan) = "Thru"
            ModeColumn(chan + 1) = ModeNow(chan)
            ModeColumn.RowEdited(chan + 1) = (ModeNow(chan) <> ModeVal(chan))
            UpdateRowView(chan + 1, ModeNow(chan))
            ' Choosing the received mode again clears the row mark but leaves m_IsEdited as it
            ' was.
            If ModeColumn.RowEdited(chan + 1) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If


        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".ThruMode_Click")
        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub DropMode_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim chan As Integer
            chan = ModeColumn.ClickedRow - 1
            ' Same steps as ThruMode_Click with Drop; UpdateRowView then refills the row's
            ' priority, force, AIS and output cells.
            ModeNow(chan) = "Drop"
            ModeColumn(chan + 1) = ModeNow(chan)
            ModeColumn.RowEdited(chan + 1) = (ModeNow(chan) <> ModeVal(chan))
            UpdateRowView(chan + 1, ModeNow(chan))
            If ModeColumn.RowEdited(chan + 1) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If


        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".DropMode_Click")

        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub PtmMode_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try


            Dim chan As Integer
            'channel numbers
            chan = ModeColumn.ClickedRow - 1
            ' Same steps with PTM; this item is enabled only when cmMode_Popup found a high enough
            ' flash version.
            ModeNow(chan) = "PTM"
            ModeColumn(chan + 1) = ModeNow(chan)
            ModeColumn.RowEdited(chan + 1) = (ModeNow(chan) <> ModeVal(chan))
            UpdateRowView(chan + 1, ModeNow(chan))
            If ModeColumn.RowEdited(chan + 1) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If


        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".PtmMode_Click")

        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub ThruAll_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim chan As Integer
            'channel numbers
            For chan = 0 To 23
                ModeNow(chan) = "Thru"
                ModeColumn(chan + 1) = ModeNow(chan)
                ModeColumn.RowEdited(chan + 1) = (ModeNow(chan) <> ModeVal(chan))
                UpdateRowView(chan + 1, ModeNow(chan))
            Next
            m_IsEdited = checkForChanConfig()
            If m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If


        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".ThruAll_Click")

        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub DropAll_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim chan As Integer
            'channel numbers
            For chan = 0 To 23
                ' Like ThruAll_Click; if every received mode was already Drop and nothing else is
                ' pending, m_IsEdited becomes False and no event is raised.
                ModeNow(chan) = "Drop"
                ModeColumn(chan + 1) = ModeNow(chan)
                ModeColumn.RowEdited(chan + 1) = (ModeNow(chan) <> ModeVal(chan))
                UpdateRowView(chan + 1, ModeNow(chan))
            Next
            m_IsEdited = checkForChanConfig()
            If m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If

        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".DropAll_Click")
        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub LeftPri_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim chan As Integer
            chan = PriorityColumn.ClickedRow - 1
            ' Only the priority cell changes; the row is not repainted through UpdateRowView.
            PriorityNow(chan) = True
            PriorityColumn(chan + 1) = "Left"
            PriorityColumn.RowEdited(chan + 1) = (PriorityNow(chan) <> PriorityVal(chan))
            If PriorityColumn.RowEdited(chan + 1) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".LeftPriClick")
        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub RightPri_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim chan As Integer
            chan = PriorityColumn.ClickedRow - 1
            ' Right is stored as False in PriorityNow, matching the encoding in Configure.
            PriorityNow(chan) = False
            PriorityColumn(chan + 1) = "Right"
            PriorityColumn.RowEdited(chan + 1) = (PriorityNow(chan) <> PriorityVal(chan))
            If PriorityColumn.RowEdited(chan + 1) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If

        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".RightPriClick")
        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub LeftAll_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim chan As Integer
            'channel numbers
            For chan = 0 To 23
                PriorityNow(chan) = True
                ' PriorityNow changes for all 24 channels, but only cells that are not blank, the
                ' non-Thru rows, are updated on screen.
                If PriorityColumn(chan + 1) <> "" Then
                    PriorityColumn(chan + 1) = "Left"
                    PriorityColumn.RowEdited(chan + 1) = (PriorityNow(chan) <> PriorityVal(chan))
                End If
            Next
            m_IsEdited = checkForChanConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".LeftAll_Click")

        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub RightAll_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim chan As Integer
            'channel numbers
            For chan = 0 To 23
                PriorityNow(chan) = False
                ' Same as LeftAll_Click with Right; blank Thru rows still take the new PriorityNow
                ' value.
                If PriorityColumn(chan + 1) <> "" Then
                    PriorityColumn(chan + 1) = "Right"
                    PriorityColumn.RowEdited(chan + 1) = (PriorityNow(chan) <> PriorityVal(chan))
                End If
            Next
            m_IsEdited = checkForChanConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".RightAll_Click")

        End Try
    End Sub
    '------------------------------------------------------------------------------------
    Private Sub ForceOn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            Dim chan As Integer
            chan = ForceColumn.ClickedRow - 1
            ' The force value changes but the row is not repainted; the mark shows whether it
            ' differs from the received value.
            ForceNow(chan) = True
            ForceColumn(chan + 1) = "Forced"
            ForceColumn.RowEdited(chan + 1) = (ForceNow(chan) <> ForceVal(chan))
            If ForceColumn.RowEdited(chan + 1) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If

        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".ForceOnClick")

        End Try
    End Sub
    '-------------------------------------------------------------------------------
    Private Sub ForceOff_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim chan As Integer
            chan = ForceColumn.ClickedRow - 1
            ' The cell shows - for a channel not forced.
            ForceNow(chan) = False
            ForceColumn(chan + 1) = "-"
            ForceColumn.RowEdited(chan + 1) = (ForceNow(chan) <> ForceVal(chan))
            If ForceColumn.RowEdited(chan + 1) Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If

            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = mi.GetContextMenu

        Catch exp As Exception
            RaiseEvent PassError(exp, Me.Name & ".ForceOffClick")

        End Try
    End Sub

    Private Sub cmdClrTbls_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClrTbls.CheckedChanged
        Try
            ' Checking marks the control edited even with no channel changes, and the button color
            ' shows that a clear is pending.
            ClearChTable = cmdClrTbls.Checked
            If ClearChTable Then
                cmdClrTbls.BackColor = Color.Wheat
                m_IsEdited = True
                RaiseEvent OnValueChange()
            Else
                cmdClrTbls.BackColor = SystemColors.Control
                ' The flag is rechecked only when already set, and clears when no channel edit
                ' remains.
                If m_IsEdited Then m_IsEdited = checkForChanConfig()
            End If
        Catch
        End Try
    End Sub

    Private Function checkForChanConfig() As Boolean
        Try
            ' True when anything would be sent: a pending clear, or any channel whose Now differs
            ' from Val in mode, priority or force.
            If ClearChTable Then Return True
            For chan As Integer = 0 To 23
                If (ModeNow(chan) <> ModeVal(chan)) Then
                    Return True
                End If
                If PriorityNow(chan) <> PriorityVal(chan) Then
                    Return True
                End If
                If ForceNow(chan) <> ForceVal(chan) Then
                    Return True
                End If
            Next

            ' With no differences, no change is pending.
            Return False

        Catch
            ' On error the current flag is kept.
            Return m_IsEdited
        End Try
    End Function

End Class
