' Shows read-only port statistics for one subscription group of a unit in a grid of labels built
' in code, with each label's row and column encoded in its TabIndex. Init resolves every named
' datapoint to its position in the chosen group and caches the datapoints. RefreshFromArray then
' hands the group's value array to ReDraw, which reads values by those positions and fills each
' label according to its row and column. Changing valrevexGrpIndex after a successful Init calls
' Reset, so Init must run again before data shows. Hovering labels, headers or usage buttons
' raises OnHelpDescriptionChange, and caught exceptions go out through PassError.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Enums
Imports VALREVEX.Service.Extensions

''' <summary>
''' The control implements DatapointCustomControl but reports DatapointAccess.ReadOnly, and its
''' configure, undo, value-array and index-array members return zero or Nothing. Data therefore only
''' flows into it, through Init and RefreshFromArray.
''' </summary>
<CLSCompliant(False)> _
Public Class valrevexGbePortInfo
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region " Local variables "

    ''' <summary>
    ''' Datapoint names that Init looks up in the group. Each is paired with a dp field holding the
    ''' datapoint and an Index field holding its position. Left and Right names feed rows L1–L4 and
    ''' R1–R4, Drop names feed the Rear row and Top names the Top row. In each Av/Pk pair, the first
    ''' feeds a now usage column and the second a peak column.
    ''' </summary>
    Private Const nameStatusL As String = "StatusLeft"
    Private Const nameStatusR As String = "StatusRight"
    Private Const nameBerL As String = "B3BerLeft"
    Private Const nameBerR As String = "B3BerRight"
    Private Const nameCvL As String = "B3CountLeft"
    Private Const nameCvR As String = "B3CountRight"
    Private Const nameRateInL As String = "RateInLeftAv"
    Private Const nameRateInPkL As String = "RateInLeftPk"
    Private Const nameRateOutL As String = "RateOutLeftAv"
    Private Const nameRateOutPkL As String = "RateOutLeftPk"
    Private Const nameRateInR As String = "RateInRightAv"
    Private Const nameRateInPkR As String = "RateInRightPk"
    Private Const nameRateOutR As String = "RateOutRightAv"
    Private Const nameRateOutPkR As String = "RateOutRightPk"
    Private Const nameRateInRear As String = "RateInDropAv"
    Private Const nameRateInPkRear As String = "RateInDropPk"
    Private Const nameRateOutRear As String = "RateOutDropAv"
    Private Const nameRateOutPkRear As String = "RateOutDropPk"
    Private Const nameRateInTop As String = "RateInTopAv"
    Private Const nameRateInPkTop As String = "RateInTopPk"
    Private Const nameRateOutTop As String = "RateOutTopAv"
    Private Const nameRateOutPkTop As String = "RateOutTopPk"
    Private Const nameRingL As String = "RingLeft"
    Private Const nameRingR As String = "RingRight"
    Private Const nameNodeL As String = "NodeLeft"
    Private Const nameNodeR As String = "NodeRight"
    Private Const namePortL As String = "SpeSourceLeft"
    Private Const namePortR As String = "SpeSourceRight"
    ''' <summary>
    ''' Topology is read per pipe 0 to 3, and its ValueTag decides whether each left or right row
    ''' reports values.
    ''' </summary>
    Private Const nameTopology As String = "Topology"
    ''' <summary>
    ''' The NumSlots ValueTag for a pipe becomes the slot count that divides the BER figure and the
    ''' percent-mode usage figures.
    ''' </summary>
    Private Const namenumSlots As String = "NumSlots"
    ''' <summary>
    ''' Each Tdm assign value is read as an array of at least 24 entries for one pipe. ReDraw treats
    ''' the pipe as having slots when any entry equals "Assigned".
    ''' </summary>
    Private Const nameTdm1Assign As String = "Tdm1AssignSts"
    Private Const nameTdm2Assign As String = "Tdm2AssignSts"
    Private Const nameTdm3Assign As String = "Tdm3AssignSts"
    Private Const nameTdm4Assign As String = "Tdm4AssignSts"

    ''' <summary>
    ''' The 1-based group index, set through valrevexGrpIndex.
    ''' </summary>
    Private grpindex As Integer
    Private dpindex As Integer
    ''' <summary>
    ''' Datapoints cached by Init from the selected group. ReDraw uses them for ValueTag lookups,
    ''' help text and status colors, and the header hover handler reads their Description. They are
    ''' Nothing until Init assigns them.
    ''' </summary>
    Private dpStatusL As IDatapoint = Nothing
    Private dpStatusR As IDatapoint = Nothing
    Private dpBerL As IDatapoint = Nothing
    Private dpBerR As IDatapoint = Nothing
    Private dpCvL As IDatapoint = Nothing
    Private dpCvR As IDatapoint = Nothing
    Private dpRateInL As IDatapoint = Nothing
    Private dpRateInPkL As IDatapoint = Nothing
    Private dpRateOutL As IDatapoint = Nothing
    Private dpRateOutPkL As IDatapoint = Nothing
    Private dpRateInR As IDatapoint = Nothing
    Private dpRateInPkR As IDatapoint = Nothing
    Private dpRateOutR As IDatapoint = Nothing
    Private dpRateOutPkR As IDatapoint = Nothing
    Private dpRateInRear As IDatapoint = Nothing
    Private dpRateInPkRear As IDatapoint = Nothing
    Private dpRateOutRear As IDatapoint = Nothing
    Private dpRateOutPkRear As IDatapoint = Nothing
    Private dpRateInTop As IDatapoint = Nothing
    Private dpRateInPkTop As IDatapoint = Nothing
    Private dpRateOutTop As IDatapoint = Nothing
    Private dpRateOutPkTop As IDatapoint = Nothing
    Private dpRingL As IDatapoint = Nothing
    Private dpRingR As IDatapoint = Nothing
    Private dpNodeL As IDatapoint = Nothing
    Private dpNodeR As IDatapoint = Nothing
    Private dpPortL As IDatapoint = Nothing
    Private dpPortR As IDatapoint = Nothing
    Private dpTopology As IDatapoint = Nothing
    Private dpNumSlots As IDatapoint = Nothing
    Private dpTdm1Assign As IDatapoint = Nothing
    Private dpTdm2Assign As IDatapoint = Nothing
    Private dpTdm3Assign As IDatapoint = Nothing
    Private dpTdm4Assign As IDatapoint = Nothing

    ''' <summary>
    ''' Positions of each named datapoint in the group. The same numbers index both grp.Datapoints
    ''' in Init and the value array in ReDraw, so the array passed to RefreshFromArray must follow
    ''' the group's datapoint order.
    ''' </summary>
    Private StatusLIndex As Integer
    Private StatusRIndex As Integer
    Private BerLIndex As Integer
    Private BerRIndex As Integer
    Private CvLIndex As Integer
    Private CvRIndex As Integer
    Private RateInLIndex As Integer
    Private RateInPkLIndex As Integer
    Private RateOutLIndex As Integer
    Private RateOutPkLIndex As Integer
    Private RateInRIndex As Integer
    Private RateInPkRIndex As Integer
    Private RateOutRIndex As Integer
    Private RateOutPkRIndex As Integer
    Private RateInRearIndex As Integer
    Private RateInPkRearIndex As Integer
    Private RateOutRearIndex As Integer
    Private RateOutPkRearIndex As Integer
    Private RateInTopIndex As Integer
    Private RateInPkTopIndex As Integer
    Private RateOutTopIndex As Integer
    Private RateOutPkTopIndex As Integer
    Private RingLIndex As Integer
    Private RingRIndex As Integer
    Private NodeLIndex As Integer
    Private NodeRIndex As Integer
    Private PortLIndex As Integer
    Private PortRIndex As Integer
    Private TopologyIndex As Integer
    Private NumSlotsIndex As Integer
    Private Tdm1AssignIndex As Integer
    Private Tdm2AssignIndex As Integer
    Private Tdm3AssignIndex As Integer
    Private Tdm4AssignIndex As Integer

    Private IsNotActive As Boolean

    ''' <summary>
    ''' True only after Init finishes without an exception. The valrevexGrpIndex setter reads it to
    ''' decide whether the display needs clearing, and Reset sets it back to False.
    ''' </summary>
    Private m_Initialized As Boolean = False
    ' reset to false when new unit or group assigned

    Private isMouseOver(100) As Boolean

