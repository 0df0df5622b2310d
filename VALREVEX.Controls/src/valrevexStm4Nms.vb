' Shows and edits where a unit carries its NMS information (in the SOH, in a chosen VC-4, or in a
' chosen TU-12) for STM1, STM4 or STM16 units, all encoded in one packed integer datapoint. Init
' resolves the group-array indices, and RefreshFromArray reads the packed value plus the TUG-3 and
' VC-4 availability flags. SyncData then decodes the value into mode, VC-4, TUG-3, TU-12 and
' assigned fields, which Redraw displays. Menu clicks and the checkbox re-encode NmsTypeNow, run
' SyncData, Redraw and checkForConfig, and raise OnValueChange when the value differs from the
' last received baseline. The host then calls Configure to collect the change and stack undo data,
' followed by ConfigureDone, Undo or Cancel.
Imports VALREVEX.Service.Extensions

''' <summary>
''' Numbers chosen in the menus are never read from item text: every handler and the popup logic
''' take VC-4, TUG-3 and TU-12 numbers from menu item positions, so reordering or inserting menu
''' items changes the encoded values.
''' </summary>
Public Class valrevexStm4Nms
    Implements DatapointCustomControl

    ''' <summary>
    ''' Builds the four-VC-4 TU-12 menu from the branch created by InitializeComponent. First TUG-3
    ''' #1 is cloned twice under VC-4 #1, then the completed VC-4 #1 is cloned three times.
    ''' Reversing the two loops would leave the cloned VC-4 entries with a single TUG-3 each.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Clone the TUG-3 and VC-4 submenus of the TU-12 menu
        Dim itemIndex As Integer
        For tugNr As Integer = 2 To 3
            itemIndex = TuVc41.MenuItems.Add(TuVc41Tug31.CloneMenu())
            ' Chr(48 + n) yields the digit character for n, so the clones are titled TUG-3#2 and
            ' TUG-3#3. The index returned by Add is used so that the clone is retitled rather than
            ' the source.
            TuVc41.MenuItems(itemIndex).Text = "TUG-3#" & Chr(48 + tugNr)
        Next
        For vc4Nr As Integer = 2 To 4
            ' The clone is taken after the TUG-3 loop, so each copy already carries three TUG-3
            ' submenus.
            itemIndex = Tu12Mode.MenuItems.Add(TuVc41.CloneMenu())
            Tu12Mode.MenuItems(itemIndex).Text = "VC-4#" & Chr(48 + vc4Nr)
        Next

        'Attach the TU-12 click handlers
        For vc4Index As Integer = 0 To 3
            ' Walks all 4 × 3 × 21 = 252 TU-12 leaves and routes them to one handler, which
            ' recovers the numbers from the clicked item's position. This needs the tree built
            ' above, and each TUG-3 submenu must hold at least 21 items or the indexing throws.
            For tugIndex As Integer = 0 To 2
                For tuIndex As Integer = 0 To 20
                    AddHandler Tu12Mode.MenuItems(vc4Index).MenuItems(tugIndex).MenuItems(tuIndex).Click, AddressOf Tu12Mode_Click
                Next
            Next
        Next
        ' TuAssigned is wired with AddHandler rather than Handles so that Redraw and
        ' TuAssigned_CheckedChanged can detach and reattach it around programmatic changes of
        ' Checked.
        AddHandler TuAssigned.CheckedChanged, AddressOf TuAssigned_CheckedChanged
    End Sub

#Region " Type definitions "

    ''' <summary>
    ''' Chooses the bit layout that SyncData decodes and the handlers encode. STM4 and STM16 share
    ''' one layout and differ only in how cmNms_Popup maps the TUG-3 flags; STM1 uses a separate
    ''' 8-bit layout with a single VC-4.
    ''' </summary>
    Public Enum NmsUnitType
        STM4
        STM1
        STM16
    End Enum

#End Region

