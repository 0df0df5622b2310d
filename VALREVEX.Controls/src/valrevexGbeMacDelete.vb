' A Windows Forms control that edits a 23-entry table of MAC addresses bound to one datapoint
' array, plus a separate Commit datapoint in the same subscription group. Init resolves both
' datapoint positions, and RefreshFromArray copies the unit's values into a received copy
' (MacAddrVal, CommitVal) and a working copy (MacAddrNow, CommitNow). Clicking a cell, calling add
' or remove, or using the indexer changes the working copy, marks the control edited and sets the
' commit value to "Commit". Configure, GetValueArray and GetIndicesArray send the slots that
' differ between the two copies, followed by the commit entry, as parallel value and index arrays.
' Configure also pushes the replaced values onto undo stacks, which ConfigureDone and Undo later
' pop. While edits are pending, incoming refreshes are ignored, and ReDraw keeps the 23 generated
' labels in step with the working copy.
Imports VALREVEX.Service.Data

Public Class valrevexGbeMacDelete
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' An all-zero MAC marks an empty slot; the indexer and ReDraw show it as "-", and writing "-"
    ''' through MacEntry stores it.
    ''' </summary>
    Private Const m_MacZero = "00:00:00:00:00:00"
    Private dpname As String
    ''' <summary>
    ''' Name of the second datapoint in the group, looked up in Init; its single element carries the
    ''' commit value, which is "Commit" when a delete is requested and "-" otherwise.
    ''' </summary>
    Private CommitName As String = "Commit"
    Private grpindex As Short = 0
    Private dparrayindex As Short = 0
    ''' <summary>
    ''' Zero-based positions of the MAC and commit datapoints within the group, resolved by Init and
    ''' used both as indices into GroupData and as column 0 of outgoing index arrays.
    ''' </summary>
    Private dpMacAddrindex As Short = 0
    Private dpCommitIndex As Short = 0
    Private dpMacAddr As IDatapoint = Nothing
    ''' <summary>
    ''' Working copy of the 23 slots (0 To 22); edits land here and are compared slot by slot
    ''' against MacAddrVal, the last values received from the unit, to decide what to send.
    ''' </summary>
    Private MacAddrNow(22) As String
    Private MacAddrVal(22) As String
    Private CommitNow As String
    Private CommitVal As String

    ''' <summary>
    ''' When True, ReDraw shows "-" in every cell and tags it "unassigned" instead of showing the
    ''' table contents.
    ''' </summary>
    Private IsNotActive As Boolean
    Private m_Subgroup As Integer = 0
    Private m_IsEdited As Boolean
    ''' <summary>
    ''' Parallel undo stacks: each Configure pushes one index array and one matching array of
    ''' previous values, and the last item (at Count, since Collection is one-based) is the one read
    ''' or removed.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection
    Public Event ProcessComplete()

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        For idx As Integer = 0 To 22
            ' Builds the 23 table cells in one column: idx \ 23 is 0 for every idx here, so Left
            ' stays 28, and Top steps by the 15-pixel height, e.g. idx 5 gets Top 26 + 5 * 15 =
            ' 101.
            Dim myLabel As Label = New Label()
            Controls.Add(myLabel)
            myLabel.Height = 15
            myLabel.Width = 132
            myLabel.Top = 26 + (idx Mod 23) * myLabel.Height
            myLabel.Left = 28 + (idx \ 23) * myLabel.Width
            ' TabIndex 23 + idx is how ReDraw and RowClick find the slot again: TabIndex 28 Mod 23
            ' gives slot 5, while TabIndex values of 22 or less are left to other controls.
            myLabel.TabIndex = 23 + idx
            myLabel.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            myLabel.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            myLabel.TextAlign = ContentAlignment.MiddleCenter
            myLabel.Name = "MacAddr" & idx
            myLabel.Text = "-"
            AddHandler myLabel.MouseEnter, AddressOf CellEnter
            AddHandler myLabel.MouseLeave, AddressOf CellLeave
            AddHandler myLabel.Click, AddressOf RowClick
        Next
    End Sub

    ''' <summary>
    ''' The datapoint name from units.xml this control binds to
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    Property valrevexDpName() As String
        Get
            valrevexDpName = dpname
        End Get
        Set(ByVal Value As String)
            dpname = Value
        End Set
    End Property

    ''' <summary>
    ''' The subscription group index for this datapoint
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The subscription group index for this datapoint")> _
    Property valrevexGrpIndex() As Integer
        Get
            valrevexGrpIndex = grpindex
        End Get
        Set(ByVal Value As Integer)
            ' Stored as Short, so a value outside the Short range raises an overflow here.
            grpindex = CShort(Value)
        End Set
    End Property

    <ComponentModel.Category("_VistaNET"), System.ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output.")> _
    Public Property valrevexDisableText() As Boolean
        Get
            valrevexDisableText = IsNotActive
        End Get
        Set(ByVal Value As Boolean)
            IsNotActive = Value
        End Set
    End Property

    <ComponentModel.Category("_VistaNET"), _
    ComponentModel.DefaultValue("-"), _
    ComponentModel.Description("Delete MAC Table entries")> _
    Default Public Property MacEntry(ByVal Idx As Integer) As String
        Get
            ' Maps between the zero sentinel and "-" in both directions, so reading an empty slot
            ' gives "-" and assigning "-" clears it.
            If MacAddrNow(Idx) = m_MacZero Then
                Return "-"
            Else
                Return MacAddrNow(Idx)
            End If
        End Get
        Set(ByVal value As String)
            If value = "-" Then
                MacAddrNow(Idx) = m_MacZero
            Else
                MacAddrNow(Idx) = value
            End If
            ' Same follow-up as remove, add and RowClick: redraw, recompute the edited flag, then
            ' set the commit value to "Commit" and notify only while edits are pending, else set
            ' it to "-".
            ReDraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                CommitNow = "Commit"
                RaiseEvent OnValueChange()
            Else
                CommitNow = "-"
            End If
        End Set
    End Property


    ''' <summary>
    ''' Linear search returning the first slot equal to myMac, or -1; add also uses it with the zero
    ''' sentinel to find the first free slot.
    ''' </summary>
    Private Function find(ByVal myMac As String) As Integer
        For idx As Integer = 0 To 22
            If MacAddrNow(idx) = myMac Then
                Return idx
            End If
        Next
        Return -1
    End Function


    ''' <summary>
    ''' Clears the slot holding myMac and returns its index, or returns -1 without changes when the
    ''' address is not in the table.
    ''' </summary>
    Public Function remove(ByVal myMac As String) As Integer
        Dim nowFound As Integer = find(myMac)
        If nowFound > -1 Then
            MacAddrNow(nowFound) = m_MacZero
            ReDraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                CommitNow = "Commit"
                RaiseEvent OnValueChange()
            Else
                CommitNow = "-"
            End If
        End If
        Return nowFound
    End Function

    ''' <summary>
    ''' Puts myMac into the first empty slot and returns that slot; returns -1 both when the address
    ''' is already present and when no slot is empty, so the caller cannot tell those two cases
    ''' apart.
    ''' </summary>
    Public Function add(ByVal myMac As String) As Integer
        Dim nowFound As Integer = find(myMac)
        If nowFound = -1 Then
            Dim nowOpen As Integer = find(m_MacZero)
            If nowOpen > -1 Then
                MacAddrNow(nowOpen) = myMac
                ReDraw()
                m_IsEdited = checkForConfig()
                If m_IsEdited Then
                    CommitNow = "Commit"
                    RaiseEvent OnValueChange()
                Else
                    CommitNow = "-"
                End If
            End If
            Return nowOpen
        Else
            Return -1
        End If
    End Function

    ' Returns a reference to an array of data objects to be sent
    Sub GetValueArray(ByRef Values As System.Array)
        Dim vals As Object
        If m_IsEdited Then
            Dim Idx As Integer
            ' Temporary buffer filled with the changed slots in slot order, then the commit value,
            ' and trimmed to the used length below. The order matches GetIndicesArray row for row;
            ' for example, slots 3 and 7 changed plus the commit gives three values.
            vals = System.Array.CreateInstance(System.Type.GetType("System.Object"), 38)
            Idx = 0
            For i As Integer = 0 To 22
                If MacAddrNow(i) <> MacAddrVal(i) Then
                    vals.SetValue(MacAddrNow(i), Idx)
                    Idx += 1
                End If
            Next
            If CommitNow <> CommitVal Then
                vals.SetValue(CommitNow, Idx)
                Idx += 1
            End If

            Values = System.Array.CreateInstance(System.Type.GetType("System.Object"), Idx)
            For i As Integer = 0 To Idx - 1
                Values.SetValue(vals.GetValue(i), i)
            Next
        Else
            ' Nothing tells the caller that no edits are pending.
            Values = Nothing
        End If
    End Sub

    'Returns a 2 dimensional array of indices
    Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Dim vals As Object
        If m_IsEdited Then
            Dim Idx As Integer
            ' Each row pairs a zero-based datapoint index (column 0) with an array index (column
            ' 1); for slots 3 and 7 plus the commit, the rows are (MAC,3), (MAC,7), (Commit,0).
            vals = System.Array.CreateInstance(System.Type.GetType("System.Object"), 126, 2)
            Idx = 0
            For i As Integer = 0 To 22
                If MacAddrNow(i) <> MacAddrVal(i) Then
                    vals.SetValue(dpMacAddrindex, Idx, 0)
                    vals.SetValue(i, Idx, 1)
                    Idx += 1
                End If
            Next
            If CommitNow <> CommitVal Then
                vals.SetValue(dpCommitIndex, Idx, 0)
                vals.SetValue(0, Idx, 1)
                Idx += 1
            End If
            ArrayIndices = System.Array.CreateInstance(System.Type.GetType("System.Object"), Idx, 2)
            For i As Integer = 0 To Idx - 1
                ArrayIndices.SetValue(vals.GetValue(i, 0), i, 0)
                ArrayIndices.SetValue(vals.GetValue(i, 1), i, 1)
            Next
        Else
            ArrayIndices = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Raised by every edit path that leaves the control edited, so the host knows there is
    ''' something to configure.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Public Event OnHelpDescriptionChange(ByVal msg As String) Implements valrevexCustomControl.OnHelpDescriptionChange

    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.HourMinuteSelection
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' BothSides is ignored; the count is the same one Configure uses to size its arrays.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then Return 0
            ' Size of the most recent undo snapshot, which is how many entries Undo would hand
            ' back.
            Return CShort(UndoValuesCollection(UndoValuesCollection.Count).Length)
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' Describes the full table every time, 23 MAC slots followed by the single commit
            ' element, and reports datapoint indices one-based, which SetValue reverses by
            ' subtracting one.
            Dim numberToConfigure As Integer = 23 + 1
            Dim indicesAndValueIndices As System.Array

            Try
                indicesAndValueIndices = Array.CreateInstance(Type.GetType("System.Int16"), numberToConfigure, 2)
                Dim i As Integer = 0
                For idx As Integer = 0 To 22
                    indicesAndValueIndices(i, 0) = dpMacAddrindex + 1
                    indicesAndValueIndices(i, 1) = idx
                    i += 1
                Next
                indicesAndValueIndices(i, 0) = dpCommitIndex + 1
                indicesAndValueIndices(i, 1) = 0
                i += 1
                Return indicesAndValueIndices
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name + ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadWrite
        End Get
    End Property

    ''' <summary>
    ''' Any failure here, such as an unknown datapoint name or a group index out of range, disables
    ''' the control, and a disabled control makes RefreshFromArray ignore incoming data.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim unit As IUnit = CType(Obj, IUnit)
            ' valrevexGrpIndex is 1-based; Init subtracts one to index unit.Groups.
            Dim group As IGroup = unit.Groups(CInt(grpindex) - 1)

            dpMacAddrindex = CShort(group.DatapointIndexByName(dpname))
            dpCommitIndex = CShort(group.DatapointIndexByName(CommitName))
            dpMacAddr = group.Datapoints(dpMacAddrindex)

            Me.Enabled = True
            ' Data is optional; without it the table keeps its current values until the first
            ' refresh.
            If Data IsNot Nothing Then RefreshFromArray(Data)

        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Discards pending edits by copying the received values back over the working copy, then
    ''' raises ProcessComplete whether or not anything was edited.
    ''' </summary>
    Public Sub Cancel() Implements DatapointCustomControl.Cancel
        If m_IsEdited Then
            m_IsEdited = False
            For i As Integer = 0 To 22
                MacAddrNow(i) = MacAddrVal(i)
            Next
            CommitNow = CommitVal
            ReDraw()
        End If
        RaiseEvent ProcessComplete()
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing

        Try
            If Not m_IsEdited Then Exit Sub

            ' CommitVal holds what the unit last reported; while it still reads "Commit", the unit
            ' is processing an earlier delete, so nothing is sent and both output arrays stay
            ' Nothing.
            If CommitVal = "Commit" Then
                MsgBox("Please allow Ether-1000 unit to finish the previous MAC address delete", MsgBoxStyle.OkOnly, "Delete commit in progress")
                Exit Sub
            End If

            ' Both counts also set CommitNow to "Commit" whenever any slot differs, so the commit
            ' row is counted and written below. Each returns the number of changed slots, plus one
            ' when the commit value changed.
            Dim newCount As Short = GetConfigureCount()
            Dim oldCount As Short = GetUndoCount()
            ConfigIndices = Array.CreateInstance(Type.GetType("System.Int16"), newCount, 2)
            ConfigValues = Array.CreateInstance(Type.GetType("System.Object"), newCount)
            Dim cursorIdx As Array = Array.CreateInstance(Type.GetType("System.Int16"), oldCount, 2)
            Dim oldValues As Array = Array.CreateInstance(Type.GetType("System.Object"), oldCount)
            Dim i As Integer = 0
            ' The first pass fills the outgoing arrays with the new values; the second pass, in
            ' the same order, records the values they replace.
            For idx As Integer = 0 To 22
                If MacAddrNow(idx) <> MacAddrVal(idx) Then
                    ConfigIndices(i, 0) = dpMacAddrindex
                    ConfigIndices(i, 1) = idx
                    ConfigValues(i) = MacAddrNow(idx)
                    i += 1
                End If
            Next
            If CommitNow <> CommitVal Then
                ConfigIndices(i, 0) = dpCommitIndex
                ConfigIndices(i, 1) = 0
                ConfigValues(i) = CommitNow
                i += 1
            End If
            i = 0
            For idx As Integer = 0 To 22
                If MacAddrVal(idx) <> MacAddrNow(idx) Then
                    cursorIdx(i, 0) = dpMacAddrindex
                    cursorIdx(i, 1) = idx
                    oldValues(i) = MacAddrVal(idx)
                    i += 1
                End If
            Next

            If CommitVal <> CommitNow Then
                cursorIdx(i, 0) = dpCommitIndex
                cursorIdx(i, 1) = 0
                oldValues(i) = CommitVal
                i += 1
            End If
            ' The snapshot is pushed before the outcome is known; ConfigureDone drops it on
            ' failure, and Undo returns it so it can be sent back.
            UndoValuesCollection.Add(oldValues)
            UndoIndicesCollection.Add(cursorIdx)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Configure")
        End Try
    End Sub

    Private Function GetConfigureCount() As Short
        Try
            If Not m_IsEdited Then Return 0
            Dim wCount As Short = 0
            Dim subTotal As Short = 0
            For idx As Integer = 0 To 22
                If MacAddrNow(idx) <> MacAddrVal(idx) Then
                    subTotal += CShort(1)
                    ' Configure relies on this side effect: any changed slot switches the commit
                    ' request on.
                    CommitNow = "Commit"
                End If
            Next
            wCount += subTotal
            If CommitNow <> CommitVal Then
                wCount += 1
            End If
            Return wCount
        Catch
            Return 0
        End Try
    End Function
    Private Function GetUndoCount() As Short
        If Not m_IsEdited Then Return 0
        Dim memberCount As Short = 0
        Dim subtotal As Short = 0
        For i As Integer = 0 To 22
            If MacAddrVal(i) <> MacAddrNow(i) Then
                subtotal += CShort(1)
                CommitNow = "Commit"
            End If
        Next
        memberCount += subtotal
        If CommitVal <> CommitNow Then memberCount += 1
        Return memberCount
    End Function

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited Then
                Select Case Result
                    '-- SUCCCESS, so update ----------------------------------------------------
                    Case ConfigureResult.ConfigureComplete
                        ' On success the undo snapshot stays on the stack, and clearing the flag
                        ' lets the next RefreshFromArray bring in the unit's values.
                        m_IsEdited = False
                        RaiseEvent ProcessComplete()
                        '-- FAILURE, so undo last change --------------------------------------
                    Case ConfigureResult.ConfigureFailure
                        ' On failure only the snapshot is removed; the flag stays set, so the
                        ' working copy keeps the unsent edits.
                        If UndoValuesCollection.Count > 0 Then
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ConfigureDone")
        End Try
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing
            ' Pops the latest snapshot in the shape Configure produced (previous values and their
            ' indices) and clears the edited flag so later refreshes are accepted again.
            If UndoValuesCollection.Count > 0 Then
                Values = UndoValuesCollection(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = UndoIndicesCollection(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Undo")
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray

        Dim valarray As System.Array
        Dim commitArray As System.Array
        Try
            ' Refreshes are skipped while edits are pending, so incoming data never overwrites
            ' unsent changes; a control disabled by a failed Init ignores them too.
            If Me.Enabled And Not m_IsEdited AndAlso GroupData IsNot Nothing Then
                ' GroupData holds one array per datapoint, indexed by the positions found in Init;
                ' the MAC array needs at least 23 elements and the commit array at least one.
                valarray = CType(GroupData.GetValue(dpMacAddrindex), System.Array)
                commitArray = CType(GroupData.GetValue(dpCommitIndex), System.Array)
                For idx As Integer = 0 To 22
                    MacAddrVal(idx) = CStr(valarray(idx))
                    MacAddrNow(idx) = MacAddrVal(idx)
                Next
                CommitVal = CStr(commitArray(0))
                CommitNow = CommitVal
                ReDraw()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".UpdateArrays")
        End Try

    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)

        Try
            ' DatapointIndex arrives one-based, matching DatapointAndArrayIndices, so one is
            ' subtracted before it is matched against the zero-based stored indices.
            Select Case DatapointIndex - 1
                Case dpMacAddrindex
                    If MacAddrNow(ArrayIndex) <> Value Then
                        MacAddrNow(ArrayIndex) = CStr(Value)
                        ReDraw()
                        ' Unlike the other edit paths, this sets the flag directly rather than
                        ' through checkForConfig, and a MAC change here leaves the commit value as
                        ' it is.
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case dpCommitIndex
                    If CommitNow <> Value Then
                        CommitNow = CStr(Value)
                        ReDraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If

            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetValue")
        End Try

    End Sub


    ''' <summary>
    ''' Blanks the text and tag of labels with TabIndex above 22, such as the table cells, and only
    ''' the tag of other labels; neither this nor ResetData touches the slot arrays, so the next
    ''' ReDraw refills the cells.
    ''' </summary>
    Public Sub Reset()
        For Each myControl As Control In Controls
            If TypeOf myControl Is Label Then
                If myControl.TabIndex > 22 Then
                    myControl.Text = ""
                    myControl.Tag = ""
                Else
                    myControl.Tag = ""
                End If
            End If
        Next
    End Sub

    Public Sub ResetData()
        For Each myControl As Control In Controls
            If TypeOf myControl Is Label Then
                If myControl.TabIndex > 22 Then
                    myControl.Text = ""
                End If
            End If
        Next
    End Sub

    Private Sub ReDraw()
        Try
            For Each aControl As Control In Controls
                Dim tabIndex As Integer = aControl.TabIndex

                ' Every control with TabIndex below 50 is cast to Label; of these, only those
                ' above 22 are table cells, mapped back to their slots with Mod 23.
                If tabIndex < 50 Then
                    Dim aLabel As Label = CType(aControl, Label)
                    If tabIndex > 22 Then
                        Dim myIndex As Integer = tabIndex Mod 23
                        If Not IsNotActive Then
                            If MacAddrNow(myIndex) = m_MacZero Then
                                aLabel.Text = "-"
                            Else
                                aLabel.Text = MacAddrNow(myIndex)
                            End If
                            ' The datapoint description stored in the tag is what CellEnter shows
                            ' as help for a filled cell.
                            aLabel.Tag = dpMacAddr.Description
                            ' Slots that differ from the last received value are highlighted in
                            ' wheat until they are sent or cancelled.
                            If MacAddrNow(myIndex) <> MacAddrVal(myIndex) Then
                                aLabel.BackColor = Color.Wheat
                            Else
                                aLabel.BackColor = Me.BackColor
                            End If
                        Else
                            aLabel.Text = "-"
                            aLabel.Tag = "unassigned"
                            aLabel.BackColor = Me.BackColor
                        End If

                    End If
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Redraw")
        End Try
    End Sub

    Private Function CheckSlotsUsed() As Integer
        Dim count As Integer = 0
        For idx As Integer = 0 To 22
            If MacAddrNow(idx) <> "-" Then count += 1
        Next
        Return count
    End Function

    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nowDesc As Label = DirectCast(sender, Label)
        Dim Desc As String
        ' Empty cells show "-", so they get a fixed help text instead of the tag.
        If nowDesc.Text = "-" Then
            Desc = "This MAC deleted table slot is not used"
        Else
            Desc = CStr(nowDesc.Tag)
        End If
        RaiseEvent OnHelpDescriptionChange(Desc)
    End Sub
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    ''' <summary>
    ''' Clicking a cell marks its slot empty, which queues that MAC address for deletion; the slot
    ''' comes from TabIndex Mod 23.
    ''' </summary>
    Private Sub RowClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim nowDesc As Control = DirectCast(sender, Control)
        Dim nowIndex As Integer = nowDesc.TabIndex Mod 23
        MacAddrNow(nowIndex) = m_MacZero
        ReDraw()
        m_IsEdited = checkForConfig()
        If m_IsEdited Then
            CommitNow = "Commit"
            RaiseEvent OnValueChange()
        Else
            CommitNow = "-"
        End If
    End Sub

    ''' <summary>
    ''' Clears the commit request, then presses the Cancel button found in the host's configure
    ''' panel. If any lookup step finds nothing, cancelBtn is Nothing and the PerformClick call
    ''' throws.
    ''' </summary>
    Public Sub ClearAll()
        Dim nowUnit As Control = findUnit()
        Dim MainView As Control = findMainView(nowUnit)
        Dim btnPanel As Control = CType(findBtnPanel(MainView), Control)
        Dim cancelBtn As Button = CType(findCancel(btnPanel), Button)
        CommitNow = "-"
        cancelBtn.PerformClick()
    End Sub

    Private Function findUnit() As Control
        ' Walks exactly seven levels up the parent chain; this lookup and findMainView only reach
        ' the right controls when the control sits at that depth.
        Return Parent.Parent.Parent.Parent.Parent.Parent.Parent
    End Function

    Private Function findMainView(ByVal myUnit As Control) As Control
        Return myUnit.Parent.Parent
    End Function

    Private Function findBtnPanel(ByVal MainView As Object) As Object
        ' Late-bound lookup of the panel named "ConfigurePanel" inside "pnlCustomProgress",
        ' returning Nothing when either one is absent.
        For Each wControl As Object In MainView.Controls()
            If wControl.name = "pnlCustomProgress" Then
                For Each myControl As Object In wControl.Controls
                    If myControl.name = "ConfigurePanel" Then
                        Return myControl
                    End If

                Next
            End If
        Next
        Return Nothing
    End Function

    Private Function findCancel(ByVal btnPanel As Control) As Control
        For Each myControl As Control In btnPanel.Controls
            If myControl.Name = "CancelButton" Then
                Return myControl
            End If
        Next
        Return Nothing
    End Function

    Private Function checkForConfig() As Boolean
        Try
            For i As Integer = 0 To 22
                ' Any differing slot means edits are pending; otherwise the current flag is kept,
                ' so a set flag is never cleared here, even when every slot matches again.
                If MacAddrNow(i) <> MacAddrVal(i) Then Return True
            Next
            Return m_IsEdited
        Catch
            Return False
        End Try
    End Function

    Private Sub IdxEnter(sender As Object, e As EventArgs) Handles idx22.MouseEnter, idx21.MouseEnter, idx20.MouseEnter, idx19.MouseEnter, idx18.MouseEnter, idx17.MouseEnter, idx16.MouseEnter, idx15.MouseEnter, idx14.MouseEnter, idx13.MouseEnter, idx12.MouseEnter, idx11.MouseEnter, idx10.MouseEnter, idx9.MouseEnter, idx8.MouseEnter, idx7.MouseEnter, idx6.MouseEnter, idx5.MouseEnter, idx4.MouseEnter, idx3.MouseEnter, idx2.MouseEnter, idx1.MouseEnter, idx0.MouseEnter
        Dim wlabel As Label = CType(sender, Label)
        ' The help text is built from the hovered slot-number label's own text.
        Dim Desc = "Slot #" & wlabel.Text & " in the table of allowed MAC addresses (static)"
        RaiseEvent OnHelpDescriptionChange(Desc)
    End Sub
    Private Sub IdxLeave(sender As Object, e As EventArgs) Handles idx22.MouseLeave, idx21.MouseLeave, idx20.MouseLeave, idx19.MouseLeave, idx18.MouseLeave, idx17.MouseLeave, idx16.MouseLeave, idx15.MouseLeave, idx14.MouseLeave, idx13.MouseLeave, idx12.MouseLeave, idx11.MouseLeave, idx10.MouseLeave, idx9.MouseLeave, idx8.MouseLeave, idx7.MouseLeave, idx6.MouseLeave, idx5.MouseLeave, idx4.MouseLeave, idx3.MouseLeave, idx2.MouseLeave, idx1.MouseLeave, idx0.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
End Class
