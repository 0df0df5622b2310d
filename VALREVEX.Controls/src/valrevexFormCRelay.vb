' Edits one subscription group of device datapoints: a major, a minor and a remote bit mask, an
' alarm-cutoff flag, an alert-on-local-aux-alarm flag and a Defaults command. It also shows three
' read-only status values. Init finds each datapoint's position in the group by name, and
' RefreshFromArray copies polled values into paired loaded (Val) and pending (Now) fields; Redraw
' then paints the radio buttons and check boxes from the Now fields with their change handlers
' detached. User clicks rebuild the Now masks from the controls, and any Now differing from its
' Val marks the control edited. Configure turns those differences into value and index arrays and
' pushes an undo record; ConfigureDone promotes Now to Val on success or pops the record on
' failure, and Undo pops it for resending.
Option Strict On
Option Explicit On

Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Public Class valrevexFormCRelay
    Inherits System.Windows.Forms.UserControl
#Region "Declarations"
#Region "Interface Implementation"
    Implements DatapointCustomControl
#End Region

    ''' <summary>
    ''' One-based subscription group index. Init subtracts 1 before every datapoint lookup, so this
    ''' must be assigned (through valrevexGrpIndex) before Init runs.
    ''' </summary>
    Private m_grpindex As Integer = 0       'group index for each command
    ''' <summary>
    ''' Zero-based positions of each datapoint inside the group data, filled by Init from
    ''' DatapointIndexByName. They are used both to read GroupData and to tag outgoing values, and
    ''' SetValue compares an incoming one-based index minus 1 against them.
    ''' </summary>
    Private m_dpMaskMajorIndex As Integer
    Private m_dpMaskMinorIndex As Integer
    Private m_dpMaskRemoteIndex As Integer
    Private m_dpAlarmCutoffIndex As Integer
    Private m_dpAlertOnLocalAuxAlarmIndex As Integer
    Private m_dpDefaultsIndex As Integer
    Private m_dpMajorStatusIndex As Integer
    Private m_dpMinorStatusIndex As Integer
    Private m_dpSentinelStatusIndex As Integer

    ''' <summary>
    ''' Each setting is held twice: the Val field is the value last read from the device or last
    ''' confirmed by a successful configure, and the Now field is the pending value shown in the
    ''' controls. Edited state is never stored; IsAnyEdited and the Edited properties compare each
    ''' Now with its Val.
    ''' </summary>
    Private m_MaskMajorVal As Integer = 0
    Private m_MaskMajorNow As Integer = 0
    Private m_MaskMinorVal As Integer = 0
    Private m_MaskMinorNow As Integer = 0
    Private m_MaskRemoteVal As Integer = 0
    Private m_MaskRemoteNow As Integer = 0
    Private m_AlarmCutoffVal As Boolean = False
    Private m_AlarmCutoffNow As Boolean = False
    Private m_AlertOnLocalAuxAlarmVal As Boolean = False
    Private m_AlertOnLocalAuxAlarmNow As Boolean = False
    ''' <summary>
    ''' When set, Configure sends the single Defaults datapoint with value True instead of the
    ''' individual fields. It is set by the Defaults button and by CheckDefaultsSetting, and cleared
    ''' by any individual control change, Cancel, Undo, Reset, ResetData or a successful configure.
    ''' </summary>
    Private m_Defaults As Boolean = False
    ''' <summary>
    ''' Only selects the label text for the two DS0 rows in the IsSdh setter; no datapoint handling
    ''' reads it.
    ''' </summary>
    Private m_IsSdh As Boolean = False

#Region "Undo Variables for Custom Control Save"
    ''' <summary>
    ''' All 19 radio buttons. UpdateRbCurrentValues and RbValueEdited identify each button by its
    ''' TabIndex (1 to 19), not by its array slot, so those TabIndex values must keep matching the
    ''' mask bits that UpdateRbView reads for the same button.
    ''' </summary>
    Private m_RadioButtons(18) As RadioButtonColored
    ''' <summary>
    ''' All eight Sentinel check boxes, each mapped by TabIndex 20 to 27 onto one bit of the remote
    ''' mask in UpdateSentinelView, UpdateSentinelCurrentValues and SentinelEdited.
    ''' </summary>
    Private m_CheckBoxesSentinel(7) As CheckBoxColored

    ''' <summary>
    ''' Parallel undo stacks. Each Configure appends one values array and one matching N-by-2
    ''' indices array; Undo, a failed ConfigureDone and Reset remove from the end. The two
    ''' collections therefore stay the same length, and their last items belong together.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection

    ''' <summary>
    ''' Raised after a user action, the Defaults button or SetValue leaves at least one setting
    ''' differing from its loaded value. It is not raised when a change brings everything back to
    ''' what was loaded.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
#End Region
    Public Event OnHelpDescriptionChange(ByVal sender As String) Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

#End Region

#Region "Constructor"
    ''' <summary>
    ''' Collects the designer controls into the two arrays and attaches one CheckedChanged handler
    ''' per control. Every later programmatic update removes and re-adds these handlers as a pair,
    ''' so each control keeps exactly one subscription.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_RadioButtons(0) = CdaxAlarm1
        ' Index order fixes the order in which UpdateRbCurrentValues applies each checked button's
        ' OR or AND step. SetRbBackAndForeColor loops over indices 0 to 18, so the array must keep
        ' exactly these 19 entries.
        m_RadioButtons(1) = CdaxAlarm2
        m_RadioButtons(2) = CdaxAlert1
        m_RadioButtons(3) = CdaxAlert2
        m_RadioButtons(4) = CdaxAlert3
        m_RadioButtons(5) = CdaxTest1
        m_RadioButtons(6) = CdaxTest2
        m_RadioButtons(7) = Ds0UnitAlarm1
        m_RadioButtons(8) = Ds0UnitAlarm2
        m_RadioButtons(9) = Ds0UnitTest1
        m_RadioButtons(10) = Ds0UnitTest2
        m_RadioButtons(11) = PowerAlarm1
        m_RadioButtons(12) = PowerAlarm2
        m_RadioButtons(13) = AuxAlarm1
        m_RadioButtons(14) = AuxAlarm2
        m_RadioButtons(15) = AuxAlarm3
        m_RadioButtons(16) = CompanionAlarm1
        m_RadioButtons(17) = CompanionAlarm2
        m_RadioButtons(18) = CompanionAlarm3

        m_CheckBoxesSentinel(0) = CdaxAlarmSentinelSet
        m_CheckBoxesSentinel(1) = CdaxAlertSentinelSet
        m_CheckBoxesSentinel(2) = CdaxTestSentinelSet
        m_CheckBoxesSentinel(3) = Ds0UnitAlarmSentinelSet
        m_CheckBoxesSentinel(4) = Ds0UnitTestSentinelSet
        m_CheckBoxesSentinel(5) = PowerAlarmSentinelSet
        m_CheckBoxesSentinel(6) = AuxAlarmSentinelSet
        m_CheckBoxesSentinel(7) = CompAlarmSentinelSet

        For Each rb As RadioButtonColored In m_RadioButtons
            AddHandler rb.CheckedChanged, AddressOf RadioButton_CheckedChanged
        Next
        AddHandler EnableAlarmCutoff.CheckedChanged, AddressOf AlarmCutoff_CheckedChanged
        For Each chk As CheckBoxColored In m_CheckBoxesSentinel
            AddHandler chk.CheckedChanged, AddressOf Sentinel_CheckedChanged
        Next
    End Sub
#End Region

#Region "Interface Implementation"

    <System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.Description("The subscription group index for this datapoint"), _
     System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return m_grpindex
        End Get
        Set(ByVal Value As Integer)
            ' Set from the designer or host before Init; Init derives the zero-based group for
            ' every datapoint lookup from this value.
            m_grpindex = Value
        End Set
    End Property

#Region "Interface Not Implemented ..."
    ' these are needed because the custom control has more than one datapoint; doing
    ' single datapoint configuration commands for these is dangerous, because some of the
    ' underlying datapoints have restricted access (RO, RW, WO)
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub
#End Region

    Public Property IsSdh() As Boolean
        Get
            Return m_IsSdh
        End Get
        Set(ByVal Value As Boolean)
            ' Only relabels the two DS0 rows; the datapoints, bits and defaults are identical in
            ' both modes.
            m_IsSdh = Value
            If m_IsSdh Then
                lblDs0UnitAlarm.Text = "64 kb/s Unit Alarm /Alert"
                lblDs0UnitTest.Text = "64 kb/s Unit Test"
            Else
                lblDs0UnitAlarm.Text = "DS0 Unit Alarm /Alert"
                lblDs0UnitTest.Text = "DS0 Unit Test"
            End If
        End Set
    End Property

    Public ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.FormCRelay
        End Get
    End Property

    Public ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadWrite
        End Get
    End Property

    ''' <summary>
    ''' Same field as valrevexGrpIndex, still one-based.
    ''' </summary>
    Public ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return m_grpindex
        End Get
    End Property

    Public ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim toReturn As System.Array = Nothing
            Try
                ' Builds a 4-by-2 Int32 array. Column 0 holds the one-based datapoint number
                ' (stored index plus 1) of the major, minor and remote masks and the alarm-cutoff
                ' flag, and column 1 holds array element 0 for each. For example, stored indices
                ' 2, 3, 4, 5 produce rows (3,0), (4,0), (5,0), (6,0). The aux-alert, defaults and
                ' status datapoints are not listed.
                toReturn = System.Array.CreateInstance(System.Type.GetType("System.Int32"), 4, 2)
                toReturn.SetValue(m_dpMaskMajorIndex + 1, 0, 0)
                toReturn.SetValue(0, 0, 1)
                toReturn.SetValue(m_dpMaskMinorIndex + 1, 1, 0)
                toReturn.SetValue(0, 1, 1)
                toReturn.SetValue(m_dpMaskRemoteIndex + 1, 2, 0)
                toReturn.SetValue(0, 2, 1)
                toReturn.SetValue(m_dpAlarmCutoffIndex + 1, 3, 0)
                toReturn.SetValue(0, 3, 1)
            Catch ex As Exception
                ' Any failure is reported through OnError, and the caller receives Nothing rather
                ' than a partly filled array.
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                toReturn = Nothing
            End Try
            Return toReturn
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            ' Derived on each call from the Val/Now comparisons, so it turns False as soon as
            ' values are reverted, committed or refreshed.
            Return IsAnyEdited
        End Get
    End Property

    Public ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            ' Reports how many entries the most recent undo record holds, that is, how many
            ' datapoints the next Undo would resend; it is 0 when the stack is empty. Collection
            ' indices are one-based, so Count addresses the last item.
            If UndoValuesCollection.Count = 0 Then
                Return 0
            End If
            Return CShort(CType(UndoValuesCollection(UndoValuesCollection.Count), System.Array).Length)
        End Get
    End Property

    Public Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ' Goes through GetConfigureCount, which may call CheckDefaultsSetting. Asking for the
        ' count can therefore switch the control into Defaults mode and rewrite the pending
        ' values.
        Return CShort(GetConfigureCount(BothSides))
    End Function

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