#End Region

    ''' <summary>
    ''' Builds the data grid at run time. Row i and column j get TabIndex 10*i + j, which ReDraw,
    ''' CellEnter and the reset loops decode back into row (TabIndex \ 10) and column (TabIndex Mod
    ''' 10). The largest value, 97, stays below the 100 cut-off those loops use to tell data labels
    ''' from other panel controls.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ' add bars, labels, etc on a regular basis

        For i = 0 To 9  ' Row
            For j = 0 To 9 ' Column
                Dim lineLetter As String
                If i < 4 Then
                    ' Rows 0–3 are the left pipes L1–L4 and rows 4–7 the right pipes R1–R4 (i = 5
                    ' gives "R2"). Row 8 is the rear drop and row 9 the top drop. The suffix keeps
                    ' every label name unique.
                    lineLetter = "L" & i + 1 ' Left
                ElseIf i < 8 Then
                    lineLetter = "R" & i - 3    ' Right
                ElseIf i = 8 Then
                    lineLetter = "Rear"
                Else
                    lineLetter = "Top"  ' Top
                End If
                ' create labels
                If (i < 8 And j < 7) Or (j > 2 And j < 7) Or (j > 6 And (i = 0 Or i = 4)) Then
                    Dim myLabel As New System.Windows.Forms.Label
                    myLabel.BorderStyle = BorderStyle.Fixed3D
                    myLabel.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)
                    myLabel.TextAlign = ContentAlignment.MiddleCenter
                    myLabel.Height = 18
                    ' Rows are 18 pixels tall and stack downward, with a 2-pixel gap before the
                    ' right block and another before the drop rows. For example, row 3 ends at 45
                    ' + 3*18 + 18 = 117 and row 4 starts at 47 + 4*18 = 119.
                    If i < 4 Then
                        myLabel.Top = 45 + i * myLabel.Height
                    ElseIf i < 8 Then
                        myLabel.Top = 47 + i * myLabel.Height
                    Else
                        myLabel.Top = 49 + i * myLabel.Height
                    End If
                    ' TabIndex carries the cell position, so changing this formula breaks every
                    ' place that decodes row and column from it.
                    myLabel.TabIndex = 10 * i + j
                    pnlPortInfo.Controls.Add(myLabel)
                    ' Each Left adds up the widths of the columns before it, starting at 110:
                    ' status 110, BER 167, CV 222, usage columns 261, 315, 369 and 424, ring 478,
                    ' node 516 and port 554. The usage-out peak column adds 55 rather than 54,
                    ' leaving a one-pixel gap before it.
                    Select Case j
                        Case 0 ' Status
                            myLabel.Name = "Status" & lineLetter
                            myLabel.Width = 57
                            myLabel.Left = 110
                        Case 1 ' Ber
                            myLabel.Name = "Ber" & lineLetter
                            myLabel.Width = 55
                            myLabel.Left = 110 + 57
                        Case 2 ' Cv
                            myLabel.Name = "Cv" & lineLetter
                            myLabel.Width = 39
                            myLabel.Left = 110 + 57 + 55
                        Case 3 ' UsageIn now
                            myLabel.Name = "UsageInNow" & lineLetter
                            myLabel.Left = 110 + 57 + 55 + 39
                            myLabel.Width = 54
                        Case 4 ' UsageIn peak
                            myLabel.Name = "UsageInPk" & lineLetter
                            myLabel.Width = 54
                            myLabel.Left = 110 + 57 + 55 + 39 + 54
                        Case 5 ' UsageOut now
                            myLabel.Name = "UsageOutNow" & lineLetter
                            myLabel.Width = 54
                            myLabel.Left = 110 + 57 + 55 + 39 + 54 + 54
                        Case 6 ' UsageOut peak
                            myLabel.Name = "UsageOutPk" & lineLetter
                            myLabel.Width = 54
                            myLabel.Left = 110 + 57 + 55 + 39 + 54 + 54 + 55
                        Case 7 ' Ring
                            myLabel.Name = "Ring" & lineLetter
                            If i < 4 Then
                                ' The ring, node and port cells ignore the row-based Top. The left
                                ' set sits 23 pixels below the top of row 0 (68) and the right set
                                ' 23 pixels below the top of row 4 (142), giving one cell per side
                                ' instead of one per pipe.
                                myLabel.Top = 45 + 0 * 18 + 23 '68
                            Else
                                myLabel.Top = 47 + 4 * 18 + 23 '142
                            End If
                            myLabel.Width = 38
                            myLabel.Left = 110 + 57 + 55 + 39 + 54 + 54 + 55 + 54
                        Case 8 ' Node
                            myLabel.Name = "Node" & lineLetter
                            If i < 4 Then
                                myLabel.Top = 45 + 0 * 18 + 23 '68
                            Else
                                myLabel.Top = 47 + 4 * 18 + 23 '142
                            End If
                            myLabel.Width = 38
                            myLabel.Left = 110 + 57 + 55 + 39 + 54 + 54 + 55 + 54 + 38
                        Case 9 ' Port
                            myLabel.Name = "Port" & lineLetter
                            If i < 4 Then
                                myLabel.Top = 45 + 0 * 18 + 23 '68
                            Else
                                myLabel.Top = 47 + 4 * 18 + 23 '142
                            End If
                            myLabel.Width = 64
                            myLabel.Left = 110 + 57 + 55 + 39 + 54 + 54 + 55 + 54 + 38 + 38
                    End Select
                    ' Every data label shares these hover handlers, which read the label's Tag as
                    ' help text and its TabIndex for the column.
                    AddHandler myLabel.MouseEnter, AddressOf CellEnter
                    AddHandler myLabel.MouseLeave, AddressOf CellLeave
                End If
            Next
        Next

    End Sub

#Region " Properties "


    ''' <summary>
    ''' Before Init has succeeded, the setter only stores the value. Afterwards it also calls Reset,
    ''' which blanks the data labels and drops m_Initialized, so the new group appears only after
    ''' Init runs again and reloads the datapoint positions.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description( _
    "The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
            ' Because Reset clears m_Initialized, a second index change before the next Init only
            ' stores the value.
            If m_Initialized Then Reset()
        End Set
    End Property

    ''' <summary>
    ''' Both return Nothing through the ByRef argument on every call, since a read-only display has
    ''' no values or indices to hand back.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

#End Region

#Region " Events "

    ''' <summary>
    ''' OnHelpDescriptionChange carries hover help text, and an empty string clears it. PassError
    ''' reports exceptions caught in Init, ReDraw and Clr_Bkgrnd, passing the control name joined
    ''' with the method name.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

