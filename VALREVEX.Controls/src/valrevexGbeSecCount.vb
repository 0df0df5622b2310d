Imports System.ComponentModel

''' <summary>
''' Shows the learned-address count of eight switch ports and lets the operator mark ports for a
''' count clear. Only the clear flags are ever handed to the host for configuration; count,
''' assignment, learn limit and security mode are display-only.
''' </summary>
Public Class valrevexGbeSecCount : Inherits UserControl : Implements DatapointCustomControl

#Region "Member Variables"
    ''' <summary>
    ''' These names are looked up in the group by Init. The resulting indices are also the positions
    ''' used in the data array passed to RefreshFromArray.
    ''' </summary>
    Private Const nameCount = "LearnCount"
    Private Const nameClear = "MacPortClr"
    Private Const nameAssigned = "PortAssigned"
    Private Const nameLearnLimit = "LearnLimit"
    Private Const nameSecurityMode = "SecurityMode"

    Public grpindex As Short = 0
    Private dpCount As Service.Data.IDatapoint = Nothing

    Private CountIndex, ClearIndex, AssignedIndex, LearnLimitIndex, SecurityModeIndex As Short

    ''' <summary>
    ''' Every per-port array has nine elements, but only 0 to 7 are used, one per port.
    ''' </summary>
    Dim CountVal(8) As Integer
    ''' <summary>
    ''' ClearVal holds the clear flag last read from the datapoint, and ClearNow holds the
    ''' operator's pending value. Wherever they differ, that port is a pending change.
    ''' </summary>
    Dim ClearVal(8), ClearNow(8), AssignedVal(8) As Boolean
    Dim LearnLimitVal(8) As Integer
    Dim SecurityModeVal(8) As String

    ''' <summary>
    ''' These two collections are parallel stacks. Each Configure call pushes one entry onto both,
    ''' and Undo pops the last entry from both.
    ''' </summary>
    Dim UndoIndicesCollection As New Collection
    Dim UndoValuesCollection As New Collection

    Private m_IsEdited As Boolean
    Private m_PortEnabled(8) As Boolean
#End Region

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dim port As Integer

        'add the flag labels
        For port = 0 To 7
            ' The label's TabIndex is set to its port number. Redraw, ClrCount_Click and LblEnter
            ' use it as the array index into the per-port data.
            Dim lblTemp As Label

            Select Case port
                Case 0 To 7
                    lblTemp = New Label
                    Me.Controls.Add(lblTemp)
                    ' In VB "+" binds tighter than "&". For port 0 this gives "LearnCount1".
                    lblTemp.Name = nameCount & port + 1
                    lblTemp.Height = 21
                    lblTemp.Width = 76
                    ' For ports 0 to 7, "port Mod 9" is just the port. Port 3, for example, sits
                    ' at Top 2 + 3 * 21 = 65. Eight rows of 21 fill the control's height of 168.
                    lblTemp.Top = 2 + (port Mod 9) * lblTemp.Height
                    lblTemp.Left = 0
                    lblTemp.TabIndex = port
                    lblTemp.BorderStyle = BorderStyle.Fixed3D
                    lblTemp.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                    lblTemp.TextAlign = ContentAlignment.MiddleCenter
                    AddHandler lblTemp.MouseEnter, AddressOf LblEnter
                    AddHandler lblTemp.MouseLeave, AddressOf CellLeave
                    lblTemp.ContextMenuStrip = Me.cmCountMenu
            End Select
        Next

        Dim mnu As ToolStripItem = Me.cmCountMenu.Items(0)
        AddHandler mnu.Click, AddressOf ClrCount_Click

    End Sub

