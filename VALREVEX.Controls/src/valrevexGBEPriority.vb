' A Windows Forms control edits three related eight-entry datapoints of one group (priority
' source, priority map and default priority) through combo boxes, showing the entry chosen by
' dpindex. Init resolves the datapoints by name in group grpindex, fills the combos from their
' allowed values and loads current values through RefreshFromArray into paired Val (loaded) and
' Now (edited) arrays. Combo handlers and SetValue change the Now arrays, mark the control edited
' and raise OnValueChange, while Redraw repaints the combos, highlights changed entries and, when
' the mapped value's tag is 2 to 9, swaps in overlay labels that mark the priority as forced.
' Configure turns every Now/Val difference into index rows plus values and pushes the old values
' onto parallel undo stacks, which Undo and a failed ConfigureDone pop; Cancel copies Val back
' into Now.
Option Explicit On 
Imports VALREVEXDefs
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Data.Enums.Component
Imports VALREVEX.Service.Extensions

''' <summary>
''' CLSCompliant(False) marks the public surface as not CLS compliant; several
''' DatapointCustomControl members are private and reachable only through the interface the host
''' calls.
''' </summary>
<System.CLSCompliant(False)> _
Public Class valrevexGbePriority
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' The three SelectedIndexChanged handlers are attached with AddHandler rather than Handles so
    ''' that Redraw can detach and re-attach them while it sets combo text in code; DropDownClosed
    ''' is wired for the map combo only.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        AddHandler PrioritySource.SelectedIndexChanged, AddressOf Source_SelectedIndexChanged
        AddHandler DefaultPriority.SelectedIndexChanged, AddressOf Default_SelectedIndexChanged
        AddHandler PriorityMap.SelectedIndexChanged, AddressOf Map_SelectedIndexChanged
        AddHandler PriorityMap.DropDownClosed, AddressOf Combo_DropDownClosed
    End Sub

    ''' <summary>
    ''' Names Init looks up in the group to find each datapoint's position; the EtherType datapoint
    ''' is only loaded into EthertypeNow.
    ''' </summary>
    Private Const nameSource As String = "PrioritySrc"
    Private Const nameMap As String = "PriorityMap"
    Private Const nameDefault As String = "DefaultPriority"
    Private Const nameEthertype As String = "EtherType"

    ''' <summary>
    ''' grpindex is the 1-based group number, since Init reads Groups(grpindex - 1); dpindex picks
    ''' which array entry, 0 to 7, the combos display and edit in Redraw and the combo handlers.
    ''' </summary>
    Public grpindex As Short = 0
    Public dpindex As Short

    ''' <summary>
    ''' Set by Init; FillCombo, Redraw and the help handlers read allowed values and descriptions
    ''' from these, and the places that test for Nothing fall back to empty tags or descriptions.
    ''' </summary>
    Private dpSource As Global.VALREVEX.Service.Data.IDatapoint = Nothing
    Private dpMap As Global.VALREVEX.Service.Data.IDatapoint = Nothing
    Private dpDefault As Global.VALREVEX.Service.Data.IDatapoint = Nothing
    ''' <summary>
    ''' 0-based positions of the datapoints within the group, used to index GroupData and written
    ''' into configure rows; DatapointAndArrayIndices and SetValue work with these values plus 1.
    ''' </summary>
    Private SourceIndex As Short
    Private MapIndex As Short
    Private DefaultIndex As Short
    Private EthertypeIndex As Short

    ''' <summary>
    ''' Each pair holds the value loaded from the unit (Val) and the pending edited value (Now) for
    ''' each array entry, and an entry whose two values differ is a pending change. The arrays have
    ''' nine elements, but every loop uses entries 0 to 7.
    ''' </summary>
    Private SourceNow(8) As String
    Private SourceVal(8) As String
    Private MapNow(8) As String
    Private MapVal(8) As String
    Private DefaultNow(8) As Integer
    Private DefaultVal(8) As Integer
    Private EthertypeNow(8) As String

    ''' <summary>
    ''' Parallel stacks kept in 1-based VB Collections: Configure pushes one values array and one
    ''' indices array together, and Undo or a failed ConfigureDone removes the newest pair at
    ''' position Count, so the two stay aligned.
    ''' </summary>
    Private UndoIndicesCollection As New Collection()
    Private UndoValuesCollection As New Collection()

    ''' <summary>
    ''' m_IsEdited gates Configure, GetValueArray, GetIndicesArray and Cancel, and stops
    ''' RefreshFromArray from overwriting pending edits.
    ''' </summary>
    Private m_IsEdited As Boolean
    Private IsNotActive As Boolean = False

    ''' <summary>
    ''' Firmware version and unit option decide which allowed map values PriorityMap_DropDown
    ''' offers; each setter redraws only when the value actually changes.
    ''' </summary>
    Private m_FirmwareVersion As Int32 = 0
    Private m_UnitOption As Int32 = 0

    ''' <summary>
    ''' The Int32 value is stored in the Short field grpindex, so a value outside the Short range
    ''' raises an overflow on assignment.
    ''' </summary>
    <System.ComponentModel.Description("The subscription group index for this datapoint")> _
     <System.ComponentModel.DefaultValue(0)> _
     <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Int32
        Get
            valrevexGrpIndex = grpindex
        End Get
        Set(ByVal Value As Int32)
            grpindex = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored in the Short dpindex, which Redraw and the combo handlers use to index every Now and
    ''' Val array, so it has to stay within 0 to 7 for the entries that are loaded.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.DefaultValue(0), System.ComponentModel.Description("The subscription datapoint index for this datapoint")> _
      Public Property valrevexDpIndex() As Int32
        Get
            valrevexDpIndex = dpindex
        End Get
        Set(ByVal Value As Int32)
            dpindex = Value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output.")> _
      Public Property valrevexDisableText() As Boolean
        Get
            valrevexDisableText = IsNotActive
        End Get
        Set(ByVal Value As Boolean)
            ' Setting this repaints the control straight away through Redraw.
            IsNotActive = Value
            Redraw()
        End Set
    End Property

    Public Property FirmwareVersion() As Int32
        Get
            FirmwareVersion = m_FirmwareVersion
        End Get
        Set(ByVal Value As Int32)
            If m_FirmwareVersion <> Value Then
                m_FirmwareVersion = Value
                Redraw()
            End If
        End Set
    End Property

    Public Property UnitOption() As Int32
        Get
            UnitOption = m_UnitOption
        End Get
        Set(ByVal Value As Int32)
            If m_UnitOption <> Value Then
                m_UnitOption = Value
                Redraw()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Returns only the new values of changed entries, Source entries first, then Map, then
    ''' Default, each in array order; GetIndicesArray walks the arrays in the same order, so value k
    ''' matches index row k. Values is Nothing while nothing is edited. Example: Source entry 3 and
    ''' Default entry 0 changed gives two values, SourceNow(3) then DefaultNow(0).
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)

        If m_IsEdited = True Then
            Dim counter As Integer
            Dim ChangeCount As Integer
            ' Scratch array of 38 slots; at most 24 entries can differ, and the result is copied
            ' into an array sized exactly to ChangeCount below.
            Dim _Values As Object = System.Array.CreateInstance(System.Type.GetType("System.Object"), 38)

            ChangeCount = 0
            counter = 0

            Do
                If SourceNow(counter) <> SourceVal(counter) Then
                    _Values.SetValue(SourceNow(counter), ChangeCount)
                    ChangeCount = ChangeCount + 1
                End If
                counter = counter + 1
            Loop While counter < 8

            counter = 0

            Do
                If MapNow(counter) <> MapVal(counter) Then
                    _Values.SetValue(MapNow(counter), ChangeCount)
                    ChangeCount = ChangeCount + 1
                End If
                counter = counter + 1
            Loop While counter < 8

            counter = 0

            Do
                If DefaultNow(counter) <> DefaultVal(counter) Then
                    _Values.SetValue(DefaultNow(counter), ChangeCount)
                    ChangeCount = ChangeCount + 1
                End If
                counter = counter + 1
            Loop While counter < 8

            Values = System.Array.CreateInstance(System.Type.GetType("System.Object"), ChangeCount)

            For counter = 0 To ChangeCount - 1
                Values.SetValue(_Values.getValue(counter), counter)
            Next

        Else
            Values = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Builds one row per changed entry holding the 0-based datapoint index and the array index.
    ''' Example: Source entry 3 and Default entry 0 changed gives rows (SourceIndex, 3) and
    ''' (DefaultIndex, 0), matching GetValueArray's two values.
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)

        If m_IsEdited = True Then
            Dim counter As Integer
            Dim ChangeCount As Integer

            ' Oversized 126-by-2 scratch table; only the first ChangeCount rows are copied into
            ' the returned array.
            Dim _ArrayIndices As Object = System.Array.CreateInstance(System.Type.GetType("System.Object"), 126, 2)

            ChangeCount = 0
            counter = 0

            ' Create the indices array
            Do
                If SourceNow(counter) <> SourceVal(counter) Then
                    _ArrayIndices.SetValue(SourceIndex, ChangeCount, 0)
                    _ArrayIndices.SetValue(counter, ChangeCount, 1)
                    ChangeCount = ChangeCount + 1
                End If
                counter = counter + 1
            Loop While counter < 8

            counter = 0

            Do
                If MapNow(counter) <> MapVal(counter) Then
                    _ArrayIndices.SetValue(MapIndex, ChangeCount, 0)
                    _ArrayIndices.SetValue(counter, ChangeCount, 1)
                    ChangeCount = ChangeCount + 1
                End If
                counter = counter + 1
            Loop While counter < 8

            counter = 0

            ' Create the indices array
            Do
                If DefaultNow(counter) <> DefaultVal(counter) Then
                    _ArrayIndices.SetValue(DefaultIndex, ChangeCount, 0)
                    _ArrayIndices.SetValue(counter, ChangeCount, 1)
                    ChangeCount = ChangeCount + 1
                End If
                counter = counter + 1
            Loop While counter < 8

            ArrayIndices = System.Array.CreateInstance(System.Type.GetType("System.Object"), ChangeCount, 2)

            For counter = 0 To ChangeCount - 1
                ArrayIndices.SetValue(_ArrayIndices.getValue(counter, 0), counter, 0)
                ArrayIndices.SetValue(_ArrayIndices.getValue(counter, 1), counter, 1)
            Next
        Else
            ArrayIndices = Nothing
        End If

    End Sub

    ''' <summary>
    ''' OnValueChange tells the host an edit is pending; PassError carries each caught exception
    ''' together with the control name and a member tag.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Public ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.valrevexGbePriorityControl
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Int32 Implements DatapointCustomControl.GroupIndex
        Get
            GroupIndex = grpindex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' BothSides is not consulted; the count is the number of entries whose Now differs from Val,
    ''' the same number of rows Configure fills.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ConfigureCount = GetConfigureCount()
    End Function

    ''' <summary>
    ''' Reports the length of the newest undo values array, which is how many entries the next Undo
    ''' will hand back; zero when the stack is empty.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                UndoCount = 0
            Else
                UndoCount = UndoValuesCollection.Item(UndoValuesCollection.Count).Length
            End If
        End Get
    End Property

    ''' <summary>
    ''' Lists all 24 entries the control covers, eight per datapoint in Map, Source, Default order,
    ''' with 1-based datapoint indices, unlike the 0-based rows from Configure and GetIndicesArray.
    ''' Example: row 9 is the second Source row, (SourceIndex + 1, 1).
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim Length As Integer
            Dim nCounter As Integer
            Dim ArrayIndex As Integer

            Length = 24

            Dim ArrayIndices As System.Array

            Try
                ArrayIndices = System.Array.CreateInstance(System.Type.GetType("System.Int16"), Length, 2)

                ArrayIndex = 0
                nCounter = 0

                Do

                    ArrayIndices(ArrayIndex, 0) = MapIndex + 1      'Datapoint index
                    ArrayIndices(ArrayIndex, 1) = nCounter      'Array Index

                    ArrayIndex = ArrayIndex + 1
                    nCounter = nCounter + 1

                Loop While nCounter < 8

                nCounter = 0

                Do

                    ArrayIndices(ArrayIndex, 0) = SourceIndex + 1      'Datapoint index
                    ArrayIndices(ArrayIndex, 1) = nCounter      'Array Index

                    ArrayIndex = ArrayIndex + 1
                    nCounter = nCounter + 1

                Loop While nCounter < 8

                nCounter = 0

                Do

                    ArrayIndices(ArrayIndex, 0) = DefaultIndex + 1      'Datapoint index
                    ArrayIndices(ArrayIndex, 1) = nCounter      'Array Index

                    ArrayIndex = ArrayIndex + 1
                    nCounter = nCounter + 1

                Loop While nCounter < 8

                DatapointAndArrayIndices = ArrayIndices

            Catch ex As Exception
                ' On failure the error is passed on and the property returns Nothing instead of a
                ' partly filled table.
                RaiseEvent PassError(ex, Me.Name + ".DpAndArrayIndices")
                DatapointAndArrayIndices = Nothing
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Returns 0 for any value; Redraw and DisableDefault ask dpMap.ValueTag instead.
    ''' </summary>
    Function ValueTag(ByVal Val As Object) As Byte
        ValueTag = 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.dpGroupSet
        End Get
    End Property

    ''' <summary>
    ''' Obj must be an IUnit. Any failure while resolving the group or the datapoints lands in the
    ''' Catch, which disables the control and reports the error; a disabled control also makes
    ''' RefreshFromArray skip incoming data.
    ''' </summary>
    Public Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim dpUnit As Global.VALREVEX.Service.Data.IUnit = DirectCast(Obj, Global.VALREVEX.Service.Data.IUnit)
            Dim dpGroup As Global.VALREVEX.Service.Data.IGroup = dpUnit.Groups(grpindex - 1)

            SourceIndex = dpGroup.DatapointIndexByName(nameSource)
            MapIndex = dpGroup.DatapointIndexByName(nameMap)
            DefaultIndex = dpGroup.DatapointIndexByName(nameDefault)
            EthertypeIndex = dpGroup.DatapointIndexByName(nameEthertype)
            dpSource = dpGroup.Datapoints.Item(SourceIndex)
            dpMap = dpGroup.Datapoints.Item(MapIndex)
            dpDefault = dpGroup.Datapoints.Item(DefaultIndex)

            Call FillCombo(PrioritySource, dpSource)
            Call FillCombo(PriorityMap, dpMap)
            Call FillCombo(DefaultPriority, dpDefault)

            ' The edited flag is cleared before the optional refresh because RefreshFromArray
            ' ignores data while edits are pending.
            m_IsEdited = False
            Me.Enabled = True
            If Data IsNot Nothing Then RefreshFromArray(Data)

        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' The allowed values come from the field matching the combo rather than from myDp, so the
    ''' fields must be set first, as Init does. A combo matching none of the three returns with its
    ''' list already cleared; on failure the text is blanked and the error passed on.
    ''' </summary>
    Private Sub FillCombo(ByVal myCombo As System.Windows.Forms.ComboBox, ByVal myDp As Global.VALREVEX.Service.Data.IDatapoint)
        Dim _allowedValues As Object
        Dim i As Integer
        Dim allowedval As Object
        Try
            myCombo.Items.Clear()

            If myCombo Is PrioritySource Then
                _allowedValues = dpSource.AllowedValues
            ElseIf myCombo Is PriorityMap Then
                _allowedValues = dpMap.AllowedValues
            ElseIf myCombo Is DefaultPriority Then
                _allowedValues = dpDefault.AllowedValues
            Else
                Exit Sub
            End If

            For i = 0 To _allowedValues.Length - 1
                allowedval = _allowedValues(i)
                myCombo.Items.Add(allowedval)
            Next
        Catch ex As Exception
            myCombo.Text = ""
            RaiseEvent PassError(ex, Me.Name & ".FillCombo")
        End Try
    End Sub



    ''' <summary>
    ''' Discards pending edits by copying every loaded value back over its edited value, then
    ''' redraws; the undo stacks are left untouched. Does nothing when no edit is pending.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Dim nCounter As Integer

        If m_IsEdited = True Then

            m_IsEdited = False

            nCounter = 0

            Do
                SourceNow(nCounter) = SourceVal(nCounter)
                MapNow(nCounter) = MapVal(nCounter)
                DefaultNow(nCounter) = DefaultVal(nCounter)
                nCounter = nCounter + 1
            Loop While nCounter < 8

            Call Redraw()

        End If
    End Sub

    ''' <summary>
    ''' Emits one (0-based datapoint index, array index) row and value per changed entry, ordered
    ''' Default, Map, Source, and pushes an undo entry holding the loaded values of the same
    ''' entries, ordered Map, Source, Default. Both outputs stay Nothing when nothing is edited.
    ''' Example: Map entry 2 and Default entry 0 changed gives rows (DefaultIndex, 0) then
    ''' (MapIndex, 2), while the undo rows are (MapIndex, 2) then (DefaultIndex, 0).
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure

        ConfigValues = Nothing
        ConfigIndices = Nothing

        Dim lngCount As Short
        Dim ChangeCount As Integer
        Dim numKeep As Short
        Dim config_values As System.Array
        Dim config_indices As System.Array
        Dim nCounter As Integer
        Dim mCounter As Integer
        Dim fCounter As Integer
        Dim gCounter As Integer
        Dim nnCounter As Integer
        Dim nmCounter As Integer

        Try
            If m_IsEdited = False Then Exit Sub

            ' Both counts tally the same Now/Val differences, so the configure arrays and the undo
            ' arrays come out the same length.
            lngCount = GetConfigureCount()
            numKeep = GetUndoCount()

            ConfigIndices = System.Array.CreateInstance(System.Type.GetType("System.Int16"), lngCount, 2)
            ConfigValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), lngCount)

            ChangeCount = 0

            For nCounter = 0 To 7
                If DefaultNow(nCounter) <> DefaultVal(nCounter) Then
                    ConfigIndices(ChangeCount, 0) = DefaultIndex
                    ConfigIndices(ChangeCount, 1) = nCounter
                    ConfigValues(ChangeCount) = DefaultNow(nCounter)
                    ChangeCount = ChangeCount + 1
                End If
            Next nCounter

            For mCounter = 0 To 7
                If MapNow(mCounter) <> MapVal(mCounter) Then
                    ConfigIndices(ChangeCount, 0) = MapIndex
                    ConfigIndices(ChangeCount, 1) = mCounter
                    ConfigValues(ChangeCount) = MapNow(mCounter)
                    ChangeCount = ChangeCount + 1
                End If
            Next mCounter

            For fCounter = 0 To 7
                If SourceNow(fCounter) <> SourceVal(fCounter) Then
                    ConfigIndices(ChangeCount, 0) = SourceIndex
                    ConfigIndices(ChangeCount, 1) = fCounter
                    ConfigValues(ChangeCount) = SourceNow(fCounter)
                    ChangeCount = ChangeCount + 1
                End If
            Next fCounter


            ' The undo arrays carry the Val values, so that Undo can hand back what was loaded
            ' before this configure.
            config_indices = System.Array.CreateInstance(System.Type.GetType("System.Int16"), numKeep, 2)
            config_values = System.Array.CreateInstance(System.Type.GetType("System.Object"), numKeep)

            ChangeCount = 0

            For nnCounter = 0 To 7
                If MapVal(nnCounter) <> MapNow(nnCounter) Then
                    config_indices(ChangeCount, 0) = MapIndex
                    config_indices(ChangeCount, 1) = nnCounter
                    config_values(ChangeCount) = MapVal(nnCounter)
                    ChangeCount = ChangeCount + 1
                End If
            Next nnCounter

            For nmCounter = 0 To 7
                If SourceVal(nmCounter) <> SourceNow(nmCounter) Then
                    config_indices(ChangeCount, 0) = SourceIndex
                    config_indices(ChangeCount, 1) = nmCounter
                    config_values(ChangeCount) = SourceVal(nmCounter)
                    ChangeCount = ChangeCount + 1
                End If
            Next nmCounter

            For gCounter = 0 To 7
                If DefaultVal(gCounter) <> DefaultNow(gCounter) Then
                    config_indices(ChangeCount, 0) = DefaultIndex
                    config_indices(ChangeCount, 1) = gCounter
                    config_values(ChangeCount) = DefaultVal(gCounter)
                    ChangeCount = ChangeCount + 1
                End If
            Next gCounter


            ' Pushed only after both arrays are complete; an exception earlier skips the push and
            ' leaves the stacks as they were.
            UndoValuesCollection.Add(config_values)
            UndoIndicesCollection.Add(config_indices)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Configure")
        End Try
    End Sub


    ''' <summary>
    ''' Counts entries whose edited value differs from the loaded one across all three datapoints,
    ''' returning 0 when not edited or on any error. Example: one Source entry and two Default
    ''' entries changed gives 3.
    ''' </summary>
    Private Function GetConfigureCount() As Short
        Dim counter As Integer

        Try

            If m_IsEdited = False Then
                GetConfigureCount = 0
                Exit Function
            End If

            GetConfigureCount = 0

            Dim ItemCount As Short = 0

            counter = 0

            Do
                If SourceNow(counter) <> SourceVal(counter) Then
                    ItemCount = ItemCount + 1
                End If
                counter = counter + 1
            Loop While counter < 8

            GetConfigureCount = GetConfigureCount + ItemCount

            ItemCount = 0

            counter = 0

            Do
                If MapNow(counter) <> MapVal(counter) Then
                    ItemCount = ItemCount + 1
                End If
                counter = counter + 1
            Loop While counter < 8

            GetConfigureCount = GetConfigureCount + ItemCount

            ItemCount = 0

            counter = 0

            Do
                If DefaultNow(counter) <> DefaultVal(counter) Then
                    ItemCount = ItemCount + 1
                End If
                counter = counter + 1
            Loop While counter < 8


            GetConfigureCount = GetConfigureCount + ItemCount

            ItemCount = 0

        Catch
            GetConfigureCount = 0
        End Try

    End Function

    ''' <summary>
    ''' Counts the same differences as GetConfigureCount with the comparisons reversed, giving the
    ''' size of the undo arrays Configure builds; unlike GetConfigureCount it has no error handler.
    ''' </summary>
    Private Function GetUndoCount() As Short

        If m_IsEdited = False Then
            GetUndoCount = 0
            Exit Function
        End If

        GetUndoCount = 0

        Dim ItemCount As Short = 0
        Dim counter As Integer

        counter = 0

        Do
            If SourceVal(counter) <> SourceNow(counter) Then
                ItemCount = ItemCount + 1
            End If
            counter = counter + 1
        Loop While counter < 8

        GetUndoCount = GetUndoCount + ItemCount

        ItemCount = 0

        counter = 0

        Do
            If MapVal(counter) <> MapNow(counter) Then
                ItemCount = ItemCount + 1
            End If
            counter = counter + 1
        Loop While counter < 8

        GetUndoCount = GetUndoCount + ItemCount

        ItemCount = 0

        counter = 0

        Do
            If DefaultVal(counter) <> DefaultNow(counter) Then
                ItemCount = ItemCount + 1
            End If
            counter = counter + 1
        Loop While counter < 8

        GetUndoCount = GetUndoCount + ItemCount

        ItemCount = 0

    End Function

    ''' <summary>
    ''' Failed leaves m_IsEdited set, so the pending edits stay highlighted and can be configured
    ''' again. The Val arrays are not updated here; after Okay or Quiet, the next RefreshFromArray,
    ''' no longer blocked by the edited flag, reloads both Val and Now.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone

        Try
            If m_IsEdited = True Then

                Select Case Result
                    Case ConfigureResult.Failed
                        ' Failed removes the newest undo values and indices entries; Okay and Quiet
                        ' only clear the edited flag.
                        If UndoValuesCollection.Count > 0 Then UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        If UndoIndicesCollection.Count > 0 Then UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                    Case ConfigureResult.Quiet, ConfigureResult.Okay
                        m_IsEdited = False
                End Select

            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try

    End Sub

    ''' <summary>
    ''' Pops the newest values and indices pair and clears the edited flag; both outputs stay
    ''' Nothing when the stack is empty, and the flag is then left unchanged.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing

            If UndoValuesCollection.Count > 0 Then
                Values = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)

                ArrayIndices = CType(UndoIndicesCollection.Item(UndoIndicesCollection.Count), System.Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)

                m_IsEdited = False
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        End Try

    End Sub

    ''' <summary>
    ''' GroupData holds one array per datapoint at the group's 0-based positions. Entries 0 to 7 of
    ''' each are copied into both Val and Now, so no entry counts as changed afterwards. The update
    ''' is skipped while the control is disabled or edits are pending, so unsaved changes are not
    ''' overwritten.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Dim nCounter As Integer
        Dim SourceArr As System.Array
        Dim MapArr As System.Array
        Dim DefaultArr As System.Array
        Dim EthertypeArr As System.Array

        Try
            If (Me.Enabled And m_IsEdited = False) Then
                If GroupData IsNot Nothing Then
                    SourceArr = CType(GroupData.GetValue(SourceIndex), System.Array)
                    MapArr = CType(GroupData.GetValue(MapIndex), System.Array)
                    DefaultArr = CType(GroupData.GetValue(DefaultIndex), System.Array)
                    EthertypeArr = CType(GroupData.GetValue(EthertypeIndex), System.Array)

                    nCounter = 0

                    Do
                        SourceVal(nCounter) = CStr(SourceArr(nCounter))
                        MapVal(nCounter) = CStr(MapArr(nCounter))
                        ' CInt throws for a non-numeric value; the Catch then reports it, with the
                        ' entries before the failing one already copied.
                        DefaultVal(nCounter) = CInt(DefaultArr(nCounter))

                        SourceNow(nCounter) = SourceVal(nCounter)
                        MapNow(nCounter) = MapVal(nCounter)
                        DefaultNow(nCounter) = DefaultVal(nCounter)


                        EthertypeNow(nCounter) = CStr(EthertypeArr(nCounter))

                        nCounter = nCounter + 1

                    Loop While nCounter < 8

                    Call Redraw()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try
    End Sub
    ''' <summary>
    ''' DatapointIndex is 1-based, matching DatapointAndArrayIndices, hence the - 1 before matching.
    ''' A value equal to the current one, or an index matching none of the three datapoints, changes
    ''' nothing and raises no event. Unlike the combo handlers, this writes any ArrayIndex, not only
    ''' dpindex.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            Select Case DatapointIndex - 1
                Case SourceIndex
                    If SourceNow(ArrayIndex) <> Value Then
                        SourceNow(ArrayIndex) = CStr(Value)
                        Call Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case MapIndex
                    If MapNow(ArrayIndex) <> Value Then
                        MapNow(ArrayIndex) = CStr(Value)
                        Call Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case DefaultIndex
                    If DefaultNow(ArrayIndex) <> Value Then
                        DefaultNow(ArrayIndex) = CInt(Value)
                        Call Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Clears entries 0 to 7 of every array without redrawing or touching m_IsEdited or the undo
    ''' stacks; since Now and Val are cleared alike, no entry counts as changed afterwards.
    ''' </summary>
    Public Sub Reset()
        Dim rCounter As Integer

        Try
            rCounter = 0

            Do
                SourceVal(rCounter) = ""
                MapVal(rCounter) = CStr(0)
                DefaultVal(rCounter) = 0
                SourceNow(rCounter) = ""
                MapNow(rCounter) = CStr(0)
                DefaultNow(rCounter) = 0
                EthertypeNow(rCounter) = ""


                rCounter = rCounter + 1

            Loop While rCounter < 8

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try

    End Sub

    ''' <summary>
    ''' Performs the same clearing as Reset, with its own error tag.
    ''' </summary>
    Public Sub ResetData()
        Dim rCounter As Integer

        Try

            rCounter = 0

            Do


                SourceVal(rCounter) = ""
                MapVal(rCounter) = CStr(0)
                DefaultVal(rCounter) = 0
                SourceNow(rCounter) = ""
                MapNow(rCounter) = CStr(0)
                DefaultNow(rCounter) = 0
                EthertypeNow(rCounter) = ""

                rCounter = rCounter + 1

            Loop While rCounter < 8

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try

    End Sub

    ''' <summary>
    ''' Shows entry dpindex of each datapoint, stores in each control's Tag the help text that
    ''' CboEnter and LblEnter later raise, and paints changed entries Wheat.
    ''' </summary>
    Private Sub Redraw()
        Try
            ' Each AddHandler-attached handler is detached while its Text is set in code, so the
            ' change is not read back as a user edit that would re-enter Redraw; DisableDefault,
            ' wired with Handles, still runs.
            RemoveHandler PriorityMap.SelectedIndexChanged, AddressOf Map_SelectedIndexChanged

            PriorityMap.Text = MapNow(dpindex)
            ' No datapoint or no text, no index
            If dpMap Is Nothing OrElse PriorityMap.Text Is Nothing OrElse PriorityMap.Text = "" Then
                PriorityMap.Tag = ""
            Else
                ' Text is not null and not the empty string - use it for lookup
                Dim _index As Integer = dpMap.AllowedValueIndex(PriorityMap.Text)
                If _index >= 0 Then
                    PriorityMap.Tag = dpMap.AllowedValueDescription(_index)
                End If
            End If

            If MapNow(dpindex) <> MapVal(dpindex) Then
                PriorityMap.BackColor = Color.Wheat
            Else
                PriorityMap.BackColor = SystemColors.Window
            End If

            AddHandler PriorityMap.SelectedIndexChanged, AddressOf Map_SelectedIndexChanged
            Dim mapVTag As Integer = 0
            If Not (dpMap Is Nothing) _
             AndAlso Not (PriorityMap.Text Is Nothing) _
             AndAlso (PriorityMap.Text <> "") Then
                mapVTag = dpMap.ValueTag(PriorityMap.Text)
            End If
            ' A map value whose tag is 2 to 9 forces the priority: the source combo is disabled
            ' and covered by PrioritySource99, and DefaultPriority9 replaces DefaultPriority.
            ' Example: tag 5 gives True; tag 1 or 10 gives False, as does a missing datapoint or
            ' empty text, whose tag stays 0.
            Dim useDefault As Boolean = (mapVTag > 1) And (mapVTag < 10)
            PrioritySource.Enabled = Not useDefault
            If useDefault Then
                PrioritySource.SendToBack()
                PrioritySource99.BringToFront()
            Else
                PrioritySource.BringToFront()
                PrioritySource99.SendToBack()
            End If

            RemoveHandler PrioritySource.SelectedIndexChanged, AddressOf Source_SelectedIndexChanged
            PrioritySource.Text = SourceNow(dpindex)
            ' No datapoint or no text: No tag
            If dpSource Is Nothing OrElse PrioritySource.Text Is Nothing OrElse PrioritySource.Text = "" Then
                PrioritySource.Tag = ""
                PrioritySource99.Tag = ""
            Else
                PrioritySource.Tag = dpSource.AllowedValueDescription(dpSource.AllowedValueIndex(PrioritySource.Text))
                ' The label's Tag is set whenever a source value is present but is only reached by
                ' the pointer while the label is in front.
                PrioritySource99.Tag = "Priority has been set to a forced value; Priority source is ignored"
            End If


            If SourceNow(dpindex) <> SourceVal(dpindex) Then
                PrioritySource.BackColor = Color.Wheat
            Else
                PrioritySource.BackColor = SystemColors.Window
            End If


            AddHandler PrioritySource.SelectedIndexChanged, AddressOf Source_SelectedIndexChanged


            DefaultPriority.Visible = Not useDefault
            DefaultPriority9.Visible = useDefault

            RemoveHandler DefaultPriority.SelectedIndexChanged, AddressOf Default_SelectedIndexChanged

            ' A disabled DefaultPriority shows no number and carries the forced message as help
            ' text on both the combo and its label.
            If DefaultPriority.Enabled Then
                DefaultPriority.Text = CStr(DefaultNow(dpindex))
                DefaultPriority9.Text = CStr(DefaultNow(dpindex))
                If dpDefault Is Nothing Then
                    DefaultPriority.Tag = ""
                    DefaultPriority9.Tag = ""
                Else
                    DefaultPriority.Tag = dpDefault.AllowedValueDescription(dpDefault.AllowedValueIndex(DefaultPriority.Text))
                    DefaultPriority9.Tag = DefaultPriority.Tag
                End If
                If DefaultNow(dpindex) <> DefaultVal(dpindex) Then
                    DefaultPriority.BackColor = Color.Wheat
                Else
                    DefaultPriority.BackColor = SystemColors.Window
                End If
            Else
                DefaultPriority.Text = ""
                DefaultPriority9.Text = ""
                DefaultPriority.Tag = "Priority is forced: Default priority is not configurable"
                DefaultPriority9.Tag = DefaultPriority.Tag
                DefaultPriority.BackColor = SystemColors.Window
            End If

            AddHandler DefaultPriority.SelectedIndexChanged, AddressOf Default_SelectedIndexChanged

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on Enter, rebuilding the list each time the combo gains focus, and relies on Init
    ''' having set dpMap. Units with option below 2 and firmware below 32 get allowed values at
    ''' positions 0 to 13 except 9; other units get positions 1 to 8. Example: with 16 allowed
    ''' values the first case lists 13 items and the second 8.
    ''' </summary>
    Private Sub PriorityMap_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriorityMap.Enter
        Dim mapAllowedValues As System.Array = dpMap.AllowedValues
        If mapAllowedValues Is Nothing Then Exit Sub

        PriorityMap.Items.Clear()
        Dim sval As String
        Dim i As Integer
        For i = 0 To mapAllowedValues.Length - 1
            sval = mapAllowedValues.GetValue(i).ToString()
            If (m_UnitOption < 2) AndAlso (m_FirmwareVersion < 32) Then
                If ((i < 14) And (i <> 9)) Then
                    PriorityMap.Items.Add(sval)
                End If
            Else
                If (i > 0) And (i < 9) Then PriorityMap.Items.Add(sval)
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Runs on every map selection change, including those Redraw causes, because it is wired with
    ''' Handles. When the map value's tag is not 2 to 8 and a source item is selected, the source
    ''' text is re-set from that selected item.
    ''' </summary>
    Private Sub DisableDefault(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriorityMap.SelectedIndexChanged
        Dim myVTag As Integer = dpMap.ValueTag(PriorityMap.Text)
        Dim useDefault As Boolean
        useDefault = (myVTag > 1) And (myVTag < 9)
        If (Not useDefault) AndAlso PrioritySource.SelectedIndex > -1 Then
            PrioritySource.Text = PrioritySource.Items(PrioritySource.SelectedIndex)
        End If

    End Sub

    ''' <summary>
    ''' Stores the chosen text as the pending source of entry dpindex, redraws, then updates the
    ''' edited flag through checkForConfig and notifies the host only when an edit is pending.
    ''' </summary>
    Private Sub Source_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            SourceNow(dpindex) = PrioritySource.Text

            If SourceNow(dpindex) <> SourceVal(dpindex) Then
                PrioritySource.BackColor = Color.Wheat
            Else
                PrioritySource.BackColor = SystemColors.Window
            End If

            Call Redraw()

            m_IsEdited = checkForConfig(dpindex)

            If m_IsEdited = True Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".PrioritySource_ValueChanged")
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the source handler, with one extra rule for leaving a mapping whose loaded
    ''' value mentions "Priority".
    ''' </summary>
    Private Sub Map_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            MapNow(dpindex) = PriorityMap.Text
            If MapNow(dpindex) <> MapVal(dpindex) Then
                PriorityMap.BackColor = Color.Wheat
            Else
                PriorityMap.BackColor = SystemColors.Window
            End If
            ' String.Contains is case-sensitive; both conditions are evaluated because And does
            ' not short-circuit.
            If MapVal(dpindex).Contains("Priority") And Not (MapNow(dpindex).Contains("Priority")) Then
                PrioritySource.Text = "Tag"
                SourceNow(dpindex) = "Tag"
                ' Setting the source to "Tag" and blanking its loaded value makes the source entry
                ' differ even if the unit already held "Tag", so Configure sends it and records an
                ' empty old value for undo.
                SourceVal(dpindex) = ""
                PriorityMap.Focus()
                PriorityMap.SelectAll()
            End If
            Call Redraw()
            m_IsEdited = checkForConfig(dpindex)
            If m_IsEdited = True Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".PriorityMap_ValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' If the list closes with nothing chosen, the pending map value is put back; focus then moves
    ''' on through SelectNextControl, wrapping round the tab order.
    ''' </summary>
    Private Sub Combo_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs)
        If sender Is PriorityMap Then
            If PriorityMap.Text = "" Then PriorityMap.Text = MapNow(dpindex)

            Me.SelectNextControl(Me, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' CInt throws for non-numeric text; the Catch reports it and DefaultNow keeps its previous
    ''' value.
    ''' </summary>
    Private Sub Default_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            DefaultNow(dpindex) = CInt(DefaultPriority.Text)

            If DefaultNow(dpindex) <> DefaultVal(dpindex) Then
                DefaultPriority.BackColor = Color.Wheat
            Else
                DefaultPriority.BackColor = SystemColors.Window
            End If

            Call Redraw()

            m_IsEdited = checkForConfig(dpindex)

            If m_IsEdited = True Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".DefaultPriority_ValueChanged")
        End Try

    End Sub

    ''' <summary>
    ''' Checks only entry Idx; if none of its three values differs, the current flag is returned, so
    ''' an edit set back by hand leaves the control edited. Example: a source changed and then
    ''' restored gives True on both calls. Returns False on any error.
    ''' </summary>
    Private Function checkForConfig(ByVal Idx As Integer) As Boolean
        Try
            If SourceNow(Idx) <> SourceVal(Idx) Then
                checkForConfig = True
                Exit Function
            End If
            If MapNow(Idx) <> MapVal(Idx) Then
                checkForConfig = True
                Exit Function
            End If
            If DefaultNow(Idx) <> DefaultVal(Idx) Then
                checkForConfig = True
                Exit Function
            End If

            checkForConfig = m_IsEdited
        Catch
            checkForConfig = False
        End Try
    End Function


    ''' <summary>
    ''' Raises the help text Redraw stored in the combo's Tag, so it reflects the last redraw.
    ''' </summary>
    Private Sub CboEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrioritySource.MouseEnter, PriorityMap.MouseEnter, DefaultPriority.MouseEnter
        Dim myCbo As System.Windows.Forms.ComboBox
        Dim strDesc As String

        myCbo = CType(sender, System.Windows.Forms.ComboBox)

        strDesc = CStr(myCbo.Tag)

        RaiseEvent OnHelpDescriptionChange(strDesc)

    End Sub

    ''' <summary>
    ''' Same as CboEnter for the overlay labels, whose Tags carry the forced-priority messages set
    ''' in Redraw.
    ''' </summary>
    Private Sub LblEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DefaultPriority9.MouseEnter, PrioritySource99.MouseEnter

        Dim mylbl As System.Windows.Forms.Label
        Dim strDesc As String

        mylbl = CType(sender, System.Windows.Forms.Label)

        strDesc = CStr(mylbl.Tag)

        RaiseEvent OnHelpDescriptionChange(strDesc)

    End Sub


    ''' <summary>
    ''' Clears the help text when the pointer leaves any combo or overlay label.
    ''' </summary>
    Private Sub ComboLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrioritySource.MouseLeave, PriorityMap.MouseLeave, DefaultPriority.MouseLeave, DefaultPriority9.MouseLeave, PrioritySource99.MouseLeave

        RaiseEvent OnHelpDescriptionChange("")

    End Sub

    ''' <summary>
    ''' Raises the datapoint's own description for a caption label; any sender other than the map
    ''' and default captions counts as the source caption, and an empty string is raised before Init
    ''' has set the datapoint.
    ''' </summary>
    Private Sub TitleEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPrioritySrc.MouseEnter, lblPriorityMap.MouseEnter, lblDefaultPriority.MouseEnter
        Dim desc As String = ""
        If sender Is Me.lblPriorityMap Then
            If dpMap Is Nothing Then
            Else
                desc = dpMap.Description
            End If
        ElseIf sender Is Me.lblDefaultPriority Then
            If dpDefault Is Nothing Then
            Else
                desc = dpDefault.Description
            End If
        Else
            If dpSource Is Nothing Then
            Else
                desc = dpSource.Description
            End If
        End If
        RaiseEvent OnHelpDescriptionChange(desc)
    End Sub

    Private Sub TitleLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPrioritySrc.MouseLeave, lblPriorityMap.MouseLeave, lblDefaultPriority.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

End Class