#End Region

#Region " Interface "

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexLocOdu1Info
        End Get
    End Property

    ''' <summary>
    ''' Returns the same 1-based value stored by valrevexGrpIndex.
    ''' </summary>
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    ''' <summary>
    ''' Always 0: with read-only access there is nothing to configure.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return 0
    End Function

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Nothing converted to Short is 0, so the undo count is always zero.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing, as there are no datapoint-to-array mappings to report.
    ''' </summary>
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Returns 0 for any input. ReDraw's tag lookups go through the datapoints' own ValueTag, not
    ''' this method.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    ''' <summary>
    ''' ReadOnly tells the host that this control does not edit values, matching the empty
    ''' Configure, Undo and SetValue members.
    ''' </summary>
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadOnly
        End Get
    End Property

    ''' <summary>
    ''' Binds the control to one group of the unit given as Obj and draws Data at once when it is
    ''' supplied. Obj is converted implicitly to IUnit, so an object of another type throws, lands
    ''' in the Catch and disables the control. Nothing clears the display instead. Any exception in
    ''' the lookups takes the same Catch path.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim unit As IUnit = Obj
            ' A missing unit clears every data label and m_Initialized but keeps the previously
            ' cached datapoints and positions.
            If unit Is Nothing Then
                Reset()
                Exit Sub
            End If
            ' valrevexGrpIndex is 1-based, so a value of 1 selects Groups(0).
            Dim grp As IGroup = unit.Groups(grpindex - 1)

            ' Get control name indexes from group
            StatusLIndex = grp.DatapointIndexByName(nameStatusL)
            StatusRIndex = grp.DatapointIndexByName(nameStatusR)
            BerLIndex = grp.DatapointIndexByName(nameBerL)
            BerRIndex = grp.DatapointIndexByName(nameBerR)
            CvLIndex = grp.DatapointIndexByName(nameCvL)
            CvRIndex = grp.DatapointIndexByName(nameCvR)
            RateInLIndex = grp.DatapointIndexByName(nameRateInL)
            RateInPkLIndex = grp.DatapointIndexByName(nameRateInPkL)
            RateOutLIndex = grp.DatapointIndexByName(nameRateOutL)
            RateOutPkLIndex = grp.DatapointIndexByName(nameRateOutPkL)
            RateInRIndex = grp.DatapointIndexByName(nameRateInR)
            RateInPkRIndex = grp.DatapointIndexByName(nameRateInPkR)
            RateOutRIndex = grp.DatapointIndexByName(nameRateOutR)
            RateOutPkRIndex = grp.DatapointIndexByName(nameRateOutPkR)
            RateInRearIndex = grp.DatapointIndexByName(nameRateInRear)
            RateInPkRearIndex = grp.DatapointIndexByName(nameRateInPkRear)
            RateOutRearIndex = grp.DatapointIndexByName(nameRateOutRear)
            RateOutPkRearIndex = grp.DatapointIndexByName(nameRateOutPkRear)
            RateInTopIndex = grp.DatapointIndexByName(nameRateInTop)
            RateInPkTopIndex = grp.DatapointIndexByName(nameRateInPkTop)
            RateOutTopIndex = grp.DatapointIndexByName(nameRateOutTop)
            RateOutPkTopIndex = grp.DatapointIndexByName(nameRateOutPkTop)
            RingLIndex = grp.DatapointIndexByName(nameRingL)
            RingRIndex = grp.DatapointIndexByName(nameRingR)
            NodeLIndex = grp.DatapointIndexByName(nameNodeL)
            NodeRIndex = grp.DatapointIndexByName(nameNodeR)
            PortLIndex = grp.DatapointIndexByName(namePortL)
            PortRIndex = grp.DatapointIndexByName(namePortR)
            TopologyIndex = grp.DatapointIndexByName(nameTopology)
            NumSlotsIndex = grp.DatapointIndexByName(namenumSlots)
            ' These four positions point at the TDM assignment arrays that ReDraw scans to decide
            ' which pipes have slots.
            Tdm1AssignIndex = grp.DatapointIndexByName(nameTdm1Assign)
            Tdm2AssignIndex = grp.DatapointIndexByName(nameTdm2Assign)
            Tdm3AssignIndex = grp.DatapointIndexByName(nameTdm3Assign)
            Tdm4AssignIndex = grp.DatapointIndexByName(nameTdm4Assign)

            ' Get datapoints
            dpStatusL = grp.Datapoints(StatusLIndex)
            dpStatusR = grp.Datapoints(StatusRIndex)
            dpBerL = grp.Datapoints(BerLIndex)
            dpBerR = grp.Datapoints(BerRIndex)
            dpCvL = grp.Datapoints(CvLIndex)
            dpCvR = grp.Datapoints(CvRIndex)
            dpRateInL = grp.Datapoints(RateInLIndex)
            dpRateInR = grp.Datapoints(RateInRIndex)
            dpRateInPkL = grp.Datapoints(RateInPkLIndex)
            dpRateInPkR = grp.Datapoints(RateInPkRIndex)
            dpRateOutL = grp.Datapoints(RateOutLIndex)
            dpRateOutR = grp.Datapoints(RateOutRIndex)
            dpRateOutPkL = grp.Datapoints(RateOutPkLIndex)
            dpRateOutPkR = grp.Datapoints(RateOutPkRIndex)
            dpRateInRear = grp.Datapoints(RateInRearIndex)
            dpRateInPkRear = grp.Datapoints(RateInPkRearIndex)
            dpRateOutRear = grp.Datapoints(RateOutRearIndex)
            dpRateOutPkRear = grp.Datapoints(RateOutPkRearIndex)
            dpRateInTop = grp.Datapoints(RateInTopIndex)
            dpRateInPkTop = grp.Datapoints(RateInPkTopIndex)
            dpRateOutTop = grp.Datapoints(RateOutTopIndex)
            dpRateOutPkTop = grp.Datapoints(RateOutPkTopIndex)
            dpRingL = grp.Datapoints(RingLIndex)
            dpRingR = grp.Datapoints(RingRIndex)
            dpNodeL = grp.Datapoints(NodeLIndex)
            dpNodeR = grp.Datapoints(NodeRIndex)
            dpPortL = grp.Datapoints(PortLIndex)
            dpPortR = grp.Datapoints(PortRIndex)
            dpTopology = grp.Datapoints(TopologyIndex)
            dpNumSlots = grp.Datapoints(NumSlotsIndex)
            dpTdm1Assign = grp.Datapoints(Tdm1AssignIndex)
            dpTdm2Assign = grp.Datapoints(Tdm2AssignIndex)
            dpTdm3Assign = grp.Datapoints(Tdm3AssignIndex)
            dpTdm4Assign = grp.Datapoints(Tdm4AssignIndex)

            ' Initialize the custom control
            Me.Enabled = True
            ' Enabled must be True before RefreshFromArray, which skips drawing otherwise.
            ' Clr_Bkgrnd first returns every status cell to the system color, so a color left from
            ' a previous unit or group does not linger.
            Clr_Bkgrnd()
            ' With no Data, the labels keep their current text until the next RefreshFromArray.
            If Data IsNot Nothing Then
                RefreshFromArray(Data)
            End If

            ' This is set last, so any failure above leaves m_Initialized False, and later
            ' valrevexGrpIndex changes will not call Reset.
            m_Initialized = True
        Catch ex As System.Exception
            ' While Enabled is False, RefreshFromArray ignores every update, so a group whose
            ' lookups failed is not drawn with stale positions. Only a later successful Init
            ' enables the control again.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Entry point for fresh group values. The Enabled check ties drawing to a successful Init.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        If Me.Enabled Then
            ReDraw(Va)
        End If
    End Sub

    ''' <summary>
    ''' Nothing to cancel, as the control holds no edits.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
    End Sub

    ''' <summary>
    ''' Both outputs are Nothing: nothing was edited, so there is nothing to write back.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
    End Sub

    ''' <summary>
    ''' Undo has nothing to restore and returns Nothing for both outputs.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    ''' <summary>
    ''' Does nothing; values arrive only through RefreshFromArray.
    ''' </summary>
    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
    End Sub

    ''' <summary>
    ''' Blanks the text of every data label but leaves colors, tags and the hidden top-row cells as
    ''' ReDraw last set them. Errors inside the loop are ignored, and the Finally block clears
    ''' m_Initialized even if the loop fails part-way.
    ''' </summary>
    Public Sub Reset()
        Try

            ' Loop to clear all labels
            For Each ct As Control In pnlPortInfo.Controls
                ' The type check lets non-Label controls in the panel through untouched.
                If TypeOf ct Is Label Then
                    If ct.TabIndex < 100 Then ' blank all datafields, but not CBW settings
                        ct.Text = ""
                    End If
                End If
            Next
        Catch excpt As Exception
            ' do nothing

        Finally
            ' Running this in Finally means the flag drops even when clearing fails, so the next
            ' valrevexGrpIndex change does not call Reset on an unbound control.
            m_Initialized = False
            ' reset to false when new unit or group assigned
        End Try
    End Sub

    ''' <summary>
    ''' Same clearing loop as Reset, but m_Initialized is left alone, so the control stays bound to
    ''' its group and the next refresh refills the labels.
    ''' </summary>
    Private Sub ResetData()
        Try
            ' Loop to clear all datafields, but not CBW settings
            For Each ct As Control In pnlPortInfo.Controls
                If TypeOf ct Is Label Then
                    If ct.TabIndex < 100 Then
                        ct.Text = ""
                    End If
                End If
            Next
        Catch excpt As Exception
            ' do nothing
        End Try
    End Sub
