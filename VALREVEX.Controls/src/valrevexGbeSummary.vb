' Presents an eight-port Ethernet summary grid in which each port has an assigned checkbox, an
' alarm checkbox, a port-type list, a VLAN id list, a monitor-port checkbox and a monitor-mode
' list. Init resolves the group's datapoint indices, and RefreshFromArray copies device values
' into paired Val (last read) and Now (pending) arrays before Redraw paints the controls from
' them. User edits and SetValue change only the Now arrays and set the edit flag. Configure then
' emits the differing rows together with an undo set that is pushed onto a stack, and
' ConfigureDone, Undo or Cancel end the edit. Every control's column and port are recovered from
' its TabIndex as TabIndex \ 8 and TabIndex Mod 8.
Imports VALREVEX.Service.Data
Imports System.ComponentModel


''' <summary>
''' The host drives this control through the DatapointCustomControl members, in the order Init, then
''' RefreshFromArray calls, then Configure and ConfigureDone or Undo, while the grid controls call
''' back into the private handlers.
''' </summary>
<CLSCompliant(False)> _
    Public Class valrevexGbeSummary
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl


    ''' <summary>
    ''' Column numbers of the generated grid, equal to TabIndex \ 8. In practice Enable holds the
    ''' assigned checkboxes, Alert the alarm checkboxes, PortStatus the port-type lists, VLanId the
    ''' VLAN lists, IngressMonPort the monitor-port checkboxes and EgressMonPort the monitor-mode
    ''' lists.
    ''' </summary>
    Private Enum ColumnIndex
        [Enable]
        [Alert]
        [PortStatus]
        [VLanId]
        [IngressMonPort]
        [EgressMonPort]
    End Enum

    ''' <summary>
    ''' Datapoint names looked up in the subscribed group by Init. A name missing from the group
    ''' makes Init fail and disable the control.
    ''' </summary>
    Private Const nameAssigned As String = "PortAssigned"
    Private Const nameAlmEnable As String = "AlarmEnabled"
    Private Const namePvlan As String = "PVLanId"
    Private Const nameIngressMonPort As String = "IngressMonPort"
    Private Const nameEgressMonPort As String = "EgressMonPort"
    Private Const nameMonitorMode As String = "MonitorMode"
    Private Const namePortType As String = "Port_Mode"


    ''' <summary>
    ''' Group numbers are 1-based, so Init reads Groups().Item(grpindex - 1). With the default 0,
    ''' that lookup targets position -1 and lands in Init's error path.
    ''' </summary>
    Public grpindex As Int16 = 0                               ' index into group array, starting at 1 for 1st group

    ''' <summary>
    ''' Datapoint objects whose Description text feeds tooltips and help messages. Each stays
    ''' Nothing until Init succeeds, so every reader checks for Nothing first.
    ''' </summary>
    Private dpAssigned As IDatapoint = Nothing
    Private dpAlmEnable As IDatapoint = Nothing
    Private dpPvlanId As IDatapoint = Nothing
    Private dpIngressMonPort As IDatapoint = Nothing
    Private dpEgressMonPort As IDatapoint = Nothing
    Private dpMonitorMode As IDatapoint = Nothing
    Private dpPortType As IDatapoint = Nothing


    ''' <summary>
    ''' Zero-based positions of each datapoint in the group data. Configure, GetIndicesArray and
    ''' RefreshFromArray use them as they are, whereas DatapointAndArrayIndices publishes them plus
    ''' one and SetValue subtracts one before matching.
    ''' </summary>
    Private PortAssignedIndex As Int16
    Private AlmEnabledIndex As Int16
    Private VLanIdIndex As Int16
    Private IngressMonPortIndex As Int16
    Private EgressMonPortIndex As Int16
    Private MonitorModeIndex As Int16
    Private PortTypeIndex As Int16

    ' storage for data values
    Private AssignedNow(8) As Boolean
    ''' <summary>
    ''' Each setting is kept twice: *Val holds the value last read from the unit, and *Now holds the
    ''' value shown and edited. A port counts as changed exactly when its Now and Val differ, and
    ''' every count, configure and undo path depends on that rule. Each array has nine slots, but
    ''' only ports 0 to 7 are ever read or written.
    ''' </summary>
    Private AssignedVal(8) As Boolean
    Private AlmEnableNow(8) As Boolean
    Private AlmEnableVal(8) As Boolean
    Private VlanIdNow(8) As String
    Private VlanIdVal(8) As String
    ''' <summary>
    ''' The monitor port is one value for the whole unit rather than one per port. It holds the
    ''' 1-based port number as text, such as "3", or "-" when no port is the monitor.
    ''' </summary>
    Private IngressMonPortNow As String
    Private IngressMonPortVal As String
    Private EgressMonPortNow As String
    Private EgressMonPortVal As String
    Private MonitorModeNow(8) As String
    Private MonitorModeVal(8) As String
    Private PortTypeNow(8) As String
    Private PortTypeVal(8) As String


    ' undo
    Private UndoIndicesCollection As New Microsoft.VisualBasic.Collection
    ''' <summary>
    ''' Parallel stacks of undo sets, each entry being one Configure call's value array and its
    ''' matching index array. A VB Collection is 1-based, so the newest entry sits at position
    ''' Count, and both stacks are always pushed and popped together.
    ''' </summary>
    Private UndoValuesCollection As New Microsoft.VisualBasic.Collection

    ''' <summary>
    ''' Per-port flags exposed only through the default PortMode property. Nothing else in this
    ''' control reads them.
    ''' </summary>
    Private PortSfpMode(9) As Boolean

    ''' <summary>
    ''' Set once any pending Now value is recorded. Only Init, Cancel, Undo and ConfigureDone (on
    ''' success or abort) clear it, and while it is set RefreshFromArray ignores incoming data so
    ''' that user edits are not overwritten.
    ''' </summary>
    Private m_IsEdited As Boolean
    ''' <summary>
    ''' Host-controlled per-port enable. Redraw greys out a port's checkboxes when its flag is
    ''' False, and the monitor columns also require the port to be assigned.
    ''' </summary>
    Private m_PortEnable(9) As Boolean

    ''' <summary>
    ''' When True, the checkbox handlers undo any click straight away, which makes the grid
    ''' read-only.
    ''' </summary>
    Private IsNotActive As Boolean = False
    ''' <summary>
    ''' Together these choose the layout. With UnitOption below 2 and firmware below 64, the
    ''' port-type column is disabled and the columns to its right shift 80 pixels left.
    ''' </summary>
    Private m_FirmwareVersion As Int32 = 0
    Private m_UnitOption As Int32 = 0

    ''' <summary>
    ''' OnValueChange is raised after each recorded edit. OnHelpDescriptionChange carries the hover
    ''' text, where an empty string clears it, and PassError reports exceptions caught in every
    ''' handler.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ''' <summary>
    ''' Builds the 48 grid controls in code after the designer controls exist. Each control's
    ''' TabIndex is its grid position, and Redraw, MoveFields and all the handlers depend on that
    ''' numbering.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Only indices 0 to 47 match a Case below, so 48 controls are created, six columns of
        ' eight ports, and 48 to 62 add nothing. TabIndex = ctlIndex also makes keyboard tabbing
        ' run down each column in turn.
        For ctlIndex As Int32 = 0 To 62

            Select Case ctlIndex

                Case 0 To 7
                    Dim chkAssigned As New CheckboxClr
                    Me.Controls.Add(chkAssigned)
                    chkAssigned.Name = "Assigned" & CStr(ctlIndex + 1)
                    chkAssigned.Height = 14
                    chkAssigned.Width = 15
                    ' Rows are spaced 21 pixels apart, the 14-pixel height plus 7. For example,
                    ' index 3 (port 4) sits at 48 + 3*21 = 111.
                    chkAssigned.Top = 48 + (ctlIndex Mod 8) * (chkAssigned.Height + 7)
                    chkAssigned.Left = 40
                    chkAssigned.TabIndex = ctlIndex
                    chkAssigned.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    chkAssigned.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
                    chkAssigned.Text = ""
                    chkAssigned.UseVisualStyleBackColor = False
                    chkAssigned.BackColor = System.Drawing.SystemColors.Control
                    AddHandler chkAssigned.MouseEnter, AddressOf ChkEnter
                    AddHandler chkAssigned.MouseLeave, AddressOf CellLeave
                    AddHandler chkAssigned.CheckedChanged, AddressOf Assigned_CheckedChanged

                Case 8 To 15
                    Dim chkAlmEnable As New CheckboxClr
                    Me.Controls.Add(chkAlmEnable)
                    chkAlmEnable.Name = "AlmEnable" & CStr(ctlIndex - 7)
                    chkAlmEnable.Height = 14
                    chkAlmEnable.Width = 15
                    chkAlmEnable.Top = 48 + (ctlIndex Mod 8) * (chkAlmEnable.Height + 7)
                    chkAlmEnable.Left = 80
                    chkAlmEnable.TabIndex = ctlIndex
                    chkAlmEnable.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    chkAlmEnable.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
                    chkAlmEnable.Text = ""
                    chkAlmEnable.UseVisualStyleBackColor = False
                    chkAlmEnable.BackColor = System.Drawing.SystemColors.Control
                    AddHandler chkAlmEnable.MouseEnter, AddressOf ChkEnter
                    AddHandler chkAlmEnable.MouseLeave, AddressOf CellLeave
                    AddHandler chkAlmEnable.CheckedChanged, AddressOf AlmEnable_CheckedChanged

                Case 16 To 23
                    Dim cboPortType As New ComboBox
                    Me.Controls.Add(cboPortType)
                    cboPortType.Name = "PortType" & CStr(ctlIndex - 15)
                    cboPortType.Height = 21
                    cboPortType.Width = 80
                    ' Combo rows use the same 21-pixel pitch but start at 45, three pixels above
                    ' the checkboxes. For example, index 19 is port 4 (19 Mod 8 = 3), at 45 + 63 =
                    ' 108.
                    cboPortType.Top = 45 + (ctlIndex Mod 8) * cboPortType.Height
                    cboPortType.Left = 184
                    cboPortType.TabIndex = ctlIndex
                    cboPortType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    ' Later code tests these strings with Contains("P-Trunk"), so renaming
                    ' "P-Trunk" changes when the VLAN overlay appears and when the VLAN id is
                    ' reset.
                    cboPortType.Items.Add("P-Access")
                    cboPortType.Items.Add("Q-Access")
                    cboPortType.Items.Add("P-Trunk")
                    cboPortType.Items.Add("Q-Trunk")
                    cboPortType.MaxDropDownItems = 6
                    ' DropDownList allows only list entries, so Text always matches one of the
                    ' four port types.
                    cboPortType.DropDownStyle = ComboBoxStyle.DropDownList
                    AddHandler cboPortType.MouseEnter, AddressOf CboEnter
                    AddHandler cboPortType.MouseLeave, AddressOf CellLeave
                    AddHandler cboPortType.SelectedIndexChanged, AddressOf PortType_SelectedIndexChanged

                Case 24 To 31
                    Dim cboVLanId As New ComboBox
                    Me.Controls.Add(cboVLanId)
                    cboVLanId.Name = "VLanId" & CStr(ctlIndex - 23)
                    cboVLanId.Height = 21
                    cboVLanId.Width = 60
                    cboVLanId.Top = 45 + (ctlIndex Mod 8) * cboVLanId.Height
                    cboVLanId.Left = 264
                    cboVLanId.TabIndex = ctlIndex
                    cboVLanId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    cboVLanId.MaxDropDownItems = 16
                    cboVLanId.DropDownStyle = ComboBoxStyle.DropDownList
                    ' Offers VLAN ids "1" to "60" as text, and VlanIdNow stores the chosen text
                    ' unchanged.
                    For itemIndex As Int32 = 0 To 59
                        cboVLanId.Items.Add(CStr(itemIndex + 1))
                    Next
                    AddHandler cboVLanId.MouseEnter, AddressOf CboEnter
                    AddHandler cboVLanId.MouseLeave, AddressOf CellLeave
                    AddHandler cboVLanId.SelectedIndexChanged, AddressOf PVLanID_SelectedIndexChanged
                    ' Closing the list moves focus to the next control, as PVLanID_DropDownClosed
                    ' shows.
                    AddHandler cboVLanId.DropDownClosed, AddressOf PVLanID_DropDownClosed

                Case 32 To 39
                    Dim chkMonitorPort As New CheckboxClr
                    Me.Controls.Add(chkMonitorPort)
                    chkMonitorPort.Name = "MonitorPort" & CStr(ctlIndex - 31)
                    chkMonitorPort.Height = 14
                    chkMonitorPort.Width = 15
                    chkMonitorPort.Top = 48 + (ctlIndex Mod 8) * (chkMonitorPort.Height + 7)
                    chkMonitorPort.Left = 526
                    chkMonitorPort.TabIndex = ctlIndex
                    chkMonitorPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    chkMonitorPort.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
                    chkMonitorPort.Text = ""
                    chkMonitorPort.UseVisualStyleBackColor = False
                    chkMonitorPort.BackColor = System.Drawing.SystemColors.Control
                    AddHandler chkMonitorPort.MouseEnter, AddressOf ChkEnter
                    AddHandler chkMonitorPort.MouseLeave, AddressOf CellLeave
                    AddHandler chkMonitorPort.CheckedChanged, AddressOf MonitorPort_CheckedChanged

                Case 40 To 47
                    Dim cboMonitorMode As New ComboBox
                    Me.Controls.Add(cboMonitorMode)
                    cboMonitorMode.Name = nameMonitorMode & CStr(ctlIndex - 39)
                    cboMonitorMode.Height = 21
                    cboMonitorMode.Width = 64
                    cboMonitorMode.Top = 45 + (ctlIndex Mod 8) * cboMonitorMode.Height
                    cboMonitorMode.Left = 570
                    cboMonitorMode.TabIndex = ctlIndex
                    cboMonitorMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    ' No items are added here and DropDownStyle keeps its default.
                    ' MonitorMode_DropDown rebuilds the list every time it opens, and
                    ' MonitorMode_Keypress blocks typed text.
                    cboMonitorMode.MaxDropDownItems = 4
                    AddHandler cboMonitorMode.MouseEnter, AddressOf CboEnter
                    AddHandler cboMonitorMode.MouseLeave, AddressOf CellLeave
                    AddHandler cboMonitorMode.SelectedIndexChanged, AddressOf MonitorMode_SelectedIndexChanged
                    AddHandler cboMonitorMode.DropDown, AddressOf MonitorMode_DropDown
                    AddHandler cboMonitorMode.KeyPress, AddressOf MonitorMode_Keypress

            End Select

        Next

        ' The Vid1 to Vid8 designer controls sit over the VLAN lists. Swallowing their key presses
        ' keeps them display-only.
        AddHandler Vid1.KeyPress, AddressOf GroupVid_Keypress
        AddHandler Vid2.KeyPress, AddressOf GroupVid_Keypress
        AddHandler Vid3.KeyPress, AddressOf GroupVid_Keypress
        AddHandler Vid4.KeyPress, AddressOf GroupVid_Keypress
        AddHandler Vid5.KeyPress, AddressOf GroupVid_Keypress
        AddHandler Vid6.KeyPress, AddressOf GroupVid_Keypress
        AddHandler Vid7.KeyPress, AddressOf GroupVid_Keypress
        AddHandler Vid8.KeyPress, AddressOf GroupVid_Keypress

    End Sub

    <Description("The subscription group index for this datapoint"), Category("_VistaNET"), DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Int32
        Get
            Return grpindex
        End Get
        Set(ByVal value As Int32)
            ' CShort narrows the value to Int16 and throws on values outside -32768 to 32767.
            grpindex = CShort(value)
        End Set
    End Property

    ''' <summary>
    ''' Default property, so control(i) reads or writes PortSfpMode(i). Valid indices run from 0 to
    ''' 9, and any other index throws.
    ''' </summary>
    <Description("Ethernet Port Mode (SFP or CU)"), Category("_VistaNET")> _
    Default Public Property PortMode(ByVal Index As Int32) As Boolean
        Get
            Return PortSfpMode(Index)
        End Get
        Set(ByVal Value As Boolean)
            PortSfpMode(Index) = Value
        End Set
    End Property


    ''' <summary>
    ''' Stores the host's enable flag for port Index and raises OnPortEnableChange. It does not call
    ''' Redraw, so the change is painted on the next Redraw.
    ''' </summary>
    Public Property PortEnable(ByVal Index As Int32) As Boolean
        Get
            Return m_PortEnable(Index)
        End Get
        Set(ByVal Value As Boolean)
            m_PortEnable(Index) = Value
            RaiseEvent OnPortEnableChange(Index, Value)
        End Set
    End Property

    ''' <summary>
    ''' A port counts as enabled only if the host enabled it and it is assigned in the pending
    ''' values. For example, m_PortEnable(2)=True with AssignedNow(2)=False gives False.
    ''' </summary>
    Public ReadOnly Property PortEnabled(ByVal Index As Int32) As Boolean
        Get
            Return m_PortEnable(Index) And AssignedNow(Index)
        End Get
    End Property

    Public Event OnPortEnableChange(ByVal port As Int32, ByVal State As Boolean)


    <Category("_VistaNET"), Description("Unit Firmware version. Used to selectively disable gui elements.")> Public Property FirmwareVersion() As Int32
        Get
            Return m_FirmwareVersion
        End Get
        Set(ByVal Value As Int32)
            m_FirmwareVersion = Value
            ' Every assignment re-lays out the columns, even when the value has not changed,
            ' unlike UnitOption.
            ConfigSummary()
        End Set
    End Property


    Public Property UnitOption() As Int32
        Get
            Return m_UnitOption
        End Get
        Set(ByVal Value As Int32)
            ' Re-layout happens only on a real change, so assigning the same option again costs
            ' nothing.
            If m_UnitOption <> Value Then
                m_UnitOption = Value
                ConfigSummary()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Chooses between two column layouts and moves the header labels, the Vid overlays and the
    ''' generated controls together, so the headings stay over their columns.
    ''' </summary>
    Private Sub ConfigSummary()

        ' Compact layout, used when the port-type column does not apply. For example, UnitOption 0
        ' with firmware 40 puts VLAN at 184, the monitor-port checkboxes at 425 + 21 = 446 and the
        ' monitor-mode lists at 490. Otherwise VLAN is at 264, the checkboxes at 526 and the modes
        ' at 570, which match the constructor's positions.
        If m_UnitOption < 2 And m_FirmwareVersion < 64 Then
            lblVLanId.Left = 184
            lblVlanId1.Left = 184
            lblLanTypeSelected.Left = 244
            lblMonitorPort.Left = 425
            lblMonitorPort1.Left = 425
            lblInclude.Left = 490
            lblInclude1.Left = 490
            Vid1.Left = 184
            Vid2.Left = 184
            Vid3.Left = 184
            Vid4.Left = 184
            Vid5.Left = 184
            Vid6.Left = 184
            Vid7.Left = 184
            Vid8.Left = 184
            ' The extra 21 pixels centre each monitor-port checkbox under its header label.
            MoveFields(lblVLanId.Left, lblMonitorPort.Left + 21, lblInclude.Left)
        Else
            lblVLanId.Left = 264
            lblVlanId1.Left = 264
            lblLanTypeSelected.Left = 324
            lblMonitorPort.Left = 505
            lblMonitorPort1.Left = 505
            lblInclude.Left = 570
            lblInclude1.Left = 570
            Vid1.Left = 264
            Vid2.Left = 264
            Vid3.Left = 264
            Vid4.Left = 264
            Vid5.Left = 264
            Vid6.Left = 264
            Vid7.Left = 264
            Vid8.Left = 264
            MoveFields(lblVLanId.Left, lblMonitorPort.Left + 21, lblInclude.Left)
        End If

    End Sub

    ''' <summary>
    ''' Moves three generated columns to new x positions, picking controls by TabIndex \ 8 so that
    ''' the designer controls with tab indices of 48 or more are left alone.
    ''' </summary>
    Private Sub MoveFields(ByVal pvidLoc As Int32, ByVal MonitorPortLoc As Int32, ByVal MonitorModeLoc As Int32)
        Dim c As Control
        Dim Vtab As Int32
        Dim Vrow As Int32

        For Each c In Me.Controls

            Vtab = c.TabIndex
            Vrow = Vtab \ 8

            If Vtab < 48 Then

                Select Case Vrow

                    ' In the compact layout the VLAN lists occupy the same x position as the
                    ' port-type lists, so BringToFront keeps them on top.
                    Case ColumnIndex.VLanId

                        c.Left = pvidLoc
                        c.BringToFront()

                    Case ColumnIndex.IngressMonPort

                        c.Left = MonitorPortLoc

                    Case ColumnIndex.EgressMonPort

                        c.Left = MonitorModeLoc


                End Select
            End If

        Next

    End Sub

    ''' <summary>
    ''' Setting this repaints at once, and while it is True the checkbox handlers revert clicks.
    ''' </summary>
    <Category("_VistaNET"), Description("Disable the text painting for this control.  Used to disable the control text output.")> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return Me.IsNotActive
        End Get
        Set(ByVal value As Boolean)
            Me.IsNotActive = value
            Redraw()
        End Set
    End Property

    ''' <summary>
    ''' Returns pending values only for entries whose Now differs from Val, in the fixed order
    ''' assigned, alarm, VLAN, monitor mode, ingress, egress, port type. GetIndicesArray emits its
    ''' rows in the same order, so row n of both results describes one change. The result is Nothing
    ''' when nothing is edited.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)

        If m_IsEdited Then

            Dim Row As Int32
            Dim i As Int32
            ' 42 is the largest possible number of changes: five per-port settings times 8 ports,
            ' plus the two monitor-port values.
            Dim TempValues As Object = System.Array.CreateInstance(Type.GetType("System.Object"), 42)

            Row = 0

            For i = 0 To 7
                If AssignedNow(i) <> AssignedVal(i) Then
                    ' The checkbox values go out here as Booleans, whereas Configure sends them as
                    ' the strings "Enabled" or "-".
                    TempValues.SetValue(AssignedNow(i), Row)
                    Row = Row + 1
                End If
            Next

            For i = 0 To 7
                If AlmEnableNow(i) <> AlmEnableVal(i) Then
                    TempValues.SetValue(AlmEnableNow(i), Row)
                    Row = Row + 1
                End If
            Next

            For i = 0 To 7
                If VlanIdNow(i) <> VlanIdVal(i) Then
                    TempValues.SetValue(VlanIdNow(i), Row)
                    Row = Row + 1
                End If
            Next

            For i = 0 To 7
                If MonitorModeNow(i) <> MonitorModeVal(i) Then
                    TempValues.SetValue(MonitorModeNow(i), Row)
                    Row = Row + 1
                End If
            Next

            If IngressMonPortNow <> IngressMonPortVal Then
                TempValues.SetValue(IngressMonPortNow, Row)
                Row = Row + 1
            End If

            If EgressMonPortNow <> EgressMonPortVal Then
                TempValues.SetValue(EgressMonPortNow, Row)
                Row = Row + 1
            End If

            For i = 0 To 7
                If PortTypeNow(i) <> PortTypeVal(i) Then
                    TempValues.SetValue(PortTypeNow(i), Row)
                    Row = Row + 1
                End If
            Next

            ' The exact-size copy means Values.Length equals the number of changes. It is an empty
            ' array when the flag is set but every Now equals its Val.
            Values = System.Array.CreateInstance(Type.GetType("System.Object"), Row)
            For i = 0 To Row - 1
                Values.SetValue(TempValues.getValue(i), i)
            Next

        Else
            Values = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Builds a rows-by-2 array of (zero-based datapoint index, port) pairs, matching GetValueArray
    ''' row for row. The monitor-port values always use array index 0. For example, a changed alarm
    ''' on port 2 plus a changed monitor port gives (AlmEnabledIndex, 1) and (IngressMonPortIndex,
    ''' 0).
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)

        If m_IsEdited Then

            Dim Row As Int32
            Dim i As Int32
            ' The scratch array only needs room for the 42 rows that can actually be produced. The
            ' final copy trims it to Row rows.
            Dim TempIndices As Object = System.Array.CreateInstance(Type.GetType("System.Object"), 126, 2)

            Row = 0

            For i = 0 To 7
                If AssignedNow(i) <> AssignedVal(i) Then
                    TempIndices.SetValue(PortAssignedIndex, Row, 0)
                    TempIndices.SetValue(i, Row, 1)
                    Row = Row + 1
                End If
            Next

            For i = 0 To 7
                If AlmEnableNow(i) <> AlmEnableVal(i) Then
                    TempIndices.SetValue(AlmEnabledIndex, Row, 0)
                    TempIndices.SetValue(i, Row, 1)
                    Row = Row + 1
                End If
            Next

            For i = 0 To 7
                If VlanIdNow(i) <> VlanIdVal(i) Then
                    TempIndices.SetValue(VLanIdIndex, Row, 0)
                    TempIndices.SetValue(i, Row, 1)
                    Row = Row + 1
                End If
            Next

            For i = 0 To 7
                If MonitorModeNow(i) <> MonitorModeVal(i) Then
                    TempIndices.SetValue(MonitorModeIndex, Row, 0)
                    TempIndices.SetValue(i, Row, 1)
                    Row = Row + 1
                End If
            Next

            If IngressMonPortNow <> IngressMonPortVal Then
                TempIndices.SetValue(IngressMonPortIndex, Row, 0)
                TempIndices.SetValue(0, Row, 1)
                Row = Row + 1
            End If

            If EgressMonPortNow <> EgressMonPortVal Then
                TempIndices.SetValue(EgressMonPortIndex, Row, 0)
                TempIndices.SetValue(0, Row, 1)
                Row = Row + 1
            End If

            For i = 0 To 7
                If PortTypeNow(i) <> PortTypeVal(i) Then
                    TempIndices.SetValue(PortTypeIndex, Row, 0)
                    TempIndices.SetValue(i, Row, 1)
                    Row = Row + 1
                End If
            Next

            ArrayIndices = System.Array.CreateInstance(Type.GetType("System.Object"), Row, 2)
            For i = 0 To Row - 1
                ArrayIndices.SetValue(TempIndices.getValue(i, 0), i, 0)
                ArrayIndices.SetValue(TempIndices.getValue(i, 1), i, 1)
            Next

        Else
            ArrayIndices = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Tells the host to treat this control as a multi-property grid.
    ''' </summary>
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexMultiPropertyGrid
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Int32 Implements DatapointCustomControl.GroupIndex
        Get
            Return Me.grpindex
        End Get
    End Property

    ''' <summary>
    ''' True from the first recorded edit until the edit is configured, aborted, undone or
    ''' cancelled.
    ''' </summary>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' BothSides is ignored, and the count equals the row count Configure will build.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Int16 Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    ''' <summary>
    ''' Reports the size of the newest undo set, or 0 when the stack is empty. Configure pushes one
    ''' set per call, and Undo pops one.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Int16 Implements DatapointCustomControl.UndoCount
        Get

            If Me.UndoValuesCollection.Count = 0 Then Return 0

            Return UndoValuesCollection(UndoValuesCollection.Count).Length

        End Get
    End Property


    ''' <summary>
    ''' Each row is (datapoint index + 1, array index), and the host uses these rows to subscribe.
    ''' The +1 matches SetValue, which subtracts 1 before matching.
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' Returns an array of all indexes this control represents.  Used for subscriptions.

            Dim RowCount As Int32 = 56

            Try

                ' Rows are laid out as 0-7 assigned, 8-15 alarm, 16-23 VLAN, 24 ingress, 25
                ' egress, 26-33 monitor mode and 34-41 port type. Rows 42 to 55 of the 56
                ' allocated keep their default zeros.
                Dim ary As System.Array = System.Array.CreateInstance(Type.GetType("System.Int16"), RowCount, 2)
                Dim i As Int32
                Dim Row As Int32 = 0
                Dim Column As Int32 = 0

                '                PortAssigned
                '- Array(0,0) = Datapoint index of PortAssigned(8) (current PortAssigned)
                '- Array(0,1) = ArrayIndex (0-7)    (current PortAssigned Index)
                For Column = 0 To 7
                    ary(Row, 0) = PortAssignedIndex + 1
                    ary(Row, 1) = Column
                    Row = Row + 1
                Next

                '                AlarmEnabled
                '- Array(8,0) = Datapoint index of AlarmEnabled(8) (current AlarmEnabled)
                '- Array(8,1) = ArrayIndex (0-7)     (current AlarmEnabled Index)
                For Column = 0 To 7
                    ary(Row, 0) = AlmEnabledIndex + 1
                    ary(Row, 1) = Column
                    Row = Row + 1
                Next

                '                LanPort VlanId
                '- Array(16,0) = Datapoint index of PVLanId(8)
                '- Array(16,1) = ArrayIndex (0-7)   (LanPort VlanId Index)
                For Column = 0 To 7
                    ary(Row, 0) = VLanIdIndex + 1
                    ary(Row, 1) = Column
                    Row = Row + 1
                Next

                '                IngressMonPort
                '- Array(24,0) = Datapoint index of IngressMonPort (0) (current IngressMonPort)
                '- Array(24,1) = ArrayIndex
                ary(Row, 0) = IngressMonPortIndex + 1
                ary(Row, 1) = 0
                Row = Row + 1

                '                EgressMonPort
                '- Array(25,0) = Datapoint index of EgressMonPort (0) (current EgressMonPort)
                '- Array(25,1) = ArrayIndex
                ary(Row, 0) = EgressMonPortIndex + 1
                ary(Row, 1) = 0
                Row = Row + 1


                '                MonitorMode
                '- Array(26,0)  = Datapoint index of MonitorModeIndex(8) (current MonitorMode)
                '- Array(26,1)  = ArrayIndex (0-7)    (current MonitorMode Index)
                For Column = 0 To 7
                    ary(Row, 0) = MonitorModeIndex + 1
                    ary(Row, 1) = Column
                    Row = Row + 1
                Next

                '                PortType
                '- Array(34,0) = Datapoint index of PortTypeIndex(8) (current PortType)
                '- Array(34,1) = ArrayIndex (0-7)    (current PortType Index)
                For Column = 0 To 7
                    ary(Row, 0) = PortTypeIndex + 1
                    ary(Row, 1) = Column
                    Row = Row + 1
                Next


                Return ary

            Catch ex As Exception

                ' On any failure, such as an index plus one overflowing Int16, the error is
                ' reported and Nothing is returned, so the host gets no subscription list.
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")

                Return Nothing

            End Try

        End Get
    End Property


    ''' <summary>
    ''' Always 0 whatever Val is.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    ''' <summary>
    ''' Declares the datapoints writable, so the host may call Configure.
    ''' </summary>
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadWrite
        End Get
    End Property


    ''' <summary>
    ''' Resolves the datapoint positions and objects from the group selected by grpindex, resets the
    ''' edit flag and loads Data if it is given. Every index field must be set here before
    ''' RefreshFromArray, SetValue or Configure can address the right datapoints.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init

        Dim grp As IGroup
        Try
            ' Obj must be an IUnit. Any other type throws here and ends in the Catch.
            Dim unit As IUnit = Obj
            grp = unit.Groups().Item(grpindex - 1)

            ' The positions are stored in Int16 fields, so all later arrays are addressed by them.
            PortAssignedIndex = grp.DatapointIndexByName(nameAssigned)
            AlmEnabledIndex = grp.DatapointIndexByName(nameAlmEnable)
            VLanIdIndex = grp.DatapointIndexByName(namePvlan)
            IngressMonPortIndex = grp.DatapointIndexByName(nameIngressMonPort)
            EgressMonPortIndex = grp.DatapointIndexByName(nameEgressMonPort)
            MonitorModeIndex = grp.DatapointIndexByName(nameMonitorMode)
            PortTypeIndex = grp.DatapointIndexByName(namePortType)

            dpAssigned = grp.Datapoints.Item(PortAssignedIndex)
            dpAlmEnable = grp.Datapoints.Item(AlmEnabledIndex)
            dpPvlanId = grp.Datapoints.Item(VLanIdIndex)
            dpIngressMonPort = grp.Datapoints.Item(IngressMonPortIndex)
            dpEgressMonPort = grp.Datapoints.Item(EgressMonPortIndex)
            dpMonitorMode = grp.Datapoints.Item(MonitorModeIndex)
            dpPortType = grp.Datapoints.Item(PortTypeIndex)

            ' Clearing the flag before RefreshFromArray matters because RefreshFromArray ignores
            ' data while an edit is pending.
            m_IsEdited = False


            ' RefreshFromArray also requires Enabled, so this line must come before the refresh
            ' call.
            Me.Enabled = True
            If Not (Data Is Nothing) Then
                RefreshFromArray(Data)
            End If


        Catch ex As Exception

            ' A disabled control also blocks every later RefreshFromArray, so after a failed Init
            ' the grid stays unpopulated until Init succeeds.
            Me.Enabled = False

            RaiseEvent PassError(ex, Me.Name & ".Init")

        End Try

    End Sub


    ''' <summary>
    ''' Discards pending edits by copying every Val back into its Now and repainting. The undo stack
    ''' is left as it is, and nothing is sent.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel

        If m_IsEdited Then

            m_IsEdited = False

            For Value As Int32 = 0 To 7
                AssignedNow(Value) = AssignedVal(Value)
                AlmEnableNow(Value) = AlmEnableVal(Value)
                VlanIdNow(Value) = VlanIdVal(Value)
                MonitorModeNow(Value) = MonitorModeVal(Value)
                PortTypeNow(Value) = PortTypeVal(Value)
            Next
            IngressMonPortNow = IngressMonPortVal
            EgressMonPortNow = EgressMonPortVal

            Redraw()

        End If

    End Sub

    ''' <summary>
    ''' Fills ConfigValues and ConfigIndices with one row per changed entry, using raw datapoint
    ''' indices. It also builds the matching undo rows with the old values and pushes them onto the
    ''' undo stacks. It does not clear the edit flag, because ConfigureDone does that once the host
    ''' reports the outcome.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure


        ' Both outputs start as Nothing, so a call with no edits, or one that fails, hands back
        ' Nothing instead of stale arrays.
        ConfigValues = Nothing
        ConfigIndices = Nothing

        Try

            If Not m_IsEdited Then Return

            ' The arrays are sized from the same Now/Val comparisons the loops below use, so
            ' CfgRow ends exactly at ConfigureCount.
            Dim ConfigureCount As Int16 = GetConfigureCount()
            Dim UndoCount As Int16 = GetUndoCount()

            ConfigIndices = System.Array.CreateInstance(Type.GetType("System.Int16"), ConfigureCount, 2)
            ConfigValues = System.Array.CreateInstance(Type.GetType("System.Object"), ConfigureCount)

            ' The undo count always equals the configure count, since both count the same
            ' differing entries.
            Dim UndoIndices As System.Array = System.Array.CreateInstance(Type.GetType("System.Int16"), UndoCount, 2)
            Dim UndoValues As System.Array = System.Array.CreateInstance(Type.GetType("System.Object"), UndoCount)
            Dim CfgRow As Int32 = 0
            Dim i As Int32

            For Value As Int32 = 0 To 7

                ' De-assignments come first and new assignments (the loop after PortType) come
                ' last. That way ports are switched off before other settings change and switched
                ' on only after them. This branch only sees AssignedNow False, so it always writes
                ' "-".
                If Not AssignedNow(Value) Then
                    If AssignedNow(Value) <> AssignedVal(Value) Then
                        ConfigIndices(CfgRow, 0) = PortAssignedIndex
                        ConfigIndices(CfgRow, 1) = Value
                        If AssignedNow(Value) Then
                            ConfigValues(CfgRow) = "Enabled"
                        Else
                            ConfigValues(CfgRow) = "-"
                        End If
                        CfgRow = CfgRow + 1

                    End If
                End If

            Next

            ' Checkbox settings go to the device as the text "Enabled" or "-".
            For Value As Int32 = 0 To 7

                If AlmEnableNow(Value) <> AlmEnableVal(Value) Then
                    ConfigIndices(CfgRow, 0) = AlmEnabledIndex
                    ConfigIndices(CfgRow, 1) = Value
                    If AlmEnableNow(Value) Then
                        ConfigValues(CfgRow) = "Enabled"
                    Else
                        ConfigValues(CfgRow) = "-"
                    End If
                    CfgRow = CfgRow + 1

                End If

            Next


            For Value As Int32 = 0 To 7

                If VlanIdNow(Value) <> VlanIdVal(Value) Then
                    ConfigIndices(CfgRow, 0) = VLanIdIndex
                    ConfigIndices(CfgRow, 1) = Value
                    ConfigValues(CfgRow) = VlanIdNow(Value)
                    CfgRow = CfgRow + 1
                End If

            Next

            ' The monitor port sends its 1-based port text or "-", with array index 0.
            If IngressMonPortNow <> IngressMonPortVal Then
                ConfigIndices(CfgRow, 0) = IngressMonPortIndex
                ConfigIndices(CfgRow, 1) = 0
                ConfigValues(CfgRow) = IngressMonPortNow
                CfgRow = CfgRow + 1
            End If

            If EgressMonPortNow <> EgressMonPortVal Then
                ConfigIndices(CfgRow, 0) = EgressMonPortIndex
                ConfigIndices(CfgRow, 1) = 0
                ConfigValues(CfgRow) = EgressMonPortNow
                CfgRow = CfgRow + 1
            End If

            For Value As Int32 = 0 To 7

                If MonitorModeNow(Value) <> MonitorModeVal(Value) Then
                    ConfigIndices(CfgRow, 0) = MonitorModeIndex
                    ConfigIndices(CfgRow, 1) = Value
                    ConfigValues(CfgRow) = MonitorModeNow(Value)
                    CfgRow = CfgRow + 1
                End If

            Next

            For Value As Int32 = 0 To 7

                If PortTypeNow(Value) <> PortTypeVal(Value) Then
                    ConfigIndices(CfgRow, 0) = PortTypeIndex
                    ConfigIndices(CfgRow, 1) = Value
                    ConfigValues(CfgRow) = PortTypeNow(Value)
                    CfgRow = CfgRow + 1
                End If

            Next
            ' This loop only sees AssignedNow True, so it always writes "Enabled", and it comes
            ' last in the configure rows.
            For Value As Int32 = 0 To 7

                If AssignedNow(Value) Then
                    If AssignedNow(Value) <> AssignedVal(Value) Then
                        ConfigIndices(CfgRow, 0) = PortAssignedIndex
                        ConfigIndices(CfgRow, 1) = Value
                        If AssignedNow(Value) Then
                            ConfigValues(CfgRow) = "Enabled"
                        Else
                            ConfigValues(CfgRow) = "-"
                        End If
                        CfgRow = CfgRow + 1

                    End If
                End If

            Next

            ' The undo rows restart at 0 in their own arrays. They carry the Val values, which are
            ' the device values before this configure.
            CfgRow = 0

            ' Undo runs the other way round: ports that were assigned before are re-enabled first,
            ' and ports that were unassigned before are switched off again by the last loop. For
            ' example, with port 3 going from assigned to unassigned, the configure row
            ' (PortAssignedIndex,2)="-" comes first and the undo row "Enabled" also comes first.
            For Value As Int32 = 0 To 7
                If AssignedVal(Value) Then
                    If AssignedVal(Value) <> AssignedNow(Value) Then
                        UndoIndices(CfgRow, 0) = PortAssignedIndex
                        UndoIndices(CfgRow, 1) = Value
                        If AssignedVal(Value) Then
                            UndoValues(CfgRow) = "Enabled"
                        Else
                            UndoValues(CfgRow) = "-"
                        End If
                        CfgRow = CfgRow + 1

                    End If
                End If

            Next

            For Value As Int32 = 0 To 7

                If AlmEnableVal(Value) <> AlmEnableNow(Value) Then
                    UndoIndices(CfgRow, 0) = AlmEnabledIndex
                    UndoIndices(CfgRow, 1) = Value
                    If AlmEnableVal(Value) Then
                        UndoValues(CfgRow) = "Enabled"
                    Else
                        UndoValues(CfgRow) = "-"
                    End If
                    CfgRow = CfgRow + 1

                End If

            Next

            For Value As Int32 = 0 To 7

                If (VlanIdVal(Value) <> VlanIdNow(Value)) Then
                    UndoIndices(CfgRow, 0) = VLanIdIndex
                    UndoIndices(CfgRow, 1) = Value
                    UndoValues(CfgRow) = VlanIdVal(Value)
                    CfgRow = CfgRow + 1

                End If

            Next

            If Me.IngressMonPortVal <> Me.IngressMonPortNow Then
                UndoIndices(CfgRow, 0) = IngressMonPortIndex
                UndoIndices(CfgRow, 1) = 0
                UndoValues(CfgRow) = Me.IngressMonPortVal
                CfgRow = CfgRow + 1
            End If

            If Me.EgressMonPortVal <> Me.EgressMonPortNow Then
                UndoIndices(CfgRow, 0) = EgressMonPortIndex
                UndoIndices(CfgRow, 1) = 0
                UndoValues(CfgRow) = Me.EgressMonPortVal
                CfgRow = CfgRow + 1
            End If

            For Value As Int32 = 0 To 7

                If (MonitorModeVal(Value) <> MonitorModeNow(Value)) Then
                    UndoIndices(CfgRow, 0) = MonitorModeIndex
                    UndoIndices(CfgRow, 1) = Value
                    UndoValues(CfgRow) = MonitorModeVal(Value)
                    CfgRow = CfgRow + 1

                End If

            Next

            For Value As Int32 = 0 To 7

                If (PortTypeVal(Value) <> PortTypeNow(Value)) Then
                    UndoIndices(CfgRow, 0) = PortTypeIndex
                    UndoIndices(CfgRow, 1) = Value
                    UndoValues(CfgRow) = PortTypeVal(Value)
                    CfgRow = CfgRow + 1

                End If

            Next

            For Value As Int32 = 0 To 7

                If Not AssignedVal(Value) Then
                    If AssignedVal(Value) <> AssignedNow(Value) Then
                        UndoIndices(CfgRow, 0) = PortAssignedIndex
                        UndoIndices(CfgRow, 1) = Value
                        If AssignedVal(Value) Then
                            UndoValues(CfgRow) = "Enabled"
                        Else
                            UndoValues(CfgRow) = "-"
                        End If
                        CfgRow = CfgRow + 1

                    End If
                End If

            Next

            ' Values and indices are pushed together so the two stacks stay paired for Undo and
            ' UndoCount.
            UndoValuesCollection.Add(UndoValues)
            UndoIndicesCollection.Add(UndoIndices)


        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".Configure")

        End Try

    End Sub


    ''' <summary>
    ''' Counts the entries whose Now differs from Val across all seven settings, with each
    ''' monitor-port value counting as one. For example, a change to port 1's VLAN and alarm plus a
    ''' new monitor port gives 1 + 1 + 1 + 1 = 4.
    ''' </summary>
    Private Function GetConfigureCount() As Int16

        Try

            ' returns the # of datapoints configured on this control
            ' if this is 0, then the configure flow is not called

            If Not m_IsEdited Then Return 0

            ' The function name acts as the running total, and the last line returns it.
            GetConfigureCount = 0

            Dim ActionCount As Int16 = 0
            Dim i As Int32

            ' Now we have the number of elements in array so process each
            For i = 0 To 7
                If AssignedNow(i) <> AssignedVal(i) Then
                    ActionCount = ActionCount + 1
                End If
            Next

            GetConfigureCount = GetConfigureCount + ActionCount
            ActionCount = 0
            For i = 0 To 7

                If AlmEnableNow(i) <> AlmEnableVal(i) Then
                    ActionCount = ActionCount + 1
                End If

            Next
            GetConfigureCount = GetConfigureCount + ActionCount

            ActionCount = 0
            For i = 0 To 7
                If VlanIdNow(i) <> VlanIdVal(i) Then
                    ActionCount = ActionCount + 1
                End If
            Next
            GetConfigureCount = GetConfigureCount + ActionCount

            ActionCount = 0
            If IngressMonPortNow <> IngressMonPortVal Then
                ActionCount = ActionCount + 1
            End If
            GetConfigureCount = GetConfigureCount + ActionCount

            ActionCount = 0
            If EgressMonPortNow <> EgressMonPortVal Then
                ActionCount = ActionCount + 1
            End If
            GetConfigureCount = GetConfigureCount + ActionCount


            ActionCount = 0
            For i = 0 To 7
                If MonitorModeNow(i) <> MonitorModeVal(i) Then
                    ActionCount = ActionCount + 1
                End If
            Next
            GetConfigureCount = GetConfigureCount + ActionCount

            ActionCount = 0
            For i = 0 To 7
                If PortTypeNow(i) <> PortTypeVal(i) Then
                    ActionCount = ActionCount + 1
                End If
            Next
            GetConfigureCount = GetConfigureCount + ActionCount

        Catch
            ' Any exception reports zero changes, so the host skips configuring.
            Return 0
        End Try

        Return GetConfigureCount

    End Function

    ''' <summary>
    ''' Counts the same differing entries as GetConfigureCount, with the comparisons written the
    ''' other way round, so the result is the same. It sizes the undo arrays in Configure.
    ''' </summary>
    Private Function GetUndoCount() As Int16

        ' returns the # of datapoints that differ from the last values read


        If Not m_IsEdited Then Return 0

        GetUndoCount = 0

        Dim ActionCount As Int16 = 0
        Dim i As Int32

        ' Now we have the number of elements in array so process each
        For i = 0 To 7
            If AssignedVal(i) <> AssignedNow(i) Then
                ActionCount = ActionCount + 1
            End If
        Next
        GetUndoCount = GetUndoCount + ActionCount

        ActionCount = 0
        For i = 0 To 7
            If AlmEnableVal(i) <> AlmEnableNow(i) Then
                ActionCount = ActionCount + 1
            End If
        Next
        GetUndoCount = GetUndoCount + ActionCount

        ActionCount = 0
        For i = 0 To 7
            If VlanIdVal(i) <> VlanIdNow(i) Then
                ActionCount = ActionCount + 1
            End If
        Next
        GetUndoCount = GetUndoCount + ActionCount

        ActionCount = 0
        If Me.IngressMonPortVal <> Me.IngressMonPortNow Then
            ActionCount = ActionCount + 1
        End If
        GetUndoCount = GetUndoCount + ActionCount

        ActionCount = 0
        If Me.EgressMonPortVal <> Me.EgressMonPortNow Then
            ActionCount = ActionCount + 1
        End If
        GetUndoCount = GetUndoCount + ActionCount


        ActionCount = 0
        For i = 0 To 7
            If MonitorModeVal(i) <> MonitorModeNow(i) Then
                ActionCount = ActionCount + 1
            End If
        Next
        GetUndoCount = GetUndoCount + ActionCount

        ActionCount = 0
        For i = 0 To 7
            If PortTypeVal(i) <> PortTypeNow(i) Then
                ActionCount = ActionCount + 1
            End If
        Next
        GetUndoCount = GetUndoCount + ActionCount


    End Function


    ''' <summary>
    ''' Aborted and success clear the edit flag, and timeout (Failed) drops the newest undo values set.
    ''' Waiting leaves everything unchanged.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone

        Try
            If Not m_IsEdited Then Exit Sub
            Select Case Result
                ' Clearing the flag on success lets the next RefreshFromArray load the device's
                ' new values into Val. A timeout leaves the flag set, so the Now values stay
                ' pending and can be sent again.
                Case ConfigureResult.aborted, ConfigureResult.success : m_IsEdited = False : Exit Sub
                Case ConfigureResult.timeout
                    ' Removing the newest entry drops the undo set pushed by the Configure call
                    ' that timed out.
                    If UndoValuesCollection.Count > 0 Then UndoValuesCollection.Remove(UndoValuesCollection.Count)
                    If UndoIndicesCollection.Count > 0 Then UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                Case ConfigureResult.waiting
            End Select

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")

        End Try

    End Sub

    ''' <summary>
    ''' Pops the newest undo pair and hands it to the host to send. It does not change the Now
    ''' arrays; clearing the edit flag lets the next refresh bring in the restored device values.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo

        Try

            Values = Nothing
            ArrayIndices = Nothing
            ' With an empty stack both outputs stay Nothing and the edit flag is kept.
            If UndoValuesCollection.Count > 0 Then
                Values = UndoValuesCollection(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = UndoIndicesCollection(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".Undo")

        End Try

    End Sub

    ''' <summary>
    ''' Loads one group snapshot into both the Val and the Now arrays, which marks every entry
    ''' unchanged, and then repaints. GroupData is indexed by datapoint position, and each element
    ''' is itself an array indexed by port.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray

        'Copies data from the GroupArray to the VB Array

        Dim Channel As Int32
        Dim Assigned As System.Array
        Dim AlmEnable As System.Array
        Dim Pvlan As System.Array
        Dim IngressMonPort As Object
        Dim EgressMonPort As Object
        Dim MonitorMode As System.Array
        Dim PortType As System.Array

        Try

            ' Refreshes are skipped while the control is disabled, while an edit is pending or
            ' when no data is supplied. In any of those cases the current Now values stay on
            ' screen.
            If Not (Me.Enabled And ((Not m_IsEdited) And (Not (GroupData Is Nothing)))) Then Exit Sub

            Assigned = GroupData.GetValue(PortAssignedIndex)
            AlmEnable = GroupData.GetValue(AlmEnabledIndex)
            Pvlan = GroupData.GetValue(VLanIdIndex)
            IngressMonPort = GroupData.GetValue(IngressMonPortIndex)
            EgressMonPort = GroupData.GetValue(EgressMonPortIndex)
            MonitorMode = GroupData.GetValue(MonitorModeIndex)
            PortType = GroupData.GetValue(PortTypeIndex)

            For Channel = 0 To 7
                ' A Nothing assigned entry leaves the previous AssignedVal as it was. Alarm and
                ' assigned are True only for the exact text "Enabled", so "-" and any other text
                ' give False.
                If Not Assigned(Channel) Is Nothing Then AssignedVal(Channel) = (Assigned(Channel) = "Enabled")
                AlmEnableVal(Channel) = (AlmEnable(Channel) = "Enabled")
                VlanIdVal(Channel) = Pvlan(Channel)
                MonitorModeVal(Channel) = MonitorMode(Channel)
                PortTypeVal(Channel) = PortType(Channel)
                ' Copying Val into Now right after reading keeps every Now equal to its Val, so
                ' nothing shows as changed after a refresh.
                AssignedNow(Channel) = AssignedVal(Channel)
                AlmEnableNow(Channel) = AlmEnableVal(Channel)
                VlanIdNow(Channel) = VlanIdVal(Channel)
                MonitorModeNow(Channel) = MonitorModeVal(Channel)
                PortTypeNow(Channel) = PortTypeVal(Channel)

            Next

            ' The monitor port datapoints are single values, read from element 0 of their arrays.
            IngressMonPortVal = IngressMonPort(0)
            EgressMonPortVal = EgressMonPort(0)
            IngressMonPortNow = IngressMonPortVal
            EgressMonPortNow = EgressMonPortVal

            ' Redraw resets control states with the change handlers detached, so loading data does
            ' not set the edit flag.
            Redraw()

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")

        End Try


    End Sub



    ''' <summary>
    ''' Applies one value from outside as a pending edit. DatapointIndex is 1-based, as published by
    ''' DatapointAndArrayIndices, and ArrayIndex is the port from 0 to 7. For example,
    ''' SetValue(VLanIdIndex + 1, 3, "12") sets VlanIdNow(3) to "12", repaints, flags the edit and
    ''' raises OnValueChange.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Int16, ByVal ArrayIndex As Int16, ByVal Value As Object)

        'sets a datapoint in this control

        Dim AssignedTemp As Boolean

        Try

            ' Cases are tested in order, so if two datapoint positions were equal the first
            ' matching Case would win. An index that matches no Case is ignored.
            Select Case (DatapointIndex - 1)


                Case PortAssignedIndex

                    ' Checkbox datapoints take the text "Enabled" for True; any other value means
                    ' False. Nothing changes when the value already matches.
                    AssignedTemp = (Value = "Enabled")
                    If (AssignedNow(ArrayIndex) <> AssignedTemp) Then
                        AssignedNow(ArrayIndex) = AssignedTemp
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If

                Case AlmEnabledIndex

                    AssignedTemp = (Value = "Enabled")
                    If (AlmEnableNow(ArrayIndex) <> AssignedTemp) Then
                        AlmEnableNow(ArrayIndex) = AssignedTemp
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If

                Case VLanIdIndex

                    If VlanIdNow(ArrayIndex) <> Value Then
                        VlanIdNow(ArrayIndex) = Value
                        Redraw()
                        Me.m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If

                Case IngressMonPortIndex

                    If IngressMonPortNow <> Value Then
                        IngressMonPortNow = Value
                        Redraw()
                        Me.m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If


                Case EgressMonPortIndex

                    If EgressMonPortNow <> Value Then
                        EgressMonPortNow = Value
                        Redraw()
                        Me.m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If


                Case MonitorModeIndex

                    If MonitorModeNow(ArrayIndex) <> Value Then
                        MonitorModeNow(ArrayIndex) = Value
                        Redraw()
                        Me.m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If


                Case PortTypeIndex

                    If PortTypeNow(ArrayIndex) <> Value Then
                        PortTypeNow(ArrayIndex) = Value
                        Redraw()
                        Me.m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If

            End Select

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".SetValue")

        End Try

    End Sub

    ''' <summary>
    ''' Clears every value to its empty state, with "-" meaning no monitor port. It neither repaints
    ''' nor touches the edit flag or the undo stack, so a Redraw or RefreshFromArray must follow
    ''' before the screen agrees.
    ''' </summary>
    Public Sub Reset()

        Try


            For i As Int32 = 0 To 7
                AssignedVal(i) = False
                AlmEnableVal(i) = False
                VlanIdVal(i) = ""
                ' Monitor mode is a String array, so the 0 is stored as the text "0".
                MonitorModeVal(i) = 0
                PortTypeVal(i) = ""
                AssignedNow(i) = False
                AlmEnableNow(i) = False
                VlanIdNow(i) = ""
                MonitorModeNow(i) = 0
                PortTypeNow(i) = ""
            Next
            IngressMonPortVal = "-"
            EgressMonPortVal = "-"
            IngressMonPortNow = "-"
            EgressMonPortNow = "-"


        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".Reset")

        End Try


    End Sub

    ''' <summary>
    ''' Does the same work as Reset, reporting errors under its own name.
    ''' </summary>
    Public Sub ResetData()

        Try

            ' resets all data in this control


            For i As Int32 = 0 To 7
                AssignedVal(i) = False
                AlmEnableVal(i) = False
                VlanIdVal(i) = ""
                MonitorModeVal(i) = 0
                PortTypeVal(i) = ""
                AssignedNow(i) = False
                AlmEnableNow(i) = False
                VlanIdNow(i) = ""
                MonitorModeNow(i) = 0
                PortTypeNow(i) = ""
            Next
            IngressMonPortVal = "-"
            EgressMonPortVal = "-"
            IngressMonPortNow = "-"
            EgressMonPortNow = "-"
        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".ResetData")

        End Try

    End Sub


    ''' <summary>
    ''' Repaints each generated control from the Now arrays, choosing the handling by column
    ''' (TabIndex \ 8) and the port by TabIndex Mod 8. Controls whose Now differs from Val are shown
    ''' in Wheat, and each control's Tag receives the datapoint description.
    ''' </summary>
    Private Sub Redraw()

        Dim gRow As Int32
        Dim gTab As Int32
        Dim Channel As String
        Dim ctlT1 As Control
        Dim ICompon As Int32

        Try

            For Each ctlT1 In Me.Controls

                gTab = ctlT1.TabIndex
                ' Designer controls have tab indices of 48 or more and are skipped, so their types
                ' are never cast below.
                If gTab >= 48 Then Continue For
                gRow = gTab \ 8
                ICompon = gTab Mod 8
                Channel = ""

                Select Case gRow

                    Case ColumnIndex.Enable
                        With CType(ctlT1, CheckboxClr)
                            If m_PortEnable(ICompon) Then
                                .Enabled = True
                                ' The handler is detached while Checked is set from data.
                                ' Otherwise the change would re-enter Assigned_CheckedChanged,
                                ' which calls Redraw again and would record a programmatic change
                                ' as a user edit.
                                RemoveHandler .CheckedChanged, AddressOf Assigned_CheckedChanged
                                .Checked = AssignedNow(ICompon)
                                If dpAssigned Is Nothing Then
                                    .Tag = ""
                                Else
                                    .Tag = dpAssigned.Description
                                End If
                                If AssignedNow(ICompon) <> AssignedVal(ICompon) Then
                                    .CheckBoxColor = Color.Wheat
                                Else
                                    .CheckBoxColor = System.Drawing.SystemColors.Window
                                End If
                                AddHandler .CheckedChanged, AddressOf Assigned_CheckedChanged
                            Else
                                .Enabled = False
                                .CheckBoxColor = System.Drawing.SystemColors.Control
                            End If


                        End With

                    Case ColumnIndex.Alert
                        With CType(ctlT1, CheckboxClr)
                            If m_PortEnable(ICompon) Then
                                RemoveHandler .CheckedChanged, AddressOf AlmEnable_CheckedChanged
                                .Enabled = True
                                .Checked = AlmEnableNow(ICompon)
                                If dpAlmEnable Is Nothing Then
                                    .Tag = ""
                                Else
                                    .Tag = dpAlmEnable.Description
                                End If
                                If AlmEnableNow(ICompon) <> AlmEnableVal(ICompon) Then
                                    .CheckBoxColor = Color.Wheat
                                Else
                                    .CheckBoxColor = System.Drawing.SystemColors.Window
                                End If
                                AddHandler .CheckedChanged, AddressOf AlmEnable_CheckedChanged
                            Else
                                .Enabled = False
                                .CheckBoxColor = System.Drawing.SystemColors.Control
                            End If
                        End With

                    Case ColumnIndex.PortStatus
                        With CType(ctlT1, ComboBox)
                            RemoveHandler .SelectedIndexChanged, AddressOf PortType_SelectedIndexChanged

                            ' The port-type column is active under the opposite of ConfigSummary's
                            ' compact condition. When it is inactive the list shows "-" and is
                            ' disabled.
                            If Me.m_UnitOption > 1 OrElse Me.m_FirmwareVersion > 63 Then
                                .Enabled = True
                                .Text = PortTypeNow(ICompon)
                                If dpPortType Is Nothing Then
                                    .Tag = ""
                                Else
                                    .Tag = dpPortType.Description
                                End If
                                If PortTypeNow(ICompon) <> PortTypeVal(ICompon) Then
                                    .BackColor = Color.Wheat
                                Else
                                    .BackColor = System.Drawing.SystemColors.Window
                                End If
                            Else
                                .Enabled = False
                                .Text = "-"
                                .BackColor = System.Drawing.SystemColors.Control
                            End If

                            AddHandler .SelectedIndexChanged, AddressOf PortType_SelectedIndexChanged
                        End With


                    Case ColumnIndex.VLanId
                        ' Before the first refresh PortTypeNow holds Nothing, and the VLAN list is
                        ' left untouched rather than throwing on Contains.
                        If PortTypeNow(ICompon) Is Nothing Then Continue For
                        With CType(ctlT1, ComboBox)
                            RemoveHandler .SelectedIndexChanged, AddressOf PVLanID_SelectedIndexChanged
                            Dim Ok As Int32
                            If Me.m_UnitOption > 1 OrElse Me.m_FirmwareVersion > 63 Then
                                Ok = 1
                            Else
                                Ok = 0
                            End If

                            ' Ok is 1 or 0, and And with the Boolean gives a nonzero result only
                            ' when the port-type column is active and the port type contains
                            ' "P-Trunk". In that case the Vid overlay is shown on top and the VLAN
                            ' list behind it is not updated.
                            If Ok And PortTypeNow(ICompon).Contains("P-Trunk") Then
                                ShowLabel(ICompon, True)
                                ShowEnable(ICompon, True)
                            Else
                                ShowLabel(ICompon, False)
                                ShowEnable(ICompon, True)

                                .Enabled = True
                                ' The text is not overwritten while the list is open, so a refresh
                                ' does not disturb a choice in progress.
                                If Not .DroppedDown Then
                                    .Text = VlanIdNow(ICompon)
                                    If dpPvlanId Is Nothing Then
                                        .Tag = ""
                                    Else
                                        .Tag = dpPvlanId.Description
                                    End If
                                    If VlanIdNow(ICompon) <> VlanIdVal(ICompon) Then
                                        .BackColor = Color.Wheat
                                    Else
                                        .BackColor = System.Drawing.SystemColors.Window
                                    End If
                                End If
                            End If

                            AddHandler .SelectedIndexChanged, AddressOf PVLanID_SelectedIndexChanged

                        End With


                    Case ColumnIndex.IngressMonPort        ': Ethernet port monitor port
                        With CType(ctlT1, CheckboxClr)

                            ' The monitor port can only be chosen on ports that are both
                            ' host-enabled and assigned.
                            If m_PortEnable(ICompon) And AssignedNow(ICompon) Then
                                RemoveHandler .CheckedChanged, AddressOf MonitorPort_CheckedChanged
                                .Enabled = True
                                ' The check follows the 1-based port text. For example,
                                ' IngressMonPortNow "3" checks only the box with TabIndex Mod 8 =
                                ' 2.
                                .Checked = (IngressMonPortNow = CStr(ICompon + 1))
                                If NoneChecked() Then
                                    .Tag = "No monitor port is currently selected"
                                Else
                                    .Tag = "Input and Output monitor port is currently set to " & CStr(ICompon + 1)
                                End If
                                ' Only the newly chosen monitor port's box is tinted as changed.
                                If ((Not (IngressMonPortNow = IngressMonPortVal)) And (IngressMonPortNow = CStr(ICompon + 1))) Then
                                    .CheckBoxColor = Color.Wheat
                                Else
                                    .CheckBoxColor = System.Drawing.SystemColors.Window
                                End If
                                AddHandler .CheckedChanged, AddressOf MonitorPort_CheckedChanged
                            Else
                                .Enabled = False
                                .CheckBoxColor = System.Drawing.SystemColors.Control
                            End If

                        End With


                    Case ColumnIndex.EgressMonPort        ': Ethernet port monitor mode

                        With CType(ctlT1, ComboBox)
                            RemoveHandler .SelectedIndexChanged, AddressOf MonitorMode_SelectedIndexChanged
                            ' Monitor mode can be edited only on an enabled, assigned port when
                            ' some monitor port is checked and this port is not that monitor port.
                            ' Otherwise the list shows "-". NoneChecked reads the checkbox states
                            ' as they stand during this loop.
                            If PortEnabled(ICompon) And AssignedNow(ICompon) And (Not NoneChecked) And (Not (IngressMonPortNow = CStr(ICompon + 1))) Then
                                .Enabled = True

                                .Text = MonitorModeNow(ICompon)
                                If dpMonitorMode Is Nothing Then
                                    .Tag = ""
                                Else
                                    .Tag = dpMonitorMode.Description
                                End If
                                If MonitorModeNow(ICompon) <> MonitorModeVal(ICompon) Then
                                    .BackColor = Color.Wheat
                                Else
                                    .BackColor = System.Drawing.SystemColors.Window
                                End If
                            Else
                                .Text = "-"
                                .Enabled = False
                                .BackColor = System.Drawing.SystemColors.Control
                            End If

                            AddHandler .SelectedIndexChanged, AddressOf MonitorMode_SelectedIndexChanged

                        End With

                End Select

            Next

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".Redraw")

        End Try


    End Sub


    ''' <summary>
    ''' Shows or hides the Vid overlay for port 0 to 7 (Vid1 to Vid8) and brings it to the front
    ''' when shown. Any other port number does nothing.
    ''' </summary>
    Private Sub ShowLabel(ByVal port As Int32, ByVal state As Boolean)

        Select Case port
            Case 0
                Me.Vid1.Visible = state
                If state Then Me.Vid1.BringToFront()
            Case 1
                Me.Vid2.Visible = state
                If state Then Me.Vid2.BringToFront()
            Case 2
                Me.Vid3.Visible = state
                If state Then Me.Vid3.BringToFront()
            Case 3
                Me.Vid4.Visible = state
                If state Then Me.Vid4.BringToFront()
            Case 4
                Me.Vid5.Visible = state
                If state Then Me.Vid5.BringToFront()
            Case 5
                Me.Vid6.Visible = state
                If state Then Me.Vid6.BringToFront()
            Case 6
                Me.Vid7.Visible = state
                If state Then Me.Vid7.BringToFront()
            Case 7
                Me.Vid8.Visible = state
                If state Then Me.Vid8.BringToFront()

            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Sets Enabled on the Vid overlay for port 0 to 7. Redraw always passes True.
    ''' </summary>
    Private Sub ShowEnable(ByVal port As Int32, ByVal state As Boolean)

        Select Case port
            Case 0
                Me.Vid1.Enabled = state
            Case 1
                Me.Vid2.Enabled = state
            Case 2
                Me.Vid3.Enabled = state
            Case 3
                Me.Vid4.Enabled = state
            Case 4
                Me.Vid5.Enabled = state
            Case 5
                Me.Vid6.Enabled = state
            Case 6
                Me.Vid7.Enabled = state
            Case 7
                Me.Vid8.Enabled = state
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' Greys a CheckBoxColored when State is False or the control is inactive; otherwise it gets
    ''' the normal window colour.
    ''' </summary>
    Private Sub EnableCheckbox(ByVal myckbox As CheckBoxColored, ByVal State As Boolean)

        Dim enbl As Boolean

        enbl = State And (Not Me.IsNotActive)

        myckbox.DisabledMode = Not (enbl)

        If enbl Then
            myckbox.CheckBoxColor = System.Drawing.SystemColors.Window
        Else
            myckbox.CheckBoxColor = System.Drawing.SystemColors.Control
        End If

    End Sub

    ''' <summary>
    ''' Records a user click on an assigned checkbox. Because assignment gates the monitor columns,
    ''' it repaints the whole grid and then tells the host of the edit and of the port's combined
    ''' enable state.
    ''' </summary>
    Private Sub Assigned_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            Dim sndr As CheckboxClr = sender
            Dim Channel As Int32 = sndr.TabIndex Mod 8
            ' While inactive, or when the box is disabled, the click is reversed with the handler
            ' detached so the reversal does not re-enter. The early return leaves AssignedNow
            ' unchanged.
            If Me.IsNotActive Or (Not sndr.Enabled) Then
                RemoveHandler sndr.CheckedChanged, AddressOf Assigned_CheckedChanged
                sndr.Checked = Not sndr.Checked
                sndr.CheckBoxColor = System.Drawing.SystemColors.Control
                AddHandler sndr.CheckedChanged, AddressOf Assigned_CheckedChanged
                Return
            End If

            AssignedNow(Channel) = sndr.Checked
            If AssignedNow(Channel) <> AssignedVal(Channel) Then
                sndr.CheckBoxColor = Color.Wheat
            Else
                sndr.CheckBoxColor = System.Drawing.SystemColors.Window
            End If

            Redraw()

            ' checkForConfig returns True for a change. For a match it returns the current flag,
            ' so an edit already flagged elsewhere stays flagged.
            m_IsEdited = checkForConfig(ColumnIndex.Enable, Channel)

            If m_IsEdited Then
                RaiseEvent OnValueChange()
                ' PortEnabled combines the host enable with the new assignment. For example, a
                ' host-enabled port that is just unchecked reports False.
                RaiseEvent OnPortEnableChange(Channel, Me.PortEnabled(Channel))
            End If

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".Assigned_CheckedChanged")

        End Try

    End Sub


    ''' <summary>
    ''' Records a user click on an alarm checkbox, following the same pattern as assignment but
    ''' without the port-enable event.
    ''' </summary>
    Private Sub AlmEnable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)


        Try

            Dim sndr As CheckboxClr = sender
            Dim Channel As Int32 = sndr.TabIndex Mod 8

            ' This reversal does not reset the tint, unlike the other checkbox handlers.
            If Me.IsNotActive Or (Not sndr.Enabled) Then
                RemoveHandler sndr.CheckedChanged, AddressOf AlmEnable_CheckedChanged
                sndr.Checked = Not sndr.Checked
                AddHandler sndr.CheckedChanged, AddressOf AlmEnable_CheckedChanged
                Return
            End If

            AlmEnableNow(Channel) = sndr.Checked
            If AlmEnableNow(Channel) <> AlmEnableVal(Channel) Then
                sndr.CheckBoxColor = Color.Wheat
            Else
                sndr.CheckBoxColor = System.Drawing.SystemColors.Window
            End If

            Redraw()
            m_IsEdited = checkForConfig(ColumnIndex.Alert, Channel)

            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".AlmEnable_CheckedChanged")

        End Try

    End Sub

    ''' <summary>
    ''' Records a port-type choice. If a port moves away from a device-side P-Trunk type, its VLAN
    ''' id is reset to "1". The user must then confirm, and cancelling restores the type and, for
    ''' P-Trunk, the VLAN id.
    ''' </summary>
    Private Sub PortType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim msg As String
        Try
            Dim sndr As ComboBox = sender
            Dim Channel As Int32 = sndr.TabIndex Mod 8


            PortTypeNow(Channel) = sndr.Text
            If PortTypeNow(Channel) <> PortTypeVal(Channel) Then
                sndr.BackColor = Color.Wheat
            Else
                sndr.BackColor = System.Drawing.SystemColors.Window
            End If

            ' Applies only when the device value was P-Trunk and the new value is not. For
            ' example, going from "P-Trunk" to "Q-Access" sets VlanIdNow to "1".
            If (Not PortTypeNow(Channel).Contains("P-Trunk")) And PortTypeVal(Channel).Contains("P-Trunk") Then
                VlanIdNow(Channel) = "1"
            End If

            Redraw()

            m_IsEdited = checkForConfig(ColumnIndex.PortStatus, Channel)

            If m_IsEdited Then RaiseEvent OnValueChange()

            ' OnValueChange has already been raised above, before the user answers the prompt.
            If Not PortTypeNow(Channel) = PortTypeVal(Channel) Then

                msg = "Changing the Port Type will default all parameters displayed in the VLAN tab as"
                msg = msg & vbCr & "relevent for the selected Port Type. All previous settings will be lost"
                msg = msg & vbCr & "and they will not be restorable using the Undo button."
                msg = msg & vbCr & "Do you want to proceed?"

                ' Any answer other than OK reverts the change.
                If MsgBox(msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Port mode change warning") <> MsgBoxResult.Ok Then

                    ' The revert changes only the Now values. Redraw then resets the list text
                    ' with its handler detached, so this handler does not run again.
                    PortTypeNow(Channel) = PortTypeVal(Channel)
                    If PortTypeVal(Channel).Contains("P-Trunk") Then VlanIdNow(Channel) = VlanIdVal(Channel)
                    m_IsEdited = checkForConfig(ColumnIndex.PortStatus, Channel)
                    Redraw()

                End If

            End If


        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".PortType_TextChanged")

        End Try

    End Sub


    ''' <summary>
    ''' Records a VLAN id choice, using the list text as the pending value, and repaints.
    ''' </summary>
    Private Sub PVLanID_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            Dim sndr As ComboBox = sender
            Dim Channel As Int32 = sndr.TabIndex Mod 8

            VlanIdNow(Channel) = sndr.Text
            If VlanIdNow(Channel) <> VlanIdVal(Channel) Then
                sndr.BackColor = Color.Wheat
            Else
                sndr.BackColor = System.Drawing.SystemColors.Window
            End If


            Redraw()

            m_IsEdited = checkForConfig(ColumnIndex.VLanId, Channel)

            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".PVID_TextChanged")

        End Try

    End Sub

    ''' <summary>
    ''' After a VLAN id is picked, focus moves to the next tab stop, with wrapping. In tab-index
    ''' order that is the next port's VLAN list.
    ''' </summary>
    Private Sub PVLanID_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim Combo As ComboBox = sender
        Dim itemIndex As Int32 = Combo.TabIndex


        Me.SelectNextControl(Combo, True, True, True, True)

    End Sub

    ''' <summary>
    ''' Records a monitor-mode choice from the list text. It is tracked under the EgressMonPort
    ''' column, which holds these lists.
    ''' </summary>
    Private Sub MonitorMode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            Dim sndr As ComboBox = sender
            Dim Channel As Int32 = sndr.TabIndex Mod 8

            MonitorModeNow(Channel) = sndr.Text
            If MonitorModeNow(Channel) <> MonitorModeVal(Channel) Then
                sndr.BackColor = Color.Wheat
            Else
                sndr.BackColor = System.Drawing.SystemColors.Window
            End If

            Redraw()

            m_IsEdited = checkForConfig(ColumnIndex.EgressMonPort, Channel)

            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".MirrorTo_TextChanged")

        End Try

    End Sub

    ''' <summary>
    ''' Handles the monitor-port checkboxes as one shared choice: checking a port makes it both the
    ''' ingress and the egress monitor port and unchecks the others, and unchecking the last box
    ''' clears the choice to "-".
    ''' </summary>
    Private Sub MonitorPort_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            Dim sndr As CheckboxClr = sender
            Dim Channel As Int32 = sndr.TabIndex Mod 8

            If Me.IsNotActive Or (Not sndr.Enabled) Then
                RemoveHandler sndr.CheckedChanged, AddressOf MonitorPort_CheckedChanged
                sndr.Checked = Not sndr.Checked
                sndr.CheckBoxColor = System.Drawing.SystemColors.Control
                AddHandler sndr.CheckedChanged, AddressOf MonitorPort_CheckedChanged
                Return
            End If

            ' Channel + 1 is stored as text. For example, checking the box for Channel 2 sets both
            ' values to "3".
            If sndr.Checked Then
                ' lblMonitorPort.Tag holds the index of the checked port and lblMonitorPort1.Tag
                ' the one before it. Unchecking swaps the previous index back.
                lblMonitorPort1.Tag = lblMonitorPort.Tag
                lblMonitorPort.Tag = Channel
                IngressMonPortNow = (Channel + 1)
                EgressMonPortNow = (Channel + 1)

                ResetMonitorChecks(Channel)
            Else
                lblMonitorPort.Tag = lblMonitorPort1.Tag

                ' Unchecking a box while another stays checked keeps the current monitor port
                ' values.
                If NoneChecked() Then
                    IngressMonPortNow = "-"
                    EgressMonPortNow = "-"
                End If
            End If

            ' The tint compares only the ingress value, because the egress value always moves with
            ' it here.
            If IngressMonPortNow <> IngressMonPortVal Then
                sndr.CheckBoxColor = Color.Wheat
            Else
                sndr.CheckBoxColor = System.Drawing.SystemColors.Window
            End If

            Redraw()
            m_IsEdited = checkForConfig(ColumnIndex.IngressMonPort, Channel)

            If m_IsEdited Then RaiseEvent OnValueChange()

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".MonitorPort_CheckedChanged")

        End Try

    End Sub


    ''' <summary>
    ''' Returns True when no monitor-port checkbox is checked, judged from the controls rather than
    ''' the stored values. After an exception it reports the error and returns the default False.
    ''' </summary>
    Private Function NoneChecked() As Boolean

        Try

            Dim ctlT1 As Control
            Dim gTab As Int32
            Dim Channel As String
            Dim gRow As Int32
            Dim Icompon As Int32
            Dim cbk As CheckboxClr

            For Each ctlT1 In Me.Controls

                gTab = ctlT1.TabIndex
                If gTab >= 48 Then Continue For
                gRow = gTab \ 8
                Icompon = gTab Mod 8
                Channel = ""

                Select Case gRow

                    Case ColumnIndex.IngressMonPort
                        cbk = ctlT1
                        If cbk.Checked Then
                            Return False
                        End If

                End Select

            Next

            Return True

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".NoneChecked")

        End Try

    End Function


    ''' <summary>
    ''' Unchecks every monitor-port checkbox except myport, with the handler detached so these
    ''' changes do not re-enter MonitorPort_CheckedChanged. This keeps at most one box checked.
    ''' </summary>
    Private Sub ResetMonitorChecks(ByVal myport As Int32)
        Try

            Dim ctlT1 As Control
            Dim gTab As Int32
            Dim Channel As String
            Dim gRow As Int32
            Dim Icompon As Int32
            Dim cbk As CheckboxClr

            For Each ctlT1 In Me.Controls

                gTab = ctlT1.TabIndex
                If gTab >= 48 Then Continue For
                gRow = gTab \ 8
                Icompon = gTab Mod 8
                Channel = ""

                Select Case gRow

                    Case ColumnIndex.IngressMonPort

                        cbk = ctlT1
                        If Icompon <> myport Then
                            RemoveHandler cbk.CheckedChanged, AddressOf MonitorPort_CheckedChanged
                            cbk.Checked = False
                            AddHandler cbk.CheckedChanged, AddressOf MonitorPort_CheckedChanged
                        End If

                End Select

            Next


        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".NoneChecked")

        End Try

    End Sub



    ''' <summary>
    ''' Decides the new edit flag after a change to one column and port. A difference gives True;
    ''' otherwise the current m_IsEdited is returned, so reverting one field never clears an edit
    ''' flagged for another. For the monitor-port column both the ingress and the egress values are
    ''' compared.
    ''' </summary>
    Private Function checkForConfig(ByVal Col As Int32, ByVal Idx As Int32) As Boolean

        Try

            Select Case Col

                Case ColumnIndex.Enable
                    If (AssignedNow(Idx) <> AssignedVal(Idx)) Then Return True

                Case ColumnIndex.Alert
                    If (AlmEnableNow(Idx) <> AlmEnableVal(Idx)) Then Return True

                Case ColumnIndex.PortStatus
                    If (PortTypeNow(Idx) <> PortTypeVal(Idx)) Then Return True

                Case ColumnIndex.VLanId
                    If (VlanIdNow(Idx) <> VlanIdVal(Idx)) Then Return True

                Case ColumnIndex.IngressMonPort
                    If (IngressMonPortNow <> IngressMonPortVal) Then Return True
                    If (EgressMonPortNow <> EgressMonPortVal) Then Return True

                Case ColumnIndex.EgressMonPort
                    If (MonitorModeNow(Idx) <> MonitorModeVal(Idx)) Then Return True

            End Select

            Return m_IsEdited


        Catch
            ' An exception, such as a port outside 0 to 8, gives False and therefore clears the
            ' edit flag.
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Rebuilds the monitor-mode choices each time the list opens, based on which monitor values
    ''' are set. The conversions of the port text to numbers expect a port number when the value is
    ''' not "-".
    ''' </summary>
    Private Sub MonitorMode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Combo As ComboBox = sender
        Dim inSelect As Boolean = False
        Dim outSelect As Boolean = False
        Dim tenMode As Int32
        Dim inPort As Int32 = -1
        Dim outPort As Int32 = -1

        If IngressMonPortNow <> "-" Then
            inSelect = True
            inPort = IngressMonPortNow
        End If
        If EgressMonPortNow <> "-" Then
            outSelect = True
            outPort = EgressMonPortNow
        End If

        Dim myport As Int32 = Combo.TabIndex Mod 8


        '            Update items in dropdown box to remove option
        ' conflicting with the assigned out mon port.
        Combo.Items.Clear()
        ' "-" is always offered. For example, with ingress and egress both "3", the list becomes
        ' "-", "In", "Out", "In+Out"; with both "-", only "-" remains.
        Combo.Items.Add("-")
        If inSelect And (tenMode <> inPort) Then Combo.Items.Add("In")
        If outSelect And (tenMode <> outPort) Then Combo.Items.Add("Out")
        If inSelect And outSelect And (tenMode <> inPort) And (tenMode <> outPort) Then
            Combo.Items.Add("In+Out")
        End If


    End Sub

    ''' <summary>
    ''' Blocking typed characters limits the editable monitor-mode list to its own entries.
    ''' </summary>
    Private Sub MonitorMode_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub


    ''' <summary>
    ''' Blocks typing on the Vid overlays, which only show the port's group setting.
    ''' </summary>
    Private Sub GroupVid_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub


    ''' <summary>
    ''' Builds hover help for the grid checkboxes from the device values (Val), not the pending
    ''' ones. Ports 7 and 8 are named G1 and G2.
    ''' </summary>
    Private Sub ChkEnter(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim msg As String = ""
        Dim gTab As Int32

        Try


            gTab = sender.TabIndex
            Dim grow As Int32 = gTab \ 8
            Dim gCol As Int32 = gTab Mod 8
            Dim Channel As String

            ' For example, TabIndex 14 gives gCol 6, so the help text names the port "G1" instead
            ' of "7".
            If (gCol = 6) Then
                Channel = "G1"
            ElseIf (gCol = 7) Then
                Channel = "G2"
            Else
                Channel = CStr(gCol + 1)
            End If

            Select Case grow

                Case ColumnIndex.Enable : msg = "Ethernet Port " & Channel : If AssignedVal(gCol) Then msg = msg & " IS currently Enabled" Else msg = msg & " is NOT currently Enabled"

                Case ColumnIndex.Alert : msg = "Ethernet Port " & Channel : If AlmEnableVal(gCol) Then msg = msg & " Alerts ARE presently Enabled" Else msg = msg & " Alerts are NOT presently Enabled"

                Case ColumnIndex.IngressMonPort
                    ' Checks the device monitor port against the 1-based port number, even when
                    ' the message uses the G1/G2 name.
                    If IngressMonPortVal = "-" Then msg = "No Monitor port is currently assigned" : Exit Select

                    If IngressMonPortVal = CStr(gCol + 1) Then
                        msg = "Port #" & Channel & " IS currently the Input and Output Monitor port"
                    Else
                        msg = "Port #" & Channel & " is NOT currently the Input/Output Monitor port"
                    End If
                    Exit Select

            End Select

        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".ChkEnter")

        End Try

        ' The help event fires even after an error, with whatever text was built so far, possibly
        ' empty.
        RaiseEvent OnHelpDescriptionChange(msg)

    End Sub
    ''' <summary>
    ''' Builds hover help for the combo columns from each list's current text, using the same G1/G2
    ''' naming for ports 7 and 8.
    ''' </summary>
    Private Sub CboEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim msg As String = ""
        Dim gTab As Int32

        Try


            gTab = sender.TabIndex
            Dim grow As Int32 = gTab \ 8
            Dim gCol As Int32 = gTab Mod 8
            Dim Channel As String

            If (gCol = 6) Then
                Channel = "G1"
            ElseIf (gCol = 7) Then
                Channel = "G2"
            Else
                Channel = CStr(gCol + 1)
            End If

            Select Case grow
                Case ColumnIndex.PortStatus
                    msg = "Port " & Channel & " Type: " & sender.text


                Case ColumnIndex.VLanId
                    msg = "Port " & Channel & " PVID: " & sender.text

                Case ColumnIndex.EgressMonPort

                    msg = "Port " & Channel & " Monitor Mode: " & sender.text

                Case Else

            End Select

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".CboEnter")
        End Try

        RaiseEvent OnHelpDescriptionChange(msg)

    End Sub

    ''' <summary>
    ''' Clears the help text when the pointer leaves any generated control.
    ''' </summary>
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")
    End Sub


    ''' <summary>
    ''' Shows the datapoint description for the header the pointer is over. lblMonitorMode maps to
    ''' the ingress datapoint, lblMirrorTo to the egress one and lblInclude to monitor mode, and the
    ''' remaining handled header, lblLanTypeSelected, gets fixed text.
    ''' </summary>
    Private Sub TitleEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLanTypeSelected.MouseEnter, lblAssigned.MouseEnter, lblAlmEnable.MouseEnter, lblPortStatus.MouseEnter, lblVLanId.MouseEnter, lblMonitorMode.MouseEnter, lblMirrorTo.MouseEnter, lblInclude.MouseEnter

        Dim msg As String = ""

        ' Identity tests with Is pick the header, and each description falls back to empty text
        ' until Init has set its datapoint.
        If sender Is lblAssigned Then

            If dpAssigned IsNot Nothing Then
                msg = dpAssigned.Description
            End If

        ElseIf sender Is lblAlmEnable Then

            If dpAlmEnable IsNot Nothing Then
                msg = dpAlmEnable.Description
            End If
        ElseIf sender Is lblPortStatus Then
            msg = "Ethernet port status"

        ElseIf sender Is lblVLanId Then

            If dpPvlanId IsNot Nothing Then
                msg = dpPvlanId.Description
            End If
        ElseIf sender Is lblMonitorMode Then

            If dpIngressMonPort IsNot Nothing Then
                msg = dpIngressMonPort.Description
            End If
        ElseIf sender Is lblMirrorTo Then

            If dpEgressMonPort IsNot Nothing Then
                msg = dpEgressMonPort.Description
            End If
        ElseIf sender Is lblInclude Then

            If dpMonitorMode IsNot Nothing Then
                msg = dpMonitorMode.Description
            End If

        ElseIf (sender Is lblPortType) Or (sender Is lblPortType1) Then

            If dpPortType IsNot Nothing Then
                msg = dpPortType.Description
            End If

        Else
            ' lblLanTypeSelected is the only handled sender that reaches this branch.
            msg = "LAN type and rate"
        End If

        RaiseEvent OnHelpDescriptionChange(msg)

    End Sub

    ''' <summary>
    ''' Clears the help text when the pointer leaves a header label.
    ''' </summary>
    Private Sub TitleLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLanTypeSelected.MouseLeave, lblAssigned.MouseLeave, lblAlmEnable.MouseLeave, lblPortStatus.MouseLeave, lblVLanId.MouseLeave, lblMonitorMode.MouseLeave, lblMirrorTo.MouseLeave, lblInclude.MouseLeave, lblPortType.MouseLeave, lblPortType1.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub


    ''' <summary>
    ''' Shows which port a row label belongs to, using the label's own text as the port number.
    ''' </summary>
    Private Sub PortEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPort8.MouseEnter, lblPort7.MouseEnter, lblPort6.MouseEnter, lblPort5.MouseEnter, lblPort4.MouseEnter, lblPort3.MouseEnter, lblPort2.MouseEnter, lblPort1.MouseEnter

        Dim lbl As Label
        Dim msg As String

        lbl = sender
        msg = "Summary information for port #" & lbl.Text

        RaiseEvent OnHelpDescriptionChange(msg)

    End Sub

    ''' <summary>
    ''' Explains the Vid overlay shown over a port's VLAN list.
    ''' </summary>
    Private Sub GroupEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vid1.MouseEnter, Vid2.MouseEnter, Vid3.MouseEnter, Vid4.MouseEnter, Vid5.MouseEnter, Vid6.MouseEnter, Vid7.MouseEnter, Vid8.MouseEnter

        Dim Combo As ComboBox
        Dim msg As String

        Combo = sender
        ' The port number is the overlay's TabIndex minus 199. For example, TabIndex 203 reports
        ' port 4.
        msg = "Selected Port type for Ethernet port #" & Combo.TabIndex - 199 & " causes D-PVLAN ID to be set to 'Group'"

        RaiseEvent OnHelpDescriptionChange(msg)

    End Sub


    ''' <summary>
    ''' Clears the help text when the pointer leaves a port label or a Vid overlay.
    ''' </summary>
    Private Sub PortLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPort8.MouseLeave, lblPort7.MouseLeave, lblPort6.MouseLeave, lblPort5.MouseLeave, lblPort4.MouseLeave, lblPort3.MouseLeave, lblPort2.MouseLeave, lblPort1.MouseLeave, Vid1.MouseLeave, Vid2.MouseLeave, Vid3.MouseLeave, Vid4.MouseLeave, Vid5.MouseLeave, Vid6.MouseLeave, Vid7.MouseLeave, Vid8.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
End Class
