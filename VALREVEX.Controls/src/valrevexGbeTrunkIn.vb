' Edits which of 60 PVLAN ids are assigned to one datapoint, using two parallel Boolean arrays:
' TrunkAssignVal holds the values last loaded by RefreshFromArray, and TrunkAssignNow holds the
' user's pending state. The right-click menu handlers and SetValue change TrunkAssignNow. Redraw
' then packs the assigned ids into the top labels of pnlTrunk1, tints the changed entries and
' updates the count, while checkForConfig decides the edited flag. Init must run first so that the
' datapoint's index in its group is known. Configure turns every differing id into an "Include" or
' "-" row, plus a matching rollback row pushed onto the undo collections, which ConfigureDone and
' Undo later pop.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms

Partial Public Class valrevexGbeTrunkIn
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region "Variable declarations"

    ''' <summary>
    ''' Datapoint name that Init looks up in the group to find Trunk1AssignIndex.
    ''' </summary>
    Public dpname As String
    ''' <summary>
    ''' 1-based group number: Init reads Groups(grpindex - 1), values below 20 select the wide
    ''' layout, and 1 switches the help text to 802.1Q wording.
    ''' </summary>
    Public grpindex As Short = 0

    Private dpAssigned1 As Global.VALREVEX.Service.Data.IDatapoint = Nothing 'first PTrunk assignment and control; used to initialize array indices at runtime
    ''' <summary>
    ''' Zero-based position of the datapoint in its group, set by Init; Configure and
    ''' GetIndicesArray use it as is, while DatapointAndArrayIndices and SetValue work with it as a
    ''' 1-based value.
    ''' </summary>
    Private Trunk1AssignIndex As Short

    ''' <summary>
    ''' Pending assignment per zero-based pvid; declared with upper bound 60, so it has 61 elements,
    ''' but only 0 to 59 are read or written.
    ''' </summary>
    Private TrunkAssignNow(60) As Boolean
    ''' <summary>
    ''' Baseline per pvid as last loaded by RefreshFromArray; any element that differs from
    ''' TrunkAssignNow is a pending change.
    ''' </summary>
    Private TrunkAssignVal(60) As Boolean
    ''' <summary>
    ''' Stacks of rollback arrays, one entry per Configure; both collections are pushed and popped
    ''' together, so their last items correspond.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection
    ''' <summary>
    ''' True while at least one pvid differs from the baseline; RefreshFromArray does nothing while
    ''' it is set.
    ''' </summary>
    Private m_IsEdited As Boolean
    ''' <summary>
    ''' Number of pvids currently assigned, recomputed by Redraw and shown in Total1.
    ''' </summary>
    Private m_Total1 As Integer
