' Edits how the VT slots of port X and ports A–F are assigned, using a 7 × 28 grid of CVt objects,
' and edits each port's mode through one combo box per port A–F. Init finds the datapoint indices
' and fills the combos. RefreshFromArray loads incoming values into the combos and the m_Vts
' objects while nothing is pending. Redraw then lays out each port column for its combo's mode.
' Context-menu clicks and SetValue change CVt values, which UpdateVtRowView displays and which
' latch m_IsEdited. The container then calls Configure to collect the changed values plus an undo
' record, and ConfigureDone, Cancel or Undo to settle, roll back or pop that record;
' m_CbwModePrevIndex holds the last confirmed combo selections that every edit check compares
' against.
Imports System.ComponentModel
Imports VALREVEX.VALREVEX.valrevexTsiOC12b
Imports VALREVEX.Service
Imports VALREVEX.Service.Configuration
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Public Class valrevexTsiOC12b
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl


    ''' <summary>
    ''' Each port column holds 28 VT slots; this count sizes m_Vts, the datapoint index table and
    ''' every per-port loop, and together with ColItemHeight it fixes the column height in pixels.
    ''' </summary>
    Private Const NumOfVTs As Integer = 28
    ''' <summary>
    ''' 28 × 12 = 336 pixels. Redraw divides it by the slot count of the mode, e.g. 336 \ 3 = 112 px
    ''' per slot for CbwCross3 and 336 \ 12 = 28 px for StsMap, so a port column keeps the same
    ''' total height in every mode.
    ''' </summary>
    Private Const ColumnHeight As Integer = NumOfVTs * ColItemHeight
    Private Const ColItemHeight As Integer = 12
    ''' <summary>
    ''' Width in pixels (72) of a main column that shows a whole port alone; a port split into a VT
    ''' column and a slot column uses the 36-pixel width below for its VT part.
    ''' </summary>
    Private Const ColBulkWidth As Integer = 6 * 12
    Private Const ColNonBulkWidth As Integer = 3 * 12

    ''' <summary>
    ''' Bit mask (&amp;H7F7F) used only by ValidHairpin, selecting the low seven bits of each byte.
    ''' </summary>
    Private Const NotDropped As Integer = &H7F7F

    ''' <summary>
    ''' First index is the column (0 = port X, 1–6 = ports A–F, the same order as PortColumns and
    ''' m_PortIndices); second index is the VT slot 0–27. New fills all seven columns, so no entry
    ''' is ever Nothing.
    ''' </summary>
    Private m_Vts(6, NumOfVTs - 1) As CVt
    ''' <summary>
    ''' valrevexGrpIndex and GroupIndex both read this same field; Init derives the zero-based
    ''' lookup group from it.
    ''' </summary>
    Public m_grpIndex As Integer
    Private m_initdpindex As Integer
    ''' <summary>
    ''' Datapoint index of each port column's value array, in column order; RefreshFromArray reads
    ''' GroupData at these positions and Configure writes them into ConfigIndices.
    ''' </summary>
    Private m_PortIndices(6) As Integer
    ''' <summary>
    ''' Datapoint index of the six-element array holding the mode string of each of ports A–F.
    ''' </summary>
    Private m_CbwModeIndex As Integer

    ''' <summary>
    ''' Stacks of undo records. Configure appends one values array and one matching indices array,
    ''' Undo pops the last pair and ConfigureDone(None) discards it. Collection is one-based, so
    ''' item Count is always the most recent record.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection

    ''' <summary>
    ''' Combo k selects the mode of port column k + 1, which is why callers convert with cbw - 1 or
    ''' cbw + 1.
    ''' </summary>
    Dim CbwCombos(5) As ComboBox
    Dim PortColumns(6) As GridColumn
    ''' <summary>
    ''' Slot columns per port; entry 0 is never assigned because port X has no mode, so loops over
    ''' this array start at 1 or skip Nothing.
    ''' </summary>
    Dim PortColumnsCbw(6) As GridColumn
    ''' <summary>
    ''' Allowed mode strings of the CbwMode datapoint, in combo item order; a combo's SelectedIndex
    ''' is a position in this array.
    ''' </summary>
    Private m_CbwModesArray() As Object   ' As Array
    ''' <summary>
    ''' Tags parallel to m_CbwModesArray; SelectedCbwMode turns the tag of the selected mode into a
    ''' CbwModes value.
    ''' </summary>
    Private m_CbwModeTagArray() As Byte    'As Array
    ''' <summary>
    ''' Last confirmed selection of each combo, taken from incoming data in RefreshFromArray and
    ''' from the combos after a fully successful write in ConfigureDone. A combo that differs from
    ''' it counts as an edit; -1 means no confirmed mode.
    ''' </summary>
    Private m_CbwModePrevIndex(5) As Integer

    ''' <summary>
    ''' Bulk flags for ports A–F. Each port whose Now flag differs from its Old flag adds one row to
    ''' the configure and undo counts, and the Now flag decides the bulk layout, clearing and help
    ''' text for the cross modes.
    ''' </summary>
    Private m_BulkSetOld(5) As Boolean
    Private m_BulkSetNow(5) As Boolean
    ''' <summary>
    ''' One flag per STS-1 (12 in all); a set flag disables that STS in both connect menus. Reset
    ''' clears them all.
    ''' </summary>
    Private m_STSTypeBulk(11) As Boolean


    ''' <summary>
    ''' Dirty flag that gates Configure, GetConfigureCount, GetUndoCount, Cancel and ConfigureDone.
    ''' UpdateVtRowView and UpdateCbwCombo set it; Init, Cancel, ConfigureDone and Undo clear it.
    ''' The public IsEdited property recomputes dirtiness on its own instead of reading this flag.
    ''' </summary>
    Private m_IsEdited As Boolean

    ''' <summary>
    ''' Raised after an edit so the container learns that the control holds changes.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    ''' <summary>
    ''' Carries an exception and the name of the method that caught it to the container.
    ''' </summary>
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Public Enum RowNumbers As Integer
        VT = 28
        SPE = 1
        CBW_3 = 3
        CBW_4 = 4
        CBW_6 = 6
        CBW_12 = 12
        Disabled = 1
    End Enum

    ''' <summary>
    ''' InitializeComponent must run first because the combo and column arrays below are filled with
    ''' the designer-created controls, and every later loop works through those arrays by index.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        ' Create App VTs
        For i As Integer = 0 To 6
            For j As Short = 0 To NumOfVTs - 1
                ' Each CVt receives its slot number 0–27; the same slot numbers repeat in every
                ' column.
                m_Vts(i, j) = New CVt(j)
            Next
        Next

        ' Setup the Combo array for dirty processing
        CbwCombos(0) = cbwA
        CbwCombos(1) = cbwB
        CbwCombos(2) = cbwC
        CbwCombos(3) = cbwD
        CbwCombos(4) = cbwE
        CbwCombos(5) = cbwF

        ' Setup the Column array for mass view manipulation
        PortColumns(0) = PortX
        PortColumns(1) = PortA
        PortColumns(2) = PortB
        PortColumns(3) = PortC
        PortColumns(4) = PortD
        PortColumns(5) = PortE
        PortColumns(6) = PortF
        PortColumnsCbw(1) = PortAcbw
        PortColumnsCbw(2) = PortBcbw
        PortColumnsCbw(3) = PortCcbw
        PortColumnsCbw(4) = PortDcbw
        PortColumnsCbw(5) = PortEcbw
        PortColumnsCbw(6) = PortFcbw


        ' set the port X context menu
        PortColumns(0).ContextMenu = cmPort

    End Sub

    ''' <summary>
    ''' Stores the group number that Init and GroupIndex read; the setter does not check the value.
    ''' </summary>
    <Description("The subscription group index for this datapoint"), Category("_VistaNET"), DefaultValue(0)> Public Property valrevexGrpIndex() As Integer
        Get
            Return m_grpIndex
        End Get
        Set(ByVal Value As Integer)
            m_grpIndex = Value
        End Set
    End Property

#Region " To satisfy the compiler only (not used for a analog output control) "

    ' Get Value populates the values to be sent to the driver/device 
    Public Sub GetValueArray(ByRef Values As System.Array)
        'Nothing to do in this case
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        'Nothing to do for an access command control
        ArrayIndices = Nothing
    End Sub
#End Region

#Region " DatapointCustomControl / valrevexObjets Members "

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.TSI
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return m_grpIndex
        End Get
    End Property

    ''' <summary>
    ''' Recomputes dirtiness from the current state rather than m_IsEdited: true when any combo
    ''' differs from its confirmed index or any VT reports Edited. RefreshFromArray refuses to load
    ''' while this is true, and the menu handlers use it to decide whether to raise OnValueChange.
    ''' </summary>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Dim vt As CVt

            For i As Integer = 0 To 5
                If CbwCombos(i).SelectedIndex <> m_CbwModePrevIndex(i) Then
                    Return True
                End If
            Next

            ' For Each over the two-dimensional array visits all 7 × 28 elements.
            For Each vt In m_Vts
                If vt.Edited Then
                    Return True
                End If
            Next
            Return False
        End Get

    End Property

    ''' <summary>
    ''' BothSides is ignored. The count comes from GetConfigureCount, so it is 0 whenever m_IsEdited
    ''' is False, and the Integer result is narrowed to Short.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ConfigureCount = GetConfigureCount()
    End Function

    ''' <summary>
    ''' Size of the most recent undo record, not the number of records: the length of the last
    ''' values array in the one-based collection, or 0 when the stack is empty.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                Return 0
            Else
                Return CType(UndoValuesCollection(UndoValuesCollection.Count), Array).Length
            End If
        End Get
    End Property

    ''' <summary>
    ''' Lists every datapoint element this control covers as rows of (datapoint index + 1, element
    ''' index). The 7 × 28 = 196 port rows come first, in column order, followed by six CbwMode
    ''' rows, 202 rows in all. For a port whose m_PortIndices value is 10, its rows read (11, 0) to
    ''' (11, 27). On any exception the error is passed up and Nothing is returned.
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim Indices As System.Array = Nothing
            Dim cont As Integer      'numbers of rows in Array
            Try

                cont = 7 * NumOfVTs + 6

                Indices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), cont, 2)
                Dim index As Integer = 0
                For i As Integer = 0 To 6
                    For j As Integer = 0 To NumOfVTs - 1
                        ' The stored index is zero-based but this table adds one; SetValue
                        ' subtracts one from the DatapointIndex it receives before matching it
                        ' against the stored indices.
                        Indices.SetValue(Me.m_PortIndices(i) + 1, index, 0) 'starting index
                        Indices.SetValue(j, index, 1) 'channel
                        index += 1
                    Next
                Next

                For i As Integer = 0 To 5
                    Indices.SetValue(Me.m_CbwModeIndex + 1, index, 0) 'starting index
                    Indices.SetValue(i, index, 1) 'channel
                    index += 1
                Next

            Catch ex As Exception
                ' Report errors back to the container application
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                Indices = Nothing
            End Try
            Return Indices
        End Get
    End Property

    ''' <summary>
    ''' Returns 0 for every argument.
    ''' </summary>
    Function ValueTag(ByVal Val As Object) As Byte
        ' not sure of this value -- will depend on datadictionary
        Return 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.WRITE_ONLY
        End Get
    End Property

    ''' <summary>
    ''' Resolves every datapoint index the control needs from the unit, refills the six combos with
    ''' the CbwMode allowed values and optionally loads the initial data. Any failure, including Obj
    ''' not being an IUnit in the CType cast, disables the whole control and reports the error; a
    ''' Nothing unit returns without changing anything.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init

        '' Initialize application specifc values 
        Try
            Dim i As Integer
            Dim dev As IUnit = CType(Obj, IUnit)
            Dim dp As IDatapoint
            Dim GrpIndex As Integer
            Dim Combo As ComboBox

            If dev Is Nothing Then Return

            ' GrpIndex is one-based to the end user -- but the enumerator property will return
            '  a zero-based value (enumerators and arrays are zero-based) 
            GrpIndex = m_grpIndex - 1

            ' Name lookups use the zero-based group, so with the default valrevexGrpIndex of 0
            ' GrpIndex is -1. m_PortIndices follows the column order, 0 = port X.
            m_CbwModeIndex = dev.DatapointIndexByName(GrpIndex, "CbwMode")
            m_PortIndices(0) = dev.DatapointIndexByName(GrpIndex, "PortX")
            m_PortIndices(1) = dev.DatapointIndexByName(GrpIndex, "PortA")
            m_PortIndices(2) = dev.DatapointIndexByName(GrpIndex, "PortB")
            m_PortIndices(3) = dev.DatapointIndexByName(GrpIndex, "PortC")
            m_PortIndices(4) = dev.DatapointIndexByName(GrpIndex, "PortD")
            m_PortIndices(5) = dev.DatapointIndexByName(GrpIndex, "PortE")
            m_PortIndices(6) = dev.DatapointIndexByName(GrpIndex, "PortF")

            dp = Nothing
            dp = dev.DatapointByName(GrpIndex, "PortX")
            ' If the PortX lookup returns Nothing, reading InitDpName throws, and Init ends in the
            ' Catch with the control disabled.
            m_initdpindex = dev.DatapointIndexByName(GrpIndex, dp.InitDpName) 'definie el index del init datapoint


            ' Clear and init combo items and aggregates
            For Each Combo In CbwCombos
                ' Clearing first keeps repeated Init calls from duplicating the items.
                Combo.Items.Clear()
            Next

            dp = dev.DatapointByName(GrpIndex, "CbwMode")
            ' Every combo gets the same list in the same order, so an item index means the same
            ' mode in all six combos and matches positions in m_CbwModesArray and
            ' m_CbwModeTagArray. Without a CbwMode datapoint the combos stay empty and both arrays
            ' keep whatever they held before.
            If dp IsNot Nothing Then
                m_CbwModeTagArray = dp.AllowedTags
                m_CbwModesArray = dp.AllowedValues
                For i = 0 To CbwCombos.GetUpperBound(0)
                    For j As Integer = 0 To m_CbwModesArray.Length - 1
                        CbwCombos(i).Items.Add(m_CbwModesArray(j))
                    Next
                Next
            End If

            ' Starts clean. RefreshFromArray itself checks IsEdited, which is recomputed from the
            ' combos and the VTs.
            m_IsEdited = False
            If Data Is Nothing = False Then
                Call RefreshFromArray(Data)
            End If

        Catch ex As Exception
            ' Error will also be displayed via the MainApp Alarm Status Bar
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")

        End Try

    End Sub


    ''' <summary>
    ''' GroupData is indexed by datapoint index, and each element used here is itself an array: six
    ''' mode strings at m_CbwModeIndex and 28 VT values at each port index. Nothing happens while
    ''' the control is disabled or holds any pending edit, so incoming data never overwrites the
    ''' user's work; it is simply not shown until the edits are cancelled or written.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray

        Try
            If GroupData Is Nothing Then Return
            If Me.Enabled = True And Me.IsEdited = False Then
                Dim TempArray As System.Array
                Dim VTsA As System.Array = Nothing
                Dim VTsB As System.Array = Nothing
                Dim VTsC As System.Array = Nothing
                Dim VTsD As System.Array = Nothing
                Dim VTsE As System.Array = Nothing
                Dim VTsF As System.Array = Nothing
                Dim i As Integer, j As Integer
                Dim Vt As CVt
                Dim OldEdited As Boolean
                Dim index As Integer = -1

                ' get new highwaycom status
                TempArray = GroupData.GetValue(m_CbwModeIndex)
                For i = 0 To CbwCombos.GetUpperBound(0)         '0 to 5
                    ' A mode string that is not in the allowed list gives -1, which is stored as
                    ' the confirmed index while the combo selection is left as it is.
                    index = Array.IndexOf(m_CbwModesArray, TempArray.GetValue(i).ToString)
                    ' The confirmed index is recorded before SelectedIndex changes, so the
                    ' SelectedIndexChanged handler finds the selection and the confirmed index
                    ' equal and only redraws, instead of registering a user edit.
                    m_CbwModePrevIndex(i) = index
                    If index > -1 Then
                        If CbwCombos(i).Items.Count > index Then
                            ' Comparing the text avoids setting SelectedIndex, and firing the
                            ' change handler, when the combo already shows that mode.
                            If CbwCombos(i).Text <> CbwCombos(i).Items(index).ToString Then
                                CbwCombos(i).SelectedIndex = index
                            End If
                        End If
                    End If
                Next

                TempArray = GroupData.GetValue(m_PortIndices(0))
                VTsA = GroupData.GetValue(m_PortIndices(1))
                VTsB = GroupData.GetValue(m_PortIndices(2))
                VTsC = GroupData.GetValue(m_PortIndices(3))
                VTsD = GroupData.GetValue(m_PortIndices(4))
                VTsE = GroupData.GetValue(m_PortIndices(5))
                VTsF = GroupData.GetValue(m_PortIndices(6))

                For i = 0 To 6
                    TempArray = GroupData.GetValue(m_PortIndices(i))

                    For j = 0 To NumOfVTs - 1

                        Vt = m_Vts(i, j)

                        If Vt.Edited = False Then
                            ' Convert.ToUInt16 throws for values outside 0–65535, which ends the
                            ' whole refresh in the Catch and leaves the later VTs unloaded.
                            Vt.Value = Convert.ToUInt16(TempArray.GetValue(j))
                            ' Edited is read after the new Value is assigned and before Store is
                            ' called; only VTs flagged by this assignment get an immediate row
                            ' update.
                            OldEdited = Vt.Edited
                            Vt.Store()

                            ' If this values has just become unedited, update the display
                            If OldEdited Then
                                ' Port X (i = 0) is always redrawn here; ports A–F only when the
                                ' mode read through the default property for i - 1 is VT15 or
                                ' StaticTie. The Redraw after the loop refreshes every column in
                                ' any case.
                                If i < 1 OrElse (Me(i - 1) = CbwModes.VT15 Or Me(i - 1) = CbwModes.StaticTie) Then
                                    UpdateVtRowView(i, j)
                                End If
                            End If
                        End If

                    Next
                Next

                Redraw()

            End If

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
        End Try

    End Sub

    ''' <summary>
    ''' Rolls back unsent edits when m_IsEdited is set. Combos return to their confirmed indices,
    ''' edited VTs call Restore, and paste flags and column edit marks are cleared. Because each
    ''' restored selection equals its confirmed index, the change handlers triggered here only
    ''' redraw. If an exception interrupts the rollback, the flag is still cleared and the view
    ''' redrawn.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Dim intcbw As Integer
        Dim inti As Integer
        Dim intj As Integer
        Dim Vt As CVt

        Try

            If m_IsEdited Then

                For intcbw = 0 To CbwCombos.GetUpperBound(0)
                    CbwCombos(intcbw).SelectedIndex = m_CbwModePrevIndex(intcbw)
                Next

                For inti = 0 To 6
                    For intj = 0 To NumOfVTs - 1
                        Vt = m_Vts(inti, intj)
                        If Vt.Edited = True Then Vt.Restore()
                        Vt.HasBeenPasted = False
                    Next
                Next

                For intj = 0 To PortColumns.GetUpperBound(0)
                    PortColumns(intj).CancelEdited()
                Next

                ' Starts at 1 because PortColumnsCbw(0) is never assigned.
                For intj = 1 To PortColumnsCbw.GetUpperBound(0)
                    PortColumnsCbw(intj).CancelEdited()
                Next

                m_IsEdited = False
                Redraw()
            End If

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".Cancel")
            m_IsEdited = False
            Redraw()
        End Try
    End Sub

    ''' <summary>
    ''' Builds the write request and a matching undo record from the current edits; both outputs
    ''' stay Nothing when m_IsEdited is False or on error. Changed combos come first (datapoint
    ''' m_CbwModeIndex, element = combo number, value = combo text), then edited VTs column by
    ''' column (datapoint m_PortIndices(i), element = slot, value = Vt.Value). The undo arrays
    ''' follow the same order with the confirmed mode string and Vt.PrevValue.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure

        ConfigValues = Nothing
        ConfigIndices = Nothing

        If m_IsEdited = False Then Exit Sub

        Try
            Dim i As Integer, j As Integer
            Dim cont As Integer
            Dim countundo As Integer
            Dim index As Integer

            ' Count edits then define configure arrays
            cont = GetConfigureCount()
            countundo = GetUndoCount()

            ConfigIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), cont, 2)
            ConfigValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), cont)

            Dim indexesundo As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int32"), countundo, 2)
            Dim valuesundo As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), countundo)

            ' save CBW Modes
            index = 0
            ' Example: with port B's combo changed and slots 0 and 5 of port X edited, row 0 is
            ' (mode index, 1), row 1 is (PortX index, 0) and row 2 is (PortX index, 5).
            For j = 0 To 5
                If CbwCombos(j).SelectedIndex <> m_CbwModePrevIndex(j) Then
                    ConfigIndices.SetValue(m_CbwModeIndex, index, 0)
                    ConfigIndices.SetValue(j, index, 1)
                    ConfigValues.SetValue(CbwCombos(j).Text, index)
                    index += 1
                End If
            Next

            ' Save VTs
            For i = 0 To 6
                For j = 0 To NumOfVTs - 1
                    Dim Vt As CVt = m_Vts(i, j)
                    If Vt.Edited = True Then
                        ' Unlike DatapointAndArrayIndices, the index is written as stored, without
                        ' adding one.
                        ConfigIndices.SetValue(m_PortIndices(i), index, 0)
                        ConfigIndices.SetValue(j, index, 1)
                        ConfigValues.SetValue(Vt.Value, index)
                        index += 1
                    End If
                Next
            Next

            ' save undo CBW Modes

            index = 0
            For j = 0 To 5
                If CbwCombos(j).SelectedIndex <> m_CbwModePrevIndex(j) Then
                    indexesundo.SetValue(m_CbwModeIndex, index, 0)
                    indexesundo.SetValue(j, index, 1)
                    ' The confirmed index selects the mode string that undoing the write should
                    ' restore.
                    valuesundo.SetValue(m_CbwModesArray(m_CbwModePrevIndex(j)), index)
                    index += 1
                End If
            Next

            ' Save VTs Undo
            For i = 0 To 6
                For j = 0 To NumOfVTs - 1
                    Dim Vt As CVt = m_Vts(i, j)
                    If Vt.Edited = True Then
                        indexesundo.SetValue(m_PortIndices(i), index, 0)
                        indexesundo.SetValue(j, index, 1)
                        valuesundo.SetValue(Vt.PrevValue, index)
                        index += 1
                    End If
                Next
            Next

            ' add a callback for this reset
            UndoValuesCollection.Add(valuesundo)
            UndoIndicesCollection.Add(indexesundo)

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".Configure")
            ConfigValues = Nothing
            ConfigIndices = Nothing

        End Try

    End Sub

    ''' <summary>
    ''' Counts the rows a Configure call needs: one for each combo that differs from its confirmed
    ''' index, one for each edited VT, and one for each port whose current bulk flag differs from
    ''' the old one. Example: two changed combos and three edited VTs give 5. Returns 0 when the
    ''' control is not dirty or if counting throws.
    ''' </summary>
    Private Function GetConfigureCount() As Integer

        Try
            ' Count edits then define configure arrays
            If m_IsEdited = False Then Return 0

            Dim count As Integer = 0

            For i As Integer = 0 To 5
                If CbwCombos(i).SelectedIndex <> m_CbwModePrevIndex(i) Then count += 1
            Next

            For i As Integer = 0 To 6
                For j As Integer = 0 To NumOfVTs - 1
                    If m_Vts(i, j).Edited = True Then count += 1
                Next
            Next

            ' Add an config index for each edited bulk Port (or changed to bulk)
            For i As Integer = 0 To 5
                If m_BulkSetNow(i) <> m_BulkSetOld(i) Then count += 1
            Next

            Return count

        Catch
            Return 0

        End Try

    End Function

    ''' <summary>
    ''' Uses exactly the same rules as GetConfigureCount, so Configure's undo arrays match its
    ''' request arrays in length.
    ''' </summary>
    Private Function GetUndoCount() As Integer

        Try
            ' Count edits then define configure arrays
            If m_IsEdited = False Then Return 0

            Dim count As Integer = 0

            For i As Integer = 0 To 5
                If CbwCombos(i).SelectedIndex <> m_CbwModePrevIndex(i) Then count += 1
            Next

            For i As Integer = 0 To 6
                For j As Integer = 0 To NumOfVTs - 1
                    If m_Vts(i, j).Edited = True Then count += 1
                Next
            Next

            ' Add an config index for each edited bulk Port (or changed to bulk)
            For i As Integer = 0 To 5
                If m_BulkSetNow(i) <> m_BulkSetOld(i) Then count += 1
            Next

            Return count

        Catch
            Return 0

        End Try

    End Function

    ''' <summary>
    ''' Settles a finished write. After full success the current combo selections become the
    ''' confirmed ones, edited VTs call Store, and paste flags and edit marks are cleared, so the
    ''' next IsEdited check finds nothing pending. With ConfigureResult.None, the undo record pushed
    ''' by Configure is dropped and the edits stay in place. Other results, and calls while
    ''' m_IsEdited is False, change nothing; exceptions are swallowed.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Dim cbw As Integer, i As Integer, j As Integer
        Dim Vt As CVt
        Try
            If m_IsEdited Then

                Select Case Result
                    Case ConfigureResult.AllWritesSuccessful

                        ' For "pending" controls, to simulate the refresh from the driver/device
                        For cbw = 0 To CbwCombos.GetUpperBound(0)
                            ' Done before Redraw, so Redraw finds each selection equal to its
                            ' confirmed index and removes the Wheat highlight.
                            m_CbwModePrevIndex(cbw) = CbwCombos(cbw).SelectedIndex
                        Next

                        For i = 0 To 6
                            For j = 0 To NumOfVTs - 1
                                Vt = m_Vts(i, j)
                                If Vt.Edited Then Vt.Store()
                                Vt.HasBeenPasted = False
                            Next
                        Next

                        For i = 0 To PortColumns.GetUpperBound(0)
                            PortColumns(i).CancelEdited()
                        Next

                        For i = 1 To PortColumnsCbw.GetUpperBound(0)
                            PortColumnsCbw(i).CancelEdited()
                        Next

                        m_IsEdited = False
                        Redraw()

                    Case ConfigureResult.None
                        If Me.UndoValuesCollection.Count > 0 Then
                            Me.UndoValuesCollection.Remove(Me.UndoValuesCollection.Count)
                        End If
                        If Me.UndoIndicesCollection.Count > 0 Then
                            Me.UndoIndicesCollection.Remove(Me.UndoIndicesCollection.Count)
                        End If

                End Select
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Hands the most recent undo record to the caller and removes it, last in, first out. Values
    ''' and indices are popped together so the two stacks stay paired. No VT value or combo is
    ''' changed here; only m_IsEdited and the paste flags are cleared. With an empty stack both
    ''' outputs are Nothing.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing

            If UndoValuesCollection.Count > 0 Then
                Values = UndoValuesCollection(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)

                ArrayIndices = UndoIndicesCollection(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)

                m_IsEdited = False
                For i As Integer = 0 To 6
                    For j As Integer = 0 To NumOfVTs - 1
                        m_Vts(i, j).HasBeenPasted = False
                    Next
                Next
            End If

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Applies one pasted value addressed as in DatapointAndArrayIndices; DatapointIndex is
    ''' one-based, so one is subtracted before it is matched. A mode value selects the combo item
    ''' with the same text, and because m_CbwModePrevIndex is not touched, the change handler treats
    ''' this as a user edit. A VT value has &amp;H8080 ORed in, is marked as pasted and is redrawn.
    ''' An ArrayIndex outside the combo or slot range throws and is reported through PassError.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Dim portIndex As Integer
        Dim cbwIndex As Integer
        Dim tsiVal As Integer
        Dim tempVt As CVt

        Try
            portIndex = -1

            Select Case (DatapointIndex - 1)
                Case Me.m_PortIndices(0), m_PortIndices(1), m_PortIndices(2), m_PortIndices(3), m_PortIndices(4), m_PortIndices(5), m_PortIndices(6)
                    portIndex = Array.IndexOf(m_PortIndices, DatapointIndex - 1)
                Case m_CbwModeIndex
                    ' A string that is not among the allowed modes gives -1, which clears the
                    ' combo's selection.
                    cbwIndex = Array.IndexOf(m_CbwModesArray, Value.ToString)
                    If Me.CbwCombos(ArrayIndex).SelectedIndex <> cbwIndex Then
                        Me.CbwCombos(ArrayIndex).SelectedIndex = cbwIndex
                    End If
            End Select

            If portIndex > -1 Then
                tsiVal = CInt(Value)
                ' only send updated values
                If Not m_Vts(portIndex, ArrayIndex).Value.Equals(tsiVal) Then
                    tempVt = m_Vts(portIndex, ArrayIndex)
                    ' Example: a pasted 773 (&H0305) is stored as &H8385. A value whose result
                    ' exceeds 65535 makes Convert.ToUInt16 throw into the Catch.
                    tempVt.Value = Convert.ToUInt16(tsiVal Or &H8080)
                    tempVt.HasBeenPasted = True

                    ' OnValueChange is raised only when the new value leaves the VT flagged as
                    ' edited.
                    If tempVt.Edited Then
                        RaiseEvent OnValueChange()
                    End If

                    UpdateVtRowView(portIndex, ArrayIndex)
                End If
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")

        End Try

    End Sub

    ''' <summary>
    ''' Returns the control to an empty state. Confirmed combo indices and selections become -1, so
    ''' no combo counts as changed. The STS bulk flags are cleared, every column shows "-", each
    ''' slot column is put in block mode and sent behind, and every VT is reset. Exceptions are
    ''' swallowed, so a failure stops the reset at that point.
    ''' </summary>
    Public Sub Reset()

        Try
            Dim intCbw As Integer
            Dim i As Integer, j As Integer
            Dim port As GridColumn
            Dim portcbw As GridColumn

            ' Clear all controls
            For intCbw = 0 To 5
                ' The confirmed index is set before the selection, so the SelectedIndexChanged
                ' handler sees no change to register.
                m_CbwModePrevIndex(intCbw) = -1
                CbwCombos(intCbw).SelectedIndex = -1
                CbwCombos(intCbw).BackColor = SystemColors.Window
            Next

            ' Clear the bulk flags
            If m_STSTypeBulk IsNot Nothing Then
                Array.Clear(m_STSTypeBulk, 0, m_STSTypeBulk.Length)
            End If

            ' Update all Port views
            For Each port In PortColumns
                port.CancelEdited()
                port.Text = "-"
            Next
            For Each portcbw In PortColumnsCbw
                If portcbw IsNot Nothing Then
                    portcbw.CancelEdited()
                    portcbw.Text = "-"
                    portcbw.BlockMode = True
                    portcbw.SendToBack()
                End If
            Next

            ' Now actually reset the TSI
            For i = 0 To 6
                For j = 0 To NumOfVTs - 1
                    m_Vts(i, j).Reset()
                    m_Vts(i, j).HasBeenPasted = False
                Next
            Next

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Like Reset, but keeps m_CbwModePrevIndex and m_STSTypeBulk and calls each column's own Reset
    ''' instead of writing "-". Because the confirmed indices are kept, clearing a combo that had a
    ''' confirmed mode makes it differ from that index. The change handler then treats it as an
    ''' edit, and IsEdited reports true.
    ''' </summary>
    Public Sub ResetData()

        Try
            Dim i As Integer, j As Integer
            Dim port As GridColumn
            Dim portcbw As GridColumn

            ' Clear all controls
            For i = 0 To 5
                CbwCombos(i).SelectedIndex = -1
                CbwCombos(i).BackColor = SystemColors.Window
            Next

            ' Update all Port views
            For Each port In PortColumns
                port.Reset()
            Next
            For Each portcbw In PortColumnsCbw
                If portcbw IsNot Nothing Then
                    portcbw.Reset()
                End If
            Next

            ' Now actually reset the TSI
            For i = 0 To 6
                For j = 0 To NumOfVTs - 1
                    m_Vts(i, j).Reset()
                    m_Vts(i, j).HasBeenPasted = False
                Next
            Next

        Catch
        End Try

    End Sub

#End Region

#Region " Loading and User Changes "

    ''' <summary>
    ''' Default property, so Me(i) reads the mode of combo i, which governs port column i + 1. The
    ''' selected item's text is looked up in m_CbwModesArray and its tag is mapped: tags 1–9 give
    ''' Disabled, VT15, StaticTie, BulkSpe, StaticCbwCross, CbwCross3, CbwCross4, CbwCross6 and
    ''' StsMap in that order. Any other tag, or no selection, gives Disabled.
    ''' </summary>
    Friend Default ReadOnly Property SelectedCbwMode(ByVal portIndex As Integer) As CbwModes
        Get
            ' highwaycom is port A
            If portIndex < 0 Then
                Return CbwModes.VT15
            End If
            ' validate the selection
            If CbwCombos(portIndex).SelectedIndex >= 0 Then
                Select Case m_CbwModeTagArray(Array.IndexOf(m_CbwModesArray, CbwCombos(portIndex).Text))
                    Case 1
                        Return CbwModes.Disabled
                    Case 2
                        Return CbwModes.VT15
                    Case 3
                        Return CbwModes.StaticTie
                    Case 4
                        Return CbwModes.BulkSpe
                    Case 5
                        Return CbwModes.StaticCbwCross
                    Case 6
                        Return CbwModes.CbwCross3
                    Case 7
                        Return CbwModes.CbwCross4
                    Case 8
                        Return CbwModes.CbwCross6
                    Case 9
                        Return CbwModes.StsMap
                    Case Else
                        Return CbwModes.Disabled
                End Select
            Else

                Return CbwModes.Disabled
            End If
        End Get
    End Property

    ' Look at the VTs to determine state of the port
    Public Enum PState
        None
        Some
        All
    End Enum

    ''' <summary>
    ''' Counts the assigned VTs of a column: 0 gives None, all 28 give All, anything in between
    ''' gives Some. The hairpin menus use it to decide whether a column can still take connections.
    ''' </summary>
    Private ReadOnly Property PortState(ByVal port As Integer) As PState
        Get
            Dim count As Integer
            count = 0
            For VtIndex As Integer = 0 To NumOfVTs - 1
                If m_Vts(port, VtIndex).Assigned Then count += 1
            Next
            Select Case count
                Case 0
                    Return PState.None
                Case NumOfVTs
                    Return PState.All
                Case Else
                    Return PState.Some
            End Select
        End Get
    End Property

    ''' <summary>
    ''' True when any of the column's 28 VTs carries this STS number; SetAvailableSts uses it to
    ''' block whole-port connects to an STS already in use.
    ''' </summary>
    Private ReadOnly Property StsUsed(ByVal port As Integer, ByVal sts As Integer) As Boolean
        Get
            For i As Integer = 0 To NumOfVTs - 1
                If m_Vts(port, i).Sts = sts Then Return True
            Next
            Return False
        End Get
    End Property


    ''' <summary>
    ''' Compares two values only on the bits of NotDropped, so the top bit of each byte is ignored.
    ''' For example, &amp;H8285 and &amp;H0205 both mask to &amp;H0205 and match.
    ''' </summary>
    Private Function ValidHairpin(ByVal tsiVal As Integer, ByVal tsiValFar As Integer) As Boolean
        Try
            If (tsiVal And NotDropped) <> (tsiValFar And NotDropped) Then Return False
        Catch
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Packs a target into a 16-bit VT value: the low six bits of sts go into the high byte, and
    ''' the low five bits of vt plus one go into the low byte. &amp;H8080 is ORed in, or &amp;HC080
    ''' for a hairpin. Example: sts 2 and vt 4 give &amp;H0200 Or 5 Or &amp;H8080 = &amp;H8285, or
    ''' &amp;HC285 as a hairpin. Hairpin callers pass a column index 0–6 as sts. The largest
    ''' possible result, &amp;HFFA0, fits a UInt16; if the Catch runs, the function returns 0.
    ''' </summary>
    Private Function GetNewValue(ByVal sts As Integer, ByVal vt As Integer, ByVal hairpin As Boolean) As UInt16

        Try
            If hairpin Then
                Return Convert.ToUInt16(&HC080 Or ((sts And &H3F) << 8) Or ((vt And &H1F) + 1))
            Else
                Return Convert.ToUInt16(&H8080 Or ((sts And &H3F) << 8) Or ((vt And &H1F) + 1))
            End If
        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".SetNewValue")
        End Try

    End Function

    ' The UI needs to be updated when the SPE/CBW maps from 7x4 vt's to 3 spe's
    ' mode is changed from (bulk 3,4,6,12 slots ==> VT or CBWMap (a single slot)

    ' This does 2 private things 
    ' update the ItemHeight for the system and Portx columns, but only when the CBW Column
    '  changes height -- else the overall height does not change and hence the 
    '  range of valid rows if fixed -- only the number of slots are fixed depending
    '  on th mode.  Meaning, the height does not change when changing from a VT to a BulkSpe 
    '  (for instance),but the number of slots do change -- so the extra rows are not accessible
    '  and ARE deleted.

    Private Sub UpdatePortColRows(ByVal cIndex As Integer, ByVal colH As Integer, ByVal nRows As Integer, _
                                  ByVal blkMode As Boolean, ByVal oneCol As Boolean, _
                                  Optional ByVal enabled As Boolean = True)

        Try

            ' A column being enabled is switched on before its layout changes, and a column being
            ' disabled is switched off only after them, so the layout is always applied while the
            ' column is enabled.
            If PortColumns(cIndex).Enabled = False And enabled = True Then
                PortColumns(cIndex).Enabled = enabled
            End If
            ' blkMode goes to the main column and oneCol to the slot column's BlockMode.
            PortColumns(cIndex).BlockMode = blkMode
            PortColumnsCbw(cIndex).BlockMode = oneCol

            ' With oneCol the port is shown in its main column alone: colH-high items, nRows rows,
            ' 72 px wide; the slot column only receives its BlockMode flag. Otherwise the main
            ' column becomes a 36-px list of 28 VT rows of 12 px, and the slot column shows nRows
            ' slots of colH, e.g. 3 slots of 112 px for CbwCross3.
            If oneCol Then

                ' Update both the Column  Item height AND THEN and the number of rows to viewable
                PortColumns(cIndex).ItemHeight = colH
                PortColumns(cIndex).NumberOfRows = nRows
                PortColumns(cIndex).Width = ColBulkWidth

            Else

                PortColumns(cIndex).ItemHeight = ColItemHeight
                PortColumnsCbw(cIndex).ItemHeight = colH

                PortColumns(cIndex).Width = ColNonBulkWidth


                ' Update the number of rows to viewable
                PortColumns(cIndex).NumberOfRows = NumOfVTs
                PortColumnsCbw(cIndex).NumberOfRows = nRows

            End If

            If PortColumns(cIndex).Enabled = True And enabled = False Then
                PortColumns(cIndex).Enabled = enabled
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdatePortColRows")
        End Try


    End Sub

    ''' <summary>
    ''' Writes one VT's text and edit mark into its column. Grid rows are one-based, so slot 0 is
    ''' row 1, and row 0 stays free for entries such as the "Clear" line of UpdateSpeView. The text
    ''' comes from CVt.ToString with the mode that the default property returns for portIndex. An
    ''' edited VT latches m_IsEdited to True; this method never clears it, so any VT edit shown here
    ''' makes Configure and Cancel act.
    ''' </summary>
    Public Sub UpdateVtRowView(ByVal portIndex As Integer, ByVal vtIndex As Integer)
        Try
            PortColumns(portIndex)(vtIndex + 1) = m_Vts(portIndex, vtIndex).ToString(SelectedCbwMode(portIndex), False)
            PortColumns(portIndex).RowEdited(vtIndex + 1) = m_Vts(portIndex, vtIndex).Edited
            If m_Vts(portIndex, vtIndex).Edited Then m_IsEdited = True
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateVtRowView")
        End Try
    End Sub

    ''' <summary>
    ''' Bulk modes show no VT rows; row 0 of the main column gets the single "Clear" entry.
    ''' </summary>
    Public Sub UpdateSpeView(ByVal cIndex As Integer)
        Try
            Dim sStr As String

            ' Remove all items and add a Clear item
            sStr = "Clear"
            PortColumns(cIndex)(0) = sStr 'add just a clear item

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateSpeView")
        End Try
    End Sub

    ''' <summary>
    ''' Fills placeholder text for a cross-mode port, cbw being the column index 1–6 with its bulk
    ''' flag at cbw - 1. A bulk port writes "Clear" into every row of its main column; otherwise the
    ''' slot column gets "VT" in row 1 and "Clear" in rows 2 up to its row count. It relies on
    ''' UpdatePortColRows having set NumberOfRows first.
    ''' </summary>
    Public Sub UpdateCbwRowsView(ByVal cbw As Integer)
        Dim i As Integer
        Try

            If m_BulkSetNow(cbw - 1) Then
                ' a bulk VT column
                For i = 1 To PortColumns(cbw).NumberOfRows
                    PortColumns(cbw)(i) = "Clear"
                Next

            Else
                ' a cbw column for port a vt x,x 
                PortColumnsCbw(cbw)(1) = "VT"
                For i = 2 To PortColumnsCbw(cbw).NumberOfRows
                    PortColumnsCbw(cbw)(i) = "Clear"
                Next
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateCbwRowsView")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the whole view from the combos, the VT objects and the bulk flags: port X's 28 rows
    ''' first, then, for each of ports A–F, the combo highlight, the column layout for the mode and
    ''' the context menu. Only layouts that show VT rows get cmPort, so right-click editing exists
    ''' only there. Every layout keeps the total height at 336 px.
    ''' </summary>
    Private Sub Redraw()
        Try

            Dim vtIndex As Integer    'vt number
            Dim cbwInt As Integer 'cbw number
            For vtIndex = 0 To NumOfVTs - 1
                UpdateVtRowView(0, vtIndex)
            Next

            'Port Column Handlers -- colums are column-based, slots are row-based
            For cbwInt = 1 To PortColumns.GetUpperBound(0)  'from 1 to 6

                ' A changed but unconfirmed mode is highlighted in Wheat while m_IsEdited is set;
                ' a mode equal to its confirmed index returns to the window colour.
                If CbwCombos(cbwInt - 1).SelectedIndex <> Me.m_CbwModePrevIndex(cbwInt - 1) Then
                    If m_IsEdited Then

                        CbwCombos(cbwInt - 1).BackColor = Color.Wheat

                    Else

                        ' this should NEVER happen
                        CbwCombos(cbwInt - 1).BackColor = SystemColors.Window

                    End If
                Else

                    CbwCombos(cbwInt - 1).BackColor = SystemColors.Window

                End If

                Select Case Me(cbwInt - 1)

                    ' CBW_RxPortToTxPort_Disabled
                Case CbwModes.Disabled
                    ' Disabled: one 336-px block row, with the column switched off.
                    UpdatePortColRows(cbwInt, ColumnHeight, 1, True, True, False)

                    PortColumns(cbwInt).ContextMenu = Nothing
                    PortColumnsCbw(cbwInt).ContextMenu = Nothing

                    'CBW_RxPortToTxPort_VT15
                Case CbwModes.VT15, CbwModes.StaticTie
                    ' VT15 and StaticTie: 28 rows of 12 px in one wide column, each row redrawn
                    ' from its VT.
                    UpdatePortColRows(cbwInt, ColItemHeight, NumOfVTs, False, True)
                    For vtIndex = 0 To NumOfVTs - 1
                        UpdateVtRowView(cbwInt, vtIndex)
                    Next

                    PortColumns(cbwInt).ContextMenu = cmPort
                    PortColumnsCbw(cbwInt).ContextMenu = Nothing

                    ' CBW_RxPortToTxPort_BulkSpe
                Case CbwModes.BulkSpe, CbwModes.StaticCbwCross
                    ' Bulk modes: one 336-px row holding only the "Clear" entry; the column stays
                    ' enabled.
                    UpdatePortColRows(cbwInt, ColumnHeight, 1, True, True, True)
                    UpdateSpeView(cbwInt)

                    PortColumns(cbwInt).ContextMenu = Nothing
                    PortColumnsCbw(cbwInt).ContextMenu = Nothing

                    '   CBW_RxPortToDoubleVT
                Case CbwModes.CbwCross3
                    ' CbwCross3: 336 \ 3 = 112-px slots. A bulk port uses the wide main column
                    ' alone; otherwise the 28 VT rows and the three slots sit side by side.
                    UpdatePortColRows(cbwInt, ColumnHeight \ 3, 3, False, Me.m_BulkSetNow(cbwInt - 1), True)
                    Call UpdateCbwRowsView(cbwInt)

                    For vtIndex = 0 To NumOfVTs - 1
                        UpdateVtRowView(cbwInt, vtIndex)
                    Next

                    ' A bulk port has no VT rows to edit, so it gets no menu.
                    If Me.m_BulkSetNow(cbwInt - 1) Then
                        PortColumns(cbwInt).ContextMenu = Nothing
                        PortColumnsCbw(cbwInt).ContextMenu = Nothing
                    Else
                        PortColumns(cbwInt).ContextMenu = cmPort
                        PortColumnsCbw(cbwInt).ContextMenu = Nothing
                    End If

                    '   CBW_RxPortToQuadVT
                Case CbwModes.CbwCross4
                    ' CbwCross4: four slots of 84 px, laid out as for CbwCross3.
                    UpdatePortColRows(cbwInt, ColumnHeight \ 4, 4, False, Me.m_BulkSetNow(cbwInt - 1), True)
                    Call UpdateCbwRowsView(cbwInt)

                    For vtIndex = 0 To NumOfVTs - 1
                        UpdateVtRowView(cbwInt, vtIndex)
                    Next

                    If Me.m_BulkSetNow(cbwInt - 1) Then
                        PortColumns(cbwInt).ContextMenu = Nothing
                        PortColumnsCbw(cbwInt).ContextMenu = Nothing
                    Else
                        PortColumns(cbwInt).ContextMenu = cmPort
                        PortColumnsCbw(cbwInt).ContextMenu = Nothing
                    End If

                    '   CBW_RxPortToOctVT
                Case CbwModes.CbwCross6
                    ' CbwCross6: six slots of 56 px.
                    UpdatePortColRows(cbwInt, ColumnHeight \ 6, 6, False, Me.m_BulkSetNow(cbwInt - 1), True)
                    Call UpdateCbwRowsView(cbwInt)

                    For vtIndex = 0 To NumOfVTs - 1
                        UpdateVtRowView(cbwInt, vtIndex)
                    Next

                    If Me.m_BulkSetNow(cbwInt - 1) Then
                        PortColumns(cbwInt).ContextMenu = Nothing
                        PortColumnsCbw(cbwInt).ContextMenu = Nothing
                    Else
                        PortColumns(cbwInt).ContextMenu = cmPort
                        PortColumnsCbw(cbwInt).ContextMenu = Nothing
                    End If

                    '   CBW_RxPortToDVT
                Case CbwModes.StsMap
                    ' StsMap: twelve slots of 28 px.
                    UpdatePortColRows(cbwInt, ColumnHeight \ 12, 12, False, Me.m_BulkSetNow(cbwInt - 1), True)
                    Call UpdateCbwRowsView(cbwInt)

                    For vtIndex = 0 To NumOfVTs - 1
                        UpdateVtRowView(cbwInt, vtIndex)
                    Next

                    If Me.m_BulkSetNow(cbwInt - 1) Then
                        PortColumns(cbwInt).ContextMenu = Nothing
                        PortColumnsCbw(cbwInt).ContextMenu = Nothing
                    Else
                        PortColumns(cbwInt).ContextMenu = cmPort
                        PortColumnsCbw(cbwInt).ContextMenu = Nothing
                    End If
                Case Else
                    ' Programming error santiy check
                    UpdatePortColRows(cbwInt, ColumnHeight, 1, True, True, False)
                    PortColumns(cbwInt).ContextMenu = Nothing
                    PortColumnsCbw(cbwInt).ContextMenu = Nothing
            End Select

            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

#End Region

#Region " Port Column -- PortA thru F Combo Settings Changed"

    ''' <summary>
    ''' Each combo's handler passes the combo's position in CbwCombos. The event also fires for
    ''' changes made in code by RefreshFromArray, Cancel, SetValue, Reset and ResetData, so all of
    ''' them go through UpdateCbwCombo.
    ''' </summary>
    Private Sub CbwA_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwA.SelectedIndexChanged
        Try
            UpdateCbwCombo(0)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & "CbwA_SelectedValueChanged")
        End Try
    End Sub

    Private Sub CbwB_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwB.SelectedIndexChanged
        Try
            UpdateCbwCombo(1)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & "CbwB_SelectedValueChanged")
        End Try
    End Sub

    Private Sub CbwC_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwC.SelectedIndexChanged
        Try
            UpdateCbwCombo(2)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & "CbwC_SelectedValueChanged")
        End Try
    End Sub
    Private Sub CbwD_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwD.SelectedIndexChanged
        Try
            UpdateCbwCombo(3)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & "CbwD_SelectedValueChanged")
        End Try
    End Sub

    Private Sub CbwE_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwE.SelectedIndexChanged
        Try
            UpdateCbwCombo(4)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & "CbwE_SelectedValueChanged")
        End Try
    End Sub

    Private Sub CbwF_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwF.SelectedIndexChanged
        Try
            UpdateCbwCombo(5)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & "CbwF_SelectedValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Unassigns every assigned VT of one column. A hairpinned VT's far end, found through its Port
    ''' and Vt fields, is unassigned first, while the near VT still holds that link; negative far
    ''' coordinates skip that step.
    ''' </summary>
    Private Sub ClearVTs(ByVal col As Integer)
        Try
            Dim hpPort As Integer = 0
            Dim hpVt As Integer = 0
            Dim vt As CVt

            For vtindex As Integer = 0 To NumOfVTs - 1
                vt = m_Vts(col, vtindex)
                If vt.Assigned Then
                    If vt.Hairpinned Then
                        hpPort = vt.Port
                        hpVt = vt.Vt
                        If hpPort >= 0 And hpVt >= 0 Then UnassignVt(hpPort, hpVt)
                    End If
                    UnassignVt(col, vtindex)
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ClearAllVTAssigns")
        End Try
    End Sub

    ''' <summary>
    ''' Handles a mode change of combo cbw, which governs column cbw + 1. When the selection differs
    ''' from the confirmed index, the new mode decides whether the column's VT assignments are
    ''' cleared: Disabled, BulkSpe and StaticCbwCross always clear them, the cross modes only on a
    ''' bulk port, and VT15 and StaticTie keep them. The control is then marked edited and
    ''' OnValueChange is raised. Redraw runs in every case, including when the change only restores
    ''' the confirmed index.
    ''' </summary>
    Private Sub UpdateCbwCombo(ByVal cbw As Integer)
        Try

            ' Only check those that have changed
            If CbwCombos(cbw).SelectedIndex <> m_CbwModePrevIndex(cbw) Then

                ' Clear any VTs that need it
                Select Case Me(cbw)
                    Case CbwModes.Disabled
                        ' Clear any VTs on the far end are VTs that are assigned there
                        ClearVTs(cbw + 1)
                    Case CbwModes.VT15
                    Case CbwModes.StaticTie
                    Case CbwModes.BulkSpe
                        ' Clear any VTs on the far end are VTs that are assigned there
                        ClearVTs(cbw + 1)
                    Case CbwModes.StaticCbwCross
                        ' Clear any VTs on the far end are VTs that are assigned there
                        ClearVTs(cbw + 1)
                    Case CbwModes.CbwCross3, CbwModes.CbwCross4, CbwModes.CbwCross6, CbwModes.StsMap
                        ' But this mode changes ONLY IF the bulk is set
                        ' Clear any VTs on the far end are VTs that are assigned there
                        If m_BulkSetNow(cbw) Then
                            ClearVTs(cbw + 1)
                        End If
                End Select

                'Register the change
                m_IsEdited = (CbwCombos(cbw).SelectedIndex <> m_CbwModePrevIndex(cbw))

                If m_IsEdited Then
                    RaiseEvent OnValueChange()
                End If
            End If

            ' Redraw
            Redraw()
        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, "TSI.CbwModeChange")
        End Try
    End Sub

#End Region

#Region " Cbw ComboBoxes Enter/Leave Events for Help Status"

    ''' <summary>
    ''' Moving the mouse over a combo shows the help for that port; any failure is ignored.
    ''' </summary>
    Private Sub CbwAEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwA.MouseEnter
        Try
            ShowCbwHelpMsg(0)
        Catch

        End Try

    End Sub

    Private Sub CbwBEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwB.MouseEnter
        Try
            ShowCbwHelpMsg(1)
        Catch

        End Try

    End Sub

    Private Sub CbwCEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwC.MouseEnter
        Try
            ShowCbwHelpMsg(2)
        Catch

        End Try
    End Sub

    Private Sub CbwDEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwD.MouseEnter
        Try
            ShowCbwHelpMsg(3)
        Catch

        End Try
    End Sub

    Private Sub CbwEEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwE.MouseEnter
        Try
            ShowCbwHelpMsg(4)
        Catch

        End Try
    End Sub

    Private Sub CbwFEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwF.MouseEnter
        Try
            ShowCbwHelpMsg(5)
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Builds the help for combo cbw: the port letter for column cbw + 1 and the combo text, then a
    ''' description of the selected mode. A mode without a Case here leaves just the first line; an
    ''' exception clears the help text instead.
    ''' </summary>
    Private Sub ShowCbwHelpMsg(ByVal cbw As Integer)
        Dim s As String
        Try
            ' put mode after port
            s = PortSlotColumn.GetCbwLetter(cbw + 1, True) & " = " & CbwCombos(cbw).Text & vbNewLine

            ' Report the selected (stored value)
            Select Case Me(cbw)
                Case CbwModes.Disabled
                    s = s & "This configurable bandwidth (CBW) port is disabled."

                Case CbwModes.VT15
                    s = s & "This port can drop up to 28 VT1.5s to a SPE-JIF unit."

                Case CbwModes.StaticTie
                    s = s & "This port can tie up to 28 VT1.5s to another ring via SPE/CBW port cable."

                Case CbwModes.BulkSpe
                    s = s & "This CBW port will drop a bulk filled STS-1 to a SPE Unit (ie. DS3, VM40)."

                Case CbwModes.StaticCbwCross
                    s = s & "This CBW port connects to another ring at a JMUX unit.  The payload on the CBW Tie must be bulk filled STS-1 (ie DS3, VM40)."

                    ' CBW_RxPortToDoubleVT
                Case CbwModes.CbwCross3
                    s = s & "This CBW port is configured to drop up to 3 STS-1s"

                    ' CBW_RxPortToQuadVT
                Case CbwModes.CbwCross4
                    s = s & "This CBW port is configured to drop up to 4 STS-1s"

                    ' CBW_RxPortToOctVT
                Case CbwModes.CbwCross6
                    s = s & "This CBW port is configured to drop up to 6 STS-1s"

                    'CBW_RxPortToDVT
                Case CbwModes.StsMap
                    s = s & "This CBW port is configured to drop up to 12 STS-1s"

            End Select

            RaiseEvent OnHelpDescriptionChange(s)

        Catch
            RaiseEvent OnHelpDescriptionChange("")

        End Try
    End Sub

    ''' <summary>
    ''' Leaving any of the six combos clears the help text.
    ''' </summary>
    Private Sub CbwLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbwA.MouseLeave, cbwB.MouseLeave, cbwC.MouseLeave, cbwD.MouseLeave, cbwE.MouseLeave, cbwF.MouseLeave
        Try

            RaiseEvent OnHelpDescriptionChange("")

        Catch
        End Try
    End Sub