#End Region

#Region "valrevexCustomControl Interface Implementation"
#Region "ICustomControl Implementation"
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            ' A Nothing argument returns with the indices unchanged. A cast failure lands in the
            ' Catch, which disables the control.
            Dim unit As IUnit = CType(Obj, IUnit)
            If unit Is Nothing Then
                Return
            End If

            'Get the assigned local index of each Datapoint in the group from its name
            Dim intGrpInd As Integer = m_grpindex - 1
            ' The group index is stored one-based, so 1 is subtracted before each lookup; for
            ' example, valrevexGrpIndex 3 looks names up in group 2.
            m_dpMaskMajorIndex = unit.DatapointIndexByName(intGrpInd, "Mask_Major")
            m_dpMaskMinorIndex = unit.DatapointIndexByName(intGrpInd, "Mask_Minor")
            m_dpMaskRemoteIndex = unit.DatapointIndexByName(intGrpInd, "Mask_Remote")
            m_dpAlarmCutoffIndex = unit.DatapointIndexByName(intGrpInd, "EnableAlarmCutoff")
            m_dpAlertOnLocalAuxAlarmIndex = unit.DatapointIndexByName(intGrpInd, "AlertOnLocalAuxAlarm")
            m_dpDefaultsIndex = unit.DatapointIndexByName(intGrpInd, "Defaults")
            m_dpMajorStatusIndex = unit.DatapointIndexByName(intGrpInd, "MajorStatus")
            m_dpMinorStatusIndex = unit.DatapointIndexByName(intGrpInd, "MinorStatus")
            m_dpSentinelStatusIndex = unit.DatapointIndexByName(intGrpInd, "SentinelStatus")

            ' When DisplayOption is 1 and Option is 65 or less, the aux-alert check box is hidden
            ' and disabled. Its Enabled flag is the switch the rest of the control checks before
            ' reading, drawing or resetting that datapoint, so the value in GroupData is then
            ' ignored.
            If unit.DisplayOption = 1 And unit.[Option] <= 65 Then
                AlertOnLocalAuxAlarm.Enabled = False
                AlertOnLocalAuxAlarm.Visible = False
            Else
                m_dpAlertOnLocalAuxAlarmIndex = unit.DatapointIndexByName(intGrpInd, "AlertOnLocalAuxAlarm")
                AlertOnLocalAuxAlarm.Enabled = True
                AlertOnLocalAuxAlarm.Visible = True
            End If

            ' Initial data, if supplied, is loaded immediately through the same path used for
            ' later polls.
            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If
        Catch ex As Exception
            ' Disabling the control on any Init failure also stops RefreshFromArray from loading
            ' data, because it only runs while Me.Enabled is True.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub
    ''' <summary>called when group-poll data has been refreshed</summary>
    ''' <remarks>will automatically update the control if the control
    ''' is enabled and the user is not editing the control</remarks>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' Polled data is ignored while any setting differs from its loaded value, so a poll
            ' cannot overwrite the user's pending edits. The status labels are not refreshed in
            ' that state either.
            If Me.Enabled And Not IsAnyEdited Then
                If Not GroupData Is Nothing Then
                    ' Each GroupData element, addressed by the zero-based datapoint index, is
                    ' itself an array whose element 0 holds the value. Both Val and Now receive
                    ' it, which clears the edited state for that field.
                    Dim itemVal As System.Array = CType(GroupData.GetValue(m_dpMaskMajorIndex), System.Array)
                    m_MaskMajorVal = CInt(itemVal.GetValue(0))
                    m_MaskMajorNow = m_MaskMajorVal
                    itemVal = CType(GroupData.GetValue(m_dpMaskMinorIndex), System.Array)
                    m_MaskMinorVal = CInt(itemVal.GetValue(0))
                    m_MaskMinorNow = m_MaskMinorVal
                    itemVal = CType(GroupData.GetValue(m_dpMaskRemoteIndex), System.Array)
                    m_MaskRemoteVal = CInt(itemVal.GetValue(0))
                    m_MaskRemoteNow = m_MaskRemoteVal
                    itemVal = CType(GroupData.GetValue(m_dpAlarmCutoffIndex), System.Array)
                    m_AlarmCutoffVal = CBool(itemVal.GetValue(0))
                    m_AlarmCutoffNow = m_AlarmCutoffVal
                    ' Skipped when Init disabled the check box, leaving both aux-alert fields at
                    ' their previous values.
                    If AlertOnLocalAuxAlarm.Enabled Then
                        itemVal = CType(GroupData.GetValue(m_dpAlertOnLocalAuxAlarmIndex), System.Array)
                        m_AlertOnLocalAuxAlarmVal = CBool(itemVal.GetValue(0))
                        m_AlertOnLocalAuxAlarmNow = m_AlertOnLocalAuxAlarmVal
                    End If
                    ' Status values are only displayed as text; they have no Val/Now pair and are
                    ' never sent back.
                    itemVal = CType(GroupData.GetValue(m_dpMajorStatusIndex), System.Array)
                    MajorStatus.Text = itemVal.GetValue(0).ToString
                    itemVal = CType(GroupData.GetValue(m_dpMinorStatusIndex), System.Array)
                    MinorStatus.Text = itemVal.GetValue(0).ToString
                    itemVal = CType(GroupData.GetValue(m_dpSentinelStatusIndex), System.Array)
                    SentinelStatus.Text = itemVal.GetValue(0).ToString

                    ' Redraw repaints every control from the new Now values and restores the
                    ' normal colours, since Now equals Val at this point.
                    Call Redraw()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
        End Try
    End Sub
    ''' <summary>called to reset all edit values to their original values</summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            ' Reverts only the pending values and the Defaults flag; the undo stacks are left
            ' untouched, and Redraw restores the control states and colours.
            m_MaskMajorNow = m_MaskMajorVal
            m_MaskMinorNow = m_MaskMinorVal
            m_MaskRemoteNow = m_MaskRemoteVal
            m_AlarmCutoffNow = m_AlarmCutoffVal
            m_AlertOnLocalAuxAlarmNow = m_AlertOnLocalAuxAlarmVal
            m_Defaults = False
            Call Redraw()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Cancel")
        End Try
    End Sub

    ''' <summary>called when user elects to commit changes from control to the app and ultimately,
    ''' the device.
    ''' When called, the values and indices arrays should be filled with the value to set and the datapoint index
    ''' that should be set.</summary>
    ''' <remarks>The UI can optionally allow the user to commit the current settings for both VistaLINKs
    ''' by passing BothSides=True if the command supports it.</remarks>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        ' The outputs are cleared first so that a call with nothing edited hands back Nothing for
        ' both.
        Values = Nothing
        ArrayIndices = Nothing
        If Not IsAnyEdited Then
            Return
        End If
        Try
            ' GetConfigureCount must run first. Its call to CheckDefaultsSetting may set
            ' m_Defaults and overwrite the Now fields with the default masks, and both the
            ' m_Defaults test below and GetUndoCount must see that result. In Defaults mode iSize
            ' is 1, while undoSize still counts every field that differs.
            Dim iSize = GetConfigureCount(BothSides)
            Dim undoSize = GetUndoCount()
            Dim idx As Integer = 0
            ' ArrayIndices is N-by-2: column 0 holds the stored zero-based datapoint index and
            ' column 1 the array element, always 0 here. Values is a one-dimensional Object array
            ' of the same length N.
            ArrayIndices = Array.CreateInstance(System.Type.GetType("System.Int32"), iSize, 2)
            Values = Array.CreateInstance(System.Type.GetType("System.Object"), iSize)
            Dim UndoIndices As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Int32"), undoSize, 2)
            Dim UndoValues As System.Array = System.Array.CreateInstance(System.Type.GetType("System.Object"), undoSize)

            ' Defaults mode emits one entry, the Defaults datapoint with value True, and none of
            ' the individual mask or flag writes.
            If m_Defaults Then
                ArrayIndices.SetValue(m_dpDefaultsIndex, idx, 0)
                ArrayIndices.SetValue(0, idx, 1)
                Values.SetValue(True, idx)
                idx += 1
            Else
                ' Otherwise each changed field gets its own row in the fixed order major, minor,
                ' remote, alarm cutoff, aux alert, and idx advances only for changed fields.
                ' Example: only alarm cutoff changed from False to True gives one row
                ' (m_dpAlarmCutoffIndex, 0) with value True.
                If m_MaskMajorNow <> m_MaskMajorVal Then
                    ArrayIndices.SetValue(m_dpMaskMajorIndex, idx, 0)
                    ArrayIndices.SetValue(0, idx, 1)
                    Values.SetValue(m_MaskMajorNow, idx)
                    idx += 1
                End If
                If m_MaskMinorNow <> m_MaskMinorVal Then
                    ArrayIndices.SetValue(m_dpMaskMinorIndex, idx, 0)
                    ArrayIndices.SetValue(0, idx, 1)
                    Values.SetValue(m_MaskMinorNow, idx)
                    idx += 1
                End If
                If m_MaskRemoteNow <> m_MaskRemoteVal Then
                    ArrayIndices.SetValue(m_dpMaskRemoteIndex, idx, 0)
                    ArrayIndices.SetValue(0, idx, 1)
                    Values.SetValue(m_MaskRemoteNow, idx)
                    idx += 1
                End If
                If m_AlarmCutoffNow <> m_AlarmCutoffVal Then
                    ArrayIndices.SetValue(m_dpAlarmCutoffIndex, idx, 0)
                    ArrayIndices.SetValue(0, idx, 1)
                    Values.SetValue(m_AlarmCutoffNow, idx)
                    idx += 1
                End If
                If m_AlertOnLocalAuxAlarmNow <> m_AlertOnLocalAuxAlarmVal Then
                    ArrayIndices.SetValue(m_dpAlertOnLocalAuxAlarmIndex, idx, 0)
                    ArrayIndices.SetValue(0, idx, 1)
                    Values.SetValue(m_AlertOnLocalAuxAlarmNow, idx)
                    idx += 1
                End If
            End If

            'Undo the local variables
            idx = 0
            'Determine if any item not checked that was checked previously, or
            'ANY item checked that was unchecked previously
            '(Did user elect to not change, or modify, a bit?)
            If m_MaskMajorNow <> m_MaskMajorVal Then
                UndoIndices.SetValue(m_dpMaskMajorIndex, idx, 0)
                UndoIndices.SetValue(0, idx, 1)
                ' Undo rows hold the Val value, what the device had before this configure, so
                ' replaying them restores it. These rows are written in every case, including
                ' Defaults mode, so undoing a Defaults command resends each previous individual
                ' value.
                UndoValues.SetValue(m_MaskMajorVal, idx)
                idx += 1
            End If
            If m_MaskMinorNow <> m_MaskMinorVal Then
                UndoIndices.SetValue(m_dpMaskMinorIndex, idx, 0)
                UndoIndices.SetValue(0, idx, 1)
                UndoValues.SetValue(m_MaskMinorVal, idx)
                idx += 1
            End If
            If m_MaskRemoteNow <> m_MaskRemoteVal Then
                UndoIndices.SetValue(m_dpMaskRemoteIndex, idx, 0)
                UndoIndices.SetValue(0, idx, 1)
                UndoValues.SetValue(m_MaskRemoteVal, idx)
                idx += 1
            End If
            If m_AlarmCutoffNow <> m_AlarmCutoffVal Then
                UndoIndices.SetValue(m_dpAlarmCutoffIndex, idx, 0)
                UndoIndices.SetValue(0, idx, 1)
                UndoValues.SetValue(m_AlarmCutoffVal, idx)
                idx += 1
            End If
            If m_AlertOnLocalAuxAlarmNow <> m_AlertOnLocalAuxAlarmVal Then
                UndoIndices.SetValue(m_dpAlertOnLocalAuxAlarmIndex, idx, 0)
                UndoIndices.SetValue(0, idx, 1)
                UndoValues.SetValue(m_AlertOnLocalAuxAlarmVal, idx)
                idx += 1
            End If
            'Save the undo values for Undo and ConfigureDone
            UndoValuesCollection.Add(UndoValues, vbNullString, vbNullString, vbNullString)
            ' Both records are appended at the end without a key. The pair is later consumed by
            ' Undo or discarded by ConfigureDone on failure.
            UndoIndicesCollection.Add(UndoIndices, vbNullString, vbNullString, vbNullString)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    <CLSCompliant(False)> _
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            ' Runs only while edits are pending; after Configure, the Now values still differ from
            ' Val until this call settles them.
            If IsAnyEdited() Then
                Select Case Result
                    Case ConfigureResult.Success
                        'On Success, save the changed values to their original values.
                        m_MaskMajorVal = m_MaskMajorNow
                        ' Promoting Now to Val ends the edited state, so Redraw returns the
                        ' highlight colours to normal. The undo record pushed by Configure stays
                        ' on the stack for a later Undo.
                        m_MaskMinorVal = m_MaskMinorNow
                        m_MaskRemoteVal = m_MaskRemoteNow
                        m_AlarmCutoffVal = m_AlarmCutoffNow
                        m_AlertOnLocalAuxAlarmVal = m_AlertOnLocalAuxAlarmNow
                        m_Defaults = False
                        Call Redraw()
                    Case ConfigureResult.Failure
                        'On failure, the last thing in the collection is the undo action.
                        'Delete it to discard the undo action.
                        If UndoValuesCollection.Count > 0 Then
                            ' On failure the undo record is popped; each collection is checked
                            ' separately.
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                        End If
                        If UndoIndicesCollection.Count > 0 Then
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                    ' Canceled keeps both the pending values and the undo record.
                    Case ConfigureResult.Canceled
                        'On Cancel, the save space is not touched.
                End Select
            End If
        Catch
        End Try
    End Sub

    ''' <summary>instructs your control to undo the last config change made</summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        ' Returns the most recent undo record for the caller to send and pops it from both stacks;
        ' with an empty stack both outputs stay Nothing. The Now and Val fields are not changed
        ' here, so the controls show the old values until new data arrives through
        ' RefreshFromArray or SetValue. Exceptions are swallowed.
        Values = Nothing
        ArrayIndices = Nothing
        Try
            If (UndoValuesCollection.Count > 0) Then
                Values = CType(UndoValuesCollection(UndoValuesCollection.Count), System.Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = CType(UndoIndicesCollection(UndoIndicesCollection.Count), System.Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_Defaults = False
                Call Redraw()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>called when a datapoint in the same group was committed without error but not by our control</summary>
    ''' <remarks>valrevexFormManager will assign each control in the same group the new data that was committed</remarks>
    Private Sub SetValue(ByVal DatapointIndex As Short, _
            ByVal ArrayIndex As Short, ByVal value As Object)
        Try
            ' DatapointIndex arrives one-based, and subtracting 1 makes it comparable with the
            ' zero-based indices from Init. Only the Now field changes, so the new value counts as
            ' a pending edit. That raises OnValueChange and keeps RefreshFromArray from loading
            ' data until it is configured, cancelled or reset.
            Dim intDpInd As Integer = DatapointIndex - 1
            Select Case intDpInd
                Case m_dpAlarmCutoffIndex
                    Dim boolAlarmCutoff = CBool(value)
                    If m_AlarmCutoffNow <> boolAlarmCutoff Then
                        m_AlarmCutoffNow = boolAlarmCutoff
                    End If
                Case m_dpAlertOnLocalAuxAlarmIndex
                    Dim boolAlertOnLocalAuxAlarmNow = CBool(value)
                    If m_AlertOnLocalAuxAlarmNow <> boolAlertOnLocalAuxAlarmNow Then
                        m_AlertOnLocalAuxAlarmNow = boolAlertOnLocalAuxAlarmNow
                    End If
                Case m_dpMaskMajorIndex
                    Dim intNewMaskMajor = CInt(value)
                    If m_MaskMajorNow <> intNewMaskMajor Then
                        m_MaskMajorNow = intNewMaskMajor
                    End If
                Case m_dpMaskMinorIndex
                    Dim intNewMaskMinor = CInt(value)
                    If m_MaskMinorNow <> intNewMaskMinor Then
                        m_MaskMinorNow = intNewMaskMinor
                    End If
                Case m_dpMaskRemoteIndex
                    Dim intNewMaskRemote = CInt(value)
                    If m_MaskRemoteNow <> intNewMaskRemote Then
                        m_MaskRemoteNow = intNewMaskRemote
                    End If
            End Select
            ' Redraw runs only when something is edited; a value equal to the loaded one leaves
            ' the display as it was.
            If IsAnyEdited Then
                RaiseEvent OnValueChange()
                Redraw()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>called to reset the control values back to their defaults</summary>
    Private Sub Reset()
        Try
            ' Reverts pending values like Cancel, then clears every control with its handler
            ' detached and paints them in the neutral Control colour. It also blanks the status
            ' labels with "-" and empties both undo stacks.
            m_MaskMajorNow = m_MaskMajorVal
            m_MaskMinorNow = m_MaskMinorVal
            m_MaskRemoteNow = m_MaskRemoteVal
            m_AlarmCutoffNow = m_AlarmCutoffVal
            m_AlertOnLocalAuxAlarmNow = m_AlertOnLocalAuxAlarmVal
            m_Defaults = False

            For Each rb As RadioButtonColored In m_RadioButtons
                ' Detaching before setting Checked keeps RadioButton_CheckedChanged from
                ' rebuilding the masks from a half-cleared set. The handler is re-added at once so
                ' the next user click still works.
                RemoveHandler rb.CheckedChanged, AddressOf RadioButton_CheckedChanged
                rb.Checked = False
                AddHandler rb.CheckedChanged, AddressOf RadioButton_CheckedChanged
                rb.SetColor = SystemColors.Control
            Next
            For Each chk As CheckBoxColored In m_CheckBoxesSentinel
                RemoveHandler chk.CheckedChanged, AddressOf Sentinel_CheckedChanged
                chk.Checked = False
                AddHandler chk.CheckedChanged, AddressOf Sentinel_CheckedChanged
                chk.CheckBoxColor = SystemColors.Control
            Next
            RemoveHandler EnableAlarmCutoff.CheckedChanged, AddressOf AlarmCutoff_CheckedChanged
            EnableAlarmCutoff.Checked = False
            AddHandler EnableAlarmCutoff.CheckedChanged, AddressOf AlarmCutoff_CheckedChanged
            EnableAlarmCutoff.CheckBoxColor = SystemColors.Control
            If AlertOnLocalAuxAlarm.Enabled Then
                RemoveHandler AlertOnLocalAuxAlarm.CheckedChanged, AddressOf AlertOnLocalAuxAlarm_CheckedChanged
                AlertOnLocalAuxAlarm.Checked = False
                AddHandler AlertOnLocalAuxAlarm.CheckedChanged, AddressOf AlertOnLocalAuxAlarm_CheckedChanged
                AlertOnLocalAuxAlarm.CheckBoxColor = SystemColors.Control
            End If
            MinorStatus.Text = "-"
            MajorStatus.Text = "-"
            SentinelStatus.Text = "-"

            ' clear undo collection
            If (UndoValuesCollection.Count > 0) Then
                ' Removing from the highest index down keeps each remaining one-based index valid
                ' while items are deleted.
                For i As Integer = UndoValuesCollection.Count To 1 Step -1
                    UndoValuesCollection.Remove(i)
                Next
            End If
            If (UndoIndicesCollection.Count > 0) Then
                For i As Integer = UndoIndicesCollection.Count To 1 Step -1
                    UndoIndicesCollection.Remove(i)
                Next
            End If

        Catch
        End Try
    End Sub
    ''' <summary>called to reset the control values back to their defaults</summary>
    Private Sub ResetData()
        Try
            ' Unlike Reset, this leaves the Val/Now values and both undo stacks untouched. It only
            ' clears the controls, their colours, the status labels and the Defaults flag, so the
            ' next Redraw repaints the controls from the unchanged values.
            m_Defaults = False
            For Each rb As RadioButtonColored In m_RadioButtons
                RemoveHandler rb.CheckedChanged, AddressOf RadioButton_CheckedChanged
                rb.Checked = False
                AddHandler rb.CheckedChanged, AddressOf RadioButton_CheckedChanged
                rb.SetColor = SystemColors.Control
            Next
            For Each chk As CheckBoxColored In m_CheckBoxesSentinel
                RemoveHandler chk.CheckedChanged, AddressOf Sentinel_CheckedChanged
                chk.Checked = False
                AddHandler chk.CheckedChanged, AddressOf Sentinel_CheckedChanged
                chk.CheckBoxColor = SystemColors.Control
            Next
            RemoveHandler EnableAlarmCutoff.CheckedChanged, AddressOf AlarmCutoff_CheckedChanged
            EnableAlarmCutoff.Checked = False
            AddHandler EnableAlarmCutoff.CheckedChanged, AddressOf AlarmCutoff_CheckedChanged
            EnableAlarmCutoff.CheckBoxColor = SystemColors.Control
            If AlertOnLocalAuxAlarm.Enabled Then
                RemoveHandler AlertOnLocalAuxAlarm.CheckedChanged, AddressOf AlertOnLocalAuxAlarm_CheckedChanged
                AlertOnLocalAuxAlarm.Checked = False
                AddHandler AlertOnLocalAuxAlarm.CheckedChanged, AddressOf AlertOnLocalAuxAlarm_CheckedChanged
                AlertOnLocalAuxAlarm.CheckBoxColor = SystemColors.Control
            End If
            MinorStatus.Text = "-"
            MajorStatus.Text = "-"
            SentinelStatus.Text = "-"
        Catch
        End Try
    End Sub
#End Region

#End Region

#Region "Private Methods"
    ''' <summary>
    ''' Counts the rows Configure will produce. It returns 0 when nothing is edited or on any
    ''' exception, 1 in Defaults mode, and otherwise one per field whose Now differs from Val (0 to
    ''' 5). Example: with the major and remote masks changed it returns 2, unless the controls all
    ''' show the default layout, in which case it returns 1.
    ''' </summary>
    Private Function GetConfigureCount(ByVal BothSides As Boolean) As Integer
        Try
            If Not IsAnyEdited() Then
                Return 0
            End If
            Dim toReturn As Integer = 0
            ' Process defaults button setting
            ' (Assigns all users values to flash, if any are not already set to the defaults.)
            If m_Defaults Then
                toReturn += 1
            ElseIf CheckDefaultsSetting() Then
                toReturn += 1
            Else
                If m_MaskMajorNow <> m_MaskMajorVal Then
                    toReturn += 1
                End If
                If m_MaskMinorNow <> m_MaskMinorVal Then
                    toReturn += 1
                End If
                If m_MaskRemoteNow <> m_MaskRemoteVal Then
                    toReturn += 1
                End If
                If m_AlarmCutoffNow <> m_AlarmCutoffVal Then
                    toReturn += 1
                End If
                If m_AlertOnLocalAuxAlarmNow <> m_AlertOnLocalAuxAlarmVal Then
                    toReturn += 1
                End If
            End If
            Return toReturn
        Catch
        End Try
        Return 0
    End Function
    Private Function GetUndoCount() As Integer
        ' Counts fields whose Now differs from Val, from 0 to 5. Unlike GetConfigureCount it
        ' ignores Defaults mode, because the undo record always restores individual values.
        If Not IsAnyEdited() Then
            Return 0
        End If
        'count undo count
        Dim toReturn As Integer
        toReturn = 0
        'Determine if any item not checked that was checked previously
        If m_MaskMajorNow <> m_MaskMajorVal Then
            toReturn += 1
        End If
        If m_MaskMinorNow <> m_MaskMinorVal Then
            toReturn += 1
        End If
        If m_MaskRemoteNow <> m_MaskRemoteVal Then
            toReturn += 1
        End If
        If m_AlarmCutoffNow <> m_AlarmCutoffVal Then
            toReturn += 1
        End If
        If m_AlertOnLocalAuxAlarmNow <> m_AlertOnLocalAuxAlarmVal Then
            toReturn += 1
        End If
        Return toReturn
    End Function
    Private Sub Redraw()
        ' Each step detaches its own handlers while it sets Checked, so repainting never feeds
        ' back into the value fields. The aux-alert box is skipped while Init has disabled it.
        Try
            ' Update RB views
            Call UpdateRbView()

            ' Update CH views
            Call UpdateAlarmCutoffView()
            If AlertOnLocalAuxAlarm.Enabled Then
                Call UpdateAlertOnLocalAuxAlarmView()
            End If
            For Each chk As CheckBoxColored In m_CheckBoxesSentinel
                Call UpdateSentinelView(chk)
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub
    Private Sub UpdateRbView()
        Try
            ' Set the checked property without fire the changed event
            For Each rb As RadioButtonColored In m_RadioButtons
                ' All handlers are removed before any Checked assignment, so setting one button
                ' cannot trigger UpdateRbCurrentValues while the other buttons still show old
                ' state.
                RemoveHandler rb.CheckedChanged, AddressOf RadioButton_CheckedChanged
            Next

            ' Defaults mode shows the fixed default layout regardless of the Now masks. Wherever
            ' m_Defaults is set, the Now masks are also set to &H88 and &H5040, which decode to
            ' this same layout.
            If m_Defaults Then
                CdaxAlarm1.Checked = True
                CdaxAlert2.Checked = True
                CdaxTest2.Checked = True
                Ds0UnitAlarm1.Checked = True
                Ds0UnitTest2.Checked = True
                PowerAlarm2.Checked = True
                AuxAlarm3.Checked = True
                CompanionAlarm2.Checked = True
            Else
                ' Two-button rows: a set bit in the major mask selects option 1, otherwise option
                ' 2 follows the same bit in the minor mask, and option 1 wins if both masks have
                ' it. Example: major &H88 selects CdaxAlarm1 (bit 7 of the low byte) and
                ' Ds0UnitAlarm1 (bit 3).
                CdaxAlarm1.Checked = BitSetting(m_MaskMajorNow, 7, 0)
                If Not CdaxAlarm1.Checked Then
                    CdaxAlarm2.Checked = BitSetting(m_MaskMinorNow, 7, 0)
                End If
                CdaxAlert1.Checked = BitSetting(m_MaskMajorNow, 6, 0)
                If Not CdaxAlert1.Checked Then
                    CdaxAlert2.Checked = BitSetting(m_MaskMinorNow, 6, 0)
                End If
                ' Three-button rows fall back to the third option when neither mask has the bit.
                ' For example, minor &H5040 has &H40, so CdaxAlert2 is chosen and CdaxAlert3 is
                ' cleared.
                CdaxAlert3.Checked = Not (CdaxAlert1.Checked Or CdaxAlert2.Checked)   ' default
                ' Test rows use only the minor mask: a set bit means option 1, a clear bit means
                ' option 2.
                CdaxTest1.Checked = BitSetting(m_MaskMinorNow, 5, 0)
                CdaxTest2.Checked = Not CdaxTest1.Checked
                Ds0UnitAlarm1.Checked = BitSetting(m_MaskMajorNow, 3, 0)
                If Not Ds0UnitAlarm1.Checked Then
                    Ds0UnitAlarm2.Checked = BitSetting(m_MaskMinorNow, 3, 0)
                End If
                Ds0UnitTest1.Checked = BitSetting(m_MaskMinorNow, 2, 0)
                Ds0UnitTest2.Checked = Not Ds0UnitTest1.Checked
                ' Byte number 1 selects the high byte, so bit 6 here is &H4000, bit 7 is &H8000
                ' and bit 4 is &H1000; the Power, Aux and Companion rows all live in that byte.
                PowerAlarm1.Checked = BitSetting(m_MaskMajorNow, 6, 1)
                If Not PowerAlarm1.Checked Then
                    PowerAlarm2.Checked = BitSetting(m_MaskMinorNow, 6, 1)
                End If
                AuxAlarm1.Checked = BitSetting(m_MaskMajorNow, 7, 1)
                If Not AuxAlarm1.Checked Then
                    AuxAlarm2.Checked = BitSetting(m_MaskMinorNow, 7, 1)
                End If
                AuxAlarm3.Checked = Not (AuxAlarm1.Checked Or AuxAlarm2.Checked)      ' default
                CompanionAlarm1.Checked = BitSetting(m_MaskMajorNow, 4, 1)
                If Not CompanionAlarm1.Checked Then
                    CompanionAlarm2.Checked = BitSetting(m_MaskMinorNow, 4, 1)
                End If
                CompanionAlarm3.Checked = Not (CompanionAlarm1.Checked Or CompanionAlarm2.Checked)      ' default
            End If

            ' Handlers go back on before recolouring, restoring the single subscription attached
            ' in the constructor.
            For Each rb As RadioButtonColored In m_RadioButtons
                AddHandler rb.CheckedChanged, AddressOf RadioButton_CheckedChanged
            Next

            ' change color when value is edited
            Call SetRbBackAndForeColor()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateRbView")
        End Try
    End Sub
    Private Sub UpdateAlarmCutoffView()
        Try
            RemoveHandler EnableAlarmCutoff.CheckedChanged, AddressOf AlarmCutoff_CheckedChanged
            If m_Defaults Then
                EnableAlarmCutoff.Checked = False
            Else
                EnableAlarmCutoff.Checked = m_AlarmCutoffNow
            End If
            AddHandler EnableAlarmCutoff.CheckedChanged, AddressOf AlarmCutoff_CheckedChanged

            ' Colour coding used throughout: Control when disabled, Wheat when the pending value
            ' differs from the loaded one, Window otherwise.
            If Not EnableAlarmCutoff.Enabled Then
                EnableAlarmCutoff.CheckBoxColor = System.Drawing.SystemColors.Control
            Else
                If AlarmCutoffEdited() Then
                    EnableAlarmCutoff.CheckBoxColor = System.Drawing.Color.Wheat
                Else
                    EnableAlarmCutoff.CheckBoxColor = System.Drawing.SystemColors.Window
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateAlarmCutoffView")
        End Try
    End Sub
    Private Sub UpdateAlertOnLocalAuxAlarmView()
        Try
            ' Nothing is drawn or wired while Init has disabled the box.
            If Not AlertOnLocalAuxAlarm.Enabled Then
                Return
            End If
            RemoveHandler AlertOnLocalAuxAlarm.CheckedChanged, AddressOf AlertOnLocalAuxAlarm_CheckedChanged
            If m_Defaults Then
                AlertOnLocalAuxAlarm.Checked = False
            Else
                AlertOnLocalAuxAlarm.Checked = m_AlertOnLocalAuxAlarmNow
            End If
            AddHandler AlertOnLocalAuxAlarm.CheckedChanged, AddressOf AlertOnLocalAuxAlarm_CheckedChanged

            If Not AlertOnLocalAuxAlarm.Enabled Then
                AlertOnLocalAuxAlarm.CheckBoxColor = System.Drawing.SystemColors.Control
            Else
                If AlertOnLocalAuxAlarmEdited() Then
                    AlertOnLocalAuxAlarm.CheckBoxColor = System.Drawing.Color.Wheat
                Else
                    AlertOnLocalAuxAlarm.CheckBoxColor = System.Drawing.SystemColors.Window
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateAlarmCutoffView")
        End Try
    End Sub
    Private Sub SetRbBackAndForeColor()
        Try
            Dim i As Integer
            For i = 0 To 18
                ' Buttons in a row test that row's bits, and three-option rows share one combined
                ' test. Moving the selection within a row therefore normally colours each button
                ' of the row, not only the clicked one.
                If Not m_RadioButtons(i).Enabled Then
                    m_RadioButtons(i).SetColor = System.Drawing.SystemColors.Control
                ElseIf RbValueEdited(m_RadioButtons(i).TabIndex) Then
                    m_RadioButtons(i).SetColor = System.Drawing.Color.Wheat
                Else
                    m_RadioButtons(i).SetColor = System.Drawing.SystemColors.Window
                End If
            Next
        Catch
        End Try
    End Sub
    Private Sub UpdateSentinelView(ByVal chk As CheckBoxColored)
        Try
            ' Detached for the same reason as in UpdateRbView: setting Checked here must not
            ' recompute the remote mask.
            RemoveHandler chk.CheckedChanged, AddressOf Sentinel_CheckedChanged
            If m_Defaults Then
                chk.Checked = False
            Else
                ' TabIndex picks the remote-mask bit. 20, 21 and 22 are low-byte bits 7, 6 and 5
                ' (&H80, &H40, &H20); 23 and 24 are bits 3 and 2 (&H8, &H4); 25, 26 and 27 are
                ' high-byte bits 6, 7 and 4 (&H4000, &H8000, &H1000). This must match
                ' UpdateSentinelCurrentValues and SentinelEdited.
                Select Case chk.TabIndex
                    Case 20
                        chk.Checked = BitSetting(m_MaskRemoteNow, 7, 0)
                    Case 21
                        chk.Checked = BitSetting(m_MaskRemoteNow, 6, 0)
                    Case 22
                        chk.Checked = BitSetting(m_MaskRemoteNow, 5, 0)
                    Case 23
                        chk.Checked = BitSetting(m_MaskRemoteNow, 3, 0)
                    Case 24
                        chk.Checked = BitSetting(m_MaskRemoteNow, 2, 0)
                    Case 25
                        chk.Checked = BitSetting(m_MaskRemoteNow, 6, 1)
                    Case 26
                        chk.Checked = BitSetting(m_MaskRemoteNow, 7, 1)
                    Case 27
                        chk.Checked = BitSetting(m_MaskRemoteNow, 4, 1)
                End Select
            End If
            AddHandler chk.CheckedChanged, AddressOf Sentinel_CheckedChanged

            If Not chk.Enabled Then
                chk.CheckBoxColor = System.Drawing.SystemColors.Control
            Else
                If SentinelEdited(chk.TabIndex) Then
                    chk.CheckBoxColor = System.Drawing.Color.Wheat
                Else
                    chk.CheckBoxColor = System.Drawing.SystemColors.Window
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateSentinelView")
        End Try
    End Sub
    Private Sub UpdateRbCurrentValues()
        Try
            Dim rb As RadioButtonColored
            'Change setting of changed radio buttons,
            'And Change setting of group Buttons
            m_MaskMajorNow = 0
            m_MaskMinorNow = 0
            ' Both masks restart from 0 and are rebuilt only from the checked buttons, so any
            ' major or minor bit that no button represents is lost after the first radio click.
            ' Example: buttons with TabIndex 1, 4, 7, 8, 11, 13, 16 and 18 checked give major &H80
            ' Or &H8 = &H88 and minor &H40 Or &H4000 Or &H1000 = &H5040, the default values.
            For Each rb In m_RadioButtons
                If rb.Checked Then
                    Select Case rb.TabIndex
                        Case 1 : m_MaskMajorNow = m_MaskMajorNow Or &H80
                        Case 2 : m_MaskMinorNow = m_MaskMinorNow Or &H80
                        Case 3 : m_MaskMajorNow = m_MaskMajorNow Or &H40
                        Case 4 : m_MaskMinorNow = m_MaskMinorNow Or &H40
                        Case 5
                            ' Third-option and test-off buttons set nothing; their AND steps only
                            ' clear the row's bit in case an earlier button set it. The AND
                            ' constants are positive 16-bit Integers, so they also clear any bit
                            ' above bit 15.
                            m_MaskMajorNow = m_MaskMajorNow And &HFFBF
                            m_MaskMinorNow = m_MaskMinorNow And &HFFBF
                        Case 6 : m_MaskMinorNow = m_MaskMinorNow Or &H20
                        Case 7 : m_MaskMinorNow = m_MaskMinorNow And &HFFDF
                        Case 8 : m_MaskMajorNow = m_MaskMajorNow Or &H8
                        Case 9 : m_MaskMinorNow = m_MaskMinorNow Or &H8
                        Case 10 : m_MaskMinorNow = m_MaskMinorNow Or &H4
                        Case 11 : m_MaskMinorNow = m_MaskMinorNow And &HFFFB
                        Case 12 : m_MaskMajorNow = m_MaskMajorNow Or &H4000
                        Case 13 : m_MaskMinorNow = m_MaskMinorNow Or &H4000
                        Case 14 : m_MaskMajorNow = m_MaskMajorNow Or &H8000
                        Case 15 : m_MaskMinorNow = m_MaskMinorNow Or &H8000
                        Case 16
                            ' Set the Major mask bits and minor mask bits to zero if Defaults installed
                            m_MaskMajorNow = m_MaskMajorNow And &H7FFF
                            m_MaskMinorNow = m_MaskMinorNow And &H7FFF
                        Case 17 : m_MaskMajorNow = m_MaskMajorNow Or &H1000
                        Case 18 : m_MaskMinorNow = m_MaskMinorNow Or &H1000
                        Case 19
                            m_MaskMajorNow = m_MaskMajorNow And &HEFFF
                            m_MaskMinorNow = m_MaskMinorNow And &HEFFF
                    End Select
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateCurrentValues")
        End Try
    End Sub
    Private Sub UpdateSentinelCurrentValues()
        Try
            Dim ch As CheckBoxColored
            'Change setting of changed radio buttons,
            'And Change setting of group Buttons
            m_MaskRemoteNow = 0
            ' The remote mask is likewise rebuilt from scratch from all eight boxes; for example,
            ' TabIndex 20 and 25 checked give &H80 Or &H4000 = &H4080.
            For Each ch In m_CheckBoxesSentinel
                If ch.Checked Then
                    Select Case ch.TabIndex
                        Case 20 : m_MaskRemoteNow = m_MaskRemoteNow Or &H80
                        Case 21 : m_MaskRemoteNow = m_MaskRemoteNow Or &H40
                        Case 22 : m_MaskRemoteNow = m_MaskRemoteNow Or &H20
                        Case 23 : m_MaskRemoteNow = m_MaskRemoteNow Or &H8
                        Case 24 : m_MaskRemoteNow = m_MaskRemoteNow Or &H4
                        Case 25 : m_MaskRemoteNow = m_MaskRemoteNow Or &H4000
                        Case 26 : m_MaskRemoteNow = m_MaskRemoteNow Or &H8000
                        Case 27 : m_MaskRemoteNow = m_MaskRemoteNow Or &H1000
                    End Select
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateCurrentValues")
        End Try
    End Sub
    Private Function CheckDefaultsSetting() As Boolean
        ' Returns True only when every radio row shows its default choice, every Sentinel box is
        ' clear, alarm cutoff is off and, if shown, the aux-alert box is off. On True it also
        ' switches to Defaults mode and writes the default Now values; on False it changes
        ' nothing. An exception yields False.
        Dim toReturn As Boolean = False
        Try
            'check all radiobuttons for their default settings
            If Not CdaxAlarm1.Checked Then Return False
            If Not CdaxAlarm1.Checked Then Return False
            If Not CdaxAlert2.Checked Then Return False
            If Not CdaxTest2.Checked Then Return False
            If Not Ds0UnitAlarm1.Checked Then Return False
            If Not Ds0UnitTest2.Checked Then Return False
            If Not PowerAlarm2.Checked Then Return False
            If Not AuxAlarm3.Checked Then Return False
            If Not CompanionAlarm2.Checked Then Return False

            'Check all Sentinel check Boxes for their default Settings
            If CdaxAlarmSentinelSet.Checked Then Return False
            If CdaxAlertSentinelSet.Checked Then Return False
            If CdaxTestSentinelSet.Checked Then Return False
            If Ds0UnitAlarmSentinelSet.Checked Then Return False
            If Ds0UnitTestSentinelSet.Checked Then Return False
            If PowerAlarmSentinelSet.Checked Then Return False
            If AuxAlarmSentinelSet.Checked Then Return False
            If CompAlarmSentinelSet.Checked Then Return False

            'check Enable Auto Cut off
            If EnableAlarmCutoff.Checked Then Return False

            'check Enable Send Alert for local Aux Alarm
            If AlertOnLocalAuxAlarm.Enabled Then
                If AlertOnLocalAuxAlarm.Checked Then
                    Return False
                End If
            End If

            m_Defaults = True

            m_MaskRemoteNow = 0
            m_AlarmCutoffNow = False
            m_AlertOnLocalAuxAlarmNow = False
            ' These constants decode to the default layout. Major &H88 is &H80 and &H8
            ' (CdaxAlarm1, Ds0UnitAlarm1); minor &H5040 is &H4000, &H1000 and &H40 (PowerAlarm2,
            ' CompanionAlarm2, CdaxAlert2). The test and aux defaults need no bit.
            m_MaskMajorNow = &H88
            m_MaskMinorNow = &H5040

            Return True
        Catch
        End Try
        Return toReturn
    End Function
    Private ReadOnly Property IsAnyEdited() As Boolean
        Get
            ' Returns True at the first field whose pending value differs from its loaded value;
            ' if none differs, it falls through and the Boolean default False is returned.
            If m_MaskMajorNow <> m_MaskMajorVal Then Return True
            If m_MaskMinorNow <> m_MaskMinorVal Then Return True
            If m_MaskRemoteNow <> m_MaskRemoteVal Then Return True
            If m_AlarmCutoffNow <> m_AlarmCutoffVal Then Return True
            If m_AlertOnLocalAuxAlarmNow <> m_AlertOnLocalAuxAlarmVal Then Return True
        End Get
    End Property
    Private ReadOnly Property RbValueEdited(ByVal rbIndex As Integer) As Boolean
        Get
            ' Keyed by the button's TabIndex, not its array index. Each case compares only the
            ' bits that row controls; for example, cases 3, 4 and 5 are True when &H40 differs in
            ' either the major or the minor mask. Unknown TabIndex values return False, so the
            ' button is painted as unedited.
            Select Case rbIndex
                Case 1
                    Return ((m_MaskMajorNow And &H80) <> (m_MaskMajorVal And &H80))
                Case 2
                    Return ((m_MaskMinorNow And &H80) <> (m_MaskMinorVal And &H80))
                Case 3, 4, 5
                    Return (((m_MaskMajorNow And &H40) <> (m_MaskMajorVal And &H40)) Or _
                            ((m_MaskMinorNow And &H40) <> (m_MaskMinorVal And &H40)))
                Case 6, 7
                    Return ((m_MaskMinorNow And &H20) <> (m_MaskMinorVal And &H20))
                Case 8
                    Return ((m_MaskMajorNow And &H8) <> (m_MaskMajorVal And &H8))
                Case 9
                    Return ((m_MaskMinorNow And &H8) <> (m_MaskMinorVal And &H8))
                Case 10, 11
                    Return ((m_MaskMinorNow And &H4) <> (m_MaskMinorVal And &H4))
                Case 12
                    Return ((m_MaskMajorNow And &H4000) <> (m_MaskMajorVal And &H4000))
                Case 13
                    Return ((m_MaskMinorNow And &H4000) <> (m_MaskMinorVal And &H4000))
                Case 14, 15, 16
                    Return (((m_MaskMajorNow And &H8000) <> (m_MaskMajorVal And &H8000)) Or _
                            ((m_MaskMinorNow And &H8000) <> (m_MaskMinorVal And &H8000)))
                Case 17, 18, 19
                    Return (((m_MaskMajorNow And &H1000) <> (m_MaskMajorVal And &H1000)) Or _
                           ((m_MaskMinorNow And &H1000) <> (m_MaskMinorVal And &H1000)))
                Case Else
                    Return False
            End Select
        End Get
    End Property
    Private ReadOnly Property SentinelEdited(ByVal chkIndex As Integer) As Boolean
        Get
            ' Each TabIndex compares the one remote-mask bit listed in UpdateSentinelView;
            ' anything else returns False.
            Select Case chkIndex
                Case 20
                    Return ((m_MaskRemoteNow And &H80) <> (m_MaskRemoteVal And &H80))
                Case 21
                    Return ((m_MaskRemoteNow And &H40) <> (m_MaskRemoteVal And &H40))
                Case 22
                    Return ((m_MaskRemoteNow And &H20) <> (m_MaskRemoteVal And &H20))
                Case 23
                    Return ((m_MaskRemoteNow And &H8) <> (m_MaskRemoteVal And &H8))
                Case 24
                    Return ((m_MaskRemoteNow And &H4) <> (m_MaskRemoteVal And &H4))
                Case 25
                    Return ((m_MaskRemoteNow And &H4000) <> (m_MaskRemoteVal And &H4000))
                Case 26
                    Return ((m_MaskRemoteNow And &H8000) <> (m_MaskRemoteVal And &H8000))
                Case 27
                    Return ((m_MaskRemoteNow And &H1000) <> (m_MaskRemoteVal And &H1000))
                Case Else
                    Return False
            End Select
        End Get
    End Property
    Private ReadOnly Property AlarmCutoffEdited() As Boolean
        Get
            Return (m_AlarmCutoffNow <> m_AlarmCutoffVal)
        End Get
    End Property
    Private ReadOnly Property AlertOnLocalAuxAlarmEdited() As Boolean
        Get
            Return (m_AlertOnLocalAuxAlarmNow <> m_AlertOnLocalAuxAlarmVal)
        End Get
    End Property
    Private Sub AlarmCutoff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim obj As CheckBoxColored = CType(sender, CheckBoxColored)
            ' Any individual change leaves Defaults mode, so a later Configure sends field values
            ' instead of the Defaults command. OnValueChange fires only when the new state differs
            ' from the loaded one.
            m_Defaults = False
            m_AlarmCutoffNow = obj.Checked
            If AlarmCutoffEdited Then
                RaiseEvent OnValueChange()
            End If
            Call UpdateAlarmCutoffView()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RadioButton_CheckedChanged")
        End Try
    End Sub
    Private Sub AlertOnLocalAuxAlarm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Ignored while Init has disabled the box; otherwise this follows the same pattern as
            ' the alarm-cutoff handler.
            If AlertOnLocalAuxAlarm.Enabled Then
                Dim obj As CheckBoxColored = CType(sender, CheckBoxColored)
                m_Defaults = False
                m_AlertOnLocalAuxAlarmNow = obj.Checked
                If AlertOnLocalAuxAlarmEdited Then
                    RaiseEvent OnValueChange()
                End If
                Call UpdateAlertOnLocalAuxAlarmView()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RadioButton_CheckedChanged")
        End Try
    End Sub
    Private Sub Sentinel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim obj As CheckBoxColored = CType(sender, CheckBoxColored)
            ' The whole remote mask is recomputed from all eight boxes rather than toggling the
            ' sender's bit. Only the sender is then repainted, since no other box's bit changed.
            m_Defaults = False
            Call UpdateSentinelCurrentValues()
            If IsAnyEdited Then
                RaiseEvent OnValueChange()
            End If
            Call UpdateSentinelView(obj)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RadioButton_CheckedChanged")
        End Try
    End Sub
    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim obj As RadioButtonColored = CType(sender, RadioButtonColored)
            m_Defaults = False
            ' Only the button turning on does any work, and a CheckedChanged for a button turning
            ' off is ignored, so each selection rebuilds the masks once. UpdateRbView then
            ' repaints the whole set and its colours.
            If obj.Checked Then
                Call UpdateRbCurrentValues()
                If IsAnyEdited Then
                    RaiseEvent OnValueChange()
                End If
                Call UpdateRbView()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RadioButton_CheckedChanged")
        End Try
    End Sub
    Private Sub FormCDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormCDefaults.Click
        Try
            ' Checking the default buttons while their handlers are attached runs
            ' RadioButton_CheckedChanged for each one, which rebuilds the masks and clears
            ' m_Defaults. That is why the masks are assigned explicitly afterwards and m_Defaults
            ' is set last.
            If Not CdaxAlarm1.Checked Then
                CdaxAlarm1.Checked = True
            End If
            If Not CdaxAlert2.Checked Then
                CdaxAlert2.Checked = True
            End If
            If Not CdaxTest2.Checked Then
                CdaxTest2.Checked = True
            End If
            If Not Ds0UnitAlarm1.Checked Then
                Ds0UnitAlarm1.Checked = True
            End If
            If Not Ds0UnitTest2.Checked Then
                Ds0UnitTest2.Checked = True
            End If
            If Not PowerAlarm2.Checked Then
                PowerAlarm2.Checked = True
            End If
            If Not AuxAlarm3.Checked Then
                AuxAlarm3.Checked = True
            End If
            If Not CompanionAlarm2.Checked Then
                CompanionAlarm2.Checked = True
            End If

            m_MaskMajorNow = &H88
            m_MaskMinorNow = &H5040

            ' Unchecking a box that was checked likewise runs Sentinel_CheckedChanged;
            ' m_MaskRemoteNow is then forced to 0 below.
            CdaxAlarmSentinelSet.Checked = False
            CdaxAlertSentinelSet.Checked = False
            CdaxTestSentinelSet.Checked = False
            Ds0UnitAlarmSentinelSet.Checked = False
            Ds0UnitTestSentinelSet.Checked = False
            PowerAlarmSentinelSet.Checked = False
            AuxAlarmSentinelSet.Checked = False
            CompAlarmSentinelSet.Checked = False
            m_MaskRemoteNow = 0

            EnableAlarmCutoff.Checked = False
            m_AlarmCutoffNow = False
            If AlertOnLocalAuxAlarm.Enabled Then
                AlertOnLocalAuxAlarm.Checked = False
            End If
            m_AlertOnLocalAuxAlarmNow = False

            ' Set after all the control changes, because every handler they trigger resets it to
            ' False.
            m_Defaults = True
            ' When the loaded values already equal the defaults, nothing is edited, so no event or
            ' repaint happens, and Configure would send nothing even with m_Defaults set.
            If IsAnyEdited Then
                RaiseEvent OnValueChange()
                Call Redraw()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".FormCDefaults_Click")
        End Try
    End Sub
    ''BitSetting
    ''this property is used to get the value of a bit in the source number
    ''note that bit values are numbered from left (7) to right (0)
    Private ReadOnly Property BitSetting(ByVal source As Integer, ByVal bitNum As Integer, ByVal byteNum As Integer) As Boolean
        Get
            'bytenum: 0=least significant byte, 1=most significant byte
            'bitNum: bit within that byte
            Dim y As Integer = byteNum
            ' byteNum 0 gives a shift of 0 and byteNum 1 a shift of 8, so BitSetting(v, 6, 1)
            ' tests &H4000 and BitSetting(v, 7, 0) tests &H80. Callers pass bitNum 0 to 7.
            If byteNum > 0 Then y = y * 8
            Dim x As Integer = y
            Select Case bitNum
                Case 0
                    x = 1 << (y)
                Case 1
                    x = 2 << (y)
                Case 2
                    x = 4 << (y)
                Case 3
                    x = 8 << (y)
                Case 4
                    x = 16 << (y)
                Case 5
                    x = 32 << (y)
                Case 6
                    x = 64 << (y)
                Case 7
                    x = 128 << (y)
            End Select
            ' True only when the tested bit is set in source; for example, source &H5040 with
            ' bitNum 4 and byteNum 1 tests &H1000 and returns True.
            Return ((source And x) = x)
        End Get
    End Property
#End Region

End Class
