' Shows a read-only status grid for eight ports, with one column for whether each port is
' assigned, one for its SFP type and one for its SFP status. The constructor lays out the labels
' and gives each a TabIndex that Redraw and LblEnter decode back into column and row. Init finds
' three datapoints by name in the unit's group and resets the cached values. RefreshFromArray then
' copies fresh per-port values from the group data, raises a change event for each value that
' differs from the last one reported, and calls Redraw. Hovering a label publishes its Tag as help
' text, and leaving it clears that text.
Imports VALREVEX.Service.Data

Public Class valrevexGbeSfpStatus
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Dim i As Integer
        ' Each pass builds one label, and the Select Case puts i 0 to 7, 8 to 15 and 16 to 23 into
        ' three columns of eight rows, each row 21 pixels below the one before.
        For i = 0 To 23
            Select Case i
                Case 0, 1, 2, 3, 4, 5, 6, 7
                    Dim Lbl As New Label
                    Me.Controls.Add(Lbl)
                    ' In VB, & binds looser than +, so i + 1 is added first and i = 0 gives the
                    ' name PortEnabled1.
                    Lbl.Name = "PortEnabled" & i + 1
                    Lbl.Height = 21
                    Lbl.Width = 40
                    ' For i = 5 the label lands at Top 2 + 5 * 21 = 107, and the same formula in
                    ' the other columns puts each port's three labels on one line.
                    Lbl.Top = 2 + (i Mod 8) * Lbl.Height
                    Lbl.Left = 2
                    ' Redraw and LblEnter decode TabIndex to find a label's column and port, so it
                    ' must stay equal to i, unique and below 24.
                    Lbl.TabIndex = i
                    Lbl.BorderStyle = BorderStyle.Fixed3D
                    Lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    Lbl.TextAlign = ContentAlignment.MiddleCenter
                    AddHandler Lbl.MouseEnter, AddressOf LblEnter
                    AddHandler Lbl.MouseLeave, AddressOf CellLeave
                Case 8, 9, 10, 11, 12, 13, 14, 15
                    Dim Lbl As New Label
                    Me.Controls.Add(Lbl)
                    ' i = 8 gives SfpType1, so the suffixes run 1 to 8 in every column.
                    Lbl.Name = "SfpType" & i - 7
                    Lbl.Height = 21
                    Lbl.Width = 30
                    Lbl.Top = 2 + (i Mod 8) * Lbl.Height
                    ' The first column spans 2 to 42, so this one starts where it ends, and the
                    ' third column at 72 follows this 30-pixel one.
                    Lbl.Left = 42
                    Lbl.TabIndex = i
                    Lbl.BorderStyle = BorderStyle.Fixed3D
                    Lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    Lbl.TextAlign = ContentAlignment.MiddleCenter
                    AddHandler Lbl.MouseEnter, AddressOf LblEnter
                    AddHandler Lbl.MouseLeave, AddressOf CellLeave
                Case 16, 17, 18, 19, 20, 21, 22, 23
                    Dim Lbl As New Label
                    Me.Controls.Add(Lbl)
                    Lbl.Name = nameSfpStatus & i - 15
                    Lbl.Height = 21
                    Lbl.Width = 30
                    Lbl.Top = 2 + (i Mod 8) * Lbl.Height
                    Lbl.Left = 72
                    Lbl.TabIndex = i
                    Lbl.BorderStyle = BorderStyle.Fixed3D
                    Lbl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    Lbl.TextAlign = ContentAlignment.MiddleCenter
                    AddHandler Lbl.MouseEnter, AddressOf LblEnter
                    AddHandler Lbl.MouseLeave, AddressOf CellLeave
            End Select
        Next i
    End Sub

    Private Const nameAssigned As String = "PortAssigned"
    Private Const nameLanType As String = "LanMode"
    Private Const nameSfpStatus As String = "SfpStatus"
    '
    Public grpindex As Short = 0
    Dim dpAssigned As IDatapoint = Nothing, dpLanType As IDatapoint = Nothing, dpSfpStatus As IDatapoint = Nothing
    ''' <summary>
    ''' These are the positions of the three datapoints inside the group, found by name in Init, and
    ''' RefreshFromArray uses them to pick the matching entries out of the group data.
    ''' </summary>
    Private PortAssignedIndex As Short
    Private LanTypeIndex As Short
    Private SfpStatusIndex As Short
    '
    Dim AssignedVal(8) As Boolean, AssignedOld(8) As Boolean
    ''' <summary>
    ''' Each Val array holds the latest per-port value, and its Old partner holds the value last
    ''' reported through an event. Only indices 0 to 7 are filled.
    ''' </summary>
    Dim LanTypeVal(8) As String, LanTypeOld(8) As String
    Dim SfpStatusVal(8) As String, SfpStatusOld(8) As String
    '
    Dim UndoIndicesCollection As New Collection
    Dim UndoValuesCollection As New Collection
    '
    Private m_IsEdited As Boolean
    ''' <summary>
    ''' This mirrors AssignedVal for the default indexed property and is written only by
    ''' RefreshFromArray.
    ''' </summary>
    Dim m_PortEnabled(10) As Boolean
    '
    Public Event OnSfpStatusChanged(ByVal Idx As Integer, ByVal Status As String)
    Public Event OnLanTypeChanged(ByVal Idx As Integer, ByVal LanType As String)
    Public Event OnPortEnableChanged(ByVal Idx As Integer, ByVal Enabled As Boolean)

