' Shows the status of one Ethernet port as a label, driven by a unit's datapoint group. Init looks
' up five datapoints by name in the group and keeps their positions. RefreshFromArray then copies
' the per-port values from each group snapshot into local caches and calls Redraw, which picks the
' text, colours and enabled state for the port chosen by valrevexSelectedPort. GetHelp builds a
' description for the same port from the same caches; it is raised through OnHelpDescriptionChange
' when the mouse enters and cleared when it leaves. The configure and undo members hand back
' Nothing or zero, so the control reports no edits.
Imports System.ComponentModel
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Constants
Imports VALREVEX.Service.Events.EventArguments
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Enums

Public Class valrevexGbePortStatus
    Inherits Label
    Implements DatapointCustomControl

#Region "DeclareDatapoint"

    ''' <summary>
    ''' These names must match datapoints in the group that Init reads, because Init turns each one
    ''' into a position in the group data.
    ''' </summary>
    Private Const nameAssigned As String = "PortAssigned"
    Private Const nameAlmEnable As String = "AlarmEnabled"
    Private Const nameDodEnable As String = "HibernateOnDisconnect"
    Private Const namePortStatus As String = "EtherportStatus"
    Private Const nameGmiiStatus As String = "GmiiStatus"
    ''' <summary>
    ''' Group number starting at 1: Init reads myUnit.Groups(grpindex - 1), so a value of 1 selects
    ''' the first group.
    ''' </summary>
    Public grpindex As Short = 0
    ''' <summary>
    ''' Kept from Init so that Redraw and GetHelp can ask the port status datapoint for the colour
    ''' status, allowed values and tags of the displayed text.
    ''' </summary>
    Private dpPortStatus As IDatapoint = Nothing
#End Region

    ''' <summary>
    ''' Positions of each datapoint's value array within the group data passed to RefreshFromArray.
    ''' </summary>
    Private PortAssignedIndex As Short
    Private AlmEnabledIndex As Short
    Private DodEnabledIndex As Short
    Private PortStatusIndex As Short
    Private GmiiStatusIndex As Short

    ' Declare or create local caches of device data
    Private AssignedVal(9) As Boolean
    ''' <summary>
    ''' RefreshFromArray fills entries 0 to 7 of these flag arrays, which matches the cut-off at
    ''' port 8 in Redraw and GetHelp.
    ''' </summary>
    Private AlmEnableVal(9) As Boolean
    Private DodEnableVal(9) As Boolean
    ''' <summary>
    ''' Entries 0 to 10 are filled from the status datapoint, but only entries 0 to 7 reach the
    ''' display.
    ''' </summary>
    Private PortStatusVal(11) As String
    ''' <summary>
    ''' Only the first element of the GMII datapoint's array is kept.
    ''' </summary>
    Private GmiiStatusVal As String

    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection
    Private m_PortEnabled(11) As Boolean
    Private m_SelectedPort As Integer
    ''' <summary>
    ''' Redraw shows "-" and GetHelp reports a missing paddleboard only when this flag and
    ''' IsNotActive are both true; either flag alone changes nothing.
    ''' </summary>
    Private m_NoPdlbrd As Boolean
    Private IsNotActive As Boolean = False

