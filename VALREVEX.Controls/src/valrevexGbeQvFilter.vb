' Shows and edits a per-port QVLAN filtering word for one of eight ports, chosen by dpArrayIndex,
' as three check boxes. Init finds the datapoint in the unit's group, and RefreshFromArray loads
' the eight device words into QfModeVal and QfModeNow. The check-box handlers flip bits in
' QfModeNow, and Redraw writes the bits back into the boxes with their handlers detached. A port
' whose QfModeNow differs from QfModeVal is a pending edit: Configure turns those ports into value
' and index arrays and pushes the old words onto parallel undo collections, which ConfigureDone
' and Undo pop. SetGui picks one of three layouts from UnitOption, FirmwareVersion and the port
' mode string.
Imports System.Windows.Forms
Imports VALREVEX.Service.Data
Public Class valrevexGbeQvFilter
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl
    'Allows Groups to distinguish their controls
    Public grpindex As Integer = 0       ' The subscription group index for this Datapoint

    Private dpName As String         'This name must correspond to a name in the units.xml file like "ActualPortMaxTxRatevString"
    ''' <summary>
    ''' Position of dpName in the group's datapoint list as returned by DatapointIndexByName; -1
    ''' means the device lacks it, and RefreshFromArray then returns at once.
    ''' </summary>
    Private QfModeIndex As Integer
    ''' <summary>
    ''' Working copy of the eight per-port words, indices 0 to 7, that the boxes edit. Both
    ''' &amp;HC000 bits set means filtering is on, bit &amp;H1 set means untagged input is refused,
    ''' bit &amp;H2 set means tagged input is refused, and bit &amp;H80 only feeds the override help
    ''' text.
    ''' </summary>
    Private QfModeNow(7) As Integer
    ''' <summary>
    ''' Last words loaded from the device; a port counts as edited exactly when its QfModeNow entry
    ''' differs from its entry here.
    ''' </summary>
    Private QfModeVal(7) As Integer

    ''' <summary>
    ''' Raised with the filtering-enabled state when a new port is selected and its device word is
    ''' nonzero, or when the enable box is toggled in the older layouts.
    ''' </summary>
    Public Delegate Sub OnQFilterChangedEventHandler(ByVal Enabled As Boolean)
    Public Event OnQFilterChanged As OnQFilterChangedEventHandler
    ''' <summary>
    ''' Raised only in the Dot1Q layout (UnitOption above 1 or firmware above 63), from the untagged
    ''' handler, Redraw and Cancel.
    ''' </summary>
    Public Delegate Sub OnAllowUntaggedChangedEventHandler(ByVal allow As Boolean)
    Public Event OnAllowUntaggedChanged As OnAllowUntaggedChangedEventHandler
    ''' <summary>
    ''' Raised under the same Dot1Q condition as the untagged event, from the tagged handler, Redraw
    ''' and Cancel.
    ''' </summary>
    Public Delegate Sub OnAllowTaggedChangedEventHandler(ByVal Allow As Boolean)
    Public Event OnAllowTaggedChanged As OnAllowTaggedChangedEventHandler
    ''' <summary>
    ''' Undo indices pushed by each Configure, kept in step with UndoValuesCollection; the newest
    ''' entry is last, and since Collection is one-based it is read and removed at index Count.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection
    'State variables
    Private m_IsEdited As Boolean = False
    ''' <summary>
    ''' Selected port, 0 to 7, or -1 until dpArrayIndex is set; Redraw and the help handlers do
    ''' nothing while it is negative.
    ''' </summary>
    Private m_PortNumber As Integer = -1
    ''' <summary>
    ''' Stays -1 until set, which selects the oldest layout in SetGui unless UnitOption is above 1.
    ''' </summary>
    Private m_FirmwareVersion As Integer = -1
    ''' <summary>
    ''' 0 and 1 leave the layout to the firmware version; any value above 1 forces the Dot1Q layout
    ''' whatever the firmware.
    ''' </summary>
    Private m_UnitOption As Integer = 0
    ''' <summary>
    ''' Mode string per port, such as "Q-Access" or "P-Trunk"; filled with empty strings in the
    ''' constructor so Contains and Select Case never meet Nothing.
    ''' </summary>
    Private m_PortMode(7) As String

    Public Sub New()
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Dim i As Integer
        For i = 0 To m_PortMode.GetUpperBound(0)
            m_PortMode(i) = String.Empty
        Next i
        'AddHandler in the event functions sot that they are properly handled by VSOE
        AddHandler EnableFiltering.CheckedChanged, AddressOf Filtering_CheckedChanged
        ' Each MouseEnter publishes a help string for the hovered box, and each MouseLeave clears
        ' it through CellLeave.
        AddHandler EnableFiltering.MouseEnter, AddressOf FilteringEnter
        AddHandler EnableFiltering.MouseLeave, AddressOf CellLeave
        AddHandler AllowTagged.CheckedChanged, AddressOf AllowTagged_CheckedChanged
        AddHandler AllowTagged.MouseEnter, AddressOf AllowTaggedEnter
        AddHandler AllowTagged.MouseLeave, AddressOf CellLeave
        AddHandler AllowUntagged.CheckedChanged, AddressOf AllowUntagged_CheckedChanged
        AddHandler AllowUntagged.MouseEnter, AddressOf AllowUntaggedEnter
        AddHandler AllowUntagged.MouseLeave, AddressOf CellLeave
        AddHandler OverrideVid.MouseEnter, AddressOf OverrideEnter
        AddHandler OverrideVid.MouseLeave, AddressOf CellLeave
    End Sub


    ''' <summary>
    ''' The subscription group index for this datapoint
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.DefaultValue(0)> _
        <System.ComponentModel.Description("The subscription group index for this datapoint")> Public Property valrevexGrpIndex() As Integer

        Get
            valrevexGrpIndex = Me.grpindex
        End Get

        Set(ByVal Value As Integer)
            grpindex = Value
        End Set

    End Property

    ''' <summary>
    ''' The datapoint name from units.xml this control binds to
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> Public Property valrevexDpName() As String

        Get
            Return Me.dpName
        End Get

        Set(ByVal Value As String)
            Me.dpName = Value
        End Set

    End Property

    ''' <summary>
    ''' The subscription datapoint array index for this datapoint
    ''' </summary>
    <System.ComponentModel.DefaultValue(-1)> _
    <System.ComponentModel.Description("The subscription datapoint array index for this datapoint")> _
    <System.ComponentModel.Category("_VistaNET")> _
    Public Property dpArrayIndex() As Integer
        Get
            Return m_PortNumber
        End Get
        Set(ByVal value As Integer)
            ' Only a real change to a port from 0 to 7 is taken; -1 or anything past the array is
            ' ignored, so m_PortNumber stays in range once set. A device word of &HC001 reports
            ' True here, &H0001 reports False, and 0 raises nothing.
            If (m_PortNumber <> value AndAlso value > -1 AndAlso value <= QfModeVal.GetUpperBound(0)) Then
                m_PortNumber = value
                If (QfModeVal(m_PortNumber) <> 0) Then
                    RaiseEvent OnQFilterChanged((QfModeVal(m_PortNumber) And &HC000) = &HC000)
                End If
                'now redraw the control
                If (Me.Visible) Then
                    ' SetGui is not rerun here, so the layout stays the one last applied; Redraw
                    ' only refreshes the boxes and is skipped while hidden.
                    Redraw()
                End If
            End If
        End Set
    End Property
    Public Property FirmwareVersion() As Integer
        Set(ByVal value As Integer)
            ' A new firmware value reapplies the layout for the current port's mode, since SetGui
            ' branches on it; before a port is chosen the value is only stored.
            If (m_FirmwareVersion <> value) Then
                m_FirmwareVersion = value
                'ignore the value if the control is does not yet exist correctly
                If (m_PortNumber > -1) Then

                    'now redraw the control
                    SetGui(m_PortMode(m_PortNumber))
                    If (Me.Visible) Then
                        Redraw()
                    End If
                End If
            End If
        End Set
        Get
            Return m_FirmwareVersion
        End Get
    End Property
    Public Property UnitOption() As Integer
        Set(ByVal value As Integer)
            ' Same pattern as FirmwareVersion: the layout is reapplied only once a port is
            ' selected.
            If (m_UnitOption <> value) Then
                m_UnitOption = value
                'ignore the value if the control is does not yet exist correctly
                If (m_PortNumber > -1) Then
                    'now redraw the control
                    SetGui(m_PortMode(m_PortNumber))
                    If (Me.Visible) Then
                        Redraw()
                    End If
                End If
            End If
        End Set
        Get
            Return m_UnitOption
        End Get
    End Property
    ''' <summary>
    ''' Default property indexed by port. The setter ignores an index outside 0 to 7 and Nothing,
    ''' stores the mode and applies SetGui with it at once, whichever port idx names; the getter
    ''' returns an empty string for an out-of-range index.
    ''' </summary>
    Default Public Property PortMode(ByVal idx As Integer) As String
        Set(ByVal value As String)
            'Do it
            If (((idx > -1) And (idx <= m_PortMode.GetUpperBound(0))) AndAlso (value IsNot Nothing)) Then

                m_PortMode(idx) = value

                'Set the GUI state before we try and redraw the control
                SetGui(value)
                'now redraw the control
                If (Me.Visible) Then
                    Redraw()
                End If
            End If
        End Set
        Get
            'Do it
            If ((idx > -1) And (idx <= m_PortMode.GetUpperBound(0))) Then
                PortMode = m_PortMode(idx)
            Else
                PortMode = String.Empty
            End If
        End Get
    End Property
    'Share the method with the Init and the Firmware propery set function
    Private Sub SetGui(ByVal portmode As String)
        ' Three layouts: Dot1Q when UnitOption is above 1 or firmware is 64 or more, then firmware
        ' 32 to 63, then anything older. The two older branches read rFilteringEnabledNow, so
        ' m_PortNumber must already be 0 to 7; otherwise the index error goes to PassError.
        Try
            'this is a Gbe and is somewhat special
            'verion 64+ are dot1q version and the prior version are 802.11 main releases
            'unit option 0 means normal vista, option 1 means this is an old monarch unit
            'Option 2 in Monarch means it is a new 2300 and newer monarch that has been upgraded to support switching
            If ((m_UnitOption > 1) OrElse (m_FirmwareVersion >= 64)) Then
                EnableFiltering.Text = "Enable QVLAN Filtering (Dot1Q Mode)"
                ' In the Dot1Q layout filtering follows the port mode, so EnableFiltering1,
                ' checked from the mode, is raised to the top of the z-order instead of the live
                ' EnableFiltering box.
                EnableFiltering1.BringToFront()
                AllowTagged.Text = "Allow input of tagged frames"
                Select Case portmode
                    ' Access modes keep the live tagged and untagged boxes on top, so both stay
                    ' editable; only the untagged wording differs between P and Q.
                    Case "P-Access"
                        EnableFiltering1.Checked = False
                        AllowUntagged.Text = "Allow input of untagged frames"
                        AllowUntagged.BringToFront()
                        AllowTagged.BringToFront()
                    Case "Q-Access"
                        EnableFiltering1.Checked = True
                        AllowUntagged.Text = "Allow input of untagged frames and apply Default QVLAN ID"
                        AllowUntagged.BringToFront()
                        AllowTagged.BringToFront()
                    ' Trunk modes raise AllowTagged1 fixed at checked; P-Trunk and QinP-Trunk also
                    ' raise AllowUntagged1 fixed at unchecked, while Q-Trunk keeps the live
                    ' untagged box.
                    Case "P-Trunk"
                        EnableFiltering1.Checked = False
                        AllowUntagged.Text = "Allow input of untagged frames"
                        AllowUntagged1.Checked = False
                        AllowUntagged1.BringToFront()
                        AllowTagged1.Checked = True
                        AllowTagged1.BringToFront()
                    Case "Q-Trunk"
                        EnableFiltering1.Checked = True
                        AllowUntagged.Text = "Allow input of untagged frames and apply Default QVLAN ID"
                        AllowUntagged.BringToFront()
                        AllowTagged1.Checked = True
                        AllowTagged1.BringToFront()
                    Case "QinP-Trunk"
                        EnableFiltering1.Checked = True
                        AllowUntagged.Text = "Allow input of untagged frames and apply Default QVLAN ID"
                        AllowUntagged1.Checked = False
                        AllowUntagged1.BringToFront()
                        AllowTagged1.Checked = True
                        AllowTagged1.BringToFront()
                    ' An empty or unrecognised mode is laid out like P-Access.
                    Case Else
                        EnableFiltering1.Checked = False
                        AllowUntagged.Text = "Allow input of untagged frames"
                        AllowUntagged.BringToFront()
                        AllowTagged.BringToFront()
                End Select
                OverrideVid.Visible = False
            ElseIf (m_FirmwareVersion >= 32) Then
                EnableFiltering.Text = "Enable QVLAN Filtering"
                EnableFiltering.BringToFront()
                AllowTagged.Text = "Allow input of tagged frames"
                AllowTagged.BringToFront()
                If (rFilteringEnabledNow) Then
                    AllowUntagged.Text = "Allow input of untagged frames and apply Default QVLAN ID"
                Else
                    AllowUntagged.Text = "Allow input of untagged frames"
                End If
                AllowUntagged.BringToFront()

                OverrideVid.Visible = False
            Else
                EnableFiltering.Text = "Enable QVLAN Filtering"
                EnableFiltering.BringToFront()
                AllowTagged.Text = "Allow input of tagged frames"
                AllowTagged.BringToFront()
                If (rFilteringEnabledNow) Then
                    AllowUntagged.Text = "Allow input of untagged frames and apply Default QVLAN ID"
                Else
                    AllowUntagged.Text = "Allow input of untagged frames"
                End If
                AllowUntagged.BringToFront()
                ' Only firmware below 32, including the unset -1, shows the OverrideVid box.
                OverrideVid.Visible = True
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetGui")
        End Try
    End Sub
    ''' <summary>
    ''' True only when both bits of &amp;HC000 are set, so &amp;H4000 alone reads as disabled. Like
    ''' every r property here it indexes by m_PortNumber and throws while no port is selected.
    ''' </summary>
    Public ReadOnly Property rFilteringEnabledNow() As Boolean
        Get
            'Set to current value
            Return (QfModeNow(m_PortNumber) And &HC000) = &HC000
        End Get
    End Property
    ''' <summary>
    ''' Compares only the two filtering bits of the working and device words of the selected port.
    ''' </summary>
    Public ReadOnly Property rFilteringIsEdited() As Boolean
        Get
            'Set to current value
            Return (QfModeNow(m_PortNumber) And &HC000) <> (QfModeVal(m_PortNumber) And &HC000)
        End Get
    End Property
    ''' <summary>
    ''' Inverted sense: &amp;H1 clear means untagged input is allowed, so a word of 1 reads False.
    ''' </summary>
    Public ReadOnly Property rAllowUntaggedNow() As Boolean
        Get
            'Set to current value
            Return (QfModeNow(m_PortNumber) And &H1) = &H0
        End Get
    End Property
    Public ReadOnly Property rAllowUntaggedIsEdited() As Boolean
        Get
            'Set to current value
            Return (QfModeNow(m_PortNumber) And &H1) <> (QfModeVal(m_PortNumber) And &H1)
        End Get
    End Property
    ''' <summary>
    ''' Inverted sense: &amp;H2 clear means tagged input is allowed, so a word of 1 reads True and
    ''' &amp;H3 reads False.
    ''' </summary>
    Public ReadOnly Property rAllowTaggedNow() As Boolean
        Get
            'Set to current value
            Return (QfModeNow(m_PortNumber) And &H2) = &H0
        End Get
    End Property
    Public ReadOnly Property rAllowTaggedIsEdited() As Boolean
        Get
            'Set to current value
            Return (QfModeNow(m_PortNumber) And &H2) <> (QfModeVal(m_PortNumber) And &H2)
        End Get
    End Property
    ''' <summary>
    ''' Returns the working words of changed ports only, across all eight ports and in port order.
    ''' If ports 2 and 5 differ, Values gets two entries; if the flag is set but nothing differs it
    ''' gets a zero-length array, and Nothing when not edited.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Try
            If (m_IsEdited) Then
                ' Scratch sized for the case where all eight ports changed, then copied into an
                ' array of exactly cnt entries.
                Dim valTemp As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), 8)
                'first loop through and identify the number of values that have changed
                Dim cnt As Integer
                cnt = 0

                Dim i As Integer
                For i = 0 To 7
                    If (Me.QfModeNow(i) <> Me.QfModeVal(i)) Then
                        valTemp.SetValue(Me.QfModeNow(i), cnt)
                        cnt = cnt + 1
                    End If
                Next
                Values = System.Array.CreateInstance(System.Type.GetType("System.Object"), cnt)
                For i = 0 To cnt - 1
                    Values.SetValue(valTemp.GetValue(i), i)
                Next
            Else
                Values = Nothing
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetValueArray")
        End Try
    End Sub

    ''' <summary>
    ''' Companion to GetValueArray: row k holds (QfModeIndex, port) for the k-th changed port in the
    ''' same order, so the two results line up row for row.
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Try
            If (m_IsEdited) Then
                Dim IdxTemp As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), 8, 2)
                'first loop through and identify the number of values that have changed
                Dim cnt As Integer
                cnt = 0

                Dim ii As Integer
                For ii = 0 To 7
                    If (Me.QfModeNow(ii) <> Me.QfModeVal(ii)) Then
                        IdxTemp.SetValue(Me.QfModeIndex, cnt, 0)
                        IdxTemp.SetValue(ii, cnt, 1)

                        cnt = cnt + 1
                    End If
                Next
                ArrayIndices = System.Array.CreateInstance(System.Type.GetType("System.Object"), cnt, 2)
                For ii = 0 To cnt - 1
                    ArrayIndices.SetValue(IdxTemp.GetValue(ii, 0), ii, 0)
                    ArrayIndices.SetValue(IdxTemp.GetValue(ii, 1), ii, 1)
                Next
            Else
                ArrayIndices = Nothing
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetIndicesArray")
        End Try
    End Sub


    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.valrevexGbeQvLanFiltering
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            GroupIndex = grpindex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = m_IsEdited
        End Get
    End Property

    'returns the number of datapoint values that must be configured for this control (usually one or the actual number of array items)
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ' BothSides is not used; the count is the number of ports whose working word differs, or 0
        ' when not edited.
        ConfigureCount = GetConfigureCount()
    End Function
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If (UndoValuesCollection.Count = 0) Then
                UndoCount = 0
            Else
                ' Length of the newest undo entry, i.e. how many ports the last unreverted
                ' Configure changed.
                UndoCount = DirectCast(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array).Length
            End If
        End Get
    End Property

    ''' <summary>
    ''' Lists all eight ports, not only changed ones, with the datapoint index stored one-based
    ''' (QfModeIndex + 1) in column 0 and the port in column 1; SetValue subtracts 1 from this kind
    ''' of index. QfModeIndex 3 gives rows (4,0) through (4,7).
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Try

                Dim Count As Integer
                Count = 8
                Dim ArrTemp As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int32"), Count, 2)
                Dim Idxloop As Integer
                Idxloop = 0
                Dim Loop0 As Integer
                For Loop0 = 0 To 7
                    ArrTemp.SetValue(QfModeIndex + 1, Idxloop, 0)
                    ArrTemp.SetValue(Loop0, Idxloop, 1)
                    Idxloop = Idxloop + 1
                Next

                DatapointAndArrayIndices = ArrTemp
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                DatapointAndArrayIndices = Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Returns 0 for any input.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        ValueTag = 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Access = DatapointAccess.ReadOnly
        End Get
    End Property

    ''' <summary>
    ''' Obj must be an IUnit; the group is picked one-based by grpindex and the datapoint by dpName.
    ''' When the datapoint is found, the edited flag is cleared first so that RefreshFromArray,
    ''' which skips while editing, loads Data.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim Grp As IGroup
        Dim Un As IUnit

        Try
            Un = Obj
            Grp = Un.Groups(grpindex - 1)

            'Set the DP array index for this control here.  If it is <0 then something bad happened
            QfModeIndex = Grp.DatapointIndexByName(dpName)

            'if everything was right then this datapoint exists on the connected device
            If (QfModeIndex > -1) Then
                'Update the control state from the contents of the 
                m_IsEdited = False
                Me.Enabled = True
                If (Not Data Is Nothing) Then
                    RefreshFromArray(Data)
                End If
            End If

        Catch ex As Exception
            ' A failed cast, group lookup or refresh leaves the control disabled, and
            ' RefreshFromArray loads only while Enabled.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub


    ''' <summary>
    ''' Restores every port's working word from the device copy and clears the edited flag. In the
    ''' Dot1Q layout the tagged and untagged events are first raised with the still-edited values;
    ''' Redraw then raises them again with the restored values wherever a box differs from the
    ''' restored bits.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            'Something changed
            If (m_IsEdited) Then
                If (m_UnitOption > 1) OrElse m_FirmwareVersion > 63 Then
                    If (rAllowTaggedIsEdited) Then
                        RaiseEvent OnAllowTaggedChanged(rAllowTaggedNow)
                    End If
                    If (rAllowUntaggedIsEdited) Then
                        RaiseEvent OnAllowUntaggedChanged(rAllowUntaggedNow)
                    End If
                End If
                Dim i As Integer
                For i = 0 To 7
                    Me.QfModeNow(i) = Me.QfModeVal(i)
                Next
                m_IsEdited = False
                Me.Redraw()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Cancel")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the write for every changed port and records the matching undo entry. Both outputs
    ''' start as Nothing, which is what the caller gets when nothing is edited or an error occurs
    ''' before they are created.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing

        Try
            If Not (m_IsEdited) Then Exit Sub

            ' Both counts equal the number of differing ports, so all four arrays have the same
            ' length; edits on ports 0 and 6 give two rows each.
            Dim ConfigCnt As Integer = GetConfigureCount()
            Dim UndoCnt As Integer = GetUndoCount()
            ConfigIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), ConfigCnt, 2)
            ConfigValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), ConfigCnt)
            Dim i As Integer
            Dim UndoInd As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int32"), UndoCnt, 2)
            Dim UndoVal As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), UndoCnt)
            Dim Idx As Integer = 0
            For i = 0 To 7
                If (Me.QfModeNow(i) <> Me.QfModeVal(i)) Then
                    ' Both loops walk ports 0 to 7 with the same test, so row k of the config
                    ' arrays and row k of the undo arrays refer to the same port.
                    ConfigIndices.SetValue(Me.QfModeIndex, Idx, 0)
                    ConfigIndices.SetValue(i, Idx, 1)
                    ConfigValues.SetValue(Me.QfModeNow(i), Idx)
                    Idx = Idx + 1
                End If
            Next
            Idx = 0
            For i = 0 To 7
                If (Me.QfModeVal(i) <> Me.QfModeNow(i)) Then
                    UndoInd.SetValue(Me.QfModeIndex, Idx, 0)
                    UndoInd.SetValue(i, Idx, 1)
                    ' The undo value is the device word, so applying the entry writes the pre-edit
                    ' state back.
                    UndoVal.SetValue(Me.QfModeVal(i), Idx)
                    Idx = Idx + 1
                End If
            Next
            'Add the new array of values to the Undo collection
            UndoValuesCollection.Add(UndoVal)
            ' Pushed in step with the value entry so both collections keep the same Count;
            ' ConfigureDone drops this pair on rejection, and Undo pops it.
            UndoIndicesCollection.Add(UndoInd)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Number of ports whose working word differs from the device word; ValCnt stays 0, so three
    ''' differing ports give 3.
    ''' </summary>
    Private Function GetConfigureCount() As Integer
        Try
            If Not (m_IsEdited) Then Return 0
            Dim ValCnt As Integer = 0
            Dim tempCnt As Integer = 0
            Dim i As Integer
            For i = 0 To 7
                If (Me.QfModeNow(i) <> Me.QfModeVal(i)) Then
                    tempCnt = tempCnt + 1
                End If
            Next
            GetConfigureCount = ValCnt + tempCnt
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetConfigureCount")
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Same count as GetConfigureCount with the operands swapped; after an error the function
    ''' returns its default of 0.
    ''' </summary>
    Private Function GetUndoCount() As Integer
        Try
            If Not (m_IsEdited) Then Return 0
            Dim ValCnt As Integer = 0
            Dim tempCnt As Integer = 0
            Dim i As Integer
            For i = 0 To 7
                If (Me.QfModeVal(i) <> Me.QfModeNow(i)) Then
                    tempCnt = tempCnt + 1
                End If
            Next
            GetUndoCount = ValCnt + tempCnt
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetUndoCount")
        End Try
    End Function
    ''' <summary>
    ''' Does nothing when no edit is pending. Complete clears the flag so the next RefreshFromArray
    ''' can load the device's new words, while Submitted and any other result leave the edits
    ''' pending.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If (Not (m_IsEdited)) Then
                Exit Sub
            End If

            Select Case (Result)
                Case ConfigureResult.Complete
                    m_IsEdited = False
                    Redraw()
                ' Drops the newest undo entry, the one pushed by the Configure that was
                ' rejected. The edited flag stays set, so the edits remain pending.
                Case ConfigureResult.Rejected
                    If (UndoValuesCollection.Count > 0) Then
                        UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                    End If
                Case ConfigureResult.Submitted
                Case Else
            End Select

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Returns and removes the newest undo pair, the device words and indices saved by the last
    ''' Configure, so repeated calls step back through older entries. With an empty stack both
    ''' outputs are Nothing and the flag is untouched; otherwise the flag clears so refreshes load
    ''' again.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing
            If (UndoValuesCollection.Count > 0) Then
                Values = UndoValuesCollection.Item(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = UndoIndicesCollection.Item(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        End Try

    End Sub

    ''' <summary>
    ''' The element of GroupData at QfModeIndex must itself hold at least eight port words. Loading
    ''' makes both copies equal, so no edit is pending afterwards. Loading is skipped while disabled
    ''' or editing, so a device update does not overwrite the user's pending changes.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If (QfModeIndex = -1) Then Exit Sub

            'init the control only if we are and we are not editing it
            If (Me.Enabled And Not (m_IsEdited) AndAlso (GroupData IsNot Nothing)) Then

                Dim TempAry As System.Array = GroupData.GetValue(QfModeIndex)
                Dim i As Integer
                For i = 0 To 7
                    ' Each element is converted to Integer; one that cannot convert stops the loop
                    ' and reaches PassError, with the earlier ports already loaded.
                    QfModeVal(i) = TempAry.GetValue(i)
                    QfModeNow(i) = QfModeVal(i)
                Next

                Redraw()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try
    End Sub

    ''' <summary>
    ''' Sets one port's working word from outside. DatapointIndex is one-based, so 4 matches
    ''' QfModeIndex 3; an ArrayIndex outside 0 to 7 throws and is reported through PassError. Only a
    ''' differing value marks the control edited and raises OnValueChange.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            Dim dpIdx As Integer = DatapointIndex - 1
            'execution depends on a matching group index
            If (dpIdx = QfModeIndex) Then
                Dim newval As Integer = Value
                If (Me.QfModeNow(ArrayIndex) <> newval) Then
                    Me.QfModeNow(ArrayIndex) = newval
                    Me.Redraw()
                    m_IsEdited = True
                    RaiseEvent OnValueChange()
                End If
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub
    ''' <summary>
    ''' Sets every port's device and working word to 1, which reads as filtering off, tagged allowed
    ''' and untagged refused; the edited flag and the boxes are left as they are.
    ''' </summary>
    Public Sub Reset()
        Try
            Dim i As Integer
            For i = 0 To 7
                QfModeVal(i) = 1
                QfModeNow(i) = 1
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub

    ''' <summary>
    ''' Performs the same reset as Reset, reporting errors under its own name.
    ''' </summary>
    Public Sub ResetData()
        Try
            Dim i As Integer
            For i = 0 To 7
                QfModeVal(i) = 1
                QfModeNow(i) = 1
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
    End Sub

    ''' <summary>
    ''' Pushes the selected port's bits into the boxes and marks edited ones Wheat. Each
    ''' CheckedChanged handler is detached while its box is set; otherwise setting Checked would run
    ''' the handler, rewrite QfModeNow and call Redraw again.
    ''' </summary>
    Private Sub Redraw()
        Try
            If m_PortNumber < 0 Then Exit Sub

            'First redraw the enable control
            RemoveHandler EnableFiltering.CheckedChanged, AddressOf Filtering_CheckedChanged
            'this is a Gbe and is somewhat special
            'verion 64+ are dot1q version and the prior version are 802.11 main releases
            'unit option 0 means normal vista, option 1 means this is an old monarch unit
            'Option 2 in Monarch means it is a new 2300 and newer monarch that has been upgraded to support switching
            If Not (m_FirmwareVersion >= 64) Then
                ' Below firmware 64 the live box mirrors the filtering bits; at 64 and above its
                ' Checked state is left alone and only its Tag and colour are reset. The test
                ' reads firmware only, so UnitOption above 1 with older firmware still takes this
                ' branch.
                EnableFiltering.Checked = rFilteringEnabledNow
                EnableFiltering.Tag = "Allows the user to configure whether or not QVLan filtering is enabled"
                If (rFilteringIsEdited = True) Then
                    EnableFiltering.CheckBoxColor = Color.Wheat
                Else
                    EnableFiltering.CheckBoxColor = SystemColors.Window
                End If
            Else
                EnableFiltering.Tag = "Indicates whether or not QVLan filtering is enabled"
                EnableFiltering.CheckBoxColor = SystemColors.Window
            End If
            AddHandler EnableFiltering.CheckedChanged, AddressOf Filtering_CheckedChanged

            'Redraw the allow tagged control
            RemoveHandler AllowTagged.CheckedChanged, AddressOf AllowTagged_CheckedChanged
            ' Dot1Q listeners hear of a tagged change only when the box is about to move, and
            ' before it is set.
            If (AllowTagged.Checked <> rAllowTaggedNow) Then
                If (m_UnitOption > 1) OrElse (m_FirmwareVersion > 63) Then
                    RaiseEvent OnAllowTaggedChanged(rAllowTaggedNow)
                End If
            End If

            AllowTagged.Checked = rAllowTaggedNow

            If (rAllowTaggedIsEdited) Then
                AllowTagged.CheckBoxColor = Color.Wheat
            Else
                AllowTagged.CheckBoxColor = SystemColors.Window
            End If
            AddHandler AllowTagged.CheckedChanged, AddressOf AllowTagged_CheckedChanged

            'Redraw the allow untagged control

            RemoveHandler AllowUntagged.CheckedChanged, AddressOf AllowUntagged_CheckedChanged
            ' Same rule for the untagged box: the event is raised only when its state is about to
            ' change.
            If (AllowUntagged.Checked <> rAllowUntaggedNow) Then
                If (m_UnitOption > 1) OrElse (m_FirmwareVersion > 63) Then
                    RaiseEvent OnAllowUntaggedChanged(rAllowUntaggedNow)
                End If
            End If

            AllowUntagged.Checked = rAllowUntaggedNow

            If (rAllowUntaggedIsEdited) Then
                AllowUntagged.CheckBoxColor = Color.Wheat
            Else
                AllowUntagged.CheckBoxColor = SystemColors.Window
            End If
            AddHandler AllowUntagged.CheckedChanged, AddressOf AllowUntagged_CheckedChanged
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub


    ''' <summary>
    ''' Acts only in the older layouts (UnitOption below 2 and firmware below 64); in the Dot1Q
    ''' layout a toggle changes no bits. Checking sets both &amp;HC000 bits, so &amp;H0001 becomes
    ''' &amp;HC001; unchecking ANDs with &amp;H3FFF, which clears bit 14 and every bit above it.
    ''' </summary>
    Private Sub Filtering_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim temp As CheckboxClr = sender
            If (m_UnitOption < 2) AndAlso (m_FirmwareVersion < 64) Then

                If Not (temp.Checked) Then
                    Me.QfModeNow(m_PortNumber) = Me.QfModeNow(m_PortNumber) And &H3FFF
                Else
                    Me.QfModeNow(m_PortNumber) = Me.QfModeNow(m_PortNumber) Or &HC000
                End If
                If Not (rFilteringIsEdited) Then
                    temp.CheckBoxColor = SystemColors.Window
                Else
                    temp.CheckBoxColor = Color.Wheat
                End If
                RaiseEvent OnQFilterChanged(temp.Checked)
                Me.Redraw()
                ' The flag is recomputed over all ports, so toggling back to the device value
                ' clears it, and OnValueChange fires only while some edit is pending.
                m_IsEdited = checkForConfig()
                If (m_IsEdited) Then RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Filtering_CheckedChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Checked clears &amp;H2 (tagged allowed) and unchecked sets it. &amp;HFFFD is a positive
    ''' Integer literal, so the AND also drops every bit from 16 up.
    ''' </summary>
    Private Sub AllowTagged_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim temp As CheckboxClr = sender
            If Not (temp.Checked) Then
                Me.QfModeNow(m_PortNumber) = Me.QfModeNow(m_PortNumber) Or &H2
            Else
                Me.QfModeNow(m_PortNumber) = QfModeNow(m_PortNumber) And &HFFFD

            End If
            If Not (rAllowTaggedIsEdited) Then
                temp.CheckBoxColor = SystemColors.Window
            Else
                temp.CheckBoxColor = Color.Wheat
            End If
            '2300 and 64 firmware version monarch units require that filtering control properly toggle other controls so we send a signal here
            If (m_UnitOption > 1) OrElse (m_FirmwareVersion > 63) Then
                ' In the Dot1Q layout an Access port may not refuse both frame kinds. Clearing
                ' tagged while untagged is also clear checks the untagged box, whose
                ' still-attached handler clears &H1, redraws and raises its own events before this
                ' handler continues.
                If ((m_PortMode(m_PortNumber).Contains("-Access")) AndAlso (Not temp.Checked And Not AllowUntagged.Checked)) Then
                    AllowUntagged.Checked = True
                End If
            End If
            If (m_UnitOption > 1) OrElse (m_FirmwareVersion > 63) Then
                RaiseEvent OnAllowTaggedChanged(temp.Checked)
            End If
            Me.Redraw()
            m_IsEdited = checkForConfig()
            If (m_IsEdited) Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AllowTagged_CheckedChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of the tagged handler on bit &amp;H1 with &amp;HFFFE; the same Access-port rule
    ''' checks the tagged box when both would be cleared.
    ''' </summary>
    Private Sub AllowUntagged_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim temp As CheckboxClr = sender
            If Not (temp.Checked) Then
                Me.QfModeNow(m_PortNumber) = Me.QfModeNow(m_PortNumber) Or &H1
            Else
                Me.QfModeNow(m_PortNumber) = QfModeNow(m_PortNumber) And &HFFFE
            End If
            If Not (rAllowUntaggedIsEdited) Then
                temp.CheckBoxColor = SystemColors.Window
            Else
                temp.CheckBoxColor = Color.Wheat
            End If
            '2300 and 64 firmware version monarch units require that filtering control properly toggle other controls so we send a signal here
            If (m_UnitOption > 1) OrElse (m_FirmwareVersion > 63) Then
                If ((m_PortMode(m_PortNumber).Contains("-Access")) AndAlso (Not temp.Checked And Not AllowTagged.Checked)) Then
                    AllowTagged.Checked = True
                End If
            End If
            If (m_UnitOption > 1) OrElse (m_FirmwareVersion > 63) Then
                RaiseEvent OnAllowUntaggedChanged(temp.Checked)
            End If
            Redraw()
            m_IsEdited = checkForConfig()
            If (m_IsEdited) Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AllowUntagged_CheckedChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Scans all eight ports, not only the selected one, so an edit on another port keeps the
    ''' control edited after this port is restored.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        Try
            Dim i As Integer
            For i = 0 To 7

                If (Me.QfModeNow(i) <> QfModeVal(i)) Then
                    Return (True)
                End If
            Next i
            ' With every port back at its device value nothing is pending, so the flag clears.
            Return (False)
        Catch
            Return (False)
        End Try
    End Function

    Private Sub FilteringEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If (m_PortNumber < 0) Then Exit Sub
            ' m_PortNumber + 1 is evaluated before the & concatenation, so port index 2 is shown
            ' as port #3.
            Dim teststr As String = "QVLan Filtering for Ethernet port #" & m_PortNumber + 1
            ' In the Dot1Q layout the text follows EnableFiltering1, which SetGui checks from the
            ' port mode, rather than the filtering bits.
            If (m_UnitOption < 2) AndAlso (m_FirmwareVersion < 64) Then
                If (rFilteringEnabledNow) Then
                    teststr = teststr & " IS enabled"
                Else
                    teststr = teststr & " is NOT enabled"
                End If
            Else
                If (EnableFiltering1.Checked) Then
                    teststr = teststr & " IS enabled"
                Else
                    teststr = teststr & " is NOT enabled"
                End If
            End If
            RaiseEvent OnHelpDescriptionChange(teststr)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".FilteringEnter")
        End Try
    End Sub

    Private Sub AllowTaggedEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If (m_PortNumber < 0) Then Exit Sub
            Dim teststr As String = "Tagged frames"
            ' Reads the selected port's working word, so the text includes unsaved edits.
            If (rAllowTaggedNow) Then
                teststr = teststr & " ARE"
            Else
                teststr = teststr & " are NOT"
            End If
            teststr = teststr & " currently allowed on Ethernet port #" & m_PortNumber + 1
            RaiseEvent OnHelpDescriptionChange(teststr)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AllowTaggedEnter")
        End Try
    End Sub
    Private Sub AllowUntaggedEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If (m_PortNumber < 0) Then Exit Sub
            Dim teststr As String = "Untagged frames"
            ' Reads the working word, like the tagged help, so an unsaved untagged change shows
            ' here too.
            If (rAllowUntaggedNow) Then
                teststr = teststr & " ARE"
            Else
                teststr = teststr & " are NOT"
            End If
            teststr = teststr & " currently allowed on Ethernet port #" & m_PortNumber + 1
            RaiseEvent OnHelpDescriptionChange(teststr)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AllowUntaggedEnter")
        End Try
    End Sub
    Private Sub OverrideEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If (m_PortNumber < 0) Then Exit Sub
            Dim teststr As String
            teststr = String.Empty
            ' Bit &H80 of the working word picks the wording; "DO NOT a" or "A" is completed by
            ' "pply" to read "DO NOT apply" or "Apply".
            If ((Me.QfModeNow(m_PortNumber) And &H80) = 0) Then
                teststr = "DO NOT a"
            Else
                teststr = "A"
            End If
            teststr = teststr & "pply default QVLAN ID to tagged frames at input for Ethernet port #" & m_PortNumber + 1
            RaiseEvent OnHelpDescriptionChange(teststr)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".OverrideEnter")
        End Try
    End Sub
    Private Sub CellLeave(ByVal sender As Object, ByVal e As EventArgs)
        ' Shared by the MouseLeave of every box; it sends an empty description, replacing the
        ' hover text.
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
End Class