#Region " Standard Properties "

    Public dpname As String    'the datapoint that this control binds to
    ''' <summary>
    ''' Unit lookups in Init use grpindex - 1.
    ''' </summary>
    Public grpindex As Integer = 0
    ''' <summary>
    ''' Zero-based position of the NMS datapoint in the group array, resolved in Init.
    ''' DatapointAndArrayIndices reports it as dpindex + 1, and SetValue subtracts one from its
    ''' argument before comparing.
    ''' </summary>
    Public dpindex As Integer
    ''' <summary>
    ''' Index of the datapoint named by InitDpName, or -1 when either the datapoint or its init name
    ''' is missing.
    ''' </summary>
    Private initdpindex As Integer
    ''' <summary>
    ''' Defaults to STM1. Assignments through valrevexUnitType also update menu visibility, which
    ''' setting this field alone would skip.
    ''' </summary>
    Private m_UnitType As NmsUnitType = NmsUnitType.STM1 'indicates STM4/STM16 or STM1

    '########################################
    'Constant indexes in the datapoint array
    '########################################
    Private TugTypeIndex As Integer
    ''' <summary>
    ''' Index of VC4Bypassed in the group array, resolved in Init for STM4/STM16. It is -1 for STM1,
    ''' where RefreshFromArray never reads it.
    ''' </summary>
    Private Vc4BypassIndex As Integer

    '########################################
    'Private NMS-Datapoints
    '########################################
    Private NmsTypeNow As Integer
    ''' <summary>
    ''' Each *Now field holds the value being edited or one of its decoded parts. Each *Val twin
    ''' holds the state from the last RefreshFromArray: the baseline that Cancel restores, that
    ''' checkForConfig and Configure compare against, and that Redraw uses to colour changed fields.
    ''' </summary>
    Private NmsTypeVal As Integer
    ''' <summary>
    ''' Set by SyncData to "SOH", "VC-4", "TU" or "Unknown". It is empty after Reset and before the
    ''' first refresh, and Redraw shows an empty mode as Unknown.
    ''' </summary>
    Private NmsModeNow As String
    Private NmsModeVal As String
    ''' <summary>
    ''' Numbers are zero-based. SyncData sets -1 for parts that do not apply to the mode, and Redraw
    ''' and the help text add one for display.
    ''' </summary>
    Private NmsVc4Now As Integer
    Private NmsVc4Val As Integer
    Private NmsTug3Now As Integer
    Private NmsTug3Val As Integer
    Private NmsTu12Now As Integer
    Private NmsTu12Val As Integer
    ''' <summary>
    ''' True when bit &amp;H40 of the packed value is clear; the bit is inverted, so set means
    ''' unassigned.
    ''' </summary>
    Private NmsTuAssignedNow As Boolean
    Private NmsTuAssignedVal As Boolean

    '#################################################
    'Private informations from other datapoint-arrays
    '#################################################
    Private Tug3TypeIsTu3(12) As Boolean 'True, if this TUG-3 is filled with TU-3s
    ''' <summary>
    ''' Vc4Bypassed has four elements (0 to 3) and Tug3TypeIsTu3 has thirteen (0 to 12).
    ''' RefreshFromArray fills elements 0–11 for STM4/STM16 and 0–2 for STM1, and cmNms_Popup reads
    ''' them to disable unusable menu entries.
    ''' </summary>
    Private Vc4Bypassed(3) As Boolean 'True, if this VC-4 is bypassed

    '#################################################
    'Undo collections
    '#################################################
    Private UndoIndicesCollection As New Collection()
    ''' <summary>
    ''' The two collections form a stack of parallel entries. Configure pushes one values array and
    ''' one indices array together, and ConfigureDone(Undo) and Undo remove both from the end,
    ''' relying on Collection being one-based so that Item(Count) is the newest.
    ''' </summary>
    Private UndoValuesCollection As New Collection()

    '#################################################
    'Edit / configure Information
    '#################################################
    Private m_IsEdited As Boolean 'True, wenn NMS-Status geändert wurde
    ''' <summary>
    ''' Set in Init. When True, the context menu is removed, SetValue ignores values and checkbox
    ''' clicks are reverted. m_IsEdited above keeps RefreshFromArray from overwriting a pending
    ''' edit.
    ''' </summary>
    Public m_IsReadOnly As Boolean

#End Region

#Region " Property Getter / Setter "

    ''' <summary>
    ''' Must be set before Init, which looks this name up in the unit.
    ''' </summary>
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
    ''' <summary>
    ''' Init subtracts one before every unit lookup, so the default of 0 passes -1.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0)> _
    <System.ComponentModel.Description("The subscription group index for this datapoint")> _
    <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            valrevexGrpIndex = grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property
    ''' <summary>
    ''' Choosing STM1 hides VC-4 entries 2–4 in both the VC-4 and TU-12 menus; the other types show
    ''' them. The loop needs at least four items in each menu.
    ''' </summary>
    <System.ComponentModel.Description("The type of unit for this NMS control")> _
    <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexUnitType() As NmsUnitType
        Get
            valrevexUnitType = m_UnitType
        End Get
        Set(ByVal Value As NmsUnitType)
            m_UnitType = Value
            Dim b As Boolean = (m_UnitType <> NmsUnitType.STM1) 'Vc4 Modes visible?
            'Needed for existing components (e.g. STM1U)
            For i As Integer = 1 To 3
                Me.Vc4Mode.MenuItems.Item(i).Visible = b
                Me.Tu12Mode.MenuItems.Item(i).Visible = b
            Next
        End Set
    End Property
    ''' <summary>
    ''' Forwards to the TuAssigned checkbox, so the colour is stored on that control rather than in
    ''' a field here.
    ''' </summary>
    <System.ComponentModel.Category("Appearance")> _
    <System.ComponentModel.Description("The backcolour of the checkbox text area")> _
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.SystemColors), "Control")> _
    Public Property valrevexCheckboxBackColor() As System.Drawing.Color
        Get
            valrevexCheckboxBackColor = Me.TuAssigned.CustomBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.TuAssigned.CustomBackColor = Value
        End Set
    End Property

#End Region

#Region " Custom Events "

    ''' <summary>
    ''' Raised when an edit leaves the packed value different from its baseline, and on any change
    ''' made through SetValue. It tells the host to collect the change with Configure.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    ''' <summary>
    ''' Carries the help text for the hovered element; an empty string clears it.
    ''' </summary>
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    ''' <summary>
    ''' Caught exceptions are reported here together with a string naming where they occurred,
    ''' instead of propagating to the host.
    ''' </summary>
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

#End Region

#Region " Not needed "

    ''' <summary>
    ''' Always returns Nothing; changes reach the host through Configure instead.
    ''' </summary>
    Sub GetValueArray(ByRef Values As _
     System.Array)

        Values = Nothing
    End Sub

    Sub GetIndicesArray(ByRef ArrayIndices As _
     System.Array)

        ArrayIndices = Nothing
    End Sub

#End Region