#Region "valrevexGbePortStatus PROPERTIES"

    <Description("The subscription group index for this datapoint"), _
     Category("_VistaNET"), _
     DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal value As Integer)
            grpindex = value
        End Set
    End Property

    ''' <summary>
    ''' Default indexed property. Index must lie within 0 to 11 of m_PortEnabled, and each set
    ''' triggers a Redraw.
    ''' </summary>
    <Description("Indicates whether or not a particular port is enabled"), _
    Category("_VistaNET"), _
    DefaultValue(True)> _
    Default Public Property valrevexPortEnabled(ByVal Index As Integer) As Boolean
        Get
            Return m_PortEnabled(Index)
        End Get
        Set(ByVal value As Boolean)
            m_PortEnabled(Index) = value
            Redraw()
        End Set
    End Property

    <Description("Indicates which port status is being displayed"), _
    Category("_VistaNET"), _
    DefaultValue(True)> _
    Public Property valrevexSelectedPort() As Integer
        Get
            Return m_SelectedPort
        End Get
        Set(ByVal value As Integer)
            ' Redraw returns early for ports 8 and above, so the label keeps the previous port's
            ' text.
            m_SelectedPort = value
            Redraw()
        End Set
    End Property

    Public Property PaddlboardMissing() As Boolean
        Get
            Return m_NoPdlbrd
        End Get
        Set(ByVal value As Boolean)
            m_NoPdlbrd = value
        End Set
    End Property

    <Description("Disable the text painting for this control.  Used to disable the control text output."), _
     Category("_VistaNET")> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return IsNotActive
        End Get
        Set(ByVal value As Boolean)
            ' With PaddlboardMissing already true, setting this switches the label to "-" on the
            ' redraw that follows; the PaddlboardMissing setter itself does not redraw.
            IsNotActive = value
            Redraw()
        End Set
    End Property

#End Region

#Region "DatapointCustomControl Events"

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

#End Region

#Region "DatapointCustomControl PROPERTIES"

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexObj_GbePortStatus
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    ''' <summary>
    ''' Reports no pending edits. Together with the zero counts and the Nothing arrays below, this
    ''' leaves nothing to configure or undo.
    ''' </summary>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return 0
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return 0
        End Get
    End Property

    ' returns a ref to the indices array
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    ' instruct the unit on how the values can be accessed by users
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.dpAccessReadWrite
        End Get
    End Property

#End Region

