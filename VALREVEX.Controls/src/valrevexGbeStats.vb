''' <summary>
''' Shows one unit's network port statistics as read-only text in labels, split into a frame and
''' error counter box, an input box and an output box. Init is given a unit object, takes one of its
''' subscription groups, looks up every counter's datapoint index by name and keeps each datapoint
''' for its description. RefreshFromArray then passes the group's value array to ReDraw, which reads
''' each counter at those indices and writes its first element into a label. ReDraw also stores the
''' description in the label's Tag, and the hover handlers raise it as help text. StatsMode and the
''' group index decide which size buckets and the jabber cell are shown or replaced by a dash.
''' </summary>
Public Class valrevexGbeStats
    Implements DatapointCustomControl

#Region "Variables"

    ' Names for datapoint indexes
    Const nameOctetsIn As String = "OctetsIn"
    Const namePacketsIn As String = "PacketsIn"
    Const nameBroadcastIn As String = "BroadcastIn"
    Const nameMultiCastIn As String = "MulticastIn"
    Const nameDiscardsIn As String = "LostIn"
    Const nameOctet64In As String = "Octet64In"
    Const nameOctet127In As String = "Octet127In"
    Const nameOctet255In As String = "Octet255In"
    Const nameOctet511In As String = "Octet511In"
    Const nameOctet1023In As String = "Octet1023In"
    Const nameOctetMaxIn As String = "OctetMaxIn"

    Const nameOctetsOut As String = "OctetsOut"
    Const namePacketsOut As String = "PacketsOut"
    Const nameBroadcastOut As String = "BroadcastOut"
    Const nameMultiCastOut As String = "MulticastOut"
    Const nameDiscardsOut As String = "LostOut"
    Const nameOctet64Out As String = "Octet64Out"
    Const nameOctet127Out As String = "Octet127Out"
    Const nameOctet255Out As String = "Octet255Out"
    Const nameOctet511Out As String = "Octet511Out"
    Const nameOctet1023Out As String = "Octet1023Out"
    Const nameOctetMaxOut As String = "OctetMaxOut"
    ''' <summary>
    ''' These names must match the group's datapoint names exactly, including spaces and case,
    ''' because Init resolves every index through DatapointIndexByName with them. A rename on either
    ''' side makes the lookup fail, and Init then disables the control.
    ''' </summary>
    Const nameCollisions As String = "Collisions"
    Const nameLateCollisions As String = "Late Collisions"
    Const nameExtCollisions As String = "Extensive Collisions"
    Const nameOversize As String = "Oversize Packets"
    Const nameUndersize As String = "Undersize Packets"
    Const nameFragments As String = "Fragments"
    Const nameJabbers As String = "Jabbers"
    Const nameCSLost As String = "CS Lost"
    Const nameAlignError As String = "AlignError"
    Const nameFcsError As String = "FCS Error"

    ' Local vars
    Dim grpindex As Integer
    Dim dpindex As Integer

    ''' <summary>
    ''' Each field is filled by Init from the group's datapoint list and stays Nothing until Init
    ''' succeeds. ReDraw and the hover handlers read only Description from them, so before Init
    ''' those reads throw inside their Try blocks and no help text is shown.
    ''' </summary>
    Private dpOctetsIn As Service.Data.IDatapoint = Nothing
    Private dpPacketsIn As Service.Data.IDatapoint = Nothing
    Private dpBroadcastIn As Service.Data.IDatapoint = Nothing
    Private dpMulticastIn As Service.Data.IDatapoint = Nothing
    Private dpDiscardsIn As Service.Data.IDatapoint = Nothing
    Private dpOctet64In As Service.Data.IDatapoint = Nothing
    Private dpOctet127In As Service.Data.IDatapoint = Nothing
    Private dpOctet255In As Service.Data.IDatapoint = Nothing
    Private dpOctet511In As Service.Data.IDatapoint = Nothing
    Private dpOctet1023In As Service.Data.IDatapoint = Nothing
    Private dpOctetMaxIn As Service.Data.IDatapoint = Nothing

    Private dpOctetsOut As Service.Data.IDatapoint = Nothing
    Private dpPacketsOut As Service.Data.IDatapoint = Nothing
    Private dpBroadcastOut As Service.Data.IDatapoint = Nothing
    Private dpMulticastOut As Service.Data.IDatapoint = Nothing
    Private dpDiscardsOut As Service.Data.IDatapoint = Nothing
    Private dpOctet64Out As Service.Data.IDatapoint = Nothing
    Private dpOctet127Out As Service.Data.IDatapoint = Nothing
    Private dpOctet255Out As Service.Data.IDatapoint = Nothing
    Private dpOctet511Out As Service.Data.IDatapoint = Nothing
    Private dpOctet1023Out As Service.Data.IDatapoint = Nothing
    Private dpOctetMaxOut As Service.Data.IDatapoint = Nothing

    Private dpCollisions As Service.Data.IDatapoint = Nothing
    Private dpLateCollisions As Service.Data.IDatapoint = Nothing
    Private dpExtCollisions As Service.Data.IDatapoint = Nothing
    Private dpOversize As Service.Data.IDatapoint = Nothing
    Private dpUndersize As Service.Data.IDatapoint = Nothing
    Private dpFragments As Service.Data.IDatapoint = Nothing
    Private dpJabbers As Service.Data.IDatapoint = Nothing
    Private dpAlignError As Service.Data.IDatapoint = Nothing
    Private dpFcsError As Service.Data.IDatapoint = Nothing

    ''' <summary>
    ''' These positions are used twice. Init uses them to fetch the datapoint objects, and ReDraw
    ''' uses them to pick each counter out of the group value array, so both lists must share one
    ''' ordering. They are only valid for the group chosen when Init last ran.
    ''' </summary>
    Private OctetsInIndex As Integer
    Private PacketsInIndex As Integer
    Private BroadcastInIndex As Integer
    Private MulticastInIndex As Integer
    Private DiscardsInIndex As Integer
    Private Octet64InIndex As Integer
    Private Octet127InIndex As Integer
    Private Octet255InIndex As Integer
    Private Octet511InIndex As Integer
    Private Octet1023InIndex As Integer
    Private OctetMaxInIndex As Integer

    Private OctetsOutIndex As Integer
    Private PacketsOutIndex As Integer
    Private BroadcastOutIndex As Integer
    Private MulticastOutIndex As Integer
    Private DiscardsOutIndex As Integer
    Private Octet64OutIndex As Integer
    Private Octet127OutIndex As Integer
    Private Octet255OutIndex As Integer
    Private Octet511OutIndex As Integer
    Private Octet1023OutIndex As Integer
    Private OctetMaxOutIndex As Integer

    Private CollisionsIndex As Integer
    Private LateCollisionsIndex As Integer
    Private ExtCollisionsIndex As Integer
    Private OversizeIndex As Integer
    Private UndersizeIndex As Integer
    Private FragmentsIndex As Integer
    Private JabbersIndex As Integer
    Private CsLostIndex As Integer
    Private AlignErrorIndex As Integer
    Private FcsErrorIndex As Integer

    ''' <summary>
    ''' StatsMode sets these two flags. When false, ReDraw shows a dash in that direction's six
    ''' size-bucket cells instead of their values, unless the group index is above 33.
    ''' </summary>
    Private ShowInput As Boolean = True
    Private ShowOutput As Boolean = True

    Private IsNotActive As Boolean
    ''' <summary>
    ''' This flag is set only at the end of a successful Init and cleared by Reset. The group index
    ''' setter uses it to decide whether to clear the display.
    ''' </summary>
    Private m_Initialized As Boolean = False

    ''' <summary>
    ''' The array has slots 0 to 108 and is indexed by a label's TabIndex. CellEnter and CellLeave
    ''' only write slots below the upper bound, so a label with TabIndex 108 or higher is never
    ''' recorded.
    ''' </summary>
    Dim isMouseOver(108) As Boolean


#End Region

    ''' <summary>
    ''' The constructor builds the designer controls, then wires the shared hover handlers to the
    ''' value cells of all three group boxes.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()
            ' Only children above a TabIndex threshold get CellEnter and CellLeave: above 9 in the
            ' frame box and above 19 in the input and output boxes. Reset and ResetData use the
            ' same thresholds, so the hovered cells and the cleared cells are the same set. A new
            ' cell must be given a TabIndex past its box's threshold to take part.
            For Each ctlFrame As Control In grbFrameCounts.Controls
                If ctlFrame.TabIndex > 9 Then
                    AddHandler ctlFrame.MouseEnter, AddressOf CellEnter
                    AddHandler ctlFrame.MouseLeave, AddressOf CellLeave
                End If
            Next
            For Each ctlIn As Control In grbStatsIn.Controls
                If ctlIn.TabIndex > 19 Then
                    AddHandler ctlIn.MouseEnter, AddressOf CellEnter
                    AddHandler ctlIn.MouseLeave, AddressOf CellLeave
                End If
            Next
            For Each ctlOut As Control In grbStatsOut.Controls
                If ctlOut.TabIndex > 19 Then
                    AddHandler ctlOut.MouseEnter, AddressOf CellEnter
                    AddHandler ctlOut.MouseLeave, AddressOf CellLeave
                End If
            Next
        Catch ex As Exception
            ' If wiring fails, the control still loads but shows only a generic message, and the
            ' cells wired so far keep their handlers.
            MsgBox("Exception", MsgBoxStyle.Information, "exception")
        End Try
    End Sub

