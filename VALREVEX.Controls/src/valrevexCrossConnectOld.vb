' A Windows Forms user control that edits the cross-connect of one drop port. A combo box picks
' the port mode from the XpMode datapoint's allowed values, and the grid column PortColumn shows
' either one bulk row or one row per channel of a DropPort edit model. Init resolves the datapoint
' indices and fills the combo, and RefreshFromArray loads live values. User actions (the Assign,
' Unassign and Update methods, or pasted values through SetValue) edit the DropPort and raise
' OnValueChange. The host then calls Configure, which emits datapoint/index pairs and pushes a
' matching undo set onto two parallel collections, and afterwards ConfigureDone, which either
' commits the port or drops that undo set. Undo pops the newest set and Cancel restores the port,
' and the shared flags m_IsEdited, m_IsBulkClear, m_IsBulkSet and m_PortModePrevIndex tie these
' steps together.
Imports valrevexObjects.Units.JvtXp
Imports VALREVEX.Units.Specific
Imports VALREVEX.Service.Extensions


''' <summary>
''' The class keeps a single DropPort (m_Port) as its edit model. Row 0 of PortColumn is the
''' bulk/block row, and rows 1..N show channels 0..N-1, so every channel index is shifted by one
''' when the grid is addressed.
''' </summary>
<System.CLSCompliant(False)> _
Public Class valrevexCrossConnectOld
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' Only the designer controls are built here. Datapoint bindings and the DropPort are set up
    ''' later in Init, so m_Port is Nothing until Init has run.
    ''' </summary>
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Datapoint name set in the designer. Init looks it up to find the per-channel datapoint and,
    ''' through that datapoint's InitDpName, the bulk datapoint.
    ''' </summary>
    Dim m_dpname As String
    ''' <summary>
    ''' Kept as set in the designer. Init passes m_grpindex - 1 to every unit lookup, while the
    ''' GroupIndex property reports the value unchanged.
    ''' </summary>
    Dim m_grpindex As Integer = 0
    ''' <summary>
    ''' Zero-based index of the per-channel datapoint found by Init, like m_dpBulkIndex,
    ''' m_dpNmsChanIndex and m_dpPortIndex. RefreshFromArray and Configure use these indices as they
    ''' are, DatapointAndArrayIndices publishes them plus one, and SetValue subtracts one from
    ''' incoming indices before matching.
    ''' </summary>
    Dim m_dpindex As Integer
    ''' <summary>
    ''' Port number from valrevexDpArrayIndex. It is the array index into the XpMode and NmsChan
    ''' datapoints and the argument passed to GetPortLetter.
    ''' </summary>
    Dim m_PortNumber As Integer

    ''' <summary>
    ''' Edit model for the port's channels, created in Init. Most methods dereference it without a
    ''' Nothing check.
    ''' </summary>
    Dim m_Port As DropPort
    Dim m_dpBulkIndex As Integer
    ''' <summary>
    ''' The XpMode datapoint, used for its allowed values and tags and for the hover help text.
    ''' </summary>
    Dim m_XpModeDatapoint As Global.VALREVEX.Service.Data.IDatapoint = Nothing

    Dim m_dpPortIndex As Integer
    ''' <summary>
    ''' Combo index of the last loaded or committed port mode, or -1 when there is none. The control
    ''' decides whether the user changed the mode by comparing SelectedIndex with this value.
    ''' </summary>
    Private m_PortModePrevIndex As Integer = -1

    ' board mode
    Dim m_PortModesArray() As Object
    ''' <summary>
    ''' Runs parallel to m_PortModesArray: the tag at position i classifies allowed value i. Tag 2
    ''' is the T1/E1 entry, tag 3 is the entry shown with the unit-mode prefix, and tags 5 to 7 are
    ''' listed only when slots are assigned. SelectedUnitMode maps the tags to UnitJvtModes.
    ''' </summary>
    Dim m_PortModeTagArray() As Byte
    ''' <summary>
    ''' Written to the bulk datapoint alongside a changed XpMode value in Configure.
    ''' </summary>
    Private Const PortModePriSetup As Byte = 5
    ''' <summary>
    ''' Zero-based index of the NmsChan datapoint. Its values are one-based channel numbers, and 0
    ''' means no NMS channel.
    ''' </summary>
    Dim m_dpNmsChanIndex As Integer

    'Position of the selected Nms channel
    Private m_IsPastedNmsIndex As Integer = -1

    ''' <summary>
    ''' Set when the loaded XpMode value has no matching combo entry. The combo is then left
    ''' unselected and shows the text Invalid until a valid value arrives.
    ''' </summary>
    Private m_IsInvalidVal As Boolean = False

    ''' <summary>
    ''' The two collections are parallel stacks of undo sets. Each Configure adds one values array
    ''' and one matching two-column index array, and Undo or ConfigureDone(NoChange) removes the
    ''' last item. Collection is one-based, so Item(Count) is the newest entry.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection

    'Unit modes: T1 or E1
    Public Enum UnitModes
        None
        T1
        E1
    End Enum
    'Mode of the selected board/XP mode
    Public Enum UnitJvtModes
        None
        Bulk
        ShareDrop
        ShareTie
        T1
        BITS        'Not configurable mode (BITS), can not be setlected from the list
    End Enum

    ''' <summary>
    ''' Selects the label shown for the tag-2 and tag-3 combo entries. Through the
    ''' SelectedIndexChanged handler it also decides whether those modes use 24 or 30 rows.
    ''' </summary>
    Private m_UnitMode As UnitModes = UnitModes.None
    ''' <summary>
    ''' When False, FillPortModesComboBox leaves out the entries tagged 5, 6 and 7.
    ''' </summary>
    Private m_SlotsAssigned As Boolean = False
    Public Enum PrbsTestModes
        None
        Channel
        All
    End Enum
    ''' <summary>
    ''' In Channel mode, channels in static PRBS are drawn blue. In All mode, a T1 port with an
    ''' unchanged mode is shown as a single read-only PRBS row.
    ''' </summary>
    Private m_PrbsTest As PrbsTestModes = PrbsTestModes.None

    'For T1 unit with companion E1
    Private m_UnitModeReplaceIndex As Integer = -1
    ''' <summary>
    ''' Combo positions of the tag-2 and tag-3 entries, recorded by FillPortModesComboBox, together
    ''' with the tag-3 entry's allowed value, which is used as a suffix. A position of -1 means no
    ''' such entry exists.
    ''' </summary>
    Private m_UnitModeAddIndex As Integer = -1
    Private m_UnitModeAddString As String = ""
    ''' <summary>
    ''' True once any change not yet configured exists. Configure returns Nothing arrays and
    ''' GetConfigureCount returns 0 while it is False.
    ''' </summary>
    Private m_IsEdited As Boolean = False

    ''' <summary>
    ''' These flags choose how Configure writes the channels. m_IsBulkClear writes BulkClearValue
    ''' and m_IsBulkSet writes m_BulkConfigValue, each as a single entry on the bulk datapoint. With
    ''' neither flag set, the edited channels are written one by one.
    ''' </summary>
    Private m_IsBulkClear As Boolean = False
    Private m_IsBulkSet As Boolean = False
    ''' <summary>
    ''' Bulk word sent when m_IsBulkSet is True. It is recomputed by AssignSlot, AssignPort and
    ''' GetConfigureCount.
    ''' </summary>
    Private m_BulkConfigValue As Integer = BulkClearValue
    ''' <summary>
    ''' Bulk word that restores the state before the edit, computed by SetUndoValue. A value of 0
    ''' makes the undo set fall back to the previous values of each edited channel.
    ''' </summary>
    Private m_BulkUndoValue As Integer = 0
    ''' <summary>
    ''' Bulk words built in this control add a low part (8, &amp;HC, &amp;H14 or &amp;H1C) to
    ''' (number And 7) &lt;&lt; 5. The value 8 on its own is the clear word.
    ''' </summary>
    Private Const BulkClearValue As Integer = 8 '&H1000       '1000b
    ''' <summary>
    ''' Menus swapped onto PortColumn by BlockMode: m_BulkMenu in block view and m_ChannelMenu in
    ''' per-channel view.
    ''' </summary>
    Private m_BulkMenu As ContextMenu
    Private m_ChannelMenu As ContextMenu
    ''' <summary>
    ''' Row counts for the two unit modes. AssignSlot and UnassignSlot always use the T1 count of
    ''' 24.
    ''' </summary>
    Private Const NumOfRowsT1 As Integer = 24
    Private Const NumOfRowsE1 As Integer = 30

    ''' <summary>
    ''' Raised for hairpin and PTM-data channels when the port mode changes, with the far end's port
    ''' and channel converted to zero-based. clear is True when the link is being dropped and False
    ''' when it is being restored.
    ''' </summary>
    Public Event OnPortModeChanged(ByVal port As Integer, ByVal ch As Integer, ByVal clear As Boolean)
    ''' <summary>
    ''' Raised instead of OnHelpDescriptionChange for a PTM-data row that does not terminate,
    ''' carrying the port number and the grid row.
    ''' </summary>
    Public Event OnPtmHelpChanged(ByVal port As Integer, ByVal ch As Integer)

    ''' <summary>
    ''' Tells the host that m_IsEdited has become True. It is raised after each user or paste change
    ''' that leaves something edited.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    ''' <summary>
    ''' Carries help text for the hovered combo or the selected grid row; an empty string clears it.
    ''' </summary>
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    ''' <summary>
    ''' Carries caught exceptions to the host together with the name of the failing member.
    ''' </summary>
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to"), System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDpName() As String
        Get
            Return m_dpname
        End Get
        Set(ByVal Value As String)
            m_dpname = Value
        End Set
    End Property
    <System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("The subscription group index for this datapoint"), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return m_grpindex
        End Get
        Set(ByVal Value As Integer)
            m_grpindex = Value
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the port number. The setter has an effect only when no port exists yet or
    ''' the number differs, and an existing m_Port keeps its own PortNumber until Init builds a new
    ''' one.
    ''' </summary>
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The colunm number in the set of columns (if more than 1), zero-based")> _
    Public Property valrevexDpArrayIndex() As Integer
        Get
            Return CShort(m_PortNumber)
        End Get
        Set(ByVal Value As Integer)
            If m_Port Is Nothing OrElse m_Port.PortNumber <> Value Then
                m_PortNumber = Value
            End If
        End Set
    End Property
   
    ''' <summary>
    ''' The getter returns the bulk menu, not the column's current menu. The setter puts the menu on
    ''' PortColumn only while the column is in block view with an editable bulk row.
    ''' </summary>
    Public Overrides Property ContextMenu() As System.Windows.Forms.ContextMenu
        Get
            Return Me.m_BulkMenu
        End Get
        Set(ByVal Value As System.Windows.Forms.ContextMenu)
            Me.m_BulkMenu = Value
            If PortColumn.BlockMode AndAlso Not PortColumn.RowReadonly(0) Then
                PortColumn.ContextMenu = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Per-channel menu. It goes onto PortColumn immediately only outside block view; otherwise
    ''' BlockMode applies it when the view switches.
    ''' </summary>
    <System.ComponentModel.Description(""), System.ComponentModel.Category("Behavior"), System.ComponentModel.DefaultValue(GetType(System.Windows.Forms.ContextMenu), Nothing)> Public Property ContextMenuChan() As System.Windows.Forms.ContextMenu
        Get
            Return Me.m_ChannelMenu
        End Get
        Set(ByVal Value As System.Windows.Forms.ContextMenu)
            Me.m_ChannelMenu = Value
            If Not PortColumn.BlockMode Then
                PortColumn.ContextMenu = Value
            End If
        End Set
    End Property

