' Displays the state of one SFP module as a read-only panel of labels filled from one datapoint
' group of a unit. Init resolves each configured datapoint name to a position and an IDatapoint in
' the group chosen by valrevexGrpIndex. RefreshFromArray then hands each data array to ReDraw,
' which reads values by those positions, writes label text and colors, and stores help strings in
' each label's Tag. Hovering a wired label raises OnHelpDescriptionChange with that Tag, and
' leaving it raises an empty string. The designer flags for missing, dead, disabled text, alerting
' and port coloring all call ReDraw, and errors go out through PassError instead of being thrown.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions


''' <summary>
''' Implements the datapoint custom-control contract as a display-only control: the configure, undo
''' and value-array members hand back Nothing or zero, and Access reports ReadOnly.
''' </summary>
<CLSCompliant(False)> _
Public Class valrevexSfpStatus
    Implements DatapointCustomControl

    Private dpVendor As String = "SfpVendor"      'this sets the default datapoint to look for in the directory, these can be changed by giving a new name
    Private dpModel As String = "SfpModel"         'the names must match to what is in the  group.fil
    Private dpFiber As String = "SfpFiber"
    Private dpDist As String = "SfpDist"
    Private dpWavelength As String = "SfpWaveLength"
    Private dpConnector As String = "SfpConnector"
    Private dpTemp As String = "SfpTemp"
    Private dpXmtPwr As String = "SfpXmtPwr"
    Private dpBias As String = "SfpBias"
    Private dpRcvLvl As String = "SfpRcvLvl"
    Private dpAlertLow As String = "SfpAlrtLow"
    Private dpAlertHi As String = "SfpAlrtHi"
    Private dpAlarmLow As String = "SfpAlmLow"
    Private dpAlarmHi As String = "SfpAlmHi"
    Private dpRcvStatus As String = "SfpRcvLvlStatus"
    Private dpTempStatus As String = "SfpTempStatus"
    Private dpBiasStatus As String = "SfpBiasStatus"
    Private dpXmtPwrStatus As String = "SfpXmtPwrStatus"
    Private dpDmi As String = "SfpDmi"
    Private dpRcvMode As String = "SfpRcvMode"
    Private dpTempAlertLow As String = "SfpTempAlrtLo"
    Private dpTempAlertHi As String = "SfpTempAlrtHi"
    Private dpTempAlarmLow As String = "SfpTempAlmLo"
    Private dpTempAlarmHi As String = "SfpTempAlmHi"



    'space variables
    Private grpindex As Short = 0

    ''' <summary>
    ''' Resolved by Init from the selected group; ReDraw reads Units and Description from these and
    ''' ValueTag from the status ones. dpSfpVendor also serves as the marker that Init reached its
    ''' lookups, which valrevexGrpIndex checks before running Init again.
    ''' </summary>
    Private dpSfpVendor As IDatapoint = Nothing
    Private dpSfpModel As IDatapoint = Nothing
    Private dpSfpFiber As IDatapoint = Nothing
    Private dpSfpDist As IDatapoint = Nothing
    Private dpSfpWavelength As IDatapoint = Nothing
    Private dpSfpConnector As IDatapoint = Nothing
    Private dpSfpTemp As IDatapoint = Nothing
    Private dpSfpXmtPwr As IDatapoint = Nothing
    Private dpSfpBias As IDatapoint = Nothing
    Private dpSfpRcvLvl As IDatapoint = Nothing
    Private dpSfpAlrtLow As IDatapoint = Nothing
    Private dpSfpAlrtHi As IDatapoint = Nothing
    Private dpSfpAlmLow As IDatapoint = Nothing
    Private dpSfpAlmHi As IDatapoint = Nothing
    Private dpSfpRcvStatus As IDatapoint = Nothing
    Private dpSfpTempStatus As IDatapoint = Nothing
    Private dpSfpBiasStatus As IDatapoint = Nothing
    Private dpSfpXmtPwrStatus As IDatapoint = Nothing
    Private dpSfpDmi As IDatapoint = Nothing
    Private dpSfpRcvMode As IDatapoint = Nothing
    Private dpSfpTempAlrtLow As IDatapoint = Nothing
    Private dpSfpTempAlrtHi As IDatapoint = Nothing
    Private dpSfpTempAlmLow As IDatapoint = Nothing
    Private dpSfpTempAlmHi As IDatapoint = Nothing

    ''' <summary>
    ''' One-based positions within the group: Init stores DatapointIndexByName plus one, and every
    ''' use subtracts one again. A name found at position 4 is stored as 5 and read back as
    ''' Datapoints(4) and GroupData(4).
    ''' </summary>
    Private SfpVendorIndex As Integer
    Private SfpModelIndex As Integer
    Private SfpFiberIndex As Integer
    Private SfpDistIndex As Integer
    Private SfpWavelengthIndex As Integer
    Private SfpConnectorIndex As Integer
    Private SfpTempIndex As Integer
    Private SfpXmtPwrIndex As Integer
    Private SfpBiasIndex As Integer
    Private SfpRcvLvlIndex As Integer
    Private SfpAlrtLowIndex As Integer
    Private SfpAlrtHiIndex As Integer
    Private SfpAlmLowIndex As Integer
    Private SfpAlmHiIndex As Integer
    Private SfpRcvStatusIndex As Integer
    Private SfpTempStatusIndex As Integer
    Private SfpBiasStatusIndex As Integer
    Private SfpXmtPwrStatusIndex As Integer
    Private SfpDmiIndex As Integer
    Private SfpRcvModeIndex As Integer
    Private SfpTempAlrtLowIndex As Integer
    Private SfpTempAlrtHiIndex As Integer
    Private SfpTempAlmLowIndex As Integer
    Private SfpTempAlmHiIndex As Integer


    ''' <summary>
    ''' Kept from the last Init so that a later change of valrevexGrpIndex can run Init again
    ''' against the same unit.
    ''' </summary>
    Private myUnit As IUnit

    ''' <summary>
    ''' Routes hover on the value labels, and on the caption labels that carry Tags, to CellEnter
    ''' and CellLeave, so the help text follows whatever Tag ReDraw or the hide routines stored
    ''' last.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler SfpVendor.MouseEnter, AddressOf CellEnter
        AddHandler SfpModel.MouseEnter, AddressOf CellEnter
        AddHandler SfpMode.MouseEnter, AddressOf CellEnter
        AddHandler SfpDistance.MouseEnter, AddressOf CellEnter
        AddHandler SfpWavelength.MouseEnter, AddressOf CellEnter
        AddHandler SfpConnector.MouseEnter, AddressOf CellEnter
        AddHandler SfpTemperature.MouseEnter, AddressOf CellEnter
        AddHandler SfpOutputPower.MouseEnter, AddressOf CellEnter
        AddHandler SfpLaserBias.MouseEnter, AddressOf CellEnter
        AddHandler SfpRcvLevel.MouseEnter, AddressOf CellEnter
        AddHandler LowTempAlrt.MouseEnter, AddressOf CellEnter
        AddHandler LowTempAlm.MouseEnter, AddressOf CellEnter
        AddHandler HiTempAlrt.MouseEnter, AddressOf CellEnter
        AddHandler HiTempAlm.MouseEnter, AddressOf CellEnter
        AddHandler LowAlarm.MouseEnter, AddressOf CellEnter
        AddHandler HighAlarm.MouseEnter, AddressOf CellEnter
        AddHandler LowAlert.MouseEnter, AddressOf CellEnter
        AddHandler HighAlert.MouseEnter, AddressOf CellEnter
        AddHandler SfpVendor.MouseLeave, AddressOf CellLeave
        AddHandler SfpModel.MouseLeave, AddressOf CellLeave
        AddHandler SfpMode.MouseLeave, AddressOf CellLeave
        AddHandler SfpDistance.MouseLeave, AddressOf CellLeave
        AddHandler SfpWavelength.MouseLeave, AddressOf CellLeave
        AddHandler SfpConnector.MouseLeave, AddressOf CellLeave
        AddHandler SfpTemperature.MouseLeave, AddressOf CellLeave
        AddHandler SfpOutputPower.MouseLeave, AddressOf CellLeave
        AddHandler SfpLaserBias.MouseLeave, AddressOf CellLeave
        AddHandler SfpRcvLevel.MouseLeave, AddressOf CellLeave
        AddHandler LowAlarm.MouseLeave, AddressOf CellLeave
        AddHandler HighAlarm.MouseLeave, AddressOf CellLeave
        AddHandler LowAlert.MouseLeave, AddressOf CellLeave
        AddHandler HighAlert.MouseLeave, AddressOf CellLeave
        AddHandler LowTempAlrt.MouseLeave, AddressOf CellLeave
        AddHandler LowTempAlm.MouseLeave, AddressOf CellLeave
        AddHandler HiTempAlrt.MouseLeave, AddressOf CellLeave
        AddHandler HiTempAlm.MouseLeave, AddressOf CellLeave
        AddHandler lblSfpMode.MouseEnter, AddressOf CellEnter
        AddHandler lblSfpDistance.MouseEnter, AddressOf CellEnter
        AddHandler lblSfpWavelength.MouseEnter, AddressOf CellEnter
        AddHandler lblSfpConnector.MouseEnter, AddressOf CellEnter
        AddHandler lblSfpTemperature.MouseEnter, AddressOf CellEnter
        AddHandler lblSfpOutputPower.MouseEnter, AddressOf CellEnter
        AddHandler lblSfpLaserBias.MouseEnter, AddressOf CellEnter
        AddHandler lblSfpRcvLevel.MouseEnter, AddressOf CellEnter
        AddHandler lblLowAlrt.MouseEnter, AddressOf CellEnter
        AddHandler lblHighAlarm.MouseEnter, AddressOf CellEnter
        AddHandler lblLowTempAlrt.MouseEnter, AddressOf CellEnter
        AddHandler lblHiTempAlm.MouseEnter, AddressOf CellEnter
        AddHandler lblSfpMode.MouseLeave, AddressOf CellLeave
        AddHandler lblSfpDistance.MouseLeave, AddressOf CellLeave
        AddHandler lblSfpWavelength.MouseLeave, AddressOf CellLeave
        AddHandler lblSfpConnector.MouseLeave, AddressOf CellLeave
        AddHandler lblSfpTemperature.MouseLeave, AddressOf CellLeave
        AddHandler lblSfpOutputPower.MouseLeave, AddressOf CellLeave
        AddHandler lblSfpLaserBias.MouseLeave, AddressOf CellLeave
        AddHandler lblSfpRcvLevel.MouseLeave, AddressOf CellLeave
        AddHandler lblLowAlrt.MouseLeave, AddressOf CellLeave
        AddHandler lblHighAlarm.MouseLeave, AddressOf CellLeave
        AddHandler lblLowTempAlrt.MouseLeave, AddressOf CellLeave
        AddHandler lblHiTempAlm.MouseLeave, AddressOf CellLeave
    End Sub

    ''' <summary>
    ''' Selects the group by a 1-based number: Init reads Groups(grpindex - 1), so 1 picks the first
    ''' group. The backing field is a Short, so the value must fit that range.
    ''' </summary>
    <System.ComponentModel.Description("The subscription group index for this datapoint")> _
    <System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
            ' Resolves the datapoints again only after an earlier Init got as far as the lookups;
            ' Data is Nothing here, so the labels keep their old content until the next
            ' RefreshFromArray.
            If dpSfpVendor IsNot Nothing Then Init(myUnit, Nothing)
        End Set
    End Property

