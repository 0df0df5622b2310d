' Binds a TSI mapping control to a unit's datapoints and turns local edits into indexed write
' commands, each with a matching undo command. Init looks up datapoint indices by name.
' RefreshFromArray copies group data into paired Val (last read) and Now (working) arrays and
' redraws; Cancel copies Val back over Now. Configure sizes its arrays by calling
' GetConfigureCount and GetUndoCount, which also compute the bulk codes and preserve flags its
' loops read. Each Configure pushes one undo pair. ConfigureDone either ends editing or drops that
' pair on failure, and Undo pops the newest pair.
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data

Imports VALREVEX.VALREVEX.VtDtr
Imports VALREVEX.DispTypes
Imports VALREVEX.Service.Modes

Partial Public Class valrevexTsiStm4
    Inherits UserControl
    Implements DatapointCustomControl

    'ConfigTabs passed to clients. Enables control on config change event
    'to determine which dp initialization/refresh to execute based on current tab (config page)
    'selection.    09/13/09

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    ''' <summary>
    ''' Raised from the catch blocks of DpAndArrayIndices, Init, RefreshFromArray, Cancel and
    ''' Configure with the exception and a location text. GetConfigureCount and GetUndoCount instead
    ''' swallow errors and return 0, and ConfigureDone and Undo have no handler.
    ''' </summary>
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ''' <summary>
    ''' Init looks this name up in two ways: its own index becomes dpPortIndices(0), the first VT
    ''' row, and its InitDpName gives initdpindex, the datapoint that receives disable and bulk
    ''' entries.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            Return dpname
        End Get
        Set(ByVal Value As String)
            dpname = Value
        End Set
    End Property

    ''' <summary>
    ''' Init subtracts one before every lookup, so a value of 1 reads group 0. The GroupIndex
    ''' interface property returns the value unchanged.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The subscription group index for this datapoint"), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    ''' <summary>
    ''' When this is Backup_Config, Configure and its undo section OR 128 into the init-datapoint
    ''' values, so element 0 gets 128 instead of 0 and a table disable gets 129 instead of 1.
    ''' </summary>
    <System.ComponentModel.Description("Identifies the location of the configuration image - Main or Backup"), System.ComponentModel.Category("_VistaNET"), System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexConfigTab() As valrevexVtPort.ConfigTabs
        Get
            Return m_ConfigImage
        End Get
        Set(ByVal Value As valrevexVtPort.ConfigTabs)
            m_ConfigImage = Value
        End Set
    End Property

    ''' <summary>
    ''' Both array getters hand back Nothing; values leave this control through Configure and Undo
    ''' instead.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.Stm4Tsi
        End Get
    End Property
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property
    ''' <summary>
    ''' True while local edits are pending. RefreshFromArray ignores incoming data while it is set.
    ''' Cancel, a successful ConfigureDone and Undo clear it.
    ''' </summary>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property
    ''' <summary>
    ''' BothSides is ignored. The result is the number of config entries Configure would write, and
    ''' computing it also sets bulk codes and preserve flags as a side effect.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function
    ''' <summary>
    ''' Reports the entry count of the most recent undo pair. The undo store is a one-based Visual
    ''' Basic Collection, so item Count is the newest entry pushed by Configure.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                Return 0
            Else
                Dim Values As System.Array
                Values = UndoValuesCollection(UndoValuesCollection.Count)
                Return Values.Length
            End If
        End Get
    End Property
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.[ReadOnly]
        End Get
    End Property
    ''' <summary>
    ''' Builds the two-column list of (datapoint index + 1, element) rows the control covers, in
    ''' three blocks: 6 VT rows × 21 elements = 126 rows, then the slot elements of the five CBW
    ''' columns, then 5 CBW port rows. Indices carry a plus-one offset here, while Configure and
    ''' RefreshFromArray use them without it.
    ''' </summary>
    Private ReadOnly Property DpAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim ArrayIndices As System.Array = Nothing
            Try
                Dim Ndx, index, card, slot, NumElements As Integer

                ' 173 = 126 VT rows + 5 CBW rows + 42 slot rows. 12+12+6+6+6 = 42 matches the slot
                ' element counts RefreshFromArray reads. If GetRangeForCbw(card) + 1 summed over
                ' cards 0 to 4 exceeds 42, SetValue runs past the end; the catch then passes the
                ' error on and returns Nothing.
                NumElements = 173
                index = 0
                ArrayIndices = System.Array.CreateInstance(Type.GetType("System.Int32"), NumElements, 2)

                'Fill VT 
                For card = 0 To 5
                    For slot = 0 To 20
                        ' Column 0 holds the datapoint index plus one and column 1 the element;
                        ' for example, card 2 slot 5 gives (dpPortIndices(2) + 1, 5).
                        ArrayIndices.SetValue(dpPortIndices(card) + 1, index, 0)
                        ArrayIndices.SetValue(slot, index, 1)
                        index += 1
                    Next slot
                Next card

                'Fill VC12 slot mapping
                For card = 0 To 4
                    For Ndx = 0 To GetRangeForCbw(card)
                        ArrayIndices.SetValue(dpSlotIndices(card) + 1, index, 0)
                        ArrayIndices.SetValue(Ndx, index, 1)
                        index += 1
                    Next Ndx
                Next card

                'Fill CBW port connections
                For card = 0 To 4
                    ' Each CBW row addresses element card of the single CbwPortCfg datapoint
                    ' rather than a separate datapoint per card.
                    ArrayIndices.SetValue(CbwPortIndex + 1, index, 0)
                    ArrayIndices.SetValue(card, index, 1)
                    index += 1
                Next card

                Return ArrayIndices
            Catch InitEx As System.Exception
                RaiseEvent PassError(InitEx, Me.Name & ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Resolves every datapoint index by name against the unit passed as Obj, resets bulk state and
    ''' edit flags, then loads Data if given. An Obj that is not an IUnit throws in CType; the catch
    ''' disables the control and reports the error. Nothing exits without changes.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim Ndx, index As Integer
            Dim unit As IUnit
            Dim Dp As IDatapoint

            unit = CType(Obj, IUnit)
            If unit Is Nothing Then Exit Sub

            Dp = Nothing
            ' Lookups take a zero-based group, so grpindex 1 maps to 0.
            index = grpindex - 1
            Dp = unit.DatapointByName(index, Me.dpname)
            ' initdpindex changes only when the bound datapoint is found; otherwise it keeps its
            ' earlier value.
            If Not Dp Is Nothing Then
                initdpindex = unit.DatapointIndexByName(index, Dp.InitDpName)
            End If

            ' Row 0 of the VT arrays is the bound datapoint itself and rows 1 to 5 are PortA to
            ' PortE. RefreshFromArray, Configure and DpAndArrayIndices all rely on this row order.
            dpPortIndices(0) = unit.DatapointIndexByName(index, dpname)
            dpPortIndices(1) = unit.DatapointIndexByName(index, "PortA")
            dpPortIndices(2) = unit.DatapointIndexByName(index, "PortB")
            dpPortIndices(3) = unit.DatapointIndexByName(index, "PortC")
            dpPortIndices(4) = unit.DatapointIndexByName(index, "PortD")
            dpPortIndices(5) = unit.DatapointIndexByName(index, "PortE")
            CbwPortIndex = unit.DatapointIndexByName(index, "CbwPortCfg")
            dpSlotIndices(0) = unit.DatapointIndexByName(index, "CbwASlot")
            dpSlotIndices(1) = unit.DatapointIndexByName(index, "CbwBSlot")
            dpSlotIndices(2) = unit.DatapointIndexByName(index, "CbwCSlot")
            dpSlotIndices(3) = unit.DatapointIndexByName(index, "CbwDSlot")
            dpSlotIndices(4) = unit.DatapointIndexByName(index, "CbwESlot")
            TugTypeIndex = unit.DatapointIndexByName(index, "VcTugType")
            Vc4BypassIndex = unit.DatapointIndexByName(index, "VC4Bypass")

            ' A value of 255 in BulkVtConfig or BulkVtUndo means the card has no bulk code.
            ' GetConfigureCount and GetUndoCount replace it when a whole card qualifies.
            For Ndx = 0 To 5
                BulkVtConfig(Ndx) = 255 'disable Bulk VT config
                BulkVtUndo(Ndx) = 255
            Next Ndx
            DisableTable = False
            m_IsEdited = False
            ' Data is loaded only after the flags are reset, because RefreshFromArray does nothing
            ' while m_IsEdited is True.
            If Not Data Is Nothing Then RefreshFromArray(Data)

        Catch ex As System.Exception
            ' A failed init leaves the control disabled, which also makes RefreshFromArray skip
            ' all later data.
            Enabled = False
            RaiseEvent PassError(ex, Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' GroupData is indexed by datapoint index, and each item is that datapoint's element array.
    ''' Data is taken only while the control is enabled and unedited, so a refresh cannot overwrite
    ''' pending edits. Each value goes into both the Val copy, which Cancel restores and change
    ''' checks compare against, and the Now copy, which edits change.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            Dim ArrayData As System.Array
            If (Enabled = True) And (m_IsEdited = False) Then
                If GroupData IsNot Nothing Then
                    Dim PortA, PortB, PortC, PortD, PortE As System.Array
                    Dim SlotsA, SlotsB As System.Array
                    Dim SlotsC, SlotsD, SlotsE As System.Array

                    ' Element counts are fixed: 21 per VT row, 5 CBW ports, 12 slots each for A
                    ' and B, 6 each for C to E, 3 tug types and 4 bypass entries. If an element
                    ' array is shorter, GetValue throws: arrays copied so far keep the new values,
                    ' the rest keep old ones, Redraw is skipped and the error is passed on.
                    ArrayData = GroupData.GetValue(dpPortIndices(0))
                    PortA = GroupData.GetValue(dpPortIndices(1))
                    PortB = GroupData.GetValue(dpPortIndices(2))
                    PortC = GroupData.GetValue(dpPortIndices(3))
                    PortD = GroupData.GetValue(dpPortIndices(4))
                    PortE = GroupData.GetValue(dpPortIndices(5))
                    For Ndx As Integer = 0 To 20
                        VtVal(0, Ndx) = CInt(ArrayData.GetValue(Ndx))
                        VtVal(1, Ndx) = CInt(PortA.GetValue(Ndx))
                        VtVal(2, Ndx) = CInt(PortB.GetValue(Ndx))
                        VtVal(3, Ndx) = CInt(PortC.GetValue(Ndx))
                        VtVal(4, Ndx) = CInt(PortD.GetValue(Ndx))
                        VtVal(5, Ndx) = CInt(PortE.GetValue(Ndx))
                        VtNow(0, Ndx) = VtVal(0, Ndx)
                        VtNow(1, Ndx) = VtVal(1, Ndx)
                        VtNow(2, Ndx) = VtVal(2, Ndx)
                        VtNow(3, Ndx) = VtVal(3, Ndx)
                        VtNow(4, Ndx) = VtVal(4, Ndx)
                        VtNow(5, Ndx) = VtVal(5, Ndx)
                    Next Ndx

                    ArrayData = GroupData.GetValue(CbwPortIndex)
                    For Ndx As Integer = 0 To 4
                        CbwPortVal(Ndx) = CInt(ArrayData.GetValue(Ndx))
                        CbwPortNow(Ndx) = CbwPortVal(Ndx)
                    Next Ndx

                    SlotsA = GroupData.GetValue(dpSlotIndices(0))
                    SlotsB = GroupData.GetValue(dpSlotIndices(1))
                    SlotsC = GroupData.GetValue(dpSlotIndices(2))
                    SlotsD = GroupData.GetValue(dpSlotIndices(3))
                    SlotsE = GroupData.GetValue(dpSlotIndices(4))
                    For Ndx As Integer = 0 To 11
                        SlotsAVal(Ndx) = CInt(SlotsA.GetValue(Ndx))
                        SlotsBVal(Ndx) = CInt(SlotsB.GetValue(Ndx))
                        SlotsANow(Ndx) = SlotsAVal(Ndx)
                        SlotsBNow(Ndx) = SlotsBVal(Ndx)
                    Next Ndx
                    For Ndx As Integer = 0 To 5
                        SlotsCVal(Ndx) = CInt(SlotsC.GetValue(Ndx))
                        SlotsDVal(Ndx) = CInt(SlotsD.GetValue(Ndx))
                        SlotsEVal(Ndx) = CInt(SlotsE.GetValue(Ndx))
                        SlotsCNow(Ndx) = SlotsCVal(Ndx)
                        SlotsDNow(Ndx) = SlotsDVal(Ndx)
                        SlotsENow(Ndx) = SlotsEVal(Ndx)
                    Next Ndx

                    ArrayData = GroupData.GetValue(TugTypeIndex)
                    For Ndx As Integer = 0 To 2
                        TugTypeVal(Ndx) = CInt(ArrayData.GetValue(Ndx))
                        TugTypeNow(Ndx) = TugTypeVal(Ndx)
                    Next Ndx

                    ArrayData = GroupData.GetValue(Vc4BypassIndex)
                    For Ndx As Integer = 0 To 3
                        ' Bypass values are stored as strings, unlike the integer arrays above.
                        Vc4BypassVal(Ndx) = Convert.ToString(ArrayData.GetValue(Ndx))
                        Vc4BypassNow(Ndx) = Vc4BypassVal(Ndx)
                    Next Ndx

                    ' Redraw runs once, after every array is loaded.
                    Redraw()
                End If
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, "Stm4.Tsi.UpdateArrays")
        End Try
    End Sub

    ''' <summary>
    ''' Discards pending edits by copying each Val array back over its Now array, clearing
    ''' per-column edit marks, bulk codes and preserve flags, then redrawing. Without pending edits
    ''' it does nothing.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            Dim CardNdx, SlotNdx, PortNdx As Integer

            If m_IsEdited = True Then
                'restore local arrays and display
                For CardNdx = 0 To 5
                    For SlotNdx = 0 To 20
                        VtNow(CardNdx, SlotNdx) = VtVal(CardNdx, SlotNdx)
                    Next SlotNdx
                    VtPortsArray(CardNdx).CancelEdited()
                    BulkVtConfig(CardNdx) = 255
                    BulkVtUndo(CardNdx) = 255
                Next CardNdx
                For CardNdx = 0 To 4
                    For PortNdx = 0 To Me.GetRangeForCbw(CardNdx)
                        ' SlotRestore runs for each element of each CBW column, over the same
                        ' GetRangeForCbw range that Configure walks.
                        SlotRestore(CardNdx, PortNdx)
                    Next PortNdx
                    SlotPortsArray(CardNdx).CancelEdited()
                    CbwPortNow(CardNdx) = CbwPortVal(CardNdx)
                    PreserveTu21(CardNdx) = False
                    PreserveSlot1(CardNdx) = False
                Next CardNdx
                For CardNdx = 0 To Vc4BypassNow.Length - 1
                    Vc4BypassNow(CardNdx) = Vc4BypassVal(CardNdx)
                Next CardNdx

                m_IsEdited = False
                DisableTable = False
                Redraw()
            End If

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".Cancel")
        End Try
    End Sub

    ''' <summary>
    ''' Produces the write list for pending edits and, in the same pass, an undo list that restores
    ''' the previous values, then stores the undo pair for Undo. ConfigIndices rows are (datapoint
    ''' index, element) without the plus-one offset of DpAndArrayIndices, and ConfigValues holds the
    ''' value for each row. BothSides is not used.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, _
                            ByRef ConfigValues As System.Array, _
                            ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure

        ' Both outputs stay Nothing when nothing is edited or when an error occurs before the
        ' arrays are created.
        ConfigValues = Nothing
        ConfigIndices = Nothing

        If (m_IsEdited = False) Then Exit Sub

        Try
            Dim ConfigIndex As Integer
            Dim CbwCol As Integer
            Dim SlotIndex As Integer
            'create indices and values arrays for one undo item
            Dim UndoElements As Integer
            Dim UndoIndices, UndoValues As System.Array
            Dim PortCtl, PortIndex As Short

            Dim NumElements As Integer

            'set counters
            NumElements = GetConfigureCount()
            ' The order matters: GetConfigureCount sets BulkVtConfig, PreserveTu21 and
            ' PreserveSlot1, which persist. GetUndoCount then resets and recomputes BulkVtUndo.
            ' The loops below read all of these values.
            UndoElements = GetUndoCount()
            'dimension the indices array
            ConfigIndices = System.Array.CreateInstance(Type.GetType("System.Int32"), NumElements, 2)
            ConfigValues = System.Array.CreateInstance(Type.GetType("System.Object"), NumElements)
            UndoIndices = System.Array.CreateInstance(Type.GetType("System.Int32"), UndoElements, 2)
            UndoValues = System.Array.CreateInstance(Type.GetType("System.Object"), UndoElements)

            ConfigIndex = 0

            'Fill CBW port connections
            'set config to enabled
            For CbwCol = 0 To 4

                ' CBW entries come first, one per changed port, each followed by the edited slot
                ' elements of that column.
                If CbwPortNow(CbwCol) <> CbwPortVal(CbwCol) Then
                    ConfigIndices.SetValue(Me.CbwPortIndex, ConfigIndex, 0)
                    ConfigIndices.SetValue(CbwCol, ConfigIndex, 1)
                    ConfigValues.SetValue(CbwPortNow(CbwCol), ConfigIndex)
                    ConfigIndex += 1
                End If

                'Fill VC12 slot mapping
                For SlotIndex = 0 To GetRangeForCbw(CbwCol)
                    If SlotEdited(CbwCol, SlotIndex) = True Then
                        ' Slot 0 of a column is left out when PreserveTu21 is set for it.
                        ' GetConfigureCount sets that flag when the masked CBW port value moves
                        ' between 0 and 8; for example, 16 to 24 sets it, since 16 And 137 = 0 and
                        ' 24 And 137 = 8.
                        If ((SlotIndex > 0) Or ((SlotIndex = 0) And (PreserveTu21(CbwCol) = False))) Then
                            ConfigIndices.SetValue(Me.dpSlotIndices(CbwCol), ConfigIndex, 0)
                            ConfigIndices.SetValue(SlotIndex, ConfigIndex, 1)
                            ConfigValues.SetValue(SlotValue(CbwCol, SlotIndex), ConfigIndex)
                            ConfigIndex += 1
                        End If
                    End If
                Next SlotIndex
            Next CbwCol

            'Check for single card signal disabling Vt mapping
            If DisableTable = True Then
                ' With DisableTable set, the whole VT section is replaced by one entry on element
                ' 0 of the init datapoint, with value 1, or 129 on the backup tab.
                ConfigIndices.SetValue(Me.initdpindex, ConfigIndex, 0)
                ConfigIndices.SetValue(0, ConfigIndex, 1)
                If m_ConfigImage = valrevexVtPort.ConfigTabs.Backup_Config Then
                    ConfigValues.SetValue((128 Or 1), ConfigIndex)
                Else
                    ConfigValues.SetValue(1, ConfigIndex)
                End If
                ConfigIndex += 1
            Else
                For PortCtl = 0 To 5
                    'check for bulk VT config in effect for selected card
                    If BulkVtConfig(PortCtl) <> 255 Then
                        'fill Vt bulk config value
                        'check first slot for disable, if in effect skip to next card
                        If (PortCtl = 0) OrElse (PreserveSlot1(PortCtl - 1) = False) Then
                            ' A card with a bulk code gets two entries in place of its per-element
                            ' entries: element 0 of the init datapoint set to 0 (128 on the backup
                            ' tab), then element 1 set to the bulk code. For cards 1 to 5 the pair
                            ' is left out when PreserveSlot1 at the preceding index is set.
                            ConfigIndices.SetValue(Me.initdpindex, ConfigIndex, 0)
                            ConfigIndices.SetValue(0, ConfigIndex, 1)
                            If m_ConfigImage = valrevexVtPort.ConfigTabs.Backup_Config Then
                                ConfigValues.SetValue(128 Or 0, ConfigIndex)
                            Else
                                ConfigValues.SetValue(0, ConfigIndex)
                            End If
                            ConfigIndex += 1
                            'enable first slot
                            ConfigIndices.SetValue(Me.initdpindex, ConfigIndex, 0)
                            ConfigIndices.SetValue(1, ConfigIndex, 1)
                            ConfigValues.SetValue(BulkVtConfig(PortCtl), ConfigIndex)
                            ConfigIndex += 1
                        End If
                    Else
                        'check each slot on selected card
                        For PortIndex = 0 To 20
                            ' Without a bulk code, only elements whose TuEdited mark is set are
                            ' written, each with its Now value.
                            If TuEdited(PortCtl, PortIndex) Then

                                ConfigIndices.SetValue(Me.dpPortIndices(PortCtl), ConfigIndex, 0)
                                ConfigIndices.SetValue(PortIndex, ConfigIndex, 1)
                                ConfigValues.SetValue(VtNow(PortCtl, PortIndex), ConfigIndex)
                                ConfigIndex += 1
                            End If
                        Next PortIndex
                    End If

                Next PortCtl
            End If

            'UNDO SECTION

            ConfigIndex = 0

            'Fill CBW port connections
            'set config to enabled
            For CbwCol = 0 To 4

                ' The undo list follows the same order as the config list but carries previous
                ' values; for CBW ports that is CbwPortVal instead of CbwPortNow.
                If CbwPortNow(CbwCol) <> CbwPortVal(CbwCol) Then
                    UndoIndices.SetValue(Me.CbwPortIndex, ConfigIndex, 0)
                    UndoIndices.SetValue(CbwCol, ConfigIndex, 1)
                    UndoValues.SetValue(CbwPortVal(CbwCol), ConfigIndex)
                    ConfigIndex += 1
                End If

                'Fill VC12 slot mapping
                For SlotIndex = 0 To GetRangeForCbw(CbwCol)
                    If Me.SlotEdited(CbwCol, SlotIndex) = True Then
                        If ((SlotIndex > 0) Or ((SlotIndex = 0) And (PreserveTu21(CbwCol) = False))) Then
                            UndoIndices.SetValue(Me.dpSlotIndices(CbwCol), ConfigIndex, 0)
                            UndoIndices.SetValue(SlotIndex, ConfigIndex, 1)
                            ' The previous slot value is ORed with &H8080; for example, a previous
                            ' value of 5 is stored as &H8085.
                            UndoValues.SetValue(SlotPrevValue(CbwCol, SlotIndex) Or &H8080, ConfigIndex)
                            ConfigIndex += 1
                        End If
                    End If
                Next SlotIndex
            Next CbwCol


            'Fill VT 
            For PortCtl = 0 To 5

                'check for bulk VT undo
                If BulkVtUndo(PortCtl) <> 255 Then
                    'enable slot 0
                    UndoIndices.SetValue(Me.initdpindex, ConfigIndex, 0)
                    UndoIndices.SetValue(0, ConfigIndex, 1)
                    If m_ConfigImage = valrevexVtPort.ConfigTabs.Backup_Config Then
                        UndoValues.SetValue(128 Or 0, ConfigIndex)
                    Else
                        UndoValues.SetValue(0, ConfigIndex)
                    End If
                    ConfigIndex += 1
                    'fill Vt undo bulk config value
                    UndoIndices.SetValue(Me.initdpindex, ConfigIndex, 0)
                    UndoIndices.SetValue(1, ConfigIndex, 1)
                    ' The bulk undo code is the BulkVtUndo value GetUndoCount derived from the
                    ' previous assignment, written as the same element 0 then element 1 pair as
                    ' the config side.
                    UndoValues.SetValue(BulkVtUndo(PortCtl), ConfigIndex)
                    ConfigIndex += 1
                Else
                    'check each slot on selected card
                    For PortIndex = 0 To 20

                        If (TuEdited(PortCtl, PortIndex) = True) Then
                            UndoIndices.SetValue(Me.dpPortIndices(PortCtl), ConfigIndex, 0)
                            UndoIndices.SetValue(PortIndex, ConfigIndex, 1)
                            ' Per-element undo writes VtVal, the value last read from the unit,
                            ' ORed with &H8080 like the slot undo values.
                            UndoValues.SetValue(VtVal(PortCtl, PortIndex) Or &H8080, ConfigIndex)
                            ConfigIndex += 1
                        End If
                    Next PortIndex
                End If
            Next PortCtl

            'add to collection
            UndoValuesCollection.Add(UndoValues)
            ' The values and indices collections are pushed together, so the same Count addresses
            ' one undo pair in UndoCount, ConfigureDone and Undo.
            UndoIndicesCollection.Add(UndoIndices)

        Catch ex As System.Exception
            ' On error the arrays already created are still returned through the ByRef parameters,
            ' partly filled, and no undo pair is pushed.
            RaiseEvent PassError(ex, Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Counts the config entries Configure will write. As a side effect, it stores a code in
    ''' BulkVtConfig for each VT card that can be sent as one bulk pair, and sets PreserveTu21 and
    ''' PreserveSlot1 per CBW column. Returns 0 when unedited, 1 when DisableTable is set (before
    ''' the preserve flags are computed), and 0 on any exception.
    ''' </summary>
    Private Function GetConfigureCount() As Integer
        Try
            Dim tself, aself As Boolean
            Dim aTug3, tPort As Integer
            Dim CbwCol, ConfigCount As Integer
            Dim CardNdx, PortIndex, SlotIndex As Integer
            Dim TuCount, PortCount As Integer
            Dim HaveTus, HaveEmpty As Boolean
            Dim NumEmpty, ThisCol As Integer
            Dim ThisTug3, ThisPort As Integer

            If m_IsEdited = False Then Return 0
            If DisableTable = True Then Return 1

            ConfigCount = 0

            'Count the bulk VT config and Vt (slot) config commands to be generated
            For CardNdx = 0 To 5

                'If bulk VT edit for this card, ignore count for it's ports
                If BulkVtConfig(CardNdx) = 255 Then
                    ' Only cards without a bulk code are examined. Element 0 supplies the
                    ' reference: whether it is not hairpinned (tself), its hairpin port and its
                    ' tug3.
                    PortCount = 0
                    tself = Not Me.TuHairpinned(CardNdx, 0)
                    ThisPort = Me.TuHpPort(CardNdx, 0)
                    ThisTug3 = Me.TuTug3(CardNdx, 0)

                    HaveEmpty = False
                    HaveTus = False
                    TuCount = 0
                    NumEmpty = 0
                    For PortIndex = 0 To 20
                        If Me(CardNdx, PortIndex) = True Then
                            ' HaveEmpty and HaveTus are overwritten on every element, so after the
                            ' loop they describe element 20. The one exception is an edited
                            ' element whose port or tug3 differs from the reference, which clears
                            ' HaveTus.
                            HaveEmpty = False
                            HaveTus = True

                            aself = Not Me.TuHairpinned(CardNdx, PortIndex)
                            tPort = Me.TuHpPort(CardNdx, PortIndex)
                            If aself = True Then
                                aTug3 = Me.TuTug3(CardNdx, PortIndex)
                                ThisCol = Me.TuVC4Tu(CardNdx, PortIndex)
                            Else
                                ' A hairpinned element is compared against the reference tug3 and
                                ' contributes its TuHpTu value. A non-hairpinned one contributes
                                ' its TuVC4Tu value and its own tug3.
                                aTug3 = ThisTug3
                                ThisCol = Me.TuHpTu(CardNdx, PortIndex)
                            End If
                            ' Only elements matching element 0 in hairpin kind, port and tug3 add
                            ' to TuCount.
                            If (aself = tself) And tPort = ThisPort And aTug3 = ThisTug3 Then

                                TuCount += ThisCol
                            End If
                        Else
                            HaveEmpty = True
                            HaveTus = False
                            NumEmpty += 1
                        End If

                        If Me.TuEdited(CardNdx, PortIndex) = True Then
                            PortCount += 1
                            If tPort <> ThisPort Or aTug3 <> ThisTug3 Then

                                'has hairpin port change
                                HaveTus = False
                            End If
                        End If

                    Next PortIndex

                    'if port has been changed
                    ' -- empty port on empty card disables config
                    ' -- command string is to long after restore because
                    '    of ota sides and selected bits must be turned on.
                    '    - changed to add 2 commands instead of one, for undo since restore only restores the OTA or SEL bit, not both
                    If IsPortAnyTuEdited(CardNdx) = True Then
                        ' A qualifying card counts 2 instead of its per-element count. All 21
                        ' empty gives code 248 + card, for example 251 for card 3. A consistent
                        ' full card needs TuCount 210; for example, matching elements carrying
                        ' values 0 through 20 once each sum to 210.
                        If HaveEmpty = True And NumEmpty = 21 Then
                            PortCount = 2
                            BulkVtConfig(CardNdx) = 248 + CardNdx
                        ElseIf HaveTus = True And TuCount = 210 Then
                            PortCount = 2
                            If tself = True Then
                                ' Self code: ((tug3 * 4 + port) << 4) + card, since << binds
                                ' looser than +; tug3 1, port 2 and card 3 give (6 << 4) + 3 = 99.
                                ' Hairpin code: (port << 4) + 8 + card, so port 2 on card 3 gives
                                ' 43.
                                BulkVtConfig(CardNdx) = (ThisTug3 * 4 + ThisPort << 4) + CardNdx
                            Else
                                BulkVtConfig(CardNdx) = ((ThisPort << 4) + 8) + CardNdx
                            End If
                        End If

                    End If

                    ' A card that matches neither pattern contributes one entry per edited
                    ' element.
                    ConfigCount += PortCount

                Else
                    'count a command for both restore commands because removing bulk conect requires instert of both together
                    ConfigCount += 2
                End If
            Next CardNdx

            'Count CBW port changes
            For CbwCol = 0 To 4
                If Me.CbwPortNow(CbwCol) <> Me.CbwPortVal(CbwCol) Then
                    ConfigCount += 1
                End If
                ' X is the old and Y the new port value, and only the bits of 137 (&H89) take
                ' part. PreserveTu21 is set when the masked value moves between 0 and 8 in either
                ' direction, and PreserveSlot1 when it moves from 1 to 9. Old 1 and new 9 set
                ' PreserveSlot1; old 129 and new 137 set neither. Both flags are recomputed on
                ' every call, whether or not the port changed.
                Dim X As Integer = CbwPortVal(CbwCol)
                Dim Y As Integer = CbwPortNow(CbwCol)
                Dim Temp1 As Integer = X And 137
                Dim Temp2 As Integer = Y And 137
                Dim Temp3 As Integer = X And 137
                Dim Temp4 As Integer = Y And 137
                PreserveTu21(CbwCol) = ((Temp1 = 0) And (Temp2 = 8)) Or ((Temp3 = 8) And (Temp4 = 0))
                PreserveSlot1(CbwCol) = (Temp1 = 1) And (Temp2 = 9)
            Next CbwCol

            'Count the VC12 slot changes
            For CbwCol = 0 To 4
                For SlotIndex = 0 To Me.GetRangeForCbw(CbwCol)
                    If SlotEdited(CbwCol, SlotIndex) = True Then
                        ConfigCount += 1
                    End If
                Next SlotIndex
            Next CbwCol

            Return ConfigCount
        Catch Ex As System.Exception
        End Try
        ' Any exception skips the return inside the Try and lands here, so the count becomes 0.
        Return 0
    End Function

    ''' <summary>
    ''' Mirrors GetConfigureCount for the undo list but reads the previous state through the TuPrev
    ''' members. It recomputes BulkVtUndo for every card on each call and has no DisableTable or
    ''' preserve-flag handling. Returns 0 when unedited or on any exception.
    ''' </summary>
    Private Function GetUndoCount() As Integer
        Try
            Dim tself, aself As Boolean
            Dim aTug3, tPort As Integer
            Dim CardNdx, PortIndex, SlotIndex As Integer
            Dim CbwCol, ConfigCount As Integer
            Dim TuCount, PortCount As Integer
            Dim HaveTus, HaveEmpty As Boolean
            Dim NumEmpty, ThisCol As Integer
            Dim ThisTug3, ThisPort As Integer

            If m_IsEdited = False Then Return 0

            'Set bulk undo flag (Vt, VC12 CBW) to disabled
            For CardNdx = 0 To 5
                ' The reset runs first, so a card that no longer qualifies cannot keep a code from
                ' an earlier call.
                BulkVtUndo(CardNdx) = 255
            Next CardNdx

            ConfigCount = 0
            PortCount = 0
            'Count the bulk VT config and Vt (slot) config commands to be generated
            For CardNdx = 0 To 5
                ' Unlike the config count, every card is examined here, whether or not it has a
                ' bulk config code.
                tself = Not Me.TuPrevHairpinned(CardNdx, 0)
                ThisPort = Me.TuPrevHpPort(CardNdx, 0)
                ThisTug3 = Me.TuPrevTug3(CardNdx, 0)
                PortCount = 0

                HaveEmpty = False
                HaveTus = False
                TuCount = 0
                NumEmpty = 0
                For PortIndex = 0 To 20
                    If Me.TuPrevAssigned(CardNdx, PortIndex) = True Then
                        HaveEmpty = False
                        HaveTus = True

                        aself = Not (Me.TuPrevHairpinned(CardNdx, PortIndex))
                        tPort = Me.TuPrevHpPort(CardNdx, PortIndex)
                        If aself = True Then
                            aTug3 = Me.TuPrevTug3(CardNdx, PortIndex)
                            ThisCol = Me.TuPrevVC4Tu(CardNdx, PortIndex)
                        Else
                            aTug3 = ThisTug3
                            ThisCol = Me.TuPrevHpTu(CardNdx, PortIndex)
                        End If

                        If (aself = tself) And tPort = ThisPort And aTug3 = ThisTug3 Then
                            TuCount += ThisCol
                        End If
                    Else
                        HaveEmpty = True
                        HaveTus = False
                        NumEmpty += 1
                    End If

                    ' Edits are still judged by TuEdited, the current edit mark, while the pattern
                    ' comes from the previous assignment.
                    If TuEdited(CardNdx, PortIndex) = True Then
                        PortCount += 1
                        If tPort <> ThisPort Or aTug3 <> ThisTug3 Then

                            'has hairpin port change
                            HaveTus = False
                        End If
                    End If
                Next PortIndex

                'if port has been changed           
                If IsPortAnyTuEdited(CardNdx) = True Then
                    'has been edited, see if it's one complete port block
                    If HaveEmpty = True And NumEmpty = 21 Then
                        'empty the port so send one command
                        PortCount = 2
                        BulkVtUndo(CardNdx) = 248 + CardNdx
                    ElseIf HaveTus = True And TuCount = 210 Then
                        PortCount = 2
                        'has been assigned, send single command to place it
                        BulkVtUndo(CardNdx) = CardNdx
                        If tself = True Then
                            ' 16 * (tug3 * 4 + port) + card equals the shifted form in
                            ' GetConfigureCount. For example, tug3 1, port 2 on card 3 gives 99,
                            ' and hairpinned port 2 on card 3 gives 16 * 2 + 8 + 3 = 43.
                            BulkVtUndo(CardNdx) += 16 * (ThisTug3 * 4 + ThisPort)
                        Else
                            BulkVtUndo(CardNdx) += (16 * ThisPort + 8)
                        End If
                    End If
                End If

                ' Qualifying cards add 2; the others add one entry per edited element.
                ConfigCount += PortCount
            Next CardNdx

            'Count CBW port changes
            For CbwCol = 0 To 4
                If Me.CbwPortNow(CbwCol) <> Me.CbwPortVal(CbwCol) Then
                    ConfigCount += 1
                End If
            Next CbwCol

            'Count the VC12 slot changes
            For CbwCol = 0 To 4
                For SlotIndex = 0 To Me.GetRangeForCbw(CbwCol)
                    If SlotEdited(CbwCol, SlotIndex) = True Then
                        ConfigCount += 1
                    End If
                Next SlotIndex
            Next CbwCol

            Return ConfigCount
        Catch Ex As System.Exception
        End Try
        Return 0
    End Function

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        ' Results arriving while nothing is edited are ignored, and results other than Success and
        ' Failed change nothing.
        If m_IsEdited = True Then
            Select Case Result

                ' A configure that went through clears the bulk codes and the column edit marks
                ' and ends editing; a failed one drops its undo values.
                Case Is = ConfigureResult.Success
                    Dim PortCtl, PortIndex As Integer

                    'Reset Bulk VT config flags
                    For PortCtl = 0 To 5
                        BulkVtConfig(PortCtl) = 255
                        BulkVtUndo(PortCtl) = 255
                        VtPortsArray(PortCtl).CancelEdited()
                    Next PortCtl

                    'Reset array (VT, CBW) CheckEdited status 
                    For PortIndex = 0 To 4
                        SlotPortsArray(PortIndex).CancelEdited()
                    Next PortIndex
                    ' Val arrays are not updated here; they change on the next RefreshFromArray,
                    ' which clearing m_IsEdited now allows. The pushed undo pair stays for Undo.
                    DisableTable = False
                    m_IsEdited = False

                Case Is = ConfigureResult.Failed
                    ' On failure m_IsEdited stays True, so the edits remain pending and the next
                    ' Configure builds a fresh undo pair.
                    If UndoValuesCollection.Count > 0 Then
                        UndoValuesCollection.Remove(UndoValuesCollection.Count)
                    End If
                    If UndoIndicesCollection.Count > 0 Then
                        UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                    End If
            End Select

        End If
    End Sub


    ''' <summary>
    ''' Pops the newest undo pair and returns it for the caller to send; with an empty history both
    ''' outputs are Nothing and no state changes. Popping also clears the bulk codes, DisableTable
    ''' and m_IsEdited, so the next RefreshFromArray loads the unit's values. The Now arrays and
    ''' per-column edit marks are not reset here.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Dim PortCtl As Integer
        Values = Nothing
        ArrayIndices = Nothing

        If UndoValuesCollection.Count > 0 Then
            ' Collection items are one-based, so item Count is the newest pair. Values and indices
            ' are removed together to keep the two collections aligned.
            Values = UndoValuesCollection(UndoValuesCollection.Count)
            UndoValuesCollection.Remove(UndoValuesCollection.Count)

            ArrayIndices = UndoIndicesCollection(UndoIndicesCollection.Count)
            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)


            For PortCtl = 0 To 5
                BulkVtConfig(PortCtl) = 255
                BulkVtUndo(PortCtl) = 255
            Next PortCtl
            DisableTable = False
            m_IsEdited = False
        End If
    End Sub

End Class