#Region "Public Properties"
    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.DefaultValue(0), _
         System.ComponentModel.Description("The subscription group index for this datapoint")> _
         Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.DefaultValue(True), _
      System.ComponentModel.Description("Indicates whether or not a particular port is enabled")> _
    Default Public ReadOnly Property valrevexPortEnabled(ByVal Index As Integer) As Boolean
        Get
            ' Index is the 0-based port row, and the value stays at the Boolean default False
            ' until a refresh writes it.
            Return m_PortEnabled(Index)
        End Get
    End Property

    Public ReadOnly Property SfpType(ByVal Index As Integer) As String
        Get
            ' This returns the raw LAN mode value even when the grid shows "-" for the port, and
            ' it holds "--" after Init until the first refresh.
            Return LanTypeVal(Index)
        End Get
    End Property

    Public ReadOnly Property SfpStatus(ByVal Index As Integer) As String
        Get
            Return SfpStatusVal(Index)
        End Get
    End Property

    ''' <summary>
    ''' It always hands back Nothing, in line with the read-only access the control reports.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

#End Region
#Region "DatapointCustomControl implementation"
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.LANSFPSTATUS
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' It reports zero items to configure, and Configure returns Nothing for both arrays, in line
    ''' with the ReadOnly access below.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return 0
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return 0
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            DatapointAndArrayIndices = Nothing
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        ValueTag = 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadOnly
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim chunk As IGroup
            ' Obj must be an IUnit, and a failing cast or lookup here jumps to the Catch, which
            ' disables the control.
            chunk = CType(Obj, IUnit).Groups(grpindex - 1)
            PortAssignedIndex = chunk.DatapointIndexByName(nameAssigned)
            LanTypeIndex = chunk.DatapointIndexByName(nameLanType)
            SfpStatusIndex = chunk.DatapointIndexByName(nameSfpStatus)
            dpAssigned = chunk.Datapoints(PortAssignedIndex)
            dpLanType = chunk.Datapoints(LanTypeIndex)
            dpSfpStatus = chunk.Datapoints(SfpStatusIndex)
            '
            Dim i As Integer
            For i = 0 To 7
                ' Old and current values start at False and "--". The first refresh therefore
                ' fires an event for every port whose real value differs; for example, an assigned
                ' port raises OnPortEnableChanged(i, True).
                AssignedOld(i) = False : AssignedVal(i) = False : LanTypeOld(i) = "--" : LanTypeVal(i) = "--" : SfpStatusOld(i) = "--" : SfpStatusVal(i) = "--"
            Next i
            '
            m_IsEdited = False
            ' Enabled must be True before RefreshFromArray runs, because that method exits at once
            ' while the control is disabled.
            Enabled = True
            If Not Data Is Nothing Then RefreshFromArray(Data)
        Catch ex As Exception
            ' Staying disabled makes later RefreshFromArray calls return before they touch
            ' datapoints that were never resolved.
            Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        ' A redraw happens only when an edit was pending, and it shows the cached values again.
        If m_IsEdited Then
            m_IsEdited = False
            Redraw()
        End If
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' The refresh is skipped when Init failed, while the control is marked edited, or when
            ' no data is given.
            If Not (Enabled And m_IsEdited = False And Not GroupData Is Nothing) Then Exit Sub
            ' GroupData has one entry per datapoint of the group, each itself an array of per-port
            ' values, and the indices stored by Init pick out the three used here.
            Dim ar1AS As System.Array = CType(GroupData.GetValue(PortAssignedIndex), System.Array)
            Dim ar1LT As System.Array = CType(GroupData.GetValue(LanTypeIndex), System.Array)
            Dim ar1SS As System.Array = CType(GroupData.GetValue(SfpStatusIndex), System.Array)
            Dim i As Integer
            ' All eight ports are copied before any event is raised, so a handler that reads
            ' SfpType or SfpStatus sees the complete new set.
            For i = 0 To 7
                AssignedVal(i) = ar1AS.GetValue(i)
                m_PortEnabled(i) = AssignedVal(i)
                LanTypeVal(i) = ar1LT.GetValue(i)
                SfpStatusVal(i) = ar1SS.GetValue(i)
            Next i
            For i = 0 To 7
                ' Each Old value is updated together with its event, so a value that has not
                ' changed raises nothing on the next refresh.
                If AssignedVal(i) <> AssignedOld(i) Then RaiseEvent OnPortEnableChanged(i, AssignedVal(i)) : AssignedOld(i) = AssignedVal(i)
                If LanTypeVal(i) <> LanTypeOld(i) Then RaiseEvent OnLanTypeChanged(i, ar1LT.GetValue(i)) : LanTypeOld(i) = LanTypeVal(i)
                If SfpStatusVal(i) <> SfpStatusOld(i) Then RaiseEvent OnSfpStatusChanged(i, SfpStatusVal(i)) : SfpStatusOld(i) = SfpStatusVal(i)
            Next i
            ' Redraw runs after the events, so it reflects the values just reported.
            Redraw()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try
    End Sub
#End Region

#Region "Local methods"
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    Public Sub Reset()
        Try
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub

    Public Sub ResetData()
        Try
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
    End Sub

#End Region

#Region " Private Methods "
    Private Sub Redraw()
        Try
            Dim comp As Control
            ' Only controls with TabIndex below 24 are drawn. Each of them is cast to Label, and a
            ' non-Label there would throw into the Catch.
            For Each comp In Controls
                Dim i As Integer = comp.TabIndex
                If i < 3 * 8 Then
                    ' For TabIndex 13, groupidx is 1 and idx is 5, which is the type label for the
                    ' sixth port.
                    Dim groupidx As Integer = i \ 8
                    Dim idx As Integer = i Mod 8
                    Dim str As String = ""
                    Select Case groupidx
                        Case 0
                            Dim Lbl As Label = CType(comp, System.Windows.Forms.Label)
                            Lbl.Text = AssignedVal(idx).ToString
                            ' The Tag set in each case is what LblEnter later publishes as help
                            ' text.
                            Lbl.Tag = dpAssigned.Description
                        Case 1
                            Dim Lbl As Label = CType(comp, System.Windows.Forms.Label)
                            ' The type shows only for an assigned port whose status reads exactly
                            ' "OK". Otherwise the label shows "-" with a Tag naming the reason.
                            If AssignedVal(idx) Then
                                If SfpStatusVal(idx) = "OK" Then
                                    Lbl.Text = LanTypeVal(idx)
                                    Lbl.Tag = dpLanType.Description
                                Else
                                    Lbl.Text = "-"
                                    Lbl.Tag = "SFP Dead or missing"
                                End If
                            Else
                                Lbl.Text = "-"
                                Lbl.Tag = "Disabled"
                            End If
                        Case 2
                            Dim Lbl As Label = CType(comp, System.Windows.Forms.Label)
                            ' For an unassigned port, the status column hides its value the same
                            ' way the type column does.
                            If AssignedVal(idx) Then
                                Lbl.Text = SfpStatusVal(idx)
                                Lbl.Tag = dpSfpStatus.Description
                            Else
                                Lbl.Text = "-"
                                Lbl.Tag = "Disabled"
                            End If
                    End Select
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    Private Sub LblEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim lbl As Label = CType(sender, Label)
        Dim tb As String = ""
        ' TabIndex is read late-bound from sender, but it is the same value the cast label holds.
        Dim i As Integer = sender.TabIndex
        Try
            Dim groupidx As Integer = i \ 8
            Dim idx As Integer = i Mod 8
            Dim pidx As String
            ' Rows 6 and 7 are named G1 and G2, and the others use their 1-based number, so idx 2
            ' gives "Port 3".
            If idx = 6 Then
                pidx = "G1"
            ElseIf idx = 7 Then
                pidx = "G2"
            Else
                pidx = idx + 1
            End If
            tb = "Port " & pidx
            ' In all three columns the port text is replaced by the label's Tag, so the help shown
            ' is whatever Redraw last stored there.
            Select Case groupidx
                Case 0
                    tb = lbl.Tag
                Case 1
                    tb = lbl.Tag
                Case 2
                    tb = lbl.Tag
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".LblEnter")
        End Try
        ' This is raised outside the Try, so help text is still published after an error.
        RaiseEvent OnHelpDescriptionChange(tb)
    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Sending an empty string clears the help text when the mouse leaves a label.
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
#End Region

End Class