#Region "View, View Events"

    ''' <summary>
    ''' Set by valrevexDisableText; while True, ReDraw blanks both field sets instead of showing
    ''' data.
    ''' </summary>
    Private IsNotActive As Boolean
    Private showDmiData As Boolean

    <System.ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output."), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return IsNotActive
        End Get
        Set(ByVal Value As Boolean)
            IsNotActive = Value
            ' With Nothing as data, ReDraw acts only for the missing or dead states and otherwise
            ' returns at once, so switching text on or off shows at the next data refresh.
            ReDraw(Nothing)
        End Set
    End Property
    <System.ComponentModel.Description("Reveals whether or not 8742 information is available"), _
    System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0)> _
    Public Property ShowDmi() As Boolean
        Get
            Return showDmiData
        End Get
        Set(ByVal Value As Boolean)
            ' ReDraw reassigns showDmiData from the SfpDmi datapoint on every live draw, so a
            ' value set here holds only until the next data array arrives.
            showDmiData = Value
            ReDraw(Nothing)
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Checked first in ReDraw; while True, every refresh shows the missing text whatever the data
    ''' holds.
    ''' </summary>
    Private showMissing As Boolean = False
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("Display status of SFP module as missing")> _
    Public Property SfpMissing() As Boolean
        Get
            Return showMissing
        End Get
        Set(ByVal Value As Boolean)
            showMissing = Value
            ReDraw(Nothing)
        End Set
    End Property
    ''' <summary>
    ''' Checked after showMissing; while True, every refresh shows the dead text unless the module
    ''' is also flagged missing.
    ''' </summary>
    Private showDead As Boolean = False
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("Display status of SFP module as dead"), _
    System.ComponentModel.DefaultValue(0)> _
    Public Property SfpDead() As Boolean
        Get
            Return showDead
        End Get
        Set(ByVal Value As Boolean)
            showDead = Value
            ReDraw(Nothing)
        End Set
    End Property

    ''' <summary>
    ''' Receive-level coloring needs both this flag and PortEnabled; with either False the level
    ''' keeps the default colors.
    ''' </summary>
    Private m_AlertEnabled As Boolean = True
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Description("Controls whether or not to show background colors on rcv level")> _
    Public Property AlertEnabled() As Boolean
        Get
            Return m_AlertEnabled
        End Get
        Set(ByVal Value As Boolean)
            m_AlertEnabled = Value
            ReDraw(Nothing)
        End Set
    End Property

    ''' <summary>
    ''' Gates every status color except the dead state's red vendor: the missing vendor red, the
    ''' diagnostic fields in UpdateFieldColor and the receive level. When False those fields get the
    ''' system default colors.
    ''' </summary>
    Private m_PortEnabled As Boolean
    <System.ComponentModel.Description("Controls whether or not to show background colors on Vendor"), _
    System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Category("_VistaNET")> _
    Public Property PortEnabled() As Boolean
        Get
            Return m_PortEnabled
        End Get
        Set(ByVal Value As Boolean)
            m_PortEnabled = Value
            ReDraw(Nothing)
        End Set
    End Property

#Region "DatapointCustomControl Implementation"   'valrevex SNMP custom control interface implementation

    ''' <summary>
    ''' Returns Nothing, as do the configure, undo and index members below, because the control only
    ''' displays data.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    ''' <summary>
    ''' Raised from the handlers in Init and ReDraw together with a text naming the source, so
    ''' failures reach the host instead of propagating.
    ''' </summary>
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexCustomSfpStatus
        End Get
    End Property

    ''' <summary>
    ''' Gives the host the same group number that valrevexGrpIndex sets.
    ''' </summary>
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return 0
    End Function

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False
        End Get
    End Property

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

    ''' <summary>
    ''' Returns 0 for any input; it is separate from the IDatapoint ValueTag that ReDraw and
    ''' UpdateFieldColor use for status colors.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.[ReadOnly]
        End Get
    End Property

    ''' <summary>
    ''' starting point for the custom control developer.
    ''' store off the valrevexObject
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim myGroup As IGroup

            ' Obj must be an IUnit; an exception from this cast or from any lookup below lands in
            ' the Catch.
            myUnit = CType(Obj, IUnit)
            myGroup = myUnit.Groups(grpindex - 1)
            ' Lookups run in a fixed order; if one throws, the indices after it keep their
            ' previous values and the Catch disables the control.
            SfpVendorIndex = myGroup.DatapointIndexByName(dpVendor) + 1
            SfpModelIndex = myGroup.DatapointIndexByName(dpModel) + 1
            SfpFiberIndex = myGroup.DatapointIndexByName(dpFiber) + 1
            SfpDistIndex = myGroup.DatapointIndexByName(dpDist) + 1
            SfpWavelengthIndex = myGroup.DatapointIndexByName(dpWavelength) + 1
            SfpConnectorIndex = myGroup.DatapointIndexByName(dpConnector) + 1
            SfpTempIndex = myGroup.DatapointIndexByName(dpTemp) + 1
            SfpXmtPwrIndex = myGroup.DatapointIndexByName(dpXmtPwr) + 1
            SfpBiasIndex = myGroup.DatapointIndexByName(dpBias) + 1
            SfpRcvLvlIndex = myGroup.DatapointIndexByName(dpRcvLvl) + 1
            SfpAlrtLowIndex = myGroup.DatapointIndexByName(dpAlertLow) + 1
            SfpAlrtHiIndex = myGroup.DatapointIndexByName(dpAlertHi) + 1
            SfpAlmLowIndex = myGroup.DatapointIndexByName(dpAlarmLow) + 1
            SfpAlmHiIndex = myGroup.DatapointIndexByName(dpAlarmHi) + 1
            SfpRcvStatusIndex = myGroup.DatapointIndexByName(dpRcvStatus) + 1
            SfpTempStatusIndex = myGroup.DatapointIndexByName(dpTempStatus) + 1
            SfpBiasStatusIndex = myGroup.DatapointIndexByName(dpBiasStatus) + 1
            SfpXmtPwrStatusIndex = myGroup.DatapointIndexByName(dpXmtPwrStatus) + 1

            SfpDmiIndex = myGroup.DatapointIndexByName(dpDmi) + 1
            SfpRcvModeIndex = myGroup.DatapointIndexByName(dpRcvMode) + 1

            SfpTempAlmHiIndex = myGroup.DatapointIndexByName(dpTempAlarmHi) + 1
            SfpTempAlmLowIndex = myGroup.DatapointIndexByName(dpTempAlarmLow) + 1
            SfpTempAlrtHiIndex = myGroup.DatapointIndexByName(dpTempAlertHi) + 1
            SfpTempAlrtLowIndex = myGroup.DatapointIndexByName(dpTempAlertLow) + 1


            ' dpSfpVendor is assigned first, so once this line runs, valrevexGrpIndex treats the
            ' control as initialized even if a later lookup fails.
            dpSfpVendor = myGroup.Datapoints(SfpVendorIndex - 1)
            dpSfpModel = myGroup.Datapoints(SfpModelIndex - 1)
            dpSfpFiber = myGroup.Datapoints(SfpFiberIndex - 1)
            dpSfpDist = myGroup.Datapoints(SfpDistIndex - 1)
            dpSfpWavelength = myGroup.Datapoints(SfpWavelengthIndex - 1)
            dpSfpConnector = myGroup.Datapoints(SfpConnectorIndex - 1)
            dpSfpTemp = myGroup.Datapoints(SfpTempIndex - 1)
            dpSfpXmtPwr = myGroup.Datapoints(SfpXmtPwrIndex - 1)
            dpSfpBias = myGroup.Datapoints(SfpBiasIndex - 1)
            dpSfpRcvLvl = myGroup.Datapoints(SfpRcvLvlIndex - 1)
            dpSfpAlrtLow = myGroup.Datapoints(SfpAlrtLowIndex - 1)
            dpSfpAlrtHi = myGroup.Datapoints(SfpAlrtHiIndex - 1)
            dpSfpAlmLow = myGroup.Datapoints(SfpAlmLowIndex - 1)
            dpSfpAlmHi = myGroup.Datapoints(SfpAlmHiIndex - 1)
            dpSfpRcvStatus = myGroup.Datapoints(SfpRcvStatusIndex - 1)
            dpSfpTempStatus = myGroup.Datapoints(SfpTempStatusIndex - 1)
            dpSfpBiasStatus = myGroup.Datapoints(SfpBiasStatusIndex - 1)
            dpSfpXmtPwrStatus = myGroup.Datapoints(SfpXmtPwrStatusIndex - 1)
            dpSfpDmi = myGroup.Datapoints(SfpDmiIndex - 1)
            dpSfpRcvMode = myGroup.Datapoints(SfpRcvModeIndex - 1)
            dpSfpTempAlrtHi = myGroup.Datapoints(SfpTempAlrtHiIndex - 1)
            dpSfpTempAlrtLow = myGroup.Datapoints(SfpTempAlrtLowIndex - 1)
            dpSfpTempAlmHi = myGroup.Datapoints(SfpTempAlmHiIndex - 1)
            dpSfpTempAlmLow = myGroup.Datapoints(SfpTempAlmLowIndex - 1)
            ' Data is optional: the host may pass first values here, while valrevexGrpIndex passes
            ' Nothing to skip drawing.
            If Data IsNot Nothing Then
                RefreshFromArray(Data)
            End If
            ' These captions are written in code on every Init, overwriting whatever text the
            ' labels held.
            lblSfpWavelength.Text = "λ"
            lblHiTempAlm.Text = "Alarm (°C)"
        Catch ex As System.Exception
            ' Once Enabled is False, RefreshFromArray ignores every later data array. Nothing in
            ' this class sets Enabled back to True, not even a later successful Init through
            ' valrevexGrpIndex.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub
#End Region
    Private Sub Cancel() Implements DatapointCustomControl.Cancel

    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub


    ''' <summary>
    ''' The only path by which live data reaches ReDraw, and it is skipped once a failed Init has
    ''' disabled the control.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        If Me.Enabled Then
            ReDraw(Va)
        End If
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone

    End Sub
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)

    End Sub
    ''' <summary>
    ''' Clears text and sets every Tag to "disabled", unlike ResetData.
    ''' </summary>
    Public Sub Reset()
        SfpClear()
    End Sub
    ''' <summary>
    ''' Writes "-" to the value labels and restores the receive-level colors, but leaves Tags and
    ''' the other labels' colors untouched, so hover help still shows the last values.
    ''' </summary>
    Public Sub ResetData()
        SfpVendor.Text = "-"
        SfpModel.Text = "-"
        SfpMode.Text = "-"
        SfpDistance.Text = "-"
        SfpWavelength.Text = "-"
        SfpConnector.Text = "-"
        SfpTemperature.Text = "-"
        SfpOutputPower.Text = "-"
        SfpLaserBias.Text = "-"
        SfpRcvLevel.Text = "-"
        LowAlert.Text = "-"
        HighAlert.Text = "-"
        LowAlarm.Text = "-"
        HighAlarm.Text = "-"
        LowTempAlrt.Text = "-"
        HiTempAlrt.Text = "-"
        LowTempAlm.Text = "-"
        HiTempAlm.Text = "-"

        SfpRcvLevel.BackColor = SystemColors.Control
        SfpRcvLevel.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' GroupData is indexed late-bound: each element holds one datapoint's value, which is itself
    ''' indexed at 0, so every field shows the first element of its datapoint.
    ''' </summary>
    Private Sub ReDraw(ByRef GroupData As Object)

        Try
            ' The order matters: missing wins over dead, and both win over live data and
            ' valrevexDisableText. Both states return before GroupData is read.
            If showMissing Then
                hideDmi()
                hide8472()
                SfpVendor.Text = "SFP MISSING"
                ' Missing paints the vendor red only when PortEnabled is set.
                If m_PortEnabled Then
                    SfpVendor.BackColor = Color.Red
                Else
                    SfpVendor.BackColor = SystemColors.Control
                End If
                SfpRcvLevel.BackColor = SystemColors.Control
                Return
            End If
            ' Dead paints the vendor red whatever PortEnabled holds; the red stays until a live
            ' draw reaches the color reset below.
            If showDead Then
                hideDmi()
                hide8472()
                SfpVendor.Text = "SFP DEAD"
                SfpVendor.BackColor = Color.Red
                Return
            End If
            ' Without data nothing more is drawn, so setters that pass Nothing only show the
            ' missing or dead states.
            If GroupData Is Nothing Then Return
            ' Clears any red left on the vendor by the missing or dead states.
            SfpVendor.BackColor = SystemColors.Control
            ' With text disabled both field sets are blanked even though data is present.
            If IsNotActive Then
                hideDmi()
                hide8472()
            Else
                Dim myVendor = GroupData(SfpVendorIndex - 1)    'minus one since vb arrays start at 0
                Dim myModel = GroupData(SfpModelIndex - 1)    'minus one since the datapoint starts at 1 so you have to subr
                Dim myFiber = GroupData(SfpFiberIndex - 1)
                Dim myDistance = GroupData(SfpDistIndex - 1)
                Dim myWaveLength = GroupData(SfpWavelengthIndex - 1)
                Dim myConnector = GroupData(SfpConnectorIndex - 1)
                Dim myTemp = GroupData(SfpTempIndex - 1)
                Dim myOuptutPwr = GroupData(SfpXmtPwrIndex - 1)
                Dim myLaserBias = GroupData(SfpBiasIndex - 1)
                Dim myRcvLvl = GroupData(SfpRcvLvlIndex - 1)
                Dim myAlmLow = GroupData(SfpAlmLowIndex - 1)
                Dim myAlmHi = GroupData(SfpAlmHiIndex - 1)
                Dim myAlrtLow = GroupData(SfpAlrtLowIndex - 1)
                Dim myAlrtHi = GroupData(SfpAlrtHiIndex - 1)
                Dim myRcvStatus = GroupData(SfpRcvStatusIndex - 1)
                Dim myTempStatus = GroupData(SfpTempStatusIndex - 1)
                Dim myBiasStatus = GroupData(SfpBiasStatusIndex - 1)
                Dim myXmtPwrStatus = GroupData(SfpXmtPwrStatusIndex - 1)

                Dim myDmi = GroupData(SfpDmiIndex - 1)
                Dim myRcvMode = GroupData(SfpRcvModeIndex - 1)

                Dim myTempAlmLow = GroupData(SfpTempAlmLowIndex - 1)
                Dim myTempAlmHi = GroupData(SfpTempAlmHiIndex - 1)
                Dim myTempAlrtLow = GroupData(SfpTempAlrtLowIndex - 1)
                Dim myTempAlrtHi = GroupData(SfpTempAlrtHiIndex - 1)

                ' Each Text assignment relies on late-bound conversion of the first element to
                ' String.
                SfpVendor.Text = myVendor(0)
                SfpModel.Text = myModel(0)
                SfpMode.Text = myFiber(0)
                SfpDistance.Text = myDistance(0)
                ' A wavelength of 0 shows "n/a"; 1310 shows "1310", a space and the datapoint's
                ' Units.
                If myWaveLength(0) = 0 Then
                    SfpWavelength.Text = "n/a"
                Else
                    SfpWavelength.Text = myWaveLength(0) & " " & dpSfpWavelength.Units
                End If
                SfpConnector.Text = myConnector(0)
                SfpVendor.Tag = dpSfpVendor.Description & ": " & SfpVendor.Text
                SfpModel.Tag = dpSfpModel.Description & ": " & SfpModel.Text

                Dim myindex As Integer

                ' A value found in the datapoint's allowed list takes that list's description; the
                ' fixed texts below are used only when it is not found.
                myindex = dpSfpFiber.AllowedValueIndex(myFiber(0))
                If myindex > -1 Then
                    SfpMode.Tag = dpSfpFiber.AllowedValueDescription(myindex)
                Else
                    ' ToUpper makes this match case-insensitive, so "smf" and "SMF" give the same
                    ' Tag; the connector match below has no such step, so "lc" falls to unknown.
                    Select Case myFiber(0).ToUpper
                        Case Is = "SMF"
                            SfpMode.Tag = "Fiber type for this SFP is smf"
                        Case Is = "MMF"
                            SfpMode.Tag = "Fiber type for this SFP is mmf"
                        Case Is = "CU"
                            SfpMode.Tag = "Connection type for this SFP is Cu"
                        Case Else
                            SfpMode.Tag = "Fiber type for this SFP is unknown "
                    End Select
                End If

                SfpDistance.Tag = dpSfpDist.Description & ": " & SfpDistance.Text
                SfpWavelength.Tag = dpSfpWavelength.Description & ": " & SfpWavelength.Text
                myindex = dpSfpConnector.AllowedValueIndex(myConnector(0))
                If myindex > -1 Then
                    SfpConnector.Tag = dpSfpConnector.AllowedValueDescription(myindex)
                Else
                    Select Case myConnector(0).ToString
                        Case "SC"
                            SfpConnector.Tag = "Connector for this SFP is SC"
                        Case "LC"
                            SfpConnector.Tag = "Connector for this SFP is LC"
                        Case "MT-RJ"
                            SfpConnector.Tag = "Connector for this SFP is MT-RJ"
                        Case Else
                            SfpConnector.Tag = "Connector for this SFP is unknown"
                    End Select
                End If

                ' Caption Tags get only the description, without the current value.
                lblSfpMode.Tag = dpSfpFiber.Description
                lblSfpDistance.Tag = dpSfpDist.Description
                lblSfpWavelength.Tag = dpSfpWavelength.Description
                lblSfpConnector.Tag = dpSfpConnector.Description


                ' DMI counts as present unless its first element is "-"; without it hide8472
                ' clears the diagnostic fields while the identification fields stay filled.
                showDmiData = Not (myDmi(0) = "-")
                If showDmiData Then
                    SfpTemperature.Text = myTemp(0) & " " & dpSfpTemp.Units

                    SfpOutputPower.Text = myOuptutPwr(0) & " " & dpSfpXmtPwr.Units

                    SfpLaserBias.Text = myLaserBias(0) & " " & dpSfpBias.Units
                    ' Threshold fields show the raw value without Units, unlike the readings
                    ' above.
                    LowAlert.Text = myAlrtLow(0)
                    HighAlert.Text = myAlrtHi(0)
                    LowAlarm.Text = myAlmLow(0)
                    HighAlarm.Text = myAlmHi(0)
                    LowTempAlrt.Text = myTempAlrtLow(0)
                    HiTempAlrt.Text = myTempAlrtHi(0)
                    LowTempAlm.Text = myTempAlmLow(0)
                    HiTempAlm.Text = myTempAlmHi(0)

                    ' Colors come from the matching status datapoints, not from comparing the
                    ' readings with the thresholds shown beside them.
                    UpdateFieldColor(SfpTemperature, dpSfpTempStatus, myTempStatus)
                    UpdateFieldColor(SfpOutputPower, dpSfpXmtPwrStatus, myXmtPwrStatus)
                    UpdateFieldColor(SfpLaserBias, dpSfpBiasStatus, myBiasStatus)

                    SfpTemperature.Tag = dpSfpTemp.Description & ": " & SfpTemperature.Text
                    SfpOutputPower.Tag = dpSfpXmtPwr.Description & ": " & SfpOutputPower.Text & " into smf (approx 3dB higher into mmf)"
                    SfpLaserBias.Tag = dpSfpBias.Description & ": " & SfpLaserBias.Text
                    LowAlert.Tag = dpSfpAlrtLow.Description & ": " & LowAlert.Text
                    HighAlert.Tag = dpSfpAlrtHi.Description & ": " & HighAlert.Text
                    LowAlarm.Tag = dpSfpAlmLow.Description & ": " & LowAlarm.Text
                    HighAlarm.Tag = dpSfpAlmHi.Description & ": " & HighAlarm.Text
                    LowTempAlrt.Tag = dpSfpTempAlrtLow.Description & ": " & LowTempAlrt.Text
                    HiTempAlrt.Tag = dpSfpTempAlrtHi.Description & ": " & HiTempAlrt.Text
                    LowTempAlm.Tag = dpSfpTempAlmLow.Description & ": " & LowTempAlm.Text
                    HiTempAlm.Tag = dpSfpTempAlmHi.Description & ": " & HiTempAlm.Text

                    lblSfpTemperature.Tag = dpSfpTemp.Description
                    lblSfpOutputPower.Tag = dpSfpXmtPwr.Description
                    lblSfpLaserBias.Tag = dpSfpBias.Description
                    lblLowAlrt.Tag = dpSfpAlrtLow.Description
                    lblHighAlarm.Tag = dpSfpAlmHi.Description
                    lblLowTempAlrt.Tag = dpSfpTempAlrtLow.Description
                    lblHiTempAlm.Tag = dpSfpTempAlmHi.Description


                    ' Only the "AvgPwr" receive mode shows a level; any other mode shows "-" with
                    ' default colors and a disabled help text.
                    Dim myCType As Object = "AvgPwr"
                    If myRcvMode(0) = myCType Then
                        ' A status tag of 0 replaces the reading with "LOS"; any other tag shows
                        ' the value followed by its Units.
                        If dpSfpRcvStatus.ValueTag(myRcvStatus(0)) = 0 Then
                            SfpRcvLevel.Text = "LOS"
                        Else
                            SfpRcvLevel.Text = myRcvLvl(0) & " " & dpSfpRcvLvl.Units
                        End If

                        If m_AlertEnabled And m_PortEnabled Then
                            ' Tags 0 to 2 paint red with yellow text, 3 and 4 orange with black,
                            ' and 5 the default; any other tag leaves the colors from the previous
                            ' draw. For example, tag 3 gives orange with black text.
                            Select Case dpSfpRcvStatus.ValueTag(myRcvStatus(0))
                                Case Is = 0
                                    SfpRcvLevel.BackColor = Color.Red
                                    SfpRcvLevel.ForeColor = Color.Yellow
                                Case Is = 1, 2
                                    SfpRcvLevel.BackColor = Color.Red
                                    SfpRcvLevel.ForeColor = Color.Yellow
                                Case Is = 3, 4
                                    SfpRcvLevel.BackColor = Color.Orange
                                    SfpRcvLevel.ForeColor = Color.Black
                                Case Is = 5
                                    SfpRcvLevel.BackColor = SystemColors.Control
                                    SfpRcvLevel.ForeColor = Color.Black
                            End Select
                        Else
                            SfpRcvLevel.BackColor = SystemColors.Control
                            SfpRcvLevel.ForeColor = Color.Black
                        End If
                        SfpRcvLevel.Tag = dpSfpRcvLvl.Description & ": " & SfpRcvLevel.Text
                        lblSfpRcvLevel.Tag = dpSfpRcvLvl.Description
                    Else
                        SfpRcvLevel.Text = "-"
                        SfpRcvLevel.BackColor = SystemColors.Control
                        SfpRcvLevel.ForeColor = Color.Black
                        SfpRcvLevel.Tag = "disabled"
                        lblSfpRcvLevel.Tag = "disabled"
                    End If

                Else
                    hide8472()

                End If
            End If

        Catch ex As Exception
            ' A failure part way through leaves earlier labels updated and later ones as they
            ' were; the control stays enabled, unlike after a failure in Init.
            RaiseEvent PassError(ex, "SFP Data")

        End Try
    End Sub
    ''' <summary>
    ''' Public entry that blanks both field sets, the same as Reset.
    ''' </summary>
    Public Sub SfpClear()

        hideDmi()
        hide8472()
    End Sub
    ''' <summary>
    ''' Blanks the identification fields and their captions and sets their Tags to "disabled", which
    ''' CellEnter then raises as the help text.
    ''' </summary>
    Private Sub hideDmi()

        SfpVendor.Text = "-"
        SfpModel.Text = "-"
        SfpMode.Text = "-"
        SfpDistance.Text = "-"
        SfpWavelength.Text = "-"
        SfpConnector.Text = "-"
        SfpVendor.Tag = "disabled"
        SfpModel.Tag = "disabled"
        SfpMode.Tag = "disabled"
        SfpDistance.Tag = "disabled"
        SfpWavelength.Tag = "disabled"
        SfpConnector.Tag = "disabled"
        lblSfpMode.Tag = "disabled"
        lblSfpDistance.Tag = "disabled"
        lblSfpWavelength.Tag = "disabled"
        lblSfpConnector.Tag = "disabled"
    End Sub
    ''' <summary>
    ''' Blanks the diagnostic readings, thresholds and caption Tags and restores the receive-level
    ''' colors; it leaves the colors UpdateFieldColor set on temperature, output power and bias as
    ''' they are.
    ''' </summary>
    Private Sub hide8472()

        SfpTemperature.Text = "-"
        SfpOutputPower.Text = "-"
        SfpLaserBias.Text = "-"
        SfpRcvLevel.Text = "-"
        LowAlert.Text = "-"
        HighAlert.Text = "-"
        LowAlarm.Text = "-"
        HighAlarm.Text = "-"
        LowTempAlrt.Text = "-"
        HiTempAlrt.Text = "-"
        LowTempAlm.Text = "-"
        HiTempAlm.Text = "-"

        SfpTemperature.Tag = "disabled"
        SfpOutputPower.Tag = "disabled"
        SfpLaserBias.Tag = "disabled"
        SfpRcvLevel.Tag = "disabled"
        LowAlert.Tag = "disabled"
        HighAlert.Tag = "disabled"
        LowAlarm.Tag = "disabled"
        HighAlarm.Tag = "disabled"
        LowTempAlrt.Tag = "disabled"
        HiTempAlrt.Tag = "disabled"
        LowTempAlm.Tag = "disabled"
        HiTempAlm.Tag = "disabled"

        lblSfpTemperature.Tag = "disabled"
        lblSfpOutputPower.Tag = "disabled"
        lblSfpLaserBias.Tag = "disabled"
        lblSfpRcvLevel.Tag = "disabled"
        lblLowAlrt.Tag = "disabled"
        lblHighAlarm.Tag = "disabled"
        lblLowTempAlrt.Tag = "disabled"
        lblHiTempAlm.Tag = "disabled"

        SfpRcvLevel.BackColor = SystemColors.Control
        SfpRcvLevel.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Unlike the receive level, this uses only PortEnabled, and a status tag of 0 or one outside 1
    ''' to 5 keeps the previous colors. Any exception, such as a value that cannot be indexed, falls
    ''' back to default colors.
    ''' </summary>
    Private Sub UpdateFieldColor(ByVal myControl As Label, ByVal myDatapoint As IDatapoint, ByVal myvalue As Object)
        Try
            If m_PortEnabled Then
                Select Case myDatapoint.ValueTag(myvalue(0))
                    Case Is = 1, 2
                        myControl.BackColor = Color.Red
                        myControl.ForeColor = Color.Yellow
                    Case Is = 3, 4
                        myControl.BackColor = Color.Orange
                        myControl.ForeColor = Color.Black
                    Case Is = 5
                        myControl.BackColor = SystemColors.Control
                        myControl.ForeColor = Color.Black
                End Select
            Else
                myControl.BackColor = SystemColors.Control
                myControl.ForeColor = Color.Black
            End If
        Catch ex As Exception
            myControl.BackColor = SystemColors.Control
            myControl.ForeColor = Color.Black
        End Try

    End Sub

    ''' <summary>
    ''' sender must be a Label; its Tag becomes the help text, for example "disabled" after a hide
    ''' routine has run.
    ''' </summary>
    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange(CType(sender, Label).Tag)
    End Sub

    ''' <summary>
    ''' An empty string clears the help text whenever the pointer leaves any wired label.
    ''' </summary>
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent OnHelpDescriptionChange("")
    End Sub


End Class