#End Region

    ' raised when the value has changed
    Private Event OnValueChange() Implements DatapointCustomControl.OnValueChanged
    ''' <summary>
    ''' Sends help text to the host; an empty string clears it.
    ''' </summary>
    Public Event OnHelpDescriptionChange(ByVal Desc As String) Implements valrevexCustomControl.OnHelpDescriptionChange
    ''' <summary>
    ''' Catch blocks report exceptions here, with the control name and the member where they
    ''' occurred.
    ''' </summary>
    Private Event PassError(ByVal Exception As System.Exception, ByVal Where As String) Implements valrevexCustomControl.OnError

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add pvid slot labels dynamically to pnlTrunk1, and set label properties
        Dim i As Integer
        ' Builds 60 stacked 18-pixel labels; TabIndex records each label's position, which the
        ' slot lookups use to find a label, while Text holds the 1-based pvid shown there.
        For i = 0 To 59
            Dim newLabel As New Label
            newLabel.AutoSize = False
            newLabel.Height = 18
            newLabel.Width = 58
            newLabel.Top = i * newLabel.Height
            newLabel.Left = 0
            newLabel.TabIndex = i
            newLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            newLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            newLabel.BorderStyle = BorderStyle.Fixed3D
            AddHandler newLabel.MouseEnter, AddressOf LabelEnter
            AddHandler newLabel.MouseLeave, AddressOf CellLeave
            newLabel.ContextMenu = ContextMenu1
            pnlTrunk1.Controls.Add(newLabel)
            ' & binds more loosely than +, so the first label is named Slot1_1 and the last
            ' Slot1_60.
            newLabel.Name = "Slot1_" & i + 1
        Next

        ' Pvid1 is the first entry of the connect submenu and the loop appends PVID #2 to #60
        ' after it, so a menu item's Index equals the zero-based pvid that pvSlot_Click assigns.
        AddHandler Pvid1.Click, AddressOf pvSlot_Click
        'add all the menu items under connect to 
        For i = 2 To 60
            Dim i1 As New MenuItem
            i1.Text = "PVID #" & i
            AddHandler i1.Click, AddressOf pvSlot_Click
            ContextMenu1.MenuItems(1).MenuItems.Add(i1)

        Next
    End Sub

#Region "custom properties"

    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDpName() As String
        Get
            valrevexDpName = dpname
        End Get

        Set(ByVal Value As String)
            dpname = Value


        End Set
    End Property

    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Description("The subscription group index for this datapoint")> _
    <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            valrevexGrpIndex = grpindex
        End Get
        Set(ByVal Value As Integer)
            ' Changing the group index also switches between a wide layout with the total caption
            ' and a narrow one without it, then redraws so the slot labels take the new width.
            grpindex = Value

            If Value < 20 Then
                pnlTrunk1.Left = 78
                pnlTrunk1.Width = 78
                lblPTrunk1.Left = 78
                lblPTrunk1.Text = "D_PVLAN #"
                lblPTrunk1.Width = 78
                Me.Width = 164
                Total1.Left = 78
                Total1.Width = 78
                lblTotal.Visible = True
                SetSlotsWidth(58)
            Else
                pnlTrunk1.Left = 4
                pnlTrunk1.Width = 64
                lblPTrunk1.Left = 4
                lblPTrunk1.Text = "D_PVLAN"
                lblPTrunk1.Width = 64
                Me.Width = 72
                Total1.Left = 4
                Total1.Width = 64
                lblTotal.Visible = False
                SetSlotsWidth(44)
            End If
            Redraw()
        End Set
    End Property


    ''' <summary>
    ''' Every control in pnlTrunk1 is one of the slot labels added in the constructor, so all of
    ''' them are resized.
    ''' </summary>
    Private Sub SetSlotsWidth(ByVal width As Integer)
        For Each lblSlot As Label In pnlTrunk1.Controls
            lblSlot.Width = width
        Next

    End Sub

    ''' <summary>
    ''' Returns one Boolean per changed pvid, in ascending pvid order to match the rows of
    ''' GetIndicesArray, or Nothing when there are no edits; only the filled part of the oversized
    ''' scratch array is copied out.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        If m_IsEdited Then
            Dim ValueCount As Integer = 0
            Dim ObjValues As Object = Array.CreateInstance(System.Type.GetType("System.Object"), 126) 'dimension as largest possible

            Dim pvid As Integer

            'obtain values
            For pvid = 0 To 59
                If TrunkAssignNow(pvid) <> TrunkAssignVal(pvid) Then
                    ObjValues.SetValue(TrunkAssignNow(pvid), ValueCount)
                    ValueCount += 1
                End If
            Next

            'draw to output array
            Values = Array.CreateInstance(System.Type.GetType("System.Object"), ValueCount)

            For pvid = 0 To ValueCount - 1
                Values.SetValue(ObjValues.getValue(pvid), pvid)
            Next pvid
        Else
            Values = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Returns one row per changed pvid, with the zero-based datapoint index in column 0 and the
    ''' pvid in column 1; for example, if only pvids 3 and 9 changed, the rows are
    ''' (Trunk1AssignIndex, 3) and (Trunk1AssignIndex, 9).
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        If m_IsEdited Then
            Dim IndicesCount As Integer = 0 '0-based
            Dim TempIndices As Object = Array.CreateInstance(System.Type.GetType("System.Object"), 126, 2) ' 2 columns
            Dim pvid As Integer

            For pvid = 0 To 59
                If TrunkAssignNow(pvid) <> TrunkAssignVal(pvid) Then
                    TempIndices.SetValue(Trunk1AssignIndex, IndicesCount, 0)
                    TempIndices.SetValue(pvid, IndicesCount, 1)
                    IndicesCount += 1
                End If
            Next

            ArrayIndices = Array.CreateInstance(System.Type.GetType("System.Object"), IndicesCount, 2) ' copy values into property array
            For pvid = 0 To IndicesCount - 1
                ArrayIndices.SetValue(TempIndices.getValue(pvid, 0), pvid, 0)
                ArrayIndices.SetValue(TempIndices.getValue(pvid, 1), pvid, 1)
            Next pvid
        Else
            ArrayIndices = Nothing
        End If
    End Sub

#End Region

#Region "DatapointCustomControl interface"

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.GbeTrunkIn          'used to drive edit/help text
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            GroupIndex = grpindex
        End Get
    End Property

    ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' BothSides is ignored; the count is the number of pvids whose pending value differs from the
    ''' baseline.
    ''' </summary>
    Private Function DatapointCustomControl_ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    ''' <summary>
    ''' Size of the rollback that Undo would return next, taken from the newest undo entry; when the
    ''' stack is empty, Nothing converts to 0.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                Return Nothing
            Else
                Return CShort(UndoValuesCollection.Item(UndoValuesCollection.Count).Length)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Each row holds the 1-based datapoint index and a pvid from 0 to 59; the array has 120 rows,
    ''' of which only the first 60 are filled and the rest stay 0.
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' Returns the set of Datapoint and Array indices (in 2 columns) needed to obtain the values for this object
            Dim totalElements As Integer = 60 * 2 'total is the proj size limit;
            Try
                Dim m As Array = Array.CreateInstance(System.Type.GetType("System.Int16"), totalElements, 2)

                Dim index As Integer = 0
                For i As Integer = 0 To 59
                    m(index, 0) = Trunk1AssignIndex + 1
                    m(index, 1) = i
                    index += 1
                Next
                Return m
            Catch ex As System.Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property


    ''' <summary>
    ''' Returns Nothing, which a Byte function converts to 0 for every input.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return Nothing
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Access = DatapointAccess.acceReadWrite
        End Get
    End Property

    ''' <summary>
    ''' Must run before any member that uses Trunk1AssignIndex or dpAssigned1; a failed lookup
    ''' disables the control, which also makes RefreshFromArray skip its data.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            Dim theUnit As Global.VALREVEX.Service.Data.IUnit = Obj
            Dim group As Global.VALREVEX.Service.Data.IGroup
            group = theUnit.Groups.Item(grpindex - 1)


            ' determine assigned index
            Trunk1AssignIndex = group.DatapointIndexByName(dpname)
            ' Each assigned slot label gets this datapoint's Description as its Tag in SetSlot.
            dpAssigned1 = group.Datapoints.Item(Trunk1AssignIndex) 'we'll use this later, when assigning pvid slots

            ' Clearing the flag here lets the RefreshFromArray call below load the initial data.
            m_IsEdited = False
            Me.Enabled = True
            If Data IsNot Nothing Then
                RefreshFromArray(Data)
            End If
        Catch ex As System.Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub


    ''' <summary>
    ''' Drops pending edits by copying the baseline back over the pending state; does nothing when
    ''' there are no edits.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        If m_IsEdited Then
            m_IsEdited = False
            Dim i As Integer
            For i = 0 To 59
                TrunkAssignNow(i) = TrunkAssignVal(i)
            Next i

            Total1.BackColor = System.Drawing.SystemColors.Control

            Redraw()
        End If
    End Sub

    ' Configure causes values to be written to a datapoint
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) _
    Implements DatapointCustomControl.Configure
        ' Both outputs start as Nothing, so the caller gets no arrays when there is nothing to
        ' configure or an exception occurs.
        ConfigValues = Nothing
        ConfigIndices = Nothing
        Try
            If Not m_IsEdited Then
                Exit Sub                                    'just in case somehow called w/o changes
            End If
            ' Both counts equal the number of differing pvids, so the config and undo arrays have
            ' the same length.
            Dim ConfigCount As Short = GetConfigureCount()
            Dim UndoCountLimit As Short = GetUndoCount()
            ConfigIndices = Array.CreateInstance(System.Type.GetType("System.Int16"), ConfigCount, 2)
            ConfigValues = Array.CreateInstance(System.Type.GetType("System.Object"), ConfigCount)

            Dim UndoIndices As Array = Array.CreateInstance(System.Type.GetType("System.Int16"), UndoCountLimit, 2)
            Dim UndoValues As Array = Array.CreateInstance(System.Type.GetType("System.Object"), UndoCountLimit)
            Dim rowCount As Integer = 0

            Dim i As Integer 'pvid
            'store config and undo values of States
            'config and undo indices, which will be the same for config and undo

            For i = 0 To 59
                ' Example: with pvid 4 False in the baseline and True pending, this writes the
                ' config row (Trunk1AssignIndex, 4) with "Include"; the undo pass below writes the
                ' same row with "-", which restores the old state.
                If TrunkAssignNow(i) <> TrunkAssignVal(i) Then
                    ConfigIndices(rowCount, 0) = Trunk1AssignIndex
                    ConfigIndices(rowCount, 1) = i

                    ' ConfigValues contains 'Include' or '-' for each slot configured.
                    If TrunkAssignNow(i) = True Then
                        ConfigValues(rowCount) = "Include"
                    Else
                        ConfigValues(rowCount) = "-"
                    End If

                    rowCount += 1
                End If
            Next i

            ' The second pass walks the same pvids in the same order, so undo row n matches config
            ' row n.
            rowCount = 0
            Dim k As Integer '0-based; pvid
            For k = 0 To 59
                If TrunkAssignVal(k) <> TrunkAssignNow(k) Then
                    UndoIndices(rowCount, 0) = Trunk1AssignIndex
                    UndoIndices(rowCount, 1) = k

                    ' UndoValues contains 'Include' or '-' for each slot rolled back.
                    If TrunkAssignVal(k) = True Then
                        UndoValues(rowCount) = "Include"
                    Else
                        UndoValues(rowCount) = "-"
                    End If

                    rowCount += 1
                End If
            Next k

            'undo related information
            UndoValuesCollection.Add(UndoValues)
            ' Values and indices are pushed as a pair; ConfigureDone removes this entry again if
            ' the configure fails.
            UndoIndicesCollection.Add(UndoIndices)

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Counts the pvids whose pending value differs from the baseline; returns Nothing, which is 0,
    ''' when the control is not edited.
    ''' </summary>
    Private Function GetConfigureCount() As Short
        If Not m_IsEdited Then
            Return Nothing
        End If
        GetConfigureCount = 0
        Try
            Dim i As Integer
            Dim CfgPvid As Short = 0
            For i = 0 To 59
                If TrunkAssignNow(i) <> TrunkAssignVal(i) Then
                    CfgPvid = CfgPvid + 1
                End If
            Next i
            GetConfigureCount = GetConfigureCount + CfgPvid 'Total1 is returned by another means (length of property array)
        Catch
        End Try
        Return GetConfigureCount
    End Function

    ''' <summary>
    ''' Gives the same count as GetConfigureCount, computed separately to size the rollback arrays.
    ''' </summary>
    Private Function GetUndoCount() As Short
        'not a perfect number -- but close enough to discourage infinite changes over time
        If Not m_IsEdited Then
            Return Nothing
        End If
        GetUndoCount = 0

        Dim i As Integer
        Dim UPvid As Short = 0
        For i = 0 To 59 'length of array
            If TrunkAssignVal(i) <> TrunkAssignNow(i) Then
                UPvid = UPvid + 1
            End If
        Next i
        GetUndoCount = GetUndoCount + UPvid 'Total1 is returned by another means (length of property array)

        Return GetUndoCount
    End Function
    ' ConfigureDone is called after a configure has succeeded or failed.
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        ' On success the edited flag clears, but TrunkAssignVal keeps the old baseline until
        ' RefreshFromArray reloads it; on failure the rollback pushed by Configure is discarded
        ' and the edits stay pending.
        Try
            If m_IsEdited Then
                Select Case Result
                    Case ConfigureResult.cnfgSuccess
                        Total1.BackColor = System.Drawing.SystemColors.Control
                        m_IsEdited = False
                    Case ConfigureResult.cnfgFailure
                        'IsEdited remains true
                        If UndoValuesCollection.Count > 0 Then
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If UndoIndicesCollection.Count > 0 Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                    Case Else
                End Select
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    ' Undo causes values requested by last Configure to be passed out
    ' (Save GetValue())
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        ' Pops the newest rollback from both collections and hands it out; with an empty stack
        ' both outputs stay Nothing. The pending state and the labels are not touched here.
        Try
            Values = Nothing
            ArrayIndices = Nothing

            If UndoValuesCollection.Count > 0 Then
                Values = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection.Item(UndoIndicesCollection.Count), Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False ' after undo, any column still in edit is changed and refreshed
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' Skipped while edits are pending, so loaded values never overwrite them, and while
            ' Init has left the control disabled.
            If Me.Enabled And (Not m_IsEdited) AndAlso Not GroupData Is Nothing Then
                ' GroupData holds one array per datapoint in the group; this datapoint's entry
                ' holds one string per pvid, and only "Include" counts as assigned.
                Dim TrunkAssignData As System.Array = CType(GroupData.GetValue(Trunk1AssignIndex), Array)
                Dim i As Integer

                For i = 0 To 59
                    TrunkAssignVal(i) = (TrunkAssignData(i) = "Include")
                    ' Loading sets both arrays to the same values, so nothing is pending after a
                    ' refresh.
                    TrunkAssignNow(i) = TrunkAssignVal(i)
                Next i

                Redraw()

            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try
    End Sub

