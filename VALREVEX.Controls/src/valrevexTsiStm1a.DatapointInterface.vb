' Holds the datapoint side of a user control that edits per-TU timeslot assignments for three TU
' rows, along with two CbwPort values, four SlotsA and four SlotsB values, and one VcTugType
' value. Init finds the datapoint indices by name on the unit. RefreshFromArray then loads each
' datapoint into two arrays: the ...Val arrays keep the loaded values and the ...Now arrays take
' the user's edits. Configure compares Now with Val to build the writes to send, and pushes the
' opposite writes onto the undo collections; Cancel copies Val back into Now. GetConfigureCount
' and GetUndoCount size Configure's arrays and set BulkConfig and BulkUndo, which Configure's fill
' loops read, so they must run first.
#Region " Option Statements "
Option Explicit On
#End Region

#Region " Imports "
Imports VALREVEX.VALREVEX.valrevexGlobals
Imports VALREVEX.VALREVEX.valrevexUnits
Imports VALREVEX.Service.Extensions
#End Region

Partial Public Class valrevexTsiStm1a
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl


#Region "-------- Methods --------"

#Region " DpAndArrayIndices "
    ''' <summary>
    ''' Lists every datapoint element the control uses as rows of (datapoint index + 1, element
    ''' index), in this order: three TU rows of 21, then SlotsA, SlotsB and CbwPort. The +1 is not
    ''' applied to the raw indices Configure writes into ConfigIndices. It depends on Init having
    ''' filled dpIndices and the index fields.
    ''' </summary>
    ReadOnly Property DatapointAndArrayIndices() As System.Array _
                                        Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' 3*21 + 4 + 4 + 2 = 73 rows. The loops below must fill exactly this many, or a write
            ' goes out of range and the catch returns Nothing.
            Const ArraySize As Int32 = 73

            Dim I As Int32
            Dim J As Int32
            Dim lRet As System.Array

            Dim OverallArrayIndex As Int32

            Try

                ' CreateArray for Datapoint and Array Indices
                lRet = System.Array.CreateInstance(Type.GetType("System.Int16"), ArraySize, 2)

                OverallArrayIndex = 0
                For I = 0 To 2
                    For J = 0 To 20
                        lRet(OverallArrayIndex, 0) = dpIndices(I) + 1
                        lRet(OverallArrayIndex, 1) = J
                        OverallArrayIndex = OverallArrayIndex + 1
                    Next J
                Next I

                ' SlotsA fills rows 63 to 66, SlotsB rows 67 to 70, and CbwPort rows 71 and 72.
                For I = 0 To 3
                    lRet(OverallArrayIndex, 0) = SlotsAIndex + 1
                    lRet(OverallArrayIndex, 1) = I
                    OverallArrayIndex = OverallArrayIndex + 1
                Next I

                For I = 0 To 3
                    lRet(OverallArrayIndex, 0) = SlotsBIndex + 1
                    lRet(OverallArrayIndex, 1) = I
                    OverallArrayIndex = OverallArrayIndex + 1
                Next I

                For I = 0 To 1
                    lRet(OverallArrayIndex, 0) = CbwPortIndex + 1
                    lRet(OverallArrayIndex, 1) = I
                    OverallArrayIndex = OverallArrayIndex + 1
                Next I

                DatapointAndArrayIndices = lRet
            Catch ex As Exception
                ' After the error event is raised, callers get Nothing instead of a partly filled
                ' array.
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property
#End Region

#Region " ValueTag "
    ''' <summary>
    ''' Returns 0 for any value; the argument is not read.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return CByte(0)
    End Function

#End Region

#Region " Access "
    ''' <summary>
    ''' Declares that the control writes several datapoint elements at once, which matches the
    ''' multi-entry arrays Configure returns.
    ''' </summary>
    ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.DatapointMultiWrite
        End Get
    End Property

#End Region

#Region " Init "
    ''' <summary>
    ''' Finds the datapoint indices by name and resets the edit state. RefreshFromArray, Configure
    ''' and DatapointAndArrayIndices all address elements through the indices set here.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim Unit As Global.VALREVEX.Service.Data.IUnit
        Dim dp As Global.VALREVEX.Service.Data.IDatapoint
        Dim GroupIndex As Int32

        Try
            ' A Nothing Obj returns at once and leaves all indices unchanged. An Obj that is not
            ' an IUnit throws into the catch, which disables the control.
            Unit = CType(Obj, Global.VALREVEX.Service.Data.IUnit)
            If Unit Is Nothing Then Exit Sub

            'Get Enable- and ConfigIndex
            dp = Nothing
            ' grpindex is treated as one-based; the unit lookups take the zero-based group.
            GroupIndex = grpindex - 1
            dp = Unit.DatapointByName(GroupIndex, dpname)

            ' The init datapoint is found through the InitDpName of the dpname datapoint;
            ' Configure writes disable and bulk values to its elements 0 and 1. Should
            ' DatapointByName return Nothing, reading InitDpName throws into the catch.
            initdpindex = CShort(Unit.DatapointIndexByName(GroupIndex, dp.InitDpName))

            'Get Datapoint Indices
            dpIndices(0) = CShort(Unit.DatapointIndexByName(GroupIndex, dpname))
            dpIndices(1) = CShort(Unit.DatapointIndexByName(GroupIndex, "PortA"))
            dpIndices(2) = CShort(Unit.DatapointIndexByName(GroupIndex, "PortB"))
            CbwPortIndex = CShort(Unit.DatapointIndexByName(GroupIndex, "CbwPort"))
            SlotsAIndex = CShort(Unit.DatapointIndexByName(GroupIndex, "SlotsA"))
            SlotsBIndex = CShort(Unit.DatapointIndexByName(GroupIndex, "SlotsB"))
            TugTypeIndex = CShort(Unit.DatapointIndexByName(GroupIndex, "VcTugType"))

            ' Reset disabled TUs
            Array.Clear(DisableTu, 0, DisableTu.Length)
            DisableTable = False

            ' m_IsEdited must be cleared before the refresh below, because RefreshFromArray
            ' returns early while it is True and would otherwise ignore the initial Data.
            m_IsEdited = False

            If Data IsNot Nothing Then
                RefreshFromArray(Data)
            End If

        Catch ex As Exception
            ' A disabled control makes RefreshFromArray return at once, so after a failed Init no
            ' refresh reads through unresolved indices.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
            Exit Sub
        End Try
    End Sub

#End Region

#Region " RefreshFromArray "
    ''' <summary>
    ''' Copies current values out of GroupData, indexed by the raw datapoint indices from Init, into
    ''' both the Val and Now arrays, then redraws. It is skipped while m_IsEdited is True so that
    ''' incoming values never overwrite pending edits; Cancel or Init clear that flag.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray

        Dim PortAPointsArray As System.Array
        Dim PortBPointsArray As System.Array
        Dim CbwPortPointsArray As System.Array
        Dim SlotsAArray As System.Array
        Dim SlotsBArray As System.Array
        Dim TugTypeArray As System.Array

        Dim Tu As Int32
        Dim Slot As Int32
        Dim Port As Int32

        Try

            If Enabled = False Then Exit Sub
            If m_IsEdited = True Then Exit Sub     ' Update at the same time would confuse the user
            If GroupData Is Nothing Then Exit Sub

            '  Values as CorrectArray for TimeSlots
            CbwPortPointsArray = CType(GroupData.GetValue(CInt(dpIndices(0))), System.Array)
            ' Each datapoint value is itself an array. CbwPortPointsArray holds the dpname
            ' datapoint (dpIndices(0)) and fills TU row 0; PortA fills row 1 and PortB fills row
            ' 2.
            PortAPointsArray = CType(GroupData.GetValue(CInt(dpIndices(1))), System.Array)
            PortBPointsArray = CType(GroupData.GetValue(CInt(dpIndices(2))), System.Array)

            ' Values as CorrectArray for TimeSlots
            For Tu = 0 To 20
                ' Each TU array needs at least 21 elements. A shorter one throws partway, leaves
                ' the earlier TuVal entries updated, and the catch raises PassError.
                TuVal(0, Tu) = CType(CbwPortPointsArray.GetValue(Tu), Int32)
                TuVal(1, Tu) = CType(PortAPointsArray.GetValue(Tu), Int32)
                TuVal(2, Tu) = CType(PortBPointsArray.GetValue(Tu), Int32)

                ' Now starts equal to Val, so the compare loops in GetConfigureCount and Configure
                ' see no change until the user edits something.
                TuNow(0, Tu) = TuVal(0, Tu)
                TuNow(1, Tu) = TuVal(1, Tu)
                TuNow(2, Tu) = TuVal(2, Tu)
            Next Tu

            ' Values as CorrectArray for Ports
            TugTypeArray = CType(GroupData.GetValue(CInt(CbwPortIndex)), System.Array)
            ' TugTypeArray is reused here to hold the two elements of the CbwPort datapoint.
            For Port = 0 To 1
                CbwPortVal(Port) = CType(TugTypeArray.GetValue(Port), Int32)
                CbwPortNow(Port) = CbwPortVal(Port)
            Next Port

            ' Values as CorrectArray for Slots
            SlotsAArray = CType(GroupData.GetValue(CInt(SlotsAIndex)), Array)
            SlotsBArray = CType(GroupData.GetValue(CInt(SlotsBIndex)), Array)
            For Slot = 0 To 3
                SlotsAVal(Slot) = CType(SlotsAArray.GetValue(Slot), Int32)
                SlotsANow(Slot) = CType(SlotsAVal.GetValue(Slot), Int32)
                SlotsBVal(Slot) = CType(SlotsBArray(Slot), Int32)
                SlotsBNow(Slot) = SlotsBVal(Slot)
            Next Slot

            ' Values as CorrectArray for TU index
            TugTypeArray = CType(GroupData.GetValue(CInt(TugTypeIndex)), System.Array)
            ' Only element 0 of VcTugType is read. It has no row in DatapointAndArrayIndices, and
            ' Configure never writes it.
            TugTypeVal = CType(TugTypeArray.GetValue(0), Int32)
            TugTypeNow = CType(TugTypeArray.GetValue(0), Int32)

            ' Redraw TimeslotTable and set up TimeslotAssistants
            bulkcolor = Drawing.Color.Gainsboro
            ' bulkcolor is set back to Gainsboro before every redraw from fresh data.
            Redraw()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
            Exit Sub
        End Try

    End Sub

#End Region

#Region " Cancel "
    ' User Hit Cancel
    Private Sub Cancel() Implements DatapointCustomControl.Cancel

        ' Discards edits by copying every Val array back into its Now array and clearing the
        ' disable flags; it does nothing when m_IsEdited is False. Clearing m_IsEdited lets the
        ' next RefreshFromArray through again.
        Dim i As Int32
        Dim j As Int32

        Try
            If m_IsEdited Then

                '   Reset Disable and Enable Panel
                Array.Clear(DisableTu, 0, DisableTu.Length)
                DisableTable = False

                ' Reset Timeslot Tu
                For i = 0 To 2
                    For j = 0 To 20
                        TuNow(i, j) = TuVal(i, j)
                    Next j
                Next i

                ' Reset Timeslot Slot
                For i = 0 To 3
                    SlotsANow(i) = SlotsAVal(i)
                    SlotsBNow(i) = SlotsBVal(i)
                Next i

                ' Reset Timeslot Port
                For j = 0 To 1
                    CbwPortNow(j) = CbwPortVal(j)
                Next j

                m_IsEdited = False

                ' New Draw Opeartion
                Redraw()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Cancel")
            Exit Sub
        End Try

    End Sub

#End Region

#Region " Configure "
    ' Configure
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) _
                                                     Implements DatapointCustomControl.Configure

        Dim IndexCount As Int16
        Dim i As Int32
        Dim InternalIndexArray As System.Array
        Dim UndoInternalValueArray As System.Array
        Dim UndoIndexCount As Int16
        Dim Slot As Int32
        Dim Tu As Int32
        Dim Port As Int32


        ' Both outputs stay Nothing when m_IsEdited is False. Configure neither updates the Val
        ' arrays nor clears m_IsEdited.
        ConfigValues = Nothing
        ConfigIndices = Nothing

        If m_IsEdited = False Then Exit Sub

        Try

            ' The counts must run first: the arrays are sized from them, and they set BulkConfig
            ' and BulkUndo, which the fill loops test. Each fill pass must emit exactly as many
            ' entries as its count, or a write goes out of range and the catch raises PassError.
            IndexCount = GetConfigureCount()
            UndoIndexCount = GetUndoCount()
            ' Column 0 holds the raw datapoint index (no +1 as in DatapointAndArrayIndices) and
            ' column 1 the element within it; ConfigValues(i) is the value for row i.
            ConfigIndices = System.Array.CreateInstance(Type.GetType("System.Int16"), IndexCount, 2)
            ConfigValues = System.Array.CreateInstance(Type.GetType("System.Object"), IndexCount)

            InternalIndexArray = System.Array.CreateInstance(Type.GetType("System.Int16"), UndoIndexCount, 2)
            UndoInternalValueArray = System.Array.CreateInstance(Type.GetType("System.Object"), UndoIndexCount)

            i = 0

            ' SlotA
            For Slot = 0 To 3
                ' Entries are emitted in this order: slot changes, then CbwPort, then either the
                ' disable entry or the per-port bulk or TU entries. The undo arrays use the same
                ' order.
                If (SlotsANow(Slot) <> SlotsAVal(Slot)) AndAlso (Slot > 0 Or Slot = 0) Then
                    ConfigIndices(i, 0) = SlotsAIndex
                    ConfigIndices(i, 1) = Slot
                    ConfigValues(i) = SlotsANow(Slot)

                    i += 1
                End If
            Next Slot

            ' SlotB
            For Slot = 0 To 3
                If (SlotsBNow(Slot) <> SlotsBVal(Slot)) AndAlso (Slot > 0 Or Slot = 0) Then
                    ConfigIndices(i, 0) = SlotsBIndex
                    ConfigIndices(i, 1) = Slot
                    ConfigValues(i) = SlotsBNow(Slot)

                    i += 1
                End If
            Next Slot

            ' CbwPort
            For Port = 0 To 1
                If (CbwPortNow(Port) <> CbwPortVal(Port)) Then
                    ConfigIndices(i, 0) = CbwPortIndex
                    ConfigIndices(i, 1) = Port
                    ConfigValues(i) = CbwPortNow(Port)

                    i += 1
                End If
            Next Port

            ' With DisableTable set, a single write to element 0 of the init datapoint replaces
            ' all TU writes: 129 on the TsiStm tab and 1 otherwise. GetConfigureCount counts one
            ' entry for this case.
            If (DisableTable = True) Then

                'Execute Init
                ConfigIndices(i, 0) = initdpindex
                ConfigIndices(i, 1) = 0
                If (m_ConfigImage = valrevexVtPort.ConfigTabs.TsiStm) Then
                    ConfigValues(i) = 129
                Else
                    ConfigValues(i) = 1
                End If
                i += 1

            Else

                ' A port whose BulkConfig is not 255 is sent as two init-datapoint writes instead
                ' of up to 21 TU writes: element 0 gets 128 on TsiStm (0 otherwise) and element 1
                ' gets the bulk code. GetConfigureCount counted 2 for such a port.
                For Port = 0 To 2
                    If BulkConfig(Port) <> 255 Then

                        ConfigIndices(i, 0) = initdpindex
                        ConfigIndices(i, 1) = 0
                        If (m_ConfigImage = valrevexVtPort.ConfigTabs.TsiStm) Then
                            ConfigValues(i) = 128
                        Else
                            ConfigValues(i) = 0
                        End If
                        i += 1

                        ConfigIndices(i, 0) = initdpindex
                        ConfigIndices(i, 1) = 1
                        ConfigValues(i) = BulkConfig(Port)

                        i += 1

                    Else

                        ' TimeslotTable
                        For Tu = 0 To 20
                            'Set Changed Timeslots

                            If (TuNow(Port, Tu) <> TuVal(Port, Tu)) Then
                                ' Otherwise each changed TU is written to its own row's datapoint.
                                ' If only TU 3 and TU 7 of row 1 differ, the rows (dpIndices(1),
                                ' 3) and (dpIndices(1), 7) are added.
                                ConfigIndices(i, 0) = dpIndices(Port)
                                ConfigIndices(i, 1) = Tu
                                ConfigValues(i) = TuNow(Port, Tu)
                                i += 1
                            End If

                        Next Tu

                    End If

                Next Port

            End If

            ' i restarts for the undo arrays. They use the same layout but carry the old Val
            ' values, so applying them restores the state before this configure.
            i = 0
            ' SlotA
            For Slot = 0 To 3
                If (SlotsANow(Slot) <> SlotsAVal(Slot)) AndAlso (Slot > 0 Or Slot = 0) Then
                    InternalIndexArray(i, 0) = SlotsAIndex
                    InternalIndexArray(i, 1) = Slot
                    UndoInternalValueArray(i) = SlotsAVal(Slot)

                    i += 1
                End If
            Next Slot

            ' SlotB
            For Slot = 0 To 3
                If (SlotsBNow(Slot) <> SlotsBVal(Slot)) AndAlso (Slot > 0 Or Slot = 0) Then
                    InternalIndexArray(i, 0) = SlotsBIndex
                    InternalIndexArray(i, 1) = Slot
                    UndoInternalValueArray(i) = SlotsBVal(Slot)

                    i += 1
                End If
            Next Slot

            ' CbwPort
            For Port = 0 To 1
                If (CbwPortNow(Port) <> CbwPortVal(Port)) Then
                    InternalIndexArray(i, 0) = CbwPortIndex
                    InternalIndexArray(i, 1) = Port
                    UndoInternalValueArray(i) = CbwPortVal(Port)

                    i += 1
                End If
            Next Port

            ' The undo part has no DisableTable branch; the TU part is always rebuilt from
            ' BulkUndo or per-TU Val values, as GetUndoCount counted it.
            For Port = 0 To 2
                If BulkUndo(Port) <> 255 Then

                    InternalIndexArray(i, 0) = initdpindex
                    InternalIndexArray(i, 1) = 0
                    If (m_ConfigImage = valrevexVtPort.ConfigTabs.TsiStm) Then
                        UndoInternalValueArray(i) = 128
                    Else
                        UndoInternalValueArray(i) = 0
                    End If
                    i += 1

                    InternalIndexArray(i, 0) = initdpindex
                    InternalIndexArray(i, 1) = 1
                    UndoInternalValueArray(i) = BulkUndo(Port)
                    i += 1

                Else

                    ' TimeslotTable
                    For Tu = 0 To 20
                        'Set Changed Timeslots

                        If (TuVal(Port, Tu) <> TuNow(Port, Tu)) Then
                            InternalIndexArray(i, 0) = dpIndices(Port)
                            InternalIndexArray(i, 1) = Tu
                            UndoInternalValueArray(i) = TuVal(Port, Tu)
                            i += 1
                        End If

                    Next Tu

                End If

            Next Port


            ' The two collections grow together, so entry n of UndoValuesCollection pairs with
            ' entry n of UndoIndicesCollection.
            UndoValuesCollection.Add(UndoInternalValueArray)
            UndoIndicesCollection.Add(InternalIndexArray)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
            Exit Sub
        End Try

    End Sub

#End Region

#Region " GetConfigureCount "

    ''' <summary>
    ''' Returns the number of entries Configure will write and sets BulkConfig as a side effect. The
    ''' result is 0 when nothing is edited or on any exception. When DisableTable is set it counts one
    ''' init entry plus the slot and port changes, and BulkConfig is then left as it was. The largest possible count, 3*21+2+4+4 = 73, fits in
    ''' Int16.
    ''' </summary>
    Private Function GetConfigureCount() As Int16
        ' For each TU row, decides whether the edited TUs can go out as one bulk code, counted as
        ' 2 entries, or must go out as one entry per changed TU.
        Dim EntryModified As Boolean
        Dim SawBits As Int32
        Dim ValuesValid As Boolean
        Dim BlockIsBulk As Int16
        Dim Tu As Int32
        Dim Port As Int32
        Dim Service As Int32
        Dim TuOffset As Int32
        Dim SawOffset As Int32
        Dim SlotAssig As Int32
        Dim UnusedTus As Int32
        Dim Slot As Int32

        Try

            If Not m_IsEdited Then
                Return CShort(0)
            ElseIf DisableTable Then
                ' The disable entry stands in for all TU entries, so only the port and slot loops
                ' below add to this 1.
                GetConfigureCount = 1
            Else

            ' 255 marks a row as not bulk; Configure takes the bulk path only where one of the
            ' tests below overwrote it.
            For Port = 0 To 2
                BulkConfig(Port) = &HFF
            Next Port

            GetConfigureCount = 0
            ' loop through port,tu changes

            For Port = 0 To 2

                'align uninitialized comparevalues
                SlotAssig = -1
                ' Both stay -1 when TU 0 is &HFF. Any used TU then sets ValuesValid to False,
                ' because a Service is never -1 and a Slot is never -1.
                SawOffset = -1

                ' get referencevalues in the first place
                If TuNow(Port, 0) <> &HFF Then

                    ' saw
                    If (CInt(TuNow(Port, 0)) And 128) <> 0 Then
                        ' When TU 0 has bit 7 set, the row is compared by its top three bits; &HA5
                        ' gives SawOffset &HA0.
                        SawOffset = CInt(TuNow(Port, 0)) And &HE0

                        ' vc or sdh
                    Else
                        ' Otherwise the low six bits split into a slot (mod 3) and an offset
                        ' (integer division by 3); 22 gives slot 1 and offset 7.
                        SlotAssig = (CInt(TuNow(Port, 0)) And 63) Mod 3
                    End If
                End If

                ' sum up configcount (0 = no changes , 1 = not bulk , 2 = bulk )

                BlockIsBulk = 0
                EntryModified = False
                ValuesValid = True
                TuOffset = 0
                UnusedTus = 0

                For Tu = 0 To 20
                    If TuNow(Port, Tu) <> &HFF Then

                        ' saw
                        If (CInt(TuNow(Port, Tu)) And 128) <> 0 Then
                            Service = CInt(TuNow(Port, Tu)) And &HE0
                            SawBits = CInt(TuNow(Port, Tu)) And &H1F

                            ' align comparevalues or fail block
                            If (SlotAssig = -1) And (SawOffset = Service) Then
                                ' TuOffset sums the offsets of the TUs. The bulk test needs 210,
                                ' which is 0+1+...+20, the total when the 21 TUs carry offsets 0
                                ' to 20.
                                TuOffset = TuOffset + SawBits
                            Else
                                ValuesValid = False
                            End If

                            'vc or sdh
                        Else
                            Slot = (CInt(TuNow(Port, Tu)) And 63) Mod 3
                            SawBits = (CInt(TuNow(Port, Tu)) And 63) \ 3

                            ' align comparevalues or fail block
                            If (SawOffset = -1) And (SlotAssig = Slot) Then
                                TuOffset = TuOffset + SawBits

                            Else
                                ValuesValid = False
                            End If
                        End If
                    End If

                    ' A TU changed from a used value to &HFF sets EntryModified. Together with all
                    ' 21 TUs unused, this selects the clear-row bulk code.
                    If TuNow(Port, Tu) = &HFF Then
                        UnusedTus = UnusedTus + 1

                        If TuVal(Port, Tu) <> &HFF Then
                            EntryModified = True
                        End If
                    End If

                    ' compare values
                    If TuNow(Port, Tu) <> TuVal(Port, Tu) Then
                        ' BlockIsBulk starts as the number of changed TUs, which becomes the entry
                        ' count when the row is not bulk.
                        BlockIsBulk = CShort(BlockIsBulk + 1)
                    End If

                Next Tu

                ' All TUs are now unused and at least one changed, so the bulk code is &HF8 +
                ' Port, that is 248, 249 or 250.
                If (EntryModified = True) And (UnusedTus = 21) And BlockIsBulk <> 0 Then

                    ' set count and correct value
                    BlockIsBulk = 2
                    BulkConfig(Port) = &HF8 + Port

                ElseIf (ValuesValid = True) And (TuOffset = 210) And BlockIsBulk <> 0 Then

                    ' set count and correct value
                    BlockIsBulk = 2
                    ' A consistent, complete assignment gets the code Port plus a type part. For
                    ' bit-7 TUs, TU k = &HA0 + k gives SawOffset &HA0 and offsets 0..20 summing to
                    ' 210, so the code is Port + (&H20 \ 2 + 8) = Port + 24, which is 25 for row
                    ' 1. For slot TUs, TU k = 3k + 1 gives SlotAssig 1 and the code Port + 16.
                    BulkConfig(Port) = Port
                    If SawOffset <> -1 Then
                        BulkConfig(Port) = CInt(BulkConfig(Port)) + ((SawOffset And &H60) \ 2 + 8)
                    ElseIf SlotAssig <> -1 Then
                        BulkConfig(Port) = CInt(BulkConfig(Port)) + (16 * SlotAssig)
                    End If
                End If

                ' A row with changes that matches neither bulk case adds its changed-TU count; an
                ' unchanged row adds 0, since both bulk tests need BlockIsBulk <> 0.
                GetConfigureCount = CShort(GetConfigureCount + BlockIsBulk)


            Next Port
            End If

            ' Ports
            For Port = 0 To 1
                ' Port and slot changes are counted one entry each after either branch, matching
                ' Configure's slot and CbwPort loops.
                If CbwPortNow(Port) <> CbwPortVal(Port) Then
                    GetConfigureCount = CShort(GetConfigureCount + 1)
                End If
            Next Port

            ' Slots
            For Slot = 0 To 3
                If SlotsANow(Slot) <> SlotsAVal(Slot) Then
                    GetConfigureCount = CShort(GetConfigureCount + 1)
                End If
            Next Slot

            For Slot = 0 To 3
                If SlotsBNow(Slot) <> SlotsBVal(Slot) Then
                    GetConfigureCount = CShort(GetConfigureCount + 1)
                End If
            Next Slot

            Return CShort(GetConfigureCount)
        Catch ex As Exception
            Return CShort(0)
        End Try

    End Function

#End Region

#Region " GetUndoCount "

    ''' <summary>
    ''' Mirrors GetConfigureCount with TuVal and TuNow swapped. It tests whether the old values form
    ''' a bulk assignment, sets BulkUndo instead of BulkConfig, and returns the size of Configure's
    ''' undo arrays. It does not look at DisableTable, so its count can differ from
    ''' GetConfigureCount's. It returns 0 when nothing is edited or on any exception.
    ''' </summary>
    Private Function GetUndoCount() As Int16
        Dim EntryModified As Boolean
        Dim SawBits As Int32
        Dim ValuesValid As Boolean
        Dim BlockIsBulk As Int16
        Dim Tu As Int32
        Dim Port As Int32
        Dim Service As Int32
        Dim TuOffset As Int32
        Dim SawOffset As Int32
        Dim SlotAssig As Int32
        Dim UnusedTus As Int32
        Dim Slot As Int32


        Try
            If Not m_IsEdited Then
                Return CShort(0)
            End If
            For Port = 0 To 2
                BulkUndo(Port) = &HFF
            Next Port

            GetUndoCount = 0
            ' loop through port,tu changes
            For Port = 0 To 2

                'align uninitialized comparevalues
                SlotAssig = -1
                SawOffset = -1

                ' get referencevalues in the first place
                If TuVal(Port, 0) <> &HFF Then

                    ' saw
                    If (CInt(TuVal(Port, 0)) And 128) <> 0 Then
                        ' The reference values come from TU 0 of the old values, so the undo bulk
                        ' code describes the assignment being restored.
                        SawOffset = CInt(TuVal(Port, 0)) And &HE0

                        ' vc or sdh
                    Else
                        SlotAssig = (CInt(TuVal(Port, 0)) And 63) Mod 3
                    End If

                End If

                ' sum up configcount (0 = no changes , 1 = not bulk , 2 = bulk )

                BlockIsBulk = 0
                EntryModified = False
                ValuesValid = True
                TuOffset = 0
                UnusedTus = 0

                For Tu = 0 To 20
                    If TuVal(Port, Tu) <> &HFF Then

                        ' saw
                        If (CInt(TuVal(Port, Tu)) And 128) <> 0 Then
                            Service = CInt(TuVal(Port, Tu)) And &HE0
                            SawBits = CInt(TuVal(Port, Tu)) And &H1F

                            ' align comparevalues or fail block
                            If (SlotAssig = -1) And (SawOffset = Service) Then
                                TuOffset = TuOffset + SawBits
                            Else
                                ValuesValid = False
                            End If

                            'vc or sdh
                        Else
                            Slot = (CInt(TuVal(Port, Tu)) And 63) Mod 3
                            SawBits = (CInt(TuVal(Port, Tu)) And 63) \ 3

                            ' align comparevalues or fail block
                            If (SawOffset = -1) And (SlotAssig = Slot) Then
                                TuOffset = TuOffset + SawBits

                            Else
                                ValuesValid = False
                            End If
                        End If
                    End If

                    If TuVal(Port, Tu) = &HFF Then
                        UnusedTus = UnusedTus + 1

                        ' Here EntryModified means a TU that was unused has been given a value, so
                        ' restoring a row whose 21 TUs were all unused can use the code &HF8 +
                        ' Port.
                        If TuNow(Port, Tu) <> &HFF Then EntryModified = True
                    End If

                    ' compare values
                    If TuVal(Port, Tu) <> TuNow(Port, Tu) Then
                        BlockIsBulk = CShort(BlockIsBulk + 1)
                    End If

                Next Tu

                If (EntryModified = True) And (UnusedTus = 21) And BlockIsBulk <> 0 Then

                    ' set count and correct value
                    BlockIsBulk = 2
                    BulkUndo(Port) = &HF8 + Port

                ElseIf (ValuesValid = True) And (TuOffset = 210) And BlockIsBulk <> 0 Then

                    ' set count and correct value
                    BlockIsBulk = 2
                    BulkUndo(Port) = Port
                    If SawOffset <> -1 Then
                        BulkUndo(Port) = CInt(BulkUndo(Port)) + ((SawOffset And &H60) \ 2 + 8)
                    ElseIf SlotAssig <> -1 Then
                        BulkUndo(Port) = CInt(BulkUndo(Port)) + (16 * SlotAssig)
                    End If
                End If

                GetUndoCount = CShort(GetUndoCount + BlockIsBulk)

            Next Port

            ' Ports
            For Port = 0 To 1
                ' The port and slot entries match what Configure's undo loops add.
                If CbwPortNow(Port) <> CbwPortVal(Port) Then
                    GetUndoCount = CShort(GetUndoCount + 1)
                End If
            Next Port

            ' Slots
            For Slot = 0 To 3
                If SlotsANow(Slot) <> SlotsAVal(Slot) Then
                    GetUndoCount = CShort(GetUndoCount + 1)
                End If
            Next Slot

            For Slot = 0 To 3
                If SlotsBNow(Slot) <> SlotsBVal(Slot) Then
                    GetUndoCount = CShort(GetUndoCount + 1)
                End If
            Next Slot

            Return CShort(GetUndoCount)
        Catch ex As Exception
            Return CShort(0)
        End Try

    End Function

#End Region
#End Region

End Class