#Region "DatapointCustomControl"

    ''' <summary>
    ''' Values are delivered through Configure and Undo instead, so both of these interface methods
    ''' hand back Nothing.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        ArrayIndices = Nothing
    End Sub
#End Region

#Region "DatapointCustomControl Contract"

    Private ReadOnly Property valrevexCustomControl_ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.JvtCrossConnect
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadWrite
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return m_grpindex
        End Get
    End Property

    ''' <summary>
    ''' For N channels the result has N + 2 rows of (datapoint index + 1, array index). Rows 0..N-1
    ''' hold the channel datapoint with array index ch, row N holds XpMode at the port number, and
    ''' row N+1 holds NmsChan at the port number. For 24 channels that gives 26 rows, with XpMode in
    ''' row 24 and NmsChan in row 25.
    ''' </summary>
    Private ReadOnly Property DatapointCustomControl_DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            'Datapoint- array indices pairs for this Nms: Xpmode, NmsChan, port channels  info
            Dim ArrayIndices As Array = Nothing
            Try
                ArrayIndices = Array.CreateInstance(Type.GetType("System.Int32"), m_Port.NumberOfChannels + 2, 2)
                ArrayIndices.SetValue(m_dpNmsChanIndex + 1, m_Port.NumberOfChannels + 1, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, m_Port.NumberOfChannels + 1, 1)
                Dim ch As Integer
                For ch = 0 To m_Port.NumberOfChannels - 1
                    ArrayIndices.SetValue(m_dpindex + 1, ch, 0)
                    ArrayIndices.SetValue(ch, ch, 1)
                Next
                ArrayIndices.SetValue(m_dpPortIndex + 1, m_Port.NumberOfChannels, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, m_Port.NumberOfChannels, 1)
            Catch ex As System.Exception
                ' The error is passed to the host, and the property then returns Nothing instead
                ' of a partly filled array.
                RaiseEvent PassError(ex, Me.Name + ".DpAndArrayIndices")
                ArrayIndices = Nothing
            End Try
            Return ArrayIndices
        End Get
    End Property

    ''' <summary>
    ''' Lets the host ask whether Configure would produce anything.
    ''' </summary>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' Converts the count to Short for the interface. GetConfigureCount also sets the bulk flags
    ''' that Configure reads afterwards.
    ''' </summary>
    Private Function DatapointCustomControl_ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return CShort(GetConfigureCount(BothSides))
    End Function

    ''' <summary>
    ''' Size of the newest undo set, or 0 when the stack is empty.
    ''' </summary>
    Private ReadOnly Property DatapointCustomControl_UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If UndoValuesCollection.Count = 0 Then Return 0
            Return CShort(CType(UndoValuesCollection.Item(UndoValuesCollection.Count), Array).Length)
        End Get
    End Property

    Private Function DatapointCustomControl_ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    ''' <summary>
    ''' Resolves all datapoint indices by name in group m_grpindex - 1, fills the mode combo from
    ''' the XpMode allowed values, clears the edit state and builds a fresh T1 DropPort for
    ''' m_PortNumber, then loads Data. A Nothing unit returns early with nothing set, and any
    ''' exception disables the whole control.
    ''' </summary>
    Private Sub valrevexCustomControl_Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            Dim unit As Global.VALREVEX.Service.Data.IUnit = CType(Obj, Global.VALREVEX.Service.Data.IUnit)
            If unit Is Nothing Then Return
            Dim GroupIndex As Integer = m_grpindex - 1
            m_dpindex = unit.DatapointIndexByName(GroupIndex, m_dpname)
            Dim dp As Global.VALREVEX.Service.Data.IDatapoint = Nothing
            dp = unit.DatapointByName(GroupIndex, m_dpname)
            If dp IsNot Nothing Then
                ' The channel datapoint's InitDpName names the bulk datapoint, which receives bulk
                ' set, bulk clear and PortModePriSetup.
                m_dpBulkIndex = unit.DatapointIndexByName(GroupIndex, dp.InitDpName)
                dp = Nothing
            End If
            ' Both index lookups use fixed datapoint names, and a missing name leaves whatever
            ' index the unit returns for it.
            m_dpNmsChanIndex = unit.DatapointIndexByName(GroupIndex, "NmsChan")
            m_dpPortIndex = unit.DatapointIndexByName(GroupIndex, "XpMode")
            m_XpModeDatapoint = unit.DatapointByName(GroupIndex, "XpMode")
            If m_XpModeDatapoint IsNot Nothing Then
                m_PortModeTagArray = m_XpModeDatapoint.AllowedTags
                m_PortModesArray = m_XpModeDatapoint.AllowedValues
                ' Has to follow the assignment of both arrays, because the fill walks the values
                ' and the tags in parallel.
                FillPortModesComboBox()
            End If
            m_IsBulkClear = False
            m_IsBulkSet = False
            m_BulkUndoValue = 0
            m_IsEdited = False
            ' Replaces any previous port, so edits from an earlier binding are dropped.
            m_Port = New DropPort(m_PortNumber, UnitPdhMode.T1)
            If Data IsNot Nothing Then
                RefreshFromArray(Data)
            End If
        Catch ex As System.Exception
            Enabled = False
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Loads live data only when the control is enabled and holds no user edits, so a refresh never
    ''' overwrites pending changes. GroupData holds one array per datapoint, indexed first by
    ''' datapoint index and then by port or channel.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Me.Enabled And Not m_IsEdited AndAlso GroupData IsNot Nothing Then
                If m_dpPortIndex < 0 Then
                    Return
                End If
                ' The XpMode array is indexed by port number, so each port control reads its own
                ' element.
                Dim PortModeArray As Array = CType(GroupData.GetValue(m_dpPortIndex), Array)
                ' Looks up the stored string among the allowed values. The position found is used
                ' directly as a combo index, and -1 means the string was not found.
                Dim PortModeIndex As Integer = Array.IndexOf(m_PortModesArray, PortModeArray.GetValue(m_PortNumber).ToString)
                ' Assigned before SelectedIndex is changed, so the SelectedIndexChanged handler
                ' sees no user change and does not mark the control edited.
                m_PortModePrevIndex = PortModeIndex
                ' A position past the last combo item means the allowed value has no listed entry,
                ' for example when the entries tagged 5 to 7 are left out. The combo is then
                ' cleared and shows Invalid. If nothing was selected already, setting -1 would not
                ' raise the handler, so UpdateView is called directly.
                If PortModeIndex >= PortModeComboBox.Items.Count Then
                    m_IsInvalidVal = True
                    If PortModeComboBox.SelectedIndex < 0 Then
                        UpdateView()
                    Else
                        PortModeComboBox.SelectedIndex = -1
                    End If
                ElseIf (PortModeIndex > -1 AndAlso PortModeComboBox.Items.Count > PortModeIndex AndAlso PortModeComboBox.Text <> PortModeComboBox.Items.Item(PortModeIndex).ToString) OrElse PortModeComboBox.SelectedIndex < 0 Then
                    m_IsInvalidVal = False
                    PortModeComboBox.SelectedIndex = PortModeIndex
                End If
                Dim NmsChanIndex As Integer = -1
                ' NmsChan is read only in the T1/E1 mode. It is one-based with 0 meaning none, so
                ' 0 becomes -1; for example, a stored 5 selects channel index 4, which is grid row
                ' 5.
                If PortModeComboBox.SelectedIndex = m_UnitModeReplaceIndex Then
                    PortModeArray = CType(GroupData.GetValue(m_dpNmsChanIndex), Array)
                    NmsChanIndex = CInt(PortModeArray.GetValue(m_PortNumber)) - 1
                End If
                PortModeArray = CType(GroupData.GetValue(m_dpindex), Array)
                ' The port rebuilds its channels from the per-channel datapoint array and the
                ' current block flag before the column is redrawn.
                m_Port.RefreshChannels(PortModeArray, NmsChanIndex, PortColumn.BlockMode)
                UpdateColumn()
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".RefreshFromArray")
        End Try
    End Sub
    ''' <summary>
    ''' Drops pending edits. It refills the combo and returns to the committed mode, restores the
    ''' port's stored channels, clears the grid edit marks and resets all bulk and paste flags. In
    ''' the invalid case the combo is set to -1 only after m_IsEdited is False, so the handler's
    ''' invalid branch just redraws.
    ''' </summary>
    Private Sub DatapointCustomControl_Cancel() Implements DatapointCustomControl.Cancel
        Try
            If m_IsEdited Then
                FillPortModesComboBox()
                If Not m_IsInvalidVal Then
                    PortModeComboBox.SelectedIndex = m_PortModePrevIndex
                End If
                ' Reverts every channel to the values last saved by Store, which ConfigureDone and
                ' the port's refresh maintain.
                m_Port.Restore()
                PortColumn.CancelEdited()
                UpdateColumn()
                m_IsBulkClear = False
                m_IsBulkSet = False
                m_IsPastedNmsIndex = -1
                m_BulkUndoValue = 0
                m_IsEdited = False
                If m_IsInvalidVal Then
                    PortModeComboBox.SelectedIndex = -1
                End If
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".Cancel")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the pending changes as Values parallel to rows of (datapoint index, array index),
    ''' then builds the matching undo set and pushes it. The sizes come from GetConfigureCount and
    ''' GetUndoCount, whose counts have to match the entries written below. GetConfigureCount also
    ''' decides m_IsBulkClear, m_IsBulkSet and m_BulkConfigValue, so it has to run first.
    ''' </summary>
    Private Sub DatapointCustomControl_Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Values = Nothing
        ArrayIndices = Nothing
        If Not m_IsEdited Then
            Return
        End If
        Try
            Dim DpCount As Integer = GetConfigureCount(BothSides)
            Dim UndoCount As Integer = GetUndoCount()
            ArrayIndices = Array.CreateInstance(Type.GetType("System.Int32"), DpCount, 2)
            Values = Array.CreateInstance(Type.GetType("System.Object"), DpCount)
            Dim UndoIndices As Array = Array.CreateInstance(Type.GetType("System.Int32"), UndoCount, 2)
            Dim UndoValues As Array = Array.CreateInstance(Type.GetType("System.Object"), UndoCount)
            Dim ConfigIndex As Integer = 0
            ' A mode change writes two entries: the new XpMode value, with the display text mapped
            ' back by GetPortModeArrVal, and PortModePriSetup on the bulk datapoint. When the mode
            ' is unchanged, BothSides rewrites the current XpMode value, but only if something
            ' besides the NmsChan entry is sent.
            If PortModeComboBox.SelectedIndex <> m_PortModePrevIndex Then
                ArrayIndices.SetValue(m_dpPortIndex, ConfigIndex, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, ConfigIndex, 1)
                Values.SetValue(GetPortModeArrVal(PortModeComboBox.Text), ConfigIndex)
                ConfigIndex = ConfigIndex + 1
                ArrayIndices.SetValue(m_dpBulkIndex, ConfigIndex, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, ConfigIndex, 1)
                Values.SetValue(PortModePriSetup, ConfigIndex)
                ConfigIndex = ConfigIndex + 1
            ElseIf BothSides And DpCount > 1 Then
                ArrayIndices.SetValue(m_dpPortIndex, ConfigIndex, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, ConfigIndex, 1)
                Values.SetValue(GetPortModeArrVal(PortModeComboBox.Text), ConfigIndex)
                ConfigIndex = ConfigIndex + 1
            End If
            'The channel value (1 based)
            ArrayIndices.SetValue(m_dpNmsChanIndex, ConfigIndex, 0)
            ArrayIndices.SetValue(m_Port.PortNumber, ConfigIndex, 1)
            ' The NmsChan entry is always written. In the T1/E1 mode it carries the one-based NMS
            ' channel when the port has one, and otherwise 0; for example, NMS on channel index 2
            ' sends 3.
            If PortModeComboBox.SelectedIndex = m_UnitModeReplaceIndex AndAlso m_Port.GetNmsChannelIndex >= 0 Then
                Values.SetValue(m_Port.GetNmsChannelIndex + 1, ConfigIndex)
            Else
                Values.SetValue(0, ConfigIndex)
            End If
            ConfigIndex = ConfigIndex + 1
            ' A bulk clear or bulk set replaces all channel entries with a single entry on the
            ' bulk datapoint. Otherwise there is one entry per edited channel, with the channel
            ' number as array index.
            If m_IsBulkClear Then
                ArrayIndices.SetValue(m_dpBulkIndex, ConfigIndex, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, ConfigIndex, 1)
                Values.SetValue(BulkClearValue, ConfigIndex)
                ConfigIndex = ConfigIndex + 1
            ElseIf m_IsBulkSet Then
                ArrayIndices.SetValue(m_dpBulkIndex, ConfigIndex, 0)
                ArrayIndices.SetValue(m_Port.PortNumber, ConfigIndex, 1)
                Values.SetValue(m_BulkConfigValue, ConfigIndex)
                ConfigIndex = ConfigIndex + 1
            Else
                Dim ch As Integer
                For ch = 0 To m_Port.NumberOfChannels - 1
                    Dim Channel As PortChannel = m_Port.Channel(ch)
                    If Channel.Edited Then
                        ArrayIndices.SetValue(m_dpindex, ConfigIndex, 0)
                        ArrayIndices.SetValue(ch, ConfigIndex, 1)
                        Values.SetValue(Channel.Value, ConfigIndex)
                        ConfigIndex = ConfigIndex + 1
                    End If
                Next
            End If
            ' The undo set starts here and reuses ConfigIndex. The previous XpMode value is
            ' restored only if a committed mode existed.
            ConfigIndex = 0
            If PortModeComboBox.SelectedIndex <> m_PortModePrevIndex AndAlso m_PortModePrevIndex >= 0 Then
                UndoIndices.SetValue(m_dpPortIndex, ConfigIndex, 0)
                UndoIndices.SetValue(m_Port.PortNumber, ConfigIndex, 1)
                UndoValues.SetValue(m_PortModesArray(m_PortModePrevIndex), ConfigIndex)
                ConfigIndex = ConfigIndex + 1
            End If
            UndoIndices.SetValue(m_dpNmsChanIndex, ConfigIndex, 0)
            UndoIndices.SetValue(m_Port.PortNumber, ConfigIndex, 1)
            ' The NmsChan undo value mirrors the forward entry but is taken from the port's
            ' previous NMS index.
            If PortModeComboBox.SelectedIndex = m_UnitModeReplaceIndex AndAlso m_Port.GetNmsPrevIndex >= 0 Then
                UndoValues.SetValue(m_Port.GetNmsPrevIndex + 1, ConfigIndex)
            Else
                UndoValues.SetValue(0, ConfigIndex)
            End If
            ConfigIndex = ConfigIndex + 1
            ' A bulk undo value restores the whole port in one entry. Otherwise each edited
            ' channel gets back its PrevValue.
            If m_BulkUndoValue <> 0 Then
                UndoIndices.SetValue(m_dpBulkIndex, ConfigIndex, 0)
                UndoIndices.SetValue(m_Port.PortNumber, ConfigIndex, 1)
                UndoValues.SetValue(m_BulkUndoValue, ConfigIndex)
                ConfigIndex = ConfigIndex + 1
            Else
                Dim ch As Integer
                For ch = 0 To m_Port.NumberOfChannels - 1
                    Dim Channel As PortChannel = m_Port.Channel(ch)
                    If Channel.Edited Then
                        UndoIndices.SetValue(m_dpindex, ConfigIndex, 0)
                        UndoIndices.SetValue(ch, ConfigIndex, 1)
                        UndoValues.SetValue(Channel.PrevValue, ConfigIndex)
                        ConfigIndex = ConfigIndex + 1
                    End If
                Next
            End If
            ' The set is pushed before the host has applied the change. ConfigureDone(NoChange)
            ' removes it again.
            UndoValuesCollection.Add(UndoValues)
            UndoIndicesCollection.Add(UndoIndices)
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Done commits the edit. The combo is refilled when its slot-dependent entries no longer match
    ''' m_SlotsAssigned, the current selection becomes the committed mode, the port stores its
    ''' channels as previous values and the edit marks are cleared. NoChange throws away the undo
    ''' set Configure pushed. Other results, and calls made while nothing is edited, change nothing.
    ''' </summary>
    Private Sub DatapointCustomControl_ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If m_IsEdited Then
                Select Case Result
                    Case ConfigureResult.Done
                        ' With slots assigned every allowed value is listed, so fewer items means
                        ' entries are missing. Without slots, a list of full length is refilled so
                        ' that the entries tagged 5 to 7 drop out.
                        If m_SlotsAssigned AndAlso PortModeComboBox.Items.Count < m_PortModesArray.Length Then
                            FillPortModesComboBox()
                        ElseIf Not m_SlotsAssigned AndAlso PortModeComboBox.Items.Count = m_PortModesArray.Length Then
                            FillPortModesComboBox()
                        End If
                        m_PortModePrevIndex = PortModeComboBox.SelectedIndex
                        m_IsBulkClear = False
                        m_IsBulkSet = False
                        m_BulkUndoValue = 0
                        m_IsPastedNmsIndex = -1
                        PortColumn.CancelEdited()
                        ' Makes the current channel values the baseline for the next Cancel and
                        ' the next undo set.
                        m_Port.Store()
                        UpdateView()
                        UpdateColumn()
                        m_IsEdited = False
                    Case ConfigureResult.NoChange
                        If UndoValuesCollection.Count > 0 Then
                            ' Removing Count removes the newest item of the one-based Collection,
                            ' which is the set this Configure call added.
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If UndoIndicesCollection.Count > 0 Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                End Select
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".ConfigureDone")
        End Try
    End Sub

    ''' <summary>
    ''' Pops the newest undo set and hands it to the host to apply, then treats the current state as
    ''' committed. When the stack is empty it returns Nothing arrays, and exceptions are swallowed.
    ''' </summary>
    Private Sub DatapointCustomControl_Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
        Try
            If UndoValuesCollection.Count > 0 Then
                Values = CType(UndoValuesCollection(UndoValuesCollection.Count), Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection(UndoIndicesCollection.Count), Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                ' Looks for the row aimed at NmsChan. When its stored one-based value differs from
                ' the port's current NMS index + 1, the port's NMS channel is set to -1. For
                ' example, an undo value of 0 with NMS on index 3 (3 + 1 = 4) clears the NMS
                ' assignment.
                If ArrayIndices IsNot Nothing AndAlso Values IsNot Nothing Then
                    Dim NmsIndex As Integer = -1
                    Dim I As Integer = 0
                    For I = 0 To ArrayIndices.GetUpperBound(0)
                        NmsIndex = CType(ArrayIndices.GetValue(I, 0), Integer)
                        If NmsIndex = m_dpNmsChanIndex Then
                            Exit For
                        End If
                    Next
                    If NmsIndex >= 0 Then
                        Dim ValIndex As Integer = CType(Values.GetValue(I), Integer)
                        If ValIndex <> (m_Port.GetNmsChannelIndex + 1) Then
                            m_Port.SetNmsChannelIndex(-1, False)
                        End If
                    End If
                End If
                ' Same list check as in ConfigureDone, since the restored mode may need the
                ' slot-dependent entries.
                If m_SlotsAssigned AndAlso PortModeComboBox.Items.Count < m_PortModesArray.Length Then
                    FillPortModesComboBox()
                ElseIf Not m_SlotsAssigned AndAlso PortModeComboBox.Items.Count = m_PortModesArray.Length Then
                    FillPortModesComboBox()
                End If
                ' The current selection becomes the baseline again, so the host's applied undo
                ' values arrive later through a refresh.
                m_PortModePrevIndex = PortModeComboBox.SelectedIndex
                m_IsBulkClear = False
                m_IsBulkSet = False
                m_IsPastedNmsIndex = -1
                m_IsEdited = False
                PortColumn.CancelEdited()
                UpdateView()
                UpdateColumn()
            End If
        Catch ex As System.Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns the control to an unbound look: no mode, unit mode None, port reset, the column
    ''' showing -, and the undo values stack emptied. Because m_PortModePrevIndex is set to -1
    ''' before the combo is cleared, the selection handler sees no change.
    ''' </summary>
    Private Sub valrevexCustomControl_Reset()
        Try
            m_PortModePrevIndex = -1
            PortModeComboBox.SelectedIndex = -1
            UnitMode = UnitModes.None
            If m_Port IsNot Nothing Then m_Port.Reset()
            PortColumn.CancelEdited()
            PortColumn.Text = "-"
            m_IsInvalidVal = False
            If UndoValuesCollection.Count > 0 Then
                ' Removes from the end so that the one-based positions still to be removed stay
                ' valid.
                For I As Integer = UndoValuesCollection.Count To 1 Step -1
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
    ''' Clears the port's data but keeps the mode and the edit state.
    ''' </summary>
    Private Sub valrevexCustomControl_ResetData()
        Try
            If m_Port IsNot Nothing Then m_Port.ResetData()
            PortColumn.Text = "-"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Applies one pasted value. DatapointIndex is one-based and is compared with the zero-based
    ''' indices from Init after one is subtracted. Afterwards the control is marked edited and
    ''' OnValueChange is raised whenever the port has any channel or NMS edit, even if this
    ''' particular value changed nothing.
    ''' </summary>
    Private Sub DatapointCustomControl_SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            Dim DpIndex As Integer = DatapointIndex - 1
            Select Case DpIndex
                Case m_dpPortIndex
                    Dim PortModeIndex As Integer
                    ' The stored value is turned into display text, so the values tagged 2 and 3
                    ' become the T1/E1 labels. Text that is not in the list is appended as a new
                    ' item and set as the combo text.
                    Dim PortModeText As String = GetPortModeText(Value.ToString)
                    If PortModeComboBox.Text <> PortModeText Then
                        PortModeIndex = PortModeComboBox.Items.IndexOf(PortModeText)
                        ' Find proper Mode.
                        If PortModeIndex >= 0 Then
                            PortModeComboBox.SelectedIndex = PortModeIndex
                        Else
                            PortModeComboBox.Items.Add(PortModeText)
                            PortModeComboBox.Text = PortModeText
                        End If
                    End If
                Case m_dpNmsChanIndex
                    'OK for ArrayIndex < NumOfRowsT1 since it still means position on the Nms port
                    If ArrayIndex = m_Port.PortNumber Then
                        Dim NmsChanIndex As Integer = CInt(Value) - 1
                        If m_Port.GetNmsChannelIndex <> NmsChanIndex Then
                            Dim PrevChanIndex As Integer = m_Port.GetNmsChannelIndex
                            m_Port.SetNmsChannelIndex(NmsChanIndex, True)
                            If PrevChanIndex >= 0 Then
                                PortColumn.RowEdited(PrevChanIndex + 1) = True
                                PortColumn.Item(PrevChanIndex + 1) = m_Port.Channel(PrevChanIndex).DisplayString(m_Port.PortNumber, True)
                            End If
                            If NmsChanIndex >= 0 Then
                                PortColumn.RowEdited(NmsChanIndex + 1) = True
                                PortColumn.Item(NmsChanIndex + 1) = m_Port.Channel(NmsChanIndex).DisplayString(m_Port.PortNumber, True)
                            End If
                            m_IsPastedNmsIndex = NmsChanIndex
                        End If
                        m_IsBulkClear = False
                        m_IsBulkSet = False
                    End If
                Case m_dpindex
                    ' A channel value pasted for the index that has just received NMS is skipped,
                    ' so NmsChan has to be pasted before the channel values for this to apply.
                    ' Only a changed value is pasted, and in block view row 0 is refreshed from
                    ' the whole port.
                    If m_IsPastedNmsIndex <> ArrayIndex Then
                        Dim NewValue As Short = CShort(Value)
                        If m_Port.Channel(ArrayIndex).Value <> NewValue Then
                            m_Port.PasteChannel(ArrayIndex, NewValue)
                            PortColumn.RowEdited(ArrayIndex + 1) = m_Port.Channel(ArrayIndex).Edited
                            PortColumn.Item(ArrayIndex + 1) = m_Port.Channel(ArrayIndex).DisplayString(m_Port.PortNumber, True)
                            m_IsBulkClear = False
                            m_IsBulkSet = False
                        End If
                        If PortColumn.BlockMode Then
                            ' In block view the single row summarises the port, or shows the BITS
                            ' label in that mode.
                            PortColumn.RowEdited(0) = m_Port.Edited
                            If SelectedUnitMode = UnitJvtModes.BITS Then
                                PortColumn.Text = UnitJvtModes.BITS.ToString
                            Else
                                PortColumn.Text = m_Port.ToString
                            End If
                        End If
                    End If
            End Select
            If m_Port.Edited OrElse m_Port.EditedNms Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Counts the entries Configure will write and, as a side effect, settles the bulk decision.
    ''' Returns 0 when nothing is edited or when any exception occurs.
    ''' </summary>
    Private Function GetConfigureCount(ByVal BothSides As Boolean) As Integer
        Try
            If Not m_IsEdited Then Return 0
            Dim ConfigCount As Integer = 0
            ' A bulk flag already set by a user action, such as AssignSlot, UnassignPort or a port
            ' mode change, means one bulk entry.
            If m_IsBulkClear Or m_IsBulkSet Then
                ConfigCount = ConfigCount + 1
            Else
                Select Case m_Port.State
                    ' An empty or NMS-only port is sent as one bulk clear, provided the port was
                    ' edited at all.
                    Case DropPortState.NmsAssigned, DropPortState.Unassigned 'the whole columnn is cleared
                        m_IsBulkClear = m_Port.Edited
                        m_IsBulkSet = False
                        If m_IsBulkClear Then
                            ConfigCount = ConfigCount + 1
                        End If
                    Case DropPortState.AreaAssigned 'If the whole column got reassigned use bulk, it the entire area other than a row - DP by DP
                        ' In Bulk mode an area-assigned port is sent as one bulk set built from
                        ' channel 0's slot. For example, slot 3 gives ((3 And 7) << 5) + 8 = 96 +
                        ' 8 = 104.
                        If SelectedUnitMode = UnitJvtModes.Bulk Then
                            m_IsBulkSet = m_Port.Edited
                            m_IsBulkClear = False
                            If m_IsBulkSet Then
                                Dim Channel As PortChannel = m_Port.Channel(0)
                                m_BulkConfigValue = ((Channel.Slot And 7) << 5) + &H8 'BulkClearValue
                                ConfigCount = ConfigCount + 1
                            End If
                        Else
                            ' In other modes an area-assigned port sends each edited channel
                            ' separately.
                            Dim ch As Integer
                            For ch = 0 To m_Port.NumberOfChannels - 1
                                Dim Channel As PortChannel = m_Port.Channel(ch)
                                If Channel.Edited Then
                                    ConfigCount = ConfigCount + 1
                                End If
                            Next
                        End If
                    ' In the remaining states, an assigned port outside the T1/E1 modes is tried
                    ' as a bulk set built from channel 0's far port and hairpin mode. A result of
                    ' 0, for any mode other than the three hairpin modes, falls back to
                    ' per-channel entries.
                    Case Else
                        m_IsBulkClear = False
                        If m_Port.State = DropPortState.Assigned AndAlso Not PdhMode AndAlso m_Port.Edited Then
                            Dim Channel As PortChannel = m_Port.Channel(0)
                            m_BulkConfigValue = GetBulkConfigValue(Channel.ToPort, Channel.HMode)
                            m_IsBulkSet = m_BulkConfigValue > 0
                            If m_IsBulkSet Then
                                ConfigCount = ConfigCount + 1
                            End If
                        End If
                        If Not m_IsBulkSet Then
                            Dim ch As Integer
                            For ch = 0 To m_Port.NumberOfChannels - 1
                                Dim Channel As PortChannel = m_Port.Channel(ch)
                                If Channel.Edited Then
                                    ConfigCount = ConfigCount + 1
                                End If
                            Next
                        End If
                End Select
            End If
            ' Adds 2 for a mode change (XpMode plus PortModePriSetup), or 1 for the BothSides
            ' rewrite of XpMode when something else is sent, then 1 for the NmsChan entry that is
            ' always written. For example, a bulk set with an unchanged mode and BothSides gives 1
            ' + 1 + 1 = 3.
            If PortModeComboBox.SelectedIndex <> m_PortModePrevIndex Then
                ConfigCount = ConfigCount + 2
            ElseIf BothSides And ConfigCount > 0 Then
                ConfigCount = ConfigCount + 1
            End If
            ConfigCount = ConfigCount + 1
            Return ConfigCount
        Catch
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Mirrors the undo half of Configure: one bulk entry or one entry per edited channel, one for
    ''' a mode change, and one for NmsChan.
    ''' </summary>
    Private Function GetUndoCount() As Integer
        If Not m_IsEdited Then Return 0
        Dim UndoCount As Integer = 0
        If m_BulkUndoValue <> 0 Then
            UndoCount = UndoCount + 1
        Else
            Dim ch As Integer
            For ch = 0 To m_Port.NumberOfChannels - 1
                Dim Channel As PortChannel = m_Port.Channel(ch)
                If Channel.Edited Then
                    UndoCount = UndoCount + 1
                End If
            Next
        End If
        If PortModeComboBox.SelectedIndex <> m_PortModePrevIndex Then
            UndoCount = UndoCount + 1
        End If
        UndoCount = UndoCount + 1
        Return UndoCount
    End Function

    ''' <summary>
    ''' Switching the view puts the matching context menu on the column and redraws it; setting the
    ''' same value does nothing.
    ''' </summary>
    Private Property BlockMode() As Boolean
        Get
            Return PortColumn.BlockMode
        End Get
        Set(ByVal Value As Boolean)
            If PortColumn.BlockMode <> Value Then
                PortColumn.BlockMode = Value
                If Value Then
                    PortColumn.ContextMenu = m_BulkMenu
                Else
                    PortColumn.ContextMenu = m_ChannelMenu
                End If
                UpdateColumn()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Changing the unit mode relabels in place the tag-2 entry as T1 or E1, and the tag-3 entry as
    ''' that label followed by its allowed value text.
    ''' </summary>
    Public Property UnitMode() As UnitModes
        Get
            Return m_UnitMode
        End Get
        Set(ByVal Value As UnitModes)
            If m_UnitMode <> Value Then
                m_UnitMode = Value
                If m_UnitModeReplaceIndex >= 0 Then
                    PortModeComboBox.Items.Item(m_UnitModeReplaceIndex) = UnitModeToString()
                End If
                If m_UnitModeAddIndex >= 0 Then
                    PortModeComboBox.Items.Item(m_UnitModeAddIndex) = (UnitModeToString() + m_UnitModeAddString)
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Changing the flag refills the combo, adding or removing the entries tagged 5, 6 and 7.
    ''' </summary>
    Public Property SlotsAssigned() As Boolean
        Get
            Return m_SlotsAssigned
        End Get
        Set(ByVal Value As Boolean)
            If m_SlotsAssigned <> Value Then
                m_SlotsAssigned = Value
                FillPortModesComboBox()
            End If
        End Set
    End Property

    'Mode of the selected board
    Public ReadOnly Property SelectedUnitMode() As UnitJvtModes
        Get
            ' Maps the selected entry back to its stored value and finds that value's position
            ' among the allowed values. If the position equals the combo index, the selected tag
            ' is used; if they differ because the combo holds fewer or appended entries, the tag
            ' at the found position is used. Tags 6 and 7 both mean Bulk, and an unknown tag, no
            ' selection or no match gives None.
            If PortModeComboBox.SelectedIndex >= 0 Then
                Dim PortModeIndex As Integer = Array.IndexOf(m_PortModesArray, GetPortModeArrVal(PortModeComboBox.Text))
                If PortModeIndex = PortModeComboBox.SelectedIndex Then
                    Select Case m_PortModeTagArray(PortModeComboBox.SelectedIndex)
                        Case Is = 1 ' NonPdh
                            Return UnitJvtModes.None
                        Case Is = 2 ' T1
                            Return UnitJvtModes.T1
                        Case Is = 3 'BITS
                            Return UnitJvtModes.BITS
                        Case Is = 4 ' ShareDrop
                            Return UnitJvtModes.ShareDrop
                        Case Is = 5 ' ShareTie
                            Return UnitJvtModes.ShareTie
                        Case Is = 6 ' Bulk
                            Return UnitJvtModes.Bulk
                        Case Is = 7 ' Bulk
                            Return UnitJvtModes.Bulk
                    End Select
                ElseIf PortModeIndex >= 0 Then  'for Loading data
                    Select Case m_PortModeTagArray(PortModeIndex)
                        Case Is = 1 ' NonPdh
                            Return UnitJvtModes.None
                        Case Is = 2 ' T1
                            Return UnitJvtModes.T1
                        Case Is = 3 'BITS
                            Return UnitJvtModes.BITS
                        Case Is = 4 ' ShareDrop
                            Return UnitJvtModes.ShareDrop
                        Case Is = 5 ' ShareTie
                            Return UnitJvtModes.ShareTie
                        Case Is = 6 ' Bulk
                            Return UnitJvtModes.Bulk
                        Case Is = 7 ' Bulk
                            Return UnitJvtModes.Bulk
                    End Select
                End If
            End If
            Return UnitJvtModes.None
        End Get

    End Property

    Public ReadOnly Property ClickedRow() As Integer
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
    ''' True when either the T1/E1 entry or the prefixed entry is selected. Because both positions
    ''' start at -1, it is also True when nothing is selected and neither entry exists.
    ''' </summary>
    Public ReadOnly Property PdhMode() As Boolean
        Get
            If PortModeComboBox.SelectedIndex = m_UnitModeReplaceIndex Then
                Return True
            End If
            If PortModeComboBox.SelectedIndex = m_UnitModeAddIndex Then
                Return True
            End If
            Return False
        End Get
    End Property
    ''' <summary>
    ''' Changing the PRBS test mode redraws both the block view and the column.
    ''' </summary>
    Public WriteOnly Property PrbsTest() As PrbsTestModes
        Set(ByVal Value As PrbsTestModes)
            If m_PrbsTest <> Value Then
                m_PrbsTest = Value
                UpdateBlockModeView()
                UpdateColumn()
            End If
        End Set
    End Property
#End Region

#Region "Implementation"
    ''' <summary>
    ''' Redraws the column from m_Port. A disabled column shows the port summary. Block view shows
    ''' one row: the BITS label, a PRBS label in blue for T1, or the port summary. Channel view
    ''' redraws rows 1..N from channels 0..N-1 and colours static-PRBS channels blue only during a
    ''' channel PRBS test.
    ''' </summary>
    Private Sub UpdateColumn()
        If Not PortColumn.Enabled Then
            PortColumn.Text = m_Port.ToString
        ElseIf PortColumn.BlockMode Then
            Select Case SelectedUnitMode
                Case UnitJvtModes.BITS
                    PortColumn.Text = UnitJvtModes.BITS.ToString
                    PortColumn.RowColor(0) = GridBase.CustomColors.Column
                Case UnitJvtModes.T1
                    PortColumn.Text = "PRBS Test" & vbCrLf & "(Unframed T1)"
                    PortColumn.RowColor(0) = GridBase.CustomColors.Blue
                Case Else
                    PortColumn.Text = m_Port.ToString
                    PortColumn.RowColor(0) = GridBase.CustomColors.Column
            End Select
        Else
            For I As Integer = 1 To m_Port.NumberOfChannels
                PortColumn.Item(I) = m_Port.Channel(I - 1).DisplayString(m_Port.PortNumber, True)
                If m_Port.Channel(I - 1).PrbsMode = ChannelPrbsMode.Static AndAlso m_PrbsTest = PrbsTestModes.Channel Then
                    PortColumn.RowColor(I) = GridBase.CustomColors.Blue
                Else
                    PortColumn.RowColor(I) = GridBase.CustomColors.Column
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Maps the selected mode to column enablement, block or channel view, whether bulk row 0 is
    ''' read-only, and the context menu. None disables the column, Bulk and BITS use block view, and
    ''' ShareDrop and ShareTie use channel view. T1 uses a read-only block row only during an
    ''' all-channel PRBS test with the mode unchanged, and channel view otherwise.
    ''' </summary>
    Private Sub UpdateBlockModeView()
        Try
            m_Port.Enabled = True
            Select Case SelectedUnitMode
                Case UnitJvtModes.None
                    PortColumn.Enabled = False
                    BlockMode = True
                    PortColumn.ContextMenu = Nothing
                Case UnitJvtModes.Bulk
                    PortColumn.Enabled = True
                    BlockMode = True
                    PortColumn.RowReadonly(0) = False
                    PortColumn.ContextMenu = m_BulkMenu
                Case UnitJvtModes.ShareDrop, UnitJvtModes.ShareTie
                    PortColumn.Enabled = True
                    BlockMode = False
                    PortColumn.ContextMenu = m_ChannelMenu
                Case UnitJvtModes.T1
                    PortColumn.Enabled = True
                    ' The test row appears only for the committed mode, so a freshly chosen T1
                    ' mode can still be edited channel by channel.
                    If m_PrbsTest = PrbsTestModes.All AndAlso PortModeComboBox.SelectedIndex = m_PortModePrevIndex Then
                        PortColumn.RowReadonly(0) = True
                        BlockMode = True
                        PortColumn.ContextMenu = Nothing
                    Else
                        BlockMode = False
                        PortColumn.ContextMenu = m_ChannelMenu
                    End If
                Case UnitJvtModes.BITS
                    PortColumn.Enabled = True
                    BlockMode = True
                    PortColumn.RowReadonly(0) = True
                    PortColumn.ContextMenu = Nothing
            End Select
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".UpdateBlockModeView")
        End Try
    End Sub

    ''' <summary>
    ''' Highlights the combo while a mode change is waiting to be configured, shows Invalid when the
    ''' loaded value had no entry, then applies the block view.
    ''' </summary>
    Private Sub UpdateView()
        Try
            If PortModeComboBox.SelectedIndex <> m_PortModePrevIndex AndAlso m_IsEdited Then
                PortModeComboBox.BackColor = Color.Wheat
            Else
                PortModeComboBox.BackColor = SystemColors.Window
            End If
            If m_IsInvalidVal And PortModeComboBox.SelectedIndex < 0 Then
                PortModeComboBox.Text = "Invalid"
            End If
            UpdateBlockModeView()
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".UpdateView")
        End Try
    End Sub

    ''' <summary>
    ''' Gives the label for the tag-2 entry and the prefix for the tag-3 entry, and returns Unknown
    ''' while the unit mode is None.
    ''' </summary>
    Private Function UnitModeToString() As String
        Select Case m_UnitMode
            Case UnitModes.T1
                Return UnitModes.T1.ToString
            Case UnitModes.E1
                Return UnitModes.E1.ToString
            Case Else
                Return "Unknown"
        End Select
    End Function

    ''' <summary>
    ''' Reverses the relabelling: the unit-mode label maps to the allowed value tagged 2, the label
    ''' plus the suffix maps to the value tagged 3, and any other text is already a stored value.
    ''' For example, unit mode E1 with the text E1 gives the allowed value tagged 2. If the tag is
    ''' missing, IndexOf yields -1, the array access throws, and the text is returned unchanged.
    ''' </summary>
    Private Function GetPortModeArrVal(ByVal PortModeText As String) As String
        Try
            Dim PortModeArrVal As String = ""
            Dim UnitModeString As String = UnitModeToString()
            If PortModeText = UnitModeString Then
                PortModeArrVal = CStr(m_PortModesArray(Array.IndexOf(m_PortModeTagArray, CByte(2))))
            ElseIf PortModeText = (UnitModeString + m_UnitModeAddString) Then
                PortModeArrVal = CStr(m_PortModesArray(Array.IndexOf(m_PortModeTagArray, CByte(3))))
            Else
                PortModeArrVal = PortModeText
            End If
            Return PortModeArrVal
        Catch ex As System.Exception
        End Try
        Return PortModeText
    End Function

    ''' <summary>
    ''' Inverse of GetPortModeArrVal: values tagged 2 or 3 become the unit-mode labels. Any other
    ''' value, or one not among the allowed values (where index -1 throws and is caught), is
    ''' returned as it is.
    ''' </summary>
    Private Function GetPortModeText(ByVal PortModeArrVal As String) As String
        Try
            Dim Tag As Integer = -1
            If m_PortModesArray IsNot Nothing AndAlso m_PortModeTagArray IsNot Nothing Then
                Tag = m_PortModeTagArray(Array.IndexOf(m_PortModesArray, PortModeArrVal))
            End If
            Select Case Tag
                Case 2
                    Return UnitModeToString()
                Case 3
                    Return (UnitModeToString() + m_UnitModeAddString)
            End Select
        Catch ex As System.Exception
        End Try
        Return PortModeArrVal
    End Function