#End Region


#Region "Local operation"

    ''' <summary>
    ''' DatapointIndex is 1-based, hence the subtraction before it is compared with
    ''' Trunk1AssignIndex; ArrayIndex is the zero-based pvid. Only an actual change redraws, sets
    ''' the edited flag and raises OnValueChange, even when the new value equals the baseline.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            Select Case DatapointIndex - 1 '0-based

                Case Trunk1AssignIndex
                    If TrunkAssignNow(ArrayIndex) <> Value Then
                        ' Find which Trunk slot has ArrayIndex assigned, set it to the new Value.
                        TrunkAssignNow(ArrayIndex) = Value 'already Cboolean
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If

                Case Else
            End Select
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Nothing converts to False, so both arrays are cleared without a redraw.
    ''' </summary>
    Public Sub Reset()
        Try
            Dim i As Integer
            For i = 0 To 59
                TrunkAssignVal(i) = Nothing
                TrunkAssignNow(i) = Nothing
            Next i
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub

    Public Sub ResetData()
        Try
            Dim i As Integer
            For i = 0 To 59
                TrunkAssignVal(i) = Nothing
                TrunkAssignNow(i) = Nothing
            Next i
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
    End Sub

    ''' <summary>
    ''' Packs the assigned pvids into the labels from the top in ascending order, blanks the rest,
    ''' then recolours the labels and updates the total; for example, with pvids 2 and 7 assigned,
    ''' label 0 shows 3, label 1 shows 8 and labels 2 to 59 show -.
    ''' </summary>
    Private Sub Redraw()
        Try
            m_Total1 = 0

            Dim i As Integer 'i is zero-based

            'Assign and Redraw
            For i = 0 To 59
                If TrunkAssignNow(i) = True Then
                    SetSlot(m_Total1, i)
                    m_Total1 = m_Total1 + 1
                End If
            Next i
            ' Blanks every label from position m_Total1 onward, so entries left over from an
            ' earlier, longer list disappear.
            ClrLast()

            For i = 0 To 59
                ColorSlot(i)
            Next i

            Total1.Text = CStr(m_Total1)

            ' ShowDeletes tints Total1 when any pvid differs, which also covers removals that no
            ' longer have a label to tint.
            ShowDeletes()
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    ''' <summary>
    ''' Finds the label by TabIndex, the position set in the constructor; a blanked label shows -
    ''' and its Tag becomes unused.
    ''' </summary>
    Private Sub ClrSlot(ByVal Slot As Integer)
        'find the label that = Slot #, and blank it
        Dim lblSlot As Label
        For Each lblSlot In pnlTrunk1.Controls
            Dim pvId As Integer = lblSlot.TabIndex
            If pvId = Slot Then
                lblSlot.Text = "-"
                lblSlot.Tag = "unused"
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the 1-based pvid into the label at position Slot; dpAssigned1 must have been set by
    ''' Init before any pvid is assigned.
    ''' </summary>
    Private Sub SetSlot(ByVal Slot As Integer, ByVal pvid As Integer)
        'find the first label and assign it
        Dim lblSlot As Label
        For Each lblSlot In pnlTrunk1.Controls
            Dim i As Integer = lblSlot.TabIndex
            If i = Slot Then
                lblSlot.Text = CStr(pvid + 1)
                lblSlot.Tag = dpAssigned1.Description
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Slot here is a zero-based pvid, not a label position: the matching label is found by its
    ''' text and tinted Wheat when the pvid differs from the baseline. Blank labels passed on the
    ''' way are reset to the default colour, and for a pvid with no label only the blanks are reset.
    ''' </summary>
    Private Sub ColorSlot(ByVal Slot As Integer)
        Dim lblSlot As Label
        For Each lblSlot In pnlTrunk1.Controls
            If lblSlot.text <> "-" Then
                Dim pvid As Integer = CInt(lblSlot.Text) - 1
                If pvid = Slot Then
                    If TrunkAssignNow(Slot) <> TrunkAssignVal(Slot) Then
                        lblSlot.BackColor = Color.Wheat
                    Else
                        lblSlot.BackColor = System.Drawing.SystemColors.Control
                    End If
                    Exit For
                End If
            Else
                lblSlot.BackColor = System.Drawing.SystemColors.Control
            End If
        Next
    End Sub

    Private Sub ClrLast()
        Dim i As Integer
        For i = m_Total1 To 59

            ClrSlot(i)
        Next i
    End Sub

    ''' <summary>
    ''' SourceControl is the slot label that was right-clicked; an assigned label can only be
    ''' cleared and a blank one can only be connected, and ClearAll needs at least one non-blank
    ''' label.
    ''' </summary>
    Private Sub cm1_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenu1.Popup
        Dim cm As ContextMenu = CType(sender, ContextMenu)
        Dim ctrl As Control = cm.SourceControl
        Dim slot As Integer = ctrl.TabIndex

        Try
            'ClearSlot
            If ctrl.Text <> "" And ctrl.Text <> "-" Then
                Dim i As Integer = CInt(ctrl.Text)
                ClearSlot.Enabled = True 'cannot clear an unused slot
                ConnectTo.Enabled = False 'no need to connect; already assigned

            Else
                ClearSlot.Enabled = False
                ConnectTo.Enabled = True
            End If

            ClearAll.Enabled = AnyAssigned()
            ConfigPvidMenus(ConnectTo)
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".cm1Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Menu item i stands for zero-based pvid i, so the submenu must hold 60 items; pvids that are
    ''' already assigned are greyed out so they cannot be assigned twice.
    ''' </summary>
    Private Sub ConfigPvidMenus(ByVal myMenu As MenuItem)
        Try
            Dim i As Integer
            For i = 0 To 59
                myMenu.MenuItems(i).Enabled = Not PvidAssigned(i)
            Next i
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".configPvidMenus")
        End Try
    End Sub


    ''' <summary>
    ''' The label's text is the 1-based pvid it shows, which is converted to the zero-based array
    ''' index before clearing.
    ''' </summary>
    Private Sub ClrSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearSlot.Click
        Try
            Dim mnuString As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = mnuString.GetContextMenu
            Dim ctrl As Control = cm.SourceControl
            Dim slot As Integer = ctrl.TabIndex
            Dim iPvid As Integer = CInt(ctrl.Text) - 1  'change 1-based pvid to zero-based

            TrunkAssignNow(iPvid) = False

            'Change display-assignment to (probably) unassigned
            If TrunkAssignNow(iPvid) <> TrunkAssignVal(iPvid) Then
                ctrl.BackColor = Color.Wheat
                Total1.BackColor = Color.Wheat
            Else
                ctrl.BackColor = System.Drawing.SystemColors.Control
                Total1.BackColor = System.Drawing.SystemColors.Control
            End If

            ' Redraw recomputes every label's text and colour and Total1's colour via ShowDeletes,
            ' replacing the colours set just above.
            Redraw()

            ' The flag follows the real difference from the baseline, so clearing a pvid that was
            ' assigned only as a pending change leaves nothing edited and raises no event.
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
            Exit Sub
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".clrslot_Click")
        End Try
    End Sub

    Private Sub ClrTrunk_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim mnuString As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = mnuString.GetContextMenu
            Dim ctrl As Control = cm.SourceControl
            Dim slot As Integer = ctrl.TabIndex

            Dim i As Integer
            For i = 0 To 59
                TrunkAssignNow(i) = False
                ColorSlot(i)
            Next

            ShowDeletes()
            Redraw()

            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If

            Exit Sub
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".clrTrunk_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Unassigns every pvid; Redraw repeats the ColorSlot and ShowDeletes work afterwards.
    ''' </summary>
    Private Sub ClrAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearAll.Click
        Try
            Dim mnuString As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = mnuString.GetContextMenu
            Dim ctrl As Control = cm.SourceControl
            Dim slot As Integer = ctrl.TabIndex
            Dim i As Integer
            For i = 0 To 59
                TrunkAssignNow(i) = False
                ColorSlot(i)
            Next

            ShowDeletes()
            Redraw()

            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If

            Exit Sub
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".clrAll_Click")
        End Try
    End Sub

    ''' <summary>
    ''' The clicked item's Index is the zero-based pvid; the right-clicked label only gets a colour,
    ''' because Redraw places the new pvid in sorted order.
    ''' </summary>
    Private Sub pvSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim mnuString As MenuItem = CType(sender, MenuItem)
            Dim cm As ContextMenu = mnuString.GetContextMenu
            Dim ctrl As Control = cm.SourceControl
            Dim slot As Integer = ctrl.TabIndex
            Dim iPvid As Integer = mnuString.Index

            TrunkAssignNow(iPvid) = True

            If TrunkAssignNow(iPvid) <> TrunkAssignVal(iPvid) Then
                ctrl.BackColor = Color.Wheat
            Else
                ctrl.BackColor = System.Drawing.SystemColors.Control
            End If

            Redraw()

            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
            Exit Sub

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".pvslot_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Total1 is tinted when any pvid, whether added or removed, differs from the baseline.
    ''' </summary>
    Private Sub ShowDeletes()
        Total1.BackColor = System.Drawing.SystemColors.Control
        Dim i As Integer
        For i = 0 To 59
            If TrunkAssignNow(i) <> TrunkAssignVal(i) Then
                Total1.BackColor = Color.Wheat
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' True when the label at position slot shows a pvid; False as well when no label has that
    ''' position.
    ''' </summary>
    Private Function SlotAssigned(ByVal slot As Integer) As Boolean
        Dim lblSlot As Label
        For Each lblSlot In pnlTrunk1.Controls
            Dim i As Integer = lblSlot.TabIndex
            If i = slot Then
                Return (lblSlot.Text <> "-")
            End If
        Next
        Return False
    End Function

    Private Function AnyAssigned() As Boolean
        Dim i As Integer
        For i = 0 To 59
            If SlotAssigned(i) Then
                Return True
            End If
        Next i
        Return False
    End Function

    Private Function PvidAssigned(ByVal pvid As Integer) As Boolean
        Return (TrunkAssignNow(pvid) = True)
    End Function

    ''' <summary>
    ''' Any difference means changes are pending; an exception also yields False.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        Dim i As Integer

        Try
            For i = 0 To 59
                If TrunkAssignNow(i) <> TrunkAssignVal(i) Then
                    Return True
                End If
            Next
            ' With every slot set back to its original state nothing is pending, so the flag
            ' clears.
            Return False
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Keeps the total row 26 pixels above the bottom edge and stretches the slot panel down to 6
    ''' pixels above it.
    ''' </summary>
    Private Sub PTrunk_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        lblTotal.Top = Me.Height - 26
        Total1.Top = lblTotal.Top
        pnlTrunk1.Height = lblTotal.Top - 6 - pnlTrunk1.Top
    End Sub


    ''' <summary>
    ''' A label showing - makes CInt throw, and the catch turns that into a not-allocated message
    ''' based on the label's zero-based position plus one; otherwise the message reports the
    ''' baseline state, not the pending one.
    ''' </summary>
    Private Sub LabelEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim s As String
        Dim lbl As Label = CType(sender, Label)

        Dim slot As Integer
        Try
            slot = CInt(lbl.Text) - 1
            s = "D-PVLAN #" & slot + 1

            If TrunkAssignVal(slot) = True Then
                ' check port type
                If grpindex = 1 Then
                    s = s & " IS set to 802.1Q mode"
                Else
                    s = s & " IS carried by this Ethernet port"
                End If
            Else
                If grpindex = 1 Then
                    s = s & " is NOT set to 802.1Q mode"
                Else
                    s = s & " is NOT carried by this Ethernet port"
                End If
            End If

        Catch

            slot = lbl.TabIndex + 1
            s = "D-PVLAN #" & slot & " is not allocated"

        End Try

        RaiseEvent OnHelpDescriptionChange(s)
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    ''' <summary>
    ''' Total1 is Wheat after ShowDeletes finds a difference, and that colour is read here as the
    ''' sign of pending changes.
    ''' </summary>
    Private Sub CountEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Total1.MouseEnter
        Dim s As String = ""
        If sender Is Total1 Then
            If grpindex = 1 Then
                s = "This is a count of the number of D-PVLANs currently set to 802.1Q mode"
                If Total1.BackColor.Equals(Color.Wheat) Then
                    s &= ControlChars.NewLine & "Some PVLANs have pending mode changes, but have not been configured"
                End If
            Else
                s = "This is a count of the number of PVLANs currently assigned to this Ethernet Trunk port"
                If Total1.BackColor.Equals(Color.Wheat) Then
                    s &= ControlChars.NewLine & "Some PVLANs have pending changes, but have not been configured"
                End If
            End If

        End If
        RaiseEvent OnHelpDescriptionChange(s)
    End Sub

    '************************************************************************************
    '** routines added for popup help
    '************************************************************************************

    Private Sub lblPTrunkEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPTrunk1.MouseEnter
        Dim s As String
        If grpindex = 1 Then
            s = "PVLAN 802.1Q mode Assignments"
        Else
            s = "PVLAN Assignments for this Ethernet Trunk port"
        End If
        RaiseEvent OnHelpDescriptionChange(s)
    End Sub

    ''' <summary>
    ''' Leaving the header or the total clears the help text, as CellLeave does for the slot labels.
    ''' </summary>
    Private Sub lblLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPTrunk1.MouseLeave, Total1.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

#End Region

End Class
