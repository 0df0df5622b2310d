' Displays the status of eight Ethernet ports as a column of read-only labels bound to one
' datapoint group of a unit. Init finds six datapoint indices by name in the group and keeps the
' port-status datapoint, whose allowed values and alarm status are used later. RefreshFromArray
' then copies the group's subscribed value arrays into the private Val arrays and calls Redraw,
' which sets each label's text, colours and Tag from those arrays and the valrevexPortEnabled
' flags. The Tag holds the help text that LblEnter raises through OnHelpDescriptionChange when the
' mouse enters a label, and CellLeave clears it. Errors are reported through the OnError event
' rather than thrown to the caller.
Imports System.ComponentModel
Imports VALREVEX.Service.Extensions

Partial Public Class valrevexGbeStatus
    Implements DatapointCustomControl

    ''' <summary>
    ''' Set through valrevexGrpIndex, which narrows an Integer with CShort, so a value outside the
    ''' Short range raises an OverflowException in the setter.
    ''' </summary>
    Public grpindex As Short = 0

    ''' <summary>
    ''' Assigned by Init from the group; Redraw asks it for allowed-value descriptions and passes it
    ''' to setFieldBackColor for alarm colouring.
    ''' </summary>
    Private dpPortStatus As Service.Data.IDatapoint = Nothing

    '***********************************************************************
    '   Property Datapoint Names and indices
    '***********************************************************************
    Private Const nameAssigned As String = "PortAssigned"
    ''' <summary>
    ''' Together with nameAssigned, these are the datapoint names Init looks up in the group; they
    ''' must match the names the group exposes.
    ''' </summary>
    Private Const nameAlmEnable As String = "AlarmEnabled"
    Private Const nameDodEnable As String = "HibernateOnDisconnect"
    Private Const nameDoDisconnect As String = "DisableOnDisconnect"
    Private Const namePortStatus As String = "EtherportStatus"
    Private Const nameGmiiStatus As String = "GmiiStatus"

    ''' <summary>
    ''' Filled by Init, these are positions within the GroupData array handed to RefreshFromArray,
    ''' one per datapoint named above.
    ''' </summary>
    Private PortAssignedIndex As Short
    Private AlmEnabledIndex As Short
    Private DodEnabledIndex As Short
    Private DoDisconnectIndex As Short
    Private PortStatusIndex As Short
    Private GmiiStatusIndex As Short

    '***********************************************************************
    '   Static Variables (internal to the Control)
    '***********************************************************************
    Private AssignedVal(8) As Boolean
    ''' <summary>
    ''' Per-port flags copied by RefreshFromArray; only indices 0 to 7 are written or read, one per
    ''' port label.
    ''' </summary>
    Private AlmEnableVal(8) As Boolean
    Private DodEnableVal(8) As Boolean
    Private DoDisconnectVal(8) As Boolean
    ''' <summary>
    ''' RefreshFromArray fills entries 0 to 10, while Redraw reads only 0 to 7 for the labels.
    ''' </summary>
    Private PortStatusVal(11) As String
    Private GmiiStatusVal As String

    '***********************************************************************
    '   Membership Variables
    '***********************************************************************
    'Interface properties
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection
    ''' <summary>
    ''' While True, RefreshFromArray ignores incoming data; Init and Cancel set it back to False.
    ''' </summary>
    Private m_IsEdited As Boolean
    ''' <summary>
    ''' Boolean arrays start as False, so every port shows "not available" until it is set True
    ''' through valrevexPortEnabled.
    ''' </summary>
    Private m_PortEnabled(11) As Boolean

    Public Sub New()
        InitializeComponent()

        Dim i As Integer
        ' Builds one label per port; the label's TabIndex doubles as its zero-based port number,
        ' which Redraw and LblEnter rely on.
        For i = 0 To 7
            Dim NewLabel As New Label

            Controls.Add(NewLabel)
            NewLabel.Name = "PortStatus" & CStr(i + 1)
            NewLabel.Height = 21
            NewLabel.Width = 62
            ' Labels stack with no gap, for example i = 3 gives Top = 2 + 3 * 21 = 65; with i at
            ' most 7 the Mod 9 never wraps.
            NewLabel.Top = 2 + ((i Mod 9) * NewLabel.Height)
            NewLabel.Left = 2
            NewLabel.TabIndex = i
            NewLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            NewLabel.Font = New System.Drawing.Font("Tahoma", 8.25! _
                    , FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NewLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            ' Hovering shows the label's Tag as help text, and leaving clears it.
            AddHandler NewLabel.MouseEnter, AddressOf LblEnter
            AddHandler NewLabel.MouseLeave, AddressOf CellLeave
        Next i
    End Sub

#Region "CustomControl Interface Implementation"

    <Category("_VistaNET"), _
    DefaultValue(0), _
    Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = CShort(Value)
        End Set
    End Property

    <Category("_VistaNET"), _
    DefaultValue(True), _
    Description("Indicates whether or not a particular port is enabled") _
    > _
    Default Public Property valrevexPortEnabled(ByVal Index As Integer) As Boolean
        Get
            ' Index must lie in 0 to 11 or an IndexOutOfRangeException is raised; only 0 to 7 have
            ' a label to affect.
            Return m_PortEnabled(Index)
        End Get
        Set(ByVal NewVal As Boolean)
            m_PortEnabled(Index) = NewVal
            ' Redrawing at once makes a changed flag show without waiting for new data.
            Redraw()
        End Set
    End Property

    Public Sub GetValueArray(ByRef Values As System.Array)
        'This control does not have value array
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        'This control does not have indices array
        ArrayIndices = Nothing
    End Sub

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.gbestatus
        End Get
    End Property

    Private ReadOnly Property CC_grpIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    Private Function DatapointCustomControl_ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        'This control does not support configure
        Return 0
    End Function

    Private ReadOnly Property DatapointCustomControl_UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            'This control does not support undo
            Return 0
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            'This control does not have datapoint and array indices
            Return Nothing
        End Get
    End Property

    Public Function ValueTag(ByVal Val) As Byte
        'This control does not have value tag
        Return CByte(0)
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            ' The control only displays data, so the framework should not expect values to be
            ' written back from it.
            Return DatapointAccess.Read_Only
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            ' If Obj is not an IUnit, the cast throws and the Catch below disables the control.
            Dim myUnit As Service.Data.IUnit = DirectCast(Obj, Service.Data.IUnit)
            ' Init looks up group grpindex - 1, so the group index set through valrevexGrpIndex is
            ' treated as 1-based.
            Dim myGroup As Service.Data.IGroup = myUnit.Groups.Item(grpindex - 1)
            PortAssignedIndex = CShort(myGroup.DatapointIndexByName(nameAssigned))
            AlmEnabledIndex = CShort(myGroup.DatapointIndexByName(nameAlmEnable))
            DodEnabledIndex = CShort(myGroup.DatapointIndexByName(nameDodEnable))
            DoDisconnectIndex = CShort(myGroup.DatapointIndexByName(nameDoDisconnect))
            PortStatusIndex = CShort(myGroup.DatapointIndexByName(namePortStatus))
            GmiiStatusIndex = CShort(myGroup.DatapointIndexByName(nameGmiiStatus))

            ' Kept so Redraw can look up descriptions and alarm status for the shown status text.
            dpPortStatus = myGroup.Datapoints(PortStatusIndex)
            m_IsEdited = False
            ' Enabled acts as the gate for RefreshFromArray, so a failed Init (Enabled = False
            ' below) makes later data updates be ignored.
            Me.Enabled = True
            ' Initial data is optional; without it, the labels keep their current look until
            ' RefreshFromArray is called.
            If Data IsNot Nothing Then
                RefreshFromArray(Data)
            End If
        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        '******************************
        'Canceling changes (restore original values by refreshing)
        '******************************

        If m_IsEdited = True Then
            m_IsEdited = False
            ' Redraw rebuilds the labels from the stored Val arrays, not from new server data.
            Redraw()
        End If
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        'This control does not support configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        'This control does not support Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        'This sub will refresh the control according to the GroupData provided. It will also result in state #0
        'IF: the control Is receiving the subscription Then the controls datapoint values lie in the values(?) array,
        '    therefore, re-assignment of these values is needed
        '    calling onreceival() will update the control's values from the common array
        'Else: the control Is NoT receiving the subscription Then the controls datapoint values should remain unchanged
        Try
            ' Data is applied only when Init has succeeded and there is no pending edit.
            If Me.Enabled And Not m_IsEdited Then
                'If GroupData is nothing we must have not received any data yet.  We have already set connected
                'to true, that is right...  That does not mean we should update the screen if we can only
                'fail to do so because datapoints have not yet been obtained.
                If GroupData IsNot Nothing Then
                    ' Each element of GroupData is itself the value array of one datapoint, chosen
                    ' by the index Init found.
                    Dim AssignedData As Array = DirectCast(GroupData.GetValue(PortAssignedIndex), Array)
                    Dim AlmEnableData As Array = DirectCast(GroupData.GetValue(AlmEnabledIndex), Array)
                    Dim DodEnableData As Array = DirectCast(GroupData.GetValue(DodEnabledIndex), Array)
                    Dim DoDisconnectData As Array = DirectCast(GroupData.GetValue(DoDisconnectIndex), Array)
                    Dim PortStatusData As Array = DirectCast(GroupData.GetValue(PortStatusIndex), Array)
                    Dim GmicStatusData As Array = DirectCast(GroupData.GetValue(GmiiStatusIndex), Array)
                    Dim i As Integer
                    For i = 0 To 7
                        AssignedVal(i) = CType(AssignedData(i), Boolean)
                        AlmEnableVal(i) = CType(AlmEnableData(i), Boolean)
                        DodEnableVal(i) = CType(DodEnableData(i), Boolean)
                        ' A port counts as disconnected when its entry is any value other than
                        ' "-"; a "-" entry gives False.
                        DoDisconnectVal(i) = CType(Not (DoDisconnectData(i) = "-"), Boolean)
                    Next i
                    ' Eleven status entries are copied, though Redraw shows only the first eight.
                    For i = 0 To 10
                        PortStatusVal(i) = CType(PortStatusData(i), String)
                    Next i
                    GmiiStatusVal = CType(GmicStatusData(0), String)
                    ' The labels change only here, after every array has been copied.
                    Redraw()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try
    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        ' The Try holds no statements, so the call has no effect and the handler cannot fire.
        Try
            'This control does not allow setting of values
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the stored values but does not call Redraw, so the labels keep their old look until
    ''' the next redraw.
    ''' </summary>
    Public Sub Reset()
        Try
            'This sub will force the control into state #0 by clearing it's internal arrays (values from server...)
            Dim i As Integer
            For i = 0 To 7
                AssignedVal(i) = False
                AlmEnableVal(i) = False
                DodEnableVal(i) = False
                DoDisconnectVal(i) = False
            Next i
            For i = 0 To 10
                PortStatusVal(i) = ""
            Next i
            GmiiStatusVal = ""
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub

    ''' <summary>
    ''' Performs the same clearing as Reset and, like it, leaves the labels untouched until Redraw
    ''' runs.
    ''' </summary>
    Public Sub ResetData()
        Try
            'This sub will reset the memberdata array to default values, thus emulating that
            'a value changed event has occured (after reset)
            Dim i As Integer
            For i = 0 To 7
                AssignedVal(i) = False
                AlmEnableVal(i) = False
                DodEnableVal(i) = False
                DoDisconnectVal(i) = False
            Next i
            For i = 0 To 10
                PortStatusVal(i) = ""
            Next i
            GmiiStatusVal = ""
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
    End Sub

#End Region

#Region "Local Subs"

    Private Sub Redraw()
        'Description:   This subs sets all the control's contents according to the value of the internal value array (names with 'val' prefix)

        Dim myPort As String

        Try
            ' Assumes every child with TabIndex below 8 is one of the port labels built in New,
            ' since it is cast to Label.
            For Each ctrl As Control In Me.Controls
                Dim myIndex As Integer = ctrl.TabIndex
                If myIndex < 8 Then
                    myPort = ""
                    Dim I As Integer = myIndex
                    Dim myLabel As Label = CType(ctrl, Label)
                    ' Order of checks: port not available, then assigned, then unassigned but
                    ' disconnected, then plainly disabled.
                    If m_PortEnabled(I) = True Then
                        If AssignedVal(I) = True Then
                            myLabel.Enabled = True
                            ' Hibernate-on-disconnect plus a disconnected state overrides the
                            ' reported status with "No Link".
                            If DodEnableVal(I) = True And DoDisconnectVal(I) = True Then
                                myLabel.Text = "No Link"
                                myLabel.Tag = "This ethernet port has been disabled due to a loss of link pulses"
                            Else
                                myLabel.Text = PortStatusVal(I).Trim
                                ' AllowedValueIndex gives -1 for text the datapoint does not know,
                                ' which falls through to the fixed keyword texts below.
                                Dim x As Integer = dpPortStatus.AllowedValueIndex(myLabel.Text)
                                If x > -1 Then
                                    myLabel.Tag = dpPortStatus.AllowedValueDescription(x)
                                Else
                                    ' Matching ignores case, so a status of "crc" picks the CRC
                                    ' text; any other text, including an empty one, is reported as
                                    ' normal.
                                    Select Case myLabel.Text.ToUpper
                                        Case "NO SFP"
                                            myLabel.Tag = "The SFP is missing on Ethernet port #" & (I + 1).ToString
                                        Case "SECURITY"
                                            myLabel.Tag = "There has been a security violation on Ethernet port #" & (I + 1).ToString
                                        Case "NO LINK"
                                            myLabel.Tag = "Ethernet port #" & (I + 1).ToString & " is not receiving link pulses"
                                        Case "CRC"
                                            myLabel.Tag = "Ethernet port #" & (I + 1).ToString & " is receiving ethernet frames containing bad CRC in the header"
                                        Case "COLL"
                                            myLabel.Tag = "Collisions have been detected on Ethernet port #" & (I + 1).ToString
                                        Case "LATE"
                                            myLabel.Tag = "Late collisions have been detected on Ethernet port #" & (I + 1).ToString
                                        Case "JABBER"
                                            myLabel.Tag = "A jabber condition has been detected on Ethernet port #" & (I + 1).ToString
                                        Case "DISCARDS"
                                            myLabel.Tag = "Ethernet frames have been discarded on Ethernet port #" & (I + 1).ToString
                                        Case "RFI"
                                            myLabel.Tag = "Ethernet port #" & (I + 1).ToString & " is receiving a remote fault indication from the far end"
                                        Case Else
                                            myLabel.Tag = "Ethernet port #" & (I + 1).ToString & " is normal and ok"
                                    End Select
                                End If
                            End If
                            ' Alarm colouring is applied only when alarms are on for the port;
                            ' otherwise the label uses neutral colours whatever its status.
                            If AlmEnableVal(I) = True Then
                                setFieldBackColor(myLabel, dpPortStatus)
                            Else
                                myLabel.BackColor = SystemColors.Control
                                myLabel.ForeColor = Color.Black
                            End If
                        Else
                            ' An unassigned port that was shut down for lost link still shows its
                            ' status in red and stays enabled so it stands out.
                            If DodEnableVal(I) = True And DoDisconnectVal(I) = True Then
                                myLabel.Text = PortStatusVal(I).Trim
                                myLabel.Tag = "This ethernet port has been disabled due to a loss of link pulses"
                                myLabel.BackColor = Color.Red
                                myLabel.ForeColor = Color.Yellow
                                myLabel.Enabled = True
                            Else
                                myLabel.Text = "-"
                                myLabel.Tag = "This ethernet port is disabled"
                                myLabel.BackColor = SystemColors.Control
                                myLabel.ForeColor = Color.Black
                                myLabel.Enabled = False
                            End If
                        End If
                    Else
                        ' Ports not flagged through valrevexPortEnabled are greyed out whatever
                        ' data has arrived.
                        myLabel.Text = "-"
                        myLabel.Tag = "This ethernet port is not available"
                        myLabel.BackColor = SystemColors.Control
                        myLabel.ForeColor = Color.Black
                        myLabel.Enabled = False
                    End If
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    Private Sub setFieldBackColor(ByVal myLabel As Label, ByVal myDp As Service.Data.IDatapoint)
        ' The status comes from the datapoint for the label's current text; a status not listed
        ' here leaves the previous colours in place.
        Select Case myDp.ValueStatus(myLabel.Text)
            Case Service.Enums.DatapointValueStatus.ok
                myLabel.BackColor = Color.Lime
                myLabel.ForeColor = Color.Black
            Case Service.Enums.DatapointValueStatus.critical
                myLabel.BackColor = Color.Red
                myLabel.ForeColor = Color.Yellow
            Case Service.Enums.DatapointValueStatus.major
                myLabel.BackColor = Color.Orange
                myLabel.ForeColor = Color.Black
            Case Service.Enums.DatapointValueStatus.minor
                myLabel.BackColor = Color.Yellow
                myLabel.ForeColor = Color.Black
            Case Service.Enums.DatapointValueStatus.warning
                myLabel.BackColor = Color.LightSkyBlue
                myLabel.ForeColor = Color.Black
            Case Service.Enums.DatapointValueStatus.ignore
                myLabel.BackColor = Color.Cornsilk
                myLabel.ForeColor = Color.Red
            Case Service.Enums.DatapointValueStatus.unknown
                myLabel.BackColor = SystemColors.Control
                myLabel.ForeColor = Color.Black
        End Select
    End Sub

    Private Sub LblEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        'Description:   Sends Help Description on Mouse Enter.  Could have also been done from MouseMove

        Dim myIndex As Integer
        Dim description As String = ""
        ' TabIndex and Tag are read by late binding on the Object sender, so this needs Option
        ' Strict Off and fails for a sender without them.
        myIndex = sender.TabIndex
        Try
            ' Every port label has a TabIndex from 0 to 7, so each one passes this check.
            If myIndex < 10 Then
                description = sender.tag
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".LblEnter")
        End Try
        ' Raised even after an error, in which case an empty description is sent.
        RaiseEvent OnHelpDescriptionChange(description)
    End Sub

    ''' <summary>
    ''' Sending an empty string clears whatever help text LblEnter last raised.
    ''' </summary>
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        'Description:   Clears HelpDescription on Mouse Leave

        RaiseEvent OnHelpDescriptionChange("")
    End Sub

#End Region

End Class