#End Region

#Region "User Interaction"
    ''' <summary>
    ''' Connects channel chNum to a channel of a slot. slot is zero-based here and is passed to the
    ''' port one-based. Any single-channel edit cancels bulk set, bulk clear and the bulk undo
    ''' value, so Configure and undo work per channel, and an out-of-range chNum is ignored.
    ''' </summary>
    Public Sub AssignChannel(ByVal chNum As Integer, ByVal slot As Integer, ByVal ch As Integer, ByVal hpMode As HairPinMode)
        If chNum >= 0 And chNum < PortColumn.NumberOfRows Then
            m_Port.AssignChannel(chNum, hpMode, slot + 1, ch)
            UpdateAssignedRowView(chNum)
            m_BulkUndoValue = 0
            m_IsBulkSet = False
            m_IsBulkClear = False
            If m_Port.Channel(chNum).Edited Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as AssignChannel, with the PTM channel and the terminate flag passed on to the port.
    ''' </summary>
    Public Sub AssignPtmChannel(ByVal chNum As Integer, ByVal slot As Integer, ByVal ch As Integer, ByVal hpMode As HairPinMode, ByVal ptmChan As Integer, ByVal terminate As Boolean)
        If chNum >= 0 And chNum < PortColumn.NumberOfRows Then
            m_Port.AssignPtmChannel(chNum, hpMode, slot + 1, ch, ptmChan, terminate)
            UpdateAssignedRowView(chNum)
            m_BulkUndoValue = 0
            m_IsBulkSet = False
            m_IsBulkClear = False
            If m_Port.Channel(chNum).Edited Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the NMS role to NmsChanIndex, a zero-based channel below the bulk row. The new row is
    ''' redrawn, and so is the previous row, as an assigned channel if it still holds an assignment.
    ''' Any bulk operation is cancelled.
    ''' </summary>
    Public Sub AssignNmsChannel(ByVal NmsChanIndex As Integer)
        'OK for NmsChanIndex < NumOfRowsT1 
        If NmsChanIndex >= 0 And NmsChanIndex < PortColumn.NumberOfRows Then '{ 0,1,2,...., NumofRows-1}, ' mode = CrossHairPin): NMS
            Dim PrevNmsIndex As Integer = m_Port.GetNmsChannelIndex
            m_Port.SetNmsChannelIndex(NmsChanIndex, True)
            PortColumn.RowEdited(NmsChanIndex + 1) = m_Port.EditedNms
            PortColumn.Item(NmsChanIndex + 1) = m_Port.Channel(NmsChanIndex).DisplayString(m_Port.PortNumber, True)
            If PrevNmsIndex >= 0 Then
                If m_Port.Channel(PrevNmsIndex).Assigned Then
                    UpdateAssignedRowView(PrevNmsIndex)
                Else
                    PortColumn.RowEdited(PrevNmsIndex + 1) = m_Port.EditedNms
                    PortColumn.Item(PrevNmsIndex + 1) = m_Port.Channel(PrevNmsIndex).DisplayString(m_Port.PortNumber, True)
                End If
            End If
            m_BulkUndoValue = 0
            m_IsBulkSet = False
            m_IsBulkClear = False
            If m_Port.Edited OrElse m_Port.EditedNms Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Bulk-connects all 24 rows to the same-numbered channels of slot slotNum + 1. SetUndoValue
    ''' runs first because it reads the port's unedited state. For example, slotNum 2 gives slot 3
    ''' and m_BulkConfigValue ((3 And 7) &lt;&lt; 5) + 8 = 104. Exceptions are swallowed.
    ''' </summary>
    Public Sub AssignSlot(ByVal slotNum As Integer, Optional ByVal isBulk As Boolean = False)
        Try
            m_IsBulkClear = False
            m_IsBulkSet = False
            SetUndoValue()
            For I As Integer = 0 To NumOfRowsT1 - 1
                m_Port.AssignChannel(I, HairPinMode.None, slotNum + 1, I)
                UpdateAssignedRowView(I)
            Next
            ' In block view row 0 shows the port summary.
            If isBulk Then
                PortColumn.RowEdited(0) = m_Port.Channel(0).Edited
                PortColumn.Item(0) = m_Port.ToString
            End If
            If m_Port.Edited Then
                m_IsBulkSet = True
                m_BulkConfigValue = (((slotNum + 1) And 7) << 5) + &H8
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Connects numOfChans channels one-to-one to far port portNum + 1 with a single hairpin mode.
    ''' A bulk set is used only when GetBulkConfigValue recognises the mode; for example, portNum 1
    ''' with DropHairPin gives ((2 And 7) &lt;&lt; 5) + &amp;HC = 64 + 12 = 76.
    ''' </summary>
    Public Sub AssignPort(ByVal portNum As Integer, ByVal numOfChans As Integer, ByVal hpMode As HairPinMode)
        Try
            m_IsBulkClear = False
            m_IsBulkSet = False
            SetUndoValue()
            For chNum As Integer = 0 To numOfChans - 1
                m_Port.AssignChannel(chNum, hpMode, portNum + 1, chNum)
                UpdateAssignedRowView(chNum)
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
    ''' Clears one channel. If the channel held the NMS role, its row is redrawn from the channel's
    ''' display string and marked from either the NMS edit or the channel edit; otherwise the row
    ''' shows -.
    ''' </summary>
    Public Sub UnassignChannel(ByVal chNum As Integer)
        'OK for chNum < NumOfRowsT1 
        If chNum >= 0 And chNum < PortColumn.NumberOfRows Then
            Dim NmsIndex As Integer = m_Port.GetNmsChannelIndex
            m_Port.UnassignChannel(chNum)
            If NmsIndex = chNum Then
                PortColumn.RowEdited(chNum + 1) = m_Port.EditedNms Or m_Port.Channel(chNum).Edited
                PortColumn.Item(chNum + 1) = m_Port.Channel(chNum).DisplayString(m_Port.PortNumber, True)
            Else
                UpdateUnassignedRowView(chNum)
            End If
            m_BulkUndoValue = 0
            m_IsBulkSet = False
            m_IsBulkClear = False
            If m_Port.Channel(chNum).Edited OrElse m_Port.EditedNms Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the 24 T1 rows and marks a bulk clear when anything changed. Does nothing when the
    ''' port is already unassigned.
    ''' </summary>
    Public Sub UnassignSlot()
        If m_Port.State <> DropPortState.Unassigned Then
            SetUndoValue()
            m_IsBulkSet = False
            For I As Integer = 0 To NumOfRowsT1 - 1
                m_Port.UnassignChannel(I)
                UpdateUnassignedRowView(I)
            Next
            PortColumn.RowEdited(0) = m_Port.Channel(0).Edited
            PortColumn.Item(0) = "-"
            If m_Port.Edited Then
                m_IsBulkClear = True
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears every row, then redraws the former NMS row from its display string; in block view the
    ''' bulk row shows -. Any change sets bulk clear, so Configure sends a single clear entry.
    ''' </summary>
    Public Sub UnassignPort()
        Dim NmsIndex As Integer = m_Port.GetNmsChannelIndex
        SetUndoValue()
        m_IsBulkSet = False
        For chNum As Integer = 0 To PortColumn.NumberOfRows - 1
            m_Port.UnassignChannel(chNum)
            UpdateUnassignedRowView(chNum)
        Next
        If NmsIndex >= 0 Then
            PortColumn.RowEdited(NmsIndex + 1) = m_Port.EditedNms
            PortColumn.Item(NmsIndex + 1) = m_Port.Channel(NmsIndex).DisplayString(m_Port.PortNumber, True)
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
    ''' Reverts one channel to its stored value. It can set m_IsEdited but never resets it, so the
    ''' other pending edits keep the control marked.
    ''' </summary>
    Public Sub RestoreChannel(ByVal chNum As Integer)
        If chNum >= 0 And chNum < PortColumn.NumberOfRows Then
            m_Port.Channel(chNum).Restore()
            UpdateAssignedRowView(chNum)
            If Not m_IsEdited Then
                m_IsEdited = m_Port.Channel(chNum).Edited
                If m_IsEdited Then
                    RaiseEvent OnValueChange()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Switches a channel's data mode using the clear flag and cancels bulk handling, so the change
    ''' is sent per channel.
    ''' </summary>
    Public Sub UpdateChanDataMode(ByVal chNum As Integer, ByVal clear As Boolean)
        If chNum >= 0 And chNum < PortColumn.NumberOfRows Then
            m_Port.SetChanDataMode(chNum, clear)
            UpdateAssignedRowView(chNum)
            m_BulkUndoValue = 0
            m_IsBulkSet = False
            m_IsBulkClear = False
            If m_Port.Channel(chNum).Edited Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the channel's PRBS mode.
    ''' </summary>
    Public Sub UpdateChanPrbsMode(ByVal chNum As Integer, ByVal setPrbs As Boolean)
        If chNum >= 0 And chNum < PortColumn.NumberOfRows Then
            m_Port.SetChanPrbsMode(chNum, setPrbs)
            UpdateAssignedRowView(chNum)
            m_BulkUndoValue = 0
            m_IsBulkSet = False
            m_IsBulkClear = False
            If m_Port.Channel(chNum).Edited Then
                m_IsEdited = True
                RaiseEvent OnValueChange()
            End If
        End If
    End Sub
    'Outside of block mode

    Private Sub UpdateUnassignedRowView(ByVal chNum As Integer)
        ' Row chNum + 1 shows - together with the channel's edit flag. Errors from a bad index are
        ' swallowed.
        Try
            PortColumn.RowEdited(chNum + 1) = m_Port.Channel(chNum).Edited
            PortColumn.Item(chNum + 1) = "-"
        Catch
        End Try
    End Sub
    Private Sub UpdateAssignedRowView(ByVal chNum As Integer)
        Try
            ' Redraws row chNum + 1 from the channel's display string together with its edit flag.
            PortColumn.RowEdited(chNum + 1) = m_Port.Channel(chNum).Edited
            PortColumn.Item(chNum + 1) = m_Port.Channel(chNum).DisplayString(m_Port.PortNumber, True)
        Catch
        End Try
    End Sub

    ' for bulk operations - cannot restore whole slot/port
    Private Sub SetUndoValue()
        ' Computes a bulk undo word from the port's previous state, but only while the port is not
        ' yet edited; once edited it is 0 and undo stays per channel. Unassigned undoes with a
        ' clear. Assigned uses channel 0's previous far port and hairpin mode, giving 0 when there
        ' was no hairpin. AreaAssigned uses channel 0's previous slot; for example, slot 5 gives
        ' 160 + 8 = 168.
        If Not m_Port.Edited Then
            Select Case m_Port.State
                Case DropPortState.Unassigned
                    m_BulkUndoValue = BulkClearValue
                Case DropPortState.Assigned
                    Dim Channel As PortChannel = m_Port.Channel(0)
                    Dim HPMode As HairPinMode = Channel.PrevHMode
                    If HPMode = HairPinMode.None Then
                        m_BulkUndoValue = 0
                    Else
                        m_BulkUndoValue = GetBulkConfigValue(Channel.PrevPort, Channel.PrevHMode)
                    End If
                Case DropPortState.AreaAssigned
                    Dim Channel As PortChannel = m_Port.Channel(0)
                    m_BulkUndoValue = ((Channel.PrevSlot And 7) << 5) + &H8 'BulkClearValue
                Case Else
                    m_BulkUndoValue = 0
            End Select
        Else
            m_BulkUndoValue = 0
        End If
    End Sub
    ''' <summary>
    ''' Combines (portNum And 7) &lt;&lt; 5 with a low part chosen by the hairpin mode: &amp;HC,
    ''' &amp;H14 or &amp;H1C. Any other mode gives 0, which callers read as having no bulk form. For
    ''' example, port 3 with RevHairPin gives 96 + 28 = 124.
    ''' </summary>
    Private Function GetBulkConfigValue(ByVal portNum As Integer, ByVal hMode As HairPinMode) As Integer
        Try

            Select Case hMode
                Case HairPinMode.DropHairPin
                    Return ((portNum And 7) << 5) + &HC
                Case HairPinMode.NoHairPin
                    Return ((portNum And 7) << 5) + &H14
                Case HairPinMode.RevHairPin
                    Return ((portNum And 7) << 5) + &H1C
            End Select
            Return 0
        Catch
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Checks rows 0 through NumberOfRows inclusive, which covers the bulk row and every channel
    ''' row, then checks the mode selection.
    ''' </summary>
    Private Function IsAnyEdited() As Boolean
        For I As Integer = 0 To PortColumn.NumberOfRows
            If PortColumn.RowEdited(I) Then
                Return True
            End If
        Next
        If PortModeComboBox.SelectedIndex <> m_PortModePrevIndex Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

