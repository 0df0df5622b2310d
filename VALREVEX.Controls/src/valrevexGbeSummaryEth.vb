' Shows a read-only summary of eight Ethernet ports as 24 labels in three columns (type, mode or
' receive level, and rate), one row per port. The constructor builds the labels and stores each
' one's column and row in its TabIndex as column × 9 + row. Redraw and LblEnter recover column and
' row with \ 9 and Mod 9. Init must run first: it resolves datapoint indices and datapoint objects
' from the unit group chosen by grpindex. RefreshFromArray then copies per-port values into
' private arrays and calls Redraw. Hovering a label raises OnHelpDescriptionChange, and each step
' reports errors through PassError instead of throwing them.
Imports System.ComponentModel

Partial Public Class valrevexGbeSummaryEth
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' Creates 24 labels. i runs from 0 to 26 in three blocks of nine: 0–7, 9–16 and 18–25 become
    ''' rows of the type, mode and rate columns, and 8, 17 and 26 create nothing. For example, i =
    ''' 20 lands in the rate column at row 20 Mod 9 = 2, with Top = 2 + 2 × 21 = 44.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        'create the labels for the three columns, eight ports each
        Dim i As Integer
        For i = 0 To 26
            Select Case i
                Case 0 To 7
                    Dim lblType As New Label
                    Me.Controls.Add(lblType)
                    lblType.Name = "LanType" & CStr(i - 35)
                    lblType.Height = 21
                    lblType.Width = 34
                    ' Rows are spaced by exactly the label height, so cells touch vertically. For
                    ' this block the row number i Mod 9 is i itself.
                    lblType.Top = 2 + (i Mod 9) * lblType.Height
                    lblType.Left = 2
                    ' Redraw and LblEnter recover column and row from TabIndex alone, so it must
                    ' stay equal to i.
                    lblType.TabIndex = i
                    lblType.BorderStyle = BorderStyle.Fixed3D
                    lblType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    lblType.TextAlign = ContentAlignment.MiddleCenter
                    ' All labels share the same hover pair: LblEnter publishes help text for the
                    ' hovered cell and CellLeave clears it.
                    AddHandler lblType.MouseEnter, AddressOf LblEnter
                    AddHandler lblType.MouseLeave, AddressOf CellLeave
                ' Index 8 of each block of nine makes no label, so created labels only occupy rows
                ' 0–7.
                Case 8
                Case 9 To 16
                    Dim lblMode As New Label
                    Me.Controls.Add(lblMode)
                    lblMode.Name = nameLanType & CStr(i - 4)
                    lblMode.Height = 21
                    lblMode.Width = 60
                    ' i Mod 9 maps 9–16 back to rows 0–7, so this column lines up with the type
                    ' column. Left 36 starts it just past the 34-wide type column at Left 2.
                    lblMode.Top = 2 + (i Mod 9) * lblMode.Height
                    lblMode.Left = 36
                    lblMode.TabIndex = i
                    lblMode.BorderStyle = BorderStyle.Fixed3D
                    lblMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    lblMode.TextAlign = ContentAlignment.MiddleCenter
                    AddHandler lblMode.MouseEnter, AddressOf LblEnter
                    AddHandler lblMode.MouseLeave, AddressOf CellLeave
                Case 17
                Case 18 To 25
                    Dim lblRate As New Label
                    Me.Controls.Add(lblRate)
                    lblRate.Name = "LanRate" & CStr(i - 53)
                    lblRate.Height = 21
                    lblRate.Width = 76
                    lblRate.Top = 2 + (i Mod 9) * lblRate.Height
                    ' Left 96 is 36 + 60, which places the rate column right after the mode
                    ' column. i Mod 9 maps 18–25 to rows 0–7.
                    lblRate.Left = 96
                    lblRate.TabIndex = i
                    lblRate.BorderStyle = BorderStyle.Fixed3D
                    lblRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    lblRate.TextAlign = ContentAlignment.MiddleCenter
                    AddHandler lblRate.MouseEnter, AddressOf LblEnter
                    AddHandler lblRate.MouseLeave, AddressOf CellLeave
                Case 26
            End Select
        Next
    End Sub