#End Region

#Region " Private methods "

    ''' <summary>
    ''' Fills the data labels from one snapshot of group values. Each value read by position is used
    ''' as an array: entries 0–3 per pipe for left and right datapoints, entry 0 for the drop rates,
    ''' and 24 entries per TDM assignment. A Nothing snapshot returns at once. Any exception, such
    ''' as an array that is too short, goes out through PassError, leaving labels already drawn in
    ''' this pass updated and the rest unchanged.
    ''' </summary>
    Private Sub ReDraw(ByVal GroupData As Array)
        Try
            If GroupData Is Nothing Then Exit Sub

            ' okTopToReport and okToReport are set only on rows 0–3 and 4–7 respectively, and they
            ' carry their last value to the next label. Rows 8 and 9 never read them.
            Dim thumTriggered, peakTriggered, okTopToReport, okToReport As Boolean
            Dim thumVal, pipeNum As Integer
            ' tdm(k) ends True when pipe k (0–3) has at least one assigned slot. The same flag
            ' serves left row k and right row k + 4, and only indices 0 to 3 are set.
            Dim tdm(4) As Boolean

            Dim statusL As Object
            Dim statusR As Object
            Dim berL As Object
            Dim berR As Object
            Dim cvL As Object
            Dim cvR As Object
            Dim rateInL As Object
            Dim rateInPkL As Object
            Dim rateInR As Object
            Dim rateInPkR As Object
            Dim rateOutL As Object
            Dim rateOutPkL As Object
            Dim rateOutR As Object
            Dim rateOutPkR As Object
            Dim rateInRear As Object = Nothing
            Dim rateInPkRear As Object = Nothing
            Dim rateInTop As Object = Nothing
            Dim rateInPkTop As Object = Nothing
            Dim rateOutRear As Object = Nothing
            Dim rateOutPkRear As Object = Nothing
            Dim rateOutTop As Object = Nothing
            Dim rateOutPkTop As Object = Nothing
            Dim ringL As Object = Nothing
            Dim ringR As Object = Nothing
            Dim nodeL As Object
            Dim nodeR As Object
            Dim portL As Object
            Dim portR As Object
            Dim topology As Object
            Dim numSlots As Object
            Dim slotCount As Integer
            Dim tdm1Assign As Object
            Dim tdm2Assign As Object
            Dim tdm3Assign As Object
            Dim tdm4Assign As Object

            ' The Top rates are read like the others even though the Top row is drawn hidden
            ' without using them.
            statusL = GroupData(StatusLIndex)
            statusR = GroupData(StatusRIndex)
            berL = GroupData(BerLIndex)
            berR = GroupData(BerRIndex)
            cvL = GroupData(CvLIndex)
            cvR = GroupData(CvRIndex)
            rateInL = GroupData(RateInLIndex)
            rateInR = GroupData(RateInRIndex)
            rateInPkL = GroupData(RateInPkLIndex)
            rateInPkR = GroupData(RateInPkRIndex)
            rateOutL = GroupData(RateOutLIndex)
            rateOutR = GroupData(RateOutRIndex)
            rateOutPkL = GroupData(RateOutPkLIndex)
            rateOutPkR = GroupData(RateOutPkRIndex)
            rateInRear = GroupData(RateInRearIndex)
            rateInTop = GroupData(RateInTopIndex)
            rateInPkRear = GroupData(RateInPkRearIndex)
            rateInPkTop = GroupData(RateInPkTopIndex)
            rateOutRear = GroupData(RateOutRearIndex)
            rateOutTop = GroupData(RateOutTopIndex)
            rateOutPkRear = GroupData(RateOutPkRearIndex)
            rateOutPkTop = GroupData(RateOutPkTopIndex)
            ringL = GroupData(RingLIndex)
            ringR = GroupData(RingRIndex)
            nodeL = GroupData(NodeLIndex)
            nodeR = GroupData(NodeRIndex)
            portL = GroupData(PortLIndex)
            portR = GroupData(PortRIndex)
            topology = GroupData(TopologyIndex)
            numSlots = GroupData(NumSlotsIndex)
            tdm1Assign = GroupData(Tdm1AssignIndex)
            tdm2Assign = GroupData(Tdm2AssignIndex)
            tdm3Assign = GroupData(Tdm3AssignIndex)
            tdm4Assign = GroupData(Tdm4AssignIndex)

            ' Scans the 24 entries of each pipe's assignment array and stops at the first
            ' "Assigned". An array that is Nothing leaves the pipe False, so its cells show "-".
            ' For example, if only entry 5 of the third array reads "Assigned", tdm(2) becomes
            ' True and rows L3 and R3 report data.
            For k = 0 To 3
                tdm(k) = False
                For j = 0 To 23
                    ' Only the clause whose k matches the loop can be true, and AndAlso stops
                    ' before indexing an array that is Nothing.
                    If (k = 0 AndAlso tdm1Assign IsNot Nothing AndAlso tdm1Assign(j) = "Assigned") _
                    OrElse (k = 1 AndAlso tdm2Assign IsNot Nothing AndAlso tdm2Assign(j) = "Assigned") _
                    OrElse (k = 2 AndAlso tdm3Assign IsNot Nothing AndAlso tdm3Assign(j) = "Assigned") _
                    OrElse (k = 3 AndAlso tdm4Assign IsNot Nothing AndAlso tdm4Assign(j) = "Assigned") Then
                        tdm(k) = True
                        Exit For
                    End If
                Next
            Next

            ' Loop to write values into labels
            If topology IsNot Nothing Then
                ' Without a topology value, nothing is redrawn and the labels keep their old text.
                ' Every control with TabIndex below 100 is treated as a Label here, and row and
                ' column come from TabIndex as in the constructor.
                For Each ct As Control In pnlPortInfo.Controls
                    Dim whichPipe As Integer = ct.TabIndex
                    If whichPipe < 100 Then
                        Dim ctlLabel As Label = ct
                        ' thumVal holds the row and pipeNum the column. TabIndex 53, for example,
                        ' gives row 5 (right pipe R2, data entry 1) and column 3, usage-in now.
                        thumVal = whichPipe \ 10
                        pipeNum = whichPipe Mod 10

                        If thumVal < 4 Then
                            ' A left row reports when its pipe's topology tag is below 3 or equal
                            ' to 4.
                            Dim validTop As Integer = dpTopology.ValueTag(topology(thumVal))
                            okTopToReport = validTop < 3 Or validTop = 4
                        End If

                        If thumVal < 8 And thumVal > 3 Then
                            ' A right row checks the same pipe's topology but accepts any tag
                            ' below 4. Tag 3 therefore shows the right row and blanks the left
                            ' one, while tag 4 does the reverse.
                            Dim validTop As Integer = dpTopology.ValueTag(topology(thumVal - 4))
                            okToReport = validTop < 4
                        End If

                        ' thumTriggered turns True once any of the four pipes passes the left
                        ' test: CInt(True) is -1, so the integer Or stays nonzero and converts
                        ' back to True. For example, tags 5, 5, 3, 5 leave it False but make
                        ' peakTriggered True. Both flags depend only on topology, so every label
                        ' in a pass gets the same values.
                        thumTriggered = False
                        For k = 0 To 3
                            Dim validTop As Integer = dpTopology.ValueTag(topology(k))
                            Dim OkFlag As Integer = CInt(validTop < 3 Or validTop = 4)
                            thumTriggered = CInt(thumTriggered) Or OkFlag
                        Next
                        ' peakTriggered is the right-side counterpart, True when any pipe's tag is
                        ' below 4. It gates the right ring, node and port cells.
                        peakTriggered = False
                        For k = 0 To 3
                            Dim validTop As Integer = dpTopology.ValueTag(topology(k))
                            Dim OkFlag As Integer = CInt(validTop < 4)
                            peakTriggered = CInt(peakTriggered) Or OkFlag
                        Next

                        ' Each pipe column follows one pattern: "-" with a fixed help tag when the
                        ' pipe has no assigned slots, the value when the side's topology test
                        ' passes, and blank text and tag otherwise.
                        Select Case pipeNum
                            Case 0 ' status
                                If thumVal < 4 Then
                                    If Not tdm(thumVal) Then
                                        ' The "-" cases in every column reset the background to
                                        ' the system color, clearing any earlier status color.
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okTopToReport Then
                                            ' Text is set before setBackColor and
                                            ' getHelpDescription because both look up the status
                                            ' from the label's text.
                                            ctlLabel.Text = statusL(thumVal)
                                            ctlLabel.Tag = getHelpDescription(ctlLabel, dpStatusL)
                                            setBackColor(ctlLabel, dpStatusL)
                                        Else
                                            ' A blank cell also gets a blank tag, so hovering it
                                            ' sends an empty help string.
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                            ctlLabel.BackColor = SystemColors.Control
                                        End If
                                    End If
                                ElseIf thumVal < 8 Then
                                    ' Right rows 4–7 map to pipe thumVal - 4, so row 6 reads
                                    ' statusR(2) and tdm(2).
                                    If Not tdm(thumVal - 4) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okToReport Then
                                            ctlLabel.Text = statusR(thumVal - 4)
                                            ctlLabel.Tag = getHelpDescription(ctlLabel, dpStatusR)
                                            setBackColor(ctlLabel, dpStatusR)
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                            ctlLabel.BackColor = SystemColors.Control
                                        End If
                                    End If
                                End If
                            Case 1 ' Ber
                                ' The slot count comes from the pipe's NumSlots entry through its
                                ' ValueTag. Mod 4 maps right rows 4–7 onto the same pipes 0–3 as
                                ' the left rows.
                                slotCount = dpNumSlots.ValueTag(numSlots(thumVal Mod 4))
                                If thumVal < 4 Then
                                    If Not tdm(thumVal) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okTopToReport Then
                                            ' A positive count is multiplied by 4e-8, divided by
                                            ' the slot count and shown in scientific notation with
                                            ' one decimal: a count of 50 with 4 slots gives 4e-8 *
                                            ' 50 / 4 = 5e-7. A count of zero or less shows the
                                            ' fixed "< 1.0 e-6" text instead.
                                            If berL(thumVal) > 0 Then
                                                ctlLabel.Text = Format((4 * 10 ^ -8) * berL(thumVal) / slotCount, "0.0 e-0")
                                            Else
                                                ctlLabel.Text = "< 1.0 e-6"
                                            End If
                                            ' BER and CV cells take the datapoint's general
                                            ' description as help text and leave the background as
                                            ' it was.
                                            ctlLabel.Tag = dpBerL.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                ElseIf thumVal < 8 Then
                                    If Not tdm(thumVal - 4) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okToReport Then
                                            If berR(thumVal - 4) > 0 Then
                                                ctlLabel.Text = Format((4 * 10 ^ -8) * berR(thumVal - 4) / slotCount, "0.0 e-0")
                                            Else
                                                ctlLabel.Text = "< 1.0 e-6"
                                            End If
                                            ctlLabel.Tag = dpBerR.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                End If
                            Case 2 ' cv
                                If thumVal < 4 Then
                                    If Not tdm(thumVal) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okTopToReport Then
                                            ' The raw per-pipe count is shown without scaling.
                                            ctlLabel.Text = cvL(thumVal)
                                            ctlLabel.Tag = dpCvL.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                ElseIf thumVal < 8 Then
                                    If Not tdm(thumVal - 4) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okToReport Then
                                            ctlLabel.Text = cvR(thumVal - 4)
                                            ctlLabel.Tag = dpCvR.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                End If
                            Case 3 ' usageInNow
                                ' Rows 8 and 9 also read a NumSlots entry here (pipes 0 and 1),
                                ' but only rows 0–7 use the count.
                                slotCount = dpNumSlots.ValueTag(numSlots(thumVal Mod 4))
                                If thumVal < 4 Then
                                    If Not tdm(thumVal) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okTopToReport Then
                                            ' The raw rate is scaled by 12/625, and in percent
                                            ' mode that result is doubled and divided by the slot
                                            ' count. For example, raw 1250 gives 12 * 1250 / 625 =
                                            ' 24.00, and with 6 slots 2 * 24 / 6 = 8.00. The
                                            ' "##0.00" format always shows at least one integer
                                            ' digit and two decimals.
                                            Dim myRate As Double = 12.0 * rateInL(thumVal) / 625
                                            If btnUsageInMode.Checked Then ' convert to %
                                                myRate = 2 * myRate / slotCount
                                            End If
                                            ctlLabel.Text = Format(myRate, "##0.00")
                                            ctlLabel.Tag = dpRateInL.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                ElseIf thumVal < 8 Then
                                    If Not tdm(thumVal - 4) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okToReport Then
                                            Dim myRate As Double = 12.0 * rateInR(thumVal - 4) / 625
                                            If btnUsageInMode.Checked Then ' convert to %
                                                myRate = 2 * myRate / slotCount
                                            End If
                                            ctlLabel.Text = Format(myRate, "##0.00")
                                            ctlLabel.Tag = dpRateInR.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                ElseIf thumVal = 8 Then
                                    ' The rear drop row reads entry 0 of its rate array and scales
                                    ' by 10/625, and percent mode divides by 10, ignoring the slot
                                    ' count. For example, raw 625 gives 10.00, or 1.00 in percent
                                    ' mode. The rear row needs no TDM assignment or topology
                                    ' check.
                                    Dim myRate As Double = 10.0 * rateInRear(0) / 625
                                    If btnUsageInMode.Checked Then ' convert to %
                                        myRate = myRate / 10
                                    End If
                                    ctlLabel.Text = Format(myRate, "##0.00")
                                    ctlLabel.Tag = dpRateInRear.Description
                                Else ' top
                                    ' The top drop row is disabled and hidden on every draw, and
                                    ' Reset only clears text, so the row does not reappear.
                                    ctlLabel.Text = "-"
                                    ctlLabel.Tag = "future feature"
                                    ctlLabel.Enabled = False
                                    ctlLabel.Visible = False
                                End If
                            Case 4 ' usageInPk
                                slotCount = dpNumSlots.ValueTag(numSlots(thumVal Mod 4))
                                If thumVal < 4 Then
                                    If Not tdm(thumVal) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okTopToReport Then
                                            ' Peak values use the same scaling and percent
                                            ' conversion as the current values in column 3.
                                            Dim myRate As Double = 12.0 * rateInPkL(thumVal) / 625
                                            If btnUsageInMode.Checked Then ' convert to %
                                                myRate = 2 * myRate / slotCount
                                            End If
                                            ctlLabel.Text = Format(myRate, "##0.00")
                                            ctlLabel.Tag = dpRateInPkL.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                ElseIf thumVal < 8 Then
                                    If Not tdm(thumVal - 4) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okToReport Then
                                            Dim myRate As Double = 12.0 * rateInPkR(thumVal - 4) / 625
                                            If btnUsageInMode.Checked Then ' convert to %
                                                myRate = 2 * myRate / slotCount
                                            End If
                                            ctlLabel.Text = Format(myRate, "##0.00")
                                            ctlLabel.Tag = dpRateInPkR.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                ElseIf thumVal = 8 Then ' rear
                                    ' The rear peak uses the same 10/625 scaling and divide-by-10
                                    ' percent mode as the rear current value.
                                    Dim myRate As Double = 10.0 * rateInPkRear(0) / 625
                                    If btnUsageInMode.Checked Then ' convert to %
                                        myRate = myRate / 10
                                    End If
                                    ctlLabel.Text = Format(myRate, "##0.00")
                                    ctlLabel.Tag = dpRateInPkRear.Description
                                Else ' top
                                    ctlLabel.Text = "-"
                                    ctlLabel.Tag = "future feature"
                                    ctlLabel.Enabled = False
                                    ctlLabel.Visible = False
                                End If
                            Case 5 ' usageOutNow
                                slotCount = dpNumSlots.ValueTag(numSlots(thumVal Mod 4))
                                If thumVal < 4 Then
                                    If Not tdm(thumVal) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okTopToReport Then
                                            Dim myRate As Double = 12.0 * rateOutL(thumVal) / 625
                                            ' Usage-out columns follow the Usage-Out button,
                                            ' independently of the Usage-In one.
                                            If btnUsageOutMode.Checked Then ' convert to %
                                                myRate = 2 * myRate / slotCount
                                            End If
                                            ctlLabel.Text = Format(myRate, "##0.00")
                                            ctlLabel.Tag = dpRateOutL.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                ElseIf thumVal < 8 Then
                                    If Not tdm(thumVal - 4) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okToReport Then
                                            Dim myRate As Double = 12.0 * rateOutR(thumVal - 4) / 625
                                            If btnUsageOutMode.Checked Then ' convert to %
                                                myRate = 2 * myRate / slotCount
                                            End If
                                            ctlLabel.Text = Format(myRate, "##0.00")
                                            ctlLabel.Tag = dpRateOutR.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                ElseIf thumVal = 8 Then ' rear
                                    Dim myRate As Double = 10.0 * rateOutRear(0) / 625
                                    If btnUsageOutMode.Checked Then ' convert to %
                                        myRate = myRate / 10
                                    End If
                                    ctlLabel.Text = Format(myRate, "##0.00")
                                    ctlLabel.Tag = dpRateOutRear.Description
                                Else ' top
                                    ctlLabel.Text = "-"
                                    ctlLabel.Tag = "future feature"
                                    ctlLabel.Enabled = False
                                    ctlLabel.Visible = False
                                End If
                            Case 6 ' usageOutPk
                                slotCount = dpNumSlots.ValueTag(numSlots(thumVal Mod 4))
                                If thumVal < 4 Then
                                    If Not tdm(thumVal) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okTopToReport Then
                                            Dim myRate As Double = 12.0 * rateOutPkL(thumVal) / 625
                                            If btnUsageOutMode.Checked Then ' convert to %
                                                myRate = 2 * myRate / slotCount
                                            End If
                                            ctlLabel.Text = Format(myRate, "##0.00")
                                            ctlLabel.Tag = dpRateOutPkL.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                ElseIf thumVal < 8 Then
                                    If Not tdm(thumVal - 4) Then
                                        ctlLabel.Text = "-"
                                        ctlLabel.Tag = "No Slots assigned to this TDM pipe"
                                        ctlLabel.BackColor = SystemColors.Control
                                    Else
                                        If okToReport Then
                                            Dim myRate As Double = 12.0 * rateOutPkR(thumVal - 4) / 625
                                            If btnUsageOutMode.Checked Then ' convert to %
                                                myRate = 2 * myRate / slotCount
                                            End If
                                            ctlLabel.Text = Format(myRate, "##0.00")
                                            ctlLabel.Tag = dpRateOutPkR.Description
                                        Else
                                            ctlLabel.Text = ""
                                            ctlLabel.Tag = ""
                                        End If
                                    End If
                                ElseIf thumVal = 8 Then ' rear
                                    Dim myRate As Double = 10.0 * rateOutPkRear(0) / 625
                                    If btnUsageOutMode.Checked Then ' convert to %
                                        myRate = myRate / 10
                                    End If
                                    ctlLabel.Text = Format(myRate, "##0.00")
                                    ctlLabel.Tag = dpRateOutPkRear.Description
                                Else ' top
                                    ctlLabel.Text = "-"
                                    ctlLabel.Tag = "future feature"
                                    ctlLabel.Enabled = False
                                    ctlLabel.Visible = False
                                End If
                            Case 7 ' ring
                                If thumVal < 4 Then
                                    ' Ring, node and port cells exist only on rows 0 and 4, so the
                                    ' left side reads entry 0 and the right side entry thumVal - 4
                                    ' = 0. The left cell needs any pipe to pass the left topology
                                    ' test, and a "Clock Fail" status on pipe 0 of that side
                                    ' blanks the cell. Unlike the other columns, there is no TDM
                                    ' assignment check.
                                    If thumTriggered And statusL(thumVal) <> "Clock Fail" Then
                                        ' A ring number of 0 is shown as "?".
                                        If ringL(thumVal) = 0 Then
                                            ctlLabel.Text = "?"
                                        Else
                                            ctlLabel.Text = ringL(thumVal)
                                        End If
                                        ctlLabel.Tag = dpRingL.Description
                                    Else
                                        ctlLabel.Text = ""
                                        ctlLabel.Tag = ""
                                    End If
                                ElseIf thumVal < 8 Then
                                    ' The right cell is gated by peakTriggered and pipe 0's right
                                    ' status, not by okToReport.
                                    If peakTriggered And statusR(thumVal - 4) <> "Clock Fail" Then
                                        If ringR(thumVal - 4) = 0 Then
                                            ctlLabel.Text = "?"
                                        Else
                                            ctlLabel.Text = ringR(thumVal - 4)
                                        End If
                                        ctlLabel.Tag = dpRingR.Description
                                    Else
                                        ctlLabel.Text = ""
                                        ctlLabel.Tag = ""
                                    End If
                                End If
                            Case 8 ' node
                                If thumVal < 4 Then
                                    If thumTriggered And statusL(thumVal) <> "Clock Fail" Then
                                        ' Node cells follow the ring rules exactly, including "?"
                                        ' for 0.
                                        If nodeL(thumVal) = 0 Then
                                            ctlLabel.Text = "?"
                                        Else
                                            ctlLabel.Text = nodeL(thumVal)
                                        End If
                                        ctlLabel.Tag = dpNodeL.Description
                                    Else
                                        ctlLabel.Text = ""
                                        ctlLabel.Tag = ""
                                    End If
                                ElseIf thumVal < 8 Then
                                    If peakTriggered And statusR(thumVal - 4) <> "Clock Fail" Then
                                        If nodeR(thumVal - 4) = 0 Then
                                            ctlLabel.Text = "?"
                                        Else
                                            ctlLabel.Text = nodeR(thumVal - 4)
                                        End If
                                        ctlLabel.Tag = dpNodeR.Description
                                    Else
                                        ctlLabel.Text = ""
                                        ctlLabel.Tag = ""
                                    End If
                                End If

                            Case 9 ' port
                                If thumVal < 4 Then
                                    If thumTriggered And statusL(thumVal) <> "Clock Fail" Then
                                        ' Port text is the raw value. Help comes from the
                                        ' allowed-value description when the text matches one, and
                                        ' otherwise from the datapoint description.
                                        ctlLabel.Text = portL(thumVal)
                                        ctlLabel.Tag = getHelpDescription(ctlLabel, dpPortL)
                                    Else
                                        ctlLabel.Text = ""
                                        ctlLabel.Tag = ""
                                    End If
                                ElseIf thumVal < 8 Then
                                    If peakTriggered And statusR(thumVal - 4) <> "Clock Fail" Then
                                        ctlLabel.Text = portR(thumVal - 4)
                                        ctlLabel.Tag = getHelpDescription(ctlLabel, dpPortR)
                                    Else
                                        ctlLabel.Text = ""
                                        ctlLabel.Tag = ""
                                    End If
                                End If

                        End Select
                    End If
                Next
            End If
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the background of every status cell (column 0) to the system color, leaving other
    ''' columns and all fore colors as they are. Init calls it before the first draw of a new group.
    ''' </summary>
    Private Sub Clr_Bkgrnd()
        Try

            Dim whichPipe, thumVal, pipeNum As Integer

            ' Loop to write values into labels
            For Each ct As Control In pnlPortInfo.Controls

                whichPipe = ct.TabIndex
                If whichPipe < 100 Then
                    Dim ctlLabel As Label = ct
                    thumVal = whichPipe \ 10
                    pipeNum = whichPipe Mod 10

                    If pipeNum = 0 Then
                        ctlLabel.BackColor = System.Drawing.SystemColors.Control
                    End If

                End If

            Next
        Catch ex As System.Exception
            RaiseEvent PassError(ex, Me.Name & ".ClrBkgrnd")
        End Try
    End Sub

    ''' <summary>
    ''' Colors a status cell from the datapoint's ValueStatus for the label's current text, so Text
    ''' must be set before the call. A status not listed leaves both colors unchanged, so the cell
    ''' keeps its previous colors.
    ''' </summary>
    Private Sub setBackColor(ByVal myLabel As Label, ByVal myDp As IDatapoint)
        Select Case myDp.ValueStatus(myLabel.Text)
            Case DatapointValueStatus.CondFail
                myLabel.BackColor = Color.Lime
                myLabel.ForeColor = Color.Black
            Case DatapointValueStatus.CommFail
                myLabel.BackColor = Color.Red
                myLabel.ForeColor = Color.Yellow
            Case DatapointValueStatus.CpuFail
                myLabel.BackColor = Color.Orange
                myLabel.ForeColor = Color.Black
            Case DatapointValueStatus.Exercising
                myLabel.BackColor = Color.Yellow
                myLabel.ForeColor = Color.Black
            Case DatapointValueStatus.Local
                myLabel.BackColor = Color.LightSkyBlue
                myLabel.ForeColor = Color.Black
            Case DatapointValueStatus.NotReady
                myLabel.BackColor = Color.Cornsilk
                myLabel.ForeColor = Color.Red
            Case DatapointValueStatus.Normal
                myLabel.BackColor = SystemColors.Control
                myLabel.ForeColor = Color.Black
            Case Else
                ' do nothing
        End Select
    End Sub

    ''' <summary>
    ''' Uses the per-value description when the label text is one of the datapoint's allowed values,
    ''' and the datapoint's general description when AllowedValueIndex returns -1.
    ''' </summary>
    Private Function getHelpDescription(ByVal myLabel As Label, ByVal myDp As IDatapoint) As String
        Dim avIndex As Integer = myDp.AllowedValueIndex(myLabel.Text)
        If avIndex = -1 Then
            getHelpDescription = myDp.Description
        Else
            getHelpDescription = myDp.AllowedValueDescription(avIndex)
        End If
    End Function