#Region "Properties"
    ' The subscription group number
    <System.ComponentModel.Description("The subscription group index for this datapoint"), _
    System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
            ' Once Init has succeeded, a new group index blanks every value cell and clears
            ' m_Initialized. The cached datapoint indices still belong to the old group, so Init
            ' must run again before new data matches the new index. Before the first successful
            ' Init, the value is only stored.
            If m_Initialized Then
                Reset()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The mode packs the two flags into 0 to 3: 1 shows input buckets, 2 shows output buckets, 3
    ''' shows both and 0 shows neither. For example, with both flags true the getter returns 3
    ''' before testing the single cases.
    ''' </summary>
    Public Property StatsMode() As Int32
        Get
            If ShowInput And ShowOutput Then Return 3
            If ShowInput Then Return 1
            If ShowOutput Then Return 2
            Return 0
        End Get
        Set(ByVal value As Int32)
            ' A value outside 0 to 3 matches no case and leaves both flags as they were.
            Select Case value
                Case 0
                    ShowInput = False
                    ShowOutput = False
                Case 1
                    ShowInput = True
                    ShowOutput = False
                Case 2
                    ShowInput = False
                    ShowOutput = True
                Case 3
                    ShowInput = True
                    ShowOutput = True
            End Select
            ' ReDraw returns at once when given Nothing, so a mode change does not repaint
            ' anything here. The new mode shows up on the next RefreshFromArray.
            ReDraw(Nothing)
        End Set
    End Property


#End Region

    ''' <summary>
    ''' This is not part of the interface list and always hands back Nothing through the ByRef
    ''' argument.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        ' Not used
        Values = Nothing
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ' Not used
        ArrayIndices = Nothing
    End Sub

    ' General value change event
    Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    ''' <summary>
    ''' The text raised here is the datapoint description shown while the pointer is over a label,
    ''' and an empty string when it leaves.
    ''' </summary>
    Public Event OnHelpDescriptionChange(ByVal Value As String) Implements valrevexCustomControl.OnHelpDescriptionChange

    ' Error event
    Event PassError(ByVal ex As System.Exception, ByVal Routine As String) Implements valrevexCustomControl.OnError

    ''' <summary>
    ''' The host uses this value to know which kind of custom control it holds.
    ''' </summary>
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.GbeStats
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    ' # of datapoints being configured
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ' This control edits nothing, so it reports zero datapoints to configure on either side.
        Return 0
    End Function

    ' Get whether changed
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False 
        End Get
    End Property

    ' # of undos available
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return 0
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing
        End Get
    End Property


    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function
    ''' <summary>
    ''' Read-only access matches the empty Configure, Undo and SetValue members below, since the
    ''' control only displays values.
    ''' </summary>
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadOnly
        End Get
    End Property

    ' Initialize & draw
    Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init

        Try
            Dim grp As Service.Data.IGroup
            Dim snc As Service.Data.IUnit

            ' The assignment is a late-bound conversion. An object that is not a unit throws here
            ' and lands in the Catch block, which disables the control.
            snc = Obj

            ' No selected object
            If snc Is Nothing Then
                ' With no unit, the labels are blanked and m_Initialized is cleared, but Enabled
                ' is left as it was.
                Reset()
                Exit Sub
            End If

            ' The group index is 1-based here: valrevexGrpIndex 1 reads Groups.Item(0).
            grp = snc.Groups.Item(grpindex - 1)
            ' Each lookup asks the selected group for the position of a named datapoint. A missing
            ' name or a group index out of range raises an exception, which disables the control
            ' through the Catch block.
            OctetsInIndex = grp.DatapointIndexByName(nameOctetsIn)
            PacketsInIndex = grp.DatapointIndexByName(namePacketsIn)
            BroadcastInIndex = grp.DatapointIndexByName(nameBroadcastIn)
            MulticastInIndex = grp.DatapointIndexByName(nameMultiCastIn)
            DiscardsInIndex = grp.DatapointIndexByName(nameDiscardsIn)
            Octet64InIndex = grp.DatapointIndexByName(nameOctet64In)
            Octet127InIndex = grp.DatapointIndexByName(nameOctet127In)
            Octet255InIndex = grp.DatapointIndexByName(nameOctet255In)
            Octet511InIndex = grp.DatapointIndexByName(nameOctet511In)
            Octet1023InIndex = grp.DatapointIndexByName(nameOctet1023In)
            OctetMaxInIndex = grp.DatapointIndexByName(nameOctetMaxIn)

            OctetsOutIndex = grp.DatapointIndexByName(nameOctetsOut)
            PacketsOutIndex = grp.DatapointIndexByName(namePacketsOut)
            BroadcastOutIndex = grp.DatapointIndexByName(nameBroadcastOut)
            MulticastOutIndex = grp.DatapointIndexByName(nameMultiCastOut)
            DiscardsOutIndex = grp.DatapointIndexByName(nameDiscardsOut)
            Octet64OutIndex = grp.DatapointIndexByName(nameOctet64Out)
            Octet127OutIndex = grp.DatapointIndexByName(nameOctet127Out)
            Octet255OutIndex = grp.DatapointIndexByName(nameOctet255Out)
            Octet511OutIndex = grp.DatapointIndexByName(nameOctet511Out)
            Octet1023OutIndex = grp.DatapointIndexByName(nameOctet1023Out)
            OctetMaxOutIndex = grp.DatapointIndexByName(nameOctetMaxOut)

            CollisionsIndex = grp.DatapointIndexByName(nameCollisions)
            LateCollisionsIndex = grp.DatapointIndexByName(nameLateCollisions)
            ExtCollisionsIndex = grp.DatapointIndexByName(nameExtCollisions)
            OversizeIndex = grp.DatapointIndexByName(nameOversize)
            UndersizeIndex = grp.DatapointIndexByName(nameUndersize)
            FragmentsIndex = grp.DatapointIndexByName(nameFragments)
            JabbersIndex = grp.DatapointIndexByName(nameJabbers)
            CsLostIndex = grp.DatapointIndexByName(nameCSLost)
            AlignErrorIndex = grp.DatapointIndexByName(nameAlignError)
            FcsErrorIndex = grp.DatapointIndexByName(nameFcsError)

            ' The datapoint objects are fetched by the positions just found and are kept for their
            ' Description text. The CS Lost index is resolved above but has no datapoint fetched
            ' here.
            dpOctetsIn = grp.Datapoints.Item(OctetsInIndex)
            dpPacketsIn = grp.Datapoints.Item(PacketsInIndex)
            dpBroadcastIn = grp.Datapoints.Item(BroadcastInIndex)
            dpMulticastIn = grp.Datapoints.Item(MulticastInIndex)
            dpDiscardsIn = grp.Datapoints.Item(DiscardsInIndex)
            dpOctet64In = grp.Datapoints.Item(Octet64InIndex)
            dpOctet127In = grp.Datapoints.Item(Octet127InIndex)
            dpOctet255In = grp.Datapoints.Item(Octet255InIndex)
            dpOctet511In = grp.Datapoints.Item(Octet511InIndex)
            dpOctet1023In = grp.Datapoints.Item(Octet1023InIndex)
            dpOctetMaxIn = grp.Datapoints.Item(OctetMaxInIndex)

            dpOctetsOut = grp.Datapoints.Item(OctetsOutIndex)
            dpPacketsOut = grp.Datapoints.Item(PacketsOutIndex)
            dpBroadcastOut = grp.Datapoints.Item(BroadcastOutIndex)
            dpMulticastOut = grp.Datapoints.Item(MulticastOutIndex)
            dpDiscardsOut = grp.Datapoints.Item(DiscardsOutIndex)
            dpOctet64Out = grp.Datapoints.Item(Octet64OutIndex)
            dpOctet127Out = grp.Datapoints.Item(Octet127OutIndex)
            dpOctet255Out = grp.Datapoints.Item(Octet255OutIndex)
            dpOctet511Out = grp.Datapoints.Item(Octet511OutIndex)
            dpOctet1023Out = grp.Datapoints.Item(Octet1023OutIndex)
            dpOctetMaxOut = grp.Datapoints.Item(OctetMaxOutIndex)

            dpCollisions = grp.Datapoints.Item(CollisionsIndex)
            dpLateCollisions = grp.Datapoints.Item(LateCollisionsIndex)
            dpExtCollisions = grp.Datapoints.Item(ExtCollisionsIndex)
            dpOversize = grp.Datapoints.Item(OversizeIndex)
            dpUndersize = grp.Datapoints.Item(UndersizeIndex)
            dpFragments = grp.Datapoints.Item(FragmentsIndex)
            dpJabbers = grp.Datapoints.Item(JabbersIndex)
            dpAlignError = grp.Datapoints.Item(AlignErrorIndex)
            dpFcsError = grp.Datapoints.Item(FcsErrorIndex)
            ' Enabled must be set before the optional first draw, because RefreshFromArray returns
            ' without drawing while the control is disabled.
            Enabled = True

            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If

            ' This point is reached only when every lookup and the optional first draw succeed. An
            ' exception inside ReDraw is caught there and does not stop it.
            m_Initialized = True

        Catch ex As Exception
            ' Once disabled, RefreshFromArray returns without drawing until a later Init succeeds
            ' and sets Enabled back to True. m_Initialized keeps its previous value because its
            ' assignment was not reached.
            Enabled = False
            RaiseEvent PassError(ex, Name & ".Init")
        End Try
    End Sub

    ' Update from data array
    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray

        ' This is the only path for live updates. A failed Init leaves the control disabled, so
        ' data is ignored until a later Init succeeds.
        If Not Enabled Then
            Exit Sub
        End If

        ReDraw(Va)
    End Sub

    ' Cancel any intermediate editing state
    Private Sub Cancel() Implements DatapointCustomControl.Cancel

    End Sub

    ' Configure (send values/indices & optionally receive)
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure

        ' Default is nothing to configure
        ConfigValues = Nothing
        ' Both outputs are Nothing, so the host receives no values or indices to send.
        ConfigIndices = Nothing


    End Sub

    ' Undo (nothing to undo)
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo

        ' No edit history is kept, so there is never anything to restore.
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    ' Configure has been processed
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone

    End Sub

    ' General pure virtual functions common to datapoint & sub group UserControls
    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        ' Incoming single values are ignored. The display changes only through whole-array
        ' refreshes.
        Exit Sub
    End Sub

    ' Clear display & reset to unattached
    Sub Reset()
        ' The loops type each child as a Label. A child of another type throws on that cast, the
        ' empty Catch stops the clearing partway, and Finally still clears m_Initialized.
        Try
            Dim lb As Label
            For Each lb In grbFrameCounts.Controls
                If lb.TabIndex > 9 Then
                    lb.Text = ""
                End If
            Next
            For Each lb In grbStatsIn.Controls
                If lb.TabIndex > 19 Then
                    lb.Text = ""
                End If
            Next
            For Each lb In grbStatsOut.Controls
                If lb.TabIndex > 19 Then
                    lb.Text = ""
                End If
            Next
        Catch
        Finally
            m_Initialized = False
        End Try
    End Sub

    ''' <summary>
    ''' This clears the same cells with the same thresholds as Reset but leaves m_Initialized alone,
    ''' so a later group index change still triggers Reset.
    ''' </summary>
    Private Sub ResetData()
        Try
            Dim lb As Label
            For Each lb In grbFrameCounts.Controls
                If lb.TabIndex > 9 Then
                    lb.Text = ""
                End If
            Next
            For Each lb In grbStatsIn.Controls
                If lb.TabIndex > 19 Then
                    lb.Text = ""
                End If
            Next
            For Each lb In grbStatsOut.Controls
                If lb.TabIndex > 19 Then
                    lb.Text = ""
                End If
            Next
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' GroupData holds one entry per datapoint of the group, at the positions cached by Init, and
    ''' each entry is itself indexed. Only element 0 of each entry is shown. Any failure, such as a
    ''' bad index, a non-array entry or a Nothing datapoint, is reported through PassError and
    ''' leaves the remaining labels unchanged.
    ''' </summary>
    Private Sub ReDraw(ByVal GroupData As System.Array)
        Try
            Dim intOctetsIn As Object
            Dim intPacketsIn As Object
            Dim intBroadcastIn As Object
            Dim intMulticastIn As Object
            Dim intDiscardsIn As Object
            Dim intOctet64In As Object
            Dim intOctet127In As Object
            Dim intOctet255In As Object
            Dim intOctet511In As Object
            Dim intOctet1023In As Object
            Dim intOctetMaxIn As Object

            Dim intOctetsOut As Object
            Dim intPacketsOut As Object
            Dim intBroadcastOut As Object
            Dim intMulticastOut As Object
            Dim intDiscardsOut As Object
            Dim intOctet64Out As Object
            Dim intOctet127Out As Object
            Dim intOctet255Out As Object
            Dim intOctet511Out As Object
            Dim intOctet1023Out As Object
            Dim intOctetMaxOut As Object

            Dim intCollisions As Object
            Dim intLateCollisions As Object
            Dim intExtCollisions As Object
            Dim intOversize As Object
            Dim intUndersize As Object
            Dim intFragments As Object
            Dim intJabbers As Object
            Dim intCsLost As Object
            Dim intAlignError As Object
            Dim intFcsError As Object

            ' StatsMode passes Nothing, which leaves the display as it is.
            If GroupData Is Nothing Then
                Exit Sub
            End If

            ' The late-bound lookups below need Init to have run for this group. Until then every
            ' cached index is 0 and each read returns the first datapoint's entry.
            intOctetsIn = GroupData(OctetsInIndex)
            intPacketsIn = GroupData(PacketsInIndex)
            intBroadcastIn = GroupData(BroadcastInIndex)
            intMulticastIn = GroupData(MulticastInIndex)
            intDiscardsIn = GroupData(DiscardsInIndex)
            intOctet64In = GroupData(Octet64InIndex)
            intOctet127In = GroupData(Octet127InIndex)
            intOctet255In = GroupData(Octet255InIndex)
            intOctet511In = GroupData(Octet511InIndex)
            intOctet1023In = GroupData(Octet1023InIndex)
            intOctetMaxIn = GroupData(OctetMaxInIndex)

            intOctetsOut = GroupData(OctetsOutIndex)
            intPacketsOut = GroupData(PacketsOutIndex)
            intBroadcastOut = GroupData(BroadcastOutIndex)
            intMulticastOut = GroupData(MulticastOutIndex)
            intDiscardsOut = GroupData(DiscardsOutIndex)
            intOctet64Out = GroupData(Octet64OutIndex)
            intOctet127Out = GroupData(Octet127OutIndex)
            intOctet255Out = GroupData(Octet255OutIndex)
            intOctet511Out = GroupData(Octet511OutIndex)
            intOctet1023Out = GroupData(Octet1023OutIndex)
            intOctetMaxOut = GroupData(OctetMaxOutIndex)

            intCollisions = GroupData(CollisionsIndex)
            intLateCollisions = GroupData(LateCollisionsIndex)
            intExtCollisions = GroupData(ExtCollisionsIndex)
            intOversize = GroupData(OversizeIndex)
            intUndersize = GroupData(UndersizeIndex)
            intFragments = GroupData(FragmentsIndex)
            intJabbers = GroupData(JabbersIndex)
            intCsLost = GroupData(CsLostIndex)
            intAlignError = GroupData(AlignErrorIndex)
            intFcsError = GroupData(FcsErrorIndex)


            ' The size buckets are shown when the input flag is set or the group index is above
            ' 33. For example, index 34 in mode 2 still shows input buckets, while index 33 in
            ' mode 2 shows dashes.
            If ShowInput Or valrevexGrpIndex > 33 Then
                ' Element 0 of each entry is converted to text implicitly. The Tag gets the
                ' datapoint description so that CellEnter can raise it as help text.
                Octet64In.Text = intOctet64In(0)
                Octet64In.Tag = dpOctet64In.Description
                Octet127In.Text = intOctet127In(0)
                Octet127In.Tag = dpOctet127In.Description
                Octet255In.Text = intOctet255In(0)
                Octet255In.Tag = dpOctet255In.Description
                Octet511In.Text = intOctet511In(0)
                Octet511In.Tag = dpOctet511In.Description
                Octet1023In.Text = intOctet1023In(0)
                Octet1023In.Tag = dpOctet1023In.Description
                OctetMaxIn.Text = intOctetMaxIn(0)
                OctetMaxIn.Tag = dpOctetMaxIn.Description
            Else
                ' The Tag is replaced as well, so hovering over a hidden cell raises Not Selected
                ' instead of a stale description.
                Octet64In.Text = "-"
                Octet64In.Tag = "Not Selected"
                Octet127In.Text = "-"
                Octet127In.Tag = "Not Selected"
                Octet255In.Text = "-"
                Octet255In.Tag = "Not Selected"
                Octet511In.Text = "-"
                Octet511In.Tag = "Not Selected"
                Octet1023In.Text = "-"
                Octet1023In.Tag = "Not Selected"
                OctetMaxIn.Text = "-"
                OctetMaxIn.Tag = "Not Selected"
            End If
            ' Packet, octet, broadcast, multicast and discard totals are shown whatever the mode.
            PktsIn.Text = intPacketsIn(0)
            PktsIn.Tag = dpPacketsIn.Description
            OctetsIn.Text = intOctetsIn(0)
            OctetsIn.Tag = dpOctetsIn.Description
            BroadcastIn.Text = intBroadcastIn(0)
            BroadcastIn.Tag = dpBroadcastIn.Description
            MulticastIn.Text = intMulticastIn(0)
            MulticastIn.Tag = dpMulticastIn.Description
            DiscardsIn.Text = intDiscardsIn(0)
            DiscardsIn.Tag = dpDiscardsIn.Description


            ' This mirrors the input rule: output buckets show when the output flag is set or the
            ' group index is above 33.
            If ShowOutput Or valrevexGrpIndex > 33 Then
                Octet64Out.Text = intOctet64Out(0)
                Octet64Out.Tag = dpOctet64Out.Description
                Octet127Out.Text = intOctet127Out(0)
                Octet127Out.Tag = dpOctet127Out.Description
                Octet255Out.Text = intOctet255Out(0)
                Octet255Out.Tag = dpOctet255Out.Description
                Octet511Out.Text = intOctet511Out(0)
                Octet511Out.Tag = dpOctet511Out.Description
                Octet1023Out.Text = intOctet1023Out(0)
                Octet1023Out.Tag = dpOctet1023Out.Description
                OctetMaxOut.Text = intOctetMaxOut(0)
                OctetMaxOut.Tag = dpOctetMaxOut.Description
            Else
                Octet64Out.Text = "-"
                Octet64Out.Tag = "Not Selected"
                Octet127Out.Text = "-"
                Octet127Out.Tag = "Not Selected"
                Octet255Out.Text = "-"
                Octet255Out.Tag = "Not Selected"
                Octet511Out.Text = "-"
                Octet511Out.Tag = "Not Selected"
                Octet1023Out.Text = "-"
                Octet1023Out.Tag = "Not Selected"
                OctetMaxOut.Text = "-"
                OctetMaxOut.Tag = "Not Selected"
            End If
            PktsOut.Text = intPacketsOut(0)
            PktsOut.Tag = dpPacketsOut.Description
            OctetsOut.Text = intOctetsOut(0)
            OctetsOut.Tag = dpOctetsOut.Description
            BroadcastOut.Text = intBroadcastOut(0)
            BroadcastOut.Tag = dpBroadcastOut.Description
            MulticastOut.Text = intMulticastOut(0)
            MulticastOut.Tag = dpMulticastOut.Description
            DiscardsOut.Text = intDiscardsOut(0)
            DiscardsOut.Tag = dpDiscardsOut.Description


            ' The error and collision counters in the frame box are written whatever the mode.
            Collisions.Text = intCollisions(0)
            Collisions.Tag = dpCollisions.Description
            LateCollisions.Text = intLateCollisions(0)
            LateCollisions.Tag = dpLateCollisions.Description
            ExtCollisions.Text = intExtCollisions(0)
            ExtCollisions.Tag = dpExtCollisions.Description
            LongPkts.Text = intOversize(0)
            LongPkts.Tag = dpOversize.Description
            ShortPkts.Text = intUndersize(0)
            ShortPkts.Tag = dpUndersize.Description
            Fragments.Text = intFragments(0)
            Fragments.Tag = dpFragments.Description
            ' Jabber is shown only for group indices below 33. At 33 and above the cell is
            ' disabled and shows a dash with a Not used tag. The test here is less than 33, while
            ' the bucket tests above use greater than 33.
            If grpindex < 33 Then
                Jabber.Enabled = True
                Jabber.Text = intJabbers(0)
                Jabber.Tag = dpJabbers.Description
            Else
                Jabber.Text = "-"
                Jabber.Tag = "Not used"
                Jabber.Enabled = False
            End If
            AlignmentErrors.Text = intAlignError(0)
            AlignmentErrors.Tag = dpAlignError.Description
            FcsErrors.Text = intFcsError(0)
            FcsErrors.Tag = dpFcsError.Description
        Catch ex As Exception
            ' The routine name sent with the error lets the host tell redraw failures apart from
            ' Init failures.
            RaiseEvent PassError(ex, Name & ".Redraw")
        End Try

    End Sub

    ''' <summary>
    ''' This shared handler serves every value cell wired in the constructor. It takes its help text
    ''' from the Tag that ReDraw last stored.
    ''' </summary>
    Private Sub CellEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim myLb As Label = sender
            ' The check keeps the write inside the array, but slot 108 is never used because the
            ' upper bound itself is excluded.
            If myLb.TabIndex < isMouseOver.GetUpperBound(0) Then
                isMouseOver(myLb.TabIndex) = True
            End If
            RaiseEvent OnHelpDescriptionChange(CStr(myLb.Tag))
        Catch
            ' A sender that is not a Label fails the conversion and clears the help text instead.
            RaiseEvent OnHelpDescriptionChange("")
        End Try

    End Sub

    ''' <summary>
    ''' Leaving a cell clears its hover slot and always sends an empty help string. Any failure is
    ''' ignored.
    ''' </summary>
    Private Sub CellLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim myLb As Label = sender
            If myLb.TabIndex < isMouseOver.GetUpperBound(0) Then isMouseOver(myLb.TabIndex) = False
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The caption labels of the frame box are wired by Handles instead of the shared cell
    ''' handlers. Their help text comes straight from the datapoint objects, so it is available as
    ''' soon as Init succeeds, even before any data is drawn.
    ''' </summary>
    Private Sub FrameEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLongPkts.MouseEnter, lblShortFrames.MouseEnter, lblFragments.MouseEnter, lblAlignmentErrors.MouseEnter, lblJabber.MouseEnter, lblCollisions.MouseEnter, lblLateCollisions.MouseEnter, lblExcessiveCollisions.MouseEnter, lblCrcErrors.MouseEnter
        Dim Desc As String = ""
        Try
            If sender Is lblLongPkts Then
                Desc = dpOversize.Description
            ElseIf sender Is lblShortFrames Then
                Desc = dpUndersize.Description
            ElseIf sender Is lblCrcErrors Then
                Desc = dpFcsError.Description
            ElseIf sender Is lblFragments Then
                Desc = dpFragments.Description
            ElseIf sender Is lblAlignmentErrors Then
                Desc = dpAlignError.Description
            ElseIf sender Is lblJabber Then
                Desc = dpJabbers.Description
            ElseIf sender Is lblCollisions Then
                Desc = dpCollisions.Description
            ElseIf sender Is lblLateCollisions Then
                Desc = dpLateCollisions.Description
            Else
                ' The last branch covers lblExcessiveCollisions, the only caption in the Handles
                ' list not tested above.
                Desc = dpExtCollisions.Description
            End If
        Catch
        End Try
        ' If the datapoints are still Nothing, the read above throws, the empty Catch swallows it,
        ' and an empty description is raised.
        RaiseEvent OnHelpDescriptionChange(Desc)
    End Sub

    ''' <summary>
    ''' Every frame caption clears the help text when the pointer leaves.
    ''' </summary>
    Private Sub FrameLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLongPkts.MouseLeave, lblShortFrames.MouseLeave, lblFragments.MouseLeave, lblAlignmentErrors.MouseLeave, lblJabber.MouseLeave, lblCollisions.MouseLeave, lblLateCollisions.MouseLeave, lblExcessiveCollisions.MouseLeave, lblCrcErrors.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    ''' <summary>
    ''' Input caption labels resolve their description from the cached datapoints. Unlike the cell
    ''' handlers, they do not depend on ReDraw having run.
    ''' </summary>
    Private Sub InputEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPktsIn.MouseEnter, lblOctet64In.MouseEnter, lblOctetsIn.MouseEnter, lblOctetIn127.MouseEnter, lblOctetIn255.MouseEnter, lblOctetIn511.MouseEnter, lblOctetIn1023.MouseEnter, lblOctetMaxIn.MouseEnter, lblBroadcastIn.MouseEnter, lblMulticastIn.MouseEnter, lblDiscardIn.MouseEnter
        Dim Desc As String = ""
        Try
            ' Exit Sub inside Try skips the final RaiseEvent, so a Nothing sender raises no help
            ' text at all.
            If sender Is Nothing Then Exit Sub
            If sender Is lblPktsIn Then
                Desc = dpPacketsIn.Description
            ElseIf sender Is lblBroadcastIn Then
                Desc = dpBroadcastIn.Description
            ElseIf sender Is lblMulticastIn Then
                Desc = dpMulticastIn.Description
            ElseIf sender Is lblDiscardIn Then
                Desc = dpDiscardsIn.Description
            ElseIf sender Is lblOctet64In Then
                Desc = dpOctet64In.Description
            ElseIf sender Is lblOctetIn127 Then
                Desc = dpOctet127In.Description
            ElseIf sender Is lblOctetIn255 Then
                Desc = dpOctet255In.Description
            ElseIf sender Is lblOctetIn511 Then
                Desc = dpOctet511In.Description
            ElseIf sender Is lblOctetIn1023 Then
                Desc = dpOctet1023In.Description
            ElseIf sender Is lblOctetMaxIn Then
                Desc = dpOctetMaxIn.Description
            Else
                ' The last branch covers lblOctetsIn, the only caption in the Handles list not
                ' matched above.
                Desc = dpOctetsIn.Description
            End If
        Catch
        End Try
        RaiseEvent OnHelpDescriptionChange(Desc)
    End Sub

    Private Sub InputLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPktsIn.MouseLeave, lblOctet64In.MouseLeave, lblOctetsIn.MouseLeave, lblOctetIn127.MouseLeave, lblOctetIn255.MouseLeave, lblOctetIn511.MouseLeave, lblOctetIn1023.MouseLeave, lblOctetMaxIn.MouseLeave, lblBroadcastIn.MouseLeave, lblMulticastIn.MouseLeave, lblDiscardIn.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    ''' <summary>
    ''' Output captions follow the same pattern as the input ones but have no check for a Nothing
    ''' sender.
    ''' </summary>
    Private Sub OutputEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPktsOut.MouseEnter, lblOctet64Out.MouseEnter, lblOctetsOut.MouseEnter, lblOctet127Out.MouseEnter, lblOctet255Out.MouseEnter, lblOctet511Out.MouseEnter, lblOctet1023Out.MouseEnter, lblOctetMaxOut.MouseEnter, lblBroadcastOut.MouseEnter, lblMulticastOut.MouseEnter, lblDiscardOut.MouseEnter
        Dim Desc As String = ""
        Try
            If sender Is lblPktsOut Then
                Desc = dpPacketsOut.Description
            ElseIf sender Is lblBroadcastOut Then
                Desc = dpBroadcastOut.Description
            ElseIf sender Is lblMulticastOut Then
                Desc = dpMulticastOut.Description
            ElseIf sender Is lblDiscardOut Then
                Desc = dpDiscardsOut.Description
            ElseIf sender Is lblOctet64Out Then
                Desc = dpOctet64Out.Description
            ElseIf sender Is lblOctet127Out Then
                Desc = dpOctet127Out.Description
            ElseIf sender Is lblOctet255Out Then
                Desc = dpOctet255Out.Description
            ElseIf sender Is lblOctet511Out Then
                Desc = dpOctet511Out.Description
            ElseIf sender Is lblOctet1023Out Then
                Desc = dpOctet1023Out.Description
            ElseIf sender Is lblOctetMaxOut Then
                Desc = dpOctetMaxOut.Description
            Else
                ' The last branch covers lblOctetsOut.
                Desc = dpOctetsOut.Description
            End If
        Catch
        End Try
        RaiseEvent OnHelpDescriptionChange(Desc)
    End Sub

    ''' <summary>
    ''' Every output caption clears the help text when the pointer leaves, as the input and frame
    ''' captions do.
    ''' </summary>
    Private Sub OutputLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPktsOut.MouseLeave, lblOctet64Out.MouseLeave, lblOctetsOut.MouseLeave, lblOctetMaxOut.MouseLeave, lblOctet127Out.MouseLeave, lblOctet255Out.MouseLeave, lblOctet511Out.MouseLeave, lblOctet1023Out.MouseLeave, lblBroadcastOut.MouseLeave, lblMulticastOut.MouseLeave, lblDiscardOut.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
End Class