#Region " Indices "
    'producer consumer constants
    Private Const nameAssigned As String = "PortAssigned"
    ''' <summary>
    ''' Each constant is a datapoint name that Init passes to DatapointIndexByName. The index field
    ''' filled is the one written next to that constant in Init, e.g. LanTypeIndex is resolved from
    ''' the name held in nameLanType.
    ''' </summary>
    Private Const nameAlmEnable As String = "AlarmEnabled"
    Private Const namePortStatus As String = "EtherportStatus"
    Private Const nameLanType As String = "LanMode"
    Private Const nameLanSfp As String = "SfpFiber"
    Private Const nameLanMode As String = "MdiModeNow"
    Private Const nameLanDistance As String = "SfpStatus2"
    Private Const nameRcvStatus As String = "RcvStatus"
    Private Const nameSfpStatus As String = "SfpStatus"
    Private Const nameCurrentRate As String = "CurrentRate"
    Private Const nameRcvLevel As String = "SfpStatus3"

    'control group index
    Public grpindex As Short = 0

    'Reading only 
    '----------------------
    Dim dpLanType As Service.Data.IDatapoint = Nothing
    ''' <summary>
    ''' These are kept only for their Description, which Redraw copies into label Tags. They stay
    ''' Nothing until Init succeeds.
    ''' </summary>
    Dim dpLanSfp As Service.Data.IDatapoint = Nothing
    Dim dpSfpMode As Service.Data.IDatapoint = Nothing
    Dim dpRcvStatus As Service.Data.IDatapoint = Nothing
    Dim dpCurrentRate As Service.Data.IDatapoint = Nothing

    '----------------------
    Private PortAssignedIndex As Short
    ''' <summary>
    ''' Positions of the datapoints within the group, set by Init. RefreshFromArray uses them to
    ''' pick each datapoint's per-port array out of the group data.
    ''' </summary>
    Private AlmEnabledIndex As Short
    Private PortStatusIndex As Short
    Private LanTypeIndex As Short
    Private LanSfpIndex As Short
    Private LanModeIndex As Short
    Private LanDistanceIndex As Short
    Private RcvStatusIndex As Short
    Private SfpStatusIndex As Short
    Private CurrentRateIndex As Short
    Private RcvLevelIndex As Short

#End Region

#Region " Variables "

    'Values and Labels
    Private AssignedVal(8) As Boolean
    ''' <summary>
    ''' Per-port copies of the latest group data. Bounds of (8) give nine slots, 0–8;
    ''' RefreshFromArray fills 0–7, and Redraw and LblEnter read them by row.
    ''' </summary>
    Private AlmEnableVal(8) As Boolean
    Private PortStatusVal(8) As String
    Private LanTypeVal(8) As String
    Private LanSfpVal(8) As String
    Private LanModeVal(8) As String
    Private LanDistanceVal(8) As String
    Private RcvStatusVal(8) As String
    Private SfpStatusVal(8) As String
    Private CurrentRateVal(8) As String
    Private RcvLevelVal(8) As String

    'Undo variables
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection

    'Changed flag
    Private m_IsEdited As Boolean

    'Internal variables
    Private m_PortEnabled(8) As Boolean

#End Region

#Region " Properties "

    ''' <summary>
    ''' Designer-visible access to grpindex. Init treats the value as 1-based by reading
    ''' Groups()(grpindex - 1), so it must be at least 1 before Init runs; 1 selects the first
    ''' group.
    ''' </summary>
    <Category("_VistaNET"), _
    DefaultValue(0), _
    Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            valrevexGrpIndex = grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    ''' <summary>
    ''' Nine per-port switches with indices 0–8, which start False as Boolean array elements do. The
    ''' DefaultValue(True) attribute only informs the designer, so the host must set a port True for
    ''' Redraw to show its data instead of "Disabled". An index outside 0–8 throws.
    ''' </summary>
    <Category("_VistaNET"), _
    Description("Indicates whether or not a particular port is enabled"), _
    DefaultValue(True)> _
    Default Public Property valrevexPortEnabled(ByVal Index As Integer) As Boolean
        Get
            Return (m_PortEnabled(Index))
        End Get
        Set(ByVal Value As Boolean)
            m_PortEnabled(Index) = Value
        End Set
    End Property
#End Region

    'valrevex methods

#Region " VALREVEX Methods "

    ''' <summary>
    ''' Returns Nothing, since the control only displays values and hands none back.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    Public Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    ''' <summary>
    ''' Raised by LblEnter with the hovered cell's help text and by CellLeave with an empty string.
    ''' </summary>
    Public Event OnHelpDescriptionChange(ByVal value As String) Implements valrevexCustomControl.OnHelpDescriptionChange

    ''' <summary>
    ''' Every catch block in the control reports here, passing the control's Name plus a method
    ''' label as location instead of rethrowing.
    ''' </summary>
    Public Event PassError(ByVal ex As System.Exception, ByVal location As String) Implements valrevexCustomControl.OnError

    Public ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = 57 'ControlType_SummaryEth
        End Get
    End Property

    Public ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            GroupIndex = grpindex
        End Get
    End Property

    ''' <summary>
    ''' While True, RefreshFromArray ignores new data. Init and Cancel reset it to False.
    ''' </summary>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' The control reports nothing to configure or undo. The counts are zero and the index array is
    ''' Nothing.
    ''' </summary>
    Public Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ConfigureCount = 0
    End Function

    Public ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            UndoCount = 0
        End Get
    End Property

    Public ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return (Nothing)
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return (0)
    End Function

    Public ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return (1)
        End Get
    End Property


#End Region

    'valrevex methods

#Region " VALREVEX Methods "

    ''' <summary>
    ''' Resolves everything RefreshFromArray and Redraw depend on, so it must run before either. Obj
    ''' must be a Service.Data.IUnit, and the group is picked with the 1-based grpindex. Each
    ''' datapoint name is looked up once and narrowed to Short with CShort, then five datapoint
    ''' objects are fetched for their descriptions. On success the control is enabled and, when Data
    ''' is given, drawn at once.
    ''' </summary>
    Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim dsGroup As Service.Data.IGroup
        Try

            'get this control's group
            Dim m_Unit As Service.Data.IUnit = CType(Obj, Service.Data.IUnit)
            dsGroup = m_Unit.Groups()(grpindex - 1)

            'get the indices of the datapoints that will be needed for our control here
            '-----------------------------------------------------

            'Producer consumer
            PortAssignedIndex = CShort(dsGroup.DatapointIndexByName(nameAssigned))
            AlmEnabledIndex = CShort(dsGroup.DatapointIndexByName(nameAlmEnable))
            PortStatusIndex = CShort(dsGroup.DatapointIndexByName(namePortStatus))

            LanTypeIndex = CShort(dsGroup.DatapointIndexByName(nameLanType))
            LanSfpIndex = CShort(dsGroup.DatapointIndexByName(nameLanSfp))
            LanModeIndex = CShort(dsGroup.DatapointIndexByName(nameLanMode))
            LanDistanceIndex = CShort(dsGroup.DatapointIndexByName(nameLanDistance))
            RcvStatusIndex = CShort(dsGroup.DatapointIndexByName(nameRcvStatus))
            SfpStatusIndex = CShort(dsGroup.DatapointIndexByName(nameSfpStatus))
            CurrentRateIndex = CShort(dsGroup.DatapointIndexByName(nameCurrentRate))
            RcvLevelIndex = CShort(dsGroup.DatapointIndexByName(nameRcvLevel))


            dpLanType = dsGroup.Datapoints(LanTypeIndex)
            dpLanSfp = dsGroup.Datapoints(LanSfpIndex)
            dpSfpMode = dsGroup.Datapoints(LanModeIndex)
            dpRcvStatus = dsGroup.Datapoints(RcvStatusIndex)
            dpCurrentRate = dsGroup.Datapoints(CurrentRateIndex)


            'set IsEdited to False now that the data is loaded into the control
            m_IsEdited = False

            ' Enabled must be True before RefreshFromArray, because its guard skips all work on a
            ' disabled control.
            Enabled = True
            If (Data IsNot Nothing) Then
                RefreshFromArray(Data)
            End If

        Catch ex As Exception
            ' After a failed Init the control stays disabled until a later Init succeeds.
            ' RefreshFromArray then skips every update without raising an error.
            Enabled = False
            RaiseEvent PassError(ex, Name + ".Init")
        End Try

    End Sub

    ''' <summary>
    ''' Drops the edited state and redraws from the values already stored. When nothing is marked
    ''' edited it does nothing.
    ''' </summary>
    Sub Cancel() Implements DatapointCustomControl.Cancel

        If (m_IsEdited = True) Then
            m_IsEdited = False
            Redraw()
        End If

    End Sub

    Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone

    End Sub

    Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    ''' <summary>
    ''' GroupData is indexed by datapoint position, and each element read here must be an array of
    ''' at least eight per-port values; element i goes to row i. Updates are skipped while the
    ''' control is disabled, marked edited, or given Nothing. Values convert by late binding, so
    ''' AssignedVal takes each element as Boolean. If a read or conversion fails, copying stops
    ''' partway: earlier rows keep new values, later rows keep old ones, Redraw is not called, and
    ''' the error is reported as ".UpdateArrays".
    ''' </summary>
    Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Dim tmpAssigned As Array
        Dim tmpAlmEnable As Array
        Dim tmpPortStatus As Array
        Dim tmpLanType As Array
        Dim tmpLanSfp As Array
        Dim tmpLanMode As Array
        Dim tmpLanDistance As Array
        Dim tmpRcvStatus As Array
        Dim tmpSfpStatus As Array
        Dim tmpCurrentRate As Array
        Dim tmpRcvLevel As Array
        Dim i As Integer
        Try

            'enabled and not IsEdited
            '------------------------------------------------------
            If (Enabled = True) And (m_IsEdited = False) AndAlso (GroupData IsNot Nothing) Then

                'producer consumer test datapoints
                tmpAssigned = GroupData.GetValue(PortAssignedIndex)
                tmpAlmEnable = GroupData.GetValue(AlmEnabledIndex)
                tmpPortStatus = GroupData.GetValue(PortStatusIndex)

                tmpLanType = GroupData.GetValue(LanTypeIndex)
                tmpLanSfp = GroupData.GetValue(LanSfpIndex)
                tmpLanMode = GroupData.GetValue(LanModeIndex)
                tmpLanDistance = GroupData.GetValue(LanDistanceIndex)
                tmpRcvStatus = GroupData.GetValue(RcvStatusIndex)
                tmpSfpStatus = GroupData.GetValue(SfpStatusIndex)
                tmpCurrentRate = GroupData.GetValue(CurrentRateIndex)
                tmpRcvLevel = GroupData.GetValue(RcvLevelIndex)


                ' Only rows 0–7 are copied, so slot 8 of each value array keeps its default.
                For i = 0 To 7

                    AssignedVal(i) = tmpAssigned(i)
                    AlmEnableVal(i) = tmpAlmEnable(i)
                    PortStatusVal(i) = tmpPortStatus(i)
                    LanTypeVal(i) = tmpLanType(i)
                    LanSfpVal(i) = tmpLanSfp(i)
                    LanModeVal(i) = tmpLanMode(i)
                    LanDistanceVal(i) = tmpLanDistance(i)
                    RcvStatusVal(i) = tmpRcvStatus(i)
                    SfpStatusVal(i) = tmpSfpStatus(i)
                    CurrentRateVal(i) = tmpCurrentRate(i)
                    RcvLevelVal(i) = tmpRcvLevel(i)

                Next

                'draw the updated control
                Redraw()

            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".UpdateArrays")
        End Try

    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try

        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".SetValue")
        End Try
    End Sub

    Public Sub Reset()
        Try

        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".Reset")
        End Try
    End Sub

    Sub ResetData()
        Try

        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".ResetData")
        End Try
    End Sub

