' Shows a read-only panel of hop counts, farthest-unit states, far MAC addresses and latencies for
' the left and right directions, taken from one datapoint group. Init looks up thirteen named
' datapoints in the group, keeps their positions and objects, and then passes any data it was
' given to RefreshFromArray. RefreshFromArray hands each group value array to ReDraw, which takes
' one element per datapoint at vcidpArrayIndex, formats it, and sets each label's text and its
' Tag, which serves as help text. Hovering a hooked label raises OnHelpDescriptionChange with that
' Tag. Changing either index property after Init clears the labels until Init runs again.
Imports VALREVEX.Service.Data
Imports VALREVEX.VALREVEX.ControlHlprs

Public Class valrevexGbeLatency
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region " LOCALS "
    Private grpindex As Integer
    Private dpindex As Integer

    ''' <summary>
    ''' These datapoint objects are kept only for their Description, which becomes label help text,
    ''' and, for dpTopology, for ValueTag, which decides which label groups ReDraw fills.
    ''' </summary>
    Private dpRingHopsL As IDatapoint = Nothing
    Private dpRingHopsR As IDatapoint = Nothing
    Private dpFarUnitL As IDatapoint = Nothing
    Private dpFarUnitR As IDatapoint = Nothing
    Private dpLatencyRL As IDatapoint = Nothing
    Private dpLatencyLR As IDatapoint = Nothing
    Private dpLatencyPkRL As IDatapoint = Nothing
    Private dpLatencyPkLR As IDatapoint = Nothing
    Private dpTopology As IDatapoint = Nothing
    Private dpMacAddrL As IDatapoint = Nothing
    Private dpMacAddrR As IDatapoint = Nothing
    Private dpStatusL As IDatapoint = Nothing
    Private dpStatusR As IDatapoint = Nothing

    ''' <summary>
    ''' Positions of the named datapoints within the group, filled by Init. ReDraw uses the same
    ''' numbers to index the group value array, so they hold only for the group Init was given.
    ''' </summary>
    Private RingHopsLIndex As Integer
    Private RingHopsRIndex As Integer
    Private FarUnitLIndex As Integer
    Private FarUnitRIndex As Integer
    Private LatencyRLIndex As Integer
    Private LatencyLRIndex As Integer
    Private LatencyPkRLIndex As Integer
    Private LatencyPkLRIndex As Integer
    Private TopologyIndex As Integer
    Private MacAddrLIndex As Integer
    Private MacAddrRIndex As Integer
    Private StatusLIndex As Integer
    Private StatusRIndex As Integer
    Private IsNotActive As Boolean

    ''' <summary>
    ''' Names that Init looks up in the group. Every name must exist there, or Init fails and
    ''' disables the control.
    ''' </summary>
    Const nameRingHopsL As String = "RingHopsL"
    Const nameRingHopsR As String = "RingHopsR"
    Const nameFarUnitL As String = "FarLeft"
    Const nameFarUnitR As String = "FarRight"
    Const nameLatencyRL As String = "LatencyRL"
    Const nameLatencyLR As String = "LatencyLR"
    Const nameLatencyPkRL As String = "LatencyPkRL"
    Const nameLatencyPkLR As String = "LatencyPkLR"
    Const nameTopology As String = "Topology"
    Const nameMacAddrL As String = "MacAddrL"
    Const nameMacAddrR As String = "MacAddrR"
    Const nameStatusL As String = "StatusL"
    Const nameStatusR As String = "StatusR"