#Region " Standard Methods and functions "

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.Custom
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Int32 Implements DatapointCustomControl.GroupIndex
        Get
            GroupIndex = grpindex
        End Get
    End Property

    ''' <summary>
    ''' BothSides is ignored. The count is 0 or 1 and matches the number of rows Configure fills.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Int16 Implements DatapointCustomControl.ConfigureCount
        ConfigureCount = GetConfigureCount()
    End Function
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property
    ''' <summary>
    ''' Returns the length of the newest undo values array, or 0 when the stack is empty. For this
    ''' control the length is 0 or 1.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Int16 Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then Return 0
            Return CType(UndoValuesCollection.Item(UndoValuesCollection.Count), Array).Length()
        End Get
    End Property
    ''' <summary>
    ''' Returns a 1×2 Int32 array naming the one datapoint this control uses as a (datapoint, array
    ''' element) pair; for example, dpindex 7 yields {8, 0}.
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Try
                Dim ai As Array
                Dim NumOfDps As Integer = 1
                ai = Array.CreateInstance(GetType(Int32), NumOfDps, 2)
                Dim i As Int32 = 0
                ai.SetValue(dpindex + 1, i, 0)
                ai.SetValue(0, i, 1)
                i += 1
                Return ai
            Catch ex As Exception

                RaiseEvent PassError(ex, Me.Name + ".DpAndArrayIndices")
            End Try
            Return Nothing
        End Get
    End Property


    Public Function ValueTag(ByVal Val As Object) As Byte


    End Function
    ''' <summary>
    ''' Always reports read-write. Write protection is decided per unit in Init through
    ''' m_IsReadOnly.
    ''' </summary>
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Access = DatapointAccess.ReadWriteMode
        End Get
    End Property

    ''' <summary>
    ''' Initializes this control
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim unt As Service.Data.IUnit
            Dim dp As Service.Data.IDatapoint
            Dim bIsLocal As Boolean
            Dim acc As Short

            ' An object that is not an IUnit makes CType throw, and the Catch then disables the
            ' control. A Nothing unit simply leaves everything unset.
            unt = CType(Obj, Service.Data.IUnit)
            If unt Is Nothing Then Exit Sub

            'Dp Init index
            dp = Nothing
            dp = unt.DatapointByName(grpindex - 1, dpname)
            If Not (dp Is Nothing) Then
                If (Not dp.InitDpName Is Nothing) Then
                    initdpindex = unt.DatapointIndexByName(grpindex - 1, dp.InitDpName)
                Else
                    initdpindex = -1
                End If
            Else
                initdpindex = -1
            End If

            'Read-Only Info
            bIsLocal = unt.IsLocal()
            acc = dp.Access()
            ' Read-only when the access code is 0 or 1, or when a remote unit lacks the &H4 bit.
            ' For example, acc 2 on a remote unit gives 2 And 4 = 0, so read-only, while acc 6
            ' remote or acc 2 on a local unit stays writable.
            m_IsReadOnly = ((acc <= 1) Or (((acc And &H4) = 0) And (Not bIsLocal)))
            Me.TuAssigned.ReadProtected = m_IsReadOnly
            If m_IsReadOnly Then
                ' Without the context menu there is no way to pick a new mode, so read-only is
                ' enforced on the menu as well as on the checkbox.
                Me.nmsMode.ContextMenu = Nothing
            Else
                Me.nmsMode.ContextMenu = Me.cmNms
            End If

            '####################
            'Init constant array-indexes
            '####################
            dpindex = unt.DatapointIndexByName(grpindex - 1, dpname)
            ' These indices must be resolved before RefreshFromArray, which reads the group array
            ' at dpindex, TugTypeIndex and, for STM4/STM16, Vc4BypassIndex. The unit type
            ' therefore has to be set before Init runs.
            TugTypeIndex = unt.DatapointIndexByName(grpindex - 1, "VcTugTypeIsTu3")
            If Me.m_UnitType <> NmsUnitType.STM1 Then
                Vc4BypassIndex = unt.DatapointIndexByName(grpindex - 1, "VC4Bypassed")
            Else
                Vc4BypassIndex = -1
            End If

            ' Any pending edit is dropped so that the cached data below can refresh the display.
            m_IsEdited = False

            '#################################################
            'initialize from cache
            '#################################################
            If Not Data Is Nothing Then RefreshFromArray(Data)

        Catch ex As Exception
            ' A disabled control also makes every later RefreshFromArray return immediately.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub
    ''' <summary>
    ''' Sets various fields from a given datapoint array.
    ''' </summary>
    ''' <param name="GroupData">An array of values</param>
    Private Sub RefreshFromArray(ByVal GroupData As Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' Incoming data is ignored while an edit is pending, so a periodic refresh cannot
            ' overwrite the user's unsent choice. Cancel, Undo and ConfigureDone(OK) clear
            ' m_IsEdited and let refreshes through again.
            If ((Me.Enabled = False) Or (m_IsEdited = True)) Then Exit Sub
            If Not GroupData Is Nothing Then
                Dim tData As Array
                ' Each group element is itself an array. The TUG-3 flag element must hold at least
                ' 3 entries for STM1 and 12 for STM4/STM16.
                tData = CType(GroupData.GetValue(TugTypeIndex), Array)
                Select Case m_UnitType
                    Case NmsUnitType.STM1
                        For i As Integer = 0 To 2
                            Tug3TypeIsTu3(i) = Convert.ToBoolean(tData.GetValue(i))
                        Next
                        ' STM1 has no bypass datapoint, so its single VC-4 is always treated as
                        ' available.
                        Vc4Bypassed(0) = False
                    Case NmsUnitType.STM4, NmsUnitType.STM16
                        For i As Integer = 0 To 11
                            'True, if this TUG-3 is filled with TU-3s
                            Tug3TypeIsTu3(i) = Convert.ToBoolean(tData.GetValue(i))
                        Next

                        tData = CType(GroupData.GetValue(Vc4BypassIndex), Array)
                        For i As Integer = 0 To 3
                            'True, if this VC-4 is bypassed
                            Vc4Bypassed(i) = Convert.ToBoolean(tData.GetValue(i))
                        Next

                End Select


                'NMS Info
                tData = CType(GroupData.GetValue(dpindex), Array)
                ' Only element 0 of the NMS datapoint is used: the packed value that SyncData
                ' decodes.
                NmsTypeNow = CType(tData.GetValue(0), Integer)
                ' Current and baseline are set equal, so after a refresh nothing counts as
                ' changed.
                NmsTypeVal = NmsTypeNow

                ' Must run before the *Val copies below, because it fills the decoded *Now fields
                ' they copy.
                SyncData()

                NmsModeVal = NmsModeNow
                NmsVc4Val = NmsVc4Now
                NmsTug3Val = NmsTug3Now
                NmsTu12Val = NmsTu12Now
                NmsTuAssignedVal = NmsTuAssignedNow

                'Redraw
                Redraw()

            End If


        Catch ex As Exception
            RaiseEvent PassError(ex, "Stm4Nms.UpdateArrays")
        End Try


    End Sub
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try

            ' Restores all six *Now fields from the baselines without rerunning SyncData; after a
            ' refresh the baselines were decoded together from NmsTypeVal.
            If m_IsEdited Then
                'Undo changes of the array
                NmsTypeNow = NmsTypeVal
                NmsModeNow = NmsModeVal
                NmsVc4Now = NmsVc4Val
                NmsTug3Now = NmsTug3Val
                NmsTu12Now = NmsTu12Val
                NmsTuAssignedNow = NmsTuAssignedVal

                m_IsEdited = False

                Redraw()
            End If


        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Cancel")
        End Try


    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As _
     System.Array, ByRef ConfigIndices As System.Array) Implements _
     DatapointCustomControl.Configure
        ConfigValues = Nothing 'There are no config values, the control configures directly
        ConfigIndices = Nothing

        'Nothing to configure?
        If m_IsEdited = False Then Exit Sub

        Try

            Dim i As Integer
            ' Both counts are 0 or 1, because only the packed NMS value is ever sent; the decoded
            ' fields are derived from it.
            Dim numCfg As Int32 = GetConfigureCount()
            Dim numUndo As Int32 = GetUndoCount()

            ' ConfigIndices rows are (datapoint, array element) pairs, and ConfigValues holds the
            ' matching new values. Here there is at most one row, using dpindex and element 0.
            ConfigIndices = Array.CreateInstance(GetType(Int32), numCfg, 2)
            ConfigValues = Array.CreateInstance(GetType(Object), numCfg)
            Dim ConfigUndoIndices As Array = Array.CreateInstance(GetType(Int32), numUndo, 2)
            Dim ConfigUndoValues As Array = Array.CreateInstance(GetType(Object), numUndo)


            '#################################################
            'Store changes
            '#################################################
            i = 0
            If (NmsTypeNow <> NmsTypeVal) Then
                ConfigIndices.SetValue(dpindex, i, 0)
                ConfigIndices.SetValue(0, i, 1)
                ConfigValues.SetValue(NmsTypeNow, i)
                i += 1
            End If


            '#################################################
            'Store old values in undo-arrays
            '#################################################
            i = 0
            ' The undo row mirrors the change row but carries the baseline, so handing it back
            ' through Undo restores the value held before this edit.
            If (NmsTypeNow <> NmsTypeVal) Then
                ConfigUndoIndices.SetValue(dpindex, i, 0)
                ConfigUndoIndices.SetValue(0, i, 1)
                ConfigUndoValues.SetValue(NmsTypeVal, i)
                i += 1
            End If

            ' An entry is pushed on every Configure that gets this far, even an empty one.
            ' ConfigureDone(Undo) and Undo each remove the newest entry.
            UndoValuesCollection.Add(ConfigUndoValues)
            UndoIndicesCollection.Add(ConfigUndoIndices)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Configure")
        End Try

    End Sub
    ''' <summary>
    ''' Counts changed datapoints for ConfigureCount and Configure. Returns 0 when nothing is edited
    ''' or when an exception occurs.
    ''' </summary>
    Private Function GetConfigureCount() As Int32
        Try
            If m_IsEdited = False Then Return 0

            Dim val As Integer = 0

            If (NmsTypeNow <> NmsTypeVal) Then
                val += 1
            End If

            Return val
        Catch
        End Try
        Return 0


    End Function
    ''' <summary>
    ''' Same count as GetConfigureCount; it sizes the undo arrays that Configure pushes.
    ''' </summary>
    Private Function GetUndoCount() As Int32
        If m_IsEdited = False Then Return 0

        Dim val As Integer = 0

        If (NmsTypeNow <> NmsTypeVal) Then
            val += 1
        End If

        Return val
    End Function
    ''' <summary>
    ''' On OK the edit is taken as applied, but the baselines are not updated here; the next
    ''' RefreshFromArray, now allowed because m_IsEdited is False, brings them in line. On Undo the
    ''' entry just pushed by Configure is discarded and the edit stays pending.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited = False Then Exit Sub

            Select Case Result
                Case ConfigureResult.OK
                    m_IsEdited = False
                Case ConfigureResult.Undo
                    If UndoValuesCollection.Count > 0 Then
                        UndoValuesCollection.Remove(UndoValuesCollection.Count)
                    End If
                    If UndoIndicesCollection.Count > 0 Then
                        UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                    End If
            End Select


        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Hands the host the newest undo pair and removes it. Both arrays come back as Nothing when
    ''' the stack is empty. Clearing m_IsEdited lets the following refresh show the restored value.
    ''' </summary>
    Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing

            If UndoValuesCollection.Count > 0 Then
                Values = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection.Item(UndoIndicesCollection.Count), Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' Entry point for values pushed by the host. DatapointIndex is one-based, so DatapointIndex 8
    ''' matches dpindex 7. Unlike the menu handlers, any change here marks the control edited and
    ''' raises OnValueChange, even when the value returns to its baseline.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            If m_IsReadOnly Then Exit Sub

            Dim localIndex As Integer = DatapointIndex - 1
            Dim intValue As Integer
            If (localIndex = dpindex) Then 'Datapoint found here?
                'Cast value to correct format
                intValue = CType(Value, Integer)

                'Changed?
                If NmsTypeNow <> intValue Then
                    'Set value
                    NmsTypeNow = intValue
                    SyncData()

                    'Redraw
                    Redraw()

                    m_IsEdited = True
                    RaiseEvent OnValueChange() 'configure handle
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SetValue")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Clears both current and baseline values and blanks the display with a dash. Assigning
    ''' Nothing to the Integer fields stores 0, which is the SOH encoding.
    ''' </summary>
    Public Sub Reset()
        Try
            NmsTypeNow = Nothing
            NmsModeNow = ""
            NmsVc4Now = 0
            NmsTug3Now = 0
            NmsTu12Now = 0
            NmsTuAssignedNow = False

            NmsTypeVal = Nothing
            NmsModeVal = ""
            NmsVc4Val = 0
            NmsTug3Val = 0
            NmsTu12Val = 0
            NmsTuAssignedVal = False

            Me.nmsMode.BackColor = System.Drawing.SystemColors.Control
            Me.nmsMode.Text = "-"
            Me.TuAssigned.Visible = False

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Reset")
        End Try
    End Sub
    ''' <summary>
    ''' Clears only the baselines. Afterwards any non-zero NmsTypeNow compares as changed in
    ''' checkForConfig, and Redraw colours the current mode as changed because NmsModeVal is empty.
    ''' </summary>
    Public Sub ResetData()
        Try
            NmsTypeVal = Nothing
            NmsModeVal = ""
            NmsVc4Val = 0
            NmsTug3Val = 0
            NmsTu12Val = 0
            NmsTuAssignedVal = False

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ResetData")
        End Try
    End Sub

    ''' <summary>
    ''' Sets the text and background of nmsMode from the decoded *Now fields. The background is
    ''' Control when read-only, Wheat when any field relevant to the mode differs from its baseline,
    ''' and Window otherwise.
    ''' </summary>
    Private Sub Redraw(Optional ByVal init As Boolean = False)
        Try
            Dim txt As String = NmsModeNow
            Select Case NmsModeNow
                'NMS info is carried in the SOH
                Case "SOH"
                    Me.TuAssigned.Visible = False
                    If m_IsReadOnly Then
                        Me.nmsMode.BackColor = Color.FromKnownColor(KnownColor.Control)
                    ElseIf NmsModeNow <> NmsModeVal Then
                        Me.nmsMode.BackColor = Color.Wheat
                    Else
                        Me.nmsMode.BackColor = Color.FromKnownColor(KnownColor.Window)
                    End If

                    'NMS info is carried in VC-4
                Case "VC-4"
                    ' Numbers are zero-based internally, so NmsVc4Now 2 shows as VC-4 #3.
                    txt = "VC-4 #" + (NmsVc4Now + 1).ToString()
                    Me.TuAssigned.Visible = False

                    If m_IsReadOnly Then
                        Me.nmsMode.BackColor = Color.FromKnownColor(KnownColor.Control)
                    ElseIf (NmsModeNow <> NmsModeVal) Or (NmsVc4Now <> NmsVc4Val) Then
                        Me.nmsMode.BackColor = Color.Wheat
                    Else
                        Me.nmsMode.BackColor = Color.FromKnownColor(KnownColor.Window)
                    End If

                    'NMS info is carried in a TU
                Case "TU"
                    ' For example, NmsVc4Now 2, NmsTug3Now 2 and NmsTu12Now 1 give "TU-12 #
                    ' 3,3,2".
                    txt = "TU-12 # " + (NmsVc4Now + 1).ToString() + "," + (NmsTug3Now + 1).ToString()
                    txt = txt + "," + (NmsTu12Now + 1).ToString()
                    Me.TuAssigned.Visible = True

                    ' The handler is detached while Checked is set from data. Otherwise the
                    ' programmatic change would run TuAssigned_CheckedChanged and re-encode it as
                    ' a user edit.
                    RemoveHandler TuAssigned.CheckedChanged, AddressOf TuAssigned_CheckedChanged
                    Me.TuAssigned.Checked = NmsTuAssignedNow
                    AddHandler TuAssigned.CheckedChanged, AddressOf TuAssigned_CheckedChanged

                    If m_IsReadOnly Then
                        Me.nmsMode.BackColor = Color.FromKnownColor(KnownColor.Control)
                        Me.TuAssigned.CheckBoxColor = Color.FromKnownColor(KnownColor.Control)

                    Else
                        If (NmsModeNow <> NmsModeVal) Or (NmsVc4Now <> NmsVc4Val) Or (NmsTug3Now <> NmsTug3Val) Or _
                                (NmsTu12Now <> NmsTu12Val) Then
                            Me.nmsMode.BackColor = Color.Wheat
                        Else
                            Me.nmsMode.BackColor = Color.FromKnownColor(KnownColor.Window)

                        End If

                        ' The assigned flag is coloured on the checkbox separately. Toggling it
                        ' therefore leaves nmsMode in the Window colour while the checkbox turns
                        ' Wheat.
                        If (NmsTuAssignedNow <> NmsTuAssignedVal) Then
                            Me.TuAssigned.CheckBoxColor = Color.Wheat
                        Else
                            Me.TuAssigned.CheckBoxColor = Color.FromKnownColor(KnownColor.Window)
                        End If
                    End If

                    'unknown NMS mode
                Case Else
                    Me.TuAssigned.Visible = False
                    ' Covers mode "Unknown" as well as the empty mode left by Reset.
                    txt = "Unknown"
                    If m_IsReadOnly Then
                        Me.nmsMode.BackColor = Color.FromKnownColor(KnownColor.Control)
                    Else
                        Me.nmsMode.BackColor = Color.FromKnownColor(KnownColor.Window)
                    End If
            End Select
            Me.nmsMode.Text = txt
        Catch ex As Exception
            RaiseEvent PassError(ex, "Stm4Nms.redraw")
        End Try
    End Sub

    '####################################
    'SOH / VC-4 / TU Synchronisation
    '####################################
    ''' <summary>
    ''' Builds NmsModeNow / NmsVc4Now / NmsTug3Now / NmsTu12Now and NmsTuAssignedNow out of NmsTypeNow
    ''' </summary>
    Private Sub SyncData()
        Try
            '########################################
            'Translate Value to VC-4 / TU-12 / TU-3
            '########################################
            Select Case Me.m_UnitType
                Case NmsUnitType.STM4, NmsUnitType.STM16
                    ' In the STM4/STM16 layout, bits 12–13 give the mode (0 SOH, 1 VC-4, 2 TU),
                    ' bits 8–9 the VC-4 number, and bits 0–5 the combined index 3 × TU-12 + TUG-3.
                    ' Bit 6 set means unassigned.
                    Select Case (NmsTypeNow And &H3000) \ &H1000
                        'NMS information is carried in the SOH
                        Case 0
                            NmsModeNow = "SOH"
                            NmsVc4Now = -1
                            NmsTug3Now = -1
                            NmsTu12Now = -1
                            NmsTuAssignedNow = False

                            'NMS information is carried in a VC-4
                        Case 1
                            NmsModeNow = "VC-4"
                            NmsVc4Now = (NmsTypeNow And &H300) \ &H100
                            NmsTug3Now = -1
                            NmsTu12Now = -1
                            NmsTuAssignedNow = False

                            'NMS information is carried in a TU-12
                        Case 2
                            NmsModeNow = "TU"
                            NmsVc4Now = (NmsTypeNow And &H300) \ &H100
                            NmsTug3Now = (NmsTypeNow And &H3F) Mod 3
                            ' For example, &H2205 gives mode 2 and VC-4 &H200 \ &H100 = 2. Its low
                            ' bits are 5, so TUG-3 is 5 Mod 3 = 2 and TU-12 is 5 \ 3 = 1, and bit
                            ' 6 is clear, so the TU is assigned.
                            NmsTu12Now = (NmsTypeNow And &H3F) \ 3
                            NmsTuAssignedNow = ((NmsTypeNow And &H40) = 0)

                        ' Mode field value 3 has no meaning in this layout and is shown as
                        ' Unknown.
                        Case Else
                            NmsModeNow = "Unknown"
                            NmsVc4Now = -1
                            NmsTug3Now = -1
                            NmsTu12Now = -1
                            NmsTuAssignedNow = False
                    End Select
                Case NmsUnitType.STM1
                    'Nms bytes locations for STM1
                    Select Case (NmsTypeNow And &HC0) \ &H40

                        ' In the STM1 layout, bits 6–7 select the mode and bit 6 doubles as the
                        ' unassigned flag, which is why values 2 and 3 both mean TU. The two-bit
                        ' field only yields 0–3, so no Else branch is needed, and the VC-4 is
                        ' always 0.
                        Case 0
                            NmsModeNow = "SOH"
                            NmsVc4Now = -1
                            NmsTug3Now = -1
                            NmsTu12Now = -1
                            NmsTuAssignedNow = False

                        Case 1
                            NmsModeNow = "VC-4"
                            NmsVc4Now = 0
                            NmsTug3Now = -1
                            NmsTu12Now = -1
                            NmsTuAssignedNow = False

                        Case 2, 3
                            NmsModeNow = "TU"
                            NmsVc4Now = 0
                            NmsTug3Now = (NmsTypeNow And &H3F) Mod 3
                            ' For example, &HC5 gives mode 3, which is TU, with TUG-3 5 Mod 3 = 2
                            ' and TU-12 5 \ 3 = 1. It is unassigned because bit 6 is set.
                            NmsTu12Now = (NmsTypeNow And &H3F) \ 3
                            NmsTuAssignedNow = ((NmsTypeNow And &H40) = 0)
                    End Select

            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SyncData")
        End Try
    End Sub

    '#####################################
    'NMS Context Menu Handlers
    '#####################################
    Private Sub cmNms_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmNms.Popup
        'Disable VC-4 bypassed and TUG-3 containing TU-3s
        Try

            ' Records whether at least one TUG-3 of the current VC-4 can carry TU-12s. A VC-4
            ' entry in the TU list is enabled only if the VC-4 itself is usable and this is True.
            Dim assigned_exists As Boolean = False
            Select Case m_UnitType
                Case NmsUnitType.STM16
                    For i As Integer = 0 To 3
                        ' Item 1 of cmNms is used as the VC-4 list and item 2 as the TU list, with
                        ' one submenu per VC-4 holding three TUG-3 entries.
                        cmNms.MenuItems(1).MenuItems(i).Enabled = (Not Vc4Bypassed(i))
                        If cmNms.MenuItems(1).MenuItems(i).Enabled Then
                            assigned_exists = False
                            For j As Integer = 0 To 2
                                ' For STM16, TUG-3 j of VC-4 i is looked up at Tug3TypeIsTu3(i *
                                ' 3 + j).
                                cmNms.MenuItems(2).MenuItems(i).MenuItems(j).Enabled = (Not Tug3TypeIsTu3(i * 3 + j))
                                If cmNms.MenuItems(2).MenuItems(i).MenuItems(j).Enabled Then
                                    assigned_exists = True
                                End If
                            Next
                        End If
                        ' For a bypassed VC-4, assigned_exists may still hold the previous VC-4's
                        ' result, but AndAlso with the disabled VC-4 entry makes it irrelevant.
                        cmNms.MenuItems(2).MenuItems(i).Enabled = cmNms.MenuItems(1).MenuItems(i).Enabled AndAlso assigned_exists
                    Next
                Case NmsUnitType.STM4
                    For i As Integer = 0 To 3
                        cmNms.MenuItems(1).MenuItems(i).Enabled = (Not Vc4Bypassed(i))
                        If cmNms.MenuItems(1).MenuItems(i).Enabled Then
                            assigned_exists = False
                            'With STM4/1 (bysamted) the mapping of TUG3/VC4 to table array is different
                            For j As Integer = 0 To 2
                                ' The flag index differs from STM16. For VC-4 #2 (i = 1) and TUG-3
                                ' #3 (j = 2), STM4 reads flag 1 + 2 × 4 = 9, whereas STM16 reads 1
                                ' × 3 + 2 = 5.
                                cmNms.MenuItems(2).MenuItems(i).MenuItems(j).Enabled = (Not Tug3TypeIsTu3(i + j * 4))
                                If cmNms.MenuItems(2).MenuItems(i).MenuItems(j).Enabled Then
                                    assigned_exists = True
                                End If
                            Next
                        End If
                        cmNms.MenuItems(2).MenuItems(i).Enabled = cmNms.MenuItems(1).MenuItems(i).Enabled AndAlso assigned_exists
                    Next
                Case NmsUnitType.STM1
                    ' STM1 offers only TUG-3 #1 of its single VC-4; the other two TUG-3 entries
                    ' are always disabled.
                    cmNms.MenuItems(1).MenuItems(0).Enabled = (Not Vc4Bypassed(0))
                    If cmNms.MenuItems(1).MenuItems(0).Enabled Then
                        assigned_exists = False
                        For i As Integer = 0 To 2
                            If (i = 0) Then
                                cmNms.MenuItems(2).MenuItems(0).MenuItems(i).Enabled = Not Tug3TypeIsTu3(i)
                                If cmNms.MenuItems(2).MenuItems(0).MenuItems(i).Enabled Then
                                    assigned_exists = True
                                End If
                            Else
                                cmNms.MenuItems(2).MenuItems(0).MenuItems(i).Enabled = False
                            End If
                        Next
                    End If
                    cmNms.MenuItems(2).MenuItems(0).Enabled = cmNms.MenuItems(1).MenuItems(0).Enabled AndAlso assigned_exists
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".cmNms_Popup")
        End Try
    End Sub
    Private Sub SohMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SohMode.Click
        Try
            'Set val to SOH
            NmsTypeNow = 0
            Me.SyncData()
            Me.Redraw()

            'configure?
            m_IsEdited = checkForConfig()

            ' checkForConfig recomputes the edited flag, so choosing the baseline mode again
            ' clears a pending edit without raising OnValueChange.
            If m_IsEdited Then RaiseEvent OnValueChange() 'configure handle
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".SOHMode_Click")
        End Try
    End Sub
    Private Sub Vc4Mode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vc4Vc41.Click, _
        Vc4Vc42.Click, Vc4Vc43.Click, Vc4Vc44.Click
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            ' The VC-4 number is the item's position in its menu. For example, index 3 gives
            ' &H1000 + &H300 = &H1300, shown as VC-4 #4.
            Dim Vc4Nr As Integer = mi.Index
            Dim BitMask As Integer
            Select Case m_UnitType
                Case NmsUnitType.STM4, NmsUnitType.STM16
                    BitMask = &H1000
                    NmsTypeNow = BitMask + &H100 * Vc4Nr
                Case NmsUnitType.STM1
                    BitMask = &H40
                    ' STM1 encodes VC-4 mode as &H40 alone, and SyncData fixes its VC-4 at 0
                    ' whichever item was chosen.
                    NmsTypeNow = BitMask
            End Select

            'Sync other data
            Me.SyncData()

            'Redraw
            Me.Redraw()

            'configure?
            m_IsEdited = checkForConfig()

            If m_IsEdited Then RaiseEvent OnValueChange() 'configure handle
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".VC4Mode_Click")
        End Try
    End Sub
    Private Sub Tu12Mode_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' The locals reuse the menu field names but hold the clicked TU-12 item and its TUG-3
            ' and VC-4 parents. Each number is the item's index within its parent.
            Dim TuVc41 As MenuItem = CType(sender, MenuItem)
            Dim Tu12Nr As Integer = TuVc41.Index
            Dim TuVc41Tug31 As MenuItem = CType(TuVc41.Parent, MenuItem)
            Dim Tug3Nr As Integer = TuVc41Tug31.Index
            Dim Vc4Tu12 As MenuItem = CType(TuVc41Tug31.Parent, MenuItem)
            Dim Vc4Nr As Integer = Vc4Tu12.Index
            Dim BitMask As Integer = 0
            Select Case m_UnitType
                Case NmsUnitType.STM4, NmsUnitType.STM16
                    BitMask = &H2000
                    ' For example, VC-4 #3, TUG-3 #3 and TU-12 #2 give &H2000 + &H200 + 3 × 1 + 2
                    ' = &H2205. The largest combined index, 3 × 20 + 2 = 62, still stays below bit
                    ' 6. The value is rebuilt from scratch, so the TU always starts as assigned.
                    NmsTypeNow = BitMask + &H100 * Vc4Nr + 3 * Tu12Nr + Tug3Nr
                Case NmsUnitType.STM1
                    ' STM1 keeps bit 6 from the current value, so the assigned choice survives a
                    ' change of TU; with &H80 the mode field becomes 2 or 3, both decoded as TU.
                    ' Coming from VC-4 mode (&H40), the new TU therefore starts unassigned.
                    BitMask = &H80 + (NmsTypeNow And &H40)
                    NmsTypeNow = BitMask + 3 * Tu12Nr + Tug3Nr
            End Select

            'Sync other data
            Me.SyncData()

            'Redraw
            Me.Redraw()

            'configure?
            m_IsEdited = checkForConfig()

            If m_IsEdited Then RaiseEvent OnValueChange() 'configure handle
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".TU12Mode_Click")
        End Try
    End Sub

    Private Sub TuAssigned_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' A read-only control undoes the user's click by flipping Checked back with the
            ' handler detached, so the revert does not re-enter this method.
            If m_IsReadOnly Then
                'Reset
                RemoveHandler TuAssigned.CheckedChanged, AddressOf TuAssigned_CheckedChanged
                Me.TuAssigned.Checked = Not Me.TuAssigned.Checked
                AddHandler TuAssigned.CheckedChanged, AddressOf TuAssigned_CheckedChanged
                Exit Sub
            End If

            'Switching off TU-12 assigned bit? (reversed bit flag)
            Select Case m_UnitType
                Case NmsUnitType.STM4, NmsUnitType.STM16
                    ' The flag is inverted: checked (assigned) clears bit 6 and unchecked sets it.
                    ' &HFFBF also keeps only the low 16 bits, and &HBF only the low 8 bits, which
                    ' keeps mode bit 7 for STM1.
                    If Me.TuAssigned.Checked Then
                        NmsTypeNow = NmsTypeNow And &HFFBF
                    Else
                        NmsTypeNow = NmsTypeNow Or &H40
                    End If
                Case NmsUnitType.STM1
                    If Me.TuAssigned.Checked Then
                        NmsTypeNow = NmsTypeNow And &HBF
                    Else
                        NmsTypeNow = NmsTypeNow Or &H40
                    End If
            End Select
            'Redraw
            Me.SyncData()
            Me.Redraw()

            'configure?
            m_IsEdited = checkForConfig()

            If m_IsEdited Then RaiseEvent OnValueChange() 'configure handle
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".TU12Mode_Click")
        End Try
    End Sub
    '########################################
    'bool Configure check
    '########################################
    Private Function checkForConfig() As Boolean

        ' Only the packed value is compared, since the decoded fields follow from it through
        ' SyncData.
        If NmsTypeNow <> NmsTypeVal Then
            Return True
        Else
            Return False
        End If


    End Function
    '#########################################
    'Help mouse enter handles
    '#########################################
    Private Sub lblNmsMode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNmsMode.MouseEnter
        Try
            Dim helpstring As String = ""

            ' The text is static. On failure an empty help string is still raised so that stale
            ' text is cleared.
            helpstring = "NMS information may be carried in the System Overhead (SOH), the first stuff column of the specified VC-4 or the data or stuff bytes of a specified TU."
            RaiseEvent OnHelpDescriptionChange(helpstring)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".lblNmsMode_MouseEnter")
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub
    Private Sub lblTuAssigned_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim helpstring As String = ""

            helpstring = "NMS information may be carried in the stuff bytes of a TU, or in the data bytes of an UNASSIGNED TU. The stuff bytes of an assigned TU are only available for use if the TU does NOT contain a TU-12 (TU-11 only)."
            RaiseEvent OnHelpDescriptionChange(helpstring)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".lblTuAssigned_MouseEnter")
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub
    Private Sub nmsMode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles nmsMode.MouseEnter
        Try
            Dim txt As String = ""
            ' Describes the current, possibly unsent, choice with one-based numbers. For Unknown
            ' or empty modes the text stays empty, which clears the help display.
            Select Case NmsModeNow
                'NMS info is carried in the SOH
                Case "SOH"
                    txt = "NMS information is being transported in the System Overhead bytes (SOH)."

                    'NMS info is carried in VC-4
                Case "VC-4"
                    txt = "NMS information is being transported in the first stuff column of VC-4#" + (NmsVc4Now + 1).ToString()


                    'NMS info is carried in a TU
                Case "TU"
                    txt = "NMS information is being transported in VC-4#" + (NmsVc4Now + 1).ToString + ", TUG-3#" + (NmsTug3Now + 1).ToString
                    txt = txt + ", TU-12#" + (NmsTu12Now + 1).ToString()
            End Select
            RaiseEvent OnHelpDescriptionChange(txt)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".nmsMode_MouseEnter")
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub
    Private Sub TuAssigned_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TuAssigned.MouseEnter
        Try
            Dim txt As String = ""
            ' The text follows the checkbox state as displayed at the moment of hovering.
            If TuAssigned.Checked Then
                txt = "NMS data is transported in the stuff bytes of an ASSIGNED (data-carrying) TU. This mode CANNOT be used for an assigned TU containing a TU-12 (TU-11 only)."
            Else
                txt = "NMS data is transported in the data bytes of an UNASSIGNED TU (TU-11 or TU-12)."
            End If
            RaiseEvent OnHelpDescriptionChange(txt)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".TuAssigned_MouseEnter")
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub
    '##########################################
    'Help mouse leave handles
    '##########################################
    Private Sub Nms_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNmsMode.MouseLeave, _
        TuAssigned.MouseLeave, nmsMode.MouseLeave
        Try
            ' One handler clears the help text for all three elements when the pointer leaves.
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Nms_MouseLeave")
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

End Class
