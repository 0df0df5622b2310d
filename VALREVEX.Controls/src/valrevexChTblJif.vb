' Shows one JVT port's channel table as two grid columns, unit type and status, for 24 channels,
' and lets the user ask for that port's channel table to be cleared. The host calls Init once with
' the unit, which looks up datapoint indices by name and then pushes group data through
' RefreshFromArray. RefreshFromArray checks the slot-assigned and online datapoints before it
' fills the rows and lets Redraw mirror CDR rows. Checking the clear button marks the control
' edited, so the host's ConfigureCount and Configure calls yield one ClrChanTable write, and
' ConfigureDone, Cancel or Undo drop the edit. PortIndex picks the port letter and indexes the
' per-port datapoint arrays, so it has to be set before Init.
Imports VALREVEX.Service.Extensions

Public Class valrevexChTblJif
    Inherits UserControl
    Implements DatapointCustomControl

    Public IsReadOnly As Boolean


#Region "Class Level Vars"
    Private m_grpIndex As Integer = 0
    Private m_dpName As String
    ''' <summary>
    ''' Chooses the port: Init uses it for the port letter, RefreshFromArray uses it as the element
    ''' of the slot and online arrays, and Configure sends it as the array-index column of the
    ''' config row.
    ''' </summary>
    Private m_dpArrayIndex As Integer = 0
    ''' <summary>
    ''' Set only after a refresh gets past the slot-assigned check; Redraw does nothing while this
    ''' is False, and a refresh error or Reset clears it again.
    ''' </summary>
    Private m_Initialized As Boolean = False

    ''' <summary>
    ''' Indices into the outer GroupData array, resolved by name in Init and used by
    ''' RefreshFromArray and Configure; until Init runs they hold 0.
    ''' </summary>
    Private dpChanTypeIndex As Integer
    Private dpChanStatusIndex As Integer
    Private dpJvtSlotIndex As Integer
    Private dpJvtOnlineIndex As Integer
    Private dpClrChanTblIndex As Integer

    Private m_MsgUnassignedSlot As String = "No JIFport slot is assigned to this JVT"
    ''' <summary>
    ''' m_IsEdited turns True only when the button is checked and stays so until ConfigureDone,
    ''' Cancel, Undo or Reset. ClearChTable follows the button on every change, so checking then
    ''' unchecking leaves m_IsEdited True with ClearChTable False, and Configure then returns no
    ''' arrays.
    ''' </summary>
    Private m_IsEdited As Boolean = False
    Private ClearChTable As Boolean = False
#End Region

#Region "Public Properties"
    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to"), System.ComponentModel.Category("_VistaNET")> Public Property valrevexDpName() As String
        Get
            Return m_dpName
        End Get
        Set(ByVal value As String)
            m_dpName = value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0), System.ComponentModel.Description("The subscription group index for this datapoint"), System.ComponentModel.Category("_VistaNET")> Public Property valrevexGrpIndex() As Integer
        Get
            Return m_grpIndex
        End Get
        Set(ByVal value As Integer)
            m_grpIndex = value
        End Set
    End Property

    '******************************************************************************************
    ' PortIndex - Getter/Setter property for the array index of this datapoint
    '******************************************************************************************
    <System.ComponentModel.Category("_VistaNET"), System.ComponentModel.Description("The array index for this datapoint"), System.ComponentModel.DefaultValue(0)> Public Property PortIndex() As Integer
        Get
            Return m_dpArrayIndex
        End Get
        Set(ByVal value As Integer)
            m_dpArrayIndex = value
        End Set
    End Property

    ' Values - array of values to set this datapoint
    '	input:	[byRef] array object
    ' 	output:	Changes the the values array of values for this datapoint
    Public Sub GetValueArray(ByRef Values As Array)
        ' Always hands back Nothing; this control sends values only through Configure.
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        ArrayIndices = Nothing
    End Sub

    ' OnValueChange - Event raised when a user makes a change to this datapoint through the UI
    Private Event OnValueChange() Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange(ByVal Value As String) Implements valrevexCustomControl.OnHelpDescriptionChange


    ' PassError - Event raised when this user control raises an error 
    Private Event PassError(ByVal ex As System.Exception, ByVal str As String) Implements valrevexCustomControl.OnError

    ' ControlType - the ENUM control type for this datapoint
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.JvtChTable
        End Get
    End Property

    ' GroupIndex - Readonly - Gets the subscription group index for this datapoint
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return m_grpIndex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' One row while a clear is pending, which matches the single row Configure builds; BothSides
    ''' does not change the count.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        If ClearChTable = True Then Return 1
        Return 0
    End Function

    ''' <summary>
    ''' Undo hands back no arrays and only resets the button, so there is nothing to count.
    ''' </summary>
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return 0
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.Read
        End Get
    End Property
#End Region

#Region "Public Routines"
    '******************************************************************************************
    ' Init - Since this is a valrevexCustomContol, this subroutine will be called.  Only called once.
    '******************************************************************************************
    Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        ' Any failure here disables the control, and because RefreshFromArray and Redraw both
        ' require Me.Enabled, every later data push is then ignored.
        Try

            Dim unit As Service.Data.IUnit = CType(Obj, Service.Data.IUnit)

            ' An Obj of Nothing casts to Nothing and leaves the indices unresolved; an Obj of an
            ' unrelated type makes CType throw and lands in the Catch.
            If unit Is Nothing Then Exit Sub

            ' The port letter counts down from character code 83 as the array index rises: index 0
            ' gives Chr(83), index 1 gives Chr(82). It suffixes the per-port ChanType and
            ' ChanStatus names and the button caption.
            Dim portDesignation As Char = Chr(83 - m_dpArrayIndex)
            ' Datapoint lookups use one less than valrevexGrpIndex, so group index 1 searches group
            ' 0.
            Dim group As Integer = m_grpIndex - 1
            'Get the indices of key datapoints for the Online, Slot Assigned, Clear Table, ChanType, and ChanStatus datapoints.
            dpChanTypeIndex = unit.DatapointIndexByName(group, "ChanType" & portDesignation)
            dpChanStatusIndex = unit.DatapointIndexByName(group, "ChanStatus" & portDesignation)
            ' These three datapoints are looked up without a suffix because each holds one element
            ' per port, read at m_dpArrayIndex.
            dpJvtSlotIndex = unit.DatapointIndexByName(group, "JvtSlotAssigned")
            dpJvtOnlineIndex = unit.DatapointIndexByName(group, "JvtOnline")
            dpClrChanTblIndex = unit.DatapointIndexByName(group, "ClrChanTable")

            m_MsgUnassignedSlot = "No JIFport slot is assigned to this JVT"
            cmdClrTbls.Text = "Clear JVT-" & portDesignation & " Channel Table"

            ' Paints the first data if the host passed any, so the grid is filled before any later
            ' refresh.
            If Data IsNot Nothing Then RefreshFromArray(Data)
            ' Starts unchecked, after the refresh, so no clear is pending when the control first
            ' appears.
            cmdClrTbls.Checked = False
        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' When the button was checked, unchecking it here also runs cmdClrTbls_CheckedChanged, which
    ''' clears ClearChTable and restores the back colour.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            'Reset if the edit has been canceled
            If m_IsEdited = True Then
                m_IsEdited = False
                cmdClrTbls.Checked = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Cancel")
        End Try
    End Sub

    ' Configure() is called ONLY if the control has been edited. 
    '   input: 	BothSides - True configures both WDSC and VALREVEX
    '						 - False configures only one side, either WDSC or VALREVEX
    '	output:	ConfigValues: array of values to send to the config service
    '						ConfigIndices: Multi-dimensional array 
    '           Config 2 or more datapoints	 ConfigIndices.SetValue(<Index>, 0, <row0/1/2...>)
    '													                 ConfigIndices.SetValue(<Array Index>, 1, , 2, <row0/1/2...>)

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As Array, ByRef ConfigIndices As Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
        If m_IsEdited <> True Then Exit Sub  'Nothing changed on the screen, so don't build a Configure array.

        Try
            ' ConfigIndices is 1 by 2: row 0 holds the datapoint index in column 0 and the array
            ' index in column 1, and ConfigValues holds the button state. For example,
            ' dpClrChanTblIndex 7 with PortIndex 1 gives indices {7, 1} and value True, since
            ' ClearChTable is True only while the button is checked.
            If ClearChTable Then
                ConfigIndices = Array.CreateInstance(Type.GetType("System.Int32"), 1, 2)
                ConfigValues = Array.CreateInstance(Type.GetType("System.Object"), 1)

                ConfigIndices.SetValue(dpClrChanTblIndex, 0, 0)
                ConfigIndices.SetValue(m_dpArrayIndex, 0, 1)

                ConfigValues.SetValue(cmdClrTbls.Checked, 0)

            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try


    End Sub

    ''' <summary>
    ''' Resets the same way whatever Result says, so a pending clear is never offered twice.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            'Reset since we're done with the configure.
            If m_IsEdited = True Then
                m_IsEdited = False
                cmdClrTbls.Checked = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' No undo values exist for a one-shot clear; the call only drops the edit and unchecks the
    ''' button.
    ''' </summary>
    Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
        Try
            m_IsEdited = False
            cmdClrTbls.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' A control disabled by a failed Init, or a Nothing GroupData, skips the whole update
            ' and keeps the grid as it was.
            If Me.Enabled AndAlso GroupData IsNot Nothing Then

                ' Processes pending window messages before the grid is rewritten.
                Application.DoEvents()

                Dim labelText As Boolean
                Dim values As Array
                'Check for Slot assigned
                values = CType(GroupData.GetValue(dpJvtSlotIndex), Array)
                labelText = CType(values.GetValue(m_dpArrayIndex), Boolean)

                ' With no slot assigned, the message replaces the columns and the button is
                ' disabled; m_Initialized is not touched and Redraw is not called.
                If Not labelText Then
                    ShowSlaveMsg(True, m_MsgUnassignedSlot, False)
                Else
                    'Check for Online 
                    values = CType(GroupData.GetValue(dpJvtOnlineIndex), Array)
                    Dim bJvtOnline As Boolean = CType(values.GetValue(m_dpArrayIndex), Boolean)

                    If Not bJvtOnline Then
                        ShowSlaveMsg(True, "See companion unit for channel information", False)
                    Else
                        ShowSlaveMsg(False, "", True)
                    End If

                    Application.DoEvents()

                    ' The type and status arrays are indexed by channel, so channels 0 to 23 fill
                    ' rows 1 to 24; for example, channel 0 with status Alarm gives row 1 the text
                    ' Alarm in red. While offline, the rows keep their old contents, hidden.
                    If bJvtOnline Then
                        Dim statusValues As Array
                        Dim typeValues As Array = CType(GroupData.GetValue(dpChanTypeIndex), Array)
                        statusValues = CType(GroupData.GetValue(dpChanStatusIndex), Array)
                        Dim ch As Integer
                        For ch = 0 To 23
                            UnitTypeColumn(ch + 1) = typeValues.GetValue(ch).ToString
                            StatusColumn(ch + 1) = statusValues.GetValue(ch).ToString
                            StatusColumn.RowColor(ch + 1) = GetStatusColor(StatusColumn(ch + 1))
                        Next ch
                    End If
                    ' Set even when offline, so Redraw works on whatever rows are already held.
                    m_Initialized = True
                    Redraw()
                End If
            End If
        Catch ex As Exception
            ' Clearing the flag stops Redraw from mirroring half-written rows until a later
            ' refresh succeeds.
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
            m_Initialized = False
        End Try
    End Sub

    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
    End Sub

    ''' <summary>
    ''' Returns to the plain grid view with empty cells and no pending clear; the Finally block
    ''' clears m_Initialized even if a step fails, so Redraw waits for the next good refresh.
    ''' </summary>
    Private Sub Reset()
        Try
            lblMessage.Visible = False
            UnitTypeColumn.Reset()
            StatusColumn.Reset()
            UnitTypeColumn.Visible = True
            StatusColumn.Visible = True
            UnitTypeColumn.Enabled = True
            StatusColumn.Enabled = True

            m_IsEdited = False
            cmdClrTbls.Checked = False
        Catch
        Finally
            m_Initialized = False
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the cell contents; visibility, edit state and m_Initialized stay as they were.
    ''' </summary>
    Private Sub ResetData()
        Try

            UnitTypeColumn.Reset()
            StatusColumn.Reset()
        Catch
        End Try
    End Sub

#End Region

#Region " Implements "
    ''' <summary>
    ''' showLabel drives the whole view: a shown message hides and disables both columns and
    ''' disables the clear button, and a hidden one does the reverse. msg replaces the label text in
    ''' both cases.
    ''' </summary>
    Private Sub ShowSlaveMsg(ByVal showLabel As Boolean, ByVal msg As String, ByVal showCols As Boolean)

        Try
            lblMessage.Text = msg
            lblMessage.Visible = showLabel
            cmdClrTbls.Enabled = Not showLabel

            UnitTypeColumn.Visible = Not showLabel
            UnitTypeColumn.Enabled = Not showLabel
            StatusColumn.Visible = Not showLabel
            StatusColumn.Enabled = Not showLabel

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Dead and Alarm share red; "-" and any unlisted text fall back to the column background, so
    ''' an unexpected status never raises an error.
    ''' </summary>
    Private Function GetStatusColor(ByVal status As String) As GridBase.CustomColors
        Try
            Select Case status
                Case "-" : Return GridBase.CustomColors.Column
                Case "Dead" : Return GridBase.CustomColors.Red 'DEAD
                Case "Alarm" : Return GridBase.CustomColors.Red ' AL
                Case "Alert" : Return GridBase.CustomColors.Orange ' AT
                Case "Test" : Return GridBase.CustomColors.Blue ' TS
                Case "OK" : Return GridBase.CustomColors.Green ' OK
                Case Else : Return GridBase.CustomColors.Column 'Default background
            End Select
        Catch
            Return GridBase.CustomColors.Column 'Default background
        End Try

    End Function

    ' Redraw - Subroutine to copy the CDR entries of channels 1-6, with their status and colors,
    ' 	to the matching rows of the other channel blocks. 
    Private Sub Redraw(Optional ByVal init As Boolean = False)
        Try
            ' Requires both a control that is still enabled and a refresh that got past the slot
            ' check.
            If Me.Enabled AndAlso m_Initialized Then

                Application.DoEvents()

                Dim i As Integer
                For i = 1 To 6
                    If UnitTypeColumn(i) = "CDR" Then
                        UnitTypeColumn(i + 6) = "CDR"
                        UnitTypeColumn(i + 12) = "CDR"
                        UnitTypeColumn(i + 18) = "CDR"
                        StatusColumn(i + 6) = StatusColumn(i)
                        StatusColumn(i + 12) = StatusColumn(i)
                        StatusColumn(i + 18) = StatusColumn(i)
                        StatusColumn.RowColor(i + 6) = StatusColumn.RowColor(i)
                        StatusColumn.RowColor(i + 12) = StatusColumn.RowColor(i)
                        StatusColumn.RowColor(i + 18) = StatusColumn.RowColor(i)
                    End If
                Next i
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try

    End Sub

    ''' <summary>
    ''' A negative Row means nothing is selected and clears the help text. Otherwise the row number
    ''' is prefixed, so row 4 holding an empty cell gives CH#4: Not dropped.
    ''' </summary>
    Private Sub UnitTypeColumn_SelectionChanged(ByVal Row As Integer) Handles UnitTypeColumn.SelectionChanged
        Try

            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                Dim strHelp As String = "CH#" & Row & ": "

                Select Case UnitTypeColumn(Row)
                    Case ""
                        strHelp &= "Not dropped"
                    Case "-"
                        strHelp &= "No DS0 unit"
                    Case Else
                        strHelp &= UnitTypeColumn(Row)
                End Select

                RaiseEvent OnHelpDescriptionChange(strHelp)
            End If
        Catch ex As Exception

            RaiseEvent PassError(ex, Me.Name & ".UnitTypeColumn_SelectionChanged")

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same wording rules on the status column, so row 2 holding Alert gives CH#2: Alert.
    ''' </summary>
    Private Sub StatusColumn_SelectionChanged(ByVal Row As Integer) Handles StatusColumn.SelectionChanged
        Try
            If Row < 0 Then
                RaiseEvent OnHelpDescriptionChange("")
            Else
                Dim strHelp As String = "CH#" & Row & ": "

                Select Case StatusColumn(Row)
                    Case ""
                        strHelp &= "Not dropped"
                    Case "-"
                        strHelp &= "No DS0 unit"
                    Case Else
                        strHelp &= StatusColumn(Row)
                End Select

                RaiseEvent OnHelpDescriptionChange(strHelp)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".StatusColumn_SelectionChanged")
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' ClearChTable mirrors every change, but only checking marks the control edited and raises
    ''' OnValueChange so the host knows a clear is pending. Unchecking only restores the colour and
    ''' leaves m_IsEdited as it was.
    ''' </summary>
    Private Sub cmdClrTbls_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClrTbls.CheckedChanged
        Try
            ClearChTable = cmdClrTbls.Checked
            If (cmdClrTbls.Checked = True) Then
                cmdClrTbls.BackColor = Color.Wheat
                m_IsEdited = True
                RaiseEvent OnValueChange()
            Else
                cmdClrTbls.BackColor = SystemColors.Control
            End If
        Catch
        End Try
    End Sub
End Class