#Region "VALREVEX Member Functions"
    <DefaultValue(0), Category("_VistaNET"), Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            valrevexGrpIndex = grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns one value for each port whose pending clear flag differs from the read value, in
    ''' port order. It returns Nothing when there are no edits.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As Array)

        If m_IsEdited = True Then
            Dim ListCount As Integer
            Dim port As Integer
            ' At most eight entries are filled, because only eight ports are checked.
            Dim List As Object = Array.CreateInstance(GetType(System.Object), 19 * 2)

            ListCount = 0

            For port = 0 To 7

                If ClearNow(port) <> ClearVal(port) Then
                    List.SetValue(ClearNow(port), ListCount)

                    ListCount += 1
                End If

            Next

            Values = Array.CreateInstance(GetType(System.Object), ListCount)

            For port = 0 To ListCount - 1
                Values.SetValue(List.getValue(port), port)
            Next

        Else
            Values = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Each row pairs ClearIndex with the port number, in the same order as GetValueArray.
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)

        If m_IsEdited = True Then

            Dim ListCount As Integer
            Dim port As Integer
            Dim List As Object = Array.CreateInstance(GetType(System.Object), 126, 2)

            ListCount = 0

            For port = 0 To 7

                If ClearNow(port) <> ClearVal(port) Then
                    List.SetValue(ClearIndex, ListCount, 0)
                    List.SetValue(port, ListCount, 1)

                    ListCount += 1
                End If

            Next

            ArrayIndices = Array.CreateInstance(GetType(System.Object), ListCount, 2)

            For port = 0 To ListCount - 1
                ArrayIndices.SetValue(List.getValue(port, 0), port, 0)
                ArrayIndices.SetValue(List.getValue(port, 1), port, 1)
            Next

        Else
            ArrayIndices = Nothing
        End If

    End Sub

    ' Event which is fired when data is changed via the UI or when configuring
    ' an OnValueChanged variable; allows forms containing controls to know a
    ' datapoint value has been edited and will be needing to be configured.
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    ' Event which is fired when the mouse enters or leaves a region of the
    ' control.  This event is fired with a brief string if the mouse enters a
    ' discrete region of the control, and is fired with an empty string when
    ' the mouse leaves the region.  This event is used to display help in the
    ' form designer.
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    ' Event which is fired when an error occurs and is used to notify the
    ' containng form of the error.
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ' Returns the type of this control.
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.GBE_CLEARCOUNTS
        End Get
    End Property

    ' Returns the group index of this datapoint.
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    ' Returns true if this control has been edited by the user OR by the runtime
    ' system and the datapoint value(s) it contains have to be configured.
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount

        'Should call GetConfigureCount instead of just copying its contents,
        'so verbose errors can be presented. However, this function is called
        'first in the datapoint group, and we don't want to be reporting verbose
        'messages before other datapoints have been examined.

        Return GetConfigureCount()

    End Function


    ' Return the number of values that can be undone.  Subsequent calls to Undo()
    ' should not restore more than this number of values.
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            ' Nothing compared with an Integer means 0, so this is an empty-stack test.
            If UndoValuesCollection.Count() = Nothing Then
                Return 0
            Else
                ' Collection is one-based, so Item(Count) is the most recently pushed undo array.
                Return UndoValuesCollection.Item(UndoValuesCollection.Count).Length
            End If
        End Get
    End Property

    ''' <summary>
    ''' SetValue matches "DatapointIndex - 1" against ClearIndex. The host therefore uses one-based
    ''' datapoint indices, and that is the form reported here as ClearIndex + 1.
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim len As Int32 = 8
            Dim indices As Array

            Try
                indices = Array.CreateInstance(GetType(Int16), len, 2)
                Dim indx As Integer = 0
                Dim port As Integer = 0
                While port <= 7
                    indices(indx, 0) = ClearIndex + 1
                    indices(indx, 1) = port

                    indx += 1 : port += 1
                End While

                Return indices
            Catch ex As Exception
                RaiseEvent PassError(ex, Name & ".DpAndArrayIndices")
                Return Nothing
            End Try

        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return CByte(0)
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            ' These values don't happen to be used by this control.
            Return DatapointAccess.ReadOnly
        End Get
    End Property

    ' Initialization of the control consists of initializing the control with
    ' the value(s) it will display, plus any other type of initialization as
    ' needed.  The control is also passed the current contents of the
    ' datapoints with which it will be associated at the time it is
    ' initialized.
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try

            Dim valrevexUnit As Service.Data.IUnit = Obj
            Dim groups As Service.Data.IGroupCollection = valrevexUnit.Groups
            ' grpindex is treated as one-based here.
            Dim grp As Service.Data.IGroup = groups.Item(grpindex - 1)

            CountIndex = grp.DatapointIndexByName(nameCount)
            ClearIndex = grp.DatapointIndexByName(nameClear)
            AssignedIndex = grp.DatapointIndexByName(nameAssigned)
            LearnLimitIndex = grp.DatapointIndexByName(nameLearnLimit)
            SecurityModeIndex = grp.DatapointIndexByName(nameSecurityMode)

            ' Redraw reads this datapoint's Description as the help text for counted ports.
            dpCount = grp.Datapoints(CountIndex)

            ' Set the m_IsEdited flag to False to indicate no edits have taken
            ' place.

            m_IsEdited = False

            ' Update the control using the array containing current value(s) of
            ' the datapoint(s) passed by the caller.

            Me.Enabled = True
            If Data Is Nothing Then
                'nop
            Else
                ' m_IsEdited was set to False just above. This refresh depends on that, because
                ' RefreshFromArray does nothing while edits are pending.
                RefreshFromArray(Data)

            End If

        Catch ex As Exception
            ' A disabled control also ignores every later RefreshFromArray call.
            Me.Enabled = False

            ' Alert the parent of the error.
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Dim port As Integer

        ' Set the m_IsEdited flag to False to prevent any data from being read
        ' from the control.

        If m_IsEdited = True Then

            ' Restores the pending flags only. The undo stacks are left as they are.
            m_IsEdited = False

            ' Redisplay data

            For port = 0 To 7
                ClearNow(port) = ClearVal(port)
            Next

            Redraw()

        End If

    End Sub

    ' This sub creates two arrays of values used to configure the values of
    ' this control.  ConfigValues contains the values that will be sent to the
    ' datapoints in the group, whereas ConfigIndices contains the indexing that
    ' the datapoints will use to access those values.

    ' This sub is very similar to the Undo sub.  Undo is used to undo prior values
    ' that were destined for configuration, whereas Configure contains the current
    ' value that will be sent for configuration.

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As Array, ByRef ConfigIndices As Array) Implements DatapointCustomControl.Configure

        Dim increment, port As Integer
        Dim maxRows As Short
        Dim UndoRows As Short
        Dim UndoValues As System.Array
        Dim UndoIndices As System.Array

        ConfigValues = Nothing
        ConfigIndices = Nothing

        Try

            ' If nedited flag is clear (meaning no local edits have been
            ' made), then simply exit the sub.  In this implementation
            ' no configuration data will be produced.

            If m_IsEdited = False Then
                ' With no edits, both out arrays stay Nothing and nothing is pushed to the undo
                ' stacks.
                Exit Sub
            End If

            ' In order to allocate the array, need to find how many datapoints
            ' are currently selected for configuration.

            maxRows = GetConfigureCount()
            ' Both counts use the same ClearNow/ClearVal difference, so both array pairs have the
            ' same number of rows.
            UndoRows = GetUndoCount()

            ' Once the number of datapoints selected for configuration is
            ' known, create and fill the necessary arrays.

            ConfigIndices = Array.CreateInstance(GetType(Int16), maxRows, 2)     ' always 2 indices
            ConfigValues = Array.CreateInstance(GetType(System.Object), maxRows)

            UndoIndices = Array.CreateInstance(GetType(Int16), UndoRows, 2)     ' always 2 indices
            UndoValues = Array.CreateInstance(GetType(System.Object), UndoRows)


            ' Attach the datapoint and array indices to the value stored in
            ' the config values array.

            increment = 0

            For port = 0 To 7

                ' The configure rows and undo rows come out in the same port order. Undo row n
                ' holds the read value that config row n replaces.
                If ClearNow(port) <> ClearVal(port) Then
                    ConfigIndices(increment, 0) = ClearIndex
                    ConfigIndices(increment, 1) = port
                    ConfigValues(increment) = ClearNow(port)

                    increment += 1

                End If

            Next

            increment = 0

            For port = 0 To 7

                If ClearVal(port) <> ClearNow(port) Then
                    UndoIndices(increment, 0) = ClearIndex
                    UndoIndices(increment, 1) = port
                    UndoValues(increment) = ClearVal(port)

                    increment += 1

                End If

            Next

            ' One entry is pushed per Configure call. Undo hands back only this last entry.
            UndoValuesCollection.Add(UndoValues)
            UndoIndicesCollection.Add(UndoIndices)


        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try

    End Sub

    Private Function GetConfigureCount() As Short

        Try

            ' If nedited flag is clear (meaning no local edits have been
            ' made), then simply exit the sub.  In this implementation
            ' no configuration data will be produced.

            If m_IsEdited = False Then
                GetConfigureCount = 0
                Exit Function
            End If

            ' In order to allocate the array, need to find how many datapoints
            ' are currently selected for configuration.

            Dim port As Integer
            Dim ChangeCount As Short = 0

            For port = 0 To 7
                If ClearNow(port) <> ClearVal(port) Then
                    ChangeCount += 1
                End If
            Next

            ' The result is the number of ports with a pending clear, from 0 to 8.
            Return ChangeCount
        Catch

        End Try

        ' Any exception in the count is swallowed and reported as zero changes.
        Return 0
    End Function

    Private Function GetUndoCount() As Short

        ' If nedited flag is clear (meaning no local edits have been
        ' made), then simply exit the sub.  In this implementation
        ' no configuration data will be produced.

        If m_IsEdited = False Then
            Return 0
        End If

        Dim port As Integer
        Dim ChangeCount As Short = 0

        For port = 0 To 7
            If ClearVal(port) <> ClearNow(port) Then
                ChangeCount += 1
            End If
        Next


        Return ChangeCount

    End Function


    ' Sub which is called whenever data is being written to the PLC (or to
    ' a configuration utility) containing the results of the config
    ' operation.  This sub is usually used to remove the datapoint(s) which
    ' were successfully configured from the Configure and Undo collections.

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone

        Try

            If m_IsEdited = True Then

                ' After a configure that went through, the edit flag is cleared. This lets the next
                ' RefreshFromArray overwrite the pending values with fresh data.
                If Result = ConfigureResult.SuccessAndRefresh Then

                    m_IsEdited = False

                ElseIf Result = ConfigureResult.MismatchResults Then

                    'clear config and undo counts.  no need to redraw

                    m_IsEdited = False

                    If UndoValuesCollection.Count > 0 Then
                        UndoValuesCollection.Remove(UndoValuesCollection.Count)
                    End If

                    If UndoIndicesCollection.Count > 0 Then
                        UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                    End If

                End If

            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    ' Note that this function is called not only on control edit, but also
    ' when the undo context menu is selected to undo changes.
    Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Undo

        Try

            Values = Nothing
            ArrayIndices = Nothing

            ' To undo values to be configured, remove the top element of the
            ' values and indices stacks and hand it back to the caller.  Only
            ' one undo is being performed.

            If UndoValuesCollection.Count > 0 Then

                Values = UndoValuesCollection(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)

                ArrayIndices = UndoIndicesCollection(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)

                ' Only one undo step is performed per call, and afterwards the control counts as
                ' unedited.
                m_IsEdited = False

            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray

        Try
            ' Refresh is skipped while edits are pending, so fresh data never discards the
            ' operator's unsent clears.
            If (Me.Enabled = True) And (m_IsEdited = False) AndAlso Not GroupData Is Nothing Then

                ' Update currently selected values in the UI controls with
                ' the passed-in parameter values.

                Dim CountArray, ClearArray, AssignedArray, LearnLimitArray, SecurityModeArray As Array
                Dim port As Integer

                ' GroupData is indexed by the zero-based datapoint index. Each element is itself
                ' an array indexed by port.
                CountArray = DirectCast(GroupData.GetValue(CountIndex), System.Array)
                ClearArray = DirectCast(GroupData.GetValue(ClearIndex), System.Array)
                AssignedArray = DirectCast(GroupData.GetValue(AssignedIndex), System.Array)
                LearnLimitArray = DirectCast(GroupData.GetValue(LearnLimitIndex), System.Array)
                SecurityModeArray = DirectCast(GroupData.GetValue(SecurityModeIndex), System.Array)


                For port = 0 To 7
                    ' Both copies get the read value, so a refresh leaves no port marked as
                    ' changed.
                    ClearVal(port) = ClearArray(port)
                    ClearNow(port) = ClearArray(port)
                    AssignedVal(port) = AssignedArray(port)
                    LearnLimitVal(port) = LearnLimitArray(port)
                    SecurityModeVal(port) = SecurityModeArray(port)
                    AssignedVal(port) = AssignedArray(port)
                    CountVal(port) = CountArray(port)

                Next

                Redraw()

            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try

    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)

        Try

            ' Only the clear datapoint is accepted. Values for any other datapoint index are
            ' ignored.
            Select Case DatapointIndex - 1

                Case ClearIndex

                    ' If the value is different from the text value, then save
                    ' the new value, set the m_IsEdited flag, and fire the
                    ' OnValueChanged event.

                    If (ClearNow(ArrayIndex) <> Value) Then

                        ' Save the new value internally.

                        ClearNow(ArrayIndex) = Value

                        Redraw()

                        ' Set the m_IsEdited flag.

                        m_IsEdited = True

                        RaiseEvent OnValueChange()

                    End If

            End Select

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Neither reset redraws the labels or changes the edit flag or undo stacks.
    ''' </summary>
    Public Sub Reset()

        Try
            'clear all internal arrays

            Dim port As Integer

            For port = 0 To 7
                ClearVal(port) = False
                ClearNow(port) = False
                AssignedVal(port) = False
                LearnLimitVal(port) = 0
                SecurityModeVal(port) = ""
                AssignedVal(port) = False
                CountVal(port) = 0
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try

    End Sub

    Public Sub ResetData()

        Try
            'clear all internal arrays

            Dim port As Integer

            For port = 0 To 7
                ClearVal(port) = False
                ClearNow(port) = False
                AssignedVal(port) = False
                LearnLimitVal(port) = 0
                SecurityModeVal(port) = ""
                AssignedVal(port) = False
                CountVal(port) = 0
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try

    End Sub

    Private Sub Redraw()

        Dim port As Integer
        Dim val As String

        Try

            'activate/deactivate and color cells based on current data value
            For Each ctl As Control In Me.Controls
                'is port enabled (configured)
                port = ctl.TabIndex

                ' Only the port labels have TabIndex 0 to 7, so that value doubles as the port
                ' number.
                If port >= 8 Then
                    Continue For
                End If

                Dim readPort As Integer = ctl.TabIndex + 1

                val = ""

                Dim lbl As Label = DirectCast(ctl, Label)

                ' The checks run in order of precedence. An unassigned port shows "Disabled". An
                ' assigned port that is "Secured" shows that learning is disabled. A learn limit
                ' of 0 shows that learning is not limited. Only the remaining case shows a count.
                If AssignedVal(port) = True Then

                    If SecurityModeVal(port) = "Secured" Then

                        lbl.Text = "-"
                        lbl.Tag = "Secure Mode: Learning is disabled"
                        lbl.BackColor = SystemColors.Control
                        lbl.Enabled = False

                    ElseIf LearnLimitVal(port) = 0 Then

                        lbl.Text = "-"
                        lbl.Tag = "Learning is not limited"
                        lbl.BackColor = SystemColors.Control
                        lbl.Enabled = False

                    Else

                        lbl.Enabled = True

                        lbl.Text = CountVal(port)

                        lbl.Tag = dpCount.Description

                        ' Wheat marks a port whose clear is pending.
                        If ClearNow(port) <> ClearVal(port) Then
                            lbl.BackColor = Color.Wheat
                        Else
                            lbl.BackColor = SystemColors.Control
                        End If
                    End If
                Else
                    lbl.Text = "-"
                    lbl.Tag = "Disabled"
                    lbl.BackColor = SystemColors.Control
                    lbl.Enabled = False

                End If

            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try

    End Sub

    Private Sub ClrCount_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            Dim clickedItem As ToolStripItem = DirectCast(sender, ToolStripItem)
            Dim ctx As ContextMenuStrip = DirectCast(clickedItem.GetCurrentParent(), ContextMenuStrip)
            ' The port comes from the label that opened the menu. A source that is not a label
            ' throws, and the error goes to PassError.
            Dim lbl As Label = DirectCast(ctx.SourceControl, Label)
            Dim port As Integer = lbl.TabIndex

            ' If ClearVal was already True, this is no change and the control does not become
            ' edited.
            ClearNow(port) = True

            If ClearNow(port) <> ClearVal(port) Then
                lbl.BackColor = Color.Wheat
            Else
                lbl.BackColor = SystemColors.Control
            End If

            Redraw()

            ' If no port differs, the existing edit flag is kept, so earlier edits are not lost.
            m_IsEdited = checkForConfig()

            If m_IsEdited = True Then

                RaiseEvent OnValueChange()

            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Count_Clear")
        End Try

    End Sub

    Private Function checkForConfig() As Boolean

        Try

            Dim port As Integer

            For port = 0 To 7

                If ClearNow(port) <> ClearVal(port) Then
                    Return True
                End If

            Next

            ' When nothing differs, the current flag is returned unchanged.
            Return m_IsEdited

        Catch
            Return False
        End Try

    End Function

    Private Sub LblEnter(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim description As String = ""

        Dim port As Integer = sender.TabIndex

        Try
            port = port
            ' For a port-index-2 label with Tag "Disabled" and Text "-", this gives "Disabled
            ' (Port 3) = -".
            description = sender.tag & " (Port " & port + 1 & ") = "
            description = description & sender.text
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".LblEnter")
        End Try

        ' The help event is raised even after an error, in that case with whatever part of the
        ' text was built.
        RaiseEvent OnHelpDescriptionChange(description)

    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)

        RaiseEvent OnHelpDescriptionChange("")

    End Sub
#End Region

End Class