#Region "DatapointCustomControl METHODS"

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            ' get the group
            Dim myUnit As IUnit
            Dim myGroup As IGroup

            ' Obj must be an IUnit. With grpindex 1 the group read is Groups(0). A failed cast or
            ' lookup goes to the Catch.
            myUnit = CType(Obj, IUnit)
            ' retrieve the group index
            myGroup = myUnit.Groups(grpindex - 1)
            ' get the datapoint indexes by name
            PortAssignedIndex = myGroup.DatapointIndexByName(nameAssigned)
            AlmEnabledIndex = myGroup.DatapointIndexByName(nameAlmEnable)
            DodEnabledIndex = myGroup.DatapointIndexByName(nameDodEnable)
            PortStatusIndex = myGroup.DatapointIndexByName(namePortStatus)
            GmiiStatusIndex = myGroup.DatapointIndexByName(nameGmiiStatus)

            ' Cached so Redraw can colour the label without resolving the datapoint again.
            dpPortStatus = myGroup.Datapoints.Item(PortStatusIndex)

            ' put in the most recent data
            If Data IsNot Nothing Then RefreshFromArray(Data)
        Catch ex As Exception
            ' make sure the user cant do anything if there was a problem
            Enabled = False
            ' Name lets the receiver tell which control and which step failed.
            RaiseEvent PassError(ex, Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As Array, ByRef ConfigIndices As Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    ''' <summary>
    ''' GroupData holds one value array per datapoint, indexed by the positions found in Init. Each
    ''' element is converted implicitly into the Boolean or String caches. A short array or a value
    ''' that cannot be converted raises an error, which is reported under ".UpdateArrays" and leaves
    ''' the caches partly updated.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If GroupData Is Nothing Then Return
            Dim AssgnValArray As System.Array = GroupData.GetValue(PortAssignedIndex)
            Dim AlmEnblValArray As System.Array = GroupData.GetValue(AlmEnabledIndex)
            Dim DodEnblValArray As System.Array = GroupData.GetValue(DodEnabledIndex)
            Dim PortStatsValArray As System.Array = GroupData.GetValue(PortStatusIndex)
            Dim GmiiStatsValArray As System.Array = GroupData.GetValue(GmiiStatusIndex)

            For i1 As Integer = 0 To 7
                AssignedVal(i1) = AssgnValArray(i1)
                AlmEnableVal(i1) = AlmEnblValArray(i1)
                DodEnableVal(i1) = DodEnblValArray(i1)
            Next

            For i1 As Integer = 0 To 10
                PortStatusVal(i1) = PortStatsValArray(i1)
            Next

            GmiiStatusVal = GmiiStatsValArray(0)

            ' Redraw runs only after every cache is filled, so the label reflects a single
            ' snapshot.
            Redraw()
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".UpdateArrays")
        End Try
    End Sub

    ''' <summary>
    ''' Single value updates are ignored; the display changes only through RefreshFromArray or the
    ''' property setters.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Clears ports 0 to 8 and every status string but does not call Redraw, so the label keeps its
    ''' text until the next refresh or property change.
    ''' </summary>
    Public Sub Reset()
        Try
            For i As Integer = 0 To 8
                AssignedVal(i) = False
                AlmEnableVal(i) = False
                DodEnableVal(i) = False
            Next

            For i As Integer = 0 To 10
                PortStatusVal(i) = ""
            Next

            GmiiStatusVal = ""
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Reset")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same clearing as Reset, but reports errors under its own name.
    ''' </summary>
    Public Sub ResetData()
        Try
            For i As Integer = 0 To 8
                AssignedVal(i) = False
                AlmEnableVal(i) = False
                DodEnableVal(i) = False
            Next

            For i As Integer = 0 To 10
                PortStatusVal(i) = ""
            Next

            GmiiStatusVal = ""
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".ResetData")
        End Try
    End Sub

    ' retrieves the existing array of values and indices
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

#End Region

    ''' <summary>
    ''' Chooses among four looks. An assigned port shows its status text, coloured by the datapoint
    ''' when alarms are enabled. An unassigned port whose HibernateOnDisconnect flag is set and
    ''' whose status is "Disabled" shows "Disabled" on red and stays enabled. Any other unassigned
    ''' port shows "Disabled" greyed out. When both the paddleboard and disable-text flags are set,
    ''' the label shows "-". Example: port 3 assigned with alarms off shows its status in black on
    ''' the system control colour.
    ''' </summary>
    Private Sub Redraw()
        Try
            If m_SelectedPort >= 8 Then Return
            If Not (m_NoPdlbrd And IsNotActive) Then
                If AssignedVal(m_SelectedPort) Then
                    Enabled = True
                    Text = PortStatusVal(m_SelectedPort)
                    If AlmEnableVal(m_SelectedPort) Then
                        ' Text is set first because SetFieldBackColor looks up the status of the
                        ' current Text.
                        SetFieldBackColor(dpPortStatus)
                    Else
                        ForeColor = Color.Black
                        BackColor = SystemColors.Control
                    End If
                ElseIf DodEnableVal(m_SelectedPort) And PortStatusVal(m_SelectedPort) = "Disabled" Then
                    Text = "Disabled"
                    BackColor = Color.Red
                    Enabled = True
                Else
                    Text = "Disabled"
                    BackColor = SystemColors.Control
                    Enabled = False
                End If
            Else
                Text = "-"
                BackColor = SystemColors.Control
                Enabled = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Redraw")
        End Try
    End Sub

    ''' <summary>
    ''' Maps the datapoint's status for the displayed text to a pair of colours; a status not listed
    ''' here leaves both colours as they were.
    ''' </summary>
    Private Sub SetFieldBackColor(ByVal myDp As IDatapoint)
        Select Case myDp.ValueStatus(Text)
            Case DatapointValueStatus.Alarm
                BackColor = Color.Red
                ForeColor = Color.Yellow
            Case DatapointValueStatus.Configuring
                BackColor = Color.Lime
                ForeColor = Color.Black
            Case DatapointValueStatus.Critical
                BackColor = Color.Orange
                ForeColor = Color.Black
            Case DatapointValueStatus.Fault
                BackColor = Color.Yellow
                ForeColor = Color.Black
            Case DatapointValueStatus.Informational
                BackColor = Color.LightSkyBlue
                ForeColor = Color.Black
            Case DatapointValueStatus.Severe
                BackColor = Color.Cornsilk
                ForeColor = Color.Red
            Case DatapointValueStatus.Unknown
                BackColor = SystemColors.Control
                ForeColor = Color.Black
        End Select
    End Sub

    ''' <summary>
    ''' Follows the same branches as Redraw, so the help text matches what is shown. For an assigned
    ''' port it prefers the datapoint's description of the displayed text and falls back to a
    ''' message chosen by the text's value tag. Messages count ports from 1, so m_SelectedPort 0
    ''' reads "port #1". On an error the message built so far, possibly empty, is returned.
    ''' </summary>
    Private Function GetHelp() As String
        Dim message As String = String.Empty

        Try
            ' Ports 8 and up get an empty help string.
            If m_SelectedPort >= 8 Then Return message
            If Not (m_NoPdlbrd And IsNotActive) Then
                If AssignedVal(m_SelectedPort) Then
                    Dim idx As Int32 = dpPortStatus.AllowedValueIndex(Text)

                    ' Before the datapoint comes online this method will throw 
                    ' an exception.  We will handle these situations here
                    If idx > -1 Then
                        Return dpPortStatus.AllowedValueDescription(dpPortStatus.AllowedValueIndex(Text))
                    Else

                        ' The tag of the displayed text picks the message; any tag not listed gets
                        ' just the port label.
                        Select Case dpPortStatus.ValueTag(Text)
                            Case 10
                                message = String.Format("The SFP is missing on Ethernet port #{0}", m_SelectedPort + 1)
                            Case 9
                                message = String.Format("There has been a security violation on Ethernet port #{0}", m_SelectedPort + 1)
                            Case 8
                                message = String.Format("Ethernet port #{0} is not receiving link pulses", m_SelectedPort + 1)
                            Case 7
                                message = String.Format("Ethernet port #{0} is receiving ethernet frames containing bad CRC in the header", m_SelectedPort + 1)
                            Case 6
                                message = String.Format("Collisions have been detected on Ethernet port #{0}", m_SelectedPort + 1)
                            Case 5
                                message = String.Format("Late collisions have been detected on Ethernet port #{0}", m_SelectedPort + 1)
                            Case 4
                                message = String.Format("A jabber condition has been detected on Ethernet port #{0}", m_SelectedPort + 1)
                            Case 3
                                message = String.Format("Ethernet frames have been discarded on Ethernet port #{0}", m_SelectedPort + 1)
                            Case 2
                                message = String.Format("Ethernet port #{0} is receiving a remote fault indication from the far end", m_SelectedPort + 1)
                            Case 1
                                message = String.Format("Ethernet port #{0} is normal and ok", m_SelectedPort + 1)
                            Case Else
                                message = String.Format("Ethernet port #{0}", m_SelectedPort + 1)
                        End Select
                    End If
                ElseIf DodEnableVal(m_SelectedPort) And PortStatusVal(m_SelectedPort) = "Disabled" Then
                    message = "This ethernet port has been disabled due to a loss of link pulses"
                Else
                    message = "This ethernet port is disabled"
                End If
            Else
                message = "Paddleboard is missing"
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".GetHelp")
        End Try

        Return message
    End Function

    ''' <summary>
    ''' Help is rebuilt on each mouse entry, so it reflects the cached data at that moment.
    ''' </summary>
    Private Sub valrevexGbePortStatus_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Try
            RaiseEvent OnHelpDescriptionChange(GetHelp)
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".valrevexGbePortStatus_Enter")
        End Try
    End Sub

    ''' <summary>
    ''' Losing focus and the mouse leaving both clear the help text with an empty string.
    ''' </summary>
    Private Sub valrevexGbePortStatus_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave, Me.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

End Class