#End Region

#Region " PortX Help Dynamic Messages"
    ''' <summary>
    ''' Turns the selected port X cell into help text; Row is the one-based VT number, and a
    ''' negative Row clears the help. Cells are classified by their text: "-" or "bypass", an error
    ''' marker as the last character ("*", "#" or "?"), or a "target,vt" pair.
    ''' </summary>
    Private Sub PortX_SelectionChanged(ByVal Row As Integer) Handles PortX.SelectionChanged
        Dim sa As String
        Dim sa2() As String
        Dim s As String
        Try
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                'PortX, VT#1  is not connected to a VT source
                'PortX, VT#1: 3,7 
                'PortX, VT#1: CBW-A, VT#1
                s = "Port X, VT#" & Row
                sa = PortX(Row)
                If sa = "-" Then

                    'does not show error msg, and is valid
                    s = s & "  is not connected to a VT source"

                ElseIf sa = "bypass" Then

                    s = s & vbNewLine & "This VT is passed thru this node via the OC-12 RJ-45 bypass cable.  This VT is not tied to another ring via the CBWport cable."

                Else

                    sa2 = New String(1) {}

                    'if not the largest possible string that would still be valid -- then its an err message
                    If PortX(Row).EndsWith("*") Then

                        ' we must assume both
                        ' = 3 chars, CBW(A-F), comma, VT(1-12):   "B,4"
                        'or = 8 chars, " STS#" & (1-12), comma, VT(1-12):  "STS#12,4"

                        sa2 = Split(PortX(Row), ",", 2)

                        ' sa2(0) is the text before the first comma, e.g. "3" from "3,7*".
                        s = s & " ERROR:" & vbNewLine & _
                            "This VT is connected to a bulk STS-1 !" & vbNewLine & _
                            "Please clear this VT connection or set STS-1#" & sa2(0) & " type to VT1.5 (see STS-1 Tab)"


                    ElseIf PortX(Row).EndsWith("#") Then
                        'then hairpin with - error
                        s = s & " ERROR:" & vbNewLine & _
                            "This VT hairpin is missing its far-end connection !" & vbNewLine & _
                            "Please clear or redo this hairpin"

                    ElseIf PortX(Row).EndsWith("?") Then

                        'then hairpin with - error
                        sa2 = Split(PortX(Row), ",", 2)
                        ' For "?" cells the far-end text before and after the comma is echoed; a
                        ' cell without a comma shows "?" in place of the VT.
                        s = s & " ERROR:" & vbNewLine & _
                            "The far-end hairpin " & sa2(0) & ","
                        If sa2.Length > 1 Then
                            s = s & sa2(1)
                        Else
                            s = s & "?"
                        End If
                        s = s & " is incorrect !" & vbNewLine & _
                            "Please clear or redo this hairpin"

                    Else

                        'NonBulk case
                        If PortX(Row).Length > 2 Then
                            ' Numeric text before the comma means an STS-1 connection, anything
                            ' else the CBW letter of a hairpin. "3,7" gives "is connected to
                            ' STS-1#3, VT#7", and "B,4" gives "is hairpinned to CBW-B, VT#4".
                            sa2 = Split(PortX(Row), ",", 2)
                            If IsNumeric(sa2(0)) Then
                                s = s & " is connected to STS-1#"
                            Else
                                s = s & " is hairpinned to CBW-"
                            End If
                            s = s & sa2(0) & ", VT#"
                            If sa2.Length > 1 Then
                                s = s & sa2(1)
                            Else
                                s = s & "?"
                            End If

                        Else
                            ' Cells of two characters or fewer are shown as " : ?".
                            s = s & " : ?"

                        End If

                    End If

                End If

                s = s & vbNewLine & "Use Right-Click to edit"
                RaiseEvent OnHelpDescriptionChange(s)
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".PortX_SelectionChanged")
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

#End Region

#Region " PortA,B,C,D,E,F Help Dynamic Messages"

    ''' <summary>
    ''' Each column's handler passes its column index 1–6; failures only clear the help.
    ''' </summary>
    Private Sub PortA_SelectionChanged(ByVal Row As Integer) Handles PortA.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 1)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortB_SelectionChanged(ByVal Row As Integer) Handles PortB.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 2)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortC_SelectionChanged(ByVal Row As Integer) Handles PortC.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 3)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortD_SelectionChanged(ByVal Row As Integer) Handles PortD.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 4)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try

    End Sub

    Private Sub PortE_SelectionChanged(ByVal Row As Integer) Handles PortE.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 5)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortF_SelectionChanged(ByVal Row As Integer) Handles PortF.SelectionChanged
        Try
            ShowPortHelpMsg(Row, 6)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try

    End Sub

    ''' <summary>
    ''' Help for a row of port column cbw (1–6), read through the mode of combo cbw - 1. For
    ''' VT-style ports Row is a VT number; for bulk cross-mode ports it is a slot number. A disabled
    ''' port empties the text, so only the right-click hint is shown.
    ''' </summary>
    Private Sub ShowPortHelpMsg(ByVal Row As Integer, ByVal cbw As Integer)
        Dim s As String
        Try
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")

            Else

                'put mode after port
                'cbw is just first letter in the porticolumn heading -- used for its corresponding VTs
                s = PortSlotColumn.GetCbwLetter(cbw, True)

                Select Case Me(cbw - 1)
                    Case CbwModes.Disabled
                        s = ""

                    Case CbwModes.VT15, CbwModes.StaticTie
                        ' For VT mode, don't preceed VT with the letter
                        ' For Port, display the VT#
                        s = s & ", VT#" & Row
                        ' Other VT cells add nothing beyond the port letter and VT number.
                        If PortColumns(cbw)(Row) = "-" Then

                            'does not show error msg, and is valid
                            s = s & " is not connected to a VT source"

                        ElseIf PortColumns(cbw)(Row) = "bypass" Then

                            s = s & vbNewLine & "This VT is passed thru this node via the OC-12 RJ-45 bypass cable.  This VT is not tied to another ring via the CBWport cable."
                        End If


                    ' Bulk modes show the mode text and the content of the selected row.
                    Case CbwModes.BulkSpe, CbwModes.StaticCbwCross
                        'BulkSpe

                        s = s & " = " & CbwCombos(cbw - 1).Text & ", " _
                            & PortColumns(cbw)(Row)

                    Case CbwModes.CbwCross3, CbwModes.CbwCross4, CbwModes.CbwCross6, CbwModes.StsMap

                        ' A bulk cross port shows its slots in the main column; a non-bulk one
                        ' shows VTs there, while its slots sit in the slot column and get their
                        ' help from ShowPortCbwHelpMsg.
                        If m_BulkSetNow(cbw - 1) Then

                            ' For a bulk port:
                            s = s & " Slot#" & Row



                            If PortColumns(cbw)(Row) = "Clear" Then
                                s = s & " is not assigned to a STS-1"

                            ElseIf PortColumns(cbw)(Row) = "VT" Then
                                s = s & " is set to VT mode"

                            Else
                                s = s & " is connected to " & PortColumns(cbw)(Row)
                            End If

                        Else
                            'For non-bulk port
                            s = s & ", VT#" & Row
                            If PortColumns(cbw)(Row) = "-" Then
                                s = s & " is not connected to a VT source"

                            ElseIf PortColumns(cbw)(Row) = "bypass" Then
                                s = s & vbNewLine & "This VT is passed thru this node via the OC-12 RJ-45 bypass cable.  This VT is not tied to another ring via the CBWport cable."
                            End If

                        End If
                End Select

                s = s & vbNewLine & "Use Right-Click to edit"
                RaiseEvent OnHelpDescriptionChange(s)
            End If

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".ShowPortHelpMsg")
            RaiseEvent OnHelpDescriptionChange("")
        End Try

    End Sub

#End Region

#Region " Cbw Active Ports (6) Help Dynamic Messages"
    Private Sub PortACbw_SelectionChanged(ByVal Row As Integer) Handles PortAcbw.SelectionChanged
        Try
            ShowPortCbwHelpMsg(Row, 1)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try

    End Sub

    Private Sub PortBCbw_SelectionChanged(ByVal Row As Integer) Handles PortBcbw.SelectionChanged
        Try
            ShowPortCbwHelpMsg(Row, 2)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortCCbw_SelectionChanged(ByVal Row As Integer) Handles PortCcbw.SelectionChanged
        Try
            ShowPortCbwHelpMsg(Row, 3)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortDCbw_SelectionChanged(ByVal Row As Integer) Handles PortDcbw.SelectionChanged
        Try
            ShowPortCbwHelpMsg(Row, 4)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortECbw_SelectionChanged(ByVal Row As Integer) Handles PortEcbw.SelectionChanged
        Try
            ShowPortCbwHelpMsg(Row, 5)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub PortFCbw_SelectionChanged(ByVal Row As Integer) Handles PortFcbw.SelectionChanged
        Try
            ShowPortCbwHelpMsg(Row, 6)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    ''' <summary>
    ''' Help for the slot column of port cbw (1–6). Bulk ports show their slots in the main column,
    ''' so this returns without raising any help event and the previous text stays. In cross modes
    ''' the slot's text decides the message, and a connected slot reports the text of the same row
    ''' in the main column. Other modes clear the help.
    ''' </summary>
    Private Sub ShowPortCbwHelpMsg(ByVal Row As Integer, ByVal cbw As Integer)
        Dim s As String
        Try
            If m_BulkSetNow(cbw - 1) Then
                ' Update the Bulk Ports
                Exit Sub
            End If

            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else

                ' For the item below the list, display a different message
                s = ""
                Select Case Me(cbw - 1)

                    Case CbwModes.CbwCross3, CbwModes.CbwCross4, CbwModes.CbwCross6, CbwModes.StsMap

                        s = s & PortSlotColumn.GetCbwLetter(cbw, True) & " Slot#" & Row

                        Select Case PortColumnsCbw(cbw)(Row)
                            Case "Clear"
                                s = s & " is not assigned to a STS-1"

                            Case "VT"
                                s = s & " is set to VT mode"

                            Case Else
                                s = s & " is connected to " & PortColumns(cbw)(Row)

                        End Select

                        s = s & vbNewLine & vbNewLine & "Use Right-Click to edit"

                        RaiseEvent OnHelpDescriptionChange(s)

                    Case Else
                        s = ""
                        RaiseEvent OnHelpDescriptionChange(s)

                End Select
            End If

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".ShowPortCbwHelpMsg")
            RaiseEvent OnHelpDescriptionChange("")
        End Try

    End Sub
#End Region

#Region " Port Column -- PortX's and PortA - F's Context Menu"

    ''' <summary>
    ''' Before the shared port menu opens, finds which column was right-clicked and relabels the VT
    ''' and port items with that column's letters and the clicked row. All six items are re-enabled
    ''' here; which targets can be picked is set by the submenus' own Popup handlers.
    ''' </summary>
    Private Sub cmPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmPort.Popup
        Try
            Dim cbw As Integer
            Dim CbwLetter As String
            Dim SlotCharLetter As String
            Dim ClickedRow As Integer
            Dim SourceControl As GridColumn

            SourceControl = cmPort.SourceControl

            cbw = Array.IndexOf(PortColumns, SourceControl)
            ClickedRow = SourceControl.ClickedRow
            CbwLetter = PortSlotColumn.GetCbwLetter(cbw, True)
            SlotCharLetter = PortSlotColumn.GetCbwLetter(cbw, False)

            ' vt Clear, Connects, HP's
            ClearVt.Text = "Clear " & SlotCharLetter & "," & ClickedRow
            ClearVt.Enabled = True

            ConnectVT.Text = "Connect " & SlotCharLetter & "," & ClickedRow & " to"
            ConnectVT.Enabled = True

            HpVt.Text = "Hairpin " & SlotCharLetter & "," & ClickedRow & " to"
            HpVt.Enabled = True

            ' connects and hairpin port

            ClearPort.Text = "Clear " & CbwLetter
            ClearPort.Enabled = True

            ConnectPort.Text = "Connect " & CbwLetter & " to"
            ConnectPort.Enabled = True

            HpPort.Text = "Hairpin " & CbwLetter & " to"
            HpPort.Enabled = True


        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".Popup")
        End Try

    End Sub

    ''' <summary>
    ''' The submenu is built on its first opening, while it has at most one item. The Click handler
    ''' is attached to the VT items of the first entry before 11 clones of vc1 are added, because
    ''' CloneMenu copies event handlers along with the items. Entry i is labelled STS-1 #i+1, and
    ''' its Index is the STS number that ConnectVT_Click reads. Availability is recomputed on every
    ''' opening.
    ''' </summary>
    Private Sub ConnectVT_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectVT.Popup
        Try

            Dim i As Integer
            Dim item As MenuItem
            If Me.ConnectVT.MenuItems.Count <= 1 Then
                'Add handler to the the item
                For Each item In Me.ConnectVT.MenuItems(0).MenuItems
                    AddHandler item.Click, AddressOf ConnectVT_Click
                Next
                ' For stsX item create submenu and fill it
                For i = 0 To 11
                    If i > 0 Then ' First item already added
                        Me.ConnectVT.MenuItems.Add(Me.vc1.CloneMenu)
                    End If
                    Me.ConnectVT.MenuItems(i).Text = "STS-1 #" & i + 1
                Next
            End If

            ' allow only connects from non used cbw's or used vc1-vc12
            SetAvailableSts(ConnectVT)


        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".ConnectVT_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Built once in the same way from clones of Sts1; here the STS entries themselves carry
    ''' ConnectPort_Click, and an entry's Index is the STS to which the whole port is connected.
    ''' </summary>
    Private Sub ConnectPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectPort.Popup
        Try
            Dim i As Integer
            Dim item As MenuItem
            If Me.ConnectPort.MenuItems.Count <= 1 Then
                'Add handler to the the item
                For Each item In Me.ConnectPort.MenuItems
                    AddHandler item.Click, AddressOf ConnectPort_Click
                Next
                ' For stsX item create submenu and fill it
                For i = 0 To 11
                    If i > 0 Then ' First item already added
                        Me.ConnectPort.MenuItems.Add(Me.Sts1.CloneMenu)
                    End If
                    Me.ConnectPort.MenuItems(i).Text = "STS-1 #" & i + 1
                Next
            End If

            ' allow only connects from non used cbw's or used vc1-vc12
            SetAvailableSts(ConnectPort)

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".ConnectPort_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Sets which of the 12 STS entries of a connect menu can be picked, reading items 0–11, which
    ''' the Popup handlers build before calling it. An entry without subitems (a whole-port connect)
    ''' is disabled if any column already uses that STS. An entry with VT subitems disables each VT
    ''' already taken on that STS, or all of them when all 28 are taken.
    ''' </summary>
    Private Sub SetAvailableSts(ByVal menu As MenuItem)
        Dim i As Integer = 0
        Dim stsitem As MenuItem
        Dim sts As Boolean
        Dim vtused() As Boolean
        Dim res As PState

        Do
            stsitem = menu.MenuItems(i)
            ' An STS flagged bulk is disabled outright and skips every other check.
            stsitem.Enabled = Not m_STSTypeBulk(i)
            If stsitem.Enabled Then
                sts = stsitem.IsParent
                ' Re-created for every STS, so marks from one STS never carry over to the next.
                ReDim vtused(NumOfVTs - 1)
                If Not sts Then
                    ' A single VT cannot take a STS assigned to a cbw column
                    For j As Integer = 0 To PortColumns.GetUpperBound(0)
                        If StsUsed(j, i) Then
                            stsitem.Enabled = False
                            Exit For
                        End If
                    Next
                Else
                    ' A concatenated VT connect selection cannot be done if there
                    '  are not enoug VTs availble on the STS or it is on a CBW column
                    res = VtsUsedForSts(i, vtused)
                    ' With every VT taken, the per-VT pass below is skipped by clearing sts.
                    If res = PState.All Then
                        For Each vt As MenuItem In stsitem.MenuItems
                            vt.Enabled = False
                        Next
                        sts = False
                    End If
                End If
                ' Next deactivate any assigned Vts in vt Menu Item
                If sts Then
                    For v As Integer = 0 To vtused.GetUpperBound(0)
                        stsitem.MenuItems(v).Enabled = Not vtused(v)
                    Next
                End If
            End If
            i += 1
        Loop Until i >= 12
    End Sub

    ' Scan for Sts assignments to a port and report the Vts used
    Private Function VtsUsedForSts(ByVal sts As Integer, ByRef Results() As Boolean) As PState
        ' Marks in Results every VT slot of this STS that a non-hairpinned VT in any column uses;
        ' Results must hold at least 28 entries, as SetAvailableSts provides. count is the number
        ' of such VTs: 28 gives All, 0 gives None, anything else Some. An STS outside 0–11, or an
        ' exception, gives None.
        Dim count As Integer = 0

        Try
            If sts < 0 Or sts > 11 Then
                Return PState.None
            End If

            For col As Integer = 0 To PortColumns.GetUpperBound(0)
                For vt As Integer = 0 To NumOfVTs - 1
                    If Not m_Vts(col, vt).Hairpinned AndAlso (m_Vts(col, vt).Sts = sts) AndAlso (m_Vts(col, vt).Vt >= 0) Then
                        Results(m_Vts(col, vt).Vt) = True
                        count += 1
                    End If
                Next
            Next
            If count = NumOfVTs Then
                Return PState.All
            Else
                If count = 0 Then
                    Return PState.None
                Else
                    Return PState.Some
                End If
            End If
        Catch
        End Try
        Return PState.None
    End Function

    ''' <summary>
    ''' Built once. The first entry's VT items get HpVt_Click, then six clones of hp1 are appended
    ''' at positions 1–6 and labelled through GetCbwLetter. An entry's Index therefore equals the
    ''' target column index that HpVt_Click reads, entry 0 being port X.
    ''' </summary>
    Private Sub HpVT_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpVt.Popup
        Try
            Dim i As Integer
            Dim item As MenuItem
            If Me.HpVt.MenuItems.Count <= 1 Then
                'Add handler to the hairpin on the same port
                For Each item In Me.HpVt.MenuItems(0).MenuItems
                    AddHandler item.Click, AddressOf HpVt_Click
                Next
                ' For port's other than that item create submenu and fill it
                For i = 1 To 6
                    Me.HpVt.MenuItems.Add(Me.hp1.CloneMenu)
                    Me.HpVt.MenuItems(i).Text = PortSlotColumn.GetCbwLetter(i, True)
                Next
            End If

            ' allow only hairpins for not conneceted vts or vts connected to selected port
            SetAvailablePorts(HpVt, True)

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".HpVt_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Built once like the VT hairpin menu, from clones of HpX; here the port entries themselves
    ''' carry HpPort_Click, and their Index is the column to hairpin to.
    ''' </summary>
    Private Sub HpPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpPort.Popup
        Try

            Dim i As Integer
            Dim item As MenuItem
            If Me.HpPort.MenuItems.Count <= 1 Then
                'Add handler to the hairpin on the same port
                For Each item In Me.HpPort.MenuItems
                    AddHandler item.Click, AddressOf HpPort_Click
                Next
                ' For port's other than that item create submenu and fill it
                For i = 1 To 6
                    Me.HpPort.MenuItems.Add(Me.HpX.CloneMenu)
                    Me.HpPort.MenuItems(i).Text = PortSlotColumn.GetCbwLetter(i, True)
                Next
            End If

            ' allow only hairpins for the selected port columns to the clicked port
            SetAvailablePorts(HpPort, False)

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".ConnectPort_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Sets which column entries of a hairpin menu can be picked for the right-clicked column. Port
    ''' X is offered unless it is the source or full; the source column is never offered. Columns
    ''' A–F in Disabled, BulkSpe or StaticCbwCross mode are refused, and cross modes may be refused
    ''' on a bulk port. For VT hairpins (CheckVts), a column qualifies while any VT is free, and its
    ''' already assigned VTs are disabled in the submenu; for port hairpins, only a column with no
    ''' assigned VT qualifies.
    ''' </summary>
    Private Sub SetAvailablePorts(ByVal menu As MenuItem, ByVal CheckVts As Boolean)
        Dim PortIndex As Integer
        ' The submenu is a direct child of cmPort, so its Parent is the context menu whose
        ' SourceControl is the clicked column.
        Dim ctxmenu As ContextMenu = menu.Parent
        Dim SourceControl As GridColumn = ctxmenu.SourceControl

        PortIndex = Array.IndexOf(PortColumns, SourceControl)

        ' Itterate through the other ports to see if that port has an empty VT
        For i As Integer = 0 To 6
            If i = 0 Then
                menu.MenuItems(i).Enabled = Not (i = PortIndex) And Not (PortState(i) = PState.All)
            ElseIf i = PortIndex Then
                ' Cannot connect to yourself - ever
                menu.MenuItems(i).Enabled = False
            Else
                Select Case Me(i - 1)
                    Case CbwModes.Disabled, CbwModes.BulkSpe, CbwModes.StaticCbwCross
                        menu.MenuItems(i).Enabled = False
                    Case CbwModes.CbwCross3, CbwModes.CbwCross4, CbwModes.CbwCross6, CbwModes.StsMap
                        If m_BulkSetNow(i - 1) AndAlso Me(i - 1) >= 5 And Me(i - 1) <= 8 Then
                            menu.MenuItems(i).Enabled = False
                        Else
                            If CheckVts Then
                                ' For VTs - if any the VTs are available, then allow then to hairpin
                                menu.MenuItems(i).Enabled = Not PortState(i) = PState.All
                            Else
                                ' For Ports or STS-1s, only allow those that have none of ther VTs assigned
                                menu.MenuItems(i).Enabled = PortState(i) = PState.None
                            End If
                        End If
                    Case Else
                        ' For VTs - if any the VTs are available, then allow then to hairpin
                        If CheckVts Then
                            menu.MenuItems(i).Enabled = Not PortState(i) = PState.All
                        Else
                            ' For Ports or STS-1s, only allow those that have none of ther VTs assigned
                            menu.MenuItems(i).Enabled = PortState(i) = PState.None
                        End If
                End Select
            End If
            ' Next deactivate any assigned Vts in the ports that are available
            If CheckVts AndAlso menu.MenuItems(i).Enabled Then
                With menu.MenuItems(i)
                    For v As Integer = 0 To NumOfVTs - 1
                        .MenuItems(v).Enabled = Not m_Vts(i, v).Assigned
                    Next
                End With
            End If
        Next
    End Sub


    ''' <summary>
    ''' Unassigns every VT in all seven columns; both ends of each hairpin are among them, so no
    ''' separate far-end step is needed.
    ''' </summary>
    Private Sub ClearTable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearTable.Click
        Try
            For i As Integer = 0 To 6
                For j As Integer = 0 To NumOfVTs - 1
                    If m_Vts(i, j).Assigned Then UnassignVt(i, j)
                Next
            Next
            If Me.IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".ClearTable_Click")
        End Try

    End Sub

    ''' <summary>
    ''' Clears each assigned VT of the clicked column together with the far end of any hairpin, the
    ''' far end first while the link can still be read.
    ''' </summary>
    Private Sub ClearPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearPort.Click
        Try
            Dim Item As MenuItem
            Dim ctxmenu As ContextMenu
            Dim SourceControl As GridColumn
            Dim PortIndex As Integer
            Dim VtIndex As Integer

            Item = sender
            ctxmenu = Item.GetContextMenu
            SourceControl = ctxmenu.SourceControl

            PortIndex = Array.IndexOf(PortColumns, SourceControl)
            For VtIndex = 0 To NumOfVTs - 1
                If m_Vts(PortIndex, VtIndex).Assigned Then
                    ClearHairpin(PortIndex, VtIndex)
                    UnassignVt(PortIndex, VtIndex)
                End If
            Next

            If IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".ClearPort_Click")
        End Try

    End Sub

    Private Sub ClearVt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearVt.Click
        Try
            Dim Item As MenuItem
            Dim ctxmenu As ContextMenu
            Dim SourceControl As GridColumn
            Dim PortIndex As Integer
            Dim VtIndex As Integer

            'sender = the menuItem.
            Item = sender
            'each menu item has a Parent ContextMenu
            ctxmenu = Item.GetContextMenu
            ' the contextMenu has a sourceControl
            SourceControl = ctxmenu.SourceControl

            ' sourceControl is th PortColumn withth the clicked row
            PortIndex = Array.IndexOf(PortColumns, SourceControl)
            ' ClickedRow is one-based; grid row 1 is slot 0.
            VtIndex = SourceControl.ClickedRow - 1

            ' both Hairpin and Sts-vt
            If m_Vts(PortIndex, VtIndex).Assigned Then
                ClearHairpin(PortIndex, VtIndex)
                UnassignVt(PortIndex, VtIndex)
            End If

            If IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".ClearVt_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Unassigns only the far end of a hairpinned VT and leaves the near VT to the caller. It must
    ''' run before the near VT's value is overwritten, because that value holds the far end's Port
    ''' and Vt.
    ''' </summary>
    Private Sub ClearHairpin(ByVal col As Integer, ByVal vt As Integer)
        Try
            Dim tempVt As CVt

            tempVt = m_Vts(col, vt)
            If tempVt.Hairpinned Then
                Dim hpPort As Integer = tempVt.Port
                Dim hpVt As Integer = tempVt.Vt
                If hpPort >= 0 And hpVt >= 0 Then UnassignVt(hpPort, hpVt)
            End If
        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".ClearHairpin")
        End Try
    End Sub

    ''' <summary>
    ''' Writes &amp;HFFFF to an assigned VT and redraws its row; a second call finds the VT
    ''' unassigned and does nothing. There is no Try here, so errors go to the calling handler's
    ''' Catch.
    ''' </summary>
    Private Sub UnassignVt(ByVal port As Integer, ByVal vt As Integer)
        Dim tempVt As CVt
        tempVt = m_Vts(port, vt)
        If tempVt.Assigned Then
            tempVt.Value = Convert.ToUInt16(&HFFFF)
            If tempVt.Edited Then RaiseEvent OnValueChange()
            UpdateVtRowView(port, vt)
        End If
    End Sub

    ''' <summary>
    ''' Connects the clicked VT to one VT of an STS: the parent entry's Index is the STS (0–11), and
    ''' the clicked item's Index is the VT. The far end of an existing hairpin is cleared first so
    ''' it no longer points here. Example: STS-1 #3 with VT item 6 gives GetNewValue(2, 6, False) =
    ''' &amp;H8287.
    ''' </summary>
    Private Sub ConnectVT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectVT.Click
        Try
            Dim FarNearStsMenuItem As MenuItem
            Dim NearVcMenuItem As MenuItem
            Dim ctxmenu As ContextMenu
            Dim SourceControl As GridColumn

            Dim CbwMasterIndex As Integer
            Dim ClickedRow As Integer

            FarNearStsMenuItem = sender
            NearVcMenuItem = CType(FarNearStsMenuItem.Parent, MenuItem)
            ctxmenu = NearVcMenuItem.GetContextMenu
            SourceControl = ctxmenu.SourceControl
            CbwMasterIndex = Array.IndexOf(PortColumns, SourceControl)
            ClickedRow = SourceControl.ClickedRow - 1

            'delete the hairpin to avoid a double hairpin later
            If m_Vts(CbwMasterIndex, ClickedRow).Assigned AndAlso _
                m_Vts(CbwMasterIndex, ClickedRow).Hairpinned Then _
                ClearHairpin(CbwMasterIndex, ClickedRow)
            m_Vts(CbwMasterIndex, ClickedRow).Value = GetNewValue(NearVcMenuItem.Index, FarNearStsMenuItem.Index, False)
            UpdateVtRowView(CbwMasterIndex, ClickedRow)

            If Me.IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".ConnectVT_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Connects all 28 VTs of the clicked column to the chosen STS, VT j to VT j, clearing any
    ''' hairpin far ends first; the entry's Index is the STS.
    ''' </summary>
    Private Sub ConnectPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectPort.Click
        Try
            Dim PortMenuItem As MenuItem
            Dim ctxmenu As ContextMenu
            Dim SourceControl As GridColumn
            Dim VtIndex As Integer

            Dim CbwMasterIndex As Integer

            PortMenuItem = sender
            ctxmenu = PortMenuItem.GetContextMenu
            SourceControl = ctxmenu.SourceControl
            CbwMasterIndex = Array.IndexOf(PortColumns, SourceControl)

            'delete the hairpin to avoid a double hairpin later
            For VtIndex = 0 To NumOfVTs - 1
                If m_Vts(CbwMasterIndex, VtIndex).Assigned AndAlso _
                    m_Vts(CbwMasterIndex, VtIndex).Hairpinned Then _
                    ClearHairpin(CbwMasterIndex, VtIndex)
                m_Vts(CbwMasterIndex, VtIndex).Value = GetNewValue(PortMenuItem.Index, VtIndex, False)
                UpdateVtRowView(CbwMasterIndex, VtIndex)
            Next
            If Me.IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".ConnectPort_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Hairpins the clicked VT to a VT of another column: the parent entry's Index is the far
    ''' column, and the clicked item's Index is the far VT. Each end gets a hairpin value naming the
    ''' other, after any hairpin it already had is cleared. Example: column 2 row 5 (slot 4) to
    ''' column 3 slot 6 stores &amp;HC387 at the near end and &amp;HC285 at the far end.
    ''' </summary>
    Private Sub HpVt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpVt.Click
        Try
            Dim FarNearStsMenuItem As MenuItem
            Dim NearVcMenuItem As MenuItem
            Dim ctxmenu As ContextMenu
            Dim SourceControl As GridColumn

            Dim CbwMasterIndex As Integer
            Dim VtIndex As Integer

            Dim FarStartVt As CVt
            Dim NearStartVt As CVt
            Dim FarCbwMasterIndex As Integer
            Dim FarVtIndex As Integer

            FarNearStsMenuItem = sender
            NearVcMenuItem = CType(FarNearStsMenuItem.Parent, MenuItem)
            ctxmenu = NearVcMenuItem.GetContextMenu
            SourceControl = ctxmenu.SourceControl

            CbwMasterIndex = Array.IndexOf(PortColumns, SourceControl)
            VtIndex = SourceControl.ClickedRow - 1

            ' create the new value based on clicked cbw/vt vs. selected FarNear VT
            NearStartVt = m_Vts(CbwMasterIndex, VtIndex)
            FarCbwMasterIndex = NearVcMenuItem.Index
            FarVtIndex = FarNearStsMenuItem.Index

            If NearStartVt.Assigned AndAlso NearStartVt.Hairpinned Then
                ClearHairpin(CbwMasterIndex, VtIndex)
            End If

            NearStartVt.Value = GetNewValue(FarCbwMasterIndex, FarVtIndex, True)
            UpdateVtRowView(CbwMasterIndex, VtIndex)

            ' New add new VT on the other end
            FarStartVt = m_Vts(FarCbwMasterIndex, FarVtIndex)
            ' The far VT's own earlier hairpin is cleared before it is overwritten; otherwise its
            ' former partner would keep a link to it.
            If FarStartVt.Assigned AndAlso FarStartVt.Hairpinned Then
                ClearHairpin(FarCbwMasterIndex, FarVtIndex)
            End If

            FarStartVt.Value = GetNewValue(CbwMasterIndex, VtIndex, True)
            UpdateVtRowView(FarCbwMasterIndex, FarVtIndex)

            If Me.IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".HpVt_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Hairpins every slot of the clicked column to the same slot of the chosen column, clearing
    ''' old hairpins at both ends before each pair is written.
    ''' </summary>
    Private Sub HpPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpPort.Click
        Try
            Dim PortMenuItem As MenuItem
            Dim ctxmenu As ContextMenu
            Dim SourceControl As GridColumn

            Dim CbwMasterIndex As Integer
            Dim CbwHpIndex As Integer
            Dim VtIndex As Integer

            PortMenuItem = sender
            ctxmenu = PortMenuItem.GetContextMenu
            SourceControl = ctxmenu.SourceControl

            CbwMasterIndex = Array.IndexOf(PortColumns, SourceControl)
            CbwHpIndex = PortMenuItem.Index

            For VtIndex = 0 To NumOfVTs - 1

                ' create the new value based on near port -> far port
                If m_Vts(CbwMasterIndex, VtIndex).Assigned AndAlso _
                   m_Vts(CbwMasterIndex, VtIndex).Hairpinned Then
                    ClearHairpin(CbwMasterIndex, VtIndex)
                End If

                m_Vts(CbwMasterIndex, VtIndex).Value = GetNewValue(CbwHpIndex, VtIndex, True)
                UpdateVtRowView(CbwMasterIndex, VtIndex)

                ' New add new VTs on the other end
                If m_Vts(CbwHpIndex, VtIndex).Assigned AndAlso _
                   m_Vts(CbwHpIndex, VtIndex).Hairpinned Then
                    ClearHairpin(CbwHpIndex, VtIndex)
                End If

                m_Vts(CbwHpIndex, VtIndex).Value = GetNewValue(CbwMasterIndex, VtIndex, True)
                UpdateVtRowView(CbwHpIndex, VtIndex)
            Next

            If Me.IsEdited Then
                RaiseEvent OnValueChange()
            End If

        Catch ex As Exception
            ' Report errors back to the container application
            RaiseEvent PassError(ex, Me.Name & ".HpPort_Click")
        End Try
    End Sub

#End Region

End Class