#End Region

#Region " Local controls "

    ''' <summary>
    ''' Runs on Click and reads Checked only to relabel the button with the unit now in force.
    ''' ReDraw(Nothing) returns at once, so the usage cells take the new unit on the next
    ''' RefreshFromArray. Hover help switches at once, because CellEnter reads Checked live.
    ''' Exceptions end the handler silently.
    ''' </summary>
    Private Sub btnUsageInMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUsageInMode.Click
        Try
            If btnUsageInMode.Checked = True Then
                btnUsageInMode.Text = "Usage-In - %"
            Else
                btnUsageInMode.Text = "Usage-In - Mb/s"
            End If
            ReDraw(Nothing)
        Catch
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Same behaviour as the Usage-In handler, for the two usage-out columns.
    ''' </summary>
    Private Sub btnUsageOutMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUsageOutMode.Click
        Try
            If btnUsageOutMode.Checked = True Then
                btnUsageOutMode.Text = "Usage-Out - %"
            Else
                btnUsageOutMode.Text = "Usage-Out - Mb/s"
            End If
            ReDraw(Nothing)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sends the hovered label's Tag as help text. In usage columns 3–4 or 5–6, when the matching
    ''' button is checked, "(Mb/s)" in the description becomes "(%)" to match the numbers shown. If
    ''' such a label's Tag is Nothing because it was never drawn, Replace throws and the Catch sends
    ''' an empty string.
    ''' </summary>
    Private Sub CellEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim Thum As Integer
            Dim newText As String
            ' Only the constructor's data labels are wired to this handler, so the sender is
            ' always one of them.
            Dim datafieldLabel As Label = sender
            Dim dpText As String = datafieldLabel.Tag()

            ' blank labels have tags with empty string values

            newText = dpText
            ' Thum is the column, so 3 and 4 are the usage-in pair and 5 and 6 the usage-out pair.
            Thum = datafieldLabel.TabIndex Mod 10

            If Thum > 2 And Thum < 5 And btnUsageInMode.Checked Then
                newText = newText.Replace("(Mb/s)", "(%)")
            End If
            If Thum > 4 And Thum < 7 And btnUsageOutMode.Checked Then
                newText = newText.Replace("(Mb/s)", "(%)")
            End If

            ' isMouseOver has 101 entries, covering every TabIndex up to 97.
            isMouseOver(datafieldLabel.TabIndex) = True

            RaiseEvent OnHelpDescriptionChange(newText)
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange("")
        End Try

    End Sub
    ''' <summary>
    ''' Marks the label as no longer hovered and sends an empty help string.
    ''' </summary>
    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim datafieldLabel As Label = sender
        ' clear pop-up help
        isMouseOver(datafieldLabel.TabIndex) = False
        RaiseEvent OnHelpDescriptionChange("")
    End Sub


    ''' <summary>
    ''' The help text names what a click will do, so it states the unit opposite to the current one.
    ''' </summary>
    Private Sub btnUsageInMode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUsageInMode.MouseEnter
        Try

            If btnUsageInMode.Checked = True Then
                RaiseEvent OnHelpDescriptionChange("Click to change Usage-In displays to Mb/s")
            Else
                RaiseEvent OnHelpDescriptionChange("Click to change Usage-In displays to %")
            End If
        Catch
        End Try
    End Sub
    Private Sub btnUsageOutMode_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUsageOutMode.MouseEnter
        Try
            If btnUsageOutMode.Checked = True Then
                RaiseEvent OnHelpDescriptionChange("Click to change Usage-Out displays to Mb/s")
            Else
                RaiseEvent OnHelpDescriptionChange("Click to change Usage-Out displays to %")
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Shared by both usage buttons; leaving either clears the help.
    ''' </summary>
    Private Sub btnUsageMode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUsageOutMode.MouseLeave, btnUsageInMode.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    ''' <summary>
    ''' Any sender other than lblSideL is taken as the right side.
    ''' </summary>
    Private Sub Side_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSideR.MouseEnter, lblSideL.MouseEnter
        If sender Is lblSideL Then
            RaiseEvent OnHelpDescriptionChange("Port information for left line port")
        Else
            RaiseEvent OnHelpDescriptionChange("Port information for right line port")
        End If
    End Sub
    ''' <summary>
    ''' The final Else covers lblL4, as the handler is wired to the four left labels only.
    ''' </summary>
    Private Sub Left_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblL1.MouseEnter, lblL2.MouseEnter, lblL3.MouseEnter, lblL4.MouseEnter
        If sender Is lblL1 Then
            RaiseEvent OnHelpDescriptionChange("Line side information for left TDM pipe #1")
        ElseIf sender Is lblL2 Then
            RaiseEvent OnHelpDescriptionChange("Line side information for left TDM pipe #2")
        ElseIf sender Is lblL3 Then
            RaiseEvent OnHelpDescriptionChange("Line side information for left TDM pipe #3")
        Else
            RaiseEvent OnHelpDescriptionChange("Line side information for left TDM pipe #4")
        End If
    End Sub
    ''' <summary>
    ''' Same mapping for the right labels, with the final Else covering lblR4.
    ''' </summary>
    Private Sub Right_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblR1.MouseEnter, lblR2.MouseEnter, lblR3.MouseEnter, lblR4.MouseEnter
        If sender Is lblR1 Then
            RaiseEvent OnHelpDescriptionChange("Line side information for Right pipe TDM #1")
        ElseIf sender Is lblR2 Then
            RaiseEvent OnHelpDescriptionChange("Line side information for Right TDM pipe #2")
        ElseIf sender Is lblR3 Then
            RaiseEvent OnHelpDescriptionChange("Line side information for Right TDM pipe #3")
        Else
            RaiseEvent OnHelpDescriptionChange("Line side information for Right TDM pipe #4")
        End If
    End Sub
    ''' <summary>
    ''' Leaving any row or side caption clears the help text.
    ''' </summary>
    Private Sub LR_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblR1.MouseLeave, lblR2.MouseLeave, lblR3.MouseLeave, lblR4.MouseLeave, _
            lblL1.MouseLeave, lblL2.MouseLeave, lblL3.MouseLeave, lblL4.MouseLeave, lblSideL.MouseLeave, lblSideR.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")

    End Sub
    ''' <summary>
    ''' Column headers show the left-side datapoint descriptions, which stand for both sides. Before
    ''' Init the datapoints are Nothing, so reading Description throws and the Catch leaves myText
    ''' empty. Any header not matched earlier, lblTop included, gets the top drop text.
    ''' </summary>
    Private Sub Title_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNode.MouseEnter, lblRing.MouseEnter, lblStatus.MouseEnter, _
        lblBer.MouseEnter, lblCv.MouseEnter, lblUsageInNow.MouseEnter, lblUsageInPk.MouseEnter, lblUsageOutNow.MouseEnter, _
        lblUsageOutPeak.MouseEnter, lblPort.MouseEnter, lblDrop.MouseEnter, lblTop.MouseEnter
        Dim myText As String = ""
        Try
        If sender Is lblStatus Then
            myText = dpStatusL.Description
        ElseIf sender Is lblBer Then
            myText = dpBerL.Description
        ElseIf sender Is lblCv Then
            myText = dpCvL.Description
        ElseIf sender Is lblUsageInNow Then
            myText = dpRateInL.Description
        ElseIf sender Is lblUsageInPk Then
            myText = dpRateInPkL.Description
        ElseIf sender Is lblUsageOutNow Then
            myText = dpRateOutL.Description
        ElseIf sender Is lblUsageOutPeak Then
            myText = dpRateOutPkL.Description
        ElseIf sender Is lblRing Then
            myText = dpRingL.Description
        ElseIf sender Is lblNode Then
            myText = dpNodeL.Description
        ElseIf sender Is lblPort Then
            myText = dpPortL.Description
        ElseIf sender Is lblDrop Then
            myText = "Usage data for rear drop port"
        Else
            myText = "Usage data for top drop port"
        End If
        Catch
        End Try
        ' Raised outside the Try, so hovering a header always updates the help, even if only to an
        ' empty string.
        RaiseEvent OnHelpDescriptionChange(myText)
    End Sub
    ''' <summary>
    ''' Leaving any column header clears the help text.
    ''' </summary>
    Private Sub Title_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNode.MouseLeave, lblRing.MouseLeave, lblStatus.MouseLeave, _
        lblBer.MouseLeave, lblCv.MouseLeave, lblUsageInNow.MouseLeave, lblUsageInPk.MouseLeave, lblUsageOutNow.MouseLeave, _
        lblUsageOutPeak.MouseLeave, lblPort.MouseLeave, lblDrop.MouseLeave, lblTop.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")

    End Sub
#End Region

End Class