#End Region

    ''' <summary>
    ''' Only labels with TabIndex below 11 get hover handlers. This matches isMouseOver, whose
    ''' indices run from 0 to 10, so CellEnter and CellLeave stay inside its bounds.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        '
        'This call is required by the Windows Form Designer.
        '
        InitializeComponent()

        Dim daLabel As Control
        For Each daLabel In pnlLatency.Controls
            If daLabel.TabIndex < 11 Then
                AddHandler daLabel.MouseEnter, AddressOf CellEnter
                AddHandler daLabel.MouseLeave, AddressOf CellLeave
            End If
        Next
    End Sub


#Region " Control Properties "
    ''' <summary>
    ''' m_Initialized is set only at the end of a successful Init and is cleared by Reset.
    ''' m_DisabledByInit records that Init turned the control off, so that the next successful Init
    ''' turns it back on, and only in that case.
    ''' </summary>
    Private m_Initialized As Boolean = False
    Private m_DisabledByInit As Boolean = False

    <System.ComponentModel.Description("The subscription group index for this datapoint"), _
        System.ComponentModel.DefaultValue(0), _
        System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            ' After Init, a new group index clears the labels and the initialized flag, but it
            ' does not look up the datapoints again. The stored positions stay in use until Init
            ' is called.
            grpindex = Value
            If m_Initialized Then Reset()
        End Set
    End Property

    <System.ComponentModel.Description("The datapoint index for this control"), _
        System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property vcidpArrayIndex() As Integer
        Get
            Return m_dpArrayIndex
        End Get
        Set(ByVal Value As Integer)
            ' This index selects which element of every datapoint's value array ReDraw shows. The
            ' same element is used for all thirteen datapoints.
            m_dpArrayIndex = Value
            If m_Initialized Then Reset()
        End Set
    End Property
    Private m_dpArrayIndex As Integer

    ''' <summary>
    ''' The control is read-only, so these members and the configure, undo and edit members below
    ''' all return Nothing, zero or False. They never report any pending change.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        ArrayIndices = Nothing
    End Sub

    Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange(ByVal NewHelpString As String) Implements valrevexCustomControl.OnHelpDescriptionChange
    Public Event OnError(ByVal Ex As System.Exception, ByVal Source As String) Implements valrevexCustomControl.OnError

    Public ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ' Reports itself with the ring-hops control type, whatever name the class has.
            Return DatapointCustomControlTypes.valrevexCCRingHops
        End Get
    End Property

    Public ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get

    End Property
    Public Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return 0
    End Function

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False
        End Get
    End Property
    Public ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return 0
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0 'Nothing
    End Function

    Public ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadOnlyAccess
        End Get
    End Property
#End Region

#Region " Class Methods "
    Public Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim aUnit As Global.VALREVEX.Service.Data.IUnit
            Dim grp As Global.VALREVEX.Service.Data.IGroup

            ' Obj is assigned without a type check. Any object that is not an IUnit makes this
            ' assignment throw, and the Catch below handles it.
            aUnit = Obj

            ' A missing unit clears the labels and leaves the control uninitialized. It does not
            ' change whether the control is enabled.
            If aUnit Is Nothing Then
                Reset()
                Exit Sub
            Else
                ' valrevexGrpIndex is 1-based against the zero-based Groups list. Left at its
                ' default of 0, this asks for group -1, the Catch below disables the control, and
                ' the error is reported.
                grp = aUnit.Groups(grpindex - 1)

                ' Each name is resolved once here, so ReDraw can index the raw value array by
                ' position instead of by name.
                RingHopsLIndex = grp.DatapointIndexByName(nameRingHopsL)
                RingHopsRIndex = grp.DatapointIndexByName(nameRingHopsR)
                FarUnitLIndex = grp.DatapointIndexByName(nameFarUnitL)
                FarUnitRIndex = grp.DatapointIndexByName(nameFarUnitR)
                LatencyRLIndex = grp.DatapointIndexByName(nameLatencyRL)
                LatencyLRIndex = grp.DatapointIndexByName(nameLatencyLR)
                LatencyPkRLIndex = grp.DatapointIndexByName(nameLatencyPkRL)
                LatencyPkLRIndex = grp.DatapointIndexByName(nameLatencyPkLR)
                TopologyIndex = grp.DatapointIndexByName(nameTopology)
                MacAddrLIndex = grp.DatapointIndexByName(nameMacAddrL)
                MacAddrRIndex = grp.DatapointIndexByName(nameMacAddrR)
                StatusLIndex = grp.DatapointIndexByName(nameStatusL)
                StatusRIndex = grp.DatapointIndexByName(nameStatusR)

                dpRingHopsL = grp.Datapoints(RingHopsLIndex)
                dpRingHopsR = grp.Datapoints(RingHopsRIndex)
                dpFarUnitL = grp.Datapoints(FarUnitLIndex)
                dpFarUnitR = grp.Datapoints(FarUnitRIndex)
                dpLatencyRL = grp.Datapoints(LatencyRLIndex)
                dpLatencyLR = grp.Datapoints(LatencyLRIndex)
                dpLatencyPkRL = grp.Datapoints(LatencyPkRLIndex)
                dpLatencyPkLR = grp.Datapoints(LatencyPkLRIndex)
                dpTopology = grp.Datapoints(TopologyIndex)
                dpMacAddrL = grp.Datapoints(MacAddrLIndex)
                dpMacAddrR = grp.Datapoints(MacAddrRIndex)
                dpStatusL = grp.Datapoints(StatusLIndex)
                dpStatusR = grp.Datapoints(StatusRIndex)

            End If

            ' The two farthest-unit labels are set back to the default colour before any data is
            ' shown. ReDraw and setFarStatus colour them again later.
            FarthestUnitL.BackColor = System.Drawing.SystemColors.Control
            FarthestUnitR.BackColor = System.Drawing.SystemColors.Control

            If m_DisabledByInit Then
                Me.Enabled = True
                m_DisabledByInit = False
            End If

            ' The initial refresh runs before m_Initialized is set. A ReDraw failure is reported
            ' through OnError with the Redraw source and does not stop Init from marking itself
            ' initialized.
            If Not (Data Is Nothing) Then RefreshFromArray(Data)
            m_Initialized = True

        Catch ex As System.Exception
            ' A disabled control ignores every later RefreshFromArray. A later successful Init
            ' enables it again.
            m_DisabledByInit = True
            Me.Enabled = False
            RaiseEvent OnError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Public Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        ' Updates are ignored while the control is disabled. This is how a failed Init stops any
        ' further drawing.
        If Me.Enabled Then
            ReDraw(Va)
        End If
    End Sub

    Public Sub Cancel() Implements DatapointCustomControl.Cancel

    End Sub

    Public Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    Public Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub


    Public Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone

    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)

    End Sub

    ''' <summary>
    ''' A child of the panel that is not a Label makes the For Each cast throw. The empty Catch ends
    ''' the loop there, so labels after it keep their text. Finally clears m_Initialized even then.
    ''' </summary>
    Public Sub Reset()
        Try
            Dim daLabel As Label
            For Each daLabel In pnlLatency.Controls
                If daLabel.TabIndex < 20 Then
                    daLabel.Text = ""
                End If
            Next

        Catch
        Finally
            m_Initialized = False
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as Reset, but leaves m_Initialized set, so the index properties keep
    ''' their current behaviour.
    ''' </summary>
    Public Sub ResetData()
        Try
            Dim daLabel As Label
            For Each daLabel In pnlLatency.Controls
                If daLabel.TabIndex < 20 Then
                    daLabel.Text = ""
                End If
            Next
        Catch
        End Try
    End Sub

    Private Sub ReDraw(ByVal GroupData As System.Array)
        Try
            Dim dpFarLeft As String = ""
            Dim dpFarRight As String = ""

            Dim NowRL As String
            Dim NowLR As String
            Dim PkRL As String
            Dim PkLR As String
            Dim IsValid As Boolean
            Dim MacAddrL As String = ""
            Dim MacAddrR As String = ""
            ' Each entry of GroupData is itself an array, or Nothing, holding one value per array
            ' index. Late binding indexes it with m_dpArrayIndex further down.
            If GroupData Is Nothing Then Exit Sub

            Dim dpLHops As Object = GroupData(RingHopsLIndex)
            Dim dpRHops As Object = GroupData(RingHopsRIndex)
            Dim dpFarLeftValue As Object = GroupData(FarUnitLIndex)
            Dim dpFarRightValue As Object = GroupData(FarUnitRIndex)
            ' These local names have LR and RL swapped. dpLRLatency holds the LatencyRL value and
            ' feeds the RL labels, and dpRLLatency feeds the LR labels.
            Dim dpLRLatency As Object = GroupData(LatencyRLIndex)
            Dim dpRLLatency As Object = GroupData(LatencyLRIndex)
            Dim dpLatencyPeakRL As Object = GroupData(LatencyPkRLIndex)
            Dim dpLatencyPeakLR As Object = GroupData(LatencyPkLRIndex)

            Dim dpTopologyFar As Object = GroupData(TopologyIndex)
            Dim dpFarMacL As Object = GroupData(MacAddrLIndex)
            Dim dpFarMacR As Object = GroupData(MacAddrRIndex)

            Dim dpStatusL As Object = GroupData(StatusLIndex)
            Dim dpStatusR As Object = GroupData(StatusRIndex)

            ' A missing status value leaves the text empty, which setFarStatus shows as a disabled
            ' pipe.
            If dpStatusL Is Nothing Then
                dpFarLeft = ""
            Else
                ' 249 is every bit of the low byte except the values 2 and 4. For example, a
                ' status of 4 gives 0 and the state is decoded, while a status of 8 gives 8 and
                ' the text becomes "?".
                If (dpStatusL(m_dpArrayIndex) And 249) <> 0 Then
                    dpFarLeft = "?"
                Else
                    ' Only the bits with values 16, 32 and 64 are kept. A value of 33 gives 32,
                    ' which shows "End". A combination such as 48 matches no Case, so the text
                    ' stays empty and setFarStatus later shows it as disabled.
                    Select Case dpFarLeftValue(m_dpArrayIndex) And 112
                        Case 0 'None
                            dpFarLeft = "-"
                        Case 16
                            dpFarLeft = "Break"
                        Case 32
                            dpFarLeft = "End"
                        Case 64
                            dpFarLeft = "Local(R)"
                    End Select
                End If
            End If

            If dpStatusR Is Nothing Then
                dpFarRight = ""
            Else
                If (dpStatusR(m_dpArrayIndex) And 249) <> 0 Then
                    dpFarRight = "?"
                Else
                    ' This mirrors the left side, except that bit 64 is labelled Local(L).
                    Select Case dpFarRightValue(m_dpArrayIndex) And 112
                        Case 0 'None
                            dpFarRight = "-"
                        Case 16
                            dpFarRight = "Break"
                        Case 32
                            dpFarRight = "End"
                        Case 64
                            dpFarRight = "Local(L)"
                    End Select
                End If

            End If
            ' The far MAC value is converted to Integer by late binding. A missing entry leaves
            ' the text empty.
            If Not dpFarMacL Is Nothing Then
                MacAddrL = toMacAddr(dpFarMacL(m_dpArrayIndex))
            End If
            If Not dpFarMacR Is Nothing Then
                MacAddrR = toMacAddr(dpFarMacR(m_dpArrayIndex))
            End If

            ' When topology data is missing, nothing below runs, and every hop, MAC and latency
            ' label keeps the text from the previous refresh.
            If Not (dpTopologyFar Is Nothing) Then
                ' The left side is shown when the topology value tag is 0, 1, 2 or 4. With tag 3
                ' the left side shows dashes and the right side is still shown.
                IsValid = Me.dpTopology.ValueTag(CStr(dpTopologyFar(m_dpArrayIndex))) < 3 Or Me.dpTopology.ValueTag(CStr(dpTopologyFar(m_dpArrayIndex))) = 4
                If IsValid Then
                    HopsSeenL.Text = dpLHops(m_dpArrayIndex)
                    HopsSeenL.Tag = dpRingHopsL.Description
                    FarthestUnitL.Text = dpFarLeft

                    ' setFarStatus overwrites the Tag according to the text, so the farthest-unit
                    ' label gets no datapoint description.
                    setFarStatus(FarthestUnitL)
                    FarMacL.Text = MacAddrL
                    FarMacL.Tag = dpMacAddrL.Description

                Else
                    HopsSeenL.Text = "-"
                    HopsSeenL.Tag = "This TDM pipe is disabled"
                    FarthestUnitL.Text = "-"
                    FarthestUnitL.Tag = "This TDM pipe is disabled"

                    FarthestUnitL.BackColor = System.Drawing.SystemColors.Control
                    FarMacL.Text = "-"
                    FarMacL.Tag = "This TDM pipe is disabled"

                End If


                ' The right side is shown for tags 0 to 3. With tag 4 the right side shows dashes
                ' and the left side is shown.
                IsValid = Me.dpTopology.ValueTag(CStr(dpTopologyFar(m_dpArrayIndex))) < 4
                If IsValid Then
                    HopsSeenR.Text = dpRHops(m_dpArrayIndex)
                    HopsSeenR.Tag = dpRingHopsR.Description
                    FarthestUnitR.Text = dpFarRight

                    setFarStatus(FarthestUnitR)
                    FarMacR.Text = MacAddrR
                    FarMacR.Tag = dpMacAddrR.Description

                Else
                    HopsSeenR.Text = "-"
                    HopsSeenR.Tag = "This TDM pipe is disabled"
                    FarthestUnitR.Text = "-"
                    FarthestUnitR.Tag = "This TDM pipe is disabled"

                    FarthestUnitR.BackColor = System.Drawing.SystemColors.Control
                    FarMacR.Text = "-"
                    FarMacR.Tag = "This TDM pipe is disabled"
                End If

                ' Latency is shown only when the topology tag is exactly 1 and the left farthest
                ' unit decoded as Local(R). In every other case both RL labels show dashes.
                IsValid = (dpFarLeft = "Local(R)" And Me.dpTopology.ValueTag(CStr(dpTopologyFar(m_dpArrayIndex))) = 1)
                If IsValid Then
                    If (dpStatusL(m_dpArrayIndex) And 249) > 0 Then
                        NowRL = "?"
                        PkRL = "?"
                    Else
                        ' Values below 1 are shown as "< 1 ms". For example, 0 shows "< 1 ms" and
                        ' 7 shows "7 ms".
                        If dpLRLatency(m_dpArrayIndex) < 1 Then
                            NowRL = "< 1 ms"
                        Else
                            NowRL = CStr(dpLRLatency(m_dpArrayIndex)) & " ms"
                        End If
                        If dpLatencyPeakRL(m_dpArrayIndex) < 1 Then
                            PkRL = "< 1 ms"
                        Else
                            PkRL = CStr(dpLatencyPeakRL(m_dpArrayIndex)) & " ms"
                        End If
                    End If
                    LatencyNowRL.Text = NowRL
                    LatencyNowRL.Tag = dpLatencyRL.Description

                    LatencyPeakRL.Text = PkRL
                    LatencyPeakRL.Tag = dpLatencyPkRL.Description
                Else
                    LatencyNowRL.Text = "-"
                    LatencyNowRL.Tag = "This TDM pipe is disabled"
                    LatencyPeakRL.Text = "-"
                    LatencyPeakRL.Tag = "This TDM pipe is disabled"
                End If

                ' Right-hand counterpart of the RL check. It requires tag 1 and a right farthest
                ' unit of Local(L).
                IsValid = (dpFarRight = "Local(L)" And Me.dpTopology.ValueTag(CStr(dpTopologyFar(m_dpArrayIndex))) = 1)
                If IsValid Then
                    If (dpStatusR(m_dpArrayIndex) And 249) > 0 Then
                        NowLR = "?"
                        PkLR = "?"
                    Else
                        If dpRLLatency(m_dpArrayIndex) < 1 Then
                            NowLR = "< 1 ms"
                        Else
                            NowLR = CStr(dpRLLatency(m_dpArrayIndex)) & " ms"
                        End If
                        If dpLatencyPeakLR(m_dpArrayIndex) < 1 Then
                            PkLR = "< 1 ms"
                        Else
                            PkLR = CStr(dpLatencyPeakLR(m_dpArrayIndex)) & " ms"
                        End If
                    End If
                    LatencyNowLR.Text = NowLR
                    LatencyNowLR.Tag = dpLatencyLR.Description

                    LatencyPeakLR.Text = PkLR
                    LatencyPeakLR.Tag = dpLatencyPkLR.Description
                Else
                    LatencyNowLR.Text = "-"
                    LatencyNowLR.Tag = "This TDM pipe is disabled"

                    LatencyPeakLR.Text = "-"
                    LatencyPeakLR.Tag = "This TDM pipe is disabled"
                End If

            End If

        Catch ex As Exception
            ' Any failure here, such as a missing entry or a stored position outside GroupData, is
            ' reported and leaves the labels partly updated.
            RaiseEvent OnError(ex, Me.Name & ".Redraw")

        End Try

    End Sub

    ''' <summary>
    ''' Sets the colours and help text from the text already on the label. Unknown states and the
    ''' disabled state use default colours, and "?" and Break use red on Cornsilk.
    ''' </summary>
    Private Sub setFarStatus(ByVal myLabel As Label)
        Select Case myLabel.Text
            Case ""
                myLabel.BackColor = System.Drawing.SystemColors.Control
                myLabel.ForeColor = System.Drawing.SystemColors.ControlText
                myLabel.Tag = "This TDM pipe is disabled"
            Case "-"
                myLabel.BackColor = System.Drawing.SystemColors.Control
                myLabel.ForeColor = System.Drawing.SystemColors.ControlText
                myLabel.Tag = "No hops seen"
            Case "?"
                myLabel.BackColor = System.Drawing.Color.Cornsilk
                myLabel.ForeColor = System.Drawing.Color.Red
                myLabel.Tag = "The hop count is unavailable due to one of the following conditions on the CBW port: Clock loss, LOF, AIS, high BER, F2 mismatch or left/right mismatch"
            Case "Local(R)"
                myLabel.BackColor = System.Drawing.Color.Lime
                myLabel.ForeColor = System.Drawing.SystemColors.ControlText
                myLabel.Tag = "The hop count is the number of hops required to go from this unit's left line port (around the ring) to this unit's right line port"
            Case "Local(L)"
                myLabel.BackColor = System.Drawing.Color.Lime
                myLabel.ForeColor = System.Drawing.SystemColors.ControlText
                myLabel.Tag = "The hop count is the number of hops required to go from this unit's right line port (around the ring) to this unit's left line port"
            Case "End"
                myLabel.BackColor = System.Drawing.Color.Lime
                myLabel.ForeColor = System.Drawing.SystemColors.ControlText
                myLabel.Tag = "The hop count is the number of hops between this Ether unit and the end unit (Linear systems opnly)"
            Case "Break"
                myLabel.BackColor = System.Drawing.Color.Cornsilk
                myLabel.ForeColor = System.Drawing.Color.Red
                myLabel.Tag = "The hop count is the number of hops between this Ether unit and an unexpected break in the optical fiber"
            Case Else
                myLabel.BackColor = System.Drawing.SystemColors.Control
                myLabel.ForeColor = System.Drawing.SystemColors.ControlText
                myLabel.Tag = ""
        End Select
    End Sub
    ''' <summary>
    ''' Packs three bytes into an Integer and shows them as hex pairs. For example, 1223429 gives
    ''' 18, 171 and 5, which becomes "12:AB:05". A value of 0 shows "-". The top part is not masked,
    ''' so a value of 16777216 or more gives more than two hex digits for it.
    ''' </summary>
    Private Function toMacAddr(ByVal MacAddr As Integer) As String
        If MacAddr = 0 Then Return "-"
        Dim retVal As String
        Dim word2, word1, word0 As Integer
        word2 = MacAddr \ 65536
        word1 = (MacAddr \ 256) Mod 256
        word0 = MacAddr Mod 256

        retVal = Hex(word2)
        If retVal.Length < 2 Then retVal = "0" & retVal
        Dim st As String = Hex(word1)
        If st.Length < 2 Then st = "0" & st
        retVal += ":" & st
        st = Hex(word0)
        If st.Length < 2 Then st = "0" & st
        retVal += ":" & st

        Return retVal
    End Function

    ''' <summary>
    ''' Holds hover state for each label, indexed by TabIndex from 0 to 10. It is only written here,
    ''' on enter and leave.
    ''' </summary>
    Private isMouseOver(10) As Boolean
    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim daLabel As Label
            ' The label's Tag, set by ReDraw or setFarStatus, is sent as the help text. If the
            ' sender is not a Label, the Catch sends an empty string instead.
            daLabel = sender
            isMouseOver(daLabel.TabIndex) = True
            RaiseEvent OnHelpDescriptionChange(daLabel.Tag)
        Catch
            RaiseEvent OnHelpDescriptionChange("")
        End Try
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim daLabel As Label
            daLabel = sender
            ' Leaving a label always clears the help text, whatever other label was hovered
            ' before.
            isMouseOver(daLabel.TabIndex) = False
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub
#End Region

End Class
