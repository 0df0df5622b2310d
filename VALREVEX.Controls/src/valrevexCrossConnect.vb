' Hosts one drop port of a cross-connect screen as a Windows Forms user control. A combo box picks
' the port mode, an optional checkbox toggles NMS on an optic port, and a grid column shows the
' per-channel assignments held in a DropPort object; row 0 of the column stands for the whole port
' and rows 1 onward for channels. The host sets valrevexDpArrayIndex and valrevexGrpIndex, then
' calls Init, after which RefreshFromArray loads device values. The Assign/Unassign methods and
' SetValue stage edits, and Configure turns staged edits into datapoint writes plus a matching
' undo record. On success ConfigureDone calls m_Port.Store and clears the edit flags; on failure
' it drops that undo record, and Undo later pops it. Shared state is m_PortModePrevTag (the mode
' last read or committed), the bulk flags m_IsBulkClear and m_IsBulkSet, and m_IsEdited, which
' also decides whether refreshes are accepted.
Imports VALREVEX.VALREVEXDefinitions
Imports VALREVEX.Service.Extensions

Imports System.ComponentModel

<CLSCompliant(False)> _
Public Class valrevexCrossConnect
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' Modes derived from the selected combo-box tag by SelectedPortMode: tag 1 gives None, 2–3
    ''' T1E1, 4–5 BITS, 6 Optic, 7 ShareDrop, 8 ShareTie and 9–10 Bulk. Any other or missing tag
    ''' also yields None. UpdateBlockModeView chooses block or per-channel display from this value.
    ''' </summary>
    Public Enum UnitPortModes
        None = 0
        Bulk = 1
        ShareDrop = 2
        ShareTie = 3
        T1E1 = 4
        BITS = 5
        Optic = 6
    End Enum

    ''' <summary>
    ''' Set through PrbsTest. With Channel, UpdateRowView colours channels whose PrbsMode is PRBS
    ''' blue. With All, while the mode is T1E1 and unchanged, the column becomes a read-only block
    ''' row labelled as a PRBS test.
    ''' </summary>
    Public Enum PrbsTestModes
        None = 0
        Channel = 1
        All = 2
    End Enum

    ''' <summary>
    ''' FillPortModesComboBox tests only for _80, _91 and _95. With any other value (None, Saas,
    ''' OC3Optic) none of the board tests match, which leaves only the tags that do not depend on
    ''' the board (1, 7, 8, 9 and 10).
    ''' </summary>
    Public Enum PaddleBoardTypes
        _80 = 0
        _91 = 1
        _95 = 2
        None = 3
        ' Boards the CDAX screen also tests for (port disabling, the Form C relay).
        Saas = 4
        OC3Optic = 5
    End Enum

    Private m_dpname        As String
    Private m_grpindex      As Int32 = 0
    ''' <summary>
    ''' Index of the per-channel values datapoint, resolved by Init within group m_grpindex - 1. Its
    ''' entries are indexed by channel number, while the port-level datapoints below are indexed by
    ''' port number.
    ''' </summary>
    Private m_dpindex       As Int32
    Private m_PortNumber    As Int32
    Private m_Port          As DropPort
    ''' <summary>
    ''' Index of the datapoint named by the channel datapoint's InitDpName. Configure writes bulk
    ''' values and PortModePriSetup there, one entry per port.
    ''' </summary>
    Private m_dpBulkIndex   As Int32
    Private m_XpModeDatapoint As Service.Data.IDatapoint = Nothing
    Private m_dpPortIndex   As Int32
    ''' <summary>
    ''' Tag of the port mode last read from the device or last confirmed by ConfigureDone. Every
    ''' 'mode changed' test compares ValueToTag of the combo text with this value. RefreshFromArray
    ''' therefore updates it before setting the combo text, so the TextChanged handler does not
    ''' treat a refresh as a user edit.
    ''' </summary>
    Private m_PortModePrevTag As Byte
    ''' <summary>
    ''' Parallel arrays taken from the XpMode datapoint: AllowedValues gives the display strings,
    ''' and AllowedTags gives the tag at the same position. ValueToTag, TagToValue, SelectedPortMode
    ''' and FillPortModesComboBox all rely on the two staying aligned.
    ''' </summary>
    Private m_PortModesArray() As Object
    Private m_PortModeTagArray() As Byte
    ''' <summary>
    ''' Written to the bulk datapoint together with a new port mode in Configure.
    ''' </summary>
    Private Const PortModePriSetup As Byte = 5

    ''' <summary>
    ''' Index of the NmsOnOpticEnabled datapoint; -1 means the unit has none, and every NMS-on-optic
    ''' branch checks for that. Prev holds the device value and Now holds the value shown in the
    ''' checkbox.
    ''' </summary>
    Private m_dpNmsOnOpticEnabledIndex As Int32
    Private NmsOnOpticEnabledPrev As Boolean = False
    Private NmsOnOpticEnabledNow As Boolean = False
    Private m_dpNmsChanIndex As Int32
    ''' <summary>
    ''' Channel index last pasted as the NMS channel through SetValue, or -1. While it is set,
    ''' pasted channel values for that same index are ignored.
    ''' </summary>
    Private m_IsPastedNmsIndex As Int32 = -1

    ''' <summary>
    ''' Undo stack kept as two parallel one-based Collections. Configure pushes one values array and
    ''' one indices array together. Undo and a failed ConfigureDone remove the top item (index
    ''' Count) of each.
    ''' </summary>
    Private UndoIndicesCollection   As Collection = New Collection
    Private UndoValuesCollection    As Collection = New Collection

    Private m_UnitMode As UnitPdhMode = UnitPdhMode.None
    Private m_UnitE1Protection As UnitE1Protection = UnitE1Protection.None

    ''' <summary>
    ''' m_AnySlotAssigned gates the slot-based modes (tags 8–10) in the combo box. m_AssignedSlots
    ''' holds seven entries, one for each slot 1 to 7 at position slot - 1, and IsSlotAssigned reads
    ''' it.
    ''' </summary>
    Private m_AnySlotAssigned As Boolean = False
    Private m_AssignedSlots(6) As Boolean

    Private m_PrbsTest As PrbsTestModes = PrbsTestModes.None

    Private Const m_UnitModeT1Tag As Byte = 2

    Private m_IsEdited          As Boolean = False
    Private m_IsBulkClear       As Boolean = False
    Private m_IsBulkSet         As Boolean = False

    ''' <summary>
    ''' Bulk value sent instead of per-channel entries while m_IsBulkSet is true. GetConfigureCount,
    ''' AssignSlot and AssignPort rebuild it before it is used.
    ''' </summary>
    Private m_BulkConfigValue   As Int32 = 8
    ''' <summary>
    ''' Bulk value to restore on undo, captured by SetUndoValue before a bulk assignment. Zero means
    ''' undo is written per edited channel instead.
    ''' </summary>
    Private m_BulkUndoValue     As Int32 = 0

    ''' <summary>
    ''' Bulk value for a cleared port. It is also the low part added to slot-encoded bulk values,
    ''' e.g. slot 3 gives (3 &lt;&lt; 5) + 8 = 104.
    ''' </summary>
    Private Const BulkClearValue As Int32 = 8

    ''' <summary>
    ''' Optional host callback taking (port number, channel) and returning a cell. The cell's text,
    ''' colour or edited flag override the computed ones in UpdateRowView, and its text drives the
    ''' help text in PortColumn_SelectionChanged.
    ''' </summary>
    Private m_OverrideCell As Func(Of Int32, Int32, GridColumn.CustomCell) = Nothing
    Private m_CustomCells As IList(Of GridColumn.CustomCell)
    Private m_CDAX_E1_v2_Firmware As Boolean = False
    Private m_PaddleboardType As PaddleBoardTypes = PaddleBoardTypes.None

    Private m_BulkMenu As System.Windows.Forms.ContextMenu
    Private m_ChannelMenu As System.Windows.Forms.ContextMenu

    ''' <summary>
    ''' Clears the slot flags and attaches the checkbox handler by hand rather than with Handles.
    ''' This lets RefreshFromArray detach it while writing the checkbox from device data.
    ''' </summary>
    Public Sub New()
        MyBase.New
        InitializeComponent()
        For I As Int32 = 0 To 6
            m_AssignedSlots(I) = False
        Next
        AddHandler NmsOnOpticEnabled.CheckedChanged, AddressOf NmsOnOpticEnabled_CheckedChanged
    End Sub

    ''' <summary>
    ''' Channel row counts per mode: 24 for T1 and 30 for E1, chosen by GetNumberOfRowsForValueTag.
    ''' </summary>
    Private Const NumOfRowsT1 As Int32 = 24
    Private Const NumOfRowsE1 As Int32 = 30

    <Category("_VistaNET"), _
    Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            Return m_dpname
        End Get
        Set(ByVal Value As String)
            m_dpname = Value
        End Set
    End Property

    <Category("_VistaNET"), _
    Description("The subscription group index for this datapoint"), _
    DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return m_grpindex
        End Get
        Set(ByVal Value As Integer)
            m_grpindex = Value
        End Set
    End Property

    ''' <summary>
    ''' Zero-based port number of this column. Only Init reads it when constructing m_Port, so it
    ''' must be set before Init; changing it afterwards does not rebuild the port. The getter
    ''' narrows the value with CShort, so values outside the Int16 range throw.
    ''' </summary>
    <Category("_VistaNET"), _
    Description("The colunm number in the set of columns (if more than 1), zero-based")> _
    Public Property valrevexDpArrayIndex() As Int32
        Get
            Return CShort(m_PortNumber)
        End Get
        Set(ByVal value As Int32)
            If IsNothing(m_Port) Then
                m_PortNumber = value
            ElseIf m_Port.PortNumber <> value Then
                m_PortNumber = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stores the bulk (block mode) menu. It is attached to the column at once only when the column
    ''' is in block mode with row 0 writable; otherwise BlockMode and UpdateBlockModeView attach it
    ''' later.
    ''' </summary>
    Public Overrides Property ContextMenu As System.Windows.Forms.ContextMenu
        Get
            Return m_BulkMenu
        End Get
        Set(ByVal value As System.Windows.Forms.ContextMenu)
            m_BulkMenu = value
            If PortColumn.BlockMode AndAlso _
               PortColumn.RowReadonly(0) = False Then
                PortColumn.ContextMenu = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stores the per-channel menu and attaches it at once only while the column is not in block
    ''' mode.
    ''' </summary>
    <Category("Behavior"), _
    DefaultValue(GetType(System.Windows.Forms.ContextMenu), Nothing), _
    Description("")> _
    Public Property ContextMenuChan As System.Windows.Forms.ContextMenu
        Get
            Return m_ChannelMenu
        End Get
        Set(ByVal value As System.Windows.Forms.ContextMenu)
            m_ChannelMenu = value
            If PortColumn.BlockMode = False Then
                PortColumn.ContextMenu = value
            End If
        End Set
    End Property

    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Public Event OnPortModeChanged(ByVal port As Int32, ByVal ch As Int32, ByVal clear As Boolean)
    Public Event OnPtmHelpChanged(ByVal port As Int32, ByVal ch As Int32)
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ''' <summary>
    ''' Returns the custom cell for a channel within the current mode's row count, or Nothing when
    ''' chan is out of range. The list is created on demand and padded with Nothing entries, so
    ''' indexing up to numChannels - 1 cannot fail.
    ''' </summary>
    Private Function GetCustomCell(ByVal chan As Int32) As GridColumn.CustomCell
        Dim numChannels As Int32 = GetCurrentNumChannels()
        If chan >= numChannels Or _
           chan < 0 Then
            Return Nothing
        End If

        If m_CustomCells Is Nothing Then
            m_CustomCells = New List(Of GridColumn.CustomCell)
        End If

        While m_CustomCells.Count < numChannels
            m_CustomCells.Add(Nothing)
        End While

        Return m_CustomCells(chan)
    End Function

    ''' <summary>
    ''' Host lookup from a zero-based port number to that port's DropPort. It is handed to m_Port as
    ''' GetOtherPort and is used in UpdateRowView to check the far end of a PTM hairpin. Setting it
    ''' after Init also updates the existing port.
    ''' </summary>
    Private m_GetDropPorts As Func(Of Int32, DropPort) = Nothing
    Public Property GetDropPorts() As Func(Of Int32, DropPort)
        Get
            Return m_GetDropPorts
        End Get
        Set(ByVal value As Func(Of Int32, DropPort))
            m_GetDropPorts = value
            If Not m_Port Is Nothing Then
                m_Port.GetOtherPort = value
            End If
        End Set
    End Property

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexMultiSlotMode
        End Get
    End Property

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.valrevexDpWriteOnly
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return m_grpindex
        End Get
    End Property

    ''' <summary>
    ''' Builds the N x 2 table of (datapoint index + 1, array index) for this control. Rows 0..N-1
    ''' hold the channel datapoint with channel numbers; row N holds XpMode and row N+1 holds
    ''' NmsChan, both with the port number; row N+2 holds NmsOnOpticEnabled when present. With 24
    ''' channels and the NMS datapoint, the table has 27 rows. The indices are one-based here,
    ''' matching SetValue's subtraction of one. Any exception is reported and Nothing is returned.
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim ArrayIndices As System.Array = Nothing
            Dim EntriesCount As Int32
            Dim I As Int32

            Try
                EntriesCount = m_Port.NumberOfChannels + 2

                If m_dpNmsOnOpticEnabledIndex > -1 Then
                    EntriesCount += 1
                End If
                ArrayIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), EntriesCount, 2)

                ArrayIndices.SetValue(m_dpNmsChanIndex + 1, m_Port.NumberOfChannels + 1, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, m_Port.NumberOfChannels + 1, 1)
                For I = 0 To m_Port.NumberOfChannels - 1
                    ArrayIndices.SetValue(m_dpindex + 1, I, 0)
                    ArrayIndices.SetValue(I, I, 1)
                Next

                ArrayIndices.SetValue(m_dpPortIndex + 1, m_Port.NumberOfChannels, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, m_Port.NumberOfChannels, 1)

                If m_dpNmsOnOpticEnabledIndex > -1 Then
                    ArrayIndices.SetValue(m_dpNmsOnOpticEnabledIndex + 1, m_Port.NumberOfChannels + 2, 0)
                    ArrayIndices.SetValue(m_Port.PortNumber, m_Port.NumberOfChannels + 2, 1)
                End If
            Catch ex As System.Exception
                RaiseEvent PassError(ex, Name & ".DpAndArrayIndices")
                ArrayIndices = Nothing
            End Try
            Return ArrayIndices
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' Delegates to GetConfigureCount, which also sets the bulk flags and the bulk value that
    ''' Configure later reads.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Int16 Implements DatapointCustomControl.ConfigureCount
            Return GetConfigureCount(BothSides)
    End Function

    ''' <summary>
    ''' Number of entries in the most recent undo record, or 0 when the stack is empty.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then
                Return 0
            End If

            Return CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array).Length
        End Get
    End Property

    Private ReadOnly Property ValueTag(ByVal Val As Object) As Byte
        Get
            Return 0
        End Get
    End Property

    Public Property CDAX_E1_v2_Firmware() As Boolean
        Get
            Return m_CDAX_E1_v2_Firmware
        End Get
        Set(ByVal Value As Boolean)
            m_CDAX_E1_v2_Firmware = Value
        End Set
    End Property

    ''' <summary>
    ''' Binds the control to a unit. It resolves datapoint indices in group m_grpindex - 1 and loads
    ''' the XpMode allowed values into the combo box. It then clears all edit and bulk state and
    ''' builds a fresh DropPort for m_PortNumber with the current unit mode and E1 protection.
    ''' Finally it applies the initial data, if any. A failure disables the control and reports the
    ''' error.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim XpModeDatapoint As Service.Data.IDatapoint = Nothing
            Dim dpname          As String
            Dim Unit            As Service.Data.IUnit

            Unit = Obj
            If IsNothing(Unit) Then Return
            If Not (m_AssignedSlots Is Nothing) Then
                Array.Clear(m_AssignedSlots, 0, m_AssignedSlots.Length)
            End If
            dpname = m_dpname
            ' The channel datapoint is the one named by valrevexDpName, and its InitDpName names
            ' the bulk datapoint. If the channel datapoint is not found, m_dpBulkIndex keeps its
            ' previous value.
            m_dpindex = Unit.DatapointIndexByName(m_grpindex - 1, dpname)
            XpModeDatapoint = Unit.DatapointByName(m_grpindex - 1, dpname)
            If Not XpModeDatapoint Is Nothing Then
                m_dpBulkIndex = Unit.DatapointIndexByName(m_grpindex - 1, XpModeDatapoint.InitDpName)
                XpModeDatapoint = Nothing
            End If

            m_dpNmsChanIndex = Unit.DatapointIndexByName(m_grpindex - 1, "NmsChan")
            ' NmsChan and NmsOnOpticEnabled are looked up by fixed names. A -1 from the lookup is
            ' later read as 'not present'.
            m_dpNmsOnOpticEnabledIndex = Unit.DatapointIndexByName(m_grpindex - 1, "NmsOnOpticEnabled")

            m_dpPortIndex = Unit.DatapointIndexByName(m_grpindex - 1, "XpMode")
            m_XpModeDatapoint = Unit.DatapointByName(m_grpindex - 1, "XpMode")
            ' Without an XpMode datapoint the arrays stay Nothing, the combo box is not filled
            ' here, and ValueToTag returns 0 for every text.
            If Not m_XpModeDatapoint Is Nothing Then
                m_PortModeTagArray = m_XpModeDatapoint.AllowedTags
                m_PortModesArray = m_XpModeDatapoint.AllowedValues

                FillPortModesComboBox()
            End If

            m_IsBulkClear = False
            m_IsBulkSet = False
            m_BulkUndoValue = 0
            m_IsEdited = False
            ' The port is built from m_PortNumber, so valrevexDpArrayIndex must be set before Init.
            ' RefreshFromArray below needs m_Port to exist.
            m_Port = New DropPort(m_PortNumber, UnitMode)
            m_Port.E1_Protection = m_UnitE1Protection
            m_Port.GetOtherPort = m_GetDropPorts
            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If

            ' Pre-sizes the custom-cell list to 30 entries, the larger of the two row counts.
            m_CustomCells = New List(Of GridColumn.CustomCell)
            For i As Int32 = 0 To Math.Max(NumOfRowsE1, NumOfRowsT1) - 1
                m_CustomCells.Add(Nothing)
            Next
        Catch ex As System.Exception
            Enabled = False
            RaiseEvent PassError(ex, Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Finds the tag for a mode string by its position in the allowed-values array. It returns 0
    ''' when the arrays are missing, when the text is not an allowed value, or when anything throws.
    ''' FillPortModesComboBox never offers tag 0, so 0 means no offered mode is selected.
    ''' </summary>
    Private Function ValueToTag(ByVal [value] As String) As Byte
        Dim index As Integer
        Dim ret As Byte = 0

        Try
            If m_PortModesArray Is Nothing Then Return ret
            If m_PortModeTagArray Is Nothing Then Return ret
            index = Array.IndexOf(m_PortModesArray, [value])
            If (index >= 0) Then ret = m_PortModeTagArray(index)
        Catch
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Reverse of ValueToTag: returns the allowed value at the tag's position. It returns 'Invalid'
    ''' when the tag is absent or the arrays are missing; any exception is swallowed.
    ''' </summary>
    Private Function TagToValue(ByVal tag As Byte) As String
        Dim index As Integer
        Dim ret As String = "Invalid"

        Try
            index = Array.IndexOf(m_PortModeTagArray, tag)
            If (index >= 0) Then ret = m_PortModesArray(index)
        Catch
        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Loads device values, but only while the control is enabled and holds no unsent edits, so a
    ''' refresh never overwrites staged changes. The order of steps matters. The previous tag is set
    ''' before the combo text, so the TextChanged handler sees no mode change. The checkbox handler
    ''' is detached while its value is written. The NMS channel is read before the channel array
    ''' goes to the port.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Dim Values          As System.Array
        Dim tempString      As String
        Dim CurrentChan     As Int32

        Try
            If Enabled = True And m_IsEdited = False Then
                If m_dpPortIndex >= 0 Then
                    If Not GroupData Is Nothing Then
                        Values = CType(GroupData.GetValue(m_dpPortIndex), System.Array)
                        If Not Values Is Nothing Then
                            tempString = Values.GetValue(m_PortNumber).ToString

                            m_PortModePrevTag = ValueToTag(tempString)

                            ' Setting Text raises TextChanged. It is skipped when the text is
                            ' already equal, unless nothing is selected; in that case it runs to
                            ' reselect the item after a list rebuild.
                            If (Not PortModeComboBox.Text = tempString OrElse PortModeComboBox.SelectedIndex < 0) Then
                                PortModeComboBox.Text = tempString
                            End If

                            If m_dpNmsOnOpticEnabledIndex > -1 Then
                                Values = CType(GroupData.GetValue(m_dpNmsOnOpticEnabledIndex), System.Array)
                                NmsOnOpticEnabledNow = CBool(Values.GetValue(m_PortNumber))
                                NmsOnOpticEnabledPrev = NmsOnOpticEnabledNow
                                RemoveHandler NmsOnOpticEnabled.CheckedChanged, AddressOf NmsOnOpticEnabled_CheckedChanged
                                NmsOnOpticEnabled.Checked = NmsOnOpticEnabledNow
                                AddHandler NmsOnOpticEnabled.CheckedChanged, AddressOf NmsOnOpticEnabled_CheckedChanged

                                If SelectedPortMode = UnitPortModes.Optic Then RedrawNmsCheckbox()
                            Else
                                NmsOnOpticEnabled.Visible = False
                            End If

                            CurrentChan = -1
                            ' The NMS channel is stored one-based with 0 for none, so 0 becomes
                            ' -1. It is read only for tags 2 and 3; otherwise -1 is passed.
                            If PdhModeNoBits(ValueToTag(PortModeComboBox.Text)) Then
                                'Determine current NMS channel number
                                Values = CType(GroupData.GetValue(m_dpNmsChanIndex), System.Array)
                                CurrentChan = CInt(Values.GetValue(m_PortNumber)) - 1
                            End If

                            Values = CType(GroupData.GetValue(m_dpindex), System.Array)
                            ' RefreshChannels receives the channel array, the NMS channel and the
                            ' block mode. UpdateBlockModeView then runs before UpdateColumn, so
                            ' the layout and row count follow the refreshed mode.
                            m_Port.RefreshChannels(Values, CurrentChan, PortColumn.BlockMode)

                            UpdateBlockModeView()
                            UpdateColumn(True)
                        End If
                    End If
                Else
                    Exit Sub
                End If
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".RefreshFromArray")
        End Try
    End Sub

    ''' <summary>
    ''' Drops staged edits and does nothing when nothing is edited. Restoring the combo text to the
    ''' previous tag re-enters the TextChanged handler on its 'same mode' path. After that, the port
    ''' and column edit marks are restored and all bulk and paste state is cleared.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            If m_IsEdited = False Then Exit Sub

            PortModeComboBox.Text = TagToValue(m_PortModePrevTag)
            m_Port.Restore()
            PortColumn.CancelEdited()
            If m_dpNmsOnOpticEnabledIndex > -1 Then
                NmsOnOpticEnabledNow = NmsOnOpticEnabledPrev
                NmsOnOpticEnabled.Checked = NmsOnOpticEnabledPrev
            End If

            UpdateBlockModeView()
            UpdateColumn(True)

            m_IsBulkClear = False
            m_IsBulkSet = False
            m_IsPastedNmsIndex = -1
            m_BulkUndoValue = 0
            m_IsEdited = False
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".Cancel")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the write list for staged edits and pushes the matching undo record.
    ''' GetConfigureCount runs first because it settles m_IsBulkClear, m_IsBulkSet and
    ''' m_BulkConfigValue. The entries below follow the same branches, so the arrays are filled
    ''' exactly. Each entry is a (datapoint index, array index) pair in ArrayIndices, with its value
    ''' at the same position in Values. Both outputs stay Nothing when nothing is edited.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Dim ValuesNum       As Int32
        Dim UndoNum         As Int32
        Dim UndoValues      As System.Array
        Dim UndoArrayIndices As System.Array
        Dim I               As Int32
        Dim Channel         As PortChannel
        Dim J               As Int32
        Dim UndoChannel     As PortChannel

        Values = Nothing
        ArrayIndices = Nothing

        If IsEdited = False Then Exit Sub
        Try
            ValuesNum = GetConfigureCount(BothSides)
            UndoNum = GetUndoCount()

            ArrayIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), ValuesNum, 2)
            Values = System.Array.CreateInstance(System.Type.GetType("System.Object"), ValuesNum)
            UndoArrayIndices = System.Array.CreateInstance(System.Type.GetType("System.Int32"), UndoNum, 2)
            UndoValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), UndoNum)

            I = 0
            ' A mode change writes two entries: the new mode text to XpMode and PortModePriSetup
            ' to the bulk datapoint, matching the +2 in GetConfigureCount. With BothSides and
            ' other changes, the unchanged mode is still sent once. ValuesNum > 1 here is the same
            ' condition as result > 0 there, because NmsChan always adds one.
            If Not ValueToTag(PortModeComboBox.Text) = m_PortModePrevTag Then
                ArrayIndices.SetValue(m_dpPortIndex, I, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, I, 1)
                Values.SetValue(PortModeComboBox.Text, I)
                I += 1

                ArrayIndices.SetValue(m_dpBulkIndex, I, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, I, 1)
                Values.SetValue(PortModePriSetup, I)
                I += 1
            ElseIf BothSides And ValuesNum > 1 Then
                ArrayIndices.SetValue(m_dpPortIndex, I, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, I, 1)
                Values.SetValue(PortModeComboBox.Text, I)
                I += 1
            End If

            ' NmsChan is always written. For tags 2 and 3 with an NMS channel set, the value is
            ' the one-based channel; otherwise it is 0. For example, NMS on channel index 4 writes
            ' 5.
            ArrayIndices.SetValue(m_dpNmsChanIndex, I, 0)
            ArrayIndices.SetValue(m_Port.PortNumber, I, 1)
            If PdhModeNoBits(ValueToTag(PortModeComboBox.Text)) _
               AndAlso m_Port.GetNmsChannelIndex >= 0 Then
                Values.SetValue(m_Port.GetNmsChannelIndex + 1, I)
            Else
                Values.SetValue(0, I)
            End If
            I += 1

            If (m_dpNmsOnOpticEnabledIndex > -1) AndAlso _
                SelectedPortMode = UnitPortModes.Optic AndAlso _
                Not (NmsOnOpticEnabledNow = NmsOnOpticEnabledPrev) Then
                ArrayIndices.SetValue(m_dpNmsOnOpticEnabledIndex, I, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, I, 1)
                Values.SetValue(NmsOnOpticEnabledNow, I)
                I += 1
            End If

            ' A bulk change is sent as one value at the port's position. Individual edited
            ' channels, indexed by channel number, are written only when neither bulk flag is set.
            If m_IsBulkClear Then
                ArrayIndices.SetValue(m_dpBulkIndex, I, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, I, 1)
                Values.SetValue(BulkClearValue, I)
                I += 1
            ElseIf m_IsBulkSet Then
                ArrayIndices.SetValue(m_dpBulkIndex, I, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, I, 1)
                Values.SetValue(m_BulkConfigValue, I)
                I += 1
            Else
                For J = 0 To m_Port.NumberOfChannels - 1
                    Channel = m_Port.Channel(J)
                    If Channel.Edited Then
                        ArrayIndices.SetValue(m_dpindex, I, 0)
                        ArrayIndices.SetValue(J, I, 1)
                        Values.SetValue(Channel.Value, I)
                        I += 1
                    End If
                Next
            End If

            ' The undo record is built in the same order. First comes the previous mode text if
            ' the mode changed, then NmsChan with the previous NMS channel (or 0), then the
            ' previous NMS-on-optic value. Last comes either the saved bulk value or each edited
            ' channel's PrevValue. Its size comes from GetUndoCount.
            I = 0
            If Not ValueToTag(PortModeComboBox.Text) = m_PortModePrevTag Then
                If m_PortModePrevTag >= 0 Then
                    UndoArrayIndices.SetValue(m_dpPortIndex, I, 0)
                    UndoArrayIndices.SetValue(m_Port.PortNumber, I, 1)
                    UndoValues.SetValue(TagToValue(m_PortModePrevTag), I)
                    I += 1
                End If
            End If

            'Beginning with version 8.08.16222 of the optic unit
            'NMS channel index should be configured all the time for modes OFF and BULK,
            'NMS is disabled in the OFF mode, Ringchip is unassigned in the BULK mode
            UndoArrayIndices.SetValue(m_dpNmsChanIndex, I, 0)
            UndoArrayIndices.SetValue(m_Port.PortNumber, I, 1)
            If PdhModeNoBits(m_PortModePrevTag) AndAlso m_Port.GetNmsPrevIndex >= 0 Then
                UndoValues.SetValue(m_Port.GetNmsPrevIndex + 1, I)
            Else
                UndoValues.SetValue(0, I)
            End If
            I += 1

            If (m_dpNmsOnOpticEnabledIndex > -1) AndAlso _
                SelectedPortMode = UnitPortModes.Optic AndAlso _
                Not (NmsOnOpticEnabledNow = NmsOnOpticEnabledPrev) Then
                UndoArrayIndices.SetValue(m_dpNmsOnOpticEnabledIndex, I, 0)
                UndoArrayIndices.SetValue(m_Port.PortNumber, I, 1)
                UndoValues.SetValue(NmsOnOpticEnabledPrev, I)
                I += 1
            End If

            If m_BulkUndoValue <> 0 Then
                UndoArrayIndices.SetValue(m_dpBulkIndex, I, 0)
                UndoArrayIndices.SetValue(m_Port.PortNumber, I, 1)
                UndoValues.SetValue(m_BulkUndoValue, I)
                I += 1
            Else
                For J = 0 To m_Port.NumberOfChannels - 1
                    UndoChannel = m_Port.Channel(J)
                    If UndoChannel.Edited Then
                        UndoArrayIndices.SetValue(m_dpindex, I, 0)
                        UndoArrayIndices.SetValue(J, I, 1)
                        UndoValues.SetValue(UndoChannel.PrevValue, I)
                        I += 1
                    End If
                Next
            End If

            ' The record is pushed before the write result is known; ConfigureDone removes it
            ' again on failure.
            UndoValuesCollection.Add(Item:=UndoValues)
            UndoIndicesCollection.Add(Item:=UndoArrayIndices)

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' On success, the current tag becomes the previous one, bulk and paste state and column edit
    ''' marks are cleared, and m_Port.Store is called before the redraw. On failure the edits stay
    ''' staged, and only the undo record pushed by Configure is discarded. Other results, or a call
    ''' with no edits, change nothing.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited = True Then
                Select Case Result
                Case ConfigureResult.valrevexResultOk
                    m_PortModePrevTag = ValueToTag(PortModeComboBox.Text)

                    m_IsBulkClear = False
                    m_IsBulkSet = False
                    m_BulkUndoValue = 0
                    m_IsPastedNmsIndex = -1
                    PortColumn.CancelEdited()
                    m_Port.Store()

                    UpdateView()
                    UpdateColumn(True)
                    m_IsEdited = False
                Case ConfigureResult.valrevexResultFailed
                    If UndoValuesCollection.Count > 0 Then
                        UndoValuesCollection.Remove(UndoValuesCollection.Count)
                    End If
                    If UndoIndicesCollection.Count > 0 Then
                        UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                    End If
                End Select
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Pops the newest undo record and hands it back for writing. It scans the indices for the
    ''' NmsChan entry. If the value there differs from the current NMS channel + 1, the port's NMS
    ''' index is reset to -1. Afterwards the current mode becomes the previous one and all edit and
    ''' bulk state is cleared. With an empty stack both outputs stay Nothing.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Dim I As Int32
        Dim NmsChanDpIndex As Int32
        Dim NmsChan As Int32

        Values = Nothing
        ArrayIndices = Nothing

        Try
            If (UndoValuesCollection.Count > 0) Then
                Values = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)

                ArrayIndices = CType(UndoIndicesCollection.Item(UndoIndicesCollection.Count), System.Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                If Not (ArrayIndices Is Nothing) AndAlso Not (Values Is Nothing) Then
                    NmsChanDpIndex = -1
                    I = 0
                    For I = 0 To ArrayIndices.GetUpperBound(0)
                        NmsChanDpIndex = CType(ArrayIndices.GetValue(I, 0), Int32)
                        If NmsChanDpIndex = m_dpNmsChanIndex Then Exit For
                    Next
                    If NmsChanDpIndex >= 0 Then
                        NmsChan = CType(Values.GetValue(I), Int32)
                        If NmsChan <> m_Port.GetNmsChannelIndex + 1 Then
                            m_Port.SetNmsChannelIndex(-1, False)
                        End If
                    End If
                End If

                m_PortModePrevTag = ValueToTag(PortModeComboBox.Text)

                m_IsBulkClear = False
                m_IsBulkSet = False
                m_IsPastedNmsIndex = -1
                m_IsEdited = False
                PortColumn.CancelEdited()

                UpdateView()
                UpdateColumn(True)
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the control to an unbound state. No mode is selected, and unit mode becomes None,
    ''' which rebuilds the combo list. The port is reset and the column shows '-'. Undo values are
    ''' emptied and all flags cleared. Errors are ignored.
    ''' </summary>
    Private Sub Reset()
        Dim I As Int32

        Try
            m_PortModePrevTag = 0

            PortModeComboBox.SelectedIndex = -1

            NmsOnOpticEnabledNow = NmsOnOpticEnabledPrev
            RedrawNmsCheckbox()

            UnitMode = UnitPdhMode.None
            If Not m_Port Is Nothing Then
                m_Port.Reset()
            End If

            PortColumn.CancelEdited()
            PortColumn.Text = "-"

            If Me.UndoValuesCollection.Count > 0 Then
                For I = Me.UndoValuesCollection.Count To 1 Step -1
                    UndoValuesCollection.Remove(I)
                Next
            End If

            m_IsBulkClear = False
            m_IsBulkSet = False
            m_IsPastedNmsIndex = -1

            m_BulkUndoValue = 0
            m_IsEdited = False
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the port's data and the column text; mode, undo and edit state are left
    ''' unchanged.
    ''' </summary>
    Private Sub ResetData()
        Try
            If Not m_Port Is Nothing Then
                m_Port.ResetData()
            End If

            PortColumn.Text = "-"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies one pasted value, where DatapointIndex is one-based as in DatapointAndArrayIndices.
    ''' XpMode selects the text, adding it to the list if missing. NmsOnOpticEnabled updates the
    ''' checkbox. NmsChan moves this port's NMS channel and redraws the old and new rows. The
    ''' channel datapoint pastes a channel value, unless that index was just pasted as NMS.
    ''' </summary>
    Private Sub SetValue(ByVal DatapointIndex As Int16, ByVal ArrayIndex As Int16, ByVal Value As Object)
        Dim DpIndex As Int32
        Dim tempString As String
        Dim FoundIndex As Int32
        Dim EnableNms As Boolean
        Dim NmsChan As Int32
        Dim OldNmsChan As Int32
        Dim Chan As Short

        Try
            DpIndex = DatapointIndex - 1

            Select Case DpIndex
            Case m_dpPortIndex
                tempString = Value.ToString
                If Not PortModeComboBox.Text = tempString Then
                    FoundIndex = PortModeComboBox.Items.IndexOf(tempString)
                    If FoundIndex >= 0 Then
                        PortModeComboBox.SelectedIndex = FoundIndex
                    Else
                        PortModeComboBox.Items.Add(tempString)
                        PortModeComboBox.Text = tempString
                    End If
                End If
            Case m_dpNmsOnOpticEnabledIndex
                EnableNms = Value
                If Not NmsOnOpticEnabledNow = EnableNms Then
                    NmsOnOpticEnabledNow = EnableNms
                    NmsOnOpticEnabled.Checked = NmsOnOpticEnabledNow
                End If
            Case m_dpNmsChanIndex
                If ArrayIndex = m_Port.PortNumber Then
                    ' A pasted NMS value is one-based with 0 for none, so 0 becomes -1. The old
                    ' and new rows are each redrawn only when they are real channels.
                    NmsChan = CType(Value, Int32) - 1
                    If Not m_Port.GetNmsChannelIndex = NmsChan Then
                        OldNmsChan = m_Port.GetNmsChannelIndex
                        m_Port.SetNmsChannelIndex(NmsChan, True)
                        If OldNmsChan >= 0 Then
                            PortColumn.RowEdited(OldNmsChan + 1) = True
                            PortColumn.Item(OldNmsChan + 1) = m_Port.Channel(OldNmsChan).DisplayString(m_Port.PortNumber, _
                                                                                                       IsSlotAssigned(m_Port.Channel(OldNmsChan)))
                        End If
                        If NmsChan >= 0 Then
                            PortColumn.RowEdited(NmsChan + 1) = True
                            PortColumn.Item(NmsChan + 1) = m_Port.Channel(NmsChan).DisplayString(m_Port.PortNumber, _
                                                                                                 IsSlotAssigned(m_Port.Channel(NmsChan)))
                        End If
                        m_IsPastedNmsIndex = NmsChan
                    End If
                    m_IsBulkClear = False
                    m_IsBulkSet = False
                End If
            Case m_dpindex
                ' Values for the index last pasted as NMS are skipped, so a channel paste that
                ' follows does not replace that NMS assignment.
                If Not (m_IsPastedNmsIndex = CType(ArrayIndex, Int32)) Then
                    Chan = CShort(Value)
                    If Not (m_Port.Channel(CType(ArrayIndex, Int32)).Value = Chan) Then
                        m_Port.PasteChannel(CType(ArrayIndex, Int32), CType(Chan, Int32))
                        PortColumn.RowEdited(ArrayIndex + 1) = m_Port.Channel(CType(ArrayIndex, Int32)).Edited
                        PortColumn.Item(ArrayIndex + 1) = m_Port.Channel(CType(ArrayIndex, Int32)).DisplayString(m_Port.PortNumber, _
                                                                                                                 IsSlotAssigned(m_Port.Channel(CType(ArrayIndex, Int32))))

                        m_IsBulkClear = False
                        m_IsBulkSet = False
                    End If
                    ' In block mode row 0 summarises the whole port, so it is relabelled after
                    ' each channel paste.
                    If PortColumn.BlockMode Then
                        PortColumn.RowEdited(0) = m_Port.Edited
                        If SelectedPortMode = UnitPortModes.BITS Then
                            PortColumn.Text = UnitPortModes.BITS.ToString + "-out"
                        Else
                            PortColumn.Text = m_Port.ToString
                        End If
                    End If
                End If
            End Select

            ' Checkbox changes are flagged by NmsOnOpticEnabled_CheckedChanged, which setting
            ' Checked above triggers. This test covers only port and NMS edits.
            If m_Port.Edited OrElse _
               m_Port.EditedNms Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Counts the entries Configure will write. As a side effect it decides between a single bulk
    ''' value and per-channel entries. Explicit bulk flags count as 1. Otherwise the port state
    ''' decides: BulkClear/OffClear stages a bulk clear when the port is edited; ShareMode in Bulk
    ''' mode stages a slot-encoded bulk value, and other ShareMode counts edited channels. In any
    ''' other state, an edited Transitional port outside PDH modes may become one bulk value;
    ''' otherwise edited channels are counted. Returns 0 with no edits or on error.
    ''' </summary>
    Private Function GetConfigureCount(ByVal BothSides As Boolean) As Int32
        Dim result      As Int32
        Dim BulkChan    As PortChannel
        Dim J           As Int32
        Dim Channel     As PortChannel
        Dim Channel0    As PortChannel
        Dim I           As Int32
        Dim Channel1    As PortChannel

        Try
            If m_IsEdited = False Then
                Return 0
            End If

            result = 0

            If m_IsBulkClear Or m_IsBulkSet Then
                result += 1
            Else
                Select Case m_Port.State()
                Case DropPortState.BulkClear, _
                        DropPortState.OffClear

                    m_IsBulkClear = m_Port.Edited
                    m_IsBulkSet = False
                    If m_IsBulkClear = True Then result += 1
                Case DropPortState.ShareMode
                    If SelectedPortMode = UnitPortModes.Bulk Then
                        m_IsBulkSet = m_Port.Edited
                        m_IsBulkClear = False

                        If m_IsBulkSet Then
                            BulkChan = m_Port.Channel(0)
                            ' The slot of channel 0 is masked to three bits and shifted above the
                            ' clear value: slot 5 gives (5 << 5) + 8 = 168.
                            m_BulkConfigValue = ((BulkChan.Slot And &H7) << 5) + BulkClearValue
                            result += 1
                        End If
                    Else
                        For J = 0 To m_Port.NumberOfChannels - 1
                            Channel = m_Port.Channel(J)
                            If Channel.Edited Then result += 1
                        Next
                    End If
                Case Else
                    'pdh mode
                    m_IsBulkClear = False

                    ' GetBulkConfigValue returns 0 for hairpin modes it does not encode. That
                    ' leaves m_IsBulkSet false, and the code falls through to counting edited
                    ' channels.
                    If m_Port.State = DropPortState.Transitional AndAlso _
                       PdhModeAny = False AndAlso _
                       m_Port.Edited Then
                        Channel0 = m_Port.Channel(0)
                        m_BulkConfigValue = GetBulkConfigValue(Channel0.ToPort, Channel0.HMode)
                        m_IsBulkSet = (m_BulkConfigValue > 0)
                        If m_IsBulkSet Then result += 1
                    End If

                    If Not m_IsBulkSet Then
                        For I = 0 To m_Port.NumberOfChannels - 1
                            Channel1 = m_Port.Channel(I)
                            If Channel1.Edited Then result += 1
                        Next
                    End If
                End Select
            End If

            If (m_dpNmsOnOpticEnabledIndex > -1) AndAlso _
                SelectedPortMode = UnitPortModes.Optic AndAlso _
                Not (NmsOnOpticEnabledNow = NmsOnOpticEnabledPrev) Then
                result += 1
            End If

            ' A mode change adds 2 (XpMode and PortModePriSetup). Otherwise BothSides adds the
            ' unchanged XpMode, but only when something else is being written. NmsChan then always
            ' adds 1, so an edited control returns at least 1. For example, two edited channels
            ' with an unchanged mode and BothSides give 2 + 1 + 1 = 4.
            If Not ValueToTag(PortModeComboBox.Text) = m_PortModePrevTag Then
                result += 2
            ElseIf BothSides And result > 0 Then
                result += 1
            End If

            'Adding NmsChan parameter index
            result += 1

            Return result
        Catch
        End Try

        Return 0
    End Function

    ''' <summary>
    ''' Counts undo entries in the order Configure fills them. First comes the saved bulk value or
    ''' each edited channel, then the NMS-on-optic value if it changed in optic mode. Then comes the
    ''' previous mode if it changed, and NmsChan always.
    ''' </summary>
    Private Function GetUndoCount() As Int32
        Dim result As Int32
        Dim I As Int32
        Dim Channel As PortChannel

        If m_IsEdited = False Then Return 0

        result = 0

        If m_BulkUndoValue <> 0 Then
            result += 1
        Else
            For I = 0 To m_Port.NumberOfChannels - 1
                Channel = m_Port.Channel(I)
                If Channel.Edited = True Then
                    result += 1
                End If
            Next
        End If

        If (m_dpNmsOnOpticEnabledIndex > -1) AndAlso _
            SelectedPortMode = UnitPortModes.Optic AndAlso _
            Not (NmsOnOpticEnabledNow = NmsOnOpticEnabledPrev) Then
            result += 1
        End If

        If Not ValueToTag(PortModeComboBox.Text) = m_PortModePrevTag Then
            result += 1
        End If

        'Adding NmsChan parameter index
        result += 1

        Return result
    End Function

    ''' <summary>
    ''' Switching the column between block (whole-port row) and per-channel display also swaps in
    ''' the matching context menu. It then redraws without changing the row count. Setting the
    ''' current value does nothing.
    ''' </summary>
    Private Property BlockMode() As Boolean
        Get
            Return PortColumn.BlockMode
        End Get
        Set(ByVal Enable As Boolean)
            Try
                If PortColumn.BlockMode <> Enable Then
                    PortColumn.BlockMode = Enable
                    If Enable Then
                        PortColumn.ContextMenu = m_BulkMenu
                    Else
                        PortColumn.ContextMenu = m_ChannelMenu
                    End If
                    UpdateColumn(False)
                End If
            Catch ex As System.Exception
                RaiseEvent PassError(ex, Me.Name & ".BlockMode")
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Pushes a changed unit mode to the port and rebuilds the mode list, since tags 2, 3, 4, 8 and
    ''' 10 depend on T1 versus E1.
    ''' </summary>
    Public Property UnitMode() As UnitPdhMode
        Get
            Return m_UnitMode
        End Get
        Set(ByVal Mode As UnitPdhMode)
            If Not m_UnitMode = Mode Then
                m_UnitMode = Mode
                If Not IsNothing(m_Port) Then m_Port.PdhMode = m_UnitMode
                FillPortModesComboBox()
            End If
        End Set
    End Property

    ''' <summary>
    ''' E1 protection feeds IsDual, which affects tags 3 and 7, and decides whether channel data
    ''' survives a mode change.
    ''' </summary>
    Public Property E1Protection() As UnitE1Protection
        Get
            Return m_UnitE1Protection
        End Get
        Set(ByVal value As UnitE1Protection)
            If Not m_UnitE1Protection = value Then
                m_UnitE1Protection = value
                If Not m_Port Is Nothing Then m_Port.E1_Protection = value
                FillPortModesComboBox()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds the list, because tags 8, 9 and 10 are offered only when any slot is assigned.
    ''' </summary>
    Public Property SlotsAssigned() As Boolean
        Get
            Return m_AnySlotAssigned
        End Get
        Set(ByVal value As Boolean)
            If Not (m_AnySlotAssigned = value) Then
                m_AnySlotAssigned = value
                FillPortModesComboBox()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Index is zero-based (slot - 1). An index outside 0–6 throws, and the error is reported
    ''' through OnError.
    ''' </summary>
    Public Sub SlotAssigned(ByVal Value As Boolean, ByVal Index As Int32)
        Try
            If Not m_AssignedSlots(Index) = Value Then
                m_AssignedSlots(Index) = Value
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".SlotAssigned")
        End Try
    End Sub

    ''' <summary>
    ''' Maps the selected text's tag to a UnitPortModes value. The text must be a selected item
    ''' still present in the list. Otherwise, and for tags without a case (0 and anything above 10),
    ''' the result is None.
    ''' </summary>
    Public ReadOnly Property SelectedPortMode() As UnitPortModes
        Get
            Dim index As Integer

            If PortModeComboBox.SelectedIndex >= 0 _
               AndAlso PortModeComboBox.Items.Contains(PortModeComboBox.Text) Then
                index = Array.IndexOf(m_PortModesArray, PortModeComboBox.Text)
                If index >= 0 Then
                    Select Case m_PortModeTagArray(index)
                    Case 1
                        Return UnitPortModes.None
                    Case 2, 3
                        Return UnitPortModes.T1E1
                    Case 4, 5
                        Return UnitPortModes.BITS
                    Case 6
                        Return UnitPortModes.Optic
                    Case 7
                        Return UnitPortModes.ShareDrop
                    Case 8
                        Return UnitPortModes.ShareTie
                    Case 9, 10
                        Return UnitPortModes.Bulk
                    End Select
                End If
            End If

            Return UnitPortModes.None
        End Get
    End Property

    Public ReadOnly Property ClickedRow() As Int32
        Get
            Return PortColumn.ClickedRow
        End Get
    End Property

    Public ReadOnly Property Port() As DropPort
        Get
            Return m_Port
        End Get
    End Property

    ''' <summary>
    ''' True for tags 2 to 5, the tags SelectedPortMode maps to T1E1 and BITS.
    ''' </summary>
    Public ReadOnly Property PdhModeAny() As Boolean
        Get
            Select Case ValueToTag(PortModeComboBox.Text)
            Case 2, 3, 4, 5
                Return True
            Case Else
                Return False
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Default indexed property that is true only for tags 2 and 3. These are the only modes in
    ''' which an NMS channel is read, written and undone.
    ''' </summary>
    Default Public ReadOnly Property PdhModeNoBits(ByVal CurrTag As Byte) As Boolean
        Get
            Select Case CurrTag
            Case 2, 3 'PortModeT1, PortModeE1
                Return True
            Case Else
                Return False
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Redraws on change, because UpdateBlockModeView and UpdateRowView read the test mode.
    ''' </summary>
    Public WriteOnly Property PrbsTest() As PrbsTestModes
        Set(ByVal Value As PrbsTestModes)
            Try
                If m_PrbsTest <> Value Then
                    m_PrbsTest = Value

                    UpdateBlockModeView()
                    UpdateColumn(True)
                End If
            Catch ex As System.Exception
                RaiseEvent PassError(ex, Name & ".PrbsTest")
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Both the offered modes and the NMS checkbox's visibility depend on the board type.
    ''' </summary>
    Public WriteOnly Property PaddleboardType() As PaddleBoardTypes
        Set(ByVal value As PaddleBoardTypes)
            If m_PaddleboardType <> value Then
                m_PaddleboardType = value
                FillPortModesComboBox()
                ShowHideNmsCheckbox()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only stored; the callback takes effect at the next UpdateRowView or selection change.
    ''' </summary>
    Public WriteOnly Property CellFormatOverride() As Func(Of Int32, Int32, GridColumn.CustomCell)
        Set(ByVal value As Func(Of Int32, Int32, GridColumn.CustomCell))
            m_OverrideCell = value
        End Set
    End Property

    ''' <summary>
    ''' Tag 3 always gives 30 rows. Tags 0, 1 and 6 give 30 only on an E1 unit, and every other tag
    ''' gives 24. For example, tag 6 on an E1 unit gives 30, while tag 2 on an E1 unit gives 24.
    ''' </summary>
    Private Function GetNumberOfRowsForValueTag(ByVal valueTag As Int32) As Integer
        Try
            Select Case valueTag
            Case 3
                Return NumOfRowsE1
            Case 0, 1, 6
                If UnitMode = UnitPdhMode.E1 Then
                    Return NumOfRowsE1
                End If
                Return NumOfRowsT1
            Case Else
                Return NumOfRowsT1
            End Select
        Catch
        End Try

        Return NumOfRowsT1
    End Function

    ''' <summary>
    ''' Redraws the column from m_Port. With updateNumOfRows, the row count is recomputed from the
    ''' selected mode and pushed to both the port and the column, so mode changes call it with True.
    ''' A disabled column shows only the port summary. Block mode shows a per-mode label in row 0,
    ''' and per-channel mode redraws every row.
    ''' </summary>
    Public Sub UpdateColumn(Optional ByVal updateNumOfRows As Boolean = True)
        Dim numChannels As Integer
        Dim I As Integer

        Try
            If IsNothing(m_Port) Then Return

            If updateNumOfRows = True Then
                numChannels = GetCurrentNumChannels()
                m_Port.NumberOfChannels = numChannels
                PortColumn.NumberOfRows = numChannels
            End If

            If PortColumn.Enabled = False Then
                PortColumn.Text = m_Port.ToString()
            ElseIf PortColumn.BlockMode Then
                Select Case SelectedPortMode
                Case UnitPortModes.BITS
                    PortColumn.Text = UnitPortModes.BITS.ToString + "-out"
                    PortColumn.RowColor(0) = GridColumn.CustomColors.Column
                Case UnitPortModes.T1E1
                    PortColumn.Text = "PRBS Test" + vbCrLf + "(Unframed T1)"
                    PortColumn.RowColor(0) = GridColumn.CustomColors.Blue
                Case Else
                    PortColumn.Text = m_Port.ToString()
                    PortColumn.RowColor(0) = GridColumn.CustomColors.Column
                End Select
            Else
                PortColumn.Text = m_Port.ToString()
                For I = 0 To GetCurrentNumChannels() - 1
                    UpdateRowView(I)
                Next
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".UpdateColumn")
        End Try
    End Sub

    ''' <summary>
    ''' Only Normal-mode channels on slots 1 to 7 are checked against m_AssignedSlots; any other
    ''' channel counts as assigned. For example, slot 3 reads m_AssignedSlots(2).
    ''' </summary>
    Private Function IsSlotAssigned(ByVal Channel As PortChannel) As Boolean
        Dim bOk As Boolean = True
        Dim Index As Int32 = -1

        Try
            If Not (Channel Is Nothing) And (Channel.Mode = PortChannelMode.Normal) Then
                Index = Channel.Slot
                If Index > 0 And Index < 8 Then
                    bOk = m_AssignedSlots(Index - 1)
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".IsSlotAssigned")
        End Try

        Return bOk
    End Function

    ''' <summary>
    ''' Chooses the column layout from the selected mode, after first re-enabling the port. None
    ''' disables the column in block mode with no menu. Bulk is an editable block with the bulk
    ''' menu. ShareDrop, ShareTie and Optic show channels with the channel menu. BITS is a read-only
    ''' block.
    ''' </summary>
    Private Sub UpdateBlockModeView()
        Try
            If IsNothing(m_Port) Then Exit Sub
            m_Port.Enabled = True

            Select Case SelectedPortMode
            Case UnitPortModes.None
                PortColumn.Enabled = False
                BlockMode = True
                PortColumn.ContextMenu = Nothing
            Case UnitPortModes.Bulk
                PortColumn.Enabled = True
                BlockMode = True
                PortColumn.RowReadonly(0) = False
                PortColumn.ContextMenu = m_BulkMenu
            Case UnitPortModes.ShareDrop, UnitPortModes.ShareTie, UnitPortModes.Optic
                PortColumn.Enabled = True
                If BlockMode = True Then BlockMode = False
                PortColumn.ContextMenu = m_ChannelMenu
            ' T1E1 becomes a read-only PRBS block only while an all-channel PRBS test runs and the
            ' mode is unchanged; otherwise it shows channels.
            Case UnitPortModes.T1E1
                PortColumn.Enabled = True
                If m_PrbsTest = PrbsTestModes.All AndAlso _
                   ValueToTag(PortModeComboBox.Text) = m_PortModePrevTag Then
                    PortColumn.RowReadonly(0) = True
                    BlockMode = True
                    PortColumn.ContextMenu = Nothing
                Else
                    If BlockMode = True Then BlockMode = False
                    PortColumn.ContextMenu = m_ChannelMenu
                End If
            Case UnitPortModes.BITS
                PortColumn.Enabled = True
                BlockMode = True
                PortColumn.RowReadonly(0) = True
                PortColumn.ContextMenu = Nothing
            End Select
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".UpdateBlockModeView")
        End Try
    End Sub

    ''' <summary>
    ''' Tints the mode box while an unsent mode change exists, then refreshes the layout.
    ''' </summary>
    Private Sub UpdateView()
        Try
            If Not (ValueToTag(PortModeComboBox.Text) = m_PortModePrevTag) AndAlso _
               m_IsEdited Then
                PortModeComboBox.BackColor = Color.Wheat
            Else
                PortModeComboBox.BackColor = SystemColors.Window
            End If

            UpdateBlockModeView()
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".UpdateView")
        End Try
    End Sub

    ''' <summary>
    ''' Only T1 and E1 have names; every other mode yields 'Unknown'.
    ''' </summary>
    Private Function UnitModeToString() As String
        Select Case m_UnitMode
        Case UnitPdhMode.T1
            Return UnitPdhMode.T1.ToString()
        Case UnitPdhMode.E1
            Return UnitPdhMode.E1.ToString()
        End Select

        Return "Unknown"
    End Function

    ''' <summary>
    ''' Assigns a channel to a slot channel with a hairpin mode, passing the slot one-based. Any
    ''' single-channel edit cancels pending bulk writes and bulk undo, so Configure sends
    ''' per-channel values. Channels out of range are ignored.
    ''' </summary>
    Public Sub AssignChannel(ByVal chNum As Integer, ByVal slot As Integer, ByVal ch As Integer, ByVal hpMode As HairPinMode)
        If chNum < 0 Or chNum >= PortColumn.NumberOfRows Then Exit Sub

        m_Port.AssignChannel(chNum, hpMode, slot + 1, ch)

        UpdateRowView(chNum)

        m_BulkUndoValue = 0
        m_IsBulkSet = False
        m_IsBulkClear = False

        If m_Port.Channel(chNum).Edited Then
            m_IsEdited = True
            RaiseEvent OnValueChange()
        End If
    End Sub

    ''' <summary>
    ''' Same as AssignChannel, but for a PTM assignment; it passes the PTM channel and the terminate
    ''' flag to the port.
    ''' </summary>
    Public Sub AssignPtmChannel(ByVal chNum As Integer, ByVal slot As Integer, ByVal ch As Integer, _
                                ByVal hpMode As HairPinMode, ByVal ptmChan As Int32, ByVal terminate As Boolean)
        If chNum < 0 Or chNum >= PortColumn.NumberOfRows Then Exit Sub

        m_Port.AssignPtmChannel(chNum, hpMode, slot + 1, ch, ptmChan, terminate)

        UpdateRowView(chNum)

        m_BulkUndoValue = 0
        m_IsBulkSet = False
        m_IsBulkClear = False

        If m_Port.Channel(chNum).Edited Then
            m_IsEdited = True
            RaiseEvent OnValueChange()
        End If
    End Sub

    ''' <summary>
    ''' Moves the NMS role to the given channel. The channel is first unassigned, then marked NMS.
    ''' Its row's edited mark follows the port's NMS-edited flag rather than the channel's own flag.
    ''' </summary>
    Public Sub AssignNmsChannel(ByVal NmsChanIndex As Integer)
        Dim PrevNmsChanIndex As Integer

        If (NmsChanIndex < 0 Or NmsChanIndex >= PortColumn.NumberOfRows) Then Exit Sub

        PrevNmsChanIndex = m_Port.GetNmsChannelIndex()
        UnassignChannel(NmsChanIndex)
        m_Port.SetNmsChannelIndex(NmsChanIndex, True)
        PortColumn.RowEdited(NmsChanIndex + 1) = m_Port.EditedNms
        PortColumn.Item(NmsChanIndex + 1) = m_Port.Channel(NmsChanIndex).DisplayString(m_Port.PortNumber, _
                                                                                       IsSlotAssigned(m_Port.Channel(NmsChanIndex)))
        UpdateRowView(NmsChanIndex)

        m_BulkUndoValue = 0
        m_IsBulkSet = False
        m_IsBulkClear = False

        If m_Port.Edited OrElse m_Port.EditedNms Then
            m_IsEdited = True
            RaiseEvent OnValueChange()
        End If
    End Sub

    ''' <summary>
    ''' Bulk-assigns all 24 T1 rows to consecutive channels of one slot. SetUndoValue runs first,
    ''' before the port is changed. If anything changed, the slot becomes a bulk value: slotNum 2 is
    ''' slot 3, giving (3 &lt;&lt; 5) + 8 = 104. Errors are ignored.
    ''' </summary>
    Public Sub AssignSlot(ByVal slotNum As Integer, Optional ByVal isBulk As Boolean = False)
        Dim I As Integer

        Try
            m_IsBulkClear = False
            m_IsBulkSet = False
            SetUndoValue()
            For I = 0 To NumOfRowsT1 - 1
                m_Port.AssignChannel(I, HairPinMode.Off, slotNum + 1, I)
                UpdateRowView(I)
            Next

            If isBulk Then
                PortColumn.RowEdited(0) = m_Port.Channel(0).Edited
                PortColumn.Item(0) = m_Port.ToString
            End If

            If m_Port.Edited Then
                m_IsBulkSet = True
                m_BulkConfigValue = ((slotNum + 1 And &H7) << 5) + BulkClearValue
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hairpins the first numOfChans channels to the matching channels of another port. A non-zero
    ''' GetBulkConfigValue makes this a single bulk write, while zero leaves per-channel writes. For
    ''' example, portNum 1 with Branched on a T1 unit gives (2 &lt;&lt; 5) + 12 = 76.
    ''' </summary>
    Public Sub AssignPort(ByVal portNum As Integer, ByVal numOfChans As Integer, ByVal hpMode As HairPinMode)
        Dim I As Integer

        Try
            m_IsBulkClear = False
            m_IsBulkSet = False
            SetUndoValue()
            For I = 0 To numOfChans - 1
                m_Port.AssignChannel(I, hpMode, portNum + 1, I)
                UpdateRowView(I)
            Next

            If m_Port.Edited Then
                m_BulkConfigValue = GetBulkConfigValue(portNum + 1, hpMode)
                m_IsBulkClear = False
                m_IsBulkSet = (m_BulkConfigValue > 0)
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unassigns one channel. If it was the NMS channel, the row is drawn directly instead of via
    ''' UpdateRowView, so its edited mark also reflects the NMS change.
    ''' </summary>
    Public Sub UnassignChannel(ByVal chNum As Integer)
        Dim PrevNmsChanIndex As Integer

        If chNum < 0 Or chNum >= PortColumn.NumberOfRows Then Exit Sub

        PrevNmsChanIndex = m_Port.GetNmsChannelIndex()
        m_Port.UnassignChannel(chNum)

        If PrevNmsChanIndex = chNum Then
            PortColumn.RowEdited(chNum + 1) = (m_Port.EditedNms Or m_Port.Channel(chNum).Edited)
            PortColumn.Item(chNum + 1) = m_Port.Channel(chNum).DisplayString(m_Port.PortNumber, _
                                                                             IsSlotAssigned(m_Port.Channel(chNum)))
        Else
            UpdateRowView(chNum)
        End If

        m_BulkUndoValue = 0
        m_IsBulkSet = False
        m_IsBulkClear = False

        If m_Port.Channel(chNum).Edited OrElse m_Port.EditedNms Then
            m_IsEdited = True
            RaiseEvent OnValueChange()
        End If
    End Sub

    ''' <summary>
    ''' Clears all 24 T1 rows unless the port is already bulk-cleared. If anything changed, a single
    ''' bulk clear is staged. Row 0 shows '-' for the block display.
    ''' </summary>
    Public Sub UnassignSlot()
        Dim I As Integer

        If m_Port.State <> DropPortState.BulkClear Then
            SetUndoValue()
            m_IsBulkSet = False
            For I = 0 To NumOfRowsT1 - 1
                m_Port.UnassignChannel(I)
                UpdateRowView(I)
            Next

            PortColumn.RowEdited(0) = m_Port.Channel(0).Edited
            PortColumn.Item(0) = "-"

            If PortColumn.BlockMode Then
                PortColumn.RowEdited(0) = m_Port.Channel(0).Edited
                PortColumn.Text = "-"
            End If

            If m_Port.Edited Then
                m_IsBulkClear = True
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears every row, then redraws the former NMS row with the NMS edit mark. Unlike
    ''' UnassignSlot, it runs in any port state and counts an NMS-only change as an edit.
    ''' </summary>
    Public Sub UnassignPort()
        Dim PrevNmsChanIndex As Integer
        Dim I As Integer

        PrevNmsChanIndex = m_Port.GetNmsChannelIndex()
        SetUndoValue()
        m_IsBulkSet = False
        For I = 0 To PortColumn.NumberOfRows - 1
            m_Port.UnassignChannel(I)
            UpdateRowView(I)
        Next
        If PrevNmsChanIndex >= 0 Then
            PortColumn.RowEdited(PrevNmsChanIndex + 1) = m_Port.EditedNms
            PortColumn.Item(PrevNmsChanIndex + 1) = m_Port.Channel(PrevNmsChanIndex).DisplayString(m_Port.PortNumber, _
                                                                                                   IsSlotAssigned(m_Port.Channel(PrevNmsChanIndex)))
        End If

        If PortColumn.BlockMode Then
            PortColumn.RowEdited(0) = m_Port.Channel(0).Edited
            PortColumn.Text = "-"
        End If

        If m_Port.Edited OrElse m_Port.EditedNms Then
            m_IsBulkClear = True
            m_IsEdited = True
            RaiseEvent OnValueChange()
        End If
    End Sub

    ''' <summary>
    ''' Reverts one channel. m_IsEdited is only raised here, never cleared, because other channels
    ''' or the mode may still be edited.
    ''' </summary>
    Public Sub RestoreChannel(ByVal chNum As Integer)
        If chNum < 0 Or chNum >= PortColumn.NumberOfRows Then Exit Sub

        Dim chan As PortChannel
        chan = m_Port.Channel(chNum)
        chan.Restore()

        UpdateRowView(chNum)

        If m_IsEdited = False Then
            m_IsEdited = m_Port.Channel(chNum).Edited
            If m_IsEdited = True Then
                RaiseEvent OnValueChange()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets clear or robbed-bit data mode for one channel; like the other per-channel edits, it
    ''' cancels bulk writes.
    ''' </summary>
    Public Sub UpdateChanDataMode(ByVal chNum As Integer, ByVal clear As Boolean)
        If chNum < 0 Or chNum >= PortColumn.NumberOfRows Then Exit Sub

        m_Port.SetChanDataMode(chNum, clear)
        UpdateRowView(chNum)

        m_BulkUndoValue = 0
        m_IsBulkSet = False
        m_IsBulkClear = False

        If m_Port.Channel(chNum).Edited Then
            m_IsEdited = True
            RaiseEvent OnValueChange()
        End If
    End Sub

    ''' <summary>
    ''' Marks or unmarks one channel as the PRBS generator; like the other per-channel edits, it
    ''' cancels bulk writes.
    ''' </summary>
    Public Sub UpdateChanPrbsMode(ByVal chNum As Integer, ByVal setPrbs As Boolean)
        If chNum < 0 Or chNum >= PortColumn.NumberOfRows Then
            Exit Sub
        End If

        m_Port.SetChanPrbsMode(chNum, setPrbs)
        UpdateRowView(chNum)

        m_BulkUndoValue = 0
        m_IsBulkSet = False
        m_IsBulkClear = False

        If m_Port.Channel(chNum).Edited Then
            m_IsEdited = True
            RaiseEvent OnValueChange()
        End If
    End Sub

    ''' <summary>
    ''' Draws channel ch into grid row ch + 1. A host override cell can replace the text, colour and
    ''' edited flag. A PTM hairpin whose far-end channel is edited is shown as edited too. A PRBS
    ''' channel turns blue during a per-channel test. Without override text, the channel's own
    ''' display string is used. Errors are ignored.
    ''' </summary>
    Private Sub UpdateRowView(ByVal ch As Integer)
        Try
            Dim edited As Boolean
            Dim backcolor As GridColumn.CustomColors = GridColumn.CustomColors.Column
            Dim displayString As String = Nothing
            Dim customCell As GridColumn.CustomCell

            edited = (m_Port.Channel(ch).Edited Or m_Port.Channel(ch).NmsEdited)

            If Not m_OverrideCell Is Nothing Then
                customCell = m_OverrideCell(m_PortNumber, ch)

                If Not customCell Is Nothing Then
                    If customCell.Color.HasValue Then backcolor = customCell.Color.Value
                    displayString = customCell.Text
                    If customCell.Edited.HasValue Then
                        edited = customCell.Edited.Value
                    End If
                End If
            End If

            If m_Port.Channel(ch).Mode = PortChannelMode.PtmHairPinned AndAlso _
               Not m_GetDropPorts Is Nothing Then
                Try
                    ' ToPort and ToChan are one-based, while GetDropPorts and Channel take
                    ' zero-based indices.
                    Dim otherPort As DropPort = m_GetDropPorts(m_Port.Channel(ch).ToPort - 1)
                    If Not otherPort Is Nothing Then
                        Dim otherChan As PortChannel = otherPort.Channel(m_Port.Channel(ch).ToChan - 1)
                        If Not otherChan Is Nothing AndAlso (otherChan.Edited Or otherChan.NmsEdited) Then
                            edited = True
                        End If
                    End If
                Catch
                End Try
            End If

            If m_Port.Channel(ch).PrbsMode = ChannelPrbsMode.PRBS Then 'highlight the pattern generator channel
                If m_PrbsTest = PrbsTestModes.Channel Then backcolor = GridColumn.CustomColors.Blue
            End If

            If displayString Is Nothing Then
                displayString = m_Port.Channel(ch).DisplayString(m_Port.PortNumber, _
                                                                 IsSlotAssigned(m_Port.Channel(ch)))
            End If

            PortColumn.Item(ch + 1) = displayString
            PortColumn.RowEdited(ch + 1) = edited
            PortColumn.RowColor(ch + 1) = backcolor
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Captures the bulk value to restore on undo before a bulk edit. If the port is already
    ''' edited, 0 is kept and undo is written per channel from PrevValue. BulkClear saves 8.
    ''' Transitional saves the encoding of the previous port and hairpin, or 0 with no hairpin.
    ''' ShareMode saves the previous slot encoding, e.g. previous slot 2 gives (2 &lt;&lt; 5) + 8 =
    ''' 72.
    ''' </summary>
    Private Sub SetUndoValue()
        If m_Port.Edited = True Then
            m_BulkUndoValue = 0
            Exit Sub
        End If

        Select Case m_Port.State
        Case DropPortState.BulkClear
            m_BulkUndoValue = BulkClearValue
            Exit Sub
        Case DropPortState.Transitional
            Dim Channel As PortChannel = m_Port.Channel(0)
            Dim HairPin As HairPinMode = Channel.PrevHMode
            Select Case HairPin
            Case HairPinMode.Off
                m_BulkUndoValue = 0
                Exit Sub
            Case Else
                'pdh mode
                m_BulkUndoValue = GetBulkConfigValue(Channel.PrevPort, HairPin)
                Exit Sub
            End Select
        Case DropPortState.ShareMode
            Dim DropChan As PortChannel = m_Port.Channel(0)
            m_BulkUndoValue = ((DropChan.PrevSlot And &H7) << 5) + BulkClearValue
            Exit Sub
        Case Else
            m_BulkUndoValue = 0
            Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Encodes a port number, masked to three bits and shifted left by five, plus a
    ''' hairpin-specific offset. On E1 units the offsets are 12, 16, 20, 24 and 28. On other units
    ''' only Branched, Proxy and Payload are encoded, at 12, 20 and 28. Other modes and errors give
    ''' 0, which callers treat as no bulk value. For example, port 2 with E1_Proxy gives 64 + 16 =
    ''' 80.
    ''' </summary>
    Private Function GetBulkConfigValue(ByVal portNum As Int32, ByVal hMode As HairPinMode) As Int32
        Try
            If (m_UnitMode = UnitPdhMode.E1) Then
                Select Case hMode
                Case HairPinMode.E1_Branched
                    Return ((portNum And &H7) << 5) + 12
                Case HairPinMode.E1_Proxy
                    Return ((portNum And &H7) << 5) + 16
                Case HairPinMode.E1_WithAcs
                    Return ((portNum And &H7) << 5) + 20
                Case HairPinMode.E1_Payload
                    Return ((portNum And &H7) << 5) + 24
                Case HairPinMode.E1_WithAcsLine
                    Return ((portNum And &H7) << 5) + 28
                Case Else
                    Return 0
                End Select
            Else
                Select Case hMode
                Case HairPinMode.Branched
                    Return ((portNum And &H7) << 5) + 12
                Case HairPinMode.Proxy
                    Return ((portNum And &H7) << 5) + 20
                Case HairPinMode.Payload
                    Return ((portNum And &H7) << 5) + 28
                Case Else
                    Return 0
                End Select
            End If
        Catch
        End Try

        Return 0
    End Function

    ''' <summary>
    ''' Used after the mode is switched back, to see whether anything else is still edited. It
    ''' checks any marked row from 0 to NumberOfRows (row 0 is the block row), a mode change, and a
    ''' changed NMS-on-optic flag.
    ''' </summary>
    Private Function IsAnyEdited() As Boolean
        Dim I As Int32

        For I = 0 To PortColumn.NumberOfRows
            If PortColumn.RowEdited(I) = True Then Return True
        Next

        If Not (ValueToTag(PortModeComboBox.Text) = m_PortModePrevTag) Then Return True
        If (m_dpNmsOnOpticEnabledIndex > -1) And _
            Not (NmsOnOpticEnabledNow = NmsOnOpticEnabledPrev) Then Return True

        Return False
    End Function

    ''' <summary>
    ''' Runs on every text change of the mode box, including programmatic ones from refresh, cancel
    ''' and list rebuilds. A new tag stages a bulk clear. Unless the port is already cleared, it
    ''' also reverts every channel up to the larger old or new row count, and unassigns them when
    ''' channel data is to be erased; hairpin partners are told through OnPortModeChanged. Returning
    ''' to the previous tag reverts all port edits instead. The column is then redrawn for the
    ''' resulting mode.
    ''' </summary>
    Private Sub PortModeComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PortModeComboBox.TextChanged
        Dim NewPortModeTag As Byte
        Dim EraseChannelData As Boolean
        Dim NewNumOfChannels As Int32
        Dim PrevNumOfChannels As Int32
        Dim I As Int32
        Dim J As Int32
        Dim K As Int32

        Try
            NewPortModeTag = ValueToTag(PortModeComboBox.Text)

            ShowHideNmsCheckbox()

            ' Channel data is erased on ports 0 and 1, on any port when protection is neither
            ' E1_dt1 nor E1_dt2, and always when switching to tag 1. Only ports 2 and up under
            ' those protections keep their channels across a mode change.
            EraseChannelData = ((m_PortNumber = 0) Or (m_PortNumber = 1) Or Not ((m_UnitE1Protection = UnitE1Protection.E1_dt1 Or m_UnitE1Protection = UnitE1Protection.E1_dt2)) Or (NewPortModeTag = 1))

            If Not NewPortModeTag = m_PortModePrevTag Then
                PrevNumOfChannels = GetNumberOfRowsForValueTag(m_PortModePrevTag)
                NewNumOfChannels = GetNumberOfRowsForValueTag(NewPortModeTag)
                'Setting or unsetting BULK CLEAR
                m_IsBulkClear = True
                m_IsBulkSet = False
                Select Case m_Port.State
                Case DropPortState.BulkClear, DropPortState.OffClear
                Case Else
                    ' For example, switching from tag 3 (30 rows) to tag 2 (24 rows) visits all 30
                    ' channels, so the rows that disappear are cleared too.
                    For I = 0 To Math.Max(PrevNumOfChannels, NewNumOfChannels) - 1
                        If m_Port.Channel(I).Mode = PortChannelMode.NMS Then
                            If m_Port.Channel(I).Edited = True Then m_Port.RestoreChannel(I)
                            If EraseChannelData Then
                                m_Port.UnassignChannel(I)
                                UpdateRowView(I)
                            End If
                        Else
                            If EraseChannelData AndAlso (m_Port.Channel(I).Mode = PortChannelMode.PotsHairPinned OrElse m_Port.Channel(I).Mode = PortChannelMode.PtmHairPinned) Then
                                RaiseEvent OnPortModeChanged(m_Port.Channel(I).ToPort - 1, m_Port.Channel(I).ToChan - 1, True)
                            End If

                            If m_Port.Channel(I).Edited = True Then m_Port.RestoreChannel(I)
                            If EraseChannelData Then
                                m_Port.UnassignChannel(I)
                                UpdateRowView(I)
                            End If
                        End If
                    Next
                End Select
                If SelectedPortMode = UnitPortModes.BITS Then
                    PortColumn.Text = UnitPortModes.BITS.ToString + "-out"
                ElseIf PortColumn.BlockMode Then
                    PortColumn.RowEdited(0) = m_Port.Edited
                    PortColumn.Text = "-"
                End If

                m_IsEdited = True
                RaiseEvent OnValueChange()
            Else
                ' Back to the stored mode. Partners are notified for the hairpins present before
                ' the restore and again for those present after it. The NMS index returns to its
                ' previous value. m_IsEdited is recomputed, because the NMS-on-optic flag may
                ' still be edited.
                m_IsBulkClear = False

                If m_Port.Edited OrElse _
                           m_Port.EditedNms Then
                    For J = 0 To m_Port.NumberOfChannels - 1
                        If m_Port.Channel(J).Mode = PortChannelMode.PotsHairPinned OrElse m_Port.Channel(J).Mode = PortChannelMode.PtmHairPinned Then
                            RaiseEvent OnPortModeChanged(m_Port.Channel(J).ToPort - 1, m_Port.Channel(J).ToChan - 1, False)
                        End If
                    Next
                    m_Port.SetNmsChannelIndex(m_Port.GetNmsPrevIndex, True)
                    m_Port.Restore()
                    PortColumn.CancelEdited()

                    For K = 0 To m_Port.NumberOfChannels - 1
                        If m_Port.Channel(K).Mode = PortChannelMode.PotsHairPinned OrElse m_Port.Channel(K).Mode = PortChannelMode.PtmHairPinned Then
                            RaiseEvent OnPortModeChanged(m_Port.Channel(K).ToPort - 1, m_Port.Channel(K).ToChan - 1, False)
                        End If
                    Next

                    m_IsEdited = IsAnyEdited()
                End If
            End If

            UpdateView
            UpdateBlockModeView
            UpdateColumn(True)

            ' After a real mode change in channel view, the rows are redrawn again, now that
            ' UpdateColumn has set the new row count.
            If EraseChannelData AndAlso Not BlockMode AndAlso Not (NewPortModeTag = m_PortModePrevTag) Then
                For J = 0 To m_Port.NumberOfChannels - 1
                    UpdateRowView(J)
                Next
            End If

            ' When the text keeps the same mode in channel view (e.g. from Cancel or a refresh),
            ' the port is restored and each row redrawn, with hairpin partners notified.
            If Not BlockMode AndAlso NewPortModeTag = m_PortModePrevTag Then
                m_Port.Restore()
                PortColumn.CancelEdited

                For K = 0 To m_Port.NumberOfChannels - 1
                    UpdateRowView(K)
                    If m_Port.Channel(K).Mode = PortChannelMode.PotsHairPinned OrElse m_Port.Channel(K).Mode = PortChannelMode.PtmHairPinned Then
                        RaiseEvent OnPortModeChanged(m_Port.Channel(K).ToPort - 1, m_Port.Channel(K).ToChan - 1, False)
                    End If
                Next
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".PortModeComboBox_SelectedIndexChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Every key except Up and Down is marked handled, and KeyPress swallows every character except
    ''' Escape. The mode can therefore only be chosen from the list or with the arrow keys, never
    ''' typed.
    ''' </summary>
    Private Sub PortModeComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PortModeComboBox.KeyDown
        Try
            If Not e.KeyCode.Equals(System.Windows.Forms.Keys.Up) And Not e.KeyCode.Equals(System.Windows.Forms.Keys.Down) Then
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Escape passes through; every other character is marked handled.
    ''' </summary>
    Private Sub PortModeComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PortModeComboBox.KeyPress
        Try
            If Not e.KeyChar = ChrW(System.Windows.Forms.Keys.Escape) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the mode list from the allowed values, keeping each entry whose tag is at most 10
    ''' and enabled in IncludeItems, which is indexed by tag. The TextChanged handler is detached
    ''' while the list is cleared and refilled, so the empty text in between does not count as a
    ''' mode change. In Finally it is reattached and called once by hand if the rebuild changed the
    ''' text.
    ''' </summary>
    Private Sub FillPortModesComboBox()
        Dim E2_UnitBoard    As Boolean
        Dim E3_UnitBoard    As Boolean
        Dim E4_UnitBoard    As Boolean
        Dim No_UnitBoard    As Boolean
        Dim IsE4            As Boolean
        Dim IsE3            As Boolean
        Dim IsE2            As Boolean
        Dim IsE1            As Boolean
        Dim IncludeItems()  As Boolean
        Dim IsDual          As Boolean
        Dim I               As Int32
        Dim tagPos          As Int32
        Dim PrevText        As String = PortModeComboBox.Text

        Try
            RemoveHandler PortModeComboBox.TextChanged, AddressOf PortModeComboBox_SelectedIndexChanged
            PortModeComboBox.Items.Clear()
            PortModeComboBox.SelectedIndex = -1

            If m_PortModesArray Is Nothing OrElse m_PortModeTagArray Is Nothing Then Return

            ' Board and port flags: _91 enables PDH tags 2–4 on every port, _95 on ports 1 to 3,
            ' and _80 on ports 0 and 1. _80 on ports 2 and 3 is what enables tag 6.
            E3_UnitBoard = m_PaddleboardType = PaddleBoardTypes._91
            E4_UnitBoard = m_PaddleboardType = PaddleBoardTypes._95
            E2_UnitBoard = m_PaddleboardType = PaddleBoardTypes._80
            No_UnitBoard = m_PaddleboardType = PaddleBoardTypes.None

            IsE1 = m_PortNumber = 0
            IsE2 = m_PortNumber = 1
            IsE3 = m_PortNumber = 2
            IsE4 = m_PortNumber = 3
            ' IsDual also requires v2 firmware. It opens tag 3 on port 0 with board _95 and
            ' removes tag 7 from ports 2 and 3.
            IsDual = m_CDAX_E1_v2_Firmware And (m_UnitE1Protection = UnitE1Protection.E1_dt1 Or m_UnitE1Protection = UnitE1Protection.E1_dt2)

            ReDim IncludeItems(10)

            ' Tags 0 and 5 are never offered and tag 1 always is. Tags 8 and 10 need a non-E1 unit
            ' with a slot assigned, while tag 9 needs only a slot assigned.
            IncludeItems(0) = False
            IncludeItems(1) = True
            IncludeItems(2) = (m_UnitMode = UnitPdhMode.T1) And _
                              ((E3_UnitBoard Or (E4_UnitBoard And (IsE2 Or IsE3 Or IsE4))) Or _
                               (E2_UnitBoard And (IsE1 Or IsE2)))

            IncludeItems(3) = (m_UnitMode = UnitPdhMode.E1) And _
                              (E3_UnitBoard Or (E4_UnitBoard And (IsE2 Or IsE3 Or IsE4 Or IsDual)) Or (E2_UnitBoard And (IsE1 Or IsE2)))

            IncludeItems(4) = Not (m_UnitMode = UnitPdhMode.E1) And _
                              (E3_UnitBoard Or (E4_UnitBoard And (IsE2 Or IsE3 Or IsE4)) Or (E2_UnitBoard And (IsE1 Or IsE2)))

            IncludeItems(5) = False
            IncludeItems(6) = (E2_UnitBoard And (IsE3 Or IsE4))
            IncludeItems(7) = Not IsDual Or (IsE1 Or IsE2)
            IncludeItems(8) = Not (m_UnitMode = UnitPdhMode.E1) And m_AnySlotAssigned
            IncludeItems(9) = m_AnySlotAssigned
            IncludeItems(10) = IncludeItems(8)

            For I = 0 To m_PortModesArray.Length - 1
                tagPos = Convert.ToInt32(m_PortModeTagArray(I))
                ' Tags above 10 are skipped rather than used to index past the end of
                ' IncludeItems.
                If tagPos <= 10 AndAlso IncludeItems(tagPos) = True Then PortModeComboBox.Items.Add(m_PortModesArray(I))
            Next

            ' The previous selection is kept when the rebuilt list still offers it.
            If PortModeComboBox.Items.Contains(PrevText) Then
                PortModeComboBox.SelectedIndex = PortModeComboBox.Items.IndexOf(PrevText)
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".FillPortModesComboBox")
        Finally
            AddHandler PortModeComboBox.TextChanged, AddressOf PortModeComboBox_SelectedIndexChanged
            ' Comparing with the text saved before the rebuild catches the case where the list
            ' lost the old mode and the box became empty.
            If Not PortModeComboBox.Text = PrevText Then
                PortModeComboBox_SelectedIndexChanged(PortModeComboBox, EventArgs.Empty)
            End If
        End Try
    End Sub

    'NMS control
    Private Sub NmsOnOpticEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Acts only when the unit has the datapoint. Unchecking back to the device value removes
        ' the tint but leaves m_IsEdited as it was.
        If (m_dpNmsOnOpticEnabledIndex > -1) Then
            NmsOnOpticEnabledNow = NmsOnOpticEnabled.Checked
            RedrawNmsCheckbox()
            If Not NmsOnOpticEnabledNow = NmsOnOpticEnabledPrev Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Wheat marks an unsent change, matching the mode box tint set in UpdateView.
    ''' </summary>
    Private Sub RedrawNmsCheckbox()
        If NmsOnOpticEnabledNow = NmsOnOpticEnabledPrev Then
            NmsOnOpticEnabled.CheckBoxColor = SystemColors.Window
        Else
            NmsOnOpticEnabled.CheckBoxColor = Color.Wheat
        End If
    End Sub

    ''' <summary>
    ''' The checkbox is shown only for tag 6 on board _80 when the datapoint exists. Hiding it
    ''' reverts a pending change to the device value.
    ''' </summary>
    Private Sub ShowHideNmsCheckbox()
        Dim selectedTag As Int32 = ValueToTag(PortModeComboBox.Text)

        NmsOnOpticEnabled.Visible = (m_dpNmsOnOpticEnabledIndex > -1) And (selectedTag = 6) And (m_PaddleboardType = PaddleBoardTypes._80)
        If (NmsOnOpticEnabled.Visible = False) AndAlso Not (NmsOnOpticEnabledNow = NmsOnOpticEnabledPrev) Then
            NmsOnOpticEnabledNow = NmsOnOpticEnabledPrev
            NmsOnOpticEnabled.Checked = NmsOnOpticEnabledPrev
            RedrawNmsCheckbox()
        End If
    End Sub

    ''' <summary>
    ''' Builds help text for the clicked row and raises it. In block mode it describes row 0's text.
    ''' In per-channel mode it prefers the override cell's text, then the channel's mode, adding
    ''' robbed-bit and unassigned-slot notes. For a non-terminating PTM hairpin the host is asked
    ''' through OnPtmHelpChanged instead.
    ''' </summary>
    Private Sub PortColumn_SelectionChanged(ByVal Row As Integer) Handles PortColumn.SelectionChanged
        Dim needDescription As Boolean
        Dim description As String
        Dim firstRowValue As String
        Dim customCell As GridColumn.CustomCell
        Dim channel As PortChannel
        Dim prev_description As String
        Dim slot As PortSlot

        Try
            ' Row 0 and below clear the help text.
            If Row <= 0 Then
                RaiseEvent OnHelpDescriptionChange("")
                Exit Sub
            End If

            needDescription = True

            description = "Port " + GetPortLetter(m_PortNumber)

            ' Index 0, like no selection, is described as not connected.
            If (PortModeComboBox.SelectedIndex <= 0) Then
                description = description + " is not connected."
            ElseIf BlockMode Then
                firstRowValue = PortColumn.Item(0)
                If (firstRowValue = "?") Then
                    description = description + " has invalid configuration. Please re-configure the port."
                ElseIf (firstRowValue = "-") Then
                    description = description + " is not connected."
                ElseIf (PortColumn.Item(0).StartsWith(UnitPortModes.BITS.ToString)) Then
                    description = description + " is configured for the BITS-out mode."
                Else
                    description = description + " is bulk connected to JIFport " + PortColumn.Item(0) + "."
                End If
            Else
                description = description + ", Ch " + Row.ToString

                customCell = Nothing
                If Not m_OverrideCell Is Nothing Then
                    ' Row is one-based here, so the override is queried with Row - 1.
                    customCell = m_OverrideCell(m_PortNumber, Row - 1)
                End If

                If Not customCell Is Nothing AndAlso _
                   (Not customCell.Text Is Nothing) Then
                    Select Case customCell.Text
                    Case "AIS"
                        description = description + " is a reserved hairpinned channel detecting AIS."
                    Case "Loss"
                        description = description + " is an NMS channel detecting AIS."
                    Case "Reserved"
                        description = description + " is a reserved channel."
                    Case "NMS"
                        description = description + " is a reserved NMS channel in use."
                    Case Else
                        description = description + " is in unkown state."
                    End Select
                ElseIf PortColumn.Item(Row) = "-" Then
                    description = description + " is not connected."
                Else
                    channel = m_Port.Channel(Row - 1)
                    If channel.PrbsMode = ChannelPrbsMode.PRBS Then
                        description = description + ": A PRBS test pattern is being sent in this channel.  A PRBS analyzer for this channel is enabled and error count is reported in the T1 tab."
                    Else
                        Select Case channel.Mode
                        Case PortChannelMode.NMS
                            prev_description = description
                            description = description + " is set to NMS." + vbCrLf + "Note: " + prev_description + " of companion unit should be set to NMS too in order to operate properly."
                        Case PortChannelMode.PotsHairPinned
                            description = description + " is hairpinned to Port " + GetPortLetter(channel.ToPort - 1) + ", Ch " + channel.ToChan.ToString + "."
                        Case PortChannelMode.PtmHairPinned
                            If channel.PtmTerminate = True Then
                                description = description + " is connected to Port " + GetPortLetter(channel.ToPort - 1) + ", Ch " + channel.ToChan.ToString + ". Used as a Channel " + channel.PtmChannel.ToString + " for an end Data-PTM unit."
                            Else
                                needDescription = False
                                RaiseEvent OnPtmHelpChanged(Port.PortNumber, Row)
                            End If
                        Case Else
                            slot = m_Port.Slot(channel.Slot)
                            description = description + " is connected to Slot " + channel.Slot.ToString + " (VT#"
                            Select Case slot.SlotVt
                            Case Is > 0
                                description = description + slot.SlotVt.ToString
                            End Select
                            description = description + "), Ch " + channel.ToChan.ToString + "."
                        End Select

                        ' The data-mode note applies to normal T1E1 channels, except on E1 units
                        ' with v2 firmware.
                        If ((SelectedPortMode = UnitPortModes.T1E1) And _
                            Not (channel.Mode = PortChannelMode.NMS) And _
                            Not (channel.Mode = PortChannelMode.PtmHairPinned) And _
                            (Not m_CDAX_E1_v2_Firmware Or Not (UnitMode = UnitPdhMode.E1))) Then
                            If (channel.DMode = ChannelDataMode.Clear) Then
                                description = description + vbCrLf + "This channel is set to " + Chr(34) + "Clear" + Chr(34) + " channel to carry data without robbing a bit."
                            Else
                                description = description + vbCrLf + "This channel is set to carry a robbed (signaling) bit."
                            End If
                        End If
                        If (channel.Mode = PortChannelMode.Normal) AndAlso (Not IsSlotAssigned(channel)) Then
                            description = description + vbLf + vbCr + String.Format("*ERROR: Slot {0} is not assigned on the Main tab.", channel.Slot)
                        End If
                    End If
                End If
            End If

            If (needDescription) Then RaiseEvent OnHelpDescriptionChange(description)
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name + ".PortColumn_SelectionChanged")
        End Try
    End Sub

    ''' <summary>
    ''' ValueToTag gives 0 when nothing valid is selected, which maps to 24 rows, or 30 on an E1
    ''' unit.
    ''' </summary>
    Public Function GetCurrentNumChannels() As Integer
        Return GetNumberOfRowsForValueTag(ValueToTag(PortModeComboBox.Text))
    End Function

    ''' <summary>
    ''' Port letters count down from 'S': port 0 is S, 1 is R, 2 is Q and 3 is P. Callers pass
    ''' zero-based numbers, e.g. ToPort - 1. If Chr throws, '?' is returned.
    ''' </summary>
    Public Shared Function GetPortLetter(ByVal portNum As Integer) As String
        Try
            Return Chr(83 - portNum)
        Catch
        End Try

        Return "?"
    End Function

    ''' <summary>
    ''' Hover help for the mode box. With the XpMode datapoint and a selection, it uses the
    ''' datapoint's description for the selected value, or its general description if the text is
    ''' not an allowed value. Otherwise it falls back to a plain 'not connected' or 'set to'
    ''' sentence.
    ''' </summary>
    Private Sub PortModeComboBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PortModeComboBox.MouseEnter, PortModeComboBox.MouseHover
        Dim desc As String
        Dim index As Int32

        Try
            desc = "Port " & GetPortLetter(m_PortNumber)
            If (m_XpModeDatapoint Is Nothing OrElse PortModeComboBox.SelectedIndex < 0) Then
                If (PortModeComboBox.SelectedIndex <= 0) Then
                    desc = desc & " is not connected."
                Else
                    desc = desc & " is set to " & PortModeComboBox.Text
                End If
            Else
                index = m_XpModeDatapoint.AllowedValueIndex(PortModeComboBox.Text)
                If (index >= 0) Then
                    desc = String.Concat(desc, " ", m_XpModeDatapoint.AllowedValueDescription(index))
                Else
                    desc = String.Concat(desc, " ", m_XpModeDatapoint.Description)
                End If
            End If

            RaiseEvent OnHelpDescriptionChange(desc)
        Catch ex As System.Exception
            RaiseEvent OnHelpDescriptionChange("")
            RaiseEvent PassError(ex, Me.Name & ".PortModeComboBox_MouseEnter")
        End Try
    End Sub

    ''' <summary>
    ''' Leaving either the mode box or the checkbox clears the help text.
    ''' </summary>
    Private Sub PortModeComboBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PortModeComboBox.MouseLeave, NmsOnOpticEnabled.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Name & ".MouseLeave")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on hover and on every mouse move, so the help text is raised again while the pointer is
    ''' over the checkbox.
    ''' </summary>
    Private Sub NmsOnOpticEnabled_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NmsOnOpticEnabled.MouseHover, NmsOnOpticEnabled.MouseMove
        Dim desc As String

        Try
            desc = String.Format("Allows to enable or disable NMS for the Optic Port {0}.", GetPortLetter(m_PortNumber))
            RaiseEvent OnHelpDescriptionChange(desc)
        Catch ex As System.Exception
            RaiseEvent OnHelpDescriptionChange("")
            RaiseEvent PassError(ex, Name & ".NmsOnOpticEnabled_MouseEnter")
        End Try
    End Sub
End Class