#Region "UI"
    ''' <summary>
    ''' Resizes the port to 30 rows only for the T1/E1 entries on an E1 unit, and to 24 otherwise. A
    ''' selection that differs from the committed one clears the port with a bulk clear and notifies
    ''' the far ends. Returning to the committed selection reverts the port and recomputes
    ''' m_IsEdited. The view is redrawn in both cases.
    ''' </summary>
    Private Sub PortModeComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PortModeComboBox.SelectedIndexChanged
        Try
            ' Display field row numbers.
            If PortModeComboBox.SelectedIndex = m_UnitModeReplaceIndex OrElse PortModeComboBox.SelectedIndex = m_UnitModeAddIndex Then
                Select Case m_UnitMode
                    Case UnitModes.T1
                        m_Port.NumberOfChannels = NumOfRowsT1
                        PortColumn.NumberOfRows = NumOfRowsT1
                    Case UnitModes.E1
                        m_Port.NumberOfChannels = NumOfRowsE1
                        PortColumn.NumberOfRows = NumOfRowsE1
                End Select
            Else
                m_Port.NumberOfChannels = NumOfRowsT1
                PortColumn.NumberOfRows = NumOfRowsT1
            End If
            If PortModeComboBox.SelectedIndex <> m_PortModePrevIndex Then
                ' Entering the invalid state from RefreshFromArray or Cancel only redraws.
                If m_IsInvalidVal AndAlso PortModeComboBox.SelectedIndex < 0 Then
                    UpdateView()
                    Return
                End If
                m_IsBulkClear = True
                m_IsBulkSet = False
                Select Case m_Port.State
                    ' An empty or NMS-only port needs no per-channel clearing, because the bulk
                    ' clear covers it.
                    Case DropPortState.NmsAssigned, DropPortState.Unassigned
                        'The whole columnn gets cleared
                    Case Else
                        Dim I As Integer
                        For I = 0 To m_Port.NumberOfChannels - 1
                            ' NMS channels are restored and then unassigned without notifying
                            ' anyone. Hairpin and PTM-data channels first tell the far end to
                            ' clear through OnPortModeChanged, with the port and channel made
                            ' zero-based.
                            If m_Port.Channel(I).Mode = PortChannelMode.NMS Then
                                If m_Port.Channel(I).Edited Then m_Port.RestoreChannel(I)
                                m_Port.UnassignChannel(I)
                                UpdateUnassignedRowView(I)
                            Else
                                'Added for Hairpin to the other Nms selection events:
                                'the Nms one is processed in the NmsChanSelChangedAction
                                If m_Port.Channel(I).Mode = PortChannelMode.HairPin OrElse m_Port.Channel(I).Mode = PortChannelMode.PtmData Then
                                    RaiseEvent OnPortModeChanged(m_Port.Channel(I).ToPort - 1, m_Port.Channel(I).ToChan - 1, True)
                                End If 'Hairpin?
                                If m_Port.Channel(I).Edited Then
                                    m_Port.RestoreChannel(I)
                                End If
                                m_Port.UnassignChannel(I)
                                UpdateUnassignedRowView(I)
                            End If
                        Next
                End Select

                'Block view for T1 only if the whole column is reassigned
                UpdateBlockModeView()
                ' BITS shows its label; other block views show -, with row 0 marked from the
                ' port's edit state.
                If SelectedUnitMode = UnitJvtModes.BITS Then
                    PortColumn.Text = UnitJvtModes.BITS.ToString
                ElseIf PortColumn.BlockMode Then
                    PortColumn.RowEdited(0) = m_Port.Edited
                    PortColumn.Text = "-"
                End If
                m_IsEdited = True
                RaiseEvent OnValueChange()
            Else
                m_IsBulkClear = False
                ' When reverting, the far ends are notified for the links as currently edited, the
                ' NMS index and the channels are restored, and the far ends are then notified
                ' again for the restored links. Only after that is m_IsEdited recomputed from the
                ' grid marks and the mode.
                If m_Port.Edited OrElse m_Port.EditedNms Then
                    For I As Integer = 0 To m_Port.NumberOfChannels - 1
                        If m_Port.Channel(I).Mode = PortChannelMode.HairPin OrElse m_Port.Channel(I).Mode = PortChannelMode.PtmData Then
                            RaiseEvent OnPortModeChanged(m_Port.Channel(I).ToPort - 1, m_Port.Channel(I).ToChan - 1, False)
                        End If
                    Next
                    m_Port.SetNmsChannelIndex(m_Port.GetNmsPrevIndex, True)
                    m_Port.Restore()
                    PortColumn.CancelEdited()
                    For I As Integer = 0 To m_Port.NumberOfChannels - 1
                        If m_Port.Channel(I).Mode = PortChannelMode.HairPin OrElse m_Port.Channel(I).Mode = PortChannelMode.PtmData Then
                            RaiseEvent OnPortModeChanged(m_Port.Channel(I).ToPort - 1, m_Port.Channel(I).ToChan - 1, False)
                        End If
                    Next
                    m_IsEdited = IsAnyEdited()
                End If
            End If

            UpdateView()
            UpdateColumn()
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".PortModeComboBox_SelectedIndexChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Blocks every key except Up and Down, so the list cannot be typed into.
    ''' </summary>
    Private Sub PortModeComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PortModeComboBox.KeyDown
        Try
            If Not e.KeyCode.Equals(Keys.Up) And Not e.KeyCode.Equals(Keys.Down) Then
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Only Escape passes through as a character.
    ''' </summary>
    Private Sub PortModeComboBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PortModeComboBox.KeyPress
        Try
            If e.KeyChar <> Chr(Keys.Escape) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the list from the allowed values in order, recording the positions of the tag-2 and
    ''' tag-3 entries and the tag-3 suffix. Entries tagged 5 to 7 are added only when slots are
    ''' assigned, which moves the combo positions of any later entries away from their positions
    ''' among the allowed values.
    ''' </summary>
    Private Sub FillPortModesComboBox(Optional ByVal checkSlots As Boolean = False)
        Try
            PortModeComboBox.Items.Clear()
            If m_PortModesArray IsNot Nothing AndAlso m_PortModeTagArray IsNot Nothing Then
                For I As Integer = 0 To m_PortModesArray.Length - 1
                    Select Case m_PortModeTagArray(I)
                        Case 2
                            m_UnitModeReplaceIndex = PortModeComboBox.Items.Count
                            PortModeComboBox.Items.Add(UnitModeToString())
                        Case 3
                            m_UnitModeAddIndex = PortModeComboBox.Items.Count
                            m_UnitModeAddString = CStr(m_PortModesArray(I))
                            PortModeComboBox.Items.Add(UnitModeToString() + m_UnitModeAddString)
                        Case 5, 6, 7
                            If m_SlotsAssigned Then
                                PortModeComboBox.Items.Add(m_PortModesArray(I))
                            End If
                        Case Else
                            PortModeComboBox.Items.Add(m_PortModesArray(I))
                    End Select
                Next
            End If

        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".FillPortModesComboBox")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the help text for the selected row. Combo index 0 or no selection counts as not
    ''' connected. Block view describes row 0's text, and channel view describes channel Row - 1 by
    ''' its PRBS state and then its mode. Rows that are PTM data without termination are handed to
    ''' OnPtmHelpChanged, and no help text event is raised for them.
    ''' </summary>
    Private Sub PortColumn_SelectionChanged(ByVal Row As Integer) Handles PortColumn.SelectionChanged
        Try
            If Row < 0 Then RaiseEvent OnHelpDescriptionChange("") : Return
            Dim raiseEventPtmRowOutOfScope As Boolean = True
            Dim stHelpString As String = ("Port " + GetPortLetter(m_PortNumber))
            If PortModeComboBox.SelectedIndex <= 0 Then
                stHelpString += (" is not connected.")
            ElseIf BlockMode Then

                ' Row 0 text decides the block message: ? means an invalid configuration, - means
                ' not connected, and any other text is taken as the bulk far port.
                Select Case PortColumn.Item(0)
                    Case "?"
                        stHelpString += (" has invalid configuration. Please re-configure the port.")
                    Case "-"
                        stHelpString += (" is not connected.")

                        'using a PRBS setting
                    Case UnitJvtModes.BITS.ToString
                        stHelpString += (" is configured for the " + UnitMode.ToString + "-BITS mode.")
                    Case Else
                        stHelpString += (" is bulk connected to JIFport " + PortColumn.Item(0) + ".")
                End Select
            Else
                stHelpString += (", Ch " + Row.ToString)
                If PortColumn.Item(Row) = "-" Then
                    stHelpString += (" is not connected.")
                Else
                    Dim Channel As PortChannel = m_Port.Channel(Row - 1)
                    If Channel.PrbsMode = ChannelPrbsMode.Static Then
                        stHelpString += ": A PRBS test pattern is being sent in this channel.  A PRBS analyzer for this channel is enabled and error count is reported in the T1 tab."
                    Else
                        Select Case Channel.Mode
                            Case PortChannelMode.NMS
                                Dim s As String = stHelpString
                                stHelpString += (" is set to NMS." & ControlChars.CrLf & "Note: " & s & " of companion unit should be set to NMS too in order to operate properly.")
                            Case PortChannelMode.HairPin
                                ' ToPort is one-based, so 1 is subtracted to get the letter.
                                stHelpString &= (" is hairpinned to Port " & GetPortLetter(Channel.ToPort - 1) & ", Ch " & Channel.ToChan & ".")
                            Case PortChannelMode.PtmData
                                If Channel.PtmTerminate Then
                                    stHelpString &= (" is connected to Port " & GetPortLetter(Channel.ToPort - 1) & ", Ch " & Channel.ToChan & ". Used as a Channel " & Channel.PtmChannel.ToString & " for an end Data-PTM unit.")
                                Else
                                    raiseEventPtmRowOutOfScope = False
                                    RaiseEvent OnPtmHelpChanged(Me.Port.PortNumber, Row)
                                End If
                            Case Else
                                ' The slot help also shows the VT number from the port's slot
                                ' table.
                                Dim Slot As PortSlot = m_Port.Slot(CType(Channel.Slot, Short))
                                stHelpString &= (" is connected to Slot " & CStr(Channel.Slot) & " (VT#" & CStr(Slot.SlotVt) & "), Ch " & CStr(Channel.ToChan) & ".")
                        End Select
                        'This info is important
                        'Comment this substring to reproduce the STR #9189
                        If SelectedUnitMode = UnitJvtModes.T1 AndAlso Channel.Mode <> PortChannelMode.NMS AndAlso Channel.Mode <> PortChannelMode.PtmData Then
                            If Channel.DMode = ChannelDataMode.Data Then
                                stHelpString += vbCrLf & "This channel is set to ""Clear"" channel to carry data without robbing a bit."
                            Else
                                stHelpString += vbCrLf & "This channel is set to carry a robbed (signaling) bit."
                            End If
                        End If
                    End If
                End If
            End If
            If raiseEventPtmRowOutOfScope Then RaiseEvent OnHelpDescriptionChange(stHelpString)
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".PortColumn_SelectionChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Counts letters down from S: port 0 is S, 1 is R and 2 is Q. If Chr rejects the resulting
    ''' code, ? is returned.
    ''' </summary>
    Public Shared Function GetPortLetter(ByVal portNum As Integer) As String
        Try
            Return Chr(AscW("S") - portNum)
        Catch
        End Try
        Return "?"
    End Function

    ''' <summary>
    ''' Without the XpMode datapoint or a selection, the help says not connected, or shows the combo
    ''' text. Otherwise it uses the allowed-value description of the selected stored value and falls
    ''' back to the datapoint's description.
    ''' </summary>
    Private Sub PortModeComboBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PortModeComboBox.MouseHover, PortModeComboBox.MouseEnter
        Try
            Dim helptext As String = "Port " + GetPortLetter(m_PortNumber)
            If m_XpModeDatapoint Is Nothing OrElse PortModeComboBox.SelectedIndex < 0 Then
                If PortModeComboBox.SelectedIndex <= 0 Then
                    helptext += " is not connected."
                Else
                    helptext += " is set to " + PortModeComboBox.Text
                End If
            Else
                Dim i As Integer = m_XpModeDatapoint.AllowedValueIndex(GetPortModeArrVal(PortModeComboBox.Text))
                If i >= 0 Then
                    helptext += " " + m_XpModeDatapoint.AllowedValueDescription(i)
                Else
                    helptext += " " + m_XpModeDatapoint.Description
                End If
            End If
            RaiseEvent OnHelpDescriptionChange(helptext)

        Catch ex As System.Exception
            RaiseEvent OnHelpDescriptionChange("")
            RaiseEvent PassError(ex, Me.Name + ".PortModeComboBox_MouseEnter")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the help text when the pointer leaves the combo.
    ''' </summary>
    Private Sub PortModeComboBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PortModeComboBox.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name + ".PortModeComboBox_MouseLeave")
        End Try
    End Sub

#End Region
   
End Class
