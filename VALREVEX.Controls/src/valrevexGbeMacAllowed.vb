' Shows and edits a twenty-slot table of MAC address strings, each paired with a Qvid value and a
' conflict flag, bound to three datapoints of one unit group. Init finds the datapoints by name,
' and RefreshFromArray loads unit values into paired arrays: the Val arrays hold what was read and
' the Now arrays hold the edits. Edits made through MacEntry, QvidEntry or SetValue change only
' the Now arrays and raise OnValueChange. Configure then emits every slot where the pair differs,
' together with an undo snapshot of the old values, and ConfigureDone, Undo or Cancel close the
' edit out. ReDraw repaints the labels from the arrays, with visibility and colors set by firmware
' version, unit option and port mode.
Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports System.ComponentModel

<CLSCompliant(False)> _
Public Class valrevexGbeMacAllowed
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' Marks an unused MAC slot. MacEntry converts "-" to this value and back, and the slot counter
    ''' and the empty and full tests treat any other value as an occupied slot.
    ''' </summary>
    Private Const m_MacZero As String = "00:00:00:00:00:00"

    Private dpname As String    ' The datapoint name from units.xml this control binds to
    ''' <summary>
    ''' Fixed datapoint names that Init looks up in the same group as valrevexDpName.
    ''' </summary>
    Private QvidName As String = "QvId"
    Private ConflictName As String = "VidConflict"
    Private grpindex As Short = 0   ' The group index that this datapoint is on
    Private dparrayindex As Short = 0   ' The datapoint array base index
    Private dpindex As Short    ' The datapoint index in the group where this datapoint set lives
    ''' <summary>
    ''' These are zero-based positions in the group's datapoint list, set by Init. Configure writes
    ''' them as they are, while DatapointAndArrayIndices reports them plus one and SetValue expects
    ''' them plus one.
    ''' </summary>
    Private dpQvidindex As Short = 0
    Private dpConflictIndex As Short = 0
    Private dpMacAddr As IDatapoint = Nothing   ' The datapoint object of the MAC address datapoint
    Private dpQvid As IDatapoint = Nothing  ' The datapoint object of the Qvid array datapoint
    Private dpConflict As IDatapoint = Nothing

    ''' <summary>
    ''' Paired slot arrays: a Val entry holds the value last read from the unit and the Now entry of
    ''' the same index holds the value being edited. A slot counts as changed when the two differ.
    ''' Only indices 0 to 19 are read or written.
    ''' </summary>
    Private MacAddrNow(20) As String
    Private MacAddrVal(20) As String
    Private QvidNow(20) As String
    Private QvidVal(20) As String
    ''' <summary>
    ''' Filled only by RefreshFromArray and never edited. ReDraw paints a Qvid red when its entry is
    ''' "Conflict".
    ''' </summary>
    Private ConflictVal(20) As String
    ''' <summary>
    ''' Set through valrevexDisableText. While True, ReDraw shows "-" with the tag "unassigned" in
    ''' the MAC column.
    ''' </summary>
    Private IsNotActive As Boolean

    ''' <summary>
    ''' -1 means no slot is selected. RowClick sets it, and Cancel and ConfigureDone reset it.
    ''' </summary>
    Private m_SelectedIndex As Int32 = -1
    Private m_Subgroup As Int32 = 0
    ''' <summary>
    ''' Gates Configure, Cancel and ConfigureDone. It also stops RefreshFromArray from overwriting
    ''' unsaved edits.
    ''' </summary>
    Private m_IsEdited As Boolean
    ''' <summary>
    ''' Parallel stacks of undo snapshots. Each Configure call pushes one values array and one
    ''' indices array, and Undo or a failed ConfigureDone pops the newest of each. Collection is
    ''' one-based, so Item(Count) is the newest entry.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection
    ''' <summary>
    ''' Firmware version, unit option and port mode together choose the layout. BaseVersion is 0
    ''' only when the option is at most 1 and the firmware is at most 63, and the setters, ReDraw
    ''' and SupressMacDisplay all recompute it the same way.
    ''' </summary>
    Private m_FirmwareVersion As Int32 = 0
    Private m_UnitOption As Int32 = 0
    Private m_PortMode As String = ""

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange(ByVal Desc As String) Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    ''' <summary>
    ''' Raised by RefreshFromArray with "Empty", "Full" or "Partial".
    ''' </summary>
    Public Event onTableStateChanged(ByVal sender As Object, ByVal State As String)

    ' The dpname property
    <ComponentModel.Category("_VistaNET"), _
    ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            Return dpname
        End Get
        Set(ByVal Value As String)
            dpname = Value
        End Set
    End Property

    ' The grpindex property
    <ComponentModel.Category("_VistaNET"), _
    ComponentModel.DefaultValue(0), _
    ComponentModel.Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    <ComponentModel.Category("_VistaNET"), _
    ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output.")> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return IsNotActive
        End Get
        Set(ByVal value As Boolean)
            IsNotActive = value
        End Set
    End Property

    <ComponentModel.Category("_VistaNET"), _
    ComponentModel.Description("The index for the last selected MAC Table entry"), _
    ComponentModel.DefaultValue(0)> _
    Public Property SelectedIndex() As Integer
        Get
            SelectedIndex = m_SelectedIndex
        End Get
        Set(ByVal value As Integer)
            ' Repaints at once so the Tan highlight follows the new index; -1 clears it.
            m_SelectedIndex = value
            ReDraw()
        End Set
    End Property

    <ComponentModel.Category("_VistaNET"), _
    ComponentModel.Description("Static MAC Table entries"), _
    ComponentModel.DefaultValue("-")> _
    Default Public Property MacEntry(ByVal Idx As Integer) As String
        Get
            Dim rVal As String
            ' Shows the unused-slot marker as "-". An Idx outside the array bounds throws.
            If MacAddrNow(Idx) = m_MacZero Then
                rVal = "-"
            Else
                rVal = MacAddrNow(Idx)
            End If
            MacEntry = rVal
        End Get
        Set(ByVal Value As String)
            ' "-" is the unused-slot text, so writing it frees the slot.
            If Value = "-" Then
                MacAddrNow(Idx) = m_MacZero
            Else
                MacAddrNow(Idx) = Value
            End If
            ReDraw()
            ' The edited mark is recomputed across all slots rather than set. Writing back the
            ' original value therefore clears it, and OnValueChange is raised only while some slot
            ' still differs.
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If

        End Set
    End Property
    Public Property QvidEntry(ByVal Idx As Integer) As String
        Get
            ' A Qvid of 0 is the unused marker and is shown as "-". The setter in turn stores 0
            ' for "-".
            If 0 = QvidNow(Idx) Then
                QvidEntry = "-"
            Else
                QvidEntry = QvidNow(Idx)
            End If
        End Get
        Set(ByVal Value As String)
            If Value = "-" Then
                QvidNow(Idx) = 0
            Else
                QvidNow(Idx) = Value
            End If
            ReDraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then
                RaiseEvent OnValueChange()
            End If
        End Set
    End Property
    Public Property FirmwareVersion() As Int32
        Get
            FirmwareVersion = m_FirmwareVersion
        End Get
        Set(ByVal value As Int32)

            ' Example: option 1 with firmware 63 gives 0, while firmware 64 or option 2 gives 1.
            Dim BaseVersion As Int32
            m_FirmwareVersion = value
            If m_UnitOption <= 1 And m_FirmwareVersion <= 63 Then
                BaseVersion = 0
            Else
                BaseVersion = 1
            End If

            ' Width 220 reaches the right edge of the Qvid labels (Left 160 plus Width 60), and
            ' width 160 stops where they begin, which hides that column. The Qvid column therefore
            ' shows only for a port mode containing an upper-case "Q" on a BaseVersion 1 unit.
            If m_PortMode.Contains("Q") And BaseVersion <> 0 Then
                Me.Width = 220
            Else
                Me.Width = 160
            End If
            ReDraw()
        End Set
    End Property
    Public Property UnitOption() As Int32
        Get
            UnitOption = m_UnitOption
        End Get
        Set(ByVal value As Int32)

            Dim BaseVersion As Int32
            m_UnitOption = value
            ' Same rule as in FirmwareVersion. The getter returns the field that was just stored.
            If UnitOption <= 1 And m_FirmwareVersion <= 63 Then
                BaseVersion = 0
            Else
                BaseVersion = 1
            End If

            If m_PortMode.Contains("Q") And BaseVersion <> 0 Then
                Me.Width = 220
            Else
                Me.Width = 160
            End If
            ReDraw()
        End Set
    End Property
    Public Property PortMode() As String
        Get
            PortMode = m_PortMode
        End Get
        Set(ByVal value As String)
            m_PortMode = value

            Dim BaseVersion As Int32
            If m_UnitOption <= 1 And m_FirmwareVersion <= 63 Then
                BaseVersion = 0
            Else
                BaseVersion = 1
            End If

            ' value must not be Nothing, because Contains is called on it.
            If value.Contains("Q") And BaseVersion <> 0 Then
                Me.Width = 220
            Else
                Me.Width = 160
            End If
            ReDraw()
        End Set
    End Property
    ''' <summary>
    ''' Counts MAC slots holding anything other than the unused marker; Qvid values are ignored.
    ''' </summary>
    ReadOnly Property NumSlotsUsed() As Int32
        Get
            NumSlotsUsed = CheckSlotsUsed()
        End Get
    End Property
    ReadOnly Property TableFull() As Boolean
        Get
            TableFull = isTableFull()
        End Get
    End Property
    ReadOnly Property TableEmpty() As Boolean
        Get
            TableEmpty = isTableEmpty()
        End Get
    End Property
    ''' <summary>
    ''' Both leave their argument Nothing on every call.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    Private ReadOnly Property ControlType() As _
        DatapointCustomControlTypes _
        Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.dpMacAddressTable
            Exit Property
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer _
        Implements DatapointCustomControl.GroupIndex
        Get
            GroupIndex = grpindex
            Exit Property
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean _
        Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' BothSides is ignored. The count is the number of changed MAC slots plus changed Qvid slots,
    ''' and it is 0 when nothing is edited.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short _
        Implements DatapointCustomControl.ConfigureCount
        ConfigureCount = GetConfigureCount()
    End Function

    ''' <summary>
    ''' Returns the length of the newest undo snapshot, which is how many slot values the next Undo
    ''' hands back; it is 0 when the stack is empty.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short _
        Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                UndoCount = 0
            Else
                UndoCount = UndoValuesCollection.Item(UndoValuesCollection.Count).Length
            End If

            Exit Property
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim IndexArray As System.Array
            ' There are 40 rows. Rows 0 to 19 map the MAC datapoint to subindices 0 to 19, and
            ' rows 20 to 39 do the same for the Qvid datapoint. Column 0 holds the datapoint index
            ' plus one. For example, row 23 is (dpQvidindex + 1, 3). The conflict datapoint is not
            ' listed.
            Dim EntryCount As Int32 = 40
            Try
                IndexArray = Array.CreateInstance(Type.GetType("System.Int16"), EntryCount, 2)
                Dim ArrayRow As Integer = 0
                Dim ArrayIndex As Integer = 0
                'The unit is configured directly with the dp # and array subindex.  
                'The control will map multiple array elements to the specifc datapoint index.
                While ArrayIndex <= 19
                    IndexArray(ArrayRow, 0) = dpindex + 1
                    IndexArray(ArrayRow, 1) = ArrayIndex
                    ArrayRow += 1
                    ArrayIndex += 1
                End While
                ArrayIndex = 0
                While ArrayIndex <= 19
                    IndexArray(ArrayRow, 0) = dpQvidindex + 1
                    IndexArray(ArrayRow, 1) = ArrayIndex
                    ArrayRow += 1
                    ArrayIndex += 1
                End While

                DatapointAndArrayIndices = IndexArray

            Catch ex As System.Exception
                ' On any error the caller receives Nothing instead of an array.
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                DatapointAndArrayIndices = Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns 0 for any input.
    ''' </summary>
    Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess _
        Implements DatapointCustomControl.Access
        Get
            ' Called to determine if the datapoints linked this a custom control
            ' are read only or if its value can be modified
            Return DatapointAccess.ReadWrite
        End Get
    End Property
    ''' <summary>
    ''' Data, when present, is passed straight to RefreshFromArray. Any failure disables the
    ''' control, and because RefreshFromArray acts only while Enabled, no unit data is loaded until
    ''' a later Init succeeds.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        ' Called when the properties from the unit have been read from the unit
        Try
            Dim GroupObj As IGroup
            Dim UnitObj As IUnit

            UnitObj = Obj
            ' grpindex is one-based, hence the subtraction.
            GroupObj = UnitObj.Groups(grpindex - 1)
            dpindex = GroupObj.DatapointIndexByName(dpname)
            dpQvidindex = GroupObj.DatapointIndexByName(QvidName)
            dpConflictIndex = GroupObj.DatapointIndexByName(ConflictName)
            dpMacAddr = GroupObj.Datapoints.Item(dpindex)
            dpQvid = GroupObj.Datapoints.Item(dpQvidindex)
            dpConflict = GroupObj.Datapoints.Item(dpConflictIndex)

            Me.Enabled = True
            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If

            Exit Sub
        Catch ex As System.Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try

    End Sub
    ''' <summary>
    ''' Acts only while edited. It copies every Val back into Now for slots 0 to 19 and drops the
    ''' selection, and it leaves the undo stack and ConflictVal as they are.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel

        ' Called to cancel any configuration changes

        If m_IsEdited Then
            m_IsEdited = False

            Dim index As Int32 = 0

            While index <= 19
                MacAddrNow(index) = MacAddrVal(index)
                QvidNow(index) = QvidVal(index)
                index += 1
            End While
            m_SelectedIndex = -1
            ReDraw()
        End If
    End Sub

    ''' <summary>
    ''' Both out arrays stay Nothing when nothing is edited or when an error occurs.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ' Called to configure the customer control value(s).
        ' ByVal bothSides True/False. 

        ConfigValues = Nothing
        ConfigIndices = Nothing

        Try
            Dim ConfigCount As Short
            Dim valueCount As Integer
            Dim undoCount As Short
            Dim UndoIndices As System.Array
            Dim UndoValues As System.Array

            If m_IsEdited = False Then
                Exit Sub
            End If

            ' Both counts compare the same pairs, so the configure and undo arrays have equal
            ' length and row k of each refers to the same slot.
            ConfigCount = GetConfigureCount()
            undoCount = GetUndoCount()

            ' One row per changed slot: column 0 is the zero-based datapoint index and column 1 is
            ' the slot. Example: with MAC slot 3 and Qvid slot 7 changed, ConfigCount is 2, the
            ' rows are (dpindex, 3) and (dpQvidindex, 7), and ConfigValues holds the two new
            ' values.
            ConfigIndices = Array.CreateInstance(Type.GetType("System.Int16"), ConfigCount, 2)
            ConfigValues = Array.CreateInstance(Type.GetType("System.Object"), ConfigCount)

            UndoIndices = Array.CreateInstance(Type.GetType("System.Int16"), undoCount, 2)
            UndoValues = Array.CreateInstance(Type.GetType("System.Object"), undoCount)

            ' MAC rows come first and Qvid rows follow. Both loops use the same valueCount, so
            ' rows never overlap.
            valueCount = 0
            For index As Int32 = 0 To 19
                If MacAddrNow(index) <> MacAddrVal(index) Then
                    ConfigIndices(valueCount, 0) = dpindex
                    ConfigIndices(valueCount, 1) = index
                    ConfigValues(valueCount) = MacAddrNow(index)
                    valueCount = valueCount + 1
                End If
            Next
            For index As Int32 = 0 To 19
                If QvidNow(index) <> QvidVal(index) Then
                    ConfigIndices(valueCount, 0) = dpQvidindex
                    ConfigIndices(valueCount, 1) = index
                    ConfigValues(valueCount) = QvidNow(index)
                    valueCount = valueCount + 1
                End If
            Next

            ' Undo rows follow the same order but carry the Val values, so writing them back
            ' restores what was last read from the unit.
            valueCount = 0
            For index As Int32 = 0 To 19
                If MacAddrVal(index) <> MacAddrNow(index) Then
                    UndoIndices(valueCount, 0) = dpindex
                    UndoIndices(valueCount, 1) = index
                    UndoValues(valueCount) = MacAddrVal(index)
                    valueCount = valueCount + 1
                End If
            Next
            For index As Int32 = 0 To 19
                If QvidVal(index) <> QvidNow(index) Then
                    UndoIndices(valueCount, 0) = dpQvidindex
                    UndoIndices(valueCount, 1) = index
                    UndoValues(valueCount) = QvidVal(index)
                    valueCount = valueCount + 1
                End If
            Next

            ' The two pushes are made together so the collections stay in step. m_IsEdited stays
            ' True until ConfigureDone reports the result.
            UndoValuesCollection.Add(UndoValues)
            UndoIndicesCollection.Add(UndoIndices)
            Exit Sub
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Counted as a Short; any exception yields 0.
    ''' </summary>
    Private Function GetConfigureCount() As Short
        Try
            If m_IsEdited = False Then
                GetConfigureCount = 0
            Else
                Dim Count As Short = 0
                Dim TempCount As Short = 0

                For index As Int32 = 0 To 19
                    If MacAddrNow(index) <> MacAddrVal(index) Then
                        TempCount += 1
                    End If
                Next
                Count += TempCount

                TempCount = 0
                For index As Int32 = 0 To 19
                    If QvidNow(index) <> QvidVal(index) Then
                        TempCount += 1
                    End If
                Next
                Count += TempCount

                GetConfigureCount = Count
            End If
        Catch
            GetConfigureCount = 0
        End Try
    End Function

    ''' <summary>
    ''' Uses the same comparisons as GetConfigureCount, so the two counts always match for the same
    ''' state.
    ''' </summary>
    Private Function GetUndoCount() As Short
        If m_IsEdited = False Then
            GetUndoCount = 0
        Else
            Dim Count As Short = 0
            Dim TempCount As Short = 0
            For index As Int32 = 0 To 19
                If MacAddrVal(index) <> MacAddrNow(index) Then
                    TempCount += 1
                End If
            Next
            Count += TempCount

            TempCount = 0
            For index As Int32 = 0 To 19
                If QvidVal(index) <> QvidNow(index) Then
                    TempCount += 1
                End If
            Next
            Count += TempCount

            GetUndoCount = Count
        End If
    End Function

    ''' <summary>
    ''' Does nothing unless an edit is pending. Configured only clears the edited mark, so changed
    ''' slots keep their Wheat color until the next refresh reloads both arrays. Failed discards the
    ''' snapshot that Configure just pushed but keeps the edits and the edited mark. Any other
    ''' result only clears the selection.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        ' Called when the datapoint set values were written to the unit or the device state changes.
        Try
            If m_IsEdited Then
                Select Case Result
                    Case ConfigureResult.Configured
                        m_IsEdited = False

                    Case ConfigureResult.Failed
                        If UndoValuesCollection.Count > 0 Then
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If UndoIndicesCollection.Count > 0 Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If

                End Select
                m_SelectedIndex = -1
                ReDraw()
            End If

            Exit Sub
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub
    ''' <summary>
    ''' Hands back the newest snapshot from Configure, holding the old values and their (datapoint,
    ''' slot) rows, for the caller to write. It then clears the edited mark so the next
    ''' RefreshFromArray can reload the table. With an empty stack both arguments stay Nothing, and
    ''' the Now and Val arrays are not touched.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        ' Called to undo the last configure for this object that was not previously undone
        Try
            Values = Nothing
            ArrayIndices = Nothing
            If UndoValuesCollection.Count > 0 Then
                Values = UndoValuesCollection.Item(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = UndoIndicesCollection.Item(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If

            Exit Sub
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        End Try
    End Sub
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        ' Called to update the updateable properties from the unit's subscribed values 

        Dim ArrayData As Array
        Dim ConflictData As Array
        Dim isEmpty As String
        Dim Qvids As Array
        Dim index As Int32
        Try
            ' Skipped while disabled or while an edit is pending, so unit values never overwrite
            ' unsaved changes.
            If Me.Enabled And m_IsEdited = False Then
                If Not GroupData Is Nothing Then
                    ' GroupData is indexed by zero-based datapoint index, and each of the three
                    ' entries must hold at least 20 elements.
                    ArrayData = GroupData.GetValue(dpindex)
                    Qvids = GroupData.GetValue(dpQvidindex)
                    ConflictData = GroupData.GetValue(dpConflictIndex)
                    ' 1 row = 1 datapoint = x array indicies.                 
                    index = 0
                    While index <= 19
                        MacAddrVal(index) = ArrayData(index)
                        ' Val and Now are set equal, so after a refresh no slot counts as changed.
                        MacAddrNow(index) = MacAddrVal(index)
                        QvidVal(index) = Qvids(index)
                        QvidNow(index) = QvidVal(index)
                        ConflictVal(index) = ConflictData(index)
                        index += 1
                    End While

                    ' The state is judged from the MAC column only: Empty when all 20 slots hold
                    ' the marker, Full when none do, and Partial otherwise.
                    If isTableEmpty() Then
                        isEmpty = "Empty"
                    ElseIf isTableFull() Then
                        isEmpty = "Full"
                    Else
                        isEmpty = "Partial"
                    End If

                    ' Not raised while the MAC column is suppressed for the port mode.
                    If Not SupressMacDisplay() Then
                        RaiseEvent onTableStateChanged(Me, isEmpty)
                    End If

                    ReDraw()
                End If
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try
    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Int16, ByVal ArrayIndex As Int16, ByVal Value As Object)
        'This calls allows the translator to subscribe to the value of the datapoint the control supports.
        Try
            ' DatapointIndex is one-based, matching DatapointAndArrayIndices, so 1 is subtracted
            ' before comparing. Other datapoints, including the conflict one, are ignored. Unlike
            ' the MacEntry setter, this sets m_IsEdited to True outright, even when the new value
            ' equals the unit's Val.
            Select Case DatapointIndex - 1
                Case dpindex
                    If MacAddrNow(ArrayIndex) <> Value Then
                        MacAddrNow(ArrayIndex) = Value
                        ReDraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case dpQvidindex
                    If QvidNow(ArrayIndex) <> Value Then
                        QvidNow(ArrayIndex) = Value
                        ReDraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
            End Select
            Exit Sub
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Every child control must be a Label. Text and tag are cleared for the MAC and Qvid labels
    ''' (TabIndex 20 to 59), and only the tag for the others. The arrays are untouched, so the next
    ''' ReDraw restores the text.
    ''' </summary>
    Public Sub Reset()
        Dim subLabel As System.Windows.Forms.Label
        For Each subLabel In Me.Controls
            If subLabel.TabIndex > 19 And subLabel.TabIndex < 60 Then
                subLabel.Text = ""
                subLabel.Tag = ""
            Else
                subLabel.Tag = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Clears the text of every label from TabIndex 20 up and keeps tags and arrays.
    ''' </summary>
    Public Sub ResetData()
        Dim subLabel As System.Windows.Forms.Label
        For Each subLabel In Me.Controls
            If subLabel.TabIndex > 19 Then
                subLabel.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' True when a single slot holds both the given MAC text and the given Qvid. The check uses the
    ''' edited Now values, and the MAC comparison is exact string equality.
    ''' </summary>
    Public Function CheckDuplicate(ByVal target As String, ByVal vid As Int32) As Boolean
        Dim Index As Int32 = 0
        While Index < 20
            If MacAddrNow(Index) = target And QvidNow(Index) = vid Then
                CheckDuplicate = True
                Exit Function
            End If
            Index += 1
        End While
        CheckDuplicate = False
    End Function

    ''' <summary>
    ''' Walks every child label and derives its column (TabIndex \ 20) and slot (TabIndex Mod 20);
    ''' for example, 45 is Qvid slot 5 and 27 is MAC slot 7. Labels below 20 are left alone.
    ''' </summary>
    Private Sub ReDraw()
        ' Called when the control needs to update the UI
        Dim Cnt As Integer
        Dim subLabel As System.Windows.Forms.Label
        Dim Row As Integer
        Try
            For Each subLabel In Me.Controls
                Cnt = subLabel.TabIndex
                If Cnt > 19 Then
                    Dim Idx As Integer = Cnt Mod 20
                    Row = Cnt \ 20
                    Select Case Row
                        Case 1
                            ' The tag holds the datapoint description, which CellEnter shows as
                            ' help text.
                            If Not IsNotActive Then
                                If MacAddrNow(Idx) = m_MacZero Then
                                    subLabel.Text = "-"
                                Else
                                    subLabel.Text = MacAddrNow(Idx)
                                End If
                                If dpMacAddr Is Nothing Then
                                    subLabel.Tag = ""
                                Else
                                    subLabel.Tag = dpMacAddr.Description
                                End If
                                ' An unsaved change (Now differs from Val) shows Wheat and takes
                                ' priority over the Tan selection highlight.
                                If Not SupressMacDisplay() Then
                                    If MacAddrNow(Idx) <> MacAddrVal(Idx) Then
                                        subLabel.BackColor = Color.Wheat
                                    ElseIf m_SelectedIndex = Idx Then
                                        subLabel.BackColor = Color.Tan
                                    Else
                                        subLabel.BackColor = Me.BackColor
                                    End If
                                    subLabel.ForeColor = Color.Black
                                Else
                                    ' A suppressed slot is greyed and shown as "-". RowClick then
                                    ' ignores it, and CellEnter reports it as unused.
                                    subLabel.ForeColor = Color.Gray
                                    subLabel.BackColor = Me.BackColor
                                    subLabel.Text = "-"
                                End If
                            Else
                                subLabel.Text = "-"
                                subLabel.Tag = "unassigned"
                                subLabel.ForeColor = Color.Black
                                subLabel.BackColor = Me.BackColor
                            End If
                        Case 2
                            ' The Qvid column is still filled on a disabled control when the
                            ' firmware is above 63 or the option is above 1, which is exactly when
                            ' BaseVersion is 1.
                            If Not IsNotActive Or FirmwareVersion > 63 Or m_UnitOption > 1 Then
                                If QvidNow(Idx) = 0 Then
                                    subLabel.Text = "-"
                                Else
                                    subLabel.Text = QvidNow(Idx)
                                End If
                                If dpQvid Is Nothing Then
                                    subLabel.Tag = ""
                                Else
                                    subLabel.Tag = dpQvid.Description
                                End If
                                If Not SupressMacDisplay() Then
                                    If QvidNow(Idx) <> QvidVal(Idx) Then
                                        subLabel.ForeColor = Color.Black
                                        subLabel.BackColor = Color.Wheat
                                    ElseIf m_SelectedIndex = Idx Then
                                        subLabel.ForeColor = Color.Black
                                        subLabel.BackColor = Color.Tan
                                    Else
                                        Dim BaseVersion As Int32
                                        If m_UnitOption <= 1 And m_FirmwareVersion <= 63 Then
                                            BaseVersion = 0
                                        Else
                                            BaseVersion = 1
                                        End If

                                        ' Red marks a slot the unit reported as "Conflict". It
                                        ' applies only on BaseVersion 1 units and only when the
                                        ' slot is neither changed nor selected.
                                        If (BaseVersion <> 0) And (ConflictVal(Idx) = "Conflict") Then
                                            subLabel.ForeColor = Color.Red
                                            subLabel.BackColor = Me.BackColor
                                        Else
                                            subLabel.ForeColor = Color.Black
                                            subLabel.BackColor = Me.BackColor
                                        End If
                                    End If
                                Else
                                    subLabel.ForeColor = Color.Gray
                                    subLabel.BackColor = Me.BackColor
                                    subLabel.Text = "-"
                                End If
                            Else
                                subLabel.Text = "-"
                                subLabel.Tag = "unassigned"
                                subLabel.ForeColor = Color.Black
                                subLabel.BackColor = Me.BackColor
                            End If
                    End Select
                End If

            Next
            Exit Sub
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub
    ''' <summary>
    ''' True only for "P-Trunk" and "QinP-Trunk" on BaseVersion 1 units, meaning option above 1 or
    ''' firmware above 63. Every other mode, including an empty one, returns False, and the match is
    ''' exact and case-sensitive.
    ''' </summary>
    Private Function SupressMacDisplay() As Boolean
        Select Case m_PortMode
            Case "P-Access"
                Return False
            Case "Q-Access"
                Return False
            Case "P-Trunk"
                If m_UnitOption <= 1 And m_FirmwareVersion <= 63 Then
                    Return False
                Else
                    Return True
                End If
            Case "Q-Trunk"
                Return False
            Case "QinP-Trunk"
                If m_UnitOption <= 1 And m_FirmwareVersion <= 63 Then
                    Return False
                Else
                    Return True
                End If
            Case Else
                Return False
        End Select

    End Function
    ''' <summary>
    ''' Counts are taken from the edited Now values, so pending changes are included.
    ''' </summary>
    Private Function CheckSlotsUsed() As Int32
        Dim slots As Int32 = 0
        Dim index As Int32 = 0

        While index < 20
            If MacAddrNow(index) <> m_MacZero Then
                slots += 1
            End If
            index += 1
        End While
        Return slots
    End Function

    ''' <summary>
    ''' Stops at the first occupied slot. Like isTableFull, it looks only at the MAC Now values.
    ''' </summary>
    Private Function isTableEmpty() As Boolean
        Dim Index As Int32 = 0

        While Index < 20
            If MacAddrNow(Index) <> m_MacZero Then
                Return False
            End If
            Index += 1
        End While
        Return True
    End Function
    ''' <summary>
    ''' Stops at the first slot holding the unused marker.
    ''' </summary>
    Private Function isTableFull() As Boolean
        Dim Index As Int32 = 0

        While Index < 20
            If MacAddrNow(Index) = m_MacZero Then
                Return False
            End If
            Index += 1
        End While
        Return True
    End Function

    ''' <summary>
    ''' A click on a slot-number label with TabIndex t is forwarded to the MAC label with TabIndex t
    ''' + 20, so slot label 4 goes to MAC label 24. Clicking either label selects the same row.
    ''' </summary>
    Private Sub LabelClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim sel As Int32
        Dim ctrl As System.Windows.Forms.Label
        ctrl = CType(sender, System.Windows.Forms.Label)
        sel = ctrl.TabIndex + 20
        For Each ctrl In Me.Controls
            If ctrl.TabIndex() = sel Then
                RowClick(ctrl, e)
                Exit Sub
            End If
        Next
    End Sub
    ''' <summary>
    ''' Slots showing "-" (unused or suppressed) cannot be selected. Clicking the selected slot
    ''' again clears the selection, and TabIndex Mod 20 gives the slot.
    ''' </summary>
    Private Sub RowClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctrl As System.Windows.Forms.Label
        ctrl = CType(sender, System.Windows.Forms.Label)

        If ctrl.Text = "-" Then
            ' DO NOTHING
        Else
            If (m_SelectedIndex <> ctrl.TabIndex Mod 20) Then
                m_SelectedIndex = (ctrl.TabIndex Mod 20)
            Else
                m_SelectedIndex = -1
            End If
            ReDraw()
        End If
    End Sub
    ''' <summary>
    ''' Returns at the first differing slot, checking MAC slots first; an exception counts as no
    ''' change.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        Try
            Dim index As Int32 = 0
            While index <= 19
                If MacAddrNow(index) <> MacAddrVal(index) Then
                    Return (True)
                End If
                index = index + 1
            End While

            index = 0
            While index <= 19
                If QvidNow(index) <> QvidVal(index) Then
                    Return (True)
                End If
                index = index + 1
            End While
            ' With no slot differing, False is returned. An edit that restores
            ' every slot therefore clears the edited mark.
            Return (False)
        Catch
            Return (False)
        End Try
    End Function
    ''' <summary>
    ''' Help text comes from the tag ReDraw set, and a "-" label gets the unused-slot text instead.
    ''' </summary>
    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim desc As String
        Dim ctrl As System.Windows.Forms.Label
        ctrl = CType(sender, System.Windows.Forms.Label)

        If ctrl.Text = "-" Then
            desc = "This static MAC table slot is not used"
        Else
            desc = CStr(ctrl.Tag)
        End If

        RaiseEvent OnHelpDescriptionChange(desc)
    End Sub
    ''' <summary>
    ''' Same rule as CellEnter, applied to the Qvid labels.
    ''' </summary>
    Private Sub QvidEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim desc As String
        Dim ctrl As System.Windows.Forms.Label
        ctrl = CType(sender, System.Windows.Forms.Label)

        If ctrl.Text = "-" Then
            desc = "This static MAC table slot is not used"
        Else
            desc = CStr(ctrl.Tag)
        End If

        RaiseEvent OnHelpDescriptionChange(desc)
    End Sub
    ''' <summary>
    ''' Clears the help text when the pointer leaves a MAC or Qvid label.
    ''' </summary>
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
    ''' <summary>
    ''' The slot number in the help text is the label's own text.
    ''' </summary>
    Private Sub IdxEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles idx14.MouseEnter, idx13.MouseEnter, idx12.MouseEnter, idx11.MouseEnter, idx10.MouseEnter, idx9.MouseEnter, idx8.MouseEnter, idx7.MouseEnter, idx6.MouseEnter, idx5.MouseEnter, idx4.MouseEnter, idx3.MouseEnter, idx2.MouseEnter, idx1.MouseEnter, idx0.MouseEnter, idx15.MouseEnter, idx18.MouseEnter, idx17.MouseEnter, idx16.MouseEnter, idx19.MouseEnter
        Dim desc As String
        Dim ctrl As System.Windows.Forms.Label
        ctrl = CType(sender, System.Windows.Forms.Label)
        desc = "Slot #" & ctrl.Text & " in the table of static MAC addresses (static)"

        RaiseEvent OnHelpDescriptionChange(desc)
    End Sub
    Private Sub IdxLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles idx14.MouseLeave, idx13.MouseLeave, idx12.MouseLeave, idx11.MouseLeave, idx10.MouseLeave, idx9.MouseLeave, idx8.MouseLeave, idx7.MouseLeave, idx6.MouseLeave, idx5.MouseLeave, idx4.MouseLeave, idx3.MouseLeave, idx2.MouseLeave, idx1.MouseLeave, idx0.MouseLeave, idx15.MouseLeave, idx18.MouseLeave, idx17.MouseLeave, idx16.MouseLeave, idx19.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
    ''' <summary>
    ''' Every control that InitializeComponent adds must be a Label, because both loops here and
    ''' later ones cast every child control to Label.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        Dim TabIdx As Integer
        Dim newCtrl As System.Windows.Forms.Label

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Only the designer controls exist at this point, so LabelClick is attached to labels
        ' below TabIndex 20 alone; the labels added below all get 20 or more.
        For Each newCtrl In Me.Controls
            TabIdx = newCtrl.TabIndex
            If TabIdx < 20 Then
                AddHandler newCtrl.Click, AddressOf LabelClick
            End If
        Next

        ' Layout mac addr and qvid labels
        For index As Int32 = 0 To 39
            ' Index 0 to 19 builds the MAC labels and 20 to 39 the Qvid labels, giving them
            ' TabIndex 20 to 39 and 40 to 59 so that ReDraw can tell the columns apart.
            Select Case index
                Case Is < 20
                    ' Set up Mac Address labels (20 total)
                    newCtrl = New System.Windows.Forms.Label
                    newCtrl.Height = 15
                    newCtrl.Width = 132
                    ' Rows are 15 pixels tall, so slot 5 sits at Top 6 + 5 × 15 = 81 in both
                    ' columns.
                    newCtrl.Top = 6 + (index Mod 20) * newCtrl.Height
                    ' The MAC column spans Left 28 to 160 and ends where the Qvid column begins,
                    ' so the 160 width set by the mode setters shows only this column.
                    newCtrl.Left = 28
                    newCtrl.TabIndex = 20 + index
                    newCtrl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    newCtrl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    newCtrl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                    newCtrl.Name = "MacAddr" & (index + 1)
                    newCtrl.Text = "-"
                    AddHandler newCtrl.MouseEnter, AddressOf CellEnter
                    AddHandler newCtrl.MouseLeave, AddressOf CellLeave
                    ' Only MAC labels get RowClick; Qvid labels have no click handler.
                    AddHandler newCtrl.Click, AddressOf RowClick
                    Me.Controls.Add(newCtrl)
                Case Else
                    ' Set up QVId level (20 total)
                    newCtrl = New System.Windows.Forms.Label
                    newCtrl.Height = 15
                    newCtrl.Width = 60
                    newCtrl.Top = 6 + ((index - 20) Mod 20) * newCtrl.Height
                    newCtrl.Left = 160
                    newCtrl.TabIndex = 20 + index
                    newCtrl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    newCtrl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    newCtrl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                    ' & binds more loosely than +, so index 20 gives "Qvid1", matching "MacAddr1"
                    ' for slot 0.
                    newCtrl.Name = "Qvid" & (index - 20) + 1
                    newCtrl.Text = "-"
                    AddHandler newCtrl.MouseEnter, AddressOf QvidEnter
                    AddHandler newCtrl.MouseLeave, AddressOf CellLeave
                    Me.Controls.Add(newCtrl)
            End Select
        Next

    End Sub

End Class