#End Region

    'private sub procedures

#Region " Redraw "

    ''' <summary>
    ''' Walks every child control and casts any with TabIndex below 27 to Label, so other child
    ''' controls need TabIndex 27 or more. For each label it decodes column and row and shows "-"
    ''' with Tag "Disabled" unless that row's port is both enabled locally and assigned. For shown
    ''' ports the trimmed, upper-cased LanTypeVal decides the content, and the Tag carries a
    ''' description of what is shown. An exception ends the loop and leaves later labels as they
    ''' were.
    ''' </summary>
    Private Sub Redraw()
        Dim text As String
        Dim colNum As Integer
        Dim portCol As Integer
        Dim fieldNum As Integer
        Dim portFill As Integer
        Try

            For Each myControl As Control In Controls
                colNum = myControl.TabIndex

                If colNum < 27 Then
                    portCol = colNum \ 9        '0-Type, 1-Mode, 2-Rate
                    fieldNum = colNum Mod 9     '0-7 enet port, 8-col headings
                    ' Created labels only occupy rows 0–7, so for them portFill equals fieldNum.
                    If fieldNum = 8 Then
                        portFill = 10
                    Else
                        portFill = fieldNum
                    End If
                    text = ""

                    Select Case portCol
                        Case 0          'LanType col
                            Dim LblLanType As Label = CType(myControl, Label)
                            ' And on two Booleans evaluates both sides, and both must be True. For
                            ' example, m_PortEnabled(3) True with AssignedVal(3) False shows "-"
                            ' tagged "Disabled".
                            If ((m_PortEnabled(fieldNum)) And AssignedVal(fieldNum)) Then   'port is enabled (local config) 
                                LblLanType.Enabled = True
                                ' LanTypeVal must not be Nothing here, because .Trim is called on
                                ' it directly. A type matching none of DMI, CU, SFP or "-" leaves
                                ' this label's text and tag from the previous draw.
                                Select Case UCase(LanTypeVal(portFill).Trim)
                                    Case "DMI"
                                        ' The status is compared exactly, untrimmed and
                                        ' case-sensitive, so only "OK" counts as a working module.
                                        ' In that case the cell shows the LanSfpVal value;
                                        ' otherwise it shows the status text itself.
                                        If SfpStatusVal(portFill) = "OK" Then
                                            LblLanType.Text = LanSfpVal(portFill)
                                            LblLanType.Tag = dpLanSfp.Description
                                        Else
                                            LblLanType.Text = SfpStatusVal(portFill)
                                            LblLanType.Tag = "SFP Dead or missing"
                                        End If
                                    Case "CU"
                                        LblLanType.Text = LanTypeVal(portFill).Trim
                                        LblLanType.Tag = dpLanType.Description
                                    Case "SFP"
                                        LblLanType.Text = "SFP"
                                        LblLanType.Tag = "No DMI"
                                    Case "-"
                                        LblLanType.Text = "-"
                                        LblLanType.Tag = "No SFP"
                                End Select
                            Else
                                LblLanType.Text = "-"
                                LblLanType.Tag = "Disabled"
                                LblLanType.Enabled = False
                            End If

                        Case 1          'LanMode col
                            Dim LblLanMode As Label = CType(myControl, Label)
                            If ((m_PortEnabled(fieldNum)) And (AssignedVal(fieldNum))) Then
                                LblLanMode.Enabled = True
                                ' For DMI with status "OK" this column shows RcvLevelVal tagged
                                ' with dpRcvStatus's description. For CU it shows LanModeVal
                                ' tagged with dpSfpMode's description. Unmatched types leave the
                                ' label unchanged, as in the type column.
                                Select Case UCase(LanTypeVal(portFill).Trim)
                                    Case "DMI"
                                        If SfpStatusVal(portFill) = "OK" Then
                                            LblLanMode.Text = RcvLevelVal(portFill)
                                            LblLanMode.Tag = dpRcvStatus.Description
                                        Else
                                            LblLanMode.Text = "-"
                                            LblLanMode.Tag = "SFP Dead or missing"
                                        End If
                                    Case "CU"
                                        LblLanMode.Text = LanModeVal(portFill)
                                        LblLanMode.Tag = dpSfpMode.Description
                                    Case "SFP"
                                        LblLanMode.Text = "-"
                                        LblLanMode.Tag = "No DMI"
                                    Case "-"
                                        LblLanMode.Text = "-"
                                        LblLanMode.Tag = "No SFP"
                                End Select
                            Else
                                LblLanMode.Text = "-"
                                LblLanMode.Tag = "Disabled"
                                LblLanMode.Enabled = False
                            End If

                        Case 2
                            Dim LblRate As Label = CType(myControl, Label)
                            If ((m_PortEnabled(fieldNum)) And AssignedVal(fieldNum)) Then   'port is enabled (local config) 
                                LblRate.Enabled = True
                                ' The rate is written before the type switch, so an unrecognised
                                ' type still shows the current rate, unlike the other two columns.
                                ' The DMI and CU cases then rewrite it, and the DMI case blanks it
                                ' when the status is not "OK".
                                LblRate.Text = CurrentRateVal(portFill)
                                LblRate.Tag = dpCurrentRate.Description
                                Select Case UCase(LanTypeVal(portFill).Trim)
                                    Case "DMI"
                                        If SfpStatusVal(portFill) = "OK" Then
                                            LblRate.Text = CurrentRateVal(portFill)
                                            LblRate.Tag = dpCurrentRate.Description
                                        Else
                                            LblRate.Text = "-"
                                            LblRate.Tag = "SFP Dead or missing"
                                        End If
                                    Case "CU"
                                        LblRate.Text = CurrentRateVal(portFill)
                                        LblRate.Tag = dpCurrentRate.Description
                                    Case "SFP"
                                        LblRate.Text = "-"
                                        LblRate.Tag = "No DMI"
                                    Case "-"
                                        LblRate.Text = "-"
                                        LblRate.Tag = "No SFP"
                                End Select
                            Else
                                LblRate.Text = "-"
                                LblRate.Tag = "Disabled"
                                LblRate.Enabled = False
                            End If
                    End Select
                End If
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Name + ".Redraw")
        End Try
    End Sub

    ''' <summary>
    ''' Colours a label by the status its datapoint gives the label's current text. Good is lime,
    ''' Bad red, Unreliable orange, Maintenance yellow, Override light sky blue, Simulated cornsilk
    ''' and Unused the system control colour; any other status leaves BackColor unchanged.
    ''' Exceptions from ValueStatus reach the caller.
    ''' </summary>
    Private Sub setFieldBackColor(ByVal myLabel As Label, ByVal myDp As Service.Data.IDatapoint)
        Select Case myDp.ValueStatus(myLabel.Text)
            Case Service.Enums.DatapointValueStatus.Good
                myLabel.BackColor = Color.Lime
            Case Service.Enums.DatapointValueStatus.Bad
                myLabel.BackColor = Color.Red
            Case Service.Enums.DatapointValueStatus.Unreliable
                myLabel.BackColor = Color.Orange
            Case Service.Enums.DatapointValueStatus.Maintenance
                myLabel.BackColor = Color.Yellow
            Case Service.Enums.DatapointValueStatus.Override
                myLabel.BackColor = Color.LightSkyBlue
            Case Service.Enums.DatapointValueStatus.Simulated
                myLabel.BackColor = Color.Cornsilk
            Case Service.Enums.DatapointValueStatus.Unused
                myLabel.BackColor = SystemColors.Control
        End Select
    End Sub

    ''' <summary>
    ''' Builds help text for the hovered label from its TabIndex, read late-bound from sender, and
    ''' from its displayed text. The text follows LanTypeVal even for ports shown as disabled; for
    ''' example, a disabled DMI port in row 0 yields "Port 1 SFP type: -". A type matching no case
    ''' leaves just "Port N".
    ''' </summary>
    Private Sub LblEnter(ByVal sender As Object, ByVal e As EventArgs)
        Dim text As String = ""
        Dim colNum As Integer = sender.TabIndex
        Dim portCol As Integer
        Dim fieldNum As Integer
        Dim name As String

        Try
            portCol = colNum \ 9        '0-Type, 1-Mode, 2-Rate
            fieldNum = colNum Mod 9     '0-7 enet port, 8-col headings

            ' Rows 0–5 are named 1–6 and rows 6 and 7 are named G1 and G2. For example, TabIndex
            ' 15 gives column 1, row 6, and with type DMI the text "Port G1 Rcv Level: " plus the
            ' label's text.
            If fieldNum = 6 Then
                name = "G1"
            ElseIf fieldNum = 7 Then
                name = "G2"
            Else
                ' The Integer converts to String implicitly, so row 2 yields "3".
                name = (fieldNum + 1)
            End If
            text = "Port " + name

            Select Case portCol
                Case 0 'type
                    ' As in Redraw, the type is trimmed here, so a padded type still matches
                    ' its case.
                    Select Case UCase(Trim(LanTypeVal(fieldNum)))
                        Case "DMI"
                            text += " SFP type: " & sender.text
                        Case "SFP"
                            text += " SFP (no DMI) "
                        Case "CU"
                            text += " Type: " & sender.text
                        Case "-"
                            text += " No SFP"
                    End Select

                Case 1   'receive level, Mode, 
                    Select Case UCase(Trim(LanTypeVal(fieldNum)))
                        Case "DMI"
                            text += " Rcv Level: " & sender.text
                        Case "SFP"
                            text += " SFP (no DMI) "
                        Case "CU"
                            text += " Mode: " & sender.text
                        Case "-"
                            text += " No SFP"
                    End Select

                Case 2  ' current status, Speed
                    Select Case UCase(Trim(LanTypeVal(fieldNum)))
                        Case "DMI"
                            text += " Rate: " & sender.text
                        Case "SFP"
                            text += " SFP (no DMI) "
                        Case "CU"
                            text += " Rate: " & sender.text
                        Case "-"
                            text += " No SFP"
                    End Select


                Case Else
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".LblEnter")
        End Try

        ' Raised after the Try, so even when an error was reported the listener still gets
        ' whatever text was built, at least an empty string.
        RaiseEvent OnHelpDescriptionChange(text)
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As EventArgs)
        ' Clearing with an empty string pairs with LblEnter, so the help text lasts only while the
        ' pointer is over a label.
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

#End Region

End Class
