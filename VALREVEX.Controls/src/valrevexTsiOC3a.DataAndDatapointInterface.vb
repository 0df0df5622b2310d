' Backs a user control that edits three 28-entry VT tables: its own datapoint plus the PortA and
' PortB datapoints. It also edits two port-attribute values and two four-entry slot lists. Each is
' kept as an edited Now copy beside a Val copy of the values last read. Init resolves the
' datapoint indices within the unit's group, and edits set m_IsEdited; Configure then compares Now
' against Val and emits the changed values, choosing a two-write bulk command on the init
' datapoint where a whole table qualifies. GetConfigureCount and GetUndoCount must run before the
' arrays are filled, because they size them and set m_BulkConfig, m_BulkUndo and the preserve
' flags that the filling loops read. Each Configure pushes the reverse writes onto the undo
' collections; ConfigureDone pops them on rejection, and Undo pops them to return the newest set.
Imports VALREVEX.Defs
Imports VALREVEX.Service.Defs
Imports VALREVEX.Service.Data


Partial Public Class valrevexTsiOC3a
    Inherits UserControl
    Implements DatapointCustomControl

    'Data
    Public dpname As String ' Name von Datapoint (wird von valrevexTSIOC3 gesetzt)
    ''' <summary>
    ''' 1-based: Init subtracts one before indexing unit.Groups().
    ''' </summary>
    Public grpindex As Short ' Index des OC3 Subdevice in Unit (wird von valrevexTSIOC3 gesetzt)
    ''' <summary>
    ''' Init stores this 1-based (lookup result plus one), while dpIndices(0) holds the 0-based form
    ''' that Configure writes.
    ''' </summary>
    Public dpindex As Short   ' Index des Datapoints in der DP-Gruppe von diesem Device
    ''' <summary>
    ''' Target of the bulk and stay-in-table writes: element 0 carries the mode value (0/128 or
    ''' 1/129) and element 1 the bulk code.
    ''' </summary>
    Private initdpindex As Short ' Index des Init DPs
    ''' <summary>
    ''' When this equals ConfigTabs.Backup, every mode value written to element 0 of the init
    ''' datapoint gains 128.
    ''' </summary>
    Public m_ConfigImage As valrevexVtPort.ConfigTabs
    Private PortAindex As Short
    Private PortBindex As Short
    ''' <summary>
    ''' Row selector for the VT tables: 0 is this control's datapoint, 1 is PortA and 2 is PortB,
    ''' all 0-based; the first dimension of VtNow and VtVal uses the same order.
    ''' </summary>
    Private dpIndices(2) As Short
    'DP-Indices
    Private CbwPortIndex As Short
    ''' <summary>
    ''' 0-based indices as returned by the group lookup; Configure writes them unchanged.
    ''' </summary>
    Private SlotsAIndex, SlotsBIndex As Short
    Private StsTypeIndex As Short
    'Datapoint values
    'VtNow1-2, VtVal1-2: Format von public msW3TS (mit Zugriff auf Unterfelder) umgesetzt werden
    Private VtNow(2, 27) As Integer
    ''' <summary>
    ''' Each table has 28 entries (0..27). Now holds the user's edits and Val the values last read,
    ''' so every pending change is a Now-versus-Val difference.
    ''' </summary>
    Private VtVal(2, 27) As Integer
    ''' <summary>
    ''' Element i is a port-attribute value and also selects side A (0) or B (1) for PreserveVt28
    ''' and PreserveSlot1.
    ''' </summary>
    Private CbwPortNow(1) As Integer
    Private CbwPortVal(1) As Integer
    'SDH-Mapping, Slot: A-Nummer, StsType (0:WMK, 1:DS1, 2: DS3)
    Private SlotsANow(3) As Integer
    ''' <summary>
    ''' Four entries per side; entry 0 is the one that PreserveVt28 can hold back from Configure.
    ''' </summary>
    Private SlotsAVal(3) As Integer
    Private SlotsBNow(3) As Integer
    Private SlotsBVal(3) As Integer
    'Bulk Changes
    Private m_BulkConfig(2) As Integer
    ''' <summary>
    ''' 255 means no bulk command for that table. Any other value is the code written to element 1
    ''' of the init datapoint, and that table's individual entries are then not written.
    ''' </summary>
    Private m_BulkUndo(2) As Integer
    'Disable Vt until Configure
    Private DisableVt(2) As Boolean
    'Disable all Vt
    Private m_DisableTable As Boolean
    'Preserve up Vt28 on this side
    Private PreserveVt28(1) As Boolean
    ''' <summary>
    ''' Both arrays are set per port by GetConfigureCount. PreserveVt28(i) holds back slot entry 0
    ''' of side i, and PreserveSlot1(i) drops a bulk command for VT table i+1.
    ''' </summary>
    Private PreserveSlot1(1) As Boolean

    'Undo
    Private UndoIndicesCollection As New Collection
    ''' <summary>
    ''' Parallel stacks: each Configure pushes one values array and one indices array. Because
    ''' Collection is 1-based, Count addresses the newest item.
    ''' </summary>
    Private UndoValuesCollection As New Collection
    'Edited
    Private m_IsEdited As Boolean

    'Error handling

    'Gibt alle zugehörigen Datenpoints und ArrayIndices zurück
    'Sortierung im Vektor:
    'DpIndex, ArrayIndex1, DpIndex, ArrayIndex2 usw.
    'Return: ArrayIndices (DpIndex, Array1Index, Array2Index), dim(0..n, 0..2)
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' 94 = 3 tables × 28 entries + 4 slots A + 4 slots B + 2 port values; changing any
            ' array size requires changing this constant.
            Const ArraySize As Integer = 94
            Dim ArrayIndices As Array
            Dim j As Integer
            Try
                ' Each row is a (datapoint, element) pair of Int16. The datapoint column is
                ' reported one higher than the 0-based indices Configure writes.
                ArrayIndices = Array.CreateInstance(GetType(System.Int16), ArraySize, 2)
                'VtNow1-3
                Dim k As Integer = 0
                For i = 0 To 2
                    For j = 0 To 27
                        ' For example, with dpIndices(1) = 5, rows 28 to 55 read (6, 0) through
                        ' (6, 27).
                        ArrayIndices(k, 0) = dpIndices(i) + 1
                        ArrayIndices(k, 1) = j
                        k += 1
                    Next
                Next
                For i = 0 To 3
                    ArrayIndices(k, 0) = SlotsAIndex + 1
                    ArrayIndices(k, 1) = i
                    k += 1
                Next
                For i = 0 To 3
                    ArrayIndices(k, 0) = SlotsBIndex + 1
                    ArrayIndices(k, 1) = i
                    k += 1
                Next
                For i = 0 To 1
                    ArrayIndices(k, 0) = CbwPortIndex + 1
                    ArrayIndices(k, 1) = i
                    k += 1
                Next
                Return ArrayIndices
            Catch ex As Exception
                ' On failure the caller receives Nothing after the error event.
                RaiseEvent PassError(ex, Me.Name + ".DpAndArrayIndices")
                Return Nothing
            End Try
        End Get
    End Property

    'Give the value tag of value Val
    Public Function ValueTag(ByVal Val As Object) As Byte
        ' Returns 0 for every input.
        Return 0
    End Function

    'Read/write access to Datapoint
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            ' Reported as write access regardless of the control's state.
            Return DatapointAccess.Write
        End Get
    End Property

    'Init als valrevexCustomControl
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim unit As IUnit
        Dim grp As IGroup
        Dim dp As IDatapoint
        Try
            ' Obj must be an IUnit; a failed cast lands in the Catch, which disables the control.
            unit = CType(Obj, IUnit)
            grp = unit.Groups()(CInt(grpindex) - 1)
            ' The 0-based lookup result is stored 1-based here and converted back on the next
            ' line.
            dpindex = CType(grp.DatapointIndexByName(dpname) + 1, Short)
            dp = grp.Datapoints()(CInt(dpindex) - 1)
            ' The init datapoint is found through the name that the control's own datapoint
            ' supplies, not through a fixed name.
            initdpindex = CType(grp.DatapointIndexByName(dp.InitDpName), Short)
            PortAindex = CType(grp.DatapointIndexByName("PortA"), Short)
            PortBindex = CType(grp.DatapointIndexByName("PortB"), Short)
            CbwPortIndex = CType(grp.DatapointIndexByName("CbwPort"), Short)
            SlotsAIndex = CType(grp.DatapointIndexByName("SlotsA"), Short)
            SlotsBIndex = CType(grp.DatapointIndexByName("SlotsB"), Short)
            StsTypeIndex = CType(grp.DatapointIndexByName("StsTypeX"), Short)
            ' Fixes the table order used by VtNow, VtVal and every per-table loop: own datapoint,
            ' then PortA, then PortB.
            dpIndices(0) = CType(dpindex - 1, Short)
            dpIndices(1) = PortAindex
            dpIndices(2) = PortBindex

            'Work around for tt-Layer Hotfix message (Mantis 2281)
            Array.Clear(DisableVt, 0, DisableVt.Length)
            m_DisableTable = False

            ' Starts unedited, so Configure and Cancel do nothing until an edit sets the flag.
            m_IsEdited = False
            If Data IsNot Nothing Then
                ' Initial values come from Data only when it is supplied; otherwise the arrays
                ' keep their current contents.
                RefreshFromArray(Data)
            End If
        Catch ex As Exception
            ' A failed Init leaves the control disabled, so no edits reach indices that may be
            ' invalid.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub

    'Cancel request
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        ' With no pending edit there is nothing to restore.
        If m_IsEdited Then
            m_IsEdited = False
            Dim i As Integer
            'Work around for tt-Layer Hotfix message (Mantis 2281)
            Array.Clear(DisableVt, 0, DisableVt.Length)
            m_DisableTable = False

            ' Copying every Val back into Now leaves no differences, so the next count is zero.
            ' m_BulkConfig is left as is, because GetConfigureCount recomputes it before Configure
            ' reads it.
            For k = 0 To 2
                For i = 0 To 27
                    VtNow(k, i) = VtVal(k, i)
                Next
            Next
            For i = 0 To 3
                SlotsANow(i) = SlotsAVal(i)
                SlotsBNow(i) = SlotsBVal(i)
            Next
            For i = 0 To 1
                CbwPortNow(i) = CbwPortVal(i)
            Next
            ' Cleared here; GetConfigureCount sets them again on the next Configure.
            PreserveVt28(0) = False
            PreserveVt28(1) = False
            PreserveSlot1(0) = False
            PreserveSlot1(1) = False
            Redraw()
        End If
    End Sub

    'Configure request
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As Array, ByRef ConfigIndices As Array) Implements DatapointCustomControl.Configure
        Dim ConfigCount As Short
        Dim UndoCount As Short
        Dim n As Integer
        Dim undoj As Integer
        Dim UndoValues As Array
        Dim UndoArrayIndices As Array
        ' The outputs stay Nothing when nothing is edited or when a failure occurs before
        ' allocation.
        ConfigValues = Nothing
        ConfigIndices = Nothing
        Try
            If m_IsEdited Then
                'Rückgabeparameter
                ConfigCount = GetConfigureCount()
                UndoCount = GetUndoCount()
                ConfigIndices = Array.CreateInstance(GetType(System.Int16), CType(ConfigCount, Integer), 2)
                ConfigValues = Array.CreateInstance(GetType(System.Object), CType(ConfigCount, Integer))
                ' Sized by GetUndoCount, which also fills the m_BulkUndo codes read in the undo
                ' section.
                UndoArrayIndices = Array.CreateInstance(GetType(System.Int16), CInt(UndoCount), 2)
                UndoValues = Array.CreateInstance(GetType(System.Object), CInt(UndoCount))

                ' n is the next free row. The sections fill rows in a fixed order: port values,
                ' slots A, slots B, then either the stay-in-table row or the VT tables.
                n = 0
                'Port-Attribute
                For i = 0 To 1
                    If CbwPortNow(i) <> CbwPortVal(i) Then
                        ConfigIndices(n, 0) = CbwPortIndex
                        ConfigIndices(n, 1) = i
                        ConfigValues(n) = CbwPortNow(i)
                        n += 1
                    End If
                Next
                'Slots A
                For i = 0 To 3
                    ' Slot entry 0 of side A is skipped while PreserveVt28(0) is set; the count
                    ' uses the same test, so rows and size agree.
                    If SlotsANow(i) <> SlotsAVal(i) AndAlso (i > 0 Or (i = 0 And PreserveVt28(0) = False)) Then
                        ConfigIndices(n, 0) = SlotsAIndex
                        ConfigIndices(n, 1) = i
                        ConfigValues(n) = SlotsANow(i)
                        n += 1
                    End If
                Next
                'Slots B
                For i = 0 To 3
                    If SlotsBNow(i) <> SlotsBVal(i) AndAlso (i > 0 Or (i = 0 And PreserveVt28(1) = False)) Then
                        ConfigIndices(n, 0) = SlotsBIndex
                        ConfigIndices(n, 1) = i
                        ConfigValues(n) = SlotsBNow(i)
                        n += 1
                    End If
                Next

                'Stay in table config
                If m_DisableTable Then
                    ' A disabled table replaces all VT writes with a single write to element 0 of
                    ' the init datapoint.
                    ConfigIndices(n, 0) = initdpindex
                    ConfigIndices(n, 1) = 0
                    ' Bit 128 is set when m_ConfigImage is Backup. The low bit separates the
                    ' stay-in-table write (129/1) from the bulk-mode write (128/0).
                    If m_ConfigImage = valrevexVtPort.ConfigTabs.Backup Then
                        ConfigValues(n) = 129
                    Else
                        ConfigValues(n) = 1
                    End If
                    n += 1
                    'Vc1-3 CC SSPR*
                Else
                    For i = 0 To 2
                        If m_BulkConfig(i) <> 255 Then
                            ' Table 0 is always written. Tables 1 and 2 are dropped when the
                            ' PreserveSlot1 flag of port i-1 is set, and GetConfigureCount
                            ' subtracts their two rows.
                            If i = 0 OrElse PreserveSlot1(i - 1) = False Then 'DS1, VcType = 002 -> aktuell keine CO nötig
                                ' A bulk command takes two rows. For example, with m_BulkConfig(1)
                                ' = 25 and no Backup image, the rows are (init, 0) = 0 and (init,
                                ' 1) = 25.
                                ConfigIndices(n, 0) = initdpindex
                                ConfigIndices(n, 1) = 0
                                If m_ConfigImage = valrevexVtPort.ConfigTabs.Backup Then
                                    ConfigValues(n) = 128
                                Else
                                    ConfigValues(n) = 0
                                End If
                                n += 1
                                ConfigIndices(n, 0) = initdpindex
                                ConfigIndices(n, 1) = 1
                                ConfigValues(n) = m_BulkConfig(i)
                                n += 1
                            End If
                        Else
                            'Vc1-3 einzeln
                            For j = 0 To 27
                                ' Without a bulk command, only the entries that differ from Val
                                ' are written, each under the table's own datapoint.
                                If VtNow(i, j) <> VtVal(i, j) Then
                                    ConfigIndices(n, 0) = dpIndices(i)
                                    ConfigIndices(n, 1) = j
                                    ConfigValues(n) = VtNow(i, j)
                                    n += 1
                                End If
                            Next
                        End If
                    Next
                End If

                'Undo
                n = 0
                'Port-Attribute
                For i = 0 To 1
                    ' Undo rows mirror the config rows but carry the Val values, so replaying them
                    ' restores the state before this Configure.
                    If CbwPortNow(i) <> CbwPortVal(i) Then
                        UndoArrayIndices(n, 0) = CbwPortIndex
                        UndoArrayIndices(n, 1) = i
                        UndoValues(n) = CbwPortVal(i)
                        n += 1
                    End If
                Next
                'Slots A
                For i = 0 To 3
                    ' Applies the same slot-0 hold-back as the config loops.
                    If SlotsANow(i) <> SlotsAVal(i) AndAlso (i > 0 Or (i = 0 And PreserveVt28(0) = False)) Then
                        UndoArrayIndices(n, 0) = SlotsAIndex
                        UndoArrayIndices(n, 1) = i
                        UndoValues(n) = SlotsAVal(i)
                        n += 1
                    End If
                Next
                'Slots B
                For i = 0 To 3
                    If SlotsBNow(i) <> SlotsBVal(i) AndAlso (i > 0 Or (i = 0 And PreserveVt28(1) = False)) Then
                        UndoArrayIndices(n, 0) = SlotsBIndex
                        UndoArrayIndices(n, 1) = i
                        UndoValues(n) = SlotsBVal(i)
                        n += 1
                    End If
                Next
                'Vc1-3 CC SSPR*
                For i = 0 To 2
                    ' Bulk undo uses the m_BulkUndo codes derived from Val. This section checks no
                    ' PreserveSlot1 flag and has no stay-in-table row.
                    If m_BulkUndo(i) <> 255 Then
                        UndoArrayIndices(n, 0) = initdpindex
                        UndoArrayIndices(n, 1) = 0
                        If m_ConfigImage = valrevexVtPort.ConfigTabs.Backup Then
                            UndoValues(n) = 128
                        Else
                            UndoValues(n) = 0
                        End If
                        n += 1
                        UndoArrayIndices(n, 0) = initdpindex
                        UndoArrayIndices(n, 1) = 1
                        UndoValues(n) = m_BulkUndo(i)
                        n += 1
                    Else
                        'Vc1-3 einzeln
                        For undoj = 0 To 27
                            ' Per-entry undo writes back the old Val of each changed entry.
                            If VtVal(i, undoj) <> VtNow(i, undoj) Then
                                UndoArrayIndices(n, 0) = dpIndices(i)
                                UndoArrayIndices(n, 1) = undoj
                                UndoValues(n) = VtVal(i, undoj)
                                n += 1
                            End If
                        Next
                    End If
                Next


                ' Pushed only after both sections are built. ConfigureDone pops this entry on
                ' rejection, and Undo pops it to replay.
                UndoValuesCollection.Add(UndoValues)
                UndoIndicesCollection.Add(UndoArrayIndices)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Configure")
        End Try
    End Sub

    'Get number of config
    Private Function GetConfigureCount() As Short
        Dim Reply As Boolean
        Dim RdpExist As Integer
        Dim msb As Integer
        Dim VcEqual As Boolean
        Dim monvts As Integer
        Dim conVal As Short
        Dim i As Integer
        Dim resi As Short
        Dim PortAVal As Integer
        Dim PortANow As Integer
        Dim PortBVal As Integer
        Dim PortBNow As Integer
        Dim PortATempVal As Integer
        Dim PortATempNow As Integer

        Try
            ' Nothing edited means nothing to write.
            If m_IsEdited = False Then
                GetConfigureCount = 0
                Exit Function
            End If
            ' Disabling the table is reported as the write to the init datapoint plus the changed
            ' port and slot entries. m_BulkConfig and the preserve flags are left as they are on this path.
            If m_DisableTable = True Then
                GetConfigureCount = 1S + GetPortSlotCount()
                Exit Function
            End If
            For i = 0 To 2
                ' Reset first, so only tables that qualify below get a bulk code.
                m_BulkConfig(i) = 255
            Next
            'Calculate Config count
            resi = 0
            For i = 0 To 2
                ' The top three bits of entry 0 are the reference that every changed entry must
                ' share for the DS1 bulk case.
                msb = VtNow(i, 0) And 224
                conVal = 0
                Reply = False
                VcEqual = True
                monvts = 0
                RdpExist = 0
                ' In one pass: sum the low five bits of non-255 entries, count the 255 entries and
                ' note whether any of them was not 255 before, count the changed entries, and
                ' check that the changed entries share msb.
                For j = 0 To 27
                    'Port1 DS1-Calls in MonVts zusammenzählen
                    If VtNow(i, j) <> 255 Then
                        monvts += VtNow(i, j) And 31
                    End If
                    'Checken ob RDP unter den verbleibenen DS1-Calls ist
                    If VtNow(i, j) = 255 Then
                        RdpExist += 1
                        If VtVal(i, j) <> 255 Then
                            Reply = True
                        End If
                    End If
                    'Check ob nicht konfigurierte Triplets vom Typ Subrate Data übrig sind
                    'wenn möglich -> ganzes Triplet konfigurieren!
                    If VtNow(i, j) <> VtVal(i, j) Then
                        conVal += 1
                        If (VtNow(i, j) And 224) <> msb Then VcEqual = False
                    End If
                Next
                ' Bulk case 1: all 28 entries are now 255, at least one was not, and something
                ' changed. This gives two rows with code 248+i, so 248, 249 or 250.
                If Reply And (RdpExist = 28) And conVal <> 0 Then
                    'Alles wird mit einem neuen RDP überschrieben
                    conVal = 2
                    m_BulkConfig(i) = 248 + i
                ElseIf VcEqual And (monvts = 406) And conVal <> 0 Then
                    'Alles DS1-Calls -> Bulk-Config versuchen
                    conVal = 2
                    ' Bulk case 2 example: table 1 with msb = 160 gives 1 + 8 (bit 128 set) + (160
                    ' And 96)/2 = 1 + 8 + 16 = 25. It requires a low-bit sum of exactly 406.
                    m_BulkConfig(i) = i
                    If (msb And 128) <> 0 Then m_BulkConfig(i) += 8
                    ' msb And 96 is 0, 32, 64 or 96, so the division is exact and adds 0, 16, 32
                    ' or 48.
                    m_BulkConfig(i) += (msb And 96) / 2
                End If
                ' A table that matches neither case contributes its number of changed entries.
                resi += conVal
            Next
            'Collect Port attributes
            For i = 0 To 1
                ' A changed port value costs one row.
                If CbwPortNow(i) <> CbwPortVal(i) Then
                    resi += 1
                End If

                ' get the current CbwPorts Attributes
                PortATempVal = CbwPortVal(i)
                PortATempNow = CbwPortNow(i)

                ' Build the actual Port according to CbwPort
                PortAVal = PortATempVal And 137
                ' The masks differ per side: for side A the old value is masked with 137 and the
                ' new with 185, and side B is the reverse. For example, old 0 and new 40 give
                ' PortAVal 0 and PortANow 40, so PreserveVt28 is set.
                PortANow = PortATempNow And 185
                PortBVal = PortATempVal And 185
                PortBNow = PortATempNow And 137

                ' We do not want to change this A or B mapping without warning
                If (PortAVal = 0 And PortANow = 40) Or (PortBVal = 40 And PortBNow = 0) Then
                    PreserveVt28(i) = True
                Else
                    PreserveVt28(i) = False
                End If

                ' For example, old 1 and new 41 give 1 And 137 = 1 and 41 And 185 = 41, so
                ' PreserveSlot1 is set.
                If PortAVal = 1 And PortANow = 41 Then
                    PreserveSlot1(i) = True
                Else
                    PreserveSlot1(i) = False
                End If
            Next

            'Collect SlotsA-/B-entries
            For i = 0 To 3
                ' Uses the same slot test as Configure, so the count matches the rows written.
                If SlotsANow(i) <> SlotsAVal(i) AndAlso (i > 0 Or PreserveVt28(0) = False) Then resi += 1
            Next
            For i = 0 To 3
                If SlotsBNow(i) <> SlotsBVal(i) AndAlso (i > 0 Or PreserveVt28(1) = False) Then resi += 1
            Next
            For i = 1 To 2
                ' Removes the two bulk rows that Configure skips for a preserved table 1 or 2;
                ' table 0 is never affected.
                If m_BulkConfig(i) <> 255 AndAlso PreserveSlot1(i - 1) Then resi -= 2S
            Next
            GetConfigureCount = resi
        Catch
            ' Any failure counts as 0 and is not reported, so Configure allocates empty arrays.
            Return 0
        End Try
    End Function

    'Number of changed port and slot entries that Configure writes
    Private Function GetPortSlotCount() As Short
        ' Counts exactly the port and slot rows that Configure writes, with the same PreserveVt28
        ' tests. The disable-table path of GetConfigureCount uses it.
        Dim cnt As Short = 0
        For i = 0 To 1
            If CbwPortNow(i) <> CbwPortVal(i) Then cnt += 1S
        Next
        For i = 0 To 3
            If SlotsANow(i) <> SlotsAVal(i) AndAlso (i > 0 Or PreserveVt28(0) = False) Then cnt += 1S
            If SlotsBNow(i) <> SlotsBVal(i) AndAlso (i > 0 Or PreserveVt28(1) = False) Then cnt += 1S
        Next
        Return cnt
    End Function

    'Get number of undos
    Private Function GetUndoCount() As Short
        Dim RdpExist As Integer
        Dim Reply As Boolean
        Dim undoi As Integer
        Dim undon As Integer
        Dim undoMsb As Integer
        Dim undoVcEqual As Boolean
        Dim undomonvts As Integer
        Dim undoconVal As Short
        Dim undoValreVex As Integer
        If m_IsEdited = False Then
            GetUndoCount = 0
            Exit Function
        End If
        Try
            'Calculate undo count
            undoconVal = 0
            undoi = 0
            Reply = False
            undoVcEqual = False
            For undoi = 0 To 2
                ' Reset first, so only tables that qualify below get an undo bulk code.
                m_BulkUndo(undoi) = 255
            Next
            For undoValreVex = 0 To 2
                ' Mirrors GetConfigureCount with Now and Val swapped: the reference bits and bulk
                ' codes come from Val, the state that the undo restores.
                undoMsb = VtVal(undoValreVex, 0) And 224
                undoconVal = 0
                Reply = False
                undoVcEqual = True
                undomonvts = 0
                RdpExist = 0
                For undon = 0 To 27
                    'Port1 DS1-Calls in MonVts zusammenzählen
                    If VtVal(undoValreVex, undon) <> 255 Then
                        undomonvts += VtVal(undoValreVex, undon) And 31
                    End If
                    'Checken ob RDP unter den verbleibenen DS1-Calls ist
                    If VtVal(undoValreVex, undon) = 255 Then
                        RdpExist += 1
                        If VtNow(undoValreVex, undon) <> 255 Then
                            Reply = True
                        End If
                    End If
                    'Check ob nicht konfigurierte Triplets vom Typ Subrate Data übrig sind
                    'wenn möglich -> ganzes Triplet konfigurieren!
                    If VtVal(undoValreVex, undon) <> VtNow(undoValreVex, undon) Then
                        undoconVal += 1
                        If (VtVal(undoValreVex, undon) And 224) <> undoMsb Then undoVcEqual = False
                    End If
                Next
                ' For example, if all 28 Val entries are 255 and some Now entry is not, the undo
                ' is one bulk write with code 248+index.
                If Reply And (RdpExist = 28) And (undoconVal <> 0) Then
                    'Alles wird mit einem neuen RDP überschrieben
                    undoconVal = 2
                    m_BulkUndo(undoValreVex) = 248 + undoValreVex
                ElseIf undoVcEqual And (undomonvts = 406) And (undoconVal <> 0) Then
                    'Alles DS1-Calls -> Bulk-Config versuchen
                    undoconVal = 2
                    m_BulkUndo(undoValreVex) = undoValreVex
                    If (undoMsb And 128) <> 0 Then m_BulkUndo(undoValreVex) += 8
                    m_BulkUndo(undoValreVex) += (undoMsb And 96) / 2
                End If
                ' The function's return variable accumulates directly. After a failure, the error
                ' is raised and the partial total is returned.
                GetUndoCount += undoconVal
            Next
            'Collect Port attributes
            For undoi = 0 To 1
                If CbwPortNow(undoi) <> CbwPortVal(undoi) Then
                    GetUndoCount += 1
                End If
            Next
            'Collect SlotsA-/B-entries
            For undoi = 0 To 3
                If SlotsANow(undoi) <> SlotsAVal(undoi) Then GetUndoCount += 1
            Next
            For undoi = 0 To 3
                If SlotsBNow(undoi) <> SlotsBVal(undoi) Then GetUndoCount += 1
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".GetUndoCount")
        End Try
    End Function

    'Configure Done
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            ' A result that arrives while nothing is edited is ignored.
            If m_IsEdited Then
                Select Case Result
                    Case ConfigureResult.Accepted
                        ' On acceptance the edit state and bulk codes are cleared. The pushed undo
                        ' entry stays available for Undo.
                        m_IsEdited = False
                        'Work around for tt-Layer Hotfix message (Mantis 2281)
                        Array.Clear(DisableVt, 0, DisableVt.Length)
                        m_DisableTable = False
                        For i = 0 To 2
                            m_BulkConfig(i) = 255
                            m_BulkUndo(i) = 255  'Bulk Changes
                        Next
                    Case ConfigureResult.Rejected
                        ' On rejection the undo entry pushed by this Configure is dropped.
                        ' m_IsEdited stays set, so the edits remain pending.
                        If UndoValuesCollection.Count > 0 Then
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If UndoIndicesCollection.Count > 0 Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                End Select
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".ConfigureDone")
        End Try
    End Sub

    'Undo
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            ' Both outputs stay Nothing when the stack is empty.
            Values = Nothing
            ArrayIndices = Nothing
            If UndoValuesCollection.Count > 0 Then
                ' Values and indices are popped together from the newest position, keeping the two
                ' stacks aligned.
                Values = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection.Item(UndoIndicesCollection.Count), System.Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                ' After the undo set is handed out, the next Configure emits nothing until a new
                ' edit.
                m_IsEdited = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Undo")
        End Try
    End Sub

End Class
